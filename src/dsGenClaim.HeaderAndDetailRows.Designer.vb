Option Strict Off
Option Explicit On

Partial Public Class dsGenClaim
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblGenClaimHeaderRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblGenClaimHeader As tblGenClaimHeaderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFK_SchemeIDNull()
            Me(Me.tabletblGenClaimHeader.FK_SchemeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GettblGenClaimDetailRows() As tblGenClaimDetailRow()
            If (Me.Table.ChildRelations("FK_tblGenClaimDetail_tblGenClaimHeader1") Is Nothing) Then
                Return New tblGenClaimDetailRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblGenClaimDetail_tblGenClaimHeader1")),tblGenClaimDetailRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblGenClaimDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblGenClaimDetail As tblGenClaimDetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblGenClaimDetail = CType(Me.Table,tblGenClaimDetailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tabletblGenClaimDetail.idColumn),Long)
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FK_HeaderID() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.FK_HeaderIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FK_HeaderID' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.FK_HeaderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nLineNo() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.nLineNoColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nLineNo' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.nLineNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tDepNo() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.tDepNoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tDepNo' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.tDepNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tDepName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.tDepNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tDepName' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.tDepNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dServIn() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.dServInColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dServIn' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.dServInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dServOut() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.dServOutColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dServOut' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.dServOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tTariffCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.tTariffCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tTariffCode' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.tTariffCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nUnits() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.nUnitsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nUnits' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.nUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tOperator() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.tOperatorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tOperator' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.tOperatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tFlagModifier() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.tFlagModifierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tFlagModifier' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.tFlagModifierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tModifier() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.tModifierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tModifier' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.tModifierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tFlagHosp() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.tFlagHospColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tFlagHosp' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.tFlagHospColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tICDCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.tICDCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tICDCode' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.tICDCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tICD() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.tICDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tICD' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.tICDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TCPTCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.TCPTCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TCPTCode' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.TCPTCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tAuthCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.tAuthCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tAuthCode' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.tAuthCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tRefNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.tRefNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tRefNo' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.tRefNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tToothNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.tToothNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tToothNo' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.tToothNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tLineAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.tLineAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tLineAmt' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.tLineAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tFlagPMB() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.tFlagPMBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tFlagPMB' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.tFlagPMBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.tStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tStatus' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.tStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tFlagMed() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.tFlagMedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tFlagMed' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.tFlagMedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tUser() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.tUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tUser' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.tUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dUpdateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.dUpdateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dUpdateDate' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.dUpdateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bErr() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.bErrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bErr' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.bErrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImportBatchDescriptor() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.ImportBatchDescriptorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImportBatchDescriptor' in table 'tblGenClaimDetail' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.ImportBatchDescriptorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nLineAmt_Member() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.nLineAmt_MemberColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nLineAmt_Member' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.nLineAmt_MemberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nLineAmt_Benefit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.nLineAmt_BenefitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nLineAmt_Benefit' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.nLineAmt_BenefitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nDepAge() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.nDepAgeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDepAge' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.nDepAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dDepBirthdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.dDepBirthdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dDepBirthdate' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.dDepBirthdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tError_Clinical() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblGenClaimDetail.tError_ClinicalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tError_Clinical' in table 'tblGenClaimDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGenClaimDetail.tError_ClinicalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tblGenClaimHeaderRow() As tblGenClaimHeaderRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblGenClaimDetail_tblGenClaimHeader1")),tblGenClaimHeaderRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblGenClaimDetail_tblGenClaimHeader1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFK_HeaderIDNull() As Boolean
            Return Me.IsNull(Me.tabletblGenClaimDetail.FK_HeaderIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFK_HeaderIDNull()
            Me(Me.tabletblGenClaimDetail.FK_HeaderIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnLineNoNull() As Boolean
            Return Me.IsNull(Me.tabletblGenClaimDetail.nLineNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnLineNoNull()
            Me(Me.tabletblGenClaimDetail.nLineNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstDepNoNull() As Boolean
            Return Me.IsNull(Me.tabletblGenClaimDetail.tDepNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettDepNoNull()
            Me(Me.tabletblGenClaimDetail.tDepNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstDepNameNull() As Boolean
            Return Me.IsNull(Me.tabletblGenClaimDetail.tDepNameColumn)
        End Function
        
    End Class
    
End Class
