'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsClaims"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsClaims
    Inherits Global.System.Data.DataSet
    
    Private tabletblBatchSummary As tblBatchSummaryDataTable
    
    Private tabletblClaimHeader As tblClaimHeaderDataTable
    
    Private tabletblClaimDetail As tblClaimDetailDataTable
    
    Private tabletblClaimAdd As tblClaimAddDataTable
    
    Private tablelistTariff As listTariffDataTable
    
    Private tablelstDistinctTariff As lstDistinctTariffDataTable
    
    Private tablelstLookupHCP As lstLookupHCPDataTable
    
    Private tabletmpClinRuleError As tmpClinRuleErrorDataTable
    
    Private tabletblClaimErr As tblClaimErrDataTable
    
    Private tablelstErrors As lstErrorsDataTable
    
    Private tabletblMemScheme As tblMemSchemeDataTable
    
    Private tablelstClaimHeaderDtls As lstClaimHeaderDtlsDataTable
    
    Private tablelstViewHCP As lstViewHCPDataTable
    
    Private tabletblMHCP As tblMHCPDataTable
    
    Private tablelstBatchNoWithLastClaim As lstBatchNoWithLastClaimDataTable
    
    Private tabletblSchemeTable As tblSchemeTableDataTable
    
    Private tabletblBatchDetails As tblBatchDetailsDataTable
    
    Private tablelstMemberDependant As lstMemberDependantDataTable
    
    Private tablelstClaimHeaderDetails As lstClaimHeaderDetailsDataTable
    
    Private tablelstClaimHeaderperBatch As lstClaimHeaderperBatchDataTable
    
    Private tableMy_ClaimHeaderDtls As My_ClaimHeaderDtlsDataTable
    
    Private tableWarehouse_MemberDetails As Warehouse_MemberDetailsDataTable
    
    Private relationFK_tblClaimHeader_tblClaimDetail As Global.System.Data.DataRelation
    
    Private relationFK_tblClaimDetail_tblClaimAdd As Global.System.Data.DataRelation
    
    Private relationFKClaim_Detail_Err As Global.System.Data.DataRelation
    
    Private relationFK_tblClaimHeader_tblSchemeTable As Global.System.Data.DataRelation
    
    Private relationFK_tblMemScheme_tblSchemeTable As Global.System.Data.DataRelation
    
    Private relationFK_tblBatchDetails_tblBatchSummary As Global.System.Data.DataRelation
    
    Private relationFK_tblClaimDetail_tblClaimHeader1 As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("tblBatchSummary")) Is Nothing) Then
                MyBase.Tables.Add(New tblBatchSummaryDataTable(ds.Tables("tblBatchSummary")))
            End If
            If (Not (ds.Tables("tblClaimHeader")) Is Nothing) Then
                MyBase.Tables.Add(New tblClaimHeaderDataTable(ds.Tables("tblClaimHeader")))
            End If
            If (Not (ds.Tables("tblClaimDetail")) Is Nothing) Then
                MyBase.Tables.Add(New tblClaimDetailDataTable(ds.Tables("tblClaimDetail")))
            End If
            If (Not (ds.Tables("tblClaimAdd")) Is Nothing) Then
                MyBase.Tables.Add(New tblClaimAddDataTable(ds.Tables("tblClaimAdd")))
            End If
            If (Not (ds.Tables("listTariff")) Is Nothing) Then
                MyBase.Tables.Add(New listTariffDataTable(ds.Tables("listTariff")))
            End If
            If (Not (ds.Tables("lstDistinctTariff")) Is Nothing) Then
                MyBase.Tables.Add(New lstDistinctTariffDataTable(ds.Tables("lstDistinctTariff")))
            End If
            If (Not (ds.Tables("lstLookupHCP")) Is Nothing) Then
                MyBase.Tables.Add(New lstLookupHCPDataTable(ds.Tables("lstLookupHCP")))
            End If
            If (Not (ds.Tables("tmpClinRuleError")) Is Nothing) Then
                MyBase.Tables.Add(New tmpClinRuleErrorDataTable(ds.Tables("tmpClinRuleError")))
            End If
            If (Not (ds.Tables("tblClaimErr")) Is Nothing) Then
                MyBase.Tables.Add(New tblClaimErrDataTable(ds.Tables("tblClaimErr")))
            End If
            If (Not (ds.Tables("lstErrors")) Is Nothing) Then
                MyBase.Tables.Add(New lstErrorsDataTable(ds.Tables("lstErrors")))
            End If
            If (Not (ds.Tables("tblMemScheme")) Is Nothing) Then
                MyBase.Tables.Add(New tblMemSchemeDataTable(ds.Tables("tblMemScheme")))
            End If
            If (Not (ds.Tables("lstClaimHeaderDtls")) Is Nothing) Then
                MyBase.Tables.Add(New lstClaimHeaderDtlsDataTable(ds.Tables("lstClaimHeaderDtls")))
            End If
            If (Not (ds.Tables("lstViewHCP")) Is Nothing) Then
                MyBase.Tables.Add(New lstViewHCPDataTable(ds.Tables("lstViewHCP")))
            End If
            If (Not (ds.Tables("tblMHCP")) Is Nothing) Then
                MyBase.Tables.Add(New tblMHCPDataTable(ds.Tables("tblMHCP")))
            End If
            If (Not (ds.Tables("lstBatchNoWithLastClaim")) Is Nothing) Then
                MyBase.Tables.Add(New lstBatchNoWithLastClaimDataTable(ds.Tables("lstBatchNoWithLastClaim")))
            End If
            If (Not (ds.Tables("tblSchemeTable")) Is Nothing) Then
                MyBase.Tables.Add(New tblSchemeTableDataTable(ds.Tables("tblSchemeTable")))
            End If
            If (Not (ds.Tables("tblBatchDetails")) Is Nothing) Then
                MyBase.Tables.Add(New tblBatchDetailsDataTable(ds.Tables("tblBatchDetails")))
            End If
            If (Not (ds.Tables("lstMemberDependant")) Is Nothing) Then
                MyBase.Tables.Add(New lstMemberDependantDataTable(ds.Tables("lstMemberDependant")))
            End If
            If (Not (ds.Tables("lstClaimHeaderDetails")) Is Nothing) Then
                MyBase.Tables.Add(New lstClaimHeaderDetailsDataTable(ds.Tables("lstClaimHeaderDetails")))
            End If
            If (Not (ds.Tables("lstClaimHeaderperBatch")) Is Nothing) Then
                MyBase.Tables.Add(New lstClaimHeaderperBatchDataTable(ds.Tables("lstClaimHeaderperBatch")))
            End If
            If (Not (ds.Tables("My_ClaimHeaderDtls")) Is Nothing) Then
                MyBase.Tables.Add(New My_ClaimHeaderDtlsDataTable(ds.Tables("My_ClaimHeaderDtls")))
            End If
            If (Not (ds.Tables("Warehouse_MemberDetails")) Is Nothing) Then
                MyBase.Tables.Add(New Warehouse_MemberDetailsDataTable(ds.Tables("Warehouse_MemberDetails")))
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
    Public ReadOnly Property tblBatchSummary() As tblBatchSummaryDataTable
        Get
            Return Me.tabletblBatchSummary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblClaimHeader() As tblClaimHeaderDataTable
        Get
            Return Me.tabletblClaimHeader
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblClaimDetail() As tblClaimDetailDataTable
        Get
            Return Me.tabletblClaimDetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblClaimAdd() As tblClaimAddDataTable
        Get
            Return Me.tabletblClaimAdd
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property listTariff() As listTariffDataTable
        Get
            Return Me.tablelistTariff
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
    Public ReadOnly Property lstLookupHCP() As lstLookupHCPDataTable
        Get
            Return Me.tablelstLookupHCP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tmpClinRuleError() As tmpClinRuleErrorDataTable
        Get
            Return Me.tabletmpClinRuleError
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblClaimErr() As tblClaimErrDataTable
        Get
            Return Me.tabletblClaimErr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lstErrors() As lstErrorsDataTable
        Get
            Return Me.tablelstErrors
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblMemScheme() As tblMemSchemeDataTable
        Get
            Return Me.tabletblMemScheme
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lstClaimHeaderDtls() As lstClaimHeaderDtlsDataTable
        Get
            Return Me.tablelstClaimHeaderDtls
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lstViewHCP() As lstViewHCPDataTable
        Get
            Return Me.tablelstViewHCP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblMHCP() As tblMHCPDataTable
        Get
            Return Me.tabletblMHCP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lstBatchNoWithLastClaim() As lstBatchNoWithLastClaimDataTable
        Get
            Return Me.tablelstBatchNoWithLastClaim
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSchemeTable() As tblSchemeTableDataTable
        Get
            Return Me.tabletblSchemeTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblBatchDetails() As tblBatchDetailsDataTable
        Get
            Return Me.tabletblBatchDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lstMemberDependant() As lstMemberDependantDataTable
        Get
            Return Me.tablelstMemberDependant
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lstClaimHeaderDetails() As lstClaimHeaderDetailsDataTable
        Get
            Return Me.tablelstClaimHeaderDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lstClaimHeaderperBatch() As lstClaimHeaderperBatchDataTable
        Get
            Return Me.tablelstClaimHeaderperBatch
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property My_ClaimHeaderDtls() As My_ClaimHeaderDtlsDataTable
        Get
            Return Me.tableMy_ClaimHeaderDtls
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Warehouse_MemberDetails() As Warehouse_MemberDetailsDataTable
        Get
            Return Me.tableWarehouse_MemberDetails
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
        Dim cln As dsClaims = CType(MyBase.Clone,dsClaims)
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
            If (Not (ds.Tables("tblBatchSummary")) Is Nothing) Then
                MyBase.Tables.Add(New tblBatchSummaryDataTable(ds.Tables("tblBatchSummary")))
            End If
            If (Not (ds.Tables("tblClaimHeader")) Is Nothing) Then
                MyBase.Tables.Add(New tblClaimHeaderDataTable(ds.Tables("tblClaimHeader")))
            End If
            If (Not (ds.Tables("tblClaimDetail")) Is Nothing) Then
                MyBase.Tables.Add(New tblClaimDetailDataTable(ds.Tables("tblClaimDetail")))
            End If
            If (Not (ds.Tables("tblClaimAdd")) Is Nothing) Then
                MyBase.Tables.Add(New tblClaimAddDataTable(ds.Tables("tblClaimAdd")))
            End If
            If (Not (ds.Tables("listTariff")) Is Nothing) Then
                MyBase.Tables.Add(New listTariffDataTable(ds.Tables("listTariff")))
            End If
            If (Not (ds.Tables("lstDistinctTariff")) Is Nothing) Then
                MyBase.Tables.Add(New lstDistinctTariffDataTable(ds.Tables("lstDistinctTariff")))
            End If
            If (Not (ds.Tables("lstLookupHCP")) Is Nothing) Then
                MyBase.Tables.Add(New lstLookupHCPDataTable(ds.Tables("lstLookupHCP")))
            End If
            If (Not (ds.Tables("tmpClinRuleError")) Is Nothing) Then
                MyBase.Tables.Add(New tmpClinRuleErrorDataTable(ds.Tables("tmpClinRuleError")))
            End If
            If (Not (ds.Tables("tblClaimErr")) Is Nothing) Then
                MyBase.Tables.Add(New tblClaimErrDataTable(ds.Tables("tblClaimErr")))
            End If
            If (Not (ds.Tables("lstErrors")) Is Nothing) Then
                MyBase.Tables.Add(New lstErrorsDataTable(ds.Tables("lstErrors")))
            End If
            If (Not (ds.Tables("tblMemScheme")) Is Nothing) Then
                MyBase.Tables.Add(New tblMemSchemeDataTable(ds.Tables("tblMemScheme")))
            End If
            If (Not (ds.Tables("lstClaimHeaderDtls")) Is Nothing) Then
                MyBase.Tables.Add(New lstClaimHeaderDtlsDataTable(ds.Tables("lstClaimHeaderDtls")))
            End If
            If (Not (ds.Tables("lstViewHCP")) Is Nothing) Then
                MyBase.Tables.Add(New lstViewHCPDataTable(ds.Tables("lstViewHCP")))
            End If
            If (Not (ds.Tables("tblMHCP")) Is Nothing) Then
                MyBase.Tables.Add(New tblMHCPDataTable(ds.Tables("tblMHCP")))
            End If
            If (Not (ds.Tables("lstBatchNoWithLastClaim")) Is Nothing) Then
                MyBase.Tables.Add(New lstBatchNoWithLastClaimDataTable(ds.Tables("lstBatchNoWithLastClaim")))
            End If
            If (Not (ds.Tables("tblSchemeTable")) Is Nothing) Then
                MyBase.Tables.Add(New tblSchemeTableDataTable(ds.Tables("tblSchemeTable")))
            End If
            If (Not (ds.Tables("tblBatchDetails")) Is Nothing) Then
                MyBase.Tables.Add(New tblBatchDetailsDataTable(ds.Tables("tblBatchDetails")))
            End If
            If (Not (ds.Tables("lstMemberDependant")) Is Nothing) Then
                MyBase.Tables.Add(New lstMemberDependantDataTable(ds.Tables("lstMemberDependant")))
            End If
            If (Not (ds.Tables("lstClaimHeaderDetails")) Is Nothing) Then
                MyBase.Tables.Add(New lstClaimHeaderDetailsDataTable(ds.Tables("lstClaimHeaderDetails")))
            End If
            If (Not (ds.Tables("lstClaimHeaderperBatch")) Is Nothing) Then
                MyBase.Tables.Add(New lstClaimHeaderperBatchDataTable(ds.Tables("lstClaimHeaderperBatch")))
            End If
            If (Not (ds.Tables("My_ClaimHeaderDtls")) Is Nothing) Then
                MyBase.Tables.Add(New My_ClaimHeaderDtlsDataTable(ds.Tables("My_ClaimHeaderDtls")))
            End If
            If (Not (ds.Tables("Warehouse_MemberDetails")) Is Nothing) Then
                MyBase.Tables.Add(New Warehouse_MemberDetailsDataTable(ds.Tables("Warehouse_MemberDetails")))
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
    
End Class
