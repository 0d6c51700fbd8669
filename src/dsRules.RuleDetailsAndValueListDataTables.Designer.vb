Option Strict Off
Option Explicit On

Partial Public Class dsRules
    Inherits Global.System.Data.DataSet
    
    Partial Public Class lstRuleDetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstRuleDetailsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbLevyPercentageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbLevyPercentage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbLevyAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbLevyAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbLevyMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbLevyMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbLevyMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbLevyMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbFlagErrorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbFlagError
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbMedDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbMedDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbErrNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbErrNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbFlagMotivationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbFlagMotivation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tbFlagProrataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbFlagProrata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID_DetailsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Details
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tSchemeCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntSchemeCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tSchemeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntSchemeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tOptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntOption
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tOtionNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntOtionName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As lstRuleDetailsRow
            Get
                Return CType(Me.Rows(index),lstRuleDetailsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event lstRuleDetailsRowChanging As lstRuleDetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event lstRuleDetailsRowChanged As lstRuleDetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event lstRuleDetailsRowDeleting As lstRuleDetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event lstRuleDetailsRowDeleted As lstRuleDetailsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddlstRuleDetailsRow(ByVal row As lstRuleDetailsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddlstRuleDetailsRow(ByVal id As Long, ByVal FK_SchemeId As Long, ByVal tbRuleCode As String, ByVal tbSubRule As String, ByVal tbServiceNo As String, ByVal tbRuleName As String, ByVal tbSubRuleName As String, ByVal tbServiceName As String, ByVal tbProvPlan As String, ByVal dActiveDate As Date, ByVal dInActiveDate As Date, ByVal tbSchemeBen As String, ByVal tbClaimMax As Decimal, ByVal tbItemMax As Decimal, ByVal tbDepMax As Decimal, ByVal tbLevyPercentage As Decimal, ByVal tbLevyAmt As Decimal, ByVal tbLevyMin As Decimal, ByVal tbLevyMax As Decimal, ByVal tbDiscount As Decimal, ByVal tbFlagError As String, ByVal tbMedDiscount As Decimal, ByVal tbErrNo As String, ByVal tbFlagMotivation As String, ByVal tbFlagProrata As String, ByVal ID_Details As Long, ByVal tSchemeCode As String, ByVal tSchemeName As String, ByVal tOption As String, ByVal tOtionName As String) As lstRuleDetailsRow
            Dim rowlstRuleDetailsRow As lstRuleDetailsRow = CType(Me.NewRow,lstRuleDetailsRow)
            Dim columnValuesArray() As Object = New Object() {id, FK_SchemeId, tbRuleCode, tbSubRule, tbServiceNo, tbRuleName, tbSubRuleName, tbServiceName, tbProvPlan, dActiveDate, dInActiveDate, tbSchemeBen, tbClaimMax, tbItemMax, tbDepMax, tbLevyPercentage, tbLevyAmt, tbLevyMin, tbLevyMax, tbDiscount, tbFlagError, tbMedDiscount, tbErrNo, tbFlagMotivation, tbFlagProrata, ID_Details, tSchemeCode, tSchemeName, tOption, tOtionName}
            rowlstRuleDetailsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowlstRuleDetailsRow)
            Return rowlstRuleDetailsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByid(ByVal id As Long) As lstRuleDetailsRow
            Return CType(Me.Rows.Find(New Object() {id}),lstRuleDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lstRuleDetailsDataTable = CType(MyBase.Clone,lstRuleDetailsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lstRuleDetailsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnFK_SchemeId = MyBase.Columns("FK_SchemeId")
            Me.columntbRuleCode = MyBase.Columns("tbRuleCode")
            Me.columntbSubRule = MyBase.Columns("tbSubRule")
            Me.columntbServiceNo = MyBase.Columns("tbServiceNo")
            Me.columntbRuleName = MyBase.Columns("tbRuleName")
            Me.columntbSubRuleName = MyBase.Columns("tbSubRuleName")
            Me.columntbServiceName = MyBase.Columns("tbServiceName")
            Me.columntbProvPlan = MyBase.Columns("tbProvPlan")
            Me.columndActiveDate = MyBase.Columns("dActiveDate")
            Me.columndInActiveDate = MyBase.Columns("dInActiveDate")
            Me.columntbSchemeBen = MyBase.Columns("tbSchemeBen")
            Me.columntbClaimMax = MyBase.Columns("tbClaimMax")
            Me.columntbItemMax = MyBase.Columns("tbItemMax")
            Me.columntbDepMax = MyBase.Columns("tbDepMax")
            Me.columntbLevyPercentage = MyBase.Columns("tbLevyPercentage")
            Me.columntbLevyAmt = MyBase.Columns("tbLevyAmt")
            Me.columntbLevyMin = MyBase.Columns("tbLevyMin")
            Me.columntbLevyMax = MyBase.Columns("tbLevyMax")
            Me.columntbDiscount = MyBase.Columns("tbDiscount")
            Me.columntbFlagError = MyBase.Columns("tbFlagError")
            Me.columntbMedDiscount = MyBase.Columns("tbMedDiscount")
            Me.columntbErrNo = MyBase.Columns("tbErrNo")
            Me.columntbFlagMotivation = MyBase.Columns("tbFlagMotivation")
            Me.columntbFlagProrata = MyBase.Columns("tbFlagProrata")
            Me.columnID_Details = MyBase.Columns("ID_Details")
            Me.columntSchemeCode = MyBase.Columns("tSchemeCode")
            Me.columntSchemeName = MyBase.Columns("tSchemeName")
            Me.columntOption = MyBase.Columns("tOption")
            Me.columntOtionName = MyBase.Columns("tOtionName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnFK_SchemeId = New Global.System.Data.DataColumn("FK_SchemeId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_SchemeId)
            Me.columntbRuleCode = New Global.System.Data.DataColumn("tbRuleCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbRuleCode)
            Me.columntbSubRule = New Global.System.Data.DataColumn("tbSubRule", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbSubRule)
            Me.columntbServiceNo = New Global.System.Data.DataColumn("tbServiceNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbServiceNo)
            Me.columntbRuleName = New Global.System.Data.DataColumn("tbRuleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbRuleName)
            Me.columntbSubRuleName = New Global.System.Data.DataColumn("tbSubRuleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbSubRuleName)
            Me.columntbServiceName = New Global.System.Data.DataColumn("tbServiceName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbServiceName)
            Me.columntbProvPlan = New Global.System.Data.DataColumn("tbProvPlan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbProvPlan)
            Me.columndActiveDate = New Global.System.Data.DataColumn("dActiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndActiveDate)
            Me.columndInActiveDate = New Global.System.Data.DataColumn("dInActiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndInActiveDate)
            Me.columntbSchemeBen = New Global.System.Data.DataColumn("tbSchemeBen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbSchemeBen)
            Me.columntbClaimMax = New Global.System.Data.DataColumn("tbClaimMax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbClaimMax)
            Me.columntbItemMax = New Global.System.Data.DataColumn("tbItemMax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbItemMax)
            Me.columntbDepMax = New Global.System.Data.DataColumn("tbDepMax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbDepMax)
            Me.columntbLevyPercentage = New Global.System.Data.DataColumn("tbLevyPercentage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbLevyPercentage)
            Me.columntbLevyAmt = New Global.System.Data.DataColumn("tbLevyAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbLevyAmt)
            Me.columntbLevyMin = New Global.System.Data.DataColumn("tbLevyMin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbLevyMin)
            Me.columntbLevyMax = New Global.System.Data.DataColumn("tbLevyMax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbLevyMax)
            Me.columntbDiscount = New Global.System.Data.DataColumn("tbDiscount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbDiscount)
            Me.columntbFlagError = New Global.System.Data.DataColumn("tbFlagError", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbFlagError)
            Me.columntbMedDiscount = New Global.System.Data.DataColumn("tbMedDiscount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbMedDiscount)
            Me.columntbErrNo = New Global.System.Data.DataColumn("tbErrNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbErrNo)
            Me.columntbFlagMotivation = New Global.System.Data.DataColumn("tbFlagMotivation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbFlagMotivation)
            Me.columntbFlagProrata = New Global.System.Data.DataColumn("tbFlagProrata", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbFlagProrata)
            Me.columnID_Details = New Global.System.Data.DataColumn("ID_Details", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Details)
            Me.columntSchemeCode = New Global.System.Data.DataColumn("tSchemeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSchemeCode)
            Me.columntSchemeName = New Global.System.Data.DataColumn("tSchemeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSchemeName)
            Me.columntOption = New Global.System.Data.DataColumn("tOption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntOption)
            Me.columntOtionName = New Global.System.Data.DataColumn("tOtionName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntOtionName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AllowDBNull = false
            Me.columnid.Unique = true
            Me.columntbRuleCode.MaxLength = 4
            Me.columntbSubRule.MaxLength = 4
            Me.columntbServiceNo.MaxLength = 4
            Me.columntbRuleName.MaxLength = 2147483647
            Me.columntbSubRuleName.MaxLength = 2147483647
            Me.columntbServiceName.MaxLength = 2147483647
            Me.columntbProvPlan.MaxLength = 8
            Me.columntbSchemeBen.MaxLength = 3
            Me.columntbFlagError.MaxLength = 1
            Me.columntbErrNo.MaxLength = 10
            Me.columntbFlagMotivation.MaxLength = 1
            Me.columntbFlagProrata.MaxLength = 1
            Me.columntSchemeCode.AllowDBNull = false
            Me.columntSchemeCode.MaxLength = 50
            Me.columntSchemeName.AllowDBNull = false
            Me.columntSchemeName.MaxLength = 50
            Me.columntOption.MaxLength = 8
            Me.columntOtionName.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewlstRuleDetailsRow() As lstRuleDetailsRow
            Return CType(Me.NewRow,lstRuleDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lstRuleDetailsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lstRuleDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.lstRuleDetailsRowChangedEvent) Is Nothing) Then
                RaiseEvent lstRuleDetailsRowChanged(Me, New lstRuleDetailsRowChangeEvent(CType(e.Row,lstRuleDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.lstRuleDetailsRowChangingEvent) Is Nothing) Then
                RaiseEvent lstRuleDetailsRowChanging(Me, New lstRuleDetailsRowChangeEvent(CType(e.Row,lstRuleDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.lstRuleDetailsRowDeletedEvent) Is Nothing) Then
                RaiseEvent lstRuleDetailsRowDeleted(Me, New lstRuleDetailsRowChangeEvent(CType(e.Row,lstRuleDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.lstRuleDetailsRowDeletingEvent) Is Nothing) Then
                RaiseEvent lstRuleDetailsRowDeleting(Me, New lstRuleDetailsRowChangeEvent(CType(e.Row,lstRuleDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovelstRuleDetailsRow(ByVal row As lstRuleDetailsRow)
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
            attribute2.FixedValue = "lstRuleDetailsDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblValueListDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblValueListRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columntDescriptor As Global.System.Data.DataColumn
        
        Private columntDes1 As Global.System.Data.DataColumn
        
        Private columntDes2 As Global.System.Data.DataColumn
        
        Private columntValue As Global.System.Data.DataColumn
        
        Public Event tblValueListRowChanging As tblValueListRowChangeEventHandler
        
        Public Event tblValueListRowChanged As tblValueListRowChangeEventHandler
        
        Public Event tblValueListRowDeleting As tblValueListRowChangeEventHandler
        
        Public Event tblValueListRowDeleted As tblValueListRowChangeEventHandler
        
    End Class
    
End Class
