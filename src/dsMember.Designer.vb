Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsMember"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsMember
    Inherits Global.System.Data.DataSet
    
    Private tabletblMemDetails As tblMemDetailsDataTable
    
    Private tabletblMemScheme As tblMemSchemeDataTable
    
    Private tabletblValueList As tblValueListDataTable
    
    Private tabletblSchemeTable As tblSchemeTableDataTable
    
    Private tabletblMemOrthodontics As tblMemOrthodonticsDataTable
    
    Private tabletblAuthority As tblAuthorityDataTable
    
    Private tablelstAuthorityDetails As lstAuthorityDetailsDataTable
    
    Private tablelstClaimPatientHistory As lstClaimPatientHistoryDataTable
    
    Private relationtblMemDetails_tblMemScheme As Global.System.Data.DataRelation
    
    Private relationtblMemScheme_tblValueList As Global.System.Data.DataRelation
    
    Private relationtblMemDetails_tblMemOrthodontics As Global.System.Data.DataRelation
    
    Private relationFK_tblMemOrthodontics_tblMemScheme As Global.System.Data.DataRelation
    
    Private relationFK_tblMemScheme_tblSchemeTable As Global.System.Data.DataRelation
    
    Private relationFK_tblMemScheme_tblSchemeTable1 As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("tblMemDetails")) Is Nothing) Then
                MyBase.Tables.Add(New tblMemDetailsDataTable(ds.Tables("tblMemDetails")))
            End If
            If (Not (ds.Tables("tblMemScheme")) Is Nothing) Then
                MyBase.Tables.Add(New tblMemSchemeDataTable(ds.Tables("tblMemScheme")))
            End If
            If (Not (ds.Tables("tblValueList")) Is Nothing) Then
                MyBase.Tables.Add(New tblValueListDataTable(ds.Tables("tblValueList")))
            End If
            If (Not (ds.Tables("tblSchemeTable")) Is Nothing) Then
                MyBase.Tables.Add(New tblSchemeTableDataTable(ds.Tables("tblSchemeTable")))
            End If
            If (Not (ds.Tables("tblMemOrthodontics")) Is Nothing) Then
                MyBase.Tables.Add(New tblMemOrthodonticsDataTable(ds.Tables("tblMemOrthodontics")))
            End If
            If (Not (ds.Tables("tblAuthority")) Is Nothing) Then
                MyBase.Tables.Add(New tblAuthorityDataTable(ds.Tables("tblAuthority")))
            End If
            If (Not (ds.Tables("lstAuthorityDetails")) Is Nothing) Then
                MyBase.Tables.Add(New lstAuthorityDetailsDataTable(ds.Tables("lstAuthorityDetails")))
            End If
            If (Not (ds.Tables("lstClaimPatientHistory")) Is Nothing) Then
                MyBase.Tables.Add(New lstClaimPatientHistoryDataTable(ds.Tables("lstClaimPatientHistory")))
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
    Public ReadOnly Property tblMemDetails() As tblMemDetailsDataTable
        Get
            Return Me.tabletblMemDetails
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
    Public ReadOnly Property tblValueList() As tblValueListDataTable
        Get
            Return Me.tabletblValueList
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
    Public ReadOnly Property tblMemOrthodontics() As tblMemOrthodonticsDataTable
        Get
            Return Me.tabletblMemOrthodontics
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblAuthority() As tblAuthorityDataTable
        Get
            Return Me.tabletblAuthority
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lstAuthorityDetails() As lstAuthorityDetailsDataTable
        Get
            Return Me.tablelstAuthorityDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lstClaimPatientHistory() As lstClaimPatientHistoryDataTable
        Get
            Return Me.tablelstClaimPatientHistory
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
        Dim cln As dsMember = CType(MyBase.Clone,dsMember)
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
            If (Not (ds.Tables("tblMemDetails")) Is Nothing) Then
                MyBase.Tables.Add(New tblMemDetailsDataTable(ds.Tables("tblMemDetails")))
            End If
            If (Not (ds.Tables("tblMemScheme")) Is Nothing) Then
                MyBase.Tables.Add(New tblMemSchemeDataTable(ds.Tables("tblMemScheme")))
            End If
            If (Not (ds.Tables("tblValueList")) Is Nothing) Then
                MyBase.Tables.Add(New tblValueListDataTable(ds.Tables("tblValueList")))
            End If
            If (Not (ds.Tables("tblSchemeTable")) Is Nothing) Then
                MyBase.Tables.Add(New tblSchemeTableDataTable(ds.Tables("tblSchemeTable")))
            End If
            If (Not (ds.Tables("tblMemOrthodontics")) Is Nothing) Then
                MyBase.Tables.Add(New tblMemOrthodonticsDataTable(ds.Tables("tblMemOrthodontics")))
            End If
            If (Not (ds.Tables("tblAuthority")) Is Nothing) Then
                MyBase.Tables.Add(New tblAuthorityDataTable(ds.Tables("tblAuthority")))
            End If
            If (Not (ds.Tables("lstAuthorityDetails")) Is Nothing) Then
                MyBase.Tables.Add(New lstAuthorityDetailsDataTable(ds.Tables("lstAuthorityDetails")))
            End If
            If (Not (ds.Tables("lstClaimPatientHistory")) Is Nothing) Then
                MyBase.Tables.Add(New lstClaimPatientHistoryDataTable(ds.Tables("lstClaimPatientHistory")))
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
        Me.tabletblMemDetails = CType(MyBase.Tables("tblMemDetails"),tblMemDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMemDetails) Is Nothing) Then
                Me.tabletblMemDetails.InitVars
            End If
        End If
        Me.tabletblMemScheme = CType(MyBase.Tables("tblMemScheme"),tblMemSchemeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMemScheme) Is Nothing) Then
                Me.tabletblMemScheme.InitVars
            End If
        End If
        Me.tabletblValueList = CType(MyBase.Tables("tblValueList"),tblValueListDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblValueList) Is Nothing) Then
                Me.tabletblValueList.InitVars
            End If
        End If
        Me.tabletblSchemeTable = CType(MyBase.Tables("tblSchemeTable"),tblSchemeTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSchemeTable) Is Nothing) Then
                Me.tabletblSchemeTable.InitVars
            End If
        End If
        Me.tabletblMemOrthodontics = CType(MyBase.Tables("tblMemOrthodontics"),tblMemOrthodonticsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMemOrthodontics) Is Nothing) Then
                Me.tabletblMemOrthodontics.InitVars
            End If
        End If
        Me.tabletblAuthority = CType(MyBase.Tables("tblAuthority"),tblAuthorityDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblAuthority) Is Nothing) Then
                Me.tabletblAuthority.InitVars
            End If
        End If
        Me.tablelstAuthorityDetails = CType(MyBase.Tables("lstAuthorityDetails"),lstAuthorityDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelstAuthorityDetails) Is Nothing) Then
                Me.tablelstAuthorityDetails.InitVars
            End If
        End If
        Me.tablelstClaimPatientHistory = CType(MyBase.Tables("lstClaimPatientHistory"),lstClaimPatientHistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelstClaimPatientHistory) Is Nothing) Then
                Me.tablelstClaimPatientHistory.InitVars
            End If
        End If
        Me.relationtblMemDetails_tblMemScheme = Me.Relations("tblMemDetails_tblMemScheme")
        Me.relationtblMemScheme_tblValueList = Me.Relations("tblMemScheme_tblValueList")
        Me.relationtblMemDetails_tblMemOrthodontics = Me.Relations("tblMemDetails_tblMemOrthodontics")
        Me.relationFK_tblMemOrthodontics_tblMemScheme = Me.Relations("FK_tblMemOrthodontics_tblMemScheme")
        Me.relationFK_tblMemScheme_tblSchemeTable = Me.Relations("FK_tblMemScheme_tblSchemeTable")
        Me.relationFK_tblMemScheme_tblSchemeTable1 = Me.Relations("FK_tblMemScheme_tblSchemeTable1")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsMember"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsMember.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblMemDetails = New tblMemDetailsDataTable()
        MyBase.Tables.Add(Me.tabletblMemDetails)
        Me.tabletblMemScheme = New tblMemSchemeDataTable()
        MyBase.Tables.Add(Me.tabletblMemScheme)
        Me.tabletblValueList = New tblValueListDataTable()
        MyBase.Tables.Add(Me.tabletblValueList)
        Me.tabletblSchemeTable = New tblSchemeTableDataTable()
        MyBase.Tables.Add(Me.tabletblSchemeTable)
        Me.tabletblMemOrthodontics = New tblMemOrthodonticsDataTable()
        MyBase.Tables.Add(Me.tabletblMemOrthodontics)
        Me.tabletblAuthority = New tblAuthorityDataTable()
        MyBase.Tables.Add(Me.tabletblAuthority)
        Me.tablelstAuthorityDetails = New lstAuthorityDetailsDataTable()
        MyBase.Tables.Add(Me.tablelstAuthorityDetails)
        Me.tablelstClaimPatientHistory = New lstClaimPatientHistoryDataTable()
        MyBase.Tables.Add(Me.tablelstClaimPatientHistory)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("tblMemDetails_tblMemScheme", New Global.System.Data.DataColumn() {Me.tabletblMemScheme.idColumn}, New Global.System.Data.DataColumn() {Me.tabletblMemDetails.FK_MemberIDColumn})
        Me.tabletblMemDetails.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationtblMemDetails_tblMemScheme = New Global.System.Data.DataRelation("tblMemDetails_tblMemScheme", New Global.System.Data.DataColumn() {Me.tabletblMemScheme.idColumn}, New Global.System.Data.DataColumn() {Me.tabletblMemDetails.FK_MemberIDColumn}, false)
        Me.Relations.Add(Me.relationtblMemDetails_tblMemScheme)
        Me.relationtblMemScheme_tblValueList = New Global.System.Data.DataRelation("tblMemScheme_tblValueList", New Global.System.Data.DataColumn() {Me.tabletblMemScheme.FK_SchemeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblValueList.idColumn}, false)
        Me.Relations.Add(Me.relationtblMemScheme_tblValueList)
        Me.relationtblMemDetails_tblMemOrthodontics = New Global.System.Data.DataRelation("tblMemDetails_tblMemOrthodontics", New Global.System.Data.DataColumn() {Me.tabletblMemDetails.FK_MemberIDColumn, Me.tabletblMemDetails.idColumn}, New Global.System.Data.DataColumn() {Me.tabletblMemOrthodontics.FK_MemberIDColumn, Me.tabletblMemOrthodontics.FK_DependantIDColumn}, false)
        Me.Relations.Add(Me.relationtblMemDetails_tblMemOrthodontics)
        Me.relationFK_tblMemOrthodontics_tblMemScheme = New Global.System.Data.DataRelation("FK_tblMemOrthodontics_tblMemScheme", New Global.System.Data.DataColumn() {Me.tabletblMemScheme.idColumn}, New Global.System.Data.DataColumn() {Me.tabletblMemOrthodontics.FK_MemberIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblMemOrthodontics_tblMemScheme)
        Me.relationFK_tblMemScheme_tblSchemeTable = New Global.System.Data.DataRelation("FK_tblMemScheme_tblSchemeTable", New Global.System.Data.DataColumn() {Me.tabletblMemScheme.FK_SchemeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblSchemeTable.idColumn}, false)
        Me.Relations.Add(Me.relationFK_tblMemScheme_tblSchemeTable)
        Me.relationFK_tblMemScheme_tblSchemeTable1 = New Global.System.Data.DataRelation("FK_tblMemScheme_tblSchemeTable1", New Global.System.Data.DataColumn() {Me.tabletblSchemeTable.idColumn}, New Global.System.Data.DataColumn() {Me.tabletblMemScheme.FK_SchemeIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tblMemScheme_tblSchemeTable1)
        Me.tabletblMemOrthodontics.DependantColumn.Expression = "Parent(tblMemDetails_tblMemOrthodontics).tNames"
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblMemDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblMemScheme() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblValueList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblSchemeTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblMemOrthodontics() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblAuthority() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelstAuthorityDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelstClaimPatientHistory() As Boolean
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
        Dim ds As dsMember = New dsMember()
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
End Class
