Partial Public Class dsClaims
    Inherits Global.System.Data.DataSet
    
    Partial Public Class lstDistinctTariffRow
        Inherits Global.System.Data.DataRow
        
        Private tablelstDistinctTariff As lstDistinctTariffDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Des() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstDistinctTariff.DesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Des' in table 'lstDistinctTariff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstDistinctTariff.DesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstTariffCodeNull() As Boolean
            Return Me.IsNull(Me.tablelstDistinctTariff.tTariffCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettTariffCodeNull()
            Me(Me.tablelstDistinctTariff.tTariffCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDesNull() As Boolean
            Return Me.IsNull(Me.tablelstDistinctTariff.DesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDesNull()
            Me(Me.tablelstDistinctTariff.DesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class lstLookupHCPRow
        Inherits Global.System.Data.DataRow
        
        Private tablelstLookupHCP As lstLookupHCPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelstLookupHCP = CType(Me.Table,lstLookupHCPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tSurname() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstLookupHCP.tSurnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tSurname' in table 'lstLookupHCP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstLookupHCP.tSurnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tInitials() As String
            Get
                If Me.IstInitialsNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tablelstLookupHCP.tInitialsColumn),String)
                End If
            End Get
            Set
                Me(Me.tablelstLookupHCP.tInitialsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstLookupHCP.tTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tTitle' in table 'lstLookupHCP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstLookupHCP.tTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tablelstLookupHCP.idColumn),Long)
            End Get
            Set
                Me(Me.tablelstLookupHCP.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nGrpPracNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstLookupHCP.nGrpPracNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nGrpPracNo' in table 'lstLookupHCP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstLookupHCP.nGrpPracNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPracNo() As String
            Get
                Return CType(Me(Me.tablelstLookupHCP.nPracNoColumn),String)
            End Get
            Set
                Me(Me.tablelstLookupHCP.nPracNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPartnerNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstLookupHCP.nPartnerNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPartnerNo' in table 'lstLookupHCP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstLookupHCP.nPartnerNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nSAMDONo() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstLookupHCP.nSAMDONoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nSAMDONo' in table 'lstLookupHCP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstLookupHCP.nSAMDONoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fk_Values_Dicipline() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstLookupHCP.fk_Values_DiciplineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fk_Values_Dicipline' in table 'lstLookupHCP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstLookupHCP.fk_Values_DiciplineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstSurnameNull() As Boolean
            Return Me.IsNull(Me.tablelstLookupHCP.tSurnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettSurnameNull()
            Me(Me.tablelstLookupHCP.tSurnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstInitialsNull() As Boolean
            Return Me.IsNull(Me.tablelstLookupHCP.tInitialsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettInitialsNull()
            Me(Me.tablelstLookupHCP.tInitialsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstTitleNull() As Boolean
            Return Me.IsNull(Me.tablelstLookupHCP.tTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettTitleNull()
            Me(Me.tablelstLookupHCP.tTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnGrpPracNoNull() As Boolean
            Return Me.IsNull(Me.tablelstLookupHCP.nGrpPracNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnGrpPracNoNull()
            Me(Me.tablelstLookupHCP.nGrpPracNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnPartnerNoNull() As Boolean
            Return Me.IsNull(Me.tablelstLookupHCP.nPartnerNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnPartnerNoNull()
            Me(Me.tablelstLookupHCP.nPartnerNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnSAMDONoNull() As Boolean
            Return Me.IsNull(Me.tablelstLookupHCP.nSAMDONoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnSAMDONoNull()
            Me(Me.tablelstLookupHCP.nSAMDONoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfk_Values_DiciplineNull() As Boolean
            Return Me.IsNull(Me.tablelstLookupHCP.fk_Values_DiciplineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfk_Values_DiciplineNull()
            Me(Me.tablelstLookupHCP.fk_Values_DiciplineColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tmpClinRuleErrorRow
        Inherits Global.System.Data.DataRow
        
        Private tabletmpClinRuleError As tmpClinRuleErrorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletmpClinRuleError = CType(Me.Table,tmpClinRuleErrorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FK_MemberID() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletmpClinRuleError.FK_MemberIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FK_MemberID' in table 'tmpClinRuleError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletmpClinRuleError.FK_MemberIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FK_DepID() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletmpClinRuleError.FK_DepIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FK_DepID' in table 'tmpClinRuleError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletmpClinRuleError.FK_DepIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tTarifCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletmpClinRuleError.tTarifCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tTarifCode' in table 'tmpClinRuleError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletmpClinRuleError.tTarifCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dServIn_ThisRec() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletmpClinRuleError.dServIn_ThisRecColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dServIn_ThisRec' in table 'tmpClinRuleError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletmpClinRuleError.dServIn_ThisRecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dServIn_PrevRec() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletmpClinRuleError.dServIn_PrevRecColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dServIn_PrevRec' in table 'tmpClinRuleError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletmpClinRuleError.dServIn_PrevRecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tToothNo_ThisRec() As String
            Get
                Try 
                    Return CType(Me(Me.tabletmpClinRuleError.tToothNo_ThisRecColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tToothNo_ThisRec' in table 'tmpClinRuleError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletmpClinRuleError.tToothNo_ThisRecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tToothNo_PrevRec() As String
            Get
                Try 
                    Return CType(Me(Me.tabletmpClinRuleError.tToothNo_PrevRecColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tToothNo_PrevRec' in table 'tmpClinRuleError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletmpClinRuleError.tToothNo_PrevRecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_ThisRec() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletmpClinRuleError.id_ThisRecColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_ThisRec' in table 'tmpClinRuleError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletmpClinRuleError.id_ThisRecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_PrevRec() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletmpClinRuleError.id_PrevRecColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_PrevRec' in table 'tmpClinRuleError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletmpClinRuleError.id_PrevRecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tParm1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletmpClinRuleError.tParm1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tParm1' in table 'tmpClinRuleError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletmpClinRuleError.tParm1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tParm2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletmpClinRuleError.tParm2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tParm2' in table 'tmpClinRuleError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletmpClinRuleError.tParm2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tParm3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletmpClinRuleError.tParm3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tParm3' in table 'tmpClinRuleError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletmpClinRuleError.tParm3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tParm8() As String
            Get
                Try 
                    Return CType(Me(Me.tabletmpClinRuleError.tParm8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tParm8' in table 'tmpClinRuleError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletmpClinRuleError.tParm8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tErrorCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletmpClinRuleError.tErrorCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tErrorCode' in table 'tmpClinRuleError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletmpClinRuleError.tErrorCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tabletmpClinRuleError.idColumn),Long)
            End Get
            Set
                Me(Me.tabletmpClinRuleError.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property intCounter() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletmpClinRuleError.intCounterColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intCounter' in table 'tmpClinRuleError' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletmpClinRuleError.intCounterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFK_MemberIDNull() As Boolean
            Return Me.IsNull(Me.tabletmpClinRuleError.FK_MemberIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFK_MemberIDNull()
            Me(Me.tabletmpClinRuleError.FK_MemberIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFK_DepIDNull() As Boolean
            Return Me.IsNull(Me.tabletmpClinRuleError.FK_DepIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFK_DepIDNull()
            Me(Me.tabletmpClinRuleError.FK_DepIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstTarifCodeNull() As Boolean
            Return Me.IsNull(Me.tabletmpClinRuleError.tTarifCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettTarifCodeNull()
            Me(Me.tabletmpClinRuleError.tTarifCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdServIn_ThisRecNull() As Boolean
            Return Me.IsNull(Me.tabletmpClinRuleError.dServIn_ThisRecColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdServIn_ThisRecNull()
            Me(Me.tabletmpClinRuleError.dServIn_ThisRecColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdServIn_PrevRecNull() As Boolean
            Return Me.IsNull(Me.tabletmpClinRuleError.dServIn_PrevRecColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdServIn_PrevRecNull()
            Me(Me.tabletmpClinRuleError.dServIn_PrevRecColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
