' Declares a Windows form with five grid text columns, two rich text boxes, the public fields
' xErrField, errArr and xDrawLine, and a private frmNotes reference.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMember
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MInstalmentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NNoOfInstalementsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MQuoteAmtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MQuoteDepDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dependant As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox

    ''' <summary>
    ''' errArr has no bounds, so it is Nothing until it is assigned or ReDim'd, and xErrField also
    ''' starts as Nothing.
    ''' </summary>
    Public xErrField As String, errArr() As String
    Public xDrawLine As Integer
    ''' <summary>
    ''' This field has the same name as its type, so inside this class frmNotes means the field,
    ''' which stays Nothing until it is assigned.
    ''' </summary>
    Dim frmNotes As frmNotes

End Class
