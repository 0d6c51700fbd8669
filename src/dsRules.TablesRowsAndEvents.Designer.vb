Option Strict Off
Option Explicit On

Partial Public Class dsRules
    Inherits Global.System.Data.DataSet

    Private tabletblRuleDetail As tblRuleDetailDataTable

    Private tabletblSchemeTable As tblSchemeTableDataTable

    Private tablelstRuleDetails As lstRuleDetailsDataTable

    Private tabletblValueList As tblValueListDataTable

    Private tablelstSchemes As lstSchemesDataTable

    Private tabletblRuleHeader As tblRuleHeaderDataTable

    Private tablelstRuleView As lstRuleViewDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property tblRuleDetail() As tblRuleDetailDataTable
        Get
            Return Me.tabletblRuleDetail
        End Get
    End Property

    Public ReadOnly Property tblSchemeTable() As tblSchemeTableDataTable
        Get
            Return Me.tabletblSchemeTable
        End Get
    End Property

    Public ReadOnly Property lstRuleDetails() As lstRuleDetailsDataTable
        Get
            Return Me.tablelstRuleDetails
        End Get
    End Property

    Public ReadOnly Property tblValueList() As tblValueListDataTable
        Get
            Return Me.tabletblValueList
        End Get
    End Property

    Public ReadOnly Property lstSchemes() As lstSchemesDataTable
        Get
            Return Me.tablelstSchemes
        End Get
    End Property

    Public ReadOnly Property tblRuleHeader() As tblRuleHeaderDataTable
        Get
            Return Me.tabletblRuleHeader
        End Get
    End Property

    Public ReadOnly Property lstRuleView() As lstRuleViewDataTable
        Get
            Return Me.tablelstRuleView
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "dsRules"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsRules.xsd"
        Me.EnforceConstraints = true
        Me.tabletblRuleDetail = New tblRuleDetailDataTable()
        MyBase.Tables.Add(Me.tabletblRuleDetail)
        Me.tabletblSchemeTable = New tblSchemeTableDataTable()
        MyBase.Tables.Add(Me.tabletblSchemeTable)
        Me.tablelstRuleDetails = New lstRuleDetailsDataTable()
        MyBase.Tables.Add(Me.tablelstRuleDetails)
        Me.tabletblValueList = New tblValueListDataTable()
        MyBase.Tables.Add(Me.tabletblValueList)
        Me.tablelstSchemes = New lstSchemesDataTable()
        MyBase.Tables.Add(Me.tablelstSchemes)
        Me.tabletblRuleHeader = New tblRuleHeaderDataTable()
        MyBase.Tables.Add(Me.tabletblRuleHeader)
        Me.tablelstRuleView = New lstRuleViewDataTable()
        MyBase.Tables.Add(Me.tablelstRuleView)
    End Sub

    Public Delegate Sub tblRuleDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As tblRuleDetailRowChangeEvent)

    Public Delegate Sub tblSchemeTableRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSchemeTableRowChangeEvent)

    Public Delegate Sub lstRuleDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As lstRuleDetailsRowChangeEvent)

    Public Delegate Sub tblValueListRowChangeEventHandler(ByVal sender As Object, ByVal e As tblValueListRowChangeEvent)

    Public Delegate Sub lstSchemesRowChangeEventHandler(ByVal sender As Object, ByVal e As lstSchemesRowChangeEvent)

    Partial Public Class tblRuleDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblRuleDetailRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tblRuleDetail"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    End Class

    Partial Public Class tblSchemeTableDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblSchemeTableRow)

        Public ReadOnly Property dDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndDateFrom
            End Get
        End Property

        Public ReadOnly Property dDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndDateTo
            End Get
        End Property

        Public ReadOnly Property tMainMemberCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntMainMemberCode
            End Get
        End Property

        Public ReadOnly Property FK_AddressIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_AddressID
            End Get
        End Property

        Public ReadOnly Property tUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntUser
            End Get
        End Property

        Public ReadOnly Property tLogDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntLogDate
            End Get
        End Property

        Public ReadOnly Property tLogMachineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntLogMachine
            End Get
        End Property

        Public ReadOnly Property tPickListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntPickList
            End Get
        End Property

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
            Me.columntLogMachine = MyBase.Columns("tLogMachine")
            Me.columntPickList = MyBase.Columns("tPickList")
        End Sub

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
            Me.columntLogMachine = New Global.System.Data.DataColumn("tLogMachine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLogMachine)
            Me.columntPickList = New Global.System.Data.DataColumn("tPickList", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPickList)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columntSchemeCode.AllowDBNull = false
            Me.columntSchemeName.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSchemeTableRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSchemeTableRow)
        End Function
    End Class

    Partial Public Class lstRuleDetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstRuleDetailsRow)

        Private columnid As Global.System.Data.DataColumn

        Private columnFK_SchemeId As Global.System.Data.DataColumn

        Private columntbRuleCode As Global.System.Data.DataColumn

        Private columntbSubRule As Global.System.Data.DataColumn

        Private columntbServiceNo As Global.System.Data.DataColumn

        Private columntbRuleName As Global.System.Data.DataColumn

        Private columntbSubRuleName As Global.System.Data.DataColumn

        Private columntbServiceName As Global.System.Data.DataColumn

        Private columntbProvPlan As Global.System.Data.DataColumn

        Private columndActiveDate As Global.System.Data.DataColumn

        Private columndInActiveDate As Global.System.Data.DataColumn

        Private columntbSchemeBen As Global.System.Data.DataColumn

        Private columntbClaimMax As Global.System.Data.DataColumn

        Private columntbItemMax As Global.System.Data.DataColumn

        Private columntbDepMax As Global.System.Data.DataColumn

        Private columntbLevyPercentage As Global.System.Data.DataColumn

        Private columntbLevyAmt As Global.System.Data.DataColumn

        Private columntbLevyMin As Global.System.Data.DataColumn

        Private columntbLevyMax As Global.System.Data.DataColumn

        Private columntbDiscount As Global.System.Data.DataColumn

        Private columntbFlagError As Global.System.Data.DataColumn

        Private columntbMedDiscount As Global.System.Data.DataColumn

        Private columntbErrNo As Global.System.Data.DataColumn

        Private columntbFlagMotivation As Global.System.Data.DataColumn

        Private columntbFlagProrata As Global.System.Data.DataColumn

        Private columnID_Details As Global.System.Data.DataColumn

        Private columntSchemeCode As Global.System.Data.DataColumn

        Private columntSchemeName As Global.System.Data.DataColumn

        Private columntOption As Global.System.Data.DataColumn

        Private columntOtionName As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "lstRuleDetails"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property

        Public ReadOnly Property FK_SchemeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_SchemeId
            End Get
        End Property

        Public ReadOnly Property tbRuleCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbRuleCode
            End Get
        End Property

        Public ReadOnly Property tbSubRuleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbSubRule
            End Get
        End Property

        Public ReadOnly Property tbServiceNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbServiceNo
            End Get
        End Property

        Public ReadOnly Property tbRuleNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbRuleName
            End Get
        End Property

        Public ReadOnly Property tbSubRuleNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbSubRuleName
            End Get
        End Property

        Public ReadOnly Property tbServiceNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbServiceName
            End Get
        End Property

        Public ReadOnly Property tbProvPlanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbProvPlan
            End Get
        End Property

        Public ReadOnly Property dActiveDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndActiveDate
            End Get
        End Property

        Public ReadOnly Property dInActiveDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndInActiveDate
            End Get
        End Property

        Public ReadOnly Property tbSchemeBenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbSchemeBen
            End Get
        End Property

        Public ReadOnly Property tbClaimMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbClaimMax
            End Get
        End Property

        Public ReadOnly Property tbItemMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbItemMax
            End Get
        End Property

        Public ReadOnly Property tbDepMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbDepMax
            End Get
        End Property
    End Class

    Partial Public Class tblValueListDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblValueListRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tblValueList"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columntDescriptor = New Global.System.Data.DataColumn("tDescriptor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntDescriptor)
            Me.columntDes1 = New Global.System.Data.DataColumn("tDes1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntDes1)
            Me.columntDes2 = New Global.System.Data.DataColumn("tDes2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntDes2)
            Me.columntValue = New Global.System.Data.DataColumn("tValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntValue)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columntDescriptor.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblValueListRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblValueListRow)
        End Function
    End Class

    Partial Public Class lstSchemesDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstSchemesRow)

        Public Event lstSchemesRowChanging As lstSchemesRowChangeEventHandler

        Public Event lstSchemesRowChanged As lstSchemesRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "lstSchemes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    End Class

    Public Class tblRuleHeaderDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblRuleHeaderRow)

        Private columnid As Global.System.Data.DataColumn

        Private columntbRuleCode As Global.System.Data.DataColumn

        Private columntbRuleName As Global.System.Data.DataColumn

        Private columntbProvPlan As Global.System.Data.DataColumn

        Private columndActiveDate As Global.System.Data.DataColumn

        Private columndInActiveDate As Global.System.Data.DataColumn

        Private columnFK_SchemeId As Global.System.Data.DataColumn

        Private columntbSubRule As Global.System.Data.DataColumn

        Private columntbServiceNo As Global.System.Data.DataColumn

        Private columntbSubRuleName As Global.System.Data.DataColumn

        Private columntbServiceName As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblRuleHeader"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property

        Public ReadOnly Property tbRuleCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbRuleCode
            End Get
        End Property

        Public ReadOnly Property tbRuleNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbRuleName
            End Get
        End Property

        Public ReadOnly Property tbProvPlanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbProvPlan
            End Get
        End Property

        Public ReadOnly Property dActiveDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndActiveDate
            End Get
        End Property

        Public ReadOnly Property dInActiveDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndInActiveDate
            End Get
        End Property

        Public ReadOnly Property FK_SchemeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_SchemeId
            End Get
        End Property

        Public ReadOnly Property tbSubRuleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbSubRule
            End Get
        End Property

        Public ReadOnly Property tbServiceNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbServiceNo
            End Get
        End Property

        Public ReadOnly Property tbSubRuleNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbSubRuleName
            End Get
        End Property

        Public ReadOnly Property tbServiceNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntbServiceName
            End Get
        End Property

        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columntbRuleCode = New Global.System.Data.DataColumn("tbRuleCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbRuleCode)
            Me.columntbRuleName = New Global.System.Data.DataColumn("tbRuleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbRuleName)
            Me.columntbProvPlan = New Global.System.Data.DataColumn("tbProvPlan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbProvPlan)
            Me.columndActiveDate = New Global.System.Data.DataColumn("dActiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndActiveDate)
            Me.columndInActiveDate = New Global.System.Data.DataColumn("dInActiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndInActiveDate)
            Me.columnFK_SchemeId = New Global.System.Data.DataColumn("FK_SchemeId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_SchemeId)
            Me.columntbSubRule = New Global.System.Data.DataColumn("tbSubRule", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbSubRule)
            Me.columntbServiceNo = New Global.System.Data.DataColumn("tbServiceNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbServiceNo)
            Me.columntbSubRuleName = New Global.System.Data.DataColumn("tbSubRuleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbSubRuleName)
            Me.columntbServiceName = New Global.System.Data.DataColumn("tbServiceName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbServiceName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblRuleHeaderRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblRuleHeaderRow)
        End Function
    End Class

    Public Class lstRuleViewDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstRuleViewRow)

        Private columnFK_RuleHeaderID As Global.System.Data.DataColumn

        Private columnID_RuleDetail As Global.System.Data.DataColumn

        Private columnFK_SchemeId As Global.System.Data.DataColumn

        Private columntbRuleCode As Global.System.Data.DataColumn

        Private columntbRuleName As Global.System.Data.DataColumn

        Private columntbProvPlan As Global.System.Data.DataColumn

        Private columndActiveDate As Global.System.Data.DataColumn

        Private columndInActiveDate As Global.System.Data.DataColumn

        Private columntbSchemeBen As Global.System.Data.DataColumn

        Private columntbClaimMax As Global.System.Data.DataColumn

        Private columntbItemMax As Global.System.Data.DataColumn

        Private columntbDepMax As Global.System.Data.DataColumn

        Private columntbLevyPercentage As Global.System.Data.DataColumn

        Private columntbLevyAmt As Global.System.Data.DataColumn

        Private columntbLevyMin As Global.System.Data.DataColumn

        Private columntbLevyMax As Global.System.Data.DataColumn

        Private columntbDiscount As Global.System.Data.DataColumn

        Private columntbMedDiscount As Global.System.Data.DataColumn

        Private columntbFlagError As Global.System.Data.DataColumn

        Private columntbErrNo As Global.System.Data.DataColumn

        Private columntbFlagMotivation As Global.System.Data.DataColumn

        Private columntbFlagProrata As Global.System.Data.DataColumn

        Private columntbSubRule As Global.System.Data.DataColumn

        Private columntbSubRuleName As Global.System.Data.DataColumn

        Private columntbServiceNo As Global.System.Data.DataColumn

        Private columntbServiceName As Global.System.Data.DataColumn

        Private columntSchemeName As Global.System.Data.DataColumn

        Private columntSchemeCode As Global.System.Data.DataColumn

        Private columntOtionName As Global.System.Data.DataColumn

        Private columnID_RuleHeader As Global.System.Data.DataColumn

        Private columnid As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "lstRuleView"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Private Sub InitClass()
            Me.columnFK_RuleHeaderID = New Global.System.Data.DataColumn("FK_RuleHeaderID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_RuleHeaderID)
            Me.columnID_RuleDetail = New Global.System.Data.DataColumn("ID_RuleDetail", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_RuleDetail)
            Me.columnFK_SchemeId = New Global.System.Data.DataColumn("FK_SchemeId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_SchemeId)
            Me.columntbRuleCode = New Global.System.Data.DataColumn("tbRuleCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbRuleCode)
            Me.columntbRuleName = New Global.System.Data.DataColumn("tbRuleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbRuleName)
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
            Me.columntbMedDiscount = New Global.System.Data.DataColumn("tbMedDiscount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbMedDiscount)
            Me.columntbFlagError = New Global.System.Data.DataColumn("tbFlagError", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbFlagError)
            Me.columntbErrNo = New Global.System.Data.DataColumn("tbErrNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbErrNo)
            Me.columntbFlagMotivation = New Global.System.Data.DataColumn("tbFlagMotivation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbFlagMotivation)
            Me.columntbFlagProrata = New Global.System.Data.DataColumn("tbFlagProrata", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbFlagProrata)
            Me.columntbSubRule = New Global.System.Data.DataColumn("tbSubRule", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbSubRule)
            Me.columntbSubRuleName = New Global.System.Data.DataColumn("tbSubRuleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbSubRuleName)
            Me.columntbServiceNo = New Global.System.Data.DataColumn("tbServiceNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbServiceNo)
            Me.columntbServiceName = New Global.System.Data.DataColumn("tbServiceName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbServiceName)
            Me.columntSchemeName = New Global.System.Data.DataColumn("tSchemeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSchemeName)
            Me.columntSchemeCode = New Global.System.Data.DataColumn("tSchemeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSchemeCode)
            Me.columntOtionName = New Global.System.Data.DataColumn("tOtionName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntOtionName)
            Me.columnID_RuleHeader = New Global.System.Data.DataColumn("ID_RuleHeader", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_RuleHeader)
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lstRuleViewRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lstRuleViewRow)
        End Function
    End Class

    Public Class tblRuleDetailRow
        Inherits Global.System.Data.DataRow

        Private tabletblRuleDetail As tblRuleDetailDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblRuleDetail = CType(Me.Table,tblRuleDetailDataTable)
        End Sub
    End Class

    Partial Public Class tblSchemeTableRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSchemeTable = CType(Me.Table,tblSchemeTableDataTable)
        End Sub
    End Class

    Partial Public Class tblRuleHeaderRow
        Inherits Global.System.Data.DataRow

        Public Function IstbSubRuleNull() As Boolean
            Return Me.IsNull(Me.tabletblRuleHeader.tbSubRuleColumn)
        End Function

        Public Function IstbServiceNoNull() As Boolean
            Return Me.IsNull(Me.tabletblRuleHeader.tbServiceNoColumn)
        End Function

        Public Function IstbSubRuleNameNull() As Boolean
            Return Me.IsNull(Me.tabletblRuleHeader.tbSubRuleNameColumn)
        End Function

        Public Function IstbServiceNameNull() As Boolean
            Return Me.IsNull(Me.tabletblRuleHeader.tbServiceNameColumn)
        End Function
    End Class

    Public Class tblValueListRow
        Inherits Global.System.Data.DataRow

        Private tabletblValueList As tblValueListDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblValueList = CType(Me.Table,tblValueListDataTable)
        End Sub
    End Class

    Public Class lstSchemesRow
        Inherits Global.System.Data.DataRow

        Private tablelstSchemes As lstSchemesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelstSchemes = CType(Me.Table,lstSchemesDataTable)
        End Sub
    End Class

    Public Class lstRuleViewRow
        Inherits Global.System.Data.DataRow

        Private tablelstRuleView As lstRuleViewDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelstRuleView = CType(Me.Table,lstRuleViewDataTable)
        End Sub
    End Class

    Public Class tblAddressRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Class tblRuleDetailRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblRuleDetailRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblRuleDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblRuleDetailRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class tblSchemeTableRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblSchemeTableRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblSchemeTableRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblSchemeTableRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class lstRuleDetailsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As lstRuleDetailsRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As lstRuleDetailsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As lstRuleDetailsRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class tblValueListRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblValueListRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblValueListRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblValueListRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class lstSchemesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As lstSchemesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As lstSchemesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As lstSchemesRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
