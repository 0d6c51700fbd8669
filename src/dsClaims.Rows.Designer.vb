Partial Public Class dsClaims
    Inherits Global.System.Data.DataSet

    Partial Public Class tblClaimHeaderRow

        Public Function IstInBalanceNull() As Boolean
            Return Me.IsNull(Me.tabletblClaimHeader.tInBalanceColumn)
        End Function

    End Class

    Partial Public Class tblClaimDetailRow
        Inherits Global.System.Data.DataRow

        Private tabletblClaimDetail As tblClaimDetailDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClaimDetail = CType(Me.Table,tblClaimDetailDataTable)
        End Sub

    End Class

    Partial Public Class lstDistinctTariffRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelstDistinctTariff = CType(Me.Table,lstDistinctTariffDataTable)
        End Sub

    End Class

    Partial Public Class tblClaimErrRow
        Inherits Global.System.Data.DataRow

        Private tabletblClaimErr As tblClaimErrDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClaimErr = CType(Me.Table,tblClaimErrDataTable)
        End Sub

    End Class

    Partial Public Class lstErrorsRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

    End Class

    Partial Public Class lstViewHCPRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

    End Class

    Partial Public Class lstBatchNoWithLastClaimRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

    End Class

    Partial Public Class lstClaimHeaderDetailsRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

    End Class

    Partial Public Class lstClaimHeaderperBatchRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

    End Class

    Partial Public Class tblMemSchemeRow
        Inherits Global.System.Data.DataRow

        Private tabletblMemScheme As tblMemSchemeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblMemScheme = CType(Me.Table,tblMemSchemeDataTable)
        End Sub

    End Class

    Partial Public Class lstClaimHeaderDtlsRow
        Inherits Global.System.Data.DataRow

        Private tablelstClaimHeaderDtls As lstClaimHeaderDtlsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelstClaimHeaderDtls = CType(Me.Table,lstClaimHeaderDtlsDataTable)
        End Sub

    End Class

    Partial Public Class tblMHCPRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblMHCP = CType(Me.Table,tblMHCPDataTable)
        End Sub

    End Class

    Partial Public Class tblSchemeTableRow
        Inherits Global.System.Data.DataRow

        Private tabletblSchemeTable As tblSchemeTableDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSchemeTable = CType(Me.Table,tblSchemeTableDataTable)
        End Sub

    End Class

    Partial Public Class tblBatchDetailsRow
        Inherits Global.System.Data.DataRow

        Private tabletblBatchDetails As tblBatchDetailsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblBatchDetails = CType(Me.Table,tblBatchDetailsDataTable)
        End Sub

    End Class

    Partial Public Class lstMemberDependantRow
        Inherits Global.System.Data.DataRow

        Private tablelstMemberDependant As lstMemberDependantDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelstMemberDependant = CType(Me.Table,lstMemberDependantDataTable)
        End Sub

    End Class

    Partial Public Class My_ClaimHeaderDtlsRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMy_ClaimHeaderDtls = CType(Me.Table,My_ClaimHeaderDtlsDataTable)
        End Sub

    End Class

End Class
