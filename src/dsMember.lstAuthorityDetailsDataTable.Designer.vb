Option Strict Off
Option Explicit On

Partial Public Class dsMember
    Inherits Global.System.Data.DataSet
    
    Partial Public Class lstAuthorityDetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstAuthorityDetailsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tInitialsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntInitials
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Expr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Expr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nPracNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPracNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tMemNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntMemNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nDepIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnDepId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PA_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPA_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tMemberNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntMemberNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tPracticeNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntPracticeNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tRefNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntRefNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tProvPlanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntProvPlan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tOptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntOption
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tTreatingPracNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntTreatingPracNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nLineNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnLineNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tDepNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntDepNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tDepNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntDepName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dServInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndServIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tTariffCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntTariffCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tICDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntICD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Expr3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tLineAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntLineAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Expr4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dUpdateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndUpdateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bErrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbErr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nLineAmt_BenefitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnLineAmt_Benefit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FK_MemberIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_MemberID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FK_SchemeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_SchemeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FK_MemberDetailIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_MemberDetailID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As lstAuthorityDetailsRow
            Get
                Return CType(Me.Rows(index),lstAuthorityDetailsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event lstAuthorityDetailsRowChanging As lstAuthorityDetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event lstAuthorityDetailsRowChanged As lstAuthorityDetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event lstAuthorityDetailsRowDeleting As lstAuthorityDetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event lstAuthorityDetailsRowDeleted As lstAuthorityDetailsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddlstAuthorityDetailsRow(ByVal row As lstAuthorityDetailsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddlstAuthorityDetailsRow( _
                    ByVal tToothNo As String,  _
                    ByVal tStatus As String,  _
                    ByVal tUser As String,  _
                    ByVal tNames As String,  _
                    ByVal tSurname As String,  _
                    ByVal tInitials As String,  _
                    ByVal Expr1 As String,  _
                    ByVal Expr2 As String,  _
                    ByVal tTitle As String,  _
                    ByVal nPracNo As String,  _
                    ByVal tMemNumber As String,  _
                    ByVal nDepId As Long,  _
                    ByVal tMemberNo As String,  _
                    ByVal tPracticeNo As String,  _
                    ByVal tRefNo As String,  _
                    ByVal tProvPlan As String,  _
                    ByVal tOption As String,  _
                    ByVal tTreatingPracNo As String,  _
                    ByVal nLineNo As Long,  _
                    ByVal tDepNo As String,  _
                    ByVal tDepName As String,  _
                    ByVal dServIn As Date,  _
                    ByVal tTariffCode As String,  _
                    ByVal nUnits As Decimal,  _
                    ByVal tICD As String,  _
                    ByVal Expr3 As String,  _
                    ByVal tLineAmt As Decimal,  _
                    ByVal Expr4 As String,  _
                    ByVal dUpdateDate As Date,  _
                    ByVal bErr As String,  _
                    ByVal nLineAmt_Benefit As Decimal,  _
                    ByVal FK_MemberID As Long,  _
                    ByVal FK_SchemeID As Long,  _
                    ByVal FK_MemberDetailID As Long) As lstAuthorityDetailsRow
            Dim rowlstAuthorityDetailsRow As lstAuthorityDetailsRow = CType(Me.NewRow,lstAuthorityDetailsRow)
            Dim columnValuesArray() As Object = New Object() {tToothNo, tStatus, tUser, tNames, tSurname, tInitials, Expr1, Expr2, tTitle, nPracNo, tMemNumber, nDepId, Nothing, tMemberNo, tPracticeNo, tRefNo, tProvPlan, tOption, tTreatingPracNo, nLineNo, tDepNo, tDepName, dServIn, tTariffCode, nUnits, tICD, Expr3, tLineAmt, Expr4, dUpdateDate, bErr, nLineAmt_Benefit, FK_MemberID, FK_SchemeID, FK_MemberDetailID}
            rowlstAuthorityDetailsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowlstAuthorityDetailsRow)
            Return rowlstAuthorityDetailsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByPA_Number(ByVal PA_Number As Long) As lstAuthorityDetailsRow
            Return CType(Me.Rows.Find(New Object() {PA_Number}),lstAuthorityDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lstAuthorityDetailsDataTable = CType(MyBase.Clone,lstAuthorityDetailsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lstAuthorityDetailsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columntToothNo = MyBase.Columns("tToothNo")
            Me.columntStatus = MyBase.Columns("tStatus")
            Me.columntUser = MyBase.Columns("tUser")
            Me.columntNames = MyBase.Columns("tNames")
            Me.columntSurname = MyBase.Columns("tSurname")
            Me.columntInitials = MyBase.Columns("tInitials")
            Me.columnExpr1 = MyBase.Columns("Expr1")
            Me.columnExpr2 = MyBase.Columns("Expr2")
            Me.columntTitle = MyBase.Columns("tTitle")
            Me.columnnPracNo = MyBase.Columns("nPracNo")
            Me.columntMemNumber = MyBase.Columns("tMemNumber")
            Me.columnnDepId = MyBase.Columns("nDepId")
            Me.columnPA_Number = MyBase.Columns("PA_Number")
            Me.columntMemberNo = MyBase.Columns("tMemberNo")
            Me.columntPracticeNo = MyBase.Columns("tPracticeNo")
            Me.columntRefNo = MyBase.Columns("tRefNo")
            Me.columntProvPlan = MyBase.Columns("tProvPlan")
            Me.columntOption = MyBase.Columns("tOption")
            Me.columntTreatingPracNo = MyBase.Columns("tTreatingPracNo")
            Me.columnnLineNo = MyBase.Columns("nLineNo")
            Me.columntDepNo = MyBase.Columns("tDepNo")
            Me.columntDepName = MyBase.Columns("tDepName")
            Me.columndServIn = MyBase.Columns("dServIn")
            Me.columntTariffCode = MyBase.Columns("tTariffCode")
            Me.columnnUnits = MyBase.Columns("nUnits")
            Me.columntICD = MyBase.Columns("tICD")
            Me.columnExpr3 = MyBase.Columns("Expr3")
            Me.columntLineAmt = MyBase.Columns("tLineAmt")
            Me.columnExpr4 = MyBase.Columns("Expr4")
            Me.columndUpdateDate = MyBase.Columns("dUpdateDate")
            Me.columnbErr = MyBase.Columns("bErr")
            Me.columnnLineAmt_Benefit = MyBase.Columns("nLineAmt_Benefit")
            Me.columnFK_MemberID = MyBase.Columns("FK_MemberID")
            Me.columnFK_SchemeID = MyBase.Columns("FK_SchemeID")
            Me.columnFK_MemberDetailID = MyBase.Columns("FK_MemberDetailID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columntToothNo = New Global.System.Data.DataColumn("tToothNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntToothNo)
            Me.columntStatus = New Global.System.Data.DataColumn("tStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntStatus)
            Me.columntUser = New Global.System.Data.DataColumn("tUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntUser)
            Me.columntNames = New Global.System.Data.DataColumn("tNames", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntNames)
            Me.columntSurname = New Global.System.Data.DataColumn("tSurname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSurname)
            Me.columntInitials = New Global.System.Data.DataColumn("tInitials", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntInitials)
            Me.columnExpr1 = New Global.System.Data.DataColumn("Expr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1)
            Me.columnExpr2 = New Global.System.Data.DataColumn("Expr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr2)
            Me.columntTitle = New Global.System.Data.DataColumn("tTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTitle)
            Me.columnnPracNo = New Global.System.Data.DataColumn("nPracNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPracNo)
            Me.columntMemNumber = New Global.System.Data.DataColumn("tMemNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntMemNumber)
            Me.columnnDepId = New Global.System.Data.DataColumn("nDepId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDepId)
            Me.columnPA_Number = New Global.System.Data.DataColumn("PA_Number", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPA_Number)
            Me.columntMemberNo = New Global.System.Data.DataColumn("tMemberNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntMemberNo)
            Me.columntPracticeNo = New Global.System.Data.DataColumn("tPracticeNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPracticeNo)
            Me.columntRefNo = New Global.System.Data.DataColumn("tRefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntRefNo)
            Me.columntProvPlan = New Global.System.Data.DataColumn("tProvPlan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntProvPlan)
            Me.columntOption = New Global.System.Data.DataColumn("tOption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntOption)
            Me.columntTreatingPracNo = New Global.System.Data.DataColumn("tTreatingPracNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTreatingPracNo)
            Me.columnnLineNo = New Global.System.Data.DataColumn("nLineNo", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnLineNo)
            Me.columntDepNo = New Global.System.Data.DataColumn("tDepNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntDepNo)
            Me.columntDepName = New Global.System.Data.DataColumn("tDepName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntDepName)
            Me.columndServIn = New Global.System.Data.DataColumn("dServIn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndServIn)
            Me.columntTariffCode = New Global.System.Data.DataColumn("tTariffCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTariffCode)
            Me.columnnUnits = New Global.System.Data.DataColumn("nUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnUnits)
            Me.columntICD = New Global.System.Data.DataColumn("tICD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntICD)
            Me.columnExpr3 = New Global.System.Data.DataColumn("Expr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr3)
            Me.columntLineAmt = New Global.System.Data.DataColumn("tLineAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLineAmt)
            Me.columnExpr4 = New Global.System.Data.DataColumn("Expr4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr4)
            Me.columndUpdateDate = New Global.System.Data.DataColumn("dUpdateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndUpdateDate)
            Me.columnbErr = New Global.System.Data.DataColumn("bErr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbErr)
            Me.columnnLineAmt_Benefit = New Global.System.Data.DataColumn("nLineAmt_Benefit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnLineAmt_Benefit)
            Me.columnFK_MemberID = New Global.System.Data.DataColumn("FK_MemberID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_MemberID)
            Me.columnFK_SchemeID = New Global.System.Data.DataColumn("FK_SchemeID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_SchemeID)
            Me.columnFK_MemberDetailID = New Global.System.Data.DataColumn("FK_MemberDetailID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_MemberDetailID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPA_Number}, true))
            Me.columntToothNo.MaxLength = 50
            Me.columntStatus.MaxLength = 3
            Me.columntUser.MaxLength = 50
            Me.columntNames.MaxLength = 50
            Me.columntSurname.MaxLength = 50
            Me.columntInitials.MaxLength = 10
            Me.columnExpr1.MaxLength = 30
            Me.columnExpr2.MaxLength = 12
            Me.columntTitle.MaxLength = 12
            Me.columnnPracNo.AllowDBNull = false
            Me.columnnPracNo.MaxLength = 7
            Me.columntMemNumber.MaxLength = 50
            Me.columnnDepId.AllowDBNull = false
            Me.columnPA_Number.AutoIncrement = true
            Me.columnPA_Number.AutoIncrementSeed = -1
            Me.columnPA_Number.AutoIncrementStep = -1
            Me.columnPA_Number.AllowDBNull = false
            Me.columnPA_Number.ReadOnly = true
            Me.columnPA_Number.Unique = true
            Me.columntMemberNo.MaxLength = 13
            Me.columntPracticeNo.MaxLength = 13
            Me.columntRefNo.MaxLength = 50
            Me.columntProvPlan.MaxLength = 4
            Me.columntOption.MaxLength = 8
            Me.columntTreatingPracNo.MaxLength = 13
            Me.columntDepNo.MaxLength = 3
            Me.columntDepName.MaxLength = 2147483647
            Me.columntTariffCode.MaxLength = 8
            Me.columntICD.MaxLength = 50
            Me.columnExpr3.MaxLength = 50
            Me.columnExpr4.MaxLength = 10
            Me.columnbErr.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewlstAuthorityDetailsRow() As lstAuthorityDetailsRow
            Return CType(Me.NewRow,lstAuthorityDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lstAuthorityDetailsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lstAuthorityDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent lstAuthorityDetailsRowChanged(Me, New lstAuthorityDetailsRowChangeEvent(CType(e.Row,lstAuthorityDetailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent lstAuthorityDetailsRowChanging(Me, New lstAuthorityDetailsRowChangeEvent(CType(e.Row,lstAuthorityDetailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent lstAuthorityDetailsRowDeleted(Me, New lstAuthorityDetailsRowChangeEvent(CType(e.Row,lstAuthorityDetailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent lstAuthorityDetailsRowDeleting(Me, New lstAuthorityDetailsRowChangeEvent(CType(e.Row,lstAuthorityDetailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovelstAuthorityDetailsRow(ByVal row As lstAuthorityDetailsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
