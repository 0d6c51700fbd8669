Option Strict Off
Option Explicit On

Partial Public Class dsClaims
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblClaimDetailRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GettblClaimErrRows() As tblClaimErrRow()
            If (Me.Table.ChildRelations("FKClaim_Detail_Err") Is Nothing) Then
                Return New tblClaimErrRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FKClaim_Detail_Err")),tblClaimErrRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblClaimAddRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblClaimAdd As tblClaimAddDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClaimAdd = CType(Me.Table,tblClaimAddDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tabletblClaimAdd.idColumn),Long)
            End Get
            Set
                Me(Me.tabletblClaimAdd.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FK_ClaimDetailID() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblClaimAdd.FK_ClaimDetailIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FK_ClaimDetailID' in table 'tblClaimAdd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClaimAdd.FK_ClaimDetailIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nTariffAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblClaimAdd.nTariffAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nTariffAmt' in table 'tblClaimAdd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClaimAdd.nTariffAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nMemberAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblClaimAdd.nMemberAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nMemberAmt' in table 'tblClaimAdd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClaimAdd.nMemberAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nBenefitAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblClaimAdd.nBenefitAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nBenefitAmt' in table 'tblClaimAdd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClaimAdd.nBenefitAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nRule() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblClaimAdd.nRuleColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nRule' in table 'tblClaimAdd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClaimAdd.nRuleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDrule() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblClaimAdd.nDruleColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDrule' in table 'tblClaimAdd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClaimAdd.nDruleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nHrule() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblClaimAdd.nHruleColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nHrule' in table 'tblClaimAdd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClaimAdd.nHruleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dProcessed() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblClaimAdd.dProcessedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dProcessed' in table 'tblClaimAdd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClaimAdd.dProcessedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dPaid() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblClaimAdd.dPaidColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dPaid' in table 'tblClaimAdd' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClaimAdd.dPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tblClaimDetailRow() As tblClaimDetailRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblClaimDetail_tblClaimAdd")),tblClaimDetailRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblClaimDetail_tblClaimAdd"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFK_ClaimDetailIDNull() As Boolean
            Return Me.IsNull(Me.tabletblClaimAdd.FK_ClaimDetailIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFK_ClaimDetailIDNull()
            Me(Me.tabletblClaimAdd.FK_ClaimDetailIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnTariffAmtNull() As Boolean
            Return Me.IsNull(Me.tabletblClaimAdd.nTariffAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnTariffAmtNull()
            Me(Me.tabletblClaimAdd.nTariffAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnMemberAmtNull() As Boolean
            Return Me.IsNull(Me.tabletblClaimAdd.nMemberAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnMemberAmtNull()
            Me(Me.tabletblClaimAdd.nMemberAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnBenefitAmtNull() As Boolean
            Return Me.IsNull(Me.tabletblClaimAdd.nBenefitAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnBenefitAmtNull()
            Me(Me.tabletblClaimAdd.nBenefitAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnRuleNull() As Boolean
            Return Me.IsNull(Me.tabletblClaimAdd.nRuleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnRuleNull()
            Me(Me.tabletblClaimAdd.nRuleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnDruleNull() As Boolean
            Return Me.IsNull(Me.tabletblClaimAdd.nDruleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnDruleNull()
            Me(Me.tabletblClaimAdd.nDruleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnHruleNull() As Boolean
            Return Me.IsNull(Me.tabletblClaimAdd.nHruleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnHruleNull()
            Me(Me.tabletblClaimAdd.nHruleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdProcessedNull() As Boolean
            Return Me.IsNull(Me.tabletblClaimAdd.dProcessedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdProcessedNull()
            Me(Me.tabletblClaimAdd.dProcessedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdPaidNull() As Boolean
            Return Me.IsNull(Me.tabletblClaimAdd.dPaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdPaidNull()
            Me(Me.tabletblClaimAdd.dPaidColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class listTariffRow
        Inherits Global.System.Data.DataRow
        
        Private tablelistTariff As listTariffDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelistTariff = CType(Me.Table,listTariffDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tablelistTariff.idColumn),Long)
            End Get
            Set
                Me(Me.tablelistTariff.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tTariffCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.tTariffCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tTariffCode' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.tTariffCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tTariffDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.tTariffDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tTariffDesc' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.tTariffDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nTariffUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.nTariffUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nTariffUnit' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.nTariffUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dActiveDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.dActiveDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dActiveDate' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.dActiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dInActiveDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.dInActiveDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dInActiveDate' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.dInActiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tTariffFeeStructure() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.tTariffFeeStructureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tTariffFeeStructure' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.tTariffFeeStructureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tTafiffPriceStructure() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.tTafiffPriceStructureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tTafiffPriceStructure' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.tTafiffPriceStructureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FK_id_Dicipline() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.FK_id_DiciplineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FK_id_Dicipline' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.FK_id_DiciplineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nTariffNHRPLAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.nTariffNHRPLAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nTariffNHRPLAmt' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.nTariffNHRPLAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nSADAAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.nSADAAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSADAAmt' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.nSADAAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nCOIIDamt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.nCOIIDamtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nCOIIDamt' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.nCOIIDamtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nNVAamt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.nNVAamtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nNVAamt' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.nNVAamtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.fUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fUnits' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.fUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fMOD() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.fMODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fMOD' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.fMODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fHOSP() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.fHOSPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fHOSP' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.fHOSPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fTooth() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.fToothColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fTooth' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.fToothColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fGender() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistTariff.fGenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fGender' in table 'listTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistTariff.fGenderColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
