' Stand-in for System.Windows.Forms.DataVisualization.Charting (Mono's copy throws NotImplementedException): a plain bar chart of the bound rows.
Imports System.ComponentModel

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum IntervalAutoMode
        FixedCount
        VariableCount
    End Enum

    Public Class LabelStyle
        ''' <summary>
        ''' Angle and TruncatedLabels are stored but never read by OnPaint, so labels are not
        ''' rotated as the library would rotate them.
        ''' </summary>
        Public Property Angle As Integer
        Public Property TruncatedLabels As Boolean
    End Class

    Public Class Axis
        Public Property IntervalAutoMode As IntervalAutoMode
        Public Property IsLabelAutoFit As Boolean = True
        Public Property LabelStyle As New LabelStyle
    End Class

    Public Class ChartArea
        Public Property Name As String
        Public Property AxisX As New Axis
        Public Property AxisY As New Axis
    End Class

    Public Class Legend
        Public Property Name As String
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartArea As String
        Public Property Legend As String
        Public Property XValueMember As String
        Public Property YValueMembers As String
    End Class

    ''' <summary>Draws one bar per bound row for the first series: XValueMember under the bar, YValueMembers its height.</summary>
    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property ChartAreas As New List(Of ChartArea)
        Public ReadOnly Property Legends As New List(Of Legend)
        Public ReadOnly Property Series As New List(Of Series)
        Public Property DataSource As Object

        Public Sub New()
            DoubleBuffered = True
            BackColor = Color.White
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>The (label, value) pairs of the bound rows for the first series.</summary>
        Public Function Points() As List(Of KeyValuePair(Of String, Double))
            Dim result As New List(Of KeyValuePair(Of String, Double))
            If Series.Count = 0 OrElse DataSource Is Nothing Then Return result
            Dim list As IList = If(TryCast(DataSource, IList), TryCast(DataSource, IListSource)?.GetList())
            If list Is Nothing Then Return result
            Dim props = ListBindingHelper.GetListItemProperties(list)
            For Each item As Object In list
                ' Only the first series is drawn, and YValueMembers is read as a single column
                ' name. The library's Chart draws every series and accepts several comma-separated
                ' Y members.
                Dim x = props.Find(Series(0).XValueMember, True)?.GetValue(item)
                Dim y = props.Find(Series(0).YValueMembers, True)?.GetValue(item)
                result.Add(New KeyValuePair(Of String, Double)(Convert.ToString(x), If(IsDBNull(y) OrElse y Is Nothing, 0, CDbl(y))))
            Next
            Return result
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim pts = Points()
            If pts.Count = 0 Then Return
            Dim max As Double = Math.Max(1, pts.Max(Function(p) p.Value))
            Dim w As Single = CSng(ClientSize.Width / pts.Count)
            Dim h As Single = ClientSize.Height - 20
            For i As Integer = 0 To pts.Count - 1
                Dim bh As Single = CSng(pts(i).Value / max * (h - 10))
                e.Graphics.FillRectangle(Brushes.SteelBlue, i * w + 2, h - bh, Math.Max(1, w - 4), bh)
                e.Graphics.DrawString(pts(i).Key, Font, Brushes.Black, i * w + 2, h + 2)
            Next
        End Sub
    End Class
End Namespace
