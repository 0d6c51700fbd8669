Namespace ToothCharter
    ''' <summary>
    ''' Dental chart in FDI numbering: permanent teeth on the outer rows, milk teeth on the inner rows.
    ''' Each tooth is a child control named "Tooth" plus its number; clicking one sets ToothNo to that name
    ''' and raises this control's Click. PatName shows left of the milk teeth.
    ''' </summary>
    Public Class TeethDiagram
        Inherits System.Windows.Forms.UserControl

        Public Property PatName As String
            Get
                Return Text
            End Get
            Set(ByVal value As String)
                Text = value
                Invalidate()
            End Set
        End Property
        Public Property ToothNo As String

        Public Sub New()
            ' Quadrants per row, left then right: 1|2, 5|6, 8|7, 4|3.
            Dim q() As Integer = {1, 2, 5, 6, 8, 7, 4, 3}
            Me.Size = New Size(900, 259)
            For r As Integer = 0 To 3
                Dim n As Integer = If(r = 0 OrElse r = 3, 8, 5)
                For i As Integer = 0 To 2 * n - 1
                    Dim no As Integer = If(i < n, q(2 * r) * 10 + n - i, q(2 * r + 1) * 10 + i - n + 1)
                    Dim t As New ToothIcon With {.Name = "Tooth" & no, .Text = CStr(no), .Location = New Point(18 + (i + 8 - n) * 54, 8 + r * 62)}
                    AddHandler t.Click, AddressOf Tooth_Click
                    Me.Controls.Add(t)
                Next
            Next
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.DrawString(Text, Font, Brushes.Black, New RectangleF(4, 74, 170, 100))
        End Sub

        Private Sub Tooth_Click(ByVal sender As Object, ByVal e As EventArgs)
            ToothNo = CType(sender, Control).Name
            OnClick(e)
        End Sub
    End Class

    ''' <summary>One tooth; frmMember sets toothIconColor (a colour name) and ToothIconBorder ("Dash") late bound.</summary>
    Public Class ToothIcon
        Inherits System.Windows.Forms.Label
        Private _border As String

        Public Sub New()
            Size = New Size(48, 48)
            BackColor = Color.White
            TextAlign = ContentAlignment.MiddleCenter
        End Sub

        Public Property toothIconColor As String
            Get
                Return BackColor.Name
            End Get
            Set(ByVal value As String)
                BackColor = Color.FromName(value)
            End Set
        End Property

        Public Property ToothIconBorder As String
            Get
                Return _border
            End Get
            Set(ByVal value As String)
                _border = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using p As New Pen(Color.Black)
                If _border = "Dash" Then p.DashStyle = Drawing2D.DashStyle.Dash
                e.Graphics.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
            End Using
        End Sub
    End Class
End Namespace
