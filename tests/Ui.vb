Imports System.Reflection

''' <summary>
''' Answers the modal dialogs (MsgBox, InputBox, a form's ShowDialog) that a job shows, as a user
''' would, and keeps what they said. Use: Using d As New Dialogs(...) ... End Using.
''' </summary>
Public Class Dialogs
    Implements IDisposable
    Private WithEvents Ticker As New Timer With {.Interval = 50}
    ''' <summary>The text of each message box answered, in order.</summary>
    Public ReadOnly Messages As New List(Of String)
    Public Answer As DialogResult
    ''' <summary>Typed into an InputBox, one per box; an empty string when they run out.</summary>
    Public ReadOnly Inputs As New Queue(Of String)
    ''' <summary>Called with any other modal form before it is closed with Answer.</summary>
    Public OnForm As Action(Of Form)

    Public Sub New(ByVal answer As DialogResult, ByVal ParamArray inputs() As String)
        Me.Answer = answer
        For Each s As String In inputs
            Me.Inputs.Enqueue(s)
        Next
        Ticker.Start()
    End Sub

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Ticker.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            If Not f.Modal OrElse Not f.Visible Then Continue For
            Dim textField = f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If textField IsNot Nothing Then
                Messages.Add(CStr(textField.GetValue(f)))
                Dim buttons = CType(f.GetType.GetField("buttons", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), Button())
                Dim live = buttons.Where(Function(b) b IsNot Nothing)
                Call If(live.FirstOrDefault(Function(b) b.DialogResult = Answer OrElse b.Text.Replace("&", "") = Answer.ToString), live.First).PerformClick()
            ElseIf f.GetType Is GetType(Form) AndAlso f.AcceptButton IsNot Nothing AndAlso f.Controls.OfType(Of TextBox).Count = 1 Then
                f.Controls.OfType(Of TextBox).First.Text = If(Inputs.Count > 0, Inputs.Dequeue, "")
                CType(f.AcceptButton, Button).PerformClick()
            Else
                If OnForm IsNot Nothing Then OnForm(f)
                If f.Visible Then f.DialogResult = Answer
            End If
        Next
    End Sub

    ''' <summary>
    ''' The main window as the program starts it (its default instance, which the screens report
    ''' progress on), logged in through its login form.
    ''' </summary>
    Friend Shared Function StartProgram(ByVal user As String, ByVal password As String) As RENVATRO_Main
        Dim main As RENVATRO_Main = RenvaTro.My.MyProject.Forms.RENVATRO_Main
        Using d As New Dialogs(DialogResult.OK)
            d.OnForm = Sub(f As Form)
                           Dim login = TryCast(f, LoginForm1)
                           If login Is Nothing Then Return
                           login.UsernameTextBox.Text = user
                           login.PasswordTextBox.Text = password
                           login.OK.PerformClick()
                       End Sub
            main.Show()
        End Using
        Return main
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Ticker.Stop()
        Ticker.Dispose()
    End Sub
End Class

''' <summary>Typing into a grid as a user does.</summary>
Public Module Grids
    ''' <summary>
    ''' Types text into the cell of the row under the column bound to field, then presses Tab, which
    ''' the grid's own key handling takes (it ends the edit and moves on).
    ''' </summary>
    Public Sub TypeIn(ByVal g As DataGridView, ByVal row As Integer, ByVal field As String, ByVal text As String)
        TypeInto(CellOf(g, row, field), text)
    End Sub

    ''' <summary>The cell of the row under the column bound to field.</summary>
    Public Function CellOf(ByVal g As DataGridView, ByVal row As Integer, ByVal field As String) As DataGridViewCell
        Return g.Rows(row).Cells(g.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.DataPropertyName = field).Index)
    End Function

    ''' <summary>Types text into the cell, then presses Tab (unless tab is False: the cell is left being typed).</summary>
    Public Sub TypeInto(ByVal cell As DataGridViewCell, ByVal text As String, Optional ByVal tab As Boolean = True)
        Dim g As DataGridView = cell.DataGridView
        g.CurrentCell = cell
        g.BeginEdit(True)
        g.EditingControl.Text = text
        If tab Then Press(g.EditingControl, Keys.Tab)
    End Sub

    ''' <summary>Types a row on the grid's new-row line: a value for each field, in turn.</summary>
    Public Sub TypeNewRow(ByVal g As DataGridView, ByVal ParamArray fieldsAndValues() As String)
        Dim row As Integer = g.NewRowIndex
        For i As Integer = 0 To fieldsAndValues.Length - 1 Step 2
            TypeIn(g, row, fieldsAndValues(i), fieldsAndValues(i + 1))
        Next
    End Sub

    ''' <summary>Presses a key on the control, as the message loop hands it on: its key preprocessing first.</summary>
    Public Sub Press(ByVal c As Control, ByVal key As Keys)
        Dim m As Message = Message.Create(c.Handle, &H100, New IntPtr(key), IntPtr.Zero)
        If Not c.PreProcessMessage(m) Then GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, New Object() {m})
    End Sub
End Module
