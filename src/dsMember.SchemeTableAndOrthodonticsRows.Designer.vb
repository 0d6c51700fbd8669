Partial Public Class dsMember
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblSchemeTableRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblSchemeTable As tblSchemeTableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tOtionName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSchemeTable.tOtionNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tOtionName' in table 'tblSchemeTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSchemeTable.tOtionNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tStatus() As String
            Get
                If Me.IstStatusNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblSchemeTable.tStatusColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblSchemeTable.tStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblSchemeTable.dDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dDateFrom' in table 'tblSchemeTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSchemeTable.dDateFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblSchemeTable.dDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dDateTo' in table 'tblSchemeTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSchemeTable.dDateToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tMainMemberCode() As String
            Get
                If Me.IstMainMemberCodeNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblSchemeTable.tMainMemberCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblSchemeTable.tMainMemberCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FK_AddressID() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblSchemeTable.FK_AddressIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FK_AddressID' in table 'tblSchemeTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSchemeTable.FK_AddressIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tUser() As String
            Get
                If Me.IstUserNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblSchemeTable.tUserColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblSchemeTable.tUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tLogDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblSchemeTable.tLogDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tLogDate' in table 'tblSchemeTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSchemeTable.tLogDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tLogMachine() As String
            Get
                If Me.IstLogMachineNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblSchemeTable.tLogMachineColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblSchemeTable.tLogMachineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tblMemSchemeRow() As tblMemSchemeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblMemScheme_tblSchemeTable")),tblMemSchemeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblMemScheme_tblSchemeTable"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstOptionNull() As Boolean
            Return Me.IsNull(Me.tabletblSchemeTable.tOptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettOptionNull()
            Me(Me.tabletblSchemeTable.tOptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstOtionNameNull() As Boolean
            Return Me.IsNull(Me.tabletblSchemeTable.tOtionNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettOtionNameNull()
            Me(Me.tabletblSchemeTable.tOtionNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstStatusNull() As Boolean
            Return Me.IsNull(Me.tabletblSchemeTable.tStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettStatusNull()
            Me(Me.tabletblSchemeTable.tStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdDateFromNull() As Boolean
            Return Me.IsNull(Me.tabletblSchemeTable.dDateFromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdDateFromNull()
            Me(Me.tabletblSchemeTable.dDateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdDateToNull() As Boolean
            Return Me.IsNull(Me.tabletblSchemeTable.dDateToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdDateToNull()
            Me(Me.tabletblSchemeTable.dDateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstMainMemberCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblSchemeTable.tMainMemberCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettMainMemberCodeNull()
            Me(Me.tabletblSchemeTable.tMainMemberCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFK_AddressIDNull() As Boolean
            Return Me.IsNull(Me.tabletblSchemeTable.FK_AddressIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFK_AddressIDNull()
            Me(Me.tabletblSchemeTable.FK_AddressIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstUserNull() As Boolean
            Return Me.IsNull(Me.tabletblSchemeTable.tUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettUserNull()
            Me(Me.tabletblSchemeTable.tUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstLogDateNull() As Boolean
            Return Me.IsNull(Me.tabletblSchemeTable.tLogDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettLogDateNull()
            Me(Me.tabletblSchemeTable.tLogDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstLogMachineNull() As Boolean
            Return Me.IsNull(Me.tabletblSchemeTable.tLogMachineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettLogMachineNull()
            Me(Me.tabletblSchemeTable.tLogMachineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GettblMemSchemeRows() As tblMemSchemeRow()
            If (Me.Table.ChildRelations("FK_tblMemScheme_tblSchemeTable1") Is Nothing) Then
                Return New tblMemSchemeRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblMemScheme_tblSchemeTable1")),tblMemSchemeRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblMemOrthodonticsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblMemOrthodontics As tblMemOrthodonticsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblMemOrthodontics = CType(Me.Table,tblMemOrthodonticsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tabletblMemOrthodontics.idColumn),Long)
            End Get
            Set
                Me(Me.tabletblMemOrthodontics.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FK_MemberID() As Long
            Get
                Return CType(Me(Me.tabletblMemOrthodontics.FK_MemberIDColumn),Long)
            End Get
            Set
                Me(Me.tabletblMemOrthodontics.FK_MemberIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FK_DependantID() As Long
            Get
                Return CType(Me(Me.tabletblMemOrthodontics.FK_DependantIDColumn),Long)
            End Get
            Set
                Me(Me.tabletblMemOrthodontics.FK_DependantIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FK_MHCPID() As Long
            Get
                Return CType(Me(Me.tabletblMemOrthodontics.FK_MHCPIDColumn),Long)
            End Get
            Set
                Me(Me.tabletblMemOrthodontics.FK_MHCPIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tAuth() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMemOrthodontics.tAuthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tAuth' in table 'tblMemOrthodontics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMemOrthodontics.tAuthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblMemOrthodontics.dDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dDateFrom' in table 'tblMemOrthodontics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMemOrthodontics.dDateFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblMemOrthodontics.dDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dDateTo' in table 'tblMemOrthodontics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMemOrthodontics.dDateToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblMemOrthodontics.mAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mAmount' in table 'tblMemOrthodontics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMemOrthodontics.mAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mDeposit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblMemOrthodontics.mDepositColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mDeposit' in table 'tblMemOrthodontics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMemOrthodontics.mDepositColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mInstalment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblMemOrthodontics.mInstalmentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mInstalment' in table 'tblMemOrthodontics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMemOrthodontics.mInstalmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nNoOfInstalements() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblMemOrthodontics.nNoOfInstalementsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nNoOfInstalements' in table 'tblMemOrthodontics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMemOrthodontics.nNoOfInstalementsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mQuoteAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblMemOrthodontics.mQuoteAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mQuoteAmt' in table 'tblMemOrthodontics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMemOrthodontics.mQuoteAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mQuoteDep() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblMemOrthodontics.mQuoteDepColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mQuoteDep' in table 'tblMemOrthodontics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMemOrthodontics.mQuoteDepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tTariffCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMemOrthodontics.tTariffCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tTariffCode' in table 'tblMemOrthodontics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMemOrthodontics.tTariffCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tLogUser() As String
            Get
                If Me.IstLogUserNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblMemOrthodontics.tLogUserColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblMemOrthodontics.tLogUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dLogDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblMemOrthodontics.dLogDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dLogDate' in table 'tblMemOrthodontics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMemOrthodontics.dLogDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tSource() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMemOrthodontics.tSourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tSource' in table 'tblMemOrthodontics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMemOrthodontics.tSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dQuoteDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblMemOrthodontics.dQuoteDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dQuoteDate' in table 'tblMemOrthodontics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMemOrthodontics.dQuoteDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mQuoteNoOfInstallments() As Decimal
            Get
                If Me.IsmQuoteNoOfInstallmentsNull Then
                    Return CType(0,Decimal)
                Else
                    Return CType(Me(Me.tabletblMemOrthodontics.mQuoteNoOfInstallmentsColumn),Decimal)
                End If
            End Get
            Set
                Me(Me.tabletblMemOrthodontics.mQuoteNoOfInstallmentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mQuoteInstalment() As Decimal
            Get
                If Me.IsmQuoteInstalmentNull Then
                    Return CType(0,Decimal)
                Else
                    Return CType(Me(Me.tabletblMemOrthodontics.mQuoteInstalmentColumn),Decimal)
                End If
            End Get
            Set
                Me(Me.tabletblMemOrthodontics.mQuoteInstalmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tPrevDeduct() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblMemOrthodontics.tPrevDeductColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tPrevDeduct' in table 'tblMemOrthodontics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMemOrthodontics.tPrevDeductColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tStatus() As String
            Get
                If Me.IstStatusNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblMemOrthodontics.tStatusColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblMemOrthodontics.tStatusColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
