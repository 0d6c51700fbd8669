' Holds the designer-managed declarations for a Windows Forms form that presents rule data in
' grids, plus its construction and disposal. Fields cover two sets of grid text-box columns, a
' lstSchemesTableAdapter, a menu strip with its items and a public error string. The constructor
' runs InitializeComponent, which must create and wire these fields before any handler or other
' member uses them. Dispose releases the shared components container first, then lets the base
' Form tear down its window and child controls.
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmRuleMainGrid
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Grid columns are declared WithEvents, so methods elsewhere in the class can attach to their
    ''' events through Handles clauses. The fields stay Nothing until InitializeComponent assigns
    ''' them.
    ''' </summary>
    Friend WithEvents TbLevyPercentageDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbLevyAmtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbLevyMinDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbLevyMaxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbDiscountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbMedDiscountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbFlagErrorDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbErrNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbFlagMotivationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbFlagProrataDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbSubRuleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbSubRuleNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbServiceNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbServiceNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' These three columns do not follow the generated naming pattern of the columns around them.
    ''' They are still ordinary text-box columns, referenced by the names tDescriptor, tDes1 and
    ''' tValue.
    ''' </summary>
    Friend WithEvents tDescriptor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tDes1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tValue As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The table adapter type comes from the dsRules dataset's generated adapters namespace. It is
    ''' the form's shown means of filling scheme data.
    ''' </summary>
    Friend WithEvents LstSchemesTableAdapter As RenvaTro.dsRulesTableAdapters.lstSchemesTableAdapter
    Friend WithEvents AddANewSchemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewEditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddNewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menustrip_AdminRules As System.Windows.Forms.MenuStrip
    ''' <summary>
    ''' This second run of columns repeats names from the first run with a trailing 1. VB needs
    ''' field names to be unique within the class, so the suffix keeps the two sets apart even where
    ''' they describe the same data field.
    ''' </summary>
    Friend WithEvents FKRuleHeaderIDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbRuleCodeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbRuleNameDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbProvPlanDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DActiveDateDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DInActiveDateDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbSchemeBenDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbClaimMaxDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbItemMaxDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbDepMaxDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbLevyPercentageDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbLevyAmtDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbLevyMinDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbLevyMaxDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbDiscountDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbMedDiscountDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbFlagErrorDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbErrNoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbFlagMotivationDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbFlagProrataDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbServiceNameDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbSubRuleNameDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbServiceNoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TbSubRuleDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' These key columns have no counterpart in the first set of columns. Only this second set
    ''' carries scheme and rule identifiers.
    ''' </summary>
    Friend WithEvents FKSchemeIdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDRuleHeaderDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDRuleDetailDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' The field is public, so other code can read or set it directly. Nothing shown assigns it, so
    ''' it starts as Nothing until some caller writes to it.
    ''' </summary>
    Public xErr As String

    ''' <summary>
    ''' The DebuggerNonUserCode attribute makes the debugger step over this constructor by default.
    ''' All setup is delegated to InitializeComponent.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The check on disposing means the container is released only during an explicit Dispose,
        ' not from the finalizer path. The Nothing check covers a form where no component needed a
        ' container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whether or not the branch above ran. This way the Form's own handle
        ' and controls are released in every case.
        MyBase.Dispose(disposing)
    End Sub

End Class
