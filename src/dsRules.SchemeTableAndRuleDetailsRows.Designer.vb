Partial Public Class dsRules
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblSchemeTableRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblSchemeTable As tblSchemeTableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tabletblSchemeTable.idColumn),Long)
            End Get
            Set
                Me(Me.tabletblSchemeTable.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tSchemeCode() As String
            Get
                Return CType(Me(Me.tabletblSchemeTable.tSchemeCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblSchemeTable.tSchemeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tSchemeName() As String
            Get
                Return CType(Me(Me.tabletblSchemeTable.tSchemeNameColumn),String)
            End Get
            Set
                Me(Me.tabletblSchemeTable.tSchemeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tOption() As String
            Get
                If Me.IstOptionNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblSchemeTable.tOptionColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblSchemeTable.tOptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tOtionName() As String
            Get
                If Me.IstOtionNameNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblSchemeTable.tOtionNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblSchemeTable.tOtionNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSchemeTable.tStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tStatus' in table 'tblSchemeTable' is DBNull.", e)
                End Try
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
                Try 
                    Return CType(Me(Me.tabletblSchemeTable.tMainMemberCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tMainMemberCode' in table 'tblSchemeTable' is DBNull.", e)
                End Try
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
                Try 
                    Return CType(Me(Me.tabletblSchemeTable.tUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tUser' in table 'tblSchemeTable' is DBNull.", e)
                End Try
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
                Try 
                    Return CType(Me(Me.tabletblSchemeTable.tLogMachineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tLogMachine' in table 'tblSchemeTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSchemeTable.tLogMachineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tPickList() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSchemeTable.tPickListColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tPickList' in table 'tblSchemeTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSchemeTable.tPickListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tblAddressRow() As tblAddressRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblSchemeTable_tblAddress")),tblAddressRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblSchemeTable_tblAddress"))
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
        Public Function IstPickListNull() As Boolean
            Return Me.IsNull(Me.tabletblSchemeTable.tPickListColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettPickListNull()
            Me(Me.tabletblSchemeTable.tPickListColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GettblRuleHeaderRows() As tblRuleHeaderRow()
            If (Me.Table.ChildRelations("FK_tblRuleHeader_tblSchemeTable") Is Nothing) Then
                Return New tblRuleHeaderRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblRuleHeader_tblSchemeTable")),tblRuleHeaderRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class lstRuleDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tablelstRuleDetails As lstRuleDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelstRuleDetails = CType(Me.Table,lstRuleDetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tablelstRuleDetails.idColumn),Long)
            End Get
            Set
                Me(Me.tablelstRuleDetails.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FK_SchemeId() As Long
            Get
                Try 
                    Return CType(Me(Me.tablelstRuleDetails.FK_SchemeIdColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FK_SchemeId' in table 'lstRuleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstRuleDetails.FK_SchemeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbRuleCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstRuleDetails.tbRuleCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tbRuleCode' in table 'lstRuleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstRuleDetails.tbRuleCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbSubRule() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstRuleDetails.tbSubRuleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tbSubRule' in table 'lstRuleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstRuleDetails.tbSubRuleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbServiceNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstRuleDetails.tbServiceNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tbServiceNo' in table 'lstRuleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstRuleDetails.tbServiceNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbRuleName() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstRuleDetails.tbRuleNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tbRuleName' in table 'lstRuleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstRuleDetails.tbRuleNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbSubRuleName() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstRuleDetails.tbSubRuleNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tbSubRuleName' in table 'lstRuleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstRuleDetails.tbSubRuleNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbServiceName() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstRuleDetails.tbServiceNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tbServiceName' in table 'lstRuleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstRuleDetails.tbServiceNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbProvPlan() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstRuleDetails.tbProvPlanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tbProvPlan' in table 'lstRuleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstRuleDetails.tbProvPlanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dActiveDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablelstRuleDetails.dActiveDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dActiveDate' in table 'lstRuleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstRuleDetails.dActiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dInActiveDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablelstRuleDetails.dInActiveDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dInActiveDate' in table 'lstRuleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstRuleDetails.dInActiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbSchemeBen() As String
            Get
                Try 
                    Return CType(Me(Me.tablelstRuleDetails.tbSchemeBenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tbSchemeBen' in table 'lstRuleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstRuleDetails.tbSchemeBenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbClaimMax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablelstRuleDetails.tbClaimMaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tbClaimMax' in table 'lstRuleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstRuleDetails.tbClaimMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbItemMax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablelstRuleDetails.tbItemMaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tbItemMax' in table 'lstRuleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstRuleDetails.tbItemMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tbDepMax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablelstRuleDetails.tbDepMaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tbDepMax' in table 'lstRuleDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstRuleDetails.tbDepMaxColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
