Partial Public Class dsMember
    Inherits Global.System.Data.DataSet

    Partial Public Class tblMemDetailsRow

        Public Function IstSchemeStatusNull() As Boolean
            Return Me.IsNull(Me.tabletblMemDetails.tSchemeStatusColumn)
        End Function

        Public Function IstMarStatusNull() As Boolean
            Return Me.IsNull(Me.tabletblMemDetails.tMarStatusColumn)
        End Function

        Public Function IstFlag1Null() As Boolean
            Return Me.IsNull(Me.tabletblMemDetails.tFlag1Column)
        End Function

        Public Function IstFlag2Null() As Boolean
            Return Me.IsNull(Me.tabletblMemDetails.tFlag2Column)
        End Function

        Public Function IstFlag3Null() As Boolean
            Return Me.IsNull(Me.tabletblMemDetails.tFlag3Column)
        End Function

    End Class

    Partial Public Class tblMemSchemeRow
        Inherits Global.System.Data.DataRow

        Private tabletblMemScheme As tblMemSchemeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblMemScheme = CType(Me.Table,tblMemSchemeDataTable)
        End Sub

    End Class

    Partial Public Class tblValueListRow
        Inherits Global.System.Data.DataRow

        Private tabletblValueList As tblValueListDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblValueList = CType(Me.Table,tblValueListDataTable)
        End Sub

    End Class

    Partial Public Class tblSchemeTableRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSchemeTable = CType(Me.Table,tblSchemeTableDataTable)
        End Sub

    End Class

    Partial Public Class tblMemOrthodonticsRow

        Public Function IstLogUserNull() As Boolean
            Return Me.IsNull(Me.tabletblMemOrthodontics.tLogUserColumn)
        End Function

        Public Function IsmQuoteNoOfInstallmentsNull() As Boolean
            Return Me.IsNull(Me.tabletblMemOrthodontics.mQuoteNoOfInstallmentsColumn)
        End Function

        Public Function IsmQuoteInstalmentNull() As Boolean
            Return Me.IsNull(Me.tabletblMemOrthodontics.mQuoteInstalmentColumn)
        End Function

        Public Function IstStatusNull() As Boolean
            Return Me.IsNull(Me.tabletblMemOrthodontics.tStatusColumn)
        End Function

    End Class

    Partial Public Class tblAuthorityRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblAuthority = CType(Me.Table,tblAuthorityDataTable)
        End Sub

    End Class

    Partial Public Class lstClaimPatientHistoryRow
        Inherits Global.System.Data.DataRow

        Private tablelstClaimPatientHistory As lstClaimPatientHistoryDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelstClaimPatientHistory = CType(Me.Table,lstClaimPatientHistoryDataTable)
        End Sub

    End Class

End Class
