Option Strict Off
Option Explicit On

Partial Public Class dsPreAuth
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblPADetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblPADetailRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property tOperatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntOperator
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property tFlagModifierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntFlagModifier
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property tModifierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntModifier
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property tFlagHospColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntFlagHosp
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property tICDCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntICDCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property tICDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntICD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TCPTCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTCPTCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property tAuthCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntAuthCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property tRefNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntRefNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property tToothNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntToothNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property tLineAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntLineAmt
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property tFlagPMBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntFlagPMB
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property tStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntStatus
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property tFlagMedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntFlagMed
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property tUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntUser
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property dUpdateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndUpdateDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property bErrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbErr
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ImportBatchDescriptorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportBatchDescriptor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property nLineAmt_MemberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnLineAmt_Member
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property nLineAmt_BenefitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnLineAmt_Benefit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property nDepAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnDepAge
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property dDepBirthdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndDepBirthdate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property tError_ClinicalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntError_Clinical
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FK_MemberDetailIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_MemberDetailID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Default Public ReadOnly Property Item(ByVal index As Integer) As tblPADetailRow
            Get
                Return CType(Me.Rows(index), tblPADetailRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddtblPADetailRow(ByVal row As tblPADetailRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddtblPADetailRow(ByVal parenttblPAHeaderRowByFK_tblPADetail_tblPAHeader As tblPAHeaderRow, ByVal nLineNo As Long, ByVal tDepNo As Short, ByVal tDepName As String, ByVal dServIn As Date, ByVal dServOut As Date, ByVal tTariffCode As String, ByVal nUnits As Decimal, ByVal tOperator As String, ByVal tFlagModifier As String, ByVal tModifier As String, ByVal tFlagHosp As String, ByVal tICDCode As String, ByVal tICD As String, ByVal TCPTCode As String, ByVal tAuthCode As String, ByVal tRefNo As String, ByVal tToothNo As String, ByVal tLineAmt As Decimal, ByVal tFlagPMB As String, ByVal tStatus As String, ByVal tFlagMed As String, ByVal tUser As String, ByVal dUpdateDate As Date, ByVal bErr As Short, ByVal ImportBatchDescriptor As String, ByVal nLineAmt_Member As Decimal, ByVal nLineAmt_Benefit As Decimal, ByVal nDepAge As Short, ByVal dDepBirthdate As Date, ByVal tError_Clinical As String, ByVal FK_MemberDetailID As Long) As tblPADetailRow
            Dim rowtblPADetailRow As tblPADetailRow = CType(Me.NewRow, tblPADetailRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, nLineNo, tDepNo, tDepName, dServIn, dServOut, tTariffCode, nUnits, tOperator, tFlagModifier, tModifier, tFlagHosp, tICDCode, tICD, TCPTCode, tAuthCode, tRefNo, tToothNo, tLineAmt, tFlagPMB, tStatus, tFlagMed, tUser, dUpdateDate, bErr, ImportBatchDescriptor, nLineAmt_Member, nLineAmt_Benefit, nDepAge, dDepBirthdate, tError_Clinical, FK_MemberDetailID}
            If (Not (parenttblPAHeaderRowByFK_tblPADetail_tblPAHeader) Is Nothing) Then
                columnValuesArray(1) = parenttblPAHeaderRowByFK_tblPADetail_tblPAHeader(0)
            End If
            rowtblPADetailRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblPADetailRow)
            Return rowtblPADetailRow
        End Function

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByid(ByVal id As Long) As tblPADetailRow
            Return CType(Me.Rows.Find(New Object() {id}), tblPADetailRow)
        End Function

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblPADetailDataTable = CType(MyBase.Clone, tblPADetailDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblPADetailDataTable()
        End Function

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnPA_Number = MyBase.Columns("PA_Number")
            Me.columnnLineNo = MyBase.Columns("nLineNo")
            Me.columntDepNo = MyBase.Columns("tDepNo")
            Me.columntDepName = MyBase.Columns("tDepName")
            Me.columndServIn = MyBase.Columns("dServIn")
            Me.columndServOut = MyBase.Columns("dServOut")
            Me.columntTariffCode = MyBase.Columns("tTariffCode")
            Me.columnnUnits = MyBase.Columns("nUnits")
            Me.columntOperator = MyBase.Columns("tOperator")
            Me.columntFlagModifier = MyBase.Columns("tFlagModifier")
            Me.columntModifier = MyBase.Columns("tModifier")
            Me.columntFlagHosp = MyBase.Columns("tFlagHosp")
            Me.columntICDCode = MyBase.Columns("tICDCode")
            Me.columntICD = MyBase.Columns("tICD")
            Me.columnTCPTCode = MyBase.Columns("TCPTCode")
            Me.columntAuthCode = MyBase.Columns("tAuthCode")
            Me.columntRefNo = MyBase.Columns("tRefNo")
            Me.columntToothNo = MyBase.Columns("tToothNo")
            Me.columntLineAmt = MyBase.Columns("tLineAmt")
            Me.columntFlagPMB = MyBase.Columns("tFlagPMB")
            Me.columntStatus = MyBase.Columns("tStatus")
            Me.columntFlagMed = MyBase.Columns("tFlagMed")
            Me.columntUser = MyBase.Columns("tUser")
            Me.columndUpdateDate = MyBase.Columns("dUpdateDate")
            Me.columnbErr = MyBase.Columns("bErr")
            Me.columnImportBatchDescriptor = MyBase.Columns("ImportBatchDescriptor")
            Me.columnnLineAmt_Member = MyBase.Columns("nLineAmt_Member")
            Me.columnnLineAmt_Benefit = MyBase.Columns("nLineAmt_Benefit")
            Me.columnnDepAge = MyBase.Columns("nDepAge")
            Me.columndDepBirthdate = MyBase.Columns("dDepBirthdate")
            Me.columntError_Clinical = MyBase.Columns("tError_Clinical")
            Me.columnFK_MemberDetailID = MyBase.Columns("FK_MemberDetailID")
        End Sub

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnPA_Number = New Global.System.Data.DataColumn("PA_Number", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPA_Number)
            Me.columnnLineNo = New Global.System.Data.DataColumn("nLineNo", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnLineNo)
            Me.columntDepNo = New Global.System.Data.DataColumn("tDepNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntDepNo)
            Me.columntDepName = New Global.System.Data.DataColumn("tDepName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntDepName)
            Me.columndServIn = New Global.System.Data.DataColumn("dServIn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndServIn)
            Me.columndServOut = New Global.System.Data.DataColumn("dServOut", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndServOut)
            Me.columntTariffCode = New Global.System.Data.DataColumn("tTariffCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTariffCode)
            Me.columnnUnits = New Global.System.Data.DataColumn("nUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnUnits)
            Me.columntOperator = New Global.System.Data.DataColumn("tOperator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntOperator)
            Me.columntFlagModifier = New Global.System.Data.DataColumn("tFlagModifier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntFlagModifier)
            Me.columntModifier = New Global.System.Data.DataColumn("tModifier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntModifier)
            Me.columntFlagHosp = New Global.System.Data.DataColumn("tFlagHosp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntFlagHosp)
            Me.columntICDCode = New Global.System.Data.DataColumn("tICDCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntICDCode)
            Me.columntICD = New Global.System.Data.DataColumn("tICD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntICD)
            Me.columnTCPTCode = New Global.System.Data.DataColumn("TCPTCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTCPTCode)
            Me.columntAuthCode = New Global.System.Data.DataColumn("tAuthCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntAuthCode)
            Me.columntRefNo = New Global.System.Data.DataColumn("tRefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntRefNo)
            Me.columntToothNo = New Global.System.Data.DataColumn("tToothNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntToothNo)
            Me.columntLineAmt = New Global.System.Data.DataColumn("tLineAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLineAmt)
            Me.columntFlagPMB = New Global.System.Data.DataColumn("tFlagPMB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntFlagPMB)
            Me.columntStatus = New Global.System.Data.DataColumn("tStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntStatus)
            Me.columntFlagMed = New Global.System.Data.DataColumn("tFlagMed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntFlagMed)
            Me.columntUser = New Global.System.Data.DataColumn("tUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntUser)
            Me.columndUpdateDate = New Global.System.Data.DataColumn("dUpdateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndUpdateDate)
            Me.columnbErr = New Global.System.Data.DataColumn("bErr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbErr)
            Me.columnImportBatchDescriptor = New Global.System.Data.DataColumn("ImportBatchDescriptor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportBatchDescriptor)
            Me.columnnLineAmt_Member = New Global.System.Data.DataColumn("nLineAmt_Member", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnLineAmt_Member)
            Me.columnnLineAmt_Benefit = New Global.System.Data.DataColumn("nLineAmt_Benefit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnLineAmt_Benefit)
            Me.columnnDepAge = New Global.System.Data.DataColumn("nDepAge", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDepAge)
            Me.columndDepBirthdate = New Global.System.Data.DataColumn("dDepBirthdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndDepBirthdate)
            Me.columntError_Clinical = New Global.System.Data.DataColumn("tError_Clinical", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntError_Clinical)
            Me.columnFK_MemberDetailID = New Global.System.Data.DataColumn("FK_MemberDetailID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_MemberDetailID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint2", New Global.System.Data.DataColumn() {Me.columnid}, True))
            Me.columnid.AutoIncrement = True
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = False
            Me.columnid.ReadOnly = True
            Me.columnid.Unique = True
            Me.columnPA_Number.AllowDBNull = False
            Me.columntDepName.MaxLength = 50
            Me.columntTariffCode.MaxLength = 8
            Me.columntOperator.MaxLength = 5
            Me.columntFlagModifier.MaxLength = 1
            Me.columntModifier.MaxLength = 50
            Me.columntFlagHosp.MaxLength = 1
            Me.columntICDCode.MaxLength = 1
            Me.columntICD.MaxLength = 50
            Me.columnTCPTCode.MaxLength = 1
            Me.columntAuthCode.MaxLength = 15
            Me.columntRefNo.MaxLength = 50
            Me.columntToothNo.MaxLength = 2147483647
            Me.columntFlagPMB.MaxLength = 1
            Me.columntStatus.MaxLength = 10
            Me.columntFlagMed.MaxLength = 1
            Me.columntUser.MaxLength = 2147483647
            Me.columnImportBatchDescriptor.MaxLength = 50
            Me.columntError_Clinical.MaxLength = 255
        End Sub

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewtblPADetailRow() As tblPADetailRow
            Return CType(Me.NewRow, tblPADetailRow)
        End Function

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblPADetailRow(builder)
        End Function

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblPADetailRow)
        End Function

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblPADetailRowChanged(Me, New tblPADetailRowChangeEvent(CType(e.Row, tblPADetailRow), e.Action))
        End Sub

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblPADetailRowChanging(Me, New tblPADetailRowChangeEvent(CType(e.Row, tblPADetailRow), e.Action))
        End Sub

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblPADetailRowDeleted(Me, New tblPADetailRowChangeEvent(CType(e.Row, tblPADetailRow), e.Action))
        End Sub

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblPADetailRowDeleting(Me, New tblPADetailRowChangeEvent(CType(e.Row, tblPADetailRow), e.Action))
        End Sub

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemovetblPADetailRow(ByVal row As tblPADetailRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

End Class
