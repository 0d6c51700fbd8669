''' <summary>
''' Values the screens hand each other: the finders set them, the forms that opened the finders
''' read them; and the small helpers several screens share.
''' </summary>
Public Module G
    Public xHCPNo As String
    Public xHCPDesc As String
    Public xHCPID As Object
    Public xMemberID As String
    Public xMem_SchemeID As Long?
    Public xTariffCode As String
    Public xCurrentTariff As String
    Public xOrthoID As Integer
    Public xSchemeID As Object
    Public xMemberNo As String
    Public varBatchNo As String

    ''' <summary>
    ''' DBNull becomes an empty string; the same rule as RenvaTro_Class.MNS.
    ''' </summary>
    Public Function MNS(ByVal s As Object) As String
        Return RenvaTro_Class.MNS(s)
    End Function

    ''' <summary>
    ''' A command on a new connection to the program's database, with its parameters given as name,
    ''' value pairs ("@m", xMember, ...); the screens that write their own SQL use it.
    ''' </summary>
    Public Function Cmd(ByVal sql As String, ByVal ParamArray p() As Object) As SqlClient.SqlCommand
        Cmd = New SqlClient.SqlCommand(sql, New SqlClient.SqlConnection(My.Settings.conRENVATRO))
        For i As Integer = 0 To p.Length - 1 Step 2
            Cmd.Parameters.AddWithValue(p(i), p(i + 1))
        Next
    End Function

    ''' <summary>
    ''' Gives the BindingSource a grid shows the data it holds, and binds the grid to it again: Mono's
    ''' DataGridView links its columns to the source's fields only when its own DataSource is set; when
    ''' the BindingSource later changes its list, the grid only renews its rows.
    ''' </summary>
    Public Sub Bind(ByVal grid As DataGridView, ByVal data As Object)
        Dim bs As BindingSource = grid.DataSource
        bs.DataSource = data
        grid.DataSource = Nothing
        grid.DataSource = bs
    End Sub
End Module

''' <summary>
''' The claim that the claim selector (frmFind) picked.
''' </summary>
Public Class ClaimVariables
    Public Shared xClaimID As Integer
End Class
