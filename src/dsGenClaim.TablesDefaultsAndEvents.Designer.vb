Option Strict Off
Option Explicit On

Partial Public Class dsGenClaim
    Inherits Global.System.Data.DataSet

    Private tabletblGenClaimHeader As tblGenClaimHeaderDataTable

    Private tabletblGenClaimDetail As tblGenClaimDetailDataTable

    Private tabletblGenDefaults As tblGenDefaultsDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property tblGenClaimHeader() As tblGenClaimHeaderDataTable
        Get
            Return Me.tabletblGenClaimHeader
        End Get
    End Property

    Public ReadOnly Property tblGenClaimDetail() As tblGenClaimDetailDataTable
        Get
            Return Me.tabletblGenClaimDetail
        End Get
    End Property

    Public ReadOnly Property tblGenDefaults() As tblGenDefaultsDataTable
        Get
            Return Me.tabletblGenDefaults
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "dsGenClaim"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsGenClaim.xsd"
        Me.EnforceConstraints = true
        Me.tabletblGenClaimHeader = New tblGenClaimHeaderDataTable()
        MyBase.Tables.Add(Me.tabletblGenClaimHeader)
        Me.tabletblGenClaimDetail = New tblGenClaimDetailDataTable()
        MyBase.Tables.Add(Me.tabletblGenClaimDetail)
        Me.tabletblGenDefaults = New tblGenDefaultsDataTable()
        MyBase.Tables.Add(Me.tabletblGenDefaults)
    End Sub

    Public Delegate Sub tblGenClaimDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As tblGenClaimDetailRowChangeEvent)

    Partial Public Class tblGenClaimDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblGenClaimDetailRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "tblGenClaimDetail"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property

        Public ReadOnly Property FK_HeaderIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_HeaderID
            End Get
        End Property

        Public ReadOnly Property nLineNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnLineNo
            End Get
        End Property

        Public ReadOnly Property tDepNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntDepNo
            End Get
        End Property

        Public ReadOnly Property tDepNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntDepName
            End Get
        End Property
    End Class

    Public Class tblGenClaimHeaderDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblGenClaimHeaderRow)

        Private columnid As Global.System.Data.DataColumn

        Private columnFK_SchemeID As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblGenClaimHeader"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property FK_SchemeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_SchemeID
            End Get
        End Property

        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnFK_SchemeID = New Global.System.Data.DataColumn("FK_SchemeID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_SchemeID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblGenClaimHeaderRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblGenClaimHeaderRow)
        End Function
    End Class

    Public Class tblGenDefaultsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblGenDefaultsRow)

        Private columnid As Global.System.Data.DataColumn

        Private columntImpType As Global.System.Data.DataColumn

        Private columnnSchemeNo As Global.System.Data.DataColumn

        Private columnnLastBatchNo As Global.System.Data.DataColumn

        Private columntImpConv_Account As Global.System.Data.DataColumn

        Private columntImpConv_Practice As Global.System.Data.DataColumn

        Private columntImpConv_RefPractice As Global.System.Data.DataColumn

        Private columntImpConv_MemberNo As Global.System.Data.DataColumn

        Private columntImpConv_BatchNo As Global.System.Data.DataColumn

        Private columntExcelloIndicator As Global.System.Data.DataColumn

        Private columndUpdateDate As Global.System.Data.DataColumn

        Private columndUpdateUser As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "tblGenDefaults"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property

        Public ReadOnly Property tImpTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntImpType
            End Get
        End Property

        Public ReadOnly Property nSchemeNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnSchemeNo
            End Get
        End Property

        Public ReadOnly Property nLastBatchNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnLastBatchNo
            End Get
        End Property

        Public ReadOnly Property tImpConv_AccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntImpConv_Account
            End Get
        End Property

        Public ReadOnly Property tImpConv_PracticeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntImpConv_Practice
            End Get
        End Property

        Public ReadOnly Property tImpConv_RefPracticeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntImpConv_RefPractice
            End Get
        End Property

        Public ReadOnly Property tImpConv_MemberNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntImpConv_MemberNo
            End Get
        End Property

        Public ReadOnly Property tImpConv_BatchNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntImpConv_BatchNo
            End Get
        End Property

        Public ReadOnly Property tExcelloIndicatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntExcelloIndicator
            End Get
        End Property

        Public ReadOnly Property dUpdateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndUpdateDate
            End Get
        End Property

        Public ReadOnly Property dUpdateUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndUpdateUser
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As tblGenDefaultsRow
            Get
                Return CType(Me.Rows(index),tblGenDefaultsRow)
            End Get
        End Property

        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columntImpType = New Global.System.Data.DataColumn("tImpType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntImpType)
            Me.columnnSchemeNo = New Global.System.Data.DataColumn("nSchemeNo", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnSchemeNo)
            Me.columnnLastBatchNo = New Global.System.Data.DataColumn("nLastBatchNo", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnLastBatchNo)
            Me.columntImpConv_Account = New Global.System.Data.DataColumn("tImpConv_Account", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntImpConv_Account)
            Me.columntImpConv_Practice = New Global.System.Data.DataColumn("tImpConv_Practice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntImpConv_Practice)
            Me.columntImpConv_RefPractice = New Global.System.Data.DataColumn("tImpConv_RefPractice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntImpConv_RefPractice)
            Me.columntImpConv_MemberNo = New Global.System.Data.DataColumn("tImpConv_MemberNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntImpConv_MemberNo)
            Me.columntImpConv_BatchNo = New Global.System.Data.DataColumn("tImpConv_BatchNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntImpConv_BatchNo)
            Me.columntExcelloIndicator = New Global.System.Data.DataColumn("tExcelloIndicator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntExcelloIndicator)
            Me.columndUpdateDate = New Global.System.Data.DataColumn("dUpdateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndUpdateDate)
            Me.columndUpdateUser = New Global.System.Data.DataColumn("dUpdateUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndUpdateUser)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columntImpType.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblGenDefaultsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblGenDefaultsRow)
        End Function
    End Class

    Partial Public Class tblGenClaimHeaderRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblGenClaimHeader = CType(Me.Table,tblGenClaimHeaderDataTable)
        End Sub
    End Class

    Public Class tblGenDefaultsRow
        Inherits Global.System.Data.DataRow

        Private tabletblGenDefaults As tblGenDefaultsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblGenDefaults = CType(Me.Table,tblGenDefaultsDataTable)
        End Sub

        Public Property id() As Long
            Get
                Return CType(Me(Me.tabletblGenDefaults.idColumn),Long)
            End Get
            Set
                Me(Me.tabletblGenDefaults.idColumn) = value
            End Set
        End Property

        Public Property tImpType() As String
            Get
                Return CType(Me(Me.tabletblGenDefaults.tImpTypeColumn),String)
            End Get
            Set
                Me(Me.tabletblGenDefaults.tImpTypeColumn) = value
            End Set
        End Property

        Public Property nSchemeNo() As Long
            Get
                Try
                    Return CType(Me(Me.tabletblGenDefaults.nSchemeNoColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSchemeNo' in table 'tblGenDefaults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenDefaults.nSchemeNoColumn) = value
            End Set
        End Property

        Public Property nLastBatchNo() As Long
            Get
                Try
                    Return CType(Me(Me.tabletblGenDefaults.nLastBatchNoColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nLastBatchNo' in table 'tblGenDefaults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenDefaults.nLastBatchNoColumn) = value
            End Set
        End Property

        Public Property tImpConv_Account() As String
            Get
                Try
                    Return CType(Me(Me.tabletblGenDefaults.tImpConv_AccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tImpConv_Account' in table 'tblGenDefaults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenDefaults.tImpConv_AccountColumn) = value
            End Set
        End Property

        Public Property tImpConv_Practice() As String
            Get
                Try
                    Return CType(Me(Me.tabletblGenDefaults.tImpConv_PracticeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tImpConv_Practice' in table 'tblGenDefaults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenDefaults.tImpConv_PracticeColumn) = value
            End Set
        End Property

        Public Property tImpConv_RefPractice() As String
            Get
                Try
                    Return CType(Me(Me.tabletblGenDefaults.tImpConv_RefPracticeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tImpConv_RefPractice' in table 'tblGenDefaults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenDefaults.tImpConv_RefPracticeColumn) = value
            End Set
        End Property

        Public Property tImpConv_MemberNo() As String
            Get
                Try
                    Return CType(Me(Me.tabletblGenDefaults.tImpConv_MemberNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tImpConv_MemberNo' in table 'tblGenDefaults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenDefaults.tImpConv_MemberNoColumn) = value
            End Set
        End Property

        Public Property tImpConv_BatchNo() As String
            Get
                Try
                    Return CType(Me(Me.tabletblGenDefaults.tImpConv_BatchNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tImpConv_BatchNo' in table 'tblGenDefaults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenDefaults.tImpConv_BatchNoColumn) = value
            End Set
        End Property

        Public Property tExcelloIndicator() As String
            Get
                Try
                    Return CType(Me(Me.tabletblGenDefaults.tExcelloIndicatorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tExcelloIndicator' in table 'tblGenDefaults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenDefaults.tExcelloIndicatorColumn) = value
            End Set
        End Property

        Public Property dUpdateDate() As Date
            Get
                Try
                    Return CType(Me(Me.tabletblGenDefaults.dUpdateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dUpdateDate' in table 'tblGenDefaults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenDefaults.dUpdateDateColumn) = value
            End Set
        End Property

        Public Property dUpdateUser() As String
            Get
                Try
                    Return CType(Me(Me.tabletblGenDefaults.dUpdateUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dUpdateUser' in table 'tblGenDefaults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenDefaults.dUpdateUserColumn) = value
            End Set
        End Property
    End Class

    Public Class tblGenClaimDetailRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblGenClaimDetailRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblGenClaimDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblGenClaimDetailRow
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
