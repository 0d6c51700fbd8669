Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsClinRules"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsClinRules
    Inherits Global.System.Data.DataSet
    
    Private tabletblClinRule As tblClinRuleDataTable
    
    Private tablelstDistinctTariff As lstDistinctTariffDataTable
    
    Private tabletblValueList As tblValueListDataTable
    
    Private tablelstTariffValidation As lstTariffValidationDataTable
    
    Private tabletblClinRuleAddInfo As tblClinRuleAddInfoDataTable
    
    Private tabletblValueList1 As tblValueList1DataTable
    
    Private tableGetDepDOB As GetDepDOBDataTable
    
    Private tablelstDistinctGenClaimScheme As lstDistinctGenClaimSchemeDataTable
    
    Private tablelstDistinctTariffNoScheme As lstDistinctTariffNoSchemeDataTable
    
    Private relationtblClinRule_lstDistinctTariff As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tblClinRule")) Is Nothing) Then
                MyBase.Tables.Add(New tblClinRuleDataTable(ds.Tables("tblClinRule")))
            End If
            If (Not (ds.Tables("lstDistinctTariff")) Is Nothing) Then
                MyBase.Tables.Add(New lstDistinctTariffDataTable(ds.Tables("lstDistinctTariff")))
            End If
            If (Not (ds.Tables("tblValueList")) Is Nothing) Then
                MyBase.Tables.Add(New tblValueListDataTable(ds.Tables("tblValueList")))
            End If
            If (Not (ds.Tables("lstTariffValidation")) Is Nothing) Then
                MyBase.Tables.Add(New lstTariffValidationDataTable(ds.Tables("lstTariffValidation")))
            End If
            If (Not (ds.Tables("tblClinRuleAddInfo")) Is Nothing) Then
                MyBase.Tables.Add(New tblClinRuleAddInfoDataTable(ds.Tables("tblClinRuleAddInfo")))
            End If
            If (Not (ds.Tables("tblValueList1")) Is Nothing) Then
                MyBase.Tables.Add(New tblValueList1DataTable(ds.Tables("tblValueList1")))
            End If
            If (Not (ds.Tables("GetDepDOB")) Is Nothing) Then
                MyBase.Tables.Add(New GetDepDOBDataTable(ds.Tables("GetDepDOB")))
            End If
            If (Not (ds.Tables("lstDistinctGenClaimScheme")) Is Nothing) Then
                MyBase.Tables.Add(New lstDistinctGenClaimSchemeDataTable(ds.Tables("lstDistinctGenClaimScheme")))
            End If
            If (Not (ds.Tables("lstDistinctTariffNoScheme")) Is Nothing) Then
                MyBase.Tables.Add(New lstDistinctTariffNoSchemeDataTable(ds.Tables("lstDistinctTariffNoScheme")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblClinRule() As tblClinRuleDataTable
        Get
            Return Me.tabletblClinRule
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lstDistinctTariff() As lstDistinctTariffDataTable
        Get
            Return Me.tablelstDistinctTariff
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblValueList() As tblValueListDataTable
        Get
            Return Me.tabletblValueList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lstTariffValidation() As lstTariffValidationDataTable
        Get
            Return Me.tablelstTariffValidation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblClinRuleAddInfo() As tblClinRuleAddInfoDataTable
        Get
            Return Me.tabletblClinRuleAddInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblValueList1() As tblValueList1DataTable
        Get
            Return Me.tabletblValueList1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetDepDOB() As GetDepDOBDataTable
        Get
            Return Me.tableGetDepDOB
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lstDistinctGenClaimScheme() As lstDistinctGenClaimSchemeDataTable
        Get
            Return Me.tablelstDistinctGenClaimScheme
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lstDistinctTariffNoScheme() As lstDistinctTariffNoSchemeDataTable
        Get
            Return Me.tablelstDistinctTariffNoScheme
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsClinRules = CType(MyBase.Clone,dsClinRules)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tblClinRule")) Is Nothing) Then
                MyBase.Tables.Add(New tblClinRuleDataTable(ds.Tables("tblClinRule")))
            End If
            If (Not (ds.Tables("lstDistinctTariff")) Is Nothing) Then
                MyBase.Tables.Add(New lstDistinctTariffDataTable(ds.Tables("lstDistinctTariff")))
            End If
            If (Not (ds.Tables("tblValueList")) Is Nothing) Then
                MyBase.Tables.Add(New tblValueListDataTable(ds.Tables("tblValueList")))
            End If
            If (Not (ds.Tables("lstTariffValidation")) Is Nothing) Then
                MyBase.Tables.Add(New lstTariffValidationDataTable(ds.Tables("lstTariffValidation")))
            End If
            If (Not (ds.Tables("tblClinRuleAddInfo")) Is Nothing) Then
                MyBase.Tables.Add(New tblClinRuleAddInfoDataTable(ds.Tables("tblClinRuleAddInfo")))
            End If
            If (Not (ds.Tables("tblValueList1")) Is Nothing) Then
                MyBase.Tables.Add(New tblValueList1DataTable(ds.Tables("tblValueList1")))
            End If
            If (Not (ds.Tables("GetDepDOB")) Is Nothing) Then
                MyBase.Tables.Add(New GetDepDOBDataTable(ds.Tables("GetDepDOB")))
            End If
            If (Not (ds.Tables("lstDistinctGenClaimScheme")) Is Nothing) Then
                MyBase.Tables.Add(New lstDistinctGenClaimSchemeDataTable(ds.Tables("lstDistinctGenClaimScheme")))
            End If
            If (Not (ds.Tables("lstDistinctTariffNoScheme")) Is Nothing) Then
                MyBase.Tables.Add(New lstDistinctTariffNoSchemeDataTable(ds.Tables("lstDistinctTariffNoScheme")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblClinRule = CType(MyBase.Tables("tblClinRule"),tblClinRuleDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClinRule) Is Nothing) Then
                Me.tabletblClinRule.InitVars
            End If
        End If
        Me.tablelstDistinctTariff = CType(MyBase.Tables("lstDistinctTariff"),lstDistinctTariffDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelstDistinctTariff) Is Nothing) Then
                Me.tablelstDistinctTariff.InitVars
            End If
        End If
        Me.tabletblValueList = CType(MyBase.Tables("tblValueList"),tblValueListDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblValueList) Is Nothing) Then
                Me.tabletblValueList.InitVars
            End If
        End If
        Me.tablelstTariffValidation = CType(MyBase.Tables("lstTariffValidation"),lstTariffValidationDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelstTariffValidation) Is Nothing) Then
                Me.tablelstTariffValidation.InitVars
            End If
        End If
        Me.tabletblClinRuleAddInfo = CType(MyBase.Tables("tblClinRuleAddInfo"),tblClinRuleAddInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClinRuleAddInfo) Is Nothing) Then
                Me.tabletblClinRuleAddInfo.InitVars
            End If
        End If
        Me.tabletblValueList1 = CType(MyBase.Tables("tblValueList1"),tblValueList1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblValueList1) Is Nothing) Then
                Me.tabletblValueList1.InitVars
            End If
        End If
        Me.tableGetDepDOB = CType(MyBase.Tables("GetDepDOB"),GetDepDOBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetDepDOB) Is Nothing) Then
                Me.tableGetDepDOB.InitVars
            End If
        End If
        Me.tablelstDistinctGenClaimScheme = CType(MyBase.Tables("lstDistinctGenClaimScheme"),lstDistinctGenClaimSchemeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelstDistinctGenClaimScheme) Is Nothing) Then
                Me.tablelstDistinctGenClaimScheme.InitVars
            End If
        End If
        Me.tablelstDistinctTariffNoScheme = CType(MyBase.Tables("lstDistinctTariffNoScheme"),lstDistinctTariffNoSchemeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelstDistinctTariffNoScheme) Is Nothing) Then
                Me.tablelstDistinctTariffNoScheme.InitVars
            End If
        End If
        Me.relationtblClinRule_lstDistinctTariff = Me.Relations("tblClinRule_lstDistinctTariff")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsClinRules"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsClinRules.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblClinRule = New tblClinRuleDataTable()
        MyBase.Tables.Add(Me.tabletblClinRule)
        Me.tablelstDistinctTariff = New lstDistinctTariffDataTable()
        MyBase.Tables.Add(Me.tablelstDistinctTariff)
        Me.tabletblValueList = New tblValueListDataTable()
        MyBase.Tables.Add(Me.tabletblValueList)
        Me.tablelstTariffValidation = New lstTariffValidationDataTable()
        MyBase.Tables.Add(Me.tablelstTariffValidation)
        Me.tabletblClinRuleAddInfo = New tblClinRuleAddInfoDataTable()
        MyBase.Tables.Add(Me.tabletblClinRuleAddInfo)
        Me.tabletblValueList1 = New tblValueList1DataTable()
        MyBase.Tables.Add(Me.tabletblValueList1)
        Me.tableGetDepDOB = New GetDepDOBDataTable()
        MyBase.Tables.Add(Me.tableGetDepDOB)
        Me.tablelstDistinctGenClaimScheme = New lstDistinctGenClaimSchemeDataTable()
        MyBase.Tables.Add(Me.tablelstDistinctGenClaimScheme)
        Me.tablelstDistinctTariffNoScheme = New lstDistinctTariffNoSchemeDataTable()
        MyBase.Tables.Add(Me.tablelstDistinctTariffNoScheme)
        Me.relationtblClinRule_lstDistinctTariff = New Global.System.Data.DataRelation("tblClinRule_lstDistinctTariff", New Global.System.Data.DataColumn() {Me.tabletblClinRule.tTariffCodeColumn}, New Global.System.Data.DataColumn() {Me.tablelstDistinctTariff.tTariffCodeColumn}, false)
        Me.Relations.Add(Me.relationtblClinRule_lstDistinctTariff)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblClinRule() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelstDistinctTariff() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblValueList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelstTariffValidation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblClinRuleAddInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblValueList1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetDepDOB() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelstDistinctGenClaimScheme() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelstDistinctTariffNoScheme() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsClinRules = New dsClinRules()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblClinRuleDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblClinRuleRow)
        
        Private columnFK_TariffID As Global.System.Data.DataColumn
        
        Private columntTariffCode As Global.System.Data.DataColumn
        
        Private columntRuleDesc As Global.System.Data.DataColumn
        
        Private columntParm1 As Global.System.Data.DataColumn
        
        Private columntParm2 As Global.System.Data.DataColumn
        
        Private columntParm3 As Global.System.Data.DataColumn
        
        Private columntParm4 As Global.System.Data.DataColumn
        
        Private columntParm5 As Global.System.Data.DataColumn
        
        Private columntparm6 As Global.System.Data.DataColumn
        
        Private columntparm7 As Global.System.Data.DataColumn
        
        Private columntParm8 As Global.System.Data.DataColumn
        
        Private columntStatus As Global.System.Data.DataColumn
        
        Private columnFK_MesCodeID As Global.System.Data.DataColumn
        
        Private columntNormalMessage As Global.System.Data.DataColumn
        
        Private columntOverideMessage As Global.System.Data.DataColumn
        
        Private columntCRType As Global.System.Data.DataColumn
        
        Private columnFK_AddInfoID As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblClinRuleRowChanging As tblClinRuleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblClinRuleRowChanged As tblClinRuleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblClinRuleRowDeleting As tblClinRuleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblClinRuleRowDeleted As tblClinRuleRowChangeEventHandler
        
    End Class
    
End Class
