' Declares the fields of a Windows Forms window that works with a typed clinical-rules dataset: a
' record grid, binding sources and table adapters for several tables, auto-filter grid columns, a
' status strip, an error provider, and panels of labels, text boxes, combo boxes and check boxes.
' The constructor builds every control through InitializeComponent, so these fields stay Nothing
' until it has run. Dispose releases the designer's component container before the base form tears
' down its own controls and handle. Two public fields at the end hold values that other code can
' set on an instance.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmClinRule
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must be the first call, because each WithEvents field below is Nothing
    ''' until it assigns it, and any Handles clause is wired only when that assignment happens.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing flag is True only on an explicit Dispose call, not during finalization,
        ' when managed objects may already be gone; components is created only when non-control
        ' components are placed on the form, so it can be Nothing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in both cases, so the form's window handle and child controls are
        ' released even when there is no component container.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in other parts of this partial class attach to the grid;
    ''' assigning a new grid to the field moves those handlers to it.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Typed dataset instance that holds the rows this form's table adapters fill and update.
    ''' </summary>
    Friend WithEvents DsClinRules As RenvaTro.dsClinRules
    ''' <summary>
    ''' Binding source named for a distinct-tariff list; a BindingSource sits between a data source
    ''' and its bound controls, keeping a current position and any Filter or Sort string.
    ''' </summary>
    Friend WithEvents LstDistinctTariffBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Columns from the DataGridViewAutoFilter library, which put a drop-down filter in each column
    ''' header that sets a filter on a bound BindingSource.
    ''' </summary>
    Friend WithEvents TTariffCodeDataGridViewTextBoxColumn As DataGridViewAutoFilter.DataGridViewAutoFilterTextBoxColumn
    Friend WithEvents DesDataGridViewTextBoxColumn As DataGridViewAutoFilter.DataGridViewAutoFilterTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    ''' <summary>
    ''' Two labels on the status strip; their text and click behaviour are set outside this
    ''' declaration list.
    ''' </summary>
    Friend WithEvents ShowAllLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents FilterStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' Table adapter for the clinical-rule table of the typed dataset; its Fill and Update calls
    ''' move rows between the database and DsClinRules.
    ''' </summary>
    Friend WithEvents TblClinRuleTableAdapter1 As RenvaTro.dsClinRulesTableAdapters.tblClinRuleTableAdapter
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Several separate binding sources over the value-list table let each bound control keep its
    ''' own current row and filter, so choosing in one combo box does not move the others.
    ''' </summary>
    Friend WithEvents TblValueListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblValueListTableAdapter As RenvaTro.dsClinRulesTableAdapters.tblValueListTableAdapter
    Friend WithEvents TblValueListBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents TblValueListBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Panel152 As System.Windows.Forms.Panel
    ''' <summary>
    ''' ErrorProvider shows an icon beside a control once SetError is called with a non-empty
    ''' message, and clears it when the message is empty.
    ''' </summary>
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents TblValueListBindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents TblValueListBindingSource4 As System.Windows.Forms.BindingSource
    Friend WithEvents DsClinRulesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel153 As System.Windows.Forms.Panel
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Panel156 As System.Windows.Forms.Panel
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Panel154 As System.Windows.Forms.Panel
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Second table adapter for additional rule information, kept apart from
    ''' TblClinRuleTableAdapter1 so the two tables are filled and saved independently.
    ''' </summary>
    Friend WithEvents TblClinRuleAddInfoTableAdapter1 As RenvaTro.dsClinRulesTableAdapters.tblClinRuleAddInfoTableAdapter
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxPCL As System.Windows.Forms.CheckBox
    Friend WithEvents Panel158 As System.Windows.Forms.Panel
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Plain text columns, unlike the auto-filter columns above, so their headers carry no filter
    ''' drop-down.
    ''' </summary>
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tDes1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tValue As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Table adapter named for a distinct-tariff list without a scheme, alongside the
    ''' distinct-tariff binding source.
    ''' </summary>
    Friend WithEvents LstDistinctTariffNoSchemeTableAdapter As RenvaTro.dsClinRulesTableAdapters.lstDistinctTariffNoSchemeTableAdapter

    ''' <summary>
    ''' Public mutable field that any caller holding the form can set before or after showing it; it
    ''' starts as Nothing.
    ''' </summary>
    Public Box17Caller As String
    ''' <summary>
    ''' Public integer field that starts at 0 until a caller assigns it.
    ''' </summary>
    Public xFormSize As Integer

End Class
