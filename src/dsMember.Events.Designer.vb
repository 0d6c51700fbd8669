Partial Public Class dsMember
    Inherits Global.System.Data.DataSet

    Public Delegate Sub tblMemSchemeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblMemSchemeRowChangeEvent)

    Public Delegate Sub tblValueListRowChangeEventHandler(ByVal sender As Object, ByVal e As tblValueListRowChangeEvent)

    Public Delegate Sub tblSchemeTableRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSchemeTableRowChangeEvent)

    Public Delegate Sub lstAuthorityDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As lstAuthorityDetailsRowChangeEvent)

    Public Delegate Sub lstClaimPatientHistoryRowChangeEventHandler(ByVal sender As Object, ByVal e As lstClaimPatientHistoryRowChangeEvent)

    Public Class tblMemSchemeRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblMemSchemeRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblMemSchemeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblMemSchemeRow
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

    Public Class lstAuthorityDetailsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As lstAuthorityDetailsRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As lstAuthorityDetailsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As lstAuthorityDetailsRow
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

    Public Class lstClaimPatientHistoryRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As lstClaimPatientHistoryRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As lstClaimPatientHistoryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As lstClaimPatientHistoryRow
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
