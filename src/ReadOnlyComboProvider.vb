' Gives each combo box on a form two extra properties, ReadOnly and OrigDropDownStyle, as an
' extender provider. Each control's state lives in a hashtable keyed by the control. The entry is
' created on first access, which also hooks the control's KeyPress event. Turning ReadOnly on
' switches the box to Simple style and saves the earlier style, so turning it off restores that
' style. While read-only, the key handler discards typed characters.
Option Compare Text
Imports System.ComponentModel

<ProvideProperty("ReadOnly", GetType(Control)), ProvideProperty("OrigDropDownStyle", GetType(Control)), ToolboxBitmap(GetType(TextBox)), DesignerCategory("Code")> _
Public Class ReadOnlyComboProvider
    Inherits Component
    Implements IExtenderProvider

    Public Sub New()
        htProvidedProperties = New Hashtable
    End Sub

    ''' <summary>
    ''' Maps each extended control to its ComboBoxProperties; entries are added but never removed.
    ''' </summary>
    Friend htProvidedProperties As Hashtable

    Public Function CanExtend(ByVal extendee As Object) As Boolean Implements System.ComponentModel.IExtenderProvider.CanExtend
        If TypeOf (extendee) Is ComboBox Then
            'Only combo boxes are extended.
            Return True
        Else
            Return False
        End If
    End Function

    <Category("Read Only Combobox Provider")> Public Sub SetReadOnly(ByVal ctrl As Control, ByVal value As Boolean)
        ' The cast fails for non-combo controls, which CanExtend keeps the designer from offering.
        Dim cbo As ComboBox = CType(ctrl, ComboBox)
        Dim props As ComboBoxProperties = GetControlFromHashtable(ctrl)
        If value Then
            ' Saving only when not yet read-only keeps a second SetReadOnly(True) from overwriting
            ' the stored style with Simple.
            If Not props.IsReadOnly AndAlso cbo.DropDownStyle <> ComboBoxStyle.Simple Then
                props.OrigComboBoxStyle = cbo.DropDownStyle
            End If
            cbo.DropDownStyle = ComboBoxStyle.Simple
        ElseIf props.IsReadOnly Then
            ' Restores the style stored when read-only was switched on, or the one set by
            ' SetOrigDropDownStyle.
            cbo.DropDownStyle = props.OrigComboBoxStyle
        End If
        props.IsReadOnly = value

    End Sub

    <Category("Read Only Combobox Provider")> Public Function GetReadOnly(ByVal ctrl As Control) As Boolean
        Return GetControlFromHashtable(ctrl).IsReadOnly

    End Function

    Private Class ComboBoxProperties
        Public IsReadOnly As Boolean = False
        ''' <summary>
        ''' If a box was already Simple when read-only was set, this default stays, so clearing
        ''' read-only gives DropDown.
        ''' </summary>
        Public OrigComboBoxStyle As ComboBoxStyle = ComboBoxStyle.DropDown
    End Class

    <Category("Read Only Combobox Provider")> Public Sub SetOrigDropDownStyle(ByVal ctrl As Control, ByVal value As ComboBoxStyle)
        GetControlFromHashtable(ctrl).OrigComboBoxStyle = value
    End Sub


    <Category("Read Only Combobox Provider")> Public Function GetOrigDropDownStyle(ByVal ctrl As Control) As ComboBoxStyle
        Return GetControlFromHashtable(ctrl).OrigComboBoxStyle
    End Function

    ''' <summary>
    ''' Every getter or setter call registers the control, so KeyPress is hooked exactly once per
    ''' control.
    ''' </summary>
    Private Function GetControlFromHashtable(ByVal ctrl As Control) As ComboBoxProperties
        If htProvidedProperties.Contains(ctrl) Then
            Return CType(htProvidedProperties(ctrl), ComboBoxProperties)
        Else
            Dim cbp As New ComboBoxProperties
            AddHandler ctrl.KeyPress, AddressOf KeyPressHandler
            htProvidedProperties.Add(ctrl, cbp)
            Return cbp
        End If
    End Function

    Private Sub KeyPressHandler(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        Dim CurrentCombo As ComboBox = CType(sender, ComboBox)
        If GetControlFromHashtable(CurrentCombo).IsReadOnly Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

End Class
