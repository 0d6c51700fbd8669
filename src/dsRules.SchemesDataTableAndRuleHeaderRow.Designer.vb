Option Strict Off
Option Explicit On

Partial Public Class dsRules
    Inherits Global.System.Data.DataSet
    
    Partial Public Class lstSchemesDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstSchemesRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columntSchemeCode As Global.System.Data.DataColumn
        
        Private columntSchemeName As Global.System.Data.DataColumn
        
        Private columntOption As Global.System.Data.DataColumn
        
        Private columntOtionName As Global.System.Data.DataColumn
        
        Private columntStatus As Global.System.Data.DataColumn
        
        Private columndDateFrom As Global.System.Data.DataColumn
        
        Private columndDateTo As Global.System.Data.DataColumn
        
        Private columntMainMemberCode As Global.System.Data.DataColumn
        
        Private columnFK_AddressID As Global.System.Data.DataColumn
        
        Private columntUser As Global.System.Data.DataColumn
        
        Private columntLogDate As Global.System.Data.DataColumn
        
        Private columntType As Global.System.Data.DataColumn
        
        Private columntPhAd1 As Global.System.Data.DataColumn
        
        Private columntPhAd2 As Global.System.Data.DataColumn
        
        Private columntPhAd3 As Global.System.Data.DataColumn
        
        Private columntPhAd4 As Global.System.Data.DataColumn
        
        Private columntPhPosCode As Global.System.Data.DataColumn
        
        Private columntPosAd1 As Global.System.Data.DataColumn
        
        Private columntPosAd2 As Global.System.Data.DataColumn
        
        Private columntPosAd3 As Global.System.Data.DataColumn
        
        Private columntPosAd4 As Global.System.Data.DataColumn
        
        Private columntPosCode As Global.System.Data.DataColumn
        
        Private columntTelNo As Global.System.Data.DataColumn
        
        Private columntFaxNo As Global.System.Data.DataColumn
        
        Private columntCelNo As Global.System.Data.DataColumn
        
        Private columntEmail As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event lstSchemesRowDeleting As lstSchemesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event lstSchemesRowDeleted As lstSchemesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddlstSchemesRow(ByVal row As lstSchemesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddlstSchemesRow(ByVal id As Long, ByVal tSchemeCode As String, ByVal tSchemeName As String, ByVal tOption As String, ByVal tOtionName As String, ByVal tStatus As String, ByVal dDateFrom As Date, ByVal dDateTo As Date, ByVal tMainMemberCode As String, ByVal FK_AddressID As Long, ByVal tUser As String, ByVal tLogDate As Date, ByVal tType As String, ByVal tPhAd1 As String, ByVal tPhAd2 As String, ByVal tPhAd3 As String, ByVal tPhAd4 As String, ByVal tPhPosCode As String, ByVal tPosAd1 As String, ByVal tPosAd2 As String, ByVal tPosAd3 As String, ByVal tPosAd4 As String, ByVal tPosCode As String, ByVal tTelNo As String, ByVal tFaxNo As String, ByVal tCelNo As String, ByVal tEmail As String) As lstSchemesRow
            Dim rowlstSchemesRow As lstSchemesRow = CType(Me.NewRow,lstSchemesRow)
            Dim columnValuesArray() As Object = New Object() {id, tSchemeCode, tSchemeName, tOption, tOtionName, tStatus, dDateFrom, dDateTo, tMainMemberCode, FK_AddressID, tUser, tLogDate, tType, tPhAd1, tPhAd2, tPhAd3, tPhAd4, tPhPosCode, tPosAd1, tPosAd2, tPosAd3, tPosAd4, tPosCode, tTelNo, tFaxNo, tCelNo, tEmail}
            rowlstSchemesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowlstSchemesRow)
            Return rowlstSchemesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByid(ByVal id As Long) As lstSchemesRow
            Return CType(Me.Rows.Find(New Object() {id}),lstSchemesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lstSchemesDataTable = CType(MyBase.Clone,lstSchemesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lstSchemesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columntSchemeCode = MyBase.Columns("tSchemeCode")
            Me.columntSchemeName = MyBase.Columns("tSchemeName")
            Me.columntOption = MyBase.Columns("tOption")
            Me.columntOtionName = MyBase.Columns("tOtionName")
            Me.columntStatus = MyBase.Columns("tStatus")
            Me.columndDateFrom = MyBase.Columns("dDateFrom")
            Me.columndDateTo = MyBase.Columns("dDateTo")
            Me.columntMainMemberCode = MyBase.Columns("tMainMemberCode")
            Me.columnFK_AddressID = MyBase.Columns("FK_AddressID")
            Me.columntUser = MyBase.Columns("tUser")
            Me.columntLogDate = MyBase.Columns("tLogDate")
            Me.columntType = MyBase.Columns("tType")
            Me.columntPhAd1 = MyBase.Columns("tPhAd1")
            Me.columntPhAd2 = MyBase.Columns("tPhAd2")
            Me.columntPhAd3 = MyBase.Columns("tPhAd3")
            Me.columntPhAd4 = MyBase.Columns("tPhAd4")
            Me.columntPhPosCode = MyBase.Columns("tPhPosCode")
            Me.columntPosAd1 = MyBase.Columns("tPosAd1")
            Me.columntPosAd2 = MyBase.Columns("tPosAd2")
            Me.columntPosAd3 = MyBase.Columns("tPosAd3")
            Me.columntPosAd4 = MyBase.Columns("tPosAd4")
            Me.columntPosCode = MyBase.Columns("tPosCode")
            Me.columntTelNo = MyBase.Columns("tTelNo")
            Me.columntFaxNo = MyBase.Columns("tFaxNo")
            Me.columntCelNo = MyBase.Columns("tCelNo")
            Me.columntEmail = MyBase.Columns("tEmail")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columntSchemeCode = New Global.System.Data.DataColumn("tSchemeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSchemeCode)
            Me.columntSchemeName = New Global.System.Data.DataColumn("tSchemeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSchemeName)
            Me.columntOption = New Global.System.Data.DataColumn("tOption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntOption)
            Me.columntOtionName = New Global.System.Data.DataColumn("tOtionName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntOtionName)
            Me.columntStatus = New Global.System.Data.DataColumn("tStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntStatus)
            Me.columndDateFrom = New Global.System.Data.DataColumn("dDateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndDateFrom)
            Me.columndDateTo = New Global.System.Data.DataColumn("dDateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndDateTo)
            Me.columntMainMemberCode = New Global.System.Data.DataColumn("tMainMemberCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntMainMemberCode)
            Me.columnFK_AddressID = New Global.System.Data.DataColumn("FK_AddressID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_AddressID)
            Me.columntUser = New Global.System.Data.DataColumn("tUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntUser)
            Me.columntLogDate = New Global.System.Data.DataColumn("tLogDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLogDate)
            Me.columntType = New Global.System.Data.DataColumn("tType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntType)
            Me.columntPhAd1 = New Global.System.Data.DataColumn("tPhAd1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPhAd1)
            Me.columntPhAd2 = New Global.System.Data.DataColumn("tPhAd2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPhAd2)
            Me.columntPhAd3 = New Global.System.Data.DataColumn("tPhAd3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPhAd3)
            Me.columntPhAd4 = New Global.System.Data.DataColumn("tPhAd4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPhAd4)
            Me.columntPhPosCode = New Global.System.Data.DataColumn("tPhPosCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPhPosCode)
            Me.columntPosAd1 = New Global.System.Data.DataColumn("tPosAd1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPosAd1)
            Me.columntPosAd2 = New Global.System.Data.DataColumn("tPosAd2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPosAd2)
            Me.columntPosAd3 = New Global.System.Data.DataColumn("tPosAd3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPosAd3)
            Me.columntPosAd4 = New Global.System.Data.DataColumn("tPosAd4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPosAd4)
            Me.columntPosCode = New Global.System.Data.DataColumn("tPosCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPosCode)
            Me.columntTelNo = New Global.System.Data.DataColumn("tTelNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTelNo)
            Me.columntFaxNo = New Global.System.Data.DataColumn("tFaxNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntFaxNo)
            Me.columntCelNo = New Global.System.Data.DataColumn("tCelNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntCelNo)
            Me.columntEmail = New Global.System.Data.DataColumn("tEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntEmail)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AllowDBNull = false
            Me.columnid.Unique = true
            Me.columntSchemeCode.AllowDBNull = false
            Me.columntSchemeCode.MaxLength = 50
            Me.columntSchemeName.AllowDBNull = false
            Me.columntSchemeName.MaxLength = 50
            Me.columntOption.MaxLength = 8
            Me.columntOtionName.MaxLength = 50
            Me.columntStatus.MaxLength = 10
            Me.columntMainMemberCode.MaxLength = 1
            Me.columntUser.MaxLength = 50
            Me.columntType.MaxLength = 2147483647
            Me.columntPhAd1.MaxLength = 2147483647
            Me.columntPhAd2.MaxLength = 2147483647
            Me.columntPhAd3.MaxLength = 2147483647
            Me.columntPhAd4.MaxLength = 2147483647
            Me.columntPhPosCode.MaxLength = 2147483647
            Me.columntPosAd1.MaxLength = 2147483647
            Me.columntPosAd2.MaxLength = 2147483647
            Me.columntPosAd3.MaxLength = 2147483647
            Me.columntPosAd4.MaxLength = 2147483647
            Me.columntPosCode.MaxLength = 2147483647
            Me.columntTelNo.MaxLength = 2147483647
            Me.columntFaxNo.MaxLength = 2147483647
            Me.columntCelNo.MaxLength = 2147483647
            Me.columntEmail.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewlstSchemesRow() As lstSchemesRow
            Return CType(Me.NewRow,lstSchemesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lstSchemesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lstSchemesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent lstSchemesRowChanged(Me, New lstSchemesRowChangeEvent(CType(e.Row,lstSchemesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent lstSchemesRowChanging(Me, New lstSchemesRowChangeEvent(CType(e.Row,lstSchemesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent lstSchemesRowDeleted(Me, New lstSchemesRowChangeEvent(CType(e.Row,lstSchemesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent lstSchemesRowDeleting(Me, New lstSchemesRowChangeEvent(CType(e.Row,lstSchemesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovelstSchemesRow(ByVal row As lstSchemesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsRules = New dsRules()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "lstSchemesDataTable"
            type.Attributes.Add(attribute2)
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
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblRuleHeaderRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblRuleHeader As tblRuleHeaderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblRuleHeader = CType(Me.Table,tblRuleHeaderDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tabletblRuleHeader.idColumn),Long)
            End Get
            Set
                Me(Me.tabletblRuleHeader.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbRuleCode() As String
            Get
                Return CType(Me(Me.tabletblRuleHeader.tbRuleCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblRuleHeader.tbRuleCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbRuleName() As String
            Get
                If Me.IstbRuleNameNull Then
                    Return CType(Nothing,String)
                Else
                    Return CType(Me(Me.tabletblRuleHeader.tbRuleNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRuleHeader.tbRuleNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbProvPlan() As String
            Get
                If Me.IstbProvPlanNull Then
                    Return CType(Nothing,String)
                Else
                    Return CType(Me(Me.tabletblRuleHeader.tbProvPlanColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRuleHeader.tbProvPlanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dActiveDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblRuleHeader.dActiveDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dActiveDate' in table 'tblRuleHeader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRuleHeader.dActiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dInActiveDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblRuleHeader.dInActiveDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dInActiveDate' in table 'tblRuleHeader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRuleHeader.dInActiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FK_SchemeId() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblRuleHeader.FK_SchemeIdColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FK_SchemeId' in table 'tblRuleHeader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRuleHeader.FK_SchemeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbSubRule() As String
            Get
                If Me.IstbSubRuleNull Then
                    Return CType(Nothing,String)
                Else
                    Return CType(Me(Me.tabletblRuleHeader.tbSubRuleColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRuleHeader.tbSubRuleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbServiceNo() As String
            Get
                If Me.IstbServiceNoNull Then
                    Return CType(Nothing,String)
                Else
                    Return CType(Me(Me.tabletblRuleHeader.tbServiceNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRuleHeader.tbServiceNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbSubRuleName() As String
            Get
                If Me.IstbSubRuleNameNull Then
                    Return CType(Nothing,String)
                Else
                    Return CType(Me(Me.tabletblRuleHeader.tbSubRuleNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRuleHeader.tbSubRuleNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbServiceName() As String
            Get
                If Me.IstbServiceNameNull Then
                    Return CType(Nothing,String)
                Else
                    Return CType(Me(Me.tabletblRuleHeader.tbServiceNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblRuleHeader.tbServiceNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tblSchemeTableRow() As tblSchemeTableRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblRuleHeader_tblSchemeTable")),tblSchemeTableRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblRuleHeader_tblSchemeTable"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstbRuleNameNull() As Boolean
            Return Me.IsNull(Me.tabletblRuleHeader.tbRuleNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettbRuleNameNull()
            Me(Me.tabletblRuleHeader.tbRuleNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstbProvPlanNull() As Boolean
            Return Me.IsNull(Me.tabletblRuleHeader.tbProvPlanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettbProvPlanNull()
            Me(Me.tabletblRuleHeader.tbProvPlanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdActiveDateNull() As Boolean
            Return Me.IsNull(Me.tabletblRuleHeader.dActiveDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdActiveDateNull()
            Me(Me.tabletblRuleHeader.dActiveDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdInActiveDateNull() As Boolean
            Return Me.IsNull(Me.tabletblRuleHeader.dInActiveDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdInActiveDateNull()
            Me(Me.tabletblRuleHeader.dInActiveDateColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
