Partial Public Class dsClaims
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblBatchSummary = CType(MyBase.Tables("tblBatchSummary"), tblBatchSummaryDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletblBatchSummary) Is Nothing) Then
                Me.tabletblBatchSummary.InitVars()
            End If
        End If
        Me.tabletblClaimHeader = CType(MyBase.Tables("tblClaimHeader"), tblClaimHeaderDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletblClaimHeader) Is Nothing) Then
                Me.tabletblClaimHeader.InitVars()
            End If
        End If
        Me.tabletblClaimDetail = CType(MyBase.Tables("tblClaimDetail"), tblClaimDetailDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletblClaimDetail) Is Nothing) Then
                Me.tabletblClaimDetail.InitVars()
            End If
        End If
        Me.tabletblClaimAdd = CType(MyBase.Tables("tblClaimAdd"), tblClaimAddDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletblClaimAdd) Is Nothing) Then
                Me.tabletblClaimAdd.InitVars()
            End If
        End If
        Me.tablelistTariff = CType(MyBase.Tables("listTariff"), listTariffDataTable)
        If (initTable = True) Then
            If (Not (Me.tablelistTariff) Is Nothing) Then
                Me.tablelistTariff.InitVars()
            End If
        End If
        Me.tablelstDistinctTariff = CType(MyBase.Tables("lstDistinctTariff"), lstDistinctTariffDataTable)
        If (initTable = True) Then
            If (Not (Me.tablelstDistinctTariff) Is Nothing) Then
                Me.tablelstDistinctTariff.InitVars()
            End If
        End If
        Me.tablelstLookupHCP = CType(MyBase.Tables("lstLookupHCP"), lstLookupHCPDataTable)
        If (initTable = True) Then
            If (Not (Me.tablelstLookupHCP) Is Nothing) Then
                Me.tablelstLookupHCP.InitVars()
            End If
        End If
        Me.tabletmpClinRuleError = CType(MyBase.Tables("tmpClinRuleError"), tmpClinRuleErrorDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletmpClinRuleError) Is Nothing) Then
                Me.tabletmpClinRuleError.InitVars()
            End If
        End If
        Me.tabletblClaimErr = CType(MyBase.Tables("tblClaimErr"), tblClaimErrDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletblClaimErr) Is Nothing) Then
                Me.tabletblClaimErr.InitVars()
            End If
        End If
        Me.tablelstErrors = CType(MyBase.Tables("lstErrors"), lstErrorsDataTable)
        If (initTable = True) Then
            If (Not (Me.tablelstErrors) Is Nothing) Then
                Me.tablelstErrors.InitVars()
            End If
        End If
        Me.tabletblMemScheme = CType(MyBase.Tables("tblMemScheme"), tblMemSchemeDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletblMemScheme) Is Nothing) Then
                Me.tabletblMemScheme.InitVars()
            End If
        End If
        Me.tablelstClaimHeaderDtls = CType(MyBase.Tables("lstClaimHeaderDtls"), lstClaimHeaderDtlsDataTable)
        If (initTable = True) Then
            If (Not (Me.tablelstClaimHeaderDtls) Is Nothing) Then
                Me.tablelstClaimHeaderDtls.InitVars()
            End If
        End If
        Me.tablelstViewHCP = CType(MyBase.Tables("lstViewHCP"), lstViewHCPDataTable)
        If (initTable = True) Then
            If (Not (Me.tablelstViewHCP) Is Nothing) Then
                Me.tablelstViewHCP.InitVars()
            End If
        End If
        Me.tabletblMHCP = CType(MyBase.Tables("tblMHCP"), tblMHCPDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletblMHCP) Is Nothing) Then
                Me.tabletblMHCP.InitVars()
            End If
        End If
        Me.tablelstBatchNoWithLastClaim = CType(MyBase.Tables("lstBatchNoWithLastClaim"), lstBatchNoWithLastClaimDataTable)
        If (initTable = True) Then
            If (Not (Me.tablelstBatchNoWithLastClaim) Is Nothing) Then
                Me.tablelstBatchNoWithLastClaim.InitVars()
            End If
        End If
        Me.tabletblSchemeTable = CType(MyBase.Tables("tblSchemeTable"), tblSchemeTableDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletblSchemeTable) Is Nothing) Then
                Me.tabletblSchemeTable.InitVars()
            End If
        End If
        Me.tabletblBatchDetails = CType(MyBase.Tables("tblBatchDetails"), tblBatchDetailsDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletblBatchDetails) Is Nothing) Then
                Me.tabletblBatchDetails.InitVars()
            End If
        End If
        Me.tablelstMemberDependant = CType(MyBase.Tables("lstMemberDependant"), lstMemberDependantDataTable)
        If (initTable = True) Then
            If (Not (Me.tablelstMemberDependant) Is Nothing) Then
                Me.tablelstMemberDependant.InitVars()
            End If
        End If
        Me.tablelstClaimHeaderDetails = CType(MyBase.Tables("lstClaimHeaderDetails"), lstClaimHeaderDetailsDataTable)
        If (initTable = True) Then
            If (Not (Me.tablelstClaimHeaderDetails) Is Nothing) Then
                Me.tablelstClaimHeaderDetails.InitVars()
            End If
        End If
        Me.tablelstClaimHeaderperBatch = CType(MyBase.Tables("lstClaimHeaderperBatch"), lstClaimHeaderperBatchDataTable)
        If (initTable = True) Then
            If (Not (Me.tablelstClaimHeaderperBatch) Is Nothing) Then
                Me.tablelstClaimHeaderperBatch.InitVars()
            End If
        End If
        Me.tableMy_ClaimHeaderDtls = CType(MyBase.Tables("My_ClaimHeaderDtls"), My_ClaimHeaderDtlsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableMy_ClaimHeaderDtls) Is Nothing) Then
                Me.tableMy_ClaimHeaderDtls.InitVars()
            End If
        End If
        Me.tableWarehouse_MemberDetails = CType(MyBase.Tables("Warehouse_MemberDetails"), Warehouse_MemberDetailsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableWarehouse_MemberDetails) Is Nothing) Then
                Me.tableWarehouse_MemberDetails.InitVars()
            End If
        End If
        Me.relationFK_tblClaimHeader_tblClaimDetail = Me.Relations("FK_tblClaimHeader_tblClaimDetail")
        Me.relationFK_tblClaimDetail_tblClaimAdd = Me.Relations("FK_tblClaimDetail_tblClaimAdd")
        Me.relationFKClaim_Detail_Err = Me.Relations("FKClaim_Detail_Err")
        Me.relationFK_tblClaimHeader_tblSchemeTable = Me.Relations("FK_tblClaimHeader_tblSchemeTable")
        Me.relationFK_tblMemScheme_tblSchemeTable = Me.Relations("FK_tblMemScheme_tblSchemeTable")
        Me.relationFK_tblBatchDetails_tblBatchSummary = Me.Relations("FK_tblBatchDetails_tblBatchSummary")
        Me.relationFK_tblClaimDetail_tblClaimHeader1 = Me.Relations("FK_tblClaimDetail_tblClaimHeader1")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsClaims"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsClaims.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblBatchSummary = New tblBatchSummaryDataTable
        MyBase.Tables.Add(Me.tabletblBatchSummary)
        Me.tabletblClaimHeader = New tblClaimHeaderDataTable
        MyBase.Tables.Add(Me.tabletblClaimHeader)
        Me.tabletblClaimDetail = New tblClaimDetailDataTable
        MyBase.Tables.Add(Me.tabletblClaimDetail)
        Me.tabletblClaimAdd = New tblClaimAddDataTable
        MyBase.Tables.Add(Me.tabletblClaimAdd)
        Me.tablelistTariff = New listTariffDataTable
        MyBase.Tables.Add(Me.tablelistTariff)
        Me.tablelstDistinctTariff = New lstDistinctTariffDataTable
        MyBase.Tables.Add(Me.tablelstDistinctTariff)
        Me.tablelstLookupHCP = New lstLookupHCPDataTable
        MyBase.Tables.Add(Me.tablelstLookupHCP)
        Me.tabletmpClinRuleError = New tmpClinRuleErrorDataTable
        MyBase.Tables.Add(Me.tabletmpClinRuleError)
        Me.tabletblClaimErr = New tblClaimErrDataTable
        MyBase.Tables.Add(Me.tabletblClaimErr)
        Me.tablelstErrors = New lstErrorsDataTable
        MyBase.Tables.Add(Me.tablelstErrors)
        Me.tabletblMemScheme = New tblMemSchemeDataTable
        MyBase.Tables.Add(Me.tabletblMemScheme)
        Me.tablelstClaimHeaderDtls = New lstClaimHeaderDtlsDataTable
        MyBase.Tables.Add(Me.tablelstClaimHeaderDtls)
        Me.tablelstViewHCP = New lstViewHCPDataTable
        MyBase.Tables.Add(Me.tablelstViewHCP)
        Me.tabletblMHCP = New tblMHCPDataTable
        MyBase.Tables.Add(Me.tabletblMHCP)
        Me.tablelstBatchNoWithLastClaim = New lstBatchNoWithLastClaimDataTable
        MyBase.Tables.Add(Me.tablelstBatchNoWithLastClaim)
        Me.tabletblSchemeTable = New tblSchemeTableDataTable
        MyBase.Tables.Add(Me.tabletblSchemeTable)
        Me.tabletblBatchDetails = New tblBatchDetailsDataTable
        MyBase.Tables.Add(Me.tabletblBatchDetails)
        Me.tablelstMemberDependant = New lstMemberDependantDataTable
        MyBase.Tables.Add(Me.tablelstMemberDependant)
        Me.tablelstClaimHeaderDetails = New lstClaimHeaderDetailsDataTable
        MyBase.Tables.Add(Me.tablelstClaimHeaderDetails)
        Me.tablelstClaimHeaderperBatch = New lstClaimHeaderperBatchDataTable
        MyBase.Tables.Add(Me.tablelstClaimHeaderperBatch)
        Me.tableMy_ClaimHeaderDtls = New My_ClaimHeaderDtlsDataTable
        MyBase.Tables.Add(Me.tableMy_ClaimHeaderDtls)
        Me.tableWarehouse_MemberDetails = New Warehouse_MemberDetailsDataTable
        MyBase.Tables.Add(Me.tableWarehouse_MemberDetails)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblClaimHeader_tblClaimDetail", New Global.System.Data.DataColumn() {Me.tabletblClaimHeader.idColumn}, New Global.System.Data.DataColumn() {Me.tabletblClaimDetail.FK_HeaderIDColumn})
        Me.tabletblClaimDetail.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.None
        Me.relationFK_tblClaimHeader_tblClaimDetail = New Global.System.Data.DataRelation("FK_tblClaimHeader_tblClaimDetail", New Global.System.Data.DataColumn() {Me.tabletblClaimHeader.idColumn}, New Global.System.Data.DataColumn() {Me.tabletblClaimDetail.FK_HeaderIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblClaimHeader_tblClaimDetail)
        Me.relationFK_tblClaimDetail_tblClaimAdd = New Global.System.Data.DataRelation("FK_tblClaimDetail_tblClaimAdd", New Global.System.Data.DataColumn() {Me.tabletblClaimDetail.idColumn}, New Global.System.Data.DataColumn() {Me.tabletblClaimAdd.FK_ClaimDetailIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblClaimDetail_tblClaimAdd)
        Me.relationFKClaim_Detail_Err = New Global.System.Data.DataRelation("FKClaim_Detail_Err", New Global.System.Data.DataColumn() {Me.tabletblClaimDetail.idColumn}, New Global.System.Data.DataColumn() {Me.tabletblClaimErr.FK_CLaimDetailIDColumn}, False)
        Me.Relations.Add(Me.relationFKClaim_Detail_Err)
        Me.relationFK_tblClaimHeader_tblSchemeTable = New Global.System.Data.DataRelation("FK_tblClaimHeader_tblSchemeTable", New Global.System.Data.DataColumn() {Me.tabletblSchemeTable.idColumn}, New Global.System.Data.DataColumn() {Me.tabletblClaimHeader.FK_SchemeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblClaimHeader_tblSchemeTable)
        Me.relationFK_tblMemScheme_tblSchemeTable = New Global.System.Data.DataRelation("FK_tblMemScheme_tblSchemeTable", New Global.System.Data.DataColumn() {Me.tabletblSchemeTable.idColumn}, New Global.System.Data.DataColumn() {Me.tabletblMemScheme.FK_SchemeIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblMemScheme_tblSchemeTable)
        Me.relationFK_tblBatchDetails_tblBatchSummary = New Global.System.Data.DataRelation("FK_tblBatchDetails_tblBatchSummary", New Global.System.Data.DataColumn() {Me.tabletblBatchSummary.idColumn}, New Global.System.Data.DataColumn() {Me.tabletblBatchDetails.FK_tblBatchSummaryColumn}, False)
        Me.Relations.Add(Me.relationFK_tblBatchDetails_tblBatchSummary)
        Me.relationFK_tblClaimDetail_tblClaimHeader1 = New Global.System.Data.DataRelation("FK_tblClaimDetail_tblClaimHeader1", New Global.System.Data.DataColumn() {Me.tabletblClaimHeader.idColumn}, New Global.System.Data.DataColumn() {Me.tableMy_ClaimHeaderDtls.FK_HeaderIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblClaimDetail_tblClaimHeader1)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblBatchSummary() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblClaimHeader() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblClaimDetail() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblClaimAdd() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelistTariff() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelstDistinctTariff() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelstLookupHCP() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetmpClinRuleError() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblClaimErr() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelstErrors() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblMemScheme() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelstClaimHeaderDtls() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelstViewHCP() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblMHCP() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelstBatchNoWithLastClaim() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblSchemeTable() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblBatchDetails() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelstMemberDependant() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelstClaimHeaderDetails() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializelstClaimHeaderperBatch() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMy_ClaimHeaderDtls() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeWarehouse_MemberDetails() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsClaims = New dsClaims
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class tblBatchSummaryDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblBatchSummaryRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columntStartClaim As Global.System.Data.DataColumn
        
        Private columntEndClaim As Global.System.Data.DataColumn
        
        Private columndBatchRegistered As Global.System.Data.DataColumn
        
        Private columndBatchReceive As Global.System.Data.DataColumn
        
        Private columnnBatchNo As Global.System.Data.DataColumn
        
        Private columndProcessed As Global.System.Data.DataColumn
        
        Private columntStatus As Global.System.Data.DataColumn
        
        Private columntLogUser As Global.System.Data.DataColumn
        
        Private columntLogDate As Global.System.Data.DataColumn
        
        Private columntBatchType As Global.System.Data.DataColumn
        
        Private columntBatchUse As Global.System.Data.DataColumn
        
        Private columnnBatchYear As Global.System.Data.DataColumn
        
        Private columntBatchNo As Global.System.Data.DataColumn
        
        Public Event tblBatchSummaryRowChanging As tblBatchSummaryRowChangeEventHandler
        
        Public Event tblBatchSummaryRowChanged As tblBatchSummaryRowChangeEventHandler
        
        Public Event tblBatchSummaryRowDeleting As tblBatchSummaryRowChangeEventHandler
        
        Public Event tblBatchSummaryRowDeleted As tblBatchSummaryRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblBatchSummary"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tStartClaimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntStartClaim
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tEndClaimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntEndClaim
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dBatchRegisteredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndBatchRegistered
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dBatchReceiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndBatchReceive
            End Get
        End Property
        
    End Class
    
End Class
