Partial Public Class dsClaims
    Inherits Global.System.Data.DataSet

    Public Delegate Sub tblBatchSummaryRowChangeEventHandler(ByVal sender As Object, ByVal e As tblBatchSummaryRowChangeEvent)

    Public Delegate Sub tblClaimDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As tblClaimDetailRowChangeEvent)

    Public Delegate Sub tblSchemeTableRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSchemeTableRowChangeEvent)

    Public Delegate Sub tblBatchDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblBatchDetailsRowChangeEvent)

    Public Delegate Sub lstMemberDependantRowChangeEventHandler(ByVal sender As Object, ByVal e As lstMemberDependantRowChangeEvent)

    Public Delegate Sub Warehouse_MemberDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As Warehouse_MemberDetailsRowChangeEvent)

    Public Class tblBatchSummaryRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblBatchSummaryRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblBatchSummaryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblBatchSummaryRow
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

    Public Class tblClaimDetailRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblClaimDetailRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblClaimDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblClaimDetailRow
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

    Public Class tblBatchDetailsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblBatchDetailsRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblBatchDetailsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblBatchDetailsRow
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

    Public Class lstMemberDependantRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As lstMemberDependantRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As lstMemberDependantRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As lstMemberDependantRow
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

    Public Class Warehouse_MemberDetailsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Warehouse_MemberDetailsRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Warehouse_MemberDetailsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Warehouse_MemberDetailsRow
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
