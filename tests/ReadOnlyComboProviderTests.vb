''' <summary>
''' Checks the read-only combo extender: it extends combo boxes but not text boxes. Read-only
''' switches a combo to the Simple style and makes it mark typed keys handled. Turning read-only off
''' brings back the DropDownList style recorded with SetOrigDropDownStyle.
''' </summary>
<TestFixture>
Public Class ReadOnlyComboProviderTests
    ''' <summary>
    ''' Exposes the protected OnKeyPress so the test can see whether the combo marks a typed key as
    ''' handled.
    ''' </summary>
    Private Class TypingCombo
        Inherits ComboBox
        Public Function Type(ByVal c As Char) As Boolean
            Dim e As New KeyPressEventArgs(c)
            OnKeyPress(e)
            Return e.Handled
        End Function
    End Class

    <Test>
    Public Sub ReadOnlyComboTakesNoKeysAndGetsItsStyleBack()
        Dim p As New ReadOnlyComboProvider
        Dim cbo As New TypingCombo With {.DropDownStyle = ComboBoxStyle.DropDownList}
        Assert.IsTrue(p.CanExtend(cbo))
        Assert.IsFalse(p.CanExtend(New TextBox))
        p.SetOrigDropDownStyle(cbo, ComboBoxStyle.DropDownList)
        p.SetReadOnly(cbo, True)
        Assert.AreEqual(ComboBoxStyle.Simple, cbo.DropDownStyle)
        Assert.IsTrue(cbo.Type("x"c), "a read-only combo swallows typed keys")
        p.SetReadOnly(cbo, False)
        Assert.AreEqual(ComboBoxStyle.DropDownList, cbo.DropDownStyle)
        Assert.IsFalse(cbo.Type("x"c))
    End Sub
End Class
