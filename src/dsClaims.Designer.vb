Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsClaims"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsClaims
    Inherits Global.System.Data.DataSet
    
    Private tabletblClaimHeader As tblClaimHeaderDataTable
    
    Private tabletblClaimDetail As tblClaimDetailDataTable
    
    Private tabletblMemScheme As tblMemSchemeDataTable
    
    Private tablelstMemberDependant As lstMemberDependantDataTable
    
    Private tabletblMemOrthodontics As tblMemOrthodonticsDataTable
    
    Private tabletblMHCP As tblMHCPDataTable
    
    Private tabletblSchemeTable As tblSchemeTableDataTable
    
    Private tabletblBatchSummary As tblBatchSummaryDataTable
    
    Private tabletblBatchDetails As tblBatchDetailsDataTable
    
    Private tablelstBatchNoWithLastClaim As lstBatchNoWithLastClaimDataTable
    
    Private tablelstClaimHeaderperBatch As lstClaimHeaderperBatchDataTable
    
    Private tablelistTariff As listTariffDataTable
    
    Private tablelstErrors As lstErrorsDataTable
    
    Private tablelstDistinctTariff As lstDistinctTariffDataTable
    
    Private tablelstViewHCP As lstViewHCPDataTable
    
    Private tablelstMemOrthoDetails As lstMemOrthoDetailsDataTable
    
    Private tablelstPADetails As lstPADetailsDataTable
    
    Private tabletblModifier As tblModifierDataTable
    
    Private tabletblClaimErr As tblClaimErrDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblClaimHeader() As tblClaimHeaderDataTable
        Get
            Return Me.tabletblClaimHeader
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblClaimDetail() As tblClaimDetailDataTable
        Get
            Return Me.tabletblClaimDetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblMemScheme() As tblMemSchemeDataTable
        Get
            Return Me.tabletblMemScheme
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lstMemberDependant() As lstMemberDependantDataTable
        Get
            Return Me.tablelstMemberDependant
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblMemOrthodontics() As tblMemOrthodonticsDataTable
        Get
            Return Me.tabletblMemOrthodontics
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblMHCP() As tblMHCPDataTable
        Get
            Return Me.tabletblMHCP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSchemeTable() As tblSchemeTableDataTable
        Get
            Return Me.tabletblSchemeTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblBatchSummary() As tblBatchSummaryDataTable
        Get
            Return Me.tabletblBatchSummary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblBatchDetails() As tblBatchDetailsDataTable
        Get
            Return Me.tabletblBatchDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lstBatchNoWithLastClaim() As lstBatchNoWithLastClaimDataTable
        Get
            Return Me.tablelstBatchNoWithLastClaim
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lstClaimHeaderperBatch() As lstClaimHeaderperBatchDataTable
        Get
            Return Me.tablelstClaimHeaderperBatch
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property listTariff() As listTariffDataTable
        Get
            Return Me.tablelistTariff
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lstErrors() As lstErrorsDataTable
        Get
            Return Me.tablelstErrors
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lstDistinctTariff() As lstDistinctTariffDataTable
        Get
            Return Me.tablelstDistinctTariff
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lstViewHCP() As lstViewHCPDataTable
        Get
            Return Me.tablelstViewHCP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lstMemOrthoDetails() As lstMemOrthoDetailsDataTable
        Get
            Return Me.tablelstMemOrthoDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property lstPADetails() As lstPADetailsDataTable
        Get
            Return Me.tablelstPADetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblModifier() As tblModifierDataTable
        Get
            Return Me.tabletblModifier
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblClaimErr() As tblClaimErrDataTable
        Get
            Return Me.tabletblClaimErr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsClaims = CType(MyBase.Clone,dsClaims)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Sub InitVars()
        Me.tabletblClaimHeader = CType(MyBase.Tables("tblClaimHeader"),tblClaimHeaderDataTable)
        If (Not (Me.tabletblClaimHeader) Is Nothing) Then
            Me.tabletblClaimHeader.InitVars
        End If
        Me.tabletblClaimDetail = CType(MyBase.Tables("tblClaimDetail"),tblClaimDetailDataTable)
        If (Not (Me.tabletblClaimDetail) Is Nothing) Then
            Me.tabletblClaimDetail.InitVars
        End If
        Me.tabletblMemScheme = CType(MyBase.Tables("tblMemScheme"),tblMemSchemeDataTable)
        If (Not (Me.tabletblMemScheme) Is Nothing) Then
            Me.tabletblMemScheme.InitVars
        End If
        Me.tablelstMemberDependant = CType(MyBase.Tables("lstMemberDependant"),lstMemberDependantDataTable)
        If (Not (Me.tablelstMemberDependant) Is Nothing) Then
            Me.tablelstMemberDependant.InitVars
        End If
        Me.tabletblMemOrthodontics = CType(MyBase.Tables("tblMemOrthodontics"),tblMemOrthodonticsDataTable)
        If (Not (Me.tabletblMemOrthodontics) Is Nothing) Then
            Me.tabletblMemOrthodontics.InitVars
        End If
        Me.tabletblMHCP = CType(MyBase.Tables("tblMHCP"),tblMHCPDataTable)
        If (Not (Me.tabletblMHCP) Is Nothing) Then
            Me.tabletblMHCP.InitVars
        End If
        Me.tabletblSchemeTable = CType(MyBase.Tables("tblSchemeTable"),tblSchemeTableDataTable)
        If (Not (Me.tabletblSchemeTable) Is Nothing) Then
            Me.tabletblSchemeTable.InitVars
        End If
        Me.tabletblBatchSummary = CType(MyBase.Tables("tblBatchSummary"),tblBatchSummaryDataTable)
        If (Not (Me.tabletblBatchSummary) Is Nothing) Then
            Me.tabletblBatchSummary.InitVars
        End If
        Me.tabletblBatchDetails = CType(MyBase.Tables("tblBatchDetails"),tblBatchDetailsDataTable)
        If (Not (Me.tabletblBatchDetails) Is Nothing) Then
            Me.tabletblBatchDetails.InitVars
        End If
        Me.tablelstBatchNoWithLastClaim = CType(MyBase.Tables("lstBatchNoWithLastClaim"),lstBatchNoWithLastClaimDataTable)
        If (Not (Me.tablelstBatchNoWithLastClaim) Is Nothing) Then
            Me.tablelstBatchNoWithLastClaim.InitVars
        End If
        Me.tablelstClaimHeaderperBatch = CType(MyBase.Tables("lstClaimHeaderperBatch"),lstClaimHeaderperBatchDataTable)
        If (Not (Me.tablelstClaimHeaderperBatch) Is Nothing) Then
            Me.tablelstClaimHeaderperBatch.InitVars
        End If
        Me.tablelistTariff = CType(MyBase.Tables("listTariff"),listTariffDataTable)
        If (Not (Me.tablelistTariff) Is Nothing) Then
            Me.tablelistTariff.InitVars
        End If
        Me.tablelstErrors = CType(MyBase.Tables("lstErrors"),lstErrorsDataTable)
        If (Not (Me.tablelstErrors) Is Nothing) Then
            Me.tablelstErrors.InitVars
        End If
        Me.tablelstDistinctTariff = CType(MyBase.Tables("lstDistinctTariff"),lstDistinctTariffDataTable)
        If (Not (Me.tablelstDistinctTariff) Is Nothing) Then
            Me.tablelstDistinctTariff.InitVars
        End If
        Me.tablelstViewHCP = CType(MyBase.Tables("lstViewHCP"),lstViewHCPDataTable)
        If (Not (Me.tablelstViewHCP) Is Nothing) Then
            Me.tablelstViewHCP.InitVars
        End If
        Me.tablelstMemOrthoDetails = CType(MyBase.Tables("lstMemOrthoDetails"),lstMemOrthoDetailsDataTable)
        If (Not (Me.tablelstMemOrthoDetails) Is Nothing) Then
            Me.tablelstMemOrthoDetails.InitVars
        End If
        Me.tablelstPADetails = CType(MyBase.Tables("lstPADetails"),lstPADetailsDataTable)
        If (Not (Me.tablelstPADetails) Is Nothing) Then
            Me.tablelstPADetails.InitVars
        End If
        Me.tabletblModifier = CType(MyBase.Tables("tblModifier"),tblModifierDataTable)
        If (Not (Me.tabletblModifier) Is Nothing) Then
            Me.tabletblModifier.InitVars
        End If
        Me.tabletblClaimErr = CType(MyBase.Tables("tblClaimErr"),tblClaimErrDataTable)
        If (Not (Me.tabletblClaimErr) Is Nothing) Then
            Me.tabletblClaimErr.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsClaims"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsClaims.xsd"
        Me.EnforceConstraints = true
        Me.tabletblClaimHeader = New tblClaimHeaderDataTable()
        MyBase.Tables.Add(Me.tabletblClaimHeader)
        Me.tabletblClaimDetail = New tblClaimDetailDataTable()
        MyBase.Tables.Add(Me.tabletblClaimDetail)
        Me.tabletblMemScheme = New tblMemSchemeDataTable()
        MyBase.Tables.Add(Me.tabletblMemScheme)
        Me.tablelstMemberDependant = New lstMemberDependantDataTable()
        MyBase.Tables.Add(Me.tablelstMemberDependant)
        Me.tabletblMemOrthodontics = New tblMemOrthodonticsDataTable()
        MyBase.Tables.Add(Me.tabletblMemOrthodontics)
        Me.tabletblMHCP = New tblMHCPDataTable()
        MyBase.Tables.Add(Me.tabletblMHCP)
        Me.tabletblSchemeTable = New tblSchemeTableDataTable()
        MyBase.Tables.Add(Me.tabletblSchemeTable)
        Me.tabletblBatchSummary = New tblBatchSummaryDataTable()
        MyBase.Tables.Add(Me.tabletblBatchSummary)
        Me.tabletblBatchDetails = New tblBatchDetailsDataTable()
        MyBase.Tables.Add(Me.tabletblBatchDetails)
        Me.tablelstBatchNoWithLastClaim = New lstBatchNoWithLastClaimDataTable()
        MyBase.Tables.Add(Me.tablelstBatchNoWithLastClaim)
        Me.tablelstClaimHeaderperBatch = New lstClaimHeaderperBatchDataTable()
        MyBase.Tables.Add(Me.tablelstClaimHeaderperBatch)
        Me.tablelistTariff = New listTariffDataTable()
        MyBase.Tables.Add(Me.tablelistTariff)
        Me.tablelstErrors = New lstErrorsDataTable()
        MyBase.Tables.Add(Me.tablelstErrors)
        Me.tablelstDistinctTariff = New lstDistinctTariffDataTable()
        MyBase.Tables.Add(Me.tablelstDistinctTariff)
        Me.tablelstViewHCP = New lstViewHCPDataTable()
        MyBase.Tables.Add(Me.tablelstViewHCP)
        Me.tablelstMemOrthoDetails = New lstMemOrthoDetailsDataTable()
        MyBase.Tables.Add(Me.tablelstMemOrthoDetails)
        Me.tablelstPADetails = New lstPADetailsDataTable()
        MyBase.Tables.Add(Me.tablelstPADetails)
        Me.tabletblModifier = New tblModifierDataTable()
        MyBase.Tables.Add(Me.tabletblModifier)
        Me.tabletblClaimErr = New tblClaimErrDataTable()
        MyBase.Tables.Add(Me.tabletblClaimErr)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblClaimHeaderDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblClaimHeaderRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columntBatchNo As Global.System.Data.DataColumn
        
        Private columntClaimNo As Global.System.Data.DataColumn
        
        Private columntMemberNo As Global.System.Data.DataColumn
        
        Private columntPracticeNo As Global.System.Data.DataColumn
        
        Private columntRefPracNo As Global.System.Data.DataColumn
        
        Private columndServIn As Global.System.Data.DataColumn
        
        Private columndServOut As Global.System.Data.DataColumn
        
        Private columntRefNo As Global.System.Data.DataColumn
        
        Private columnnTotAmt As Global.System.Data.DataColumn
        
        Private columnnLineAmtTot As Global.System.Data.DataColumn
        
        Private columntInBalance As Global.System.Data.DataColumn
        
        Private columntLastUser As Global.System.Data.DataColumn
        
        Private columndLastUpdate As Global.System.Data.DataColumn
        
        Private columntPayInd As Global.System.Data.DataColumn
        
        Private columntTariffStructure As Global.System.Data.DataColumn
        
        Private columntPriceStructure As Global.System.Data.DataColumn
        
        Private columntProvPlan As Global.System.Data.DataColumn
        
        Private columntOption As Global.System.Data.DataColumn
        
        Private columntStatus As Global.System.Data.DataColumn
        
        Private _columntClaimRef_ As Global.System.Data.DataColumn
        
        Private columnImportBatchDescriptor As Global.System.Data.DataColumn
        
        Private columnFK_SchemeID As Global.System.Data.DataColumn
        
        Private columntTreatingPracNo As Global.System.Data.DataColumn
        
        Private columnFK_MemberID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblClaimHeader"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblClaimHeaderDataTable = CType(MyBase.Clone,tblClaimHeaderDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblClaimHeaderDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columntBatchNo = MyBase.Columns("tBatchNo")
            Me.columntClaimNo = MyBase.Columns("tClaimNo")
            Me.columntMemberNo = MyBase.Columns("tMemberNo")
            Me.columntPracticeNo = MyBase.Columns("tPracticeNo")
            Me.columntRefPracNo = MyBase.Columns("tRefPracNo")
            Me.columndServIn = MyBase.Columns("dServIn")
            Me.columndServOut = MyBase.Columns("dServOut")
            Me.columntRefNo = MyBase.Columns("tRefNo")
            Me.columnnTotAmt = MyBase.Columns("nTotAmt")
            Me.columnnLineAmtTot = MyBase.Columns("nLineAmtTot")
            Me.columntInBalance = MyBase.Columns("tInBalance")
            Me.columntLastUser = MyBase.Columns("tLastUser")
            Me.columndLastUpdate = MyBase.Columns("dLastUpdate")
            Me.columntPayInd = MyBase.Columns("tPayInd")
            Me.columntTariffStructure = MyBase.Columns("tTariffStructure")
            Me.columntPriceStructure = MyBase.Columns("tPriceStructure")
            Me.columntProvPlan = MyBase.Columns("tProvPlan")
            Me.columntOption = MyBase.Columns("tOption")
            Me.columntStatus = MyBase.Columns("tStatus")
            Me._columntClaimRef_ = MyBase.Columns("tClaimRef#")
            Me.columnImportBatchDescriptor = MyBase.Columns("ImportBatchDescriptor")
            Me.columnFK_SchemeID = MyBase.Columns("FK_SchemeID")
            Me.columntTreatingPracNo = MyBase.Columns("tTreatingPracNo")
            Me.columnFK_MemberID = MyBase.Columns("FK_MemberID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columntBatchNo = New Global.System.Data.DataColumn("tBatchNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntBatchNo)
            Me.columntClaimNo = New Global.System.Data.DataColumn("tClaimNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntClaimNo)
            Me.columntMemberNo = New Global.System.Data.DataColumn("tMemberNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntMemberNo)
            Me.columntPracticeNo = New Global.System.Data.DataColumn("tPracticeNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPracticeNo)
            Me.columntRefPracNo = New Global.System.Data.DataColumn("tRefPracNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntRefPracNo)
            Me.columndServIn = New Global.System.Data.DataColumn("dServIn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndServIn)
            Me.columndServOut = New Global.System.Data.DataColumn("dServOut", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndServOut)
            Me.columntRefNo = New Global.System.Data.DataColumn("tRefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntRefNo)
            Me.columnnTotAmt = New Global.System.Data.DataColumn("nTotAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTotAmt)
            Me.columnnLineAmtTot = New Global.System.Data.DataColumn("nLineAmtTot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnLineAmtTot)
            Me.columntInBalance = New Global.System.Data.DataColumn("tInBalance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntInBalance)
            Me.columntLastUser = New Global.System.Data.DataColumn("tLastUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLastUser)
            Me.columndLastUpdate = New Global.System.Data.DataColumn("dLastUpdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndLastUpdate)
            Me.columntPayInd = New Global.System.Data.DataColumn("tPayInd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPayInd)
            Me.columntTariffStructure = New Global.System.Data.DataColumn("tTariffStructure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTariffStructure)
            Me.columntPriceStructure = New Global.System.Data.DataColumn("tPriceStructure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPriceStructure)
            Me.columntProvPlan = New Global.System.Data.DataColumn("tProvPlan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntProvPlan)
            Me.columntOption = New Global.System.Data.DataColumn("tOption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntOption)
            Me.columntStatus = New Global.System.Data.DataColumn("tStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntStatus)
            Me._columntClaimRef_ = New Global.System.Data.DataColumn("tClaimRef#", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columntClaimRef_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columntClaimRef_")
            Me._columntClaimRef_.ExtendedProperties.Add("Generator_UserColumnName", "tClaimRef#")
            MyBase.Columns.Add(Me._columntClaimRef_)
            Me.columnImportBatchDescriptor = New Global.System.Data.DataColumn("ImportBatchDescriptor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportBatchDescriptor)
            Me.columnFK_SchemeID = New Global.System.Data.DataColumn("FK_SchemeID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_SchemeID)
            Me.columntTreatingPracNo = New Global.System.Data.DataColumn("tTreatingPracNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTreatingPracNo)
            Me.columnFK_MemberID = New Global.System.Data.DataColumn("FK_MemberID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_MemberID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblClaimHeaderRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblClaimHeaderRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblClaimDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblClaimDetailRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnFK_HeaderID As Global.System.Data.DataColumn
        
        Private columnnLineNo As Global.System.Data.DataColumn
        
        Private columntDepNo As Global.System.Data.DataColumn
        
        Private columntDepName As Global.System.Data.DataColumn
        
        Private columndServIn As Global.System.Data.DataColumn
        
        Private columntTariffCode As Global.System.Data.DataColumn
        
        Private columntToothNo As Global.System.Data.DataColumn
        
        Private columnnUnits As Global.System.Data.DataColumn
        
        Private columntLineAmt As Global.System.Data.DataColumn
        
        Private columntFlagHosp As Global.System.Data.DataColumn
        
        Private columntFlagMed As Global.System.Data.DataColumn
        
        Private columntICDCode As Global.System.Data.DataColumn
        
        Private columnTCPTCode As Global.System.Data.DataColumn
        
        Private columntFlagPMB As Global.System.Data.DataColumn
        
        Private columntAuthCode As Global.System.Data.DataColumn
        
        Private columntRefNo As Global.System.Data.DataColumn
        
        Private columntStatus As Global.System.Data.DataColumn
        
        Private columntUser As Global.System.Data.DataColumn
        
        Private columndUpdateDate As Global.System.Data.DataColumn
        
        Private columntOperator As Global.System.Data.DataColumn
        
        Private columntFlagModifier As Global.System.Data.DataColumn
        
        Private columndDepBirthdate As Global.System.Data.DataColumn
        
        Private columnnDepAge As Global.System.Data.DataColumn
        
        Private columnnLineAmt_Member As Global.System.Data.DataColumn
        
        Private columnnLineAmt_Benefit As Global.System.Data.DataColumn
        
        Private columntICD As Global.System.Data.DataColumn
        
        Private columnbErr As Global.System.Data.DataColumn
        
        Private columntModifier As Global.System.Data.DataColumn
        
        Private columntError_Clinical As Global.System.Data.DataColumn
        
        Private columnFK_MemberDetailID As Global.System.Data.DataColumn
        
        Private columnFK_tblModifierID As Global.System.Data.DataColumn
        
        Private columnImportBatchDescriptor As Global.System.Data.DataColumn
        
        Private columnblnReverseRequest As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblClaimDetail"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblClaimDetailDataTable = CType(MyBase.Clone,tblClaimDetailDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblClaimDetailDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnFK_HeaderID = MyBase.Columns("FK_HeaderID")
            Me.columnnLineNo = MyBase.Columns("nLineNo")
            Me.columntDepNo = MyBase.Columns("tDepNo")
            Me.columntDepName = MyBase.Columns("tDepName")
            Me.columndServIn = MyBase.Columns("dServIn")
            Me.columntTariffCode = MyBase.Columns("tTariffCode")
            Me.columntToothNo = MyBase.Columns("tToothNo")
            Me.columnnUnits = MyBase.Columns("nUnits")
            Me.columntLineAmt = MyBase.Columns("tLineAmt")
            Me.columntFlagHosp = MyBase.Columns("tFlagHosp")
            Me.columntFlagMed = MyBase.Columns("tFlagMed")
            Me.columntICDCode = MyBase.Columns("tICDCode")
            Me.columnTCPTCode = MyBase.Columns("TCPTCode")
            Me.columntFlagPMB = MyBase.Columns("tFlagPMB")
            Me.columntAuthCode = MyBase.Columns("tAuthCode")
            Me.columntRefNo = MyBase.Columns("tRefNo")
            Me.columntStatus = MyBase.Columns("tStatus")
            Me.columntUser = MyBase.Columns("tUser")
            Me.columndUpdateDate = MyBase.Columns("dUpdateDate")
            Me.columntOperator = MyBase.Columns("tOperator")
            Me.columntFlagModifier = MyBase.Columns("tFlagModifier")
            Me.columndDepBirthdate = MyBase.Columns("dDepBirthdate")
            Me.columnnDepAge = MyBase.Columns("nDepAge")
            Me.columnnLineAmt_Member = MyBase.Columns("nLineAmt_Member")
            Me.columnnLineAmt_Benefit = MyBase.Columns("nLineAmt_Benefit")
            Me.columntICD = MyBase.Columns("tICD")
            Me.columnbErr = MyBase.Columns("bErr")
            Me.columntModifier = MyBase.Columns("tModifier")
            Me.columntError_Clinical = MyBase.Columns("tError_Clinical")
            Me.columnFK_MemberDetailID = MyBase.Columns("FK_MemberDetailID")
            Me.columnFK_tblModifierID = MyBase.Columns("FK_tblModifierID")
            Me.columnImportBatchDescriptor = MyBase.Columns("ImportBatchDescriptor")
            Me.columnblnReverseRequest = MyBase.Columns("blnReverseRequest")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnFK_HeaderID = New Global.System.Data.DataColumn("FK_HeaderID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_HeaderID)
            Me.columnnLineNo = New Global.System.Data.DataColumn("nLineNo", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnLineNo)
            Me.columntDepNo = New Global.System.Data.DataColumn("tDepNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntDepNo)
            Me.columntDepName = New Global.System.Data.DataColumn("tDepName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntDepName)
            Me.columndServIn = New Global.System.Data.DataColumn("dServIn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndServIn)
            Me.columntTariffCode = New Global.System.Data.DataColumn("tTariffCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTariffCode)
            Me.columntToothNo = New Global.System.Data.DataColumn("tToothNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntToothNo)
            Me.columnnUnits = New Global.System.Data.DataColumn("nUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnUnits)
            Me.columntLineAmt = New Global.System.Data.DataColumn("tLineAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLineAmt)
            Me.columntFlagHosp = New Global.System.Data.DataColumn("tFlagHosp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntFlagHosp)
            Me.columntFlagMed = New Global.System.Data.DataColumn("tFlagMed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntFlagMed)
            Me.columntICDCode = New Global.System.Data.DataColumn("tICDCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntICDCode)
            Me.columnTCPTCode = New Global.System.Data.DataColumn("TCPTCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTCPTCode)
            Me.columntFlagPMB = New Global.System.Data.DataColumn("tFlagPMB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntFlagPMB)
            Me.columntAuthCode = New Global.System.Data.DataColumn("tAuthCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntAuthCode)
            Me.columntRefNo = New Global.System.Data.DataColumn("tRefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntRefNo)
            Me.columntStatus = New Global.System.Data.DataColumn("tStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntStatus)
            Me.columntUser = New Global.System.Data.DataColumn("tUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntUser)
            Me.columndUpdateDate = New Global.System.Data.DataColumn("dUpdateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndUpdateDate)
            Me.columntOperator = New Global.System.Data.DataColumn("tOperator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntOperator)
            Me.columntFlagModifier = New Global.System.Data.DataColumn("tFlagModifier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntFlagModifier)
            Me.columndDepBirthdate = New Global.System.Data.DataColumn("dDepBirthdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndDepBirthdate)
            Me.columnnDepAge = New Global.System.Data.DataColumn("nDepAge", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDepAge)
            Me.columnnLineAmt_Member = New Global.System.Data.DataColumn("nLineAmt_Member", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnLineAmt_Member)
            Me.columnnLineAmt_Benefit = New Global.System.Data.DataColumn("nLineAmt_Benefit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnLineAmt_Benefit)
            Me.columntICD = New Global.System.Data.DataColumn("tICD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntICD)
            Me.columnbErr = New Global.System.Data.DataColumn("bErr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbErr)
            Me.columntModifier = New Global.System.Data.DataColumn("tModifier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntModifier)
            Me.columntError_Clinical = New Global.System.Data.DataColumn("tError_Clinical", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntError_Clinical)
            Me.columnFK_MemberDetailID = New Global.System.Data.DataColumn("FK_MemberDetailID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_MemberDetailID)
            Me.columnFK_tblModifierID = New Global.System.Data.DataColumn("FK_tblModifierID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_tblModifierID)
            Me.columnImportBatchDescriptor = New Global.System.Data.DataColumn("ImportBatchDescriptor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportBatchDescriptor)
            Me.columnblnReverseRequest = New Global.System.Data.DataColumn("blnReverseRequest", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnblnReverseRequest)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblClaimDetailRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblClaimDetailRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblMemSchemeDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblMemSchemeRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columntMemNumber As Global.System.Data.DataColumn
        
        Private columntMM_Surname As Global.System.Data.DataColumn
        
        Private columntMM_Name As Global.System.Data.DataColumn
        
        Private columntMM_Initials As Global.System.Data.DataColumn
        
        Private columntMM_Title As Global.System.Data.DataColumn
        
        Private columnFK_SchemeID As Global.System.Data.DataColumn
        
        Private columntFund As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblMemScheme"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tMM_SurnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntMM_Surname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tMM_InitialsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntMM_Initials
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tMM_TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntMM_Title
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblMemSchemeRow
            Get
                Return CType(Me.Rows(index),tblMemSchemeRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblMemSchemeDataTable = CType(MyBase.Clone,tblMemSchemeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblMemSchemeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columntMemNumber = MyBase.Columns("tMemNumber")
            Me.columntMM_Surname = MyBase.Columns("tMM_Surname")
            Me.columntMM_Name = MyBase.Columns("tMM_Name")
            Me.columntMM_Initials = MyBase.Columns("tMM_Initials")
            Me.columntMM_Title = MyBase.Columns("tMM_Title")
            Me.columnFK_SchemeID = MyBase.Columns("FK_SchemeID")
            Me.columntFund = MyBase.Columns("tFund")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columntMemNumber = New Global.System.Data.DataColumn("tMemNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntMemNumber)
            Me.columntMM_Surname = New Global.System.Data.DataColumn("tMM_Surname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntMM_Surname)
            Me.columntMM_Name = New Global.System.Data.DataColumn("tMM_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntMM_Name)
            Me.columntMM_Initials = New Global.System.Data.DataColumn("tMM_Initials", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntMM_Initials)
            Me.columntMM_Title = New Global.System.Data.DataColumn("tMM_Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntMM_Title)
            Me.columnFK_SchemeID = New Global.System.Data.DataColumn("FK_SchemeID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_SchemeID)
            Me.columntFund = New Global.System.Data.DataColumn("tFund", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntFund)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblMemSchemeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblMemSchemeRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class lstMemberDependantDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstMemberDependantRow)
        
        Private columntMemNumber As Global.System.Data.DataColumn
        
        Private columnnDepId As Global.System.Data.DataColumn
        
        Private columntMM_Surname As Global.System.Data.DataColumn
        
        Private columntMM_Initials As Global.System.Data.DataColumn
        
        Private columntSurname As Global.System.Data.DataColumn
        
        Private columntNames As Global.System.Data.DataColumn
        
        Private columnFK_SchemeID As Global.System.Data.DataColumn
        
        Private columndDOB As Global.System.Data.DataColumn
        
        Private columndDOD As Global.System.Data.DataColumn
        
        Private columnMemberSchemeID As Global.System.Data.DataColumn
        
        Private columnMemberDetailsID As Global.System.Data.DataColumn
        
        Private columntStatus As Global.System.Data.DataColumn
        
        Private columntSchemeStatus As Global.System.Data.DataColumn
        
        Private columntInitials As Global.System.Data.DataColumn
        
        Private columntFullName As Global.System.Data.DataColumn
        
        Private columntSchemeCode As Global.System.Data.DataColumn
        
        Private columntOption As Global.System.Data.DataColumn
        
        Private columntSchemeName As Global.System.Data.DataColumn
        
        Private columntOtionName As Global.System.Data.DataColumn
        
        Private columndSchemeJoin As Global.System.Data.DataColumn
        
        Private columndSchemeExit As Global.System.Data.DataColumn
        
        Private columntxtImportFile As Global.System.Data.DataColumn
        
        Private columndLogDate As Global.System.Data.DataColumn
        
        Private columntIDNo As Global.System.Data.DataColumn
        
        Private columnDep_LogDate As Global.System.Data.DataColumn
        
        Private columntLogUser As Global.System.Data.DataColumn
        
        Private columndSuspensionDate As Global.System.Data.DataColumn
        
        Private columndSchemeBen As Global.System.Data.DataColumn
        
        Private columndtePolicyStart As Global.System.Data.DataColumn
        
        Private columndteSuspensionStart As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lstMemberDependant"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tMM_SurnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntMM_Surname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tMM_InitialsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntMM_Initials
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tSurnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntSurname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tNamesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntNames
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
        Public ReadOnly Property MemberSchemeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemberSchemeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tSchemeCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntSchemeCode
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As lstMemberDependantRow
            Get
                Return CType(Me.Rows(index),lstMemberDependantRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lstMemberDependantDataTable = CType(MyBase.Clone,lstMemberDependantDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lstMemberDependantDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columntMemNumber = MyBase.Columns("tMemNumber")
            Me.columnnDepId = MyBase.Columns("nDepId")
            Me.columntMM_Surname = MyBase.Columns("tMM_Surname")
            Me.columntMM_Initials = MyBase.Columns("tMM_Initials")
            Me.columntSurname = MyBase.Columns("tSurname")
            Me.columntNames = MyBase.Columns("tNames")
            Me.columnFK_SchemeID = MyBase.Columns("FK_SchemeID")
            Me.columndDOB = MyBase.Columns("dDOB")
            Me.columndDOD = MyBase.Columns("dDOD")
            Me.columnMemberSchemeID = MyBase.Columns("MemberSchemeID")
            Me.columnMemberDetailsID = MyBase.Columns("MemberDetailsID")
            Me.columntStatus = MyBase.Columns("tStatus")
            Me.columntSchemeStatus = MyBase.Columns("tSchemeStatus")
            Me.columntInitials = MyBase.Columns("tInitials")
            Me.columntFullName = MyBase.Columns("tFullName")
            Me.columntSchemeCode = MyBase.Columns("tSchemeCode")
            Me.columntOption = MyBase.Columns("tOption")
            Me.columntSchemeName = MyBase.Columns("tSchemeName")
            Me.columntOtionName = MyBase.Columns("tOtionName")
            Me.columndSchemeJoin = MyBase.Columns("dSchemeJoin")
            Me.columndSchemeExit = MyBase.Columns("dSchemeExit")
            Me.columntxtImportFile = MyBase.Columns("txtImportFile")
            Me.columndLogDate = MyBase.Columns("dLogDate")
            Me.columntIDNo = MyBase.Columns("tIDNo")
            Me.columnDep_LogDate = MyBase.Columns("Dep_LogDate")
            Me.columntLogUser = MyBase.Columns("tLogUser")
            Me.columndSuspensionDate = MyBase.Columns("dSuspensionDate")
            Me.columndSchemeBen = MyBase.Columns("dSchemeBen")
            Me.columndtePolicyStart = MyBase.Columns("dtePolicyStart")
            Me.columndteSuspensionStart = MyBase.Columns("dteSuspensionStart")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columntMemNumber = New Global.System.Data.DataColumn("tMemNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntMemNumber)
            Me.columnnDepId = New Global.System.Data.DataColumn("nDepId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDepId)
            Me.columntMM_Surname = New Global.System.Data.DataColumn("tMM_Surname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntMM_Surname)
            Me.columntMM_Initials = New Global.System.Data.DataColumn("tMM_Initials", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntMM_Initials)
            Me.columntSurname = New Global.System.Data.DataColumn("tSurname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSurname)
            Me.columntNames = New Global.System.Data.DataColumn("tNames", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntNames)
            Me.columnFK_SchemeID = New Global.System.Data.DataColumn("FK_SchemeID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_SchemeID)
            Me.columndDOB = New Global.System.Data.DataColumn("dDOB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndDOB)
            Me.columndDOD = New Global.System.Data.DataColumn("dDOD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndDOD)
            Me.columnMemberSchemeID = New Global.System.Data.DataColumn("MemberSchemeID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberSchemeID)
            Me.columnMemberDetailsID = New Global.System.Data.DataColumn("MemberDetailsID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberDetailsID)
            Me.columntStatus = New Global.System.Data.DataColumn("tStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntStatus)
            Me.columntSchemeStatus = New Global.System.Data.DataColumn("tSchemeStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSchemeStatus)
            Me.columntInitials = New Global.System.Data.DataColumn("tInitials", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntInitials)
            Me.columntFullName = New Global.System.Data.DataColumn("tFullName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntFullName)
            Me.columntSchemeCode = New Global.System.Data.DataColumn("tSchemeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSchemeCode)
            Me.columntOption = New Global.System.Data.DataColumn("tOption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntOption)
            Me.columntSchemeName = New Global.System.Data.DataColumn("tSchemeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSchemeName)
            Me.columntOtionName = New Global.System.Data.DataColumn("tOtionName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntOtionName)
            Me.columndSchemeJoin = New Global.System.Data.DataColumn("dSchemeJoin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndSchemeJoin)
            Me.columndSchemeExit = New Global.System.Data.DataColumn("dSchemeExit", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndSchemeExit)
            Me.columntxtImportFile = New Global.System.Data.DataColumn("txtImportFile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxtImportFile)
            Me.columndLogDate = New Global.System.Data.DataColumn("dLogDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndLogDate)
            Me.columntIDNo = New Global.System.Data.DataColumn("tIDNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntIDNo)
            Me.columnDep_LogDate = New Global.System.Data.DataColumn("Dep_LogDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDep_LogDate)
            Me.columntLogUser = New Global.System.Data.DataColumn("tLogUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLogUser)
            Me.columndSuspensionDate = New Global.System.Data.DataColumn("dSuspensionDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndSuspensionDate)
            Me.columndSchemeBen = New Global.System.Data.DataColumn("dSchemeBen", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndSchemeBen)
            Me.columndtePolicyStart = New Global.System.Data.DataColumn("dtePolicyStart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtePolicyStart)
            Me.columndteSuspensionStart = New Global.System.Data.DataColumn("dteSuspensionStart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndteSuspensionStart)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lstMemberDependantRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lstMemberDependantRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblMemOrthodonticsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblMemOrthodonticsRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnFK_MemberID As Global.System.Data.DataColumn
        
        Private columnFK_DependantID As Global.System.Data.DataColumn
        
        Private columnFK_MHCPID As Global.System.Data.DataColumn
        
        Private columntAuth As Global.System.Data.DataColumn
        
        Private columndDateFrom As Global.System.Data.DataColumn
        
        Private columndDateTo As Global.System.Data.DataColumn
        
        Private columntTariffCode As Global.System.Data.DataColumn
        
        Private columnmAmount As Global.System.Data.DataColumn
        
        Private columnmDeposit As Global.System.Data.DataColumn
        
        Private columnmInstalment As Global.System.Data.DataColumn
        
        Private columnnNoOfInstalements As Global.System.Data.DataColumn
        
        Private columnmQuoteAmt As Global.System.Data.DataColumn
        
        Private columnmQuoteDep As Global.System.Data.DataColumn
        
        Private columntLogUser As Global.System.Data.DataColumn
        
        Private columndLogDate As Global.System.Data.DataColumn
        
        Private columntSource As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblMemOrthodontics"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblMemOrthodonticsDataTable = CType(MyBase.Clone,tblMemOrthodonticsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblMemOrthodonticsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnFK_MemberID = MyBase.Columns("FK_MemberID")
            Me.columnFK_DependantID = MyBase.Columns("FK_DependantID")
            Me.columnFK_MHCPID = MyBase.Columns("FK_MHCPID")
            Me.columntAuth = MyBase.Columns("tAuth")
            Me.columndDateFrom = MyBase.Columns("dDateFrom")
            Me.columndDateTo = MyBase.Columns("dDateTo")
            Me.columntTariffCode = MyBase.Columns("tTariffCode")
            Me.columnmAmount = MyBase.Columns("mAmount")
            Me.columnmDeposit = MyBase.Columns("mDeposit")
            Me.columnmInstalment = MyBase.Columns("mInstalment")
            Me.columnnNoOfInstalements = MyBase.Columns("nNoOfInstalements")
            Me.columnmQuoteAmt = MyBase.Columns("mQuoteAmt")
            Me.columnmQuoteDep = MyBase.Columns("mQuoteDep")
            Me.columntLogUser = MyBase.Columns("tLogUser")
            Me.columndLogDate = MyBase.Columns("dLogDate")
            Me.columntSource = MyBase.Columns("tSource")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnFK_MemberID = New Global.System.Data.DataColumn("FK_MemberID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_MemberID)
            Me.columnFK_DependantID = New Global.System.Data.DataColumn("FK_DependantID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_DependantID)
            Me.columnFK_MHCPID = New Global.System.Data.DataColumn("FK_MHCPID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_MHCPID)
            Me.columntAuth = New Global.System.Data.DataColumn("tAuth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntAuth)
            Me.columndDateFrom = New Global.System.Data.DataColumn("dDateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndDateFrom)
            Me.columndDateTo = New Global.System.Data.DataColumn("dDateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndDateTo)
            Me.columntTariffCode = New Global.System.Data.DataColumn("tTariffCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTariffCode)
            Me.columnmAmount = New Global.System.Data.DataColumn("mAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmAmount)
            Me.columnmDeposit = New Global.System.Data.DataColumn("mDeposit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmDeposit)
            Me.columnmInstalment = New Global.System.Data.DataColumn("mInstalment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmInstalment)
            Me.columnnNoOfInstalements = New Global.System.Data.DataColumn("nNoOfInstalements", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNoOfInstalements)
            Me.columnmQuoteAmt = New Global.System.Data.DataColumn("mQuoteAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmQuoteAmt)
            Me.columnmQuoteDep = New Global.System.Data.DataColumn("mQuoteDep", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmQuoteDep)
            Me.columntLogUser = New Global.System.Data.DataColumn("tLogUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLogUser)
            Me.columndLogDate = New Global.System.Data.DataColumn("dLogDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndLogDate)
            Me.columntSource = New Global.System.Data.DataColumn("tSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSource)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columnFK_MemberID.AllowDBNull = false
            Me.columnFK_DependantID.AllowDBNull = false
            Me.columnFK_MHCPID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblMemOrthodonticsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblMemOrthodonticsRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblMHCPDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblMHCPRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnnGrpPracNo As Global.System.Data.DataColumn
        
        Private columnnPracNo As Global.System.Data.DataColumn
        
        Private columnnPartnerNo As Global.System.Data.DataColumn
        
        Private columnnSAMDONo As Global.System.Data.DataColumn
        
        Private columnfk_Values_Dicipline As Global.System.Data.DataColumn
        
        Private columntTitle As Global.System.Data.DataColumn
        
        Private columntPracticeName As Global.System.Data.DataColumn
        
        Private columntSurname As Global.System.Data.DataColumn
        
        Private columntInitials As Global.System.Data.DataColumn
        
        Private columntLanguage As Global.System.Data.DataColumn
        
        Private columntID As Global.System.Data.DataColumn
        
        Private columntIDType As Global.System.Data.DataColumn
        
        Private columntCountry As Global.System.Data.DataColumn
        
        Private columntProvince As Global.System.Data.DataColumn
        
        Private columntPlanCode As Global.System.Data.DataColumn
        
        Private columntPayMethod As Global.System.Data.DataColumn
        
        Private columntBank As Global.System.Data.DataColumn
        
        Private columntBnkAccName As Global.System.Data.DataColumn
        
        Private columntBnkBranch As Global.System.Data.DataColumn
        
        Private columntBnkBranchCode As Global.System.Data.DataColumn
        
        Private columntBnkAccNo As Global.System.Data.DataColumn
        
        Private columntBnkAccType As Global.System.Data.DataColumn
        
        Private columndRegStartDate As Global.System.Data.DataColumn
        
        Private columndRegEndDate As Global.System.Data.DataColumn
        
        Private columndSusStartDate As Global.System.Data.DataColumn
        
        Private columnDSusEndDate As Global.System.Data.DataColumn
        
        Private columntStatus As Global.System.Data.DataColumn
        
        Private columntLUPUser As Global.System.Data.DataColumn
        
        Private columntLUPDate As Global.System.Data.DataColumn
        
        Private columnFK_AddressID As Global.System.Data.DataColumn
        
        Private columntVATNo As Global.System.Data.DataColumn
        
        Private columntPayStatus As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblMHCP"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nGrpPracNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnGrpPracNo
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
        Public ReadOnly Property fk_Values_DiciplineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfk_Values_Dicipline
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
        Public ReadOnly Property tPracticeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntPracticeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tSurnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntSurname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tInitialsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntInitials
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tPayStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntPayStatus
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblMHCPRow
            Get
                Return CType(Me.Rows(index),tblMHCPRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblMHCPDataTable = CType(MyBase.Clone,tblMHCPDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblMHCPDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnnGrpPracNo = MyBase.Columns("nGrpPracNo")
            Me.columnnPracNo = MyBase.Columns("nPracNo")
            Me.columnnPartnerNo = MyBase.Columns("nPartnerNo")
            Me.columnnSAMDONo = MyBase.Columns("nSAMDONo")
            Me.columnfk_Values_Dicipline = MyBase.Columns("fk_Values_Dicipline")
            Me.columntTitle = MyBase.Columns("tTitle")
            Me.columntPracticeName = MyBase.Columns("tPracticeName")
            Me.columntSurname = MyBase.Columns("tSurname")
            Me.columntInitials = MyBase.Columns("tInitials")
            Me.columntLanguage = MyBase.Columns("tLanguage")
            Me.columntID = MyBase.Columns("tID")
            Me.columntIDType = MyBase.Columns("tIDType")
            Me.columntCountry = MyBase.Columns("tCountry")
            Me.columntProvince = MyBase.Columns("tProvince")
            Me.columntPlanCode = MyBase.Columns("tPlanCode")
            Me.columntPayMethod = MyBase.Columns("tPayMethod")
            Me.columntBank = MyBase.Columns("tBank")
            Me.columntBnkAccName = MyBase.Columns("tBnkAccName")
            Me.columntBnkBranch = MyBase.Columns("tBnkBranch")
            Me.columntBnkBranchCode = MyBase.Columns("tBnkBranchCode")
            Me.columntBnkAccNo = MyBase.Columns("tBnkAccNo")
            Me.columntBnkAccType = MyBase.Columns("tBnkAccType")
            Me.columndRegStartDate = MyBase.Columns("dRegStartDate")
            Me.columndRegEndDate = MyBase.Columns("dRegEndDate")
            Me.columndSusStartDate = MyBase.Columns("dSusStartDate")
            Me.columnDSusEndDate = MyBase.Columns("DSusEndDate")
            Me.columntStatus = MyBase.Columns("tStatus")
            Me.columntLUPUser = MyBase.Columns("tLUPUser")
            Me.columntLUPDate = MyBase.Columns("tLUPDate")
            Me.columnFK_AddressID = MyBase.Columns("FK_AddressID")
            Me.columntVATNo = MyBase.Columns("tVATNo")
            Me.columntPayStatus = MyBase.Columns("tPayStatus")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnnGrpPracNo = New Global.System.Data.DataColumn("nGrpPracNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnGrpPracNo)
            Me.columnnPracNo = New Global.System.Data.DataColumn("nPracNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPracNo)
            Me.columnnPartnerNo = New Global.System.Data.DataColumn("nPartnerNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPartnerNo)
            Me.columnnSAMDONo = New Global.System.Data.DataColumn("nSAMDONo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnSAMDONo)
            Me.columnfk_Values_Dicipline = New Global.System.Data.DataColumn("fk_Values_Dicipline", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfk_Values_Dicipline)
            Me.columntTitle = New Global.System.Data.DataColumn("tTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTitle)
            Me.columntPracticeName = New Global.System.Data.DataColumn("tPracticeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPracticeName)
            Me.columntSurname = New Global.System.Data.DataColumn("tSurname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSurname)
            Me.columntInitials = New Global.System.Data.DataColumn("tInitials", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntInitials)
            Me.columntLanguage = New Global.System.Data.DataColumn("tLanguage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLanguage)
            Me.columntID = New Global.System.Data.DataColumn("tID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntID)
            Me.columntIDType = New Global.System.Data.DataColumn("tIDType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntIDType)
            Me.columntCountry = New Global.System.Data.DataColumn("tCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntCountry)
            Me.columntProvince = New Global.System.Data.DataColumn("tProvince", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntProvince)
            Me.columntPlanCode = New Global.System.Data.DataColumn("tPlanCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPlanCode)
            Me.columntPayMethod = New Global.System.Data.DataColumn("tPayMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPayMethod)
            Me.columntBank = New Global.System.Data.DataColumn("tBank", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntBank)
            Me.columntBnkAccName = New Global.System.Data.DataColumn("tBnkAccName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntBnkAccName)
            Me.columntBnkBranch = New Global.System.Data.DataColumn("tBnkBranch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntBnkBranch)
            Me.columntBnkBranchCode = New Global.System.Data.DataColumn("tBnkBranchCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntBnkBranchCode)
            Me.columntBnkAccNo = New Global.System.Data.DataColumn("tBnkAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntBnkAccNo)
            Me.columntBnkAccType = New Global.System.Data.DataColumn("tBnkAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntBnkAccType)
            Me.columndRegStartDate = New Global.System.Data.DataColumn("dRegStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndRegStartDate)
            Me.columndRegEndDate = New Global.System.Data.DataColumn("dRegEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndRegEndDate)
            Me.columndSusStartDate = New Global.System.Data.DataColumn("dSusStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndSusStartDate)
            Me.columnDSusEndDate = New Global.System.Data.DataColumn("DSusEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSusEndDate)
            Me.columntStatus = New Global.System.Data.DataColumn("tStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntStatus)
            Me.columntLUPUser = New Global.System.Data.DataColumn("tLUPUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLUPUser)
            Me.columntLUPDate = New Global.System.Data.DataColumn("tLUPDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLUPDate)
            Me.columnFK_AddressID = New Global.System.Data.DataColumn("FK_AddressID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_AddressID)
            Me.columntVATNo = New Global.System.Data.DataColumn("tVATNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntVATNo)
            Me.columntPayStatus = New Global.System.Data.DataColumn("tPayStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPayStatus)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblMHCPRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblMHCPRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblSchemeTableDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblSchemeTableRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columntSchemeCode As Global.System.Data.DataColumn
        
        Private columntSchemeName As Global.System.Data.DataColumn
        
        Private columntPickList As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblSchemeTable"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblSchemeTableDataTable = CType(MyBase.Clone,tblSchemeTableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblSchemeTableDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columntSchemeCode = MyBase.Columns("tSchemeCode")
            Me.columntSchemeName = MyBase.Columns("tSchemeName")
            Me.columntPickList = MyBase.Columns("tPickList")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columntSchemeCode = New Global.System.Data.DataColumn("tSchemeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSchemeCode)
            Me.columntSchemeName = New Global.System.Data.DataColumn("tSchemeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSchemeName)
            Me.columntPickList = New Global.System.Data.DataColumn("tPickList", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPickList)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSchemeTableRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSchemeTableRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblBatchSummaryDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblBatchSummaryRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columntBatchNo As Global.System.Data.DataColumn
        
        Private columnnBatchNo As Global.System.Data.DataColumn
        
        Private columntEndClaim As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblBatchSummary"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblBatchSummaryDataTable = CType(MyBase.Clone,tblBatchSummaryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblBatchSummaryDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columntBatchNo = MyBase.Columns("tBatchNo")
            Me.columnnBatchNo = MyBase.Columns("nBatchNo")
            Me.columntEndClaim = MyBase.Columns("tEndClaim")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columntBatchNo = New Global.System.Data.DataColumn("tBatchNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntBatchNo)
            Me.columnnBatchNo = New Global.System.Data.DataColumn("nBatchNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnBatchNo)
            Me.columntEndClaim = New Global.System.Data.DataColumn("tEndClaim", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntEndClaim)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblBatchSummaryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblBatchSummaryRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblBatchDetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblBatchDetailsRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnFK_tblBatchSummary As Global.System.Data.DataColumn
        
        Private columntBatchNo As Global.System.Data.DataColumn
        
        Private columntClaimNo As Global.System.Data.DataColumn
        
        Private columntMemberNo As Global.System.Data.DataColumn
        
        Private columnnDepID As Global.System.Data.DataColumn
        
        Private columnnPracNo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblBatchDetails"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tMemberNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntMemberNo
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblBatchDetailsRow
            Get
                Return CType(Me.Rows(index),tblBatchDetailsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblBatchDetailsDataTable = CType(MyBase.Clone,tblBatchDetailsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblBatchDetailsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnFK_tblBatchSummary = MyBase.Columns("FK_tblBatchSummary")
            Me.columntBatchNo = MyBase.Columns("tBatchNo")
            Me.columntClaimNo = MyBase.Columns("tClaimNo")
            Me.columntMemberNo = MyBase.Columns("tMemberNo")
            Me.columnnDepID = MyBase.Columns("nDepID")
            Me.columnnPracNo = MyBase.Columns("nPracNo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnFK_tblBatchSummary = New Global.System.Data.DataColumn("FK_tblBatchSummary", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_tblBatchSummary)
            Me.columntBatchNo = New Global.System.Data.DataColumn("tBatchNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntBatchNo)
            Me.columntClaimNo = New Global.System.Data.DataColumn("tClaimNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntClaimNo)
            Me.columntMemberNo = New Global.System.Data.DataColumn("tMemberNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntMemberNo)
            Me.columnnDepID = New Global.System.Data.DataColumn("nDepID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDepID)
            Me.columnnPracNo = New Global.System.Data.DataColumn("nPracNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnPracNo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblBatchDetailsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblBatchDetailsRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class lstBatchNoWithLastClaimDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstBatchNoWithLastClaimRow)
        
        Private columntBatchNo As Global.System.Data.DataColumn
        
        Private columntPickList As Global.System.Data.DataColumn
        
        Private columntEndClaim As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lstBatchNoWithLastClaim"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lstBatchNoWithLastClaimDataTable = CType(MyBase.Clone,lstBatchNoWithLastClaimDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lstBatchNoWithLastClaimDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columntBatchNo = MyBase.Columns("tBatchNo")
            Me.columntPickList = MyBase.Columns("tPickList")
            Me.columntEndClaim = MyBase.Columns("tEndClaim")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columntBatchNo = New Global.System.Data.DataColumn("tBatchNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntBatchNo)
            Me.columntPickList = New Global.System.Data.DataColumn("tPickList", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPickList)
            Me.columntEndClaim = New Global.System.Data.DataColumn("tEndClaim", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntEndClaim)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lstBatchNoWithLastClaimRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lstBatchNoWithLastClaimRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class lstClaimHeaderperBatchDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstClaimHeaderperBatchRow)
        
        Private columntBatchNo As Global.System.Data.DataColumn
        
        Private columntClaimNo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lstClaimHeaderperBatch"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lstClaimHeaderperBatchDataTable = CType(MyBase.Clone,lstClaimHeaderperBatchDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lstClaimHeaderperBatchDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columntBatchNo = MyBase.Columns("tBatchNo")
            Me.columntClaimNo = MyBase.Columns("tClaimNo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columntBatchNo = New Global.System.Data.DataColumn("tBatchNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntBatchNo)
            Me.columntClaimNo = New Global.System.Data.DataColumn("tClaimNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntClaimNo)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lstClaimHeaderperBatchRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lstClaimHeaderperBatchRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class listTariffDataTable
        Inherits Global.System.Data.TypedTableBase(Of listTariffRow)
        
        Private columntTariffCode As Global.System.Data.DataColumn
        
        Private columntSchemeCode As Global.System.Data.DataColumn
        
        Private columnFK_ID_Dicipline As Global.System.Data.DataColumn
        
        Private columndActiveDate As Global.System.Data.DataColumn
        
        Private columndInActiveDate As Global.System.Data.DataColumn
        
        Private columnnTariffNHRPLAmt As Global.System.Data.DataColumn
        
        Private columnfCharge As Global.System.Data.DataColumn
        
        Private columnfUnits As Global.System.Data.DataColumn
        
        Private columnfTooth As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "listTariff"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nTariffNHRPLAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTariffNHRPLAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfCharge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fToothColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfTooth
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As listTariffRow
            Get
                Return CType(Me.Rows(index),listTariffRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As listTariffDataTable = CType(MyBase.Clone,listTariffDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New listTariffDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columntTariffCode = MyBase.Columns("tTariffCode")
            Me.columntSchemeCode = MyBase.Columns("tSchemeCode")
            Me.columnFK_ID_Dicipline = MyBase.Columns("FK_ID_Dicipline")
            Me.columndActiveDate = MyBase.Columns("dActiveDate")
            Me.columndInActiveDate = MyBase.Columns("dInActiveDate")
            Me.columnnTariffNHRPLAmt = MyBase.Columns("nTariffNHRPLAmt")
            Me.columnfCharge = MyBase.Columns("fCharge")
            Me.columnfUnits = MyBase.Columns("fUnits")
            Me.columnfTooth = MyBase.Columns("fTooth")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columntTariffCode = New Global.System.Data.DataColumn("tTariffCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTariffCode)
            Me.columntSchemeCode = New Global.System.Data.DataColumn("tSchemeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSchemeCode)
            Me.columnFK_ID_Dicipline = New Global.System.Data.DataColumn("FK_ID_Dicipline", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_ID_Dicipline)
            Me.columndActiveDate = New Global.System.Data.DataColumn("dActiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndActiveDate)
            Me.columndInActiveDate = New Global.System.Data.DataColumn("dInActiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndInActiveDate)
            Me.columnnTariffNHRPLAmt = New Global.System.Data.DataColumn("nTariffNHRPLAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnTariffNHRPLAmt)
            Me.columnfCharge = New Global.System.Data.DataColumn("fCharge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfCharge)
            Me.columnfUnits = New Global.System.Data.DataColumn("fUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfUnits)
            Me.columnfTooth = New Global.System.Data.DataColumn("fTooth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfTooth)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New listTariffRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(listTariffRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class lstErrorsDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstErrorsRow)
        
        Private columnHeaderID As Global.System.Data.DataColumn
        
        Private columnDetailsID As Global.System.Data.DataColumn
        
        Private columnErrID As Global.System.Data.DataColumn
        
        Private columnnLineNo As Global.System.Data.DataColumn
        
        Private columntDepNo As Global.System.Data.DataColumn
        
        Private columntDepName As Global.System.Data.DataColumn
        
        Private columntTariffCode As Global.System.Data.DataColumn
        
        Private columnnUnits As Global.System.Data.DataColumn
        
        Private columntErrCode As Global.System.Data.DataColumn
        
        Private columntErrReason As Global.System.Data.DataColumn
        
        Private columntErrMsg As Global.System.Data.DataColumn
        
        Private columndLogDate As Global.System.Data.DataColumn
        
        Private columntLogUser As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lstErrors"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lstErrorsDataTable = CType(MyBase.Clone,lstErrorsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lstErrorsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnHeaderID = MyBase.Columns("HeaderID")
            Me.columnDetailsID = MyBase.Columns("DetailsID")
            Me.columnErrID = MyBase.Columns("ErrID")
            Me.columnnLineNo = MyBase.Columns("nLineNo")
            Me.columntDepNo = MyBase.Columns("tDepNo")
            Me.columntDepName = MyBase.Columns("tDepName")
            Me.columntTariffCode = MyBase.Columns("tTariffCode")
            Me.columnnUnits = MyBase.Columns("nUnits")
            Me.columntErrCode = MyBase.Columns("tErrCode")
            Me.columntErrReason = MyBase.Columns("tErrReason")
            Me.columntErrMsg = MyBase.Columns("tErrMsg")
            Me.columndLogDate = MyBase.Columns("dLogDate")
            Me.columntLogUser = MyBase.Columns("tLogUser")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnHeaderID = New Global.System.Data.DataColumn("HeaderID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeaderID)
            Me.columnDetailsID = New Global.System.Data.DataColumn("DetailsID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailsID)
            Me.columnErrID = New Global.System.Data.DataColumn("ErrID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrID)
            Me.columnnLineNo = New Global.System.Data.DataColumn("nLineNo", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnLineNo)
            Me.columntDepNo = New Global.System.Data.DataColumn("tDepNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntDepNo)
            Me.columntDepName = New Global.System.Data.DataColumn("tDepName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntDepName)
            Me.columntTariffCode = New Global.System.Data.DataColumn("tTariffCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTariffCode)
            Me.columnnUnits = New Global.System.Data.DataColumn("nUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnUnits)
            Me.columntErrCode = New Global.System.Data.DataColumn("tErrCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntErrCode)
            Me.columntErrReason = New Global.System.Data.DataColumn("tErrReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntErrReason)
            Me.columntErrMsg = New Global.System.Data.DataColumn("tErrMsg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntErrMsg)
            Me.columndLogDate = New Global.System.Data.DataColumn("dLogDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndLogDate)
            Me.columntLogUser = New Global.System.Data.DataColumn("tLogUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLogUser)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lstErrorsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lstErrorsRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class lstDistinctTariffDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstDistinctTariffRow)
        
        Private columntTariffCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lstDistinctTariff"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lstDistinctTariffDataTable = CType(MyBase.Clone,lstDistinctTariffDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lstDistinctTariffDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columntTariffCode = MyBase.Columns("tTariffCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columntTariffCode = New Global.System.Data.DataColumn("tTariffCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTariffCode)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lstDistinctTariffRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lstDistinctTariffRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class lstViewHCPDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstViewHCPRow)
        
        Private columntTitle As Global.System.Data.DataColumn
        
        Private columntInitials As Global.System.Data.DataColumn
        
        Private columntSurname As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lstViewHCP"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tInitialsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntInitials
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tSurnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntSurname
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As lstViewHCPRow
            Get
                Return CType(Me.Rows(index),lstViewHCPRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lstViewHCPDataTable = CType(MyBase.Clone,lstViewHCPDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lstViewHCPDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columntTitle = MyBase.Columns("tTitle")
            Me.columntInitials = MyBase.Columns("tInitials")
            Me.columntSurname = MyBase.Columns("tSurname")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columntTitle = New Global.System.Data.DataColumn("tTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTitle)
            Me.columntInitials = New Global.System.Data.DataColumn("tInitials", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntInitials)
            Me.columntSurname = New Global.System.Data.DataColumn("tSurname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSurname)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lstViewHCPRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lstViewHCPRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class lstMemOrthoDetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstMemOrthoDetailsRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnFK_MemberID As Global.System.Data.DataColumn
        
        Private columntAuth As Global.System.Data.DataColumn
        
        Private columntSurname As Global.System.Data.DataColumn
        
        Private columntNames As Global.System.Data.DataColumn
        
        Private columndDOB As Global.System.Data.DataColumn
        
        Private columntTariffCode As Global.System.Data.DataColumn
        
        Private columnmAmount As Global.System.Data.DataColumn
        
        Private columnmDeposit As Global.System.Data.DataColumn
        
        Private columnmInstalment As Global.System.Data.DataColumn
        
        Private columnnNoOfInstalements As Global.System.Data.DataColumn
        
        Private columntLogUser As Global.System.Data.DataColumn
        
        Private columndLogDate As Global.System.Data.DataColumn
        
        Private columntSource As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lstMemOrthoDetails"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lstMemOrthoDetailsDataTable = CType(MyBase.Clone,lstMemOrthoDetailsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lstMemOrthoDetailsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnFK_MemberID = MyBase.Columns("FK_MemberID")
            Me.columntAuth = MyBase.Columns("tAuth")
            Me.columntSurname = MyBase.Columns("tSurname")
            Me.columntNames = MyBase.Columns("tNames")
            Me.columndDOB = MyBase.Columns("dDOB")
            Me.columntTariffCode = MyBase.Columns("tTariffCode")
            Me.columnmAmount = MyBase.Columns("mAmount")
            Me.columnmDeposit = MyBase.Columns("mDeposit")
            Me.columnmInstalment = MyBase.Columns("mInstalment")
            Me.columnnNoOfInstalements = MyBase.Columns("nNoOfInstalements")
            Me.columntLogUser = MyBase.Columns("tLogUser")
            Me.columndLogDate = MyBase.Columns("dLogDate")
            Me.columntSource = MyBase.Columns("tSource")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnFK_MemberID = New Global.System.Data.DataColumn("FK_MemberID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_MemberID)
            Me.columntAuth = New Global.System.Data.DataColumn("tAuth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntAuth)
            Me.columntSurname = New Global.System.Data.DataColumn("tSurname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSurname)
            Me.columntNames = New Global.System.Data.DataColumn("tNames", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntNames)
            Me.columndDOB = New Global.System.Data.DataColumn("dDOB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndDOB)
            Me.columntTariffCode = New Global.System.Data.DataColumn("tTariffCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTariffCode)
            Me.columnmAmount = New Global.System.Data.DataColumn("mAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmAmount)
            Me.columnmDeposit = New Global.System.Data.DataColumn("mDeposit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmDeposit)
            Me.columnmInstalment = New Global.System.Data.DataColumn("mInstalment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmInstalment)
            Me.columnnNoOfInstalements = New Global.System.Data.DataColumn("nNoOfInstalements", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnNoOfInstalements)
            Me.columntLogUser = New Global.System.Data.DataColumn("tLogUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLogUser)
            Me.columndLogDate = New Global.System.Data.DataColumn("dLogDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndLogDate)
            Me.columntSource = New Global.System.Data.DataColumn("tSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSource)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lstMemOrthoDetailsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lstMemOrthoDetailsRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class lstPADetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of lstPADetailsRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnPA_Number As Global.System.Data.DataColumn
        
        Private columntMemberNo As Global.System.Data.DataColumn
        
        Private columntDepNo As Global.System.Data.DataColumn
        
        Private columntDepName As Global.System.Data.DataColumn
        
        Private columntBatchNo As Global.System.Data.DataColumn
        
        Private columntClaimNo As Global.System.Data.DataColumn
        
        Private columntPracticeNo As Global.System.Data.DataColumn
        
        Private columntRefNo As Global.System.Data.DataColumn
        
        Private columntTariffCode As Global.System.Data.DataColumn
        
        Private columndServIn As Global.System.Data.DataColumn
        
        Private columntICD As Global.System.Data.DataColumn
        
        Private columntToothNo As Global.System.Data.DataColumn
        
        Private columnbErr As Global.System.Data.DataColumn
        
        Private columnnUnits As Global.System.Data.DataColumn
        
        Private columntLineAmt As Global.System.Data.DataColumn
        
        Private columnnLineAmt_Benefit As Global.System.Data.DataColumn
        
        Private columnnLineAmt_Member As Global.System.Data.DataColumn
        
        Private columndLastUpdate As Global.System.Data.DataColumn
        
        Private columntErrCode As Global.System.Data.DataColumn
        
        Private columntErrReason As Global.System.Data.DataColumn
        
        Private columntErrMsg As Global.System.Data.DataColumn
        
        Private columntErrType As Global.System.Data.DataColumn
        
        Private columntErrDesc As Global.System.Data.DataColumn
        
        Private columntSchemeCode As Global.System.Data.DataColumn
        
        Private columntSchemeName As Global.System.Data.DataColumn
        
        Private columntOtionName As Global.System.Data.DataColumn
        
        Private columnInHospital As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "lstPADetails"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lstPADetailsDataTable = CType(MyBase.Clone,lstPADetailsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lstPADetailsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnPA_Number = MyBase.Columns("PA_Number")
            Me.columntMemberNo = MyBase.Columns("tMemberNo")
            Me.columntDepNo = MyBase.Columns("tDepNo")
            Me.columntDepName = MyBase.Columns("tDepName")
            Me.columntBatchNo = MyBase.Columns("tBatchNo")
            Me.columntClaimNo = MyBase.Columns("tClaimNo")
            Me.columntPracticeNo = MyBase.Columns("tPracticeNo")
            Me.columntRefNo = MyBase.Columns("tRefNo")
            Me.columntTariffCode = MyBase.Columns("tTariffCode")
            Me.columndServIn = MyBase.Columns("dServIn")
            Me.columntICD = MyBase.Columns("tICD")
            Me.columntToothNo = MyBase.Columns("tToothNo")
            Me.columnbErr = MyBase.Columns("bErr")
            Me.columnnUnits = MyBase.Columns("nUnits")
            Me.columntLineAmt = MyBase.Columns("tLineAmt")
            Me.columnnLineAmt_Benefit = MyBase.Columns("nLineAmt_Benefit")
            Me.columnnLineAmt_Member = MyBase.Columns("nLineAmt_Member")
            Me.columndLastUpdate = MyBase.Columns("dLastUpdate")
            Me.columntErrCode = MyBase.Columns("tErrCode")
            Me.columntErrReason = MyBase.Columns("tErrReason")
            Me.columntErrMsg = MyBase.Columns("tErrMsg")
            Me.columntErrType = MyBase.Columns("tErrType")
            Me.columntErrDesc = MyBase.Columns("tErrDesc")
            Me.columntSchemeCode = MyBase.Columns("tSchemeCode")
            Me.columntSchemeName = MyBase.Columns("tSchemeName")
            Me.columntOtionName = MyBase.Columns("tOtionName")
            Me.columnInHospital = MyBase.Columns("InHospital")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnPA_Number = New Global.System.Data.DataColumn("PA_Number", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPA_Number)
            Me.columntMemberNo = New Global.System.Data.DataColumn("tMemberNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntMemberNo)
            Me.columntDepNo = New Global.System.Data.DataColumn("tDepNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntDepNo)
            Me.columntDepName = New Global.System.Data.DataColumn("tDepName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntDepName)
            Me.columntBatchNo = New Global.System.Data.DataColumn("tBatchNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntBatchNo)
            Me.columntClaimNo = New Global.System.Data.DataColumn("tClaimNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntClaimNo)
            Me.columntPracticeNo = New Global.System.Data.DataColumn("tPracticeNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntPracticeNo)
            Me.columntRefNo = New Global.System.Data.DataColumn("tRefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntRefNo)
            Me.columntTariffCode = New Global.System.Data.DataColumn("tTariffCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTariffCode)
            Me.columndServIn = New Global.System.Data.DataColumn("dServIn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndServIn)
            Me.columntICD = New Global.System.Data.DataColumn("tICD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntICD)
            Me.columntToothNo = New Global.System.Data.DataColumn("tToothNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntToothNo)
            Me.columnbErr = New Global.System.Data.DataColumn("bErr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbErr)
            Me.columnnUnits = New Global.System.Data.DataColumn("nUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnUnits)
            Me.columntLineAmt = New Global.System.Data.DataColumn("tLineAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLineAmt)
            Me.columnnLineAmt_Benefit = New Global.System.Data.DataColumn("nLineAmt_Benefit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnLineAmt_Benefit)
            Me.columnnLineAmt_Member = New Global.System.Data.DataColumn("nLineAmt_Member", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnLineAmt_Member)
            Me.columndLastUpdate = New Global.System.Data.DataColumn("dLastUpdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndLastUpdate)
            Me.columntErrCode = New Global.System.Data.DataColumn("tErrCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntErrCode)
            Me.columntErrReason = New Global.System.Data.DataColumn("tErrReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntErrReason)
            Me.columntErrMsg = New Global.System.Data.DataColumn("tErrMsg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntErrMsg)
            Me.columntErrType = New Global.System.Data.DataColumn("tErrType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntErrType)
            Me.columntErrDesc = New Global.System.Data.DataColumn("tErrDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntErrDesc)
            Me.columntSchemeCode = New Global.System.Data.DataColumn("tSchemeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSchemeCode)
            Me.columntSchemeName = New Global.System.Data.DataColumn("tSchemeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSchemeName)
            Me.columntOtionName = New Global.System.Data.DataColumn("tOtionName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntOtionName)
            Me.columnInHospital = New Global.System.Data.DataColumn("InHospital", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInHospital)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lstPADetailsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lstPADetailsRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblModifierDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblModifierRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columntModifierCode As Global.System.Data.DataColumn
        
        Private columntTariffCode As Global.System.Data.DataColumn
        
        Private columnfValueInd As Global.System.Data.DataColumn
        
        Private columntSchemeCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblModifier"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblModifierDataTable = CType(MyBase.Clone,tblModifierDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblModifierDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columntModifierCode = MyBase.Columns("tModifierCode")
            Me.columntTariffCode = MyBase.Columns("tTariffCode")
            Me.columnfValueInd = MyBase.Columns("fValueInd")
            Me.columntSchemeCode = MyBase.Columns("tSchemeCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columntModifierCode = New Global.System.Data.DataColumn("tModifierCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntModifierCode)
            Me.columntTariffCode = New Global.System.Data.DataColumn("tTariffCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTariffCode)
            Me.columnfValueInd = New Global.System.Data.DataColumn("fValueInd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfValueInd)
            Me.columntSchemeCode = New Global.System.Data.DataColumn("tSchemeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntSchemeCode)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblModifierRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblModifierRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class tblClaimErrDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblClaimErrRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnFK_ClaimHeaderID As Global.System.Data.DataColumn
        
        Private columnFK_CLaimDetailID As Global.System.Data.DataColumn
        
        Private columnFK_ErrorID As Global.System.Data.DataColumn
        
        Private columntErrCode As Global.System.Data.DataColumn
        
        Private columnnCount As Global.System.Data.DataColumn
        
        Private columntErrReason As Global.System.Data.DataColumn
        
        Private columntErrMsg As Global.System.Data.DataColumn
        
        Private columndLogDate As Global.System.Data.DataColumn
        
        Private columntLogUser As Global.System.Data.DataColumn
        
        Private columntLogMachine As Global.System.Data.DataColumn
        
        Private columntErrType As Global.System.Data.DataColumn
        
        Private columnnLineNo As Global.System.Data.DataColumn
        
        Private columntTariffCode As Global.System.Data.DataColumn
        
        Private columntFlagModifier As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblClaimErr"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FK_CLaimDetailIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFK_CLaimDetailID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblClaimErrRow
            Get
                Return CType(Me.Rows(index),tblClaimErrRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblClaimErrDataTable = CType(MyBase.Clone,tblClaimErrDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblClaimErrDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnFK_ClaimHeaderID = MyBase.Columns("FK_ClaimHeaderID")
            Me.columnFK_CLaimDetailID = MyBase.Columns("FK_CLaimDetailID")
            Me.columnFK_ErrorID = MyBase.Columns("FK_ErrorID")
            Me.columntErrCode = MyBase.Columns("tErrCode")
            Me.columnnCount = MyBase.Columns("nCount")
            Me.columntErrReason = MyBase.Columns("tErrReason")
            Me.columntErrMsg = MyBase.Columns("tErrMsg")
            Me.columndLogDate = MyBase.Columns("dLogDate")
            Me.columntLogUser = MyBase.Columns("tLogUser")
            Me.columntLogMachine = MyBase.Columns("tLogMachine")
            Me.columntErrType = MyBase.Columns("tErrType")
            Me.columnnLineNo = MyBase.Columns("nLineNo")
            Me.columntTariffCode = MyBase.Columns("tTariffCode")
            Me.columntFlagModifier = MyBase.Columns("tFlagModifier")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnFK_ClaimHeaderID = New Global.System.Data.DataColumn("FK_ClaimHeaderID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_ClaimHeaderID)
            Me.columnFK_CLaimDetailID = New Global.System.Data.DataColumn("FK_CLaimDetailID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_CLaimDetailID)
            Me.columnFK_ErrorID = New Global.System.Data.DataColumn("FK_ErrorID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFK_ErrorID)
            Me.columntErrCode = New Global.System.Data.DataColumn("tErrCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntErrCode)
            Me.columnnCount = New Global.System.Data.DataColumn("nCount", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnCount)
            Me.columntErrReason = New Global.System.Data.DataColumn("tErrReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntErrReason)
            Me.columntErrMsg = New Global.System.Data.DataColumn("tErrMsg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntErrMsg)
            Me.columndLogDate = New Global.System.Data.DataColumn("dLogDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndLogDate)
            Me.columntLogUser = New Global.System.Data.DataColumn("tLogUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLogUser)
            Me.columntLogMachine = New Global.System.Data.DataColumn("tLogMachine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntLogMachine)
            Me.columntErrType = New Global.System.Data.DataColumn("tErrType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntErrType)
            Me.columnnLineNo = New Global.System.Data.DataColumn("nLineNo", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnLineNo)
            Me.columntTariffCode = New Global.System.Data.DataColumn("tTariffCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntTariffCode)
            Me.columntFlagModifier = New Global.System.Data.DataColumn("tFlagModifier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntFlagModifier)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblClaimErrRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblClaimErrRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblClaimHeaderRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblClaimHeader As tblClaimHeaderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClaimHeader = CType(Me.Table,tblClaimHeaderDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblClaimDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblClaimDetail As tblClaimDetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClaimDetail = CType(Me.Table,tblClaimDetailDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblMemSchemeRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblMemScheme As tblMemSchemeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblMemScheme = CType(Me.Table,tblMemSchemeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tMM_Surname() As String
            Get
                If Me.IsNull(Me.tabletblMemScheme.tMM_SurnameColumn) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblMemScheme.tMM_SurnameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblMemScheme.tMM_SurnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tMM_Initials() As String
            Get
                If Me.IsNull(Me.tabletblMemScheme.tMM_InitialsColumn) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblMemScheme.tMM_InitialsColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblMemScheme.tMM_InitialsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tMM_Title() As String
            Get
                If Me.IsNull(Me.tabletblMemScheme.tMM_TitleColumn) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblMemScheme.tMM_TitleColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblMemScheme.tMM_TitleColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class lstMemberDependantRow
        Inherits Global.System.Data.DataRow
        
        Private tablelstMemberDependant As lstMemberDependantDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelstMemberDependant = CType(Me.Table,lstMemberDependantDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tMM_Surname() As String
            Get
                If Me.IsNull(Me.tablelstMemberDependant.tMM_SurnameColumn) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablelstMemberDependant.tMM_SurnameColumn),String)
                End If
            End Get
            Set
                Me(Me.tablelstMemberDependant.tMM_SurnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tMM_Initials() As String
            Get
                If Me.IsNull(Me.tablelstMemberDependant.tMM_InitialsColumn) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablelstMemberDependant.tMM_InitialsColumn),String)
                End If
            End Get
            Set
                Me(Me.tablelstMemberDependant.tMM_InitialsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tSurname() As String
            Get
                If Me.IsNull(Me.tablelstMemberDependant.tSurnameColumn) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablelstMemberDependant.tSurnameColumn),String)
                End If
            End Get
            Set
                Me(Me.tablelstMemberDependant.tSurnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tNames() As String
            Get
                If Me.IsNull(Me.tablelstMemberDependant.tNamesColumn) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablelstMemberDependant.tNamesColumn),String)
                End If
            End Get
            Set
                Me(Me.tablelstMemberDependant.tNamesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FK_SchemeID() As Long
            Get
                Try 
                    Return CType(Me(Me.tablelstMemberDependant.FK_SchemeIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FK_SchemeID' in table 'lstMemberDependant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstMemberDependant.FK_SchemeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MemberSchemeID() As Long
            Get
                Try 
                    Return CType(Me(Me.tablelstMemberDependant.MemberSchemeIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MemberSchemeID' in table 'lstMemberDependant' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelstMemberDependant.MemberSchemeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tSchemeCode() As String
            Get
                If Me.IsNull(Me.tablelstMemberDependant.tSchemeCodeColumn) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablelstMemberDependant.tSchemeCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tablelstMemberDependant.tSchemeCodeColumn) = value
            End Set
        End Property
        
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
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblMHCPRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblMHCP As tblMHCPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblMHCP = CType(Me.Table,tblMHCPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nGrpPracNo() As String
            Get
                If Me.IsNull(Me.tabletblMHCP.nGrpPracNoColumn) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblMHCP.nGrpPracNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblMHCP.nGrpPracNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPracNo() As String
            Get
                If Me.IsNull(Me.tabletblMHCP.nPracNoColumn) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblMHCP.nPracNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblMHCP.nPracNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fk_Values_Dicipline() As String
            Get
                If Me.IsNull(Me.tabletblMHCP.fk_Values_DiciplineColumn) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblMHCP.fk_Values_DiciplineColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblMHCP.fk_Values_DiciplineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tTitle() As String
            Get
                If Me.IsNull(Me.tabletblMHCP.tTitleColumn) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblMHCP.tTitleColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblMHCP.tTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tPracticeName() As String
            Get
                If Me.IsNull(Me.tabletblMHCP.tPracticeNameColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblMHCP.tPracticeNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblMHCP.tPracticeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tSurname() As String
            Get
                If Me.IsNull(Me.tabletblMHCP.tSurnameColumn) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblMHCP.tSurnameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblMHCP.tSurnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tInitials() As String
            Get
                If Me.IsNull(Me.tabletblMHCP.tInitialsColumn) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblMHCP.tInitialsColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblMHCP.tInitialsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tPayStatus() As String
            Get
                If Me.IsNull(Me.tabletblMHCP.tPayStatusColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblMHCP.tPayStatusColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblMHCP.tPayStatusColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblSchemeTableRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblSchemeTable As tblSchemeTableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSchemeTable = CType(Me.Table,tblSchemeTableDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblBatchSummaryRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblBatchSummary As tblBatchSummaryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblBatchSummary = CType(Me.Table,tblBatchSummaryDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblBatchDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblBatchDetails As tblBatchDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblBatchDetails = CType(Me.Table,tblBatchDetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tMemberNo() As String
            Get
                If Me.IsNull(Me.tabletblBatchDetails.tMemberNoColumn) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblBatchDetails.tMemberNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblBatchDetails.tMemberNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPracNo() As String
            Get
                If Me.IsNull(Me.tabletblBatchDetails.nPracNoColumn) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblBatchDetails.nPracNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblBatchDetails.nPracNoColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class lstBatchNoWithLastClaimRow
        Inherits Global.System.Data.DataRow
        
        Private tablelstBatchNoWithLastClaim As lstBatchNoWithLastClaimDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelstBatchNoWithLastClaim = CType(Me.Table,lstBatchNoWithLastClaimDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class lstClaimHeaderperBatchRow
        Inherits Global.System.Data.DataRow
        
        Private tablelstClaimHeaderperBatch As lstClaimHeaderperBatchDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelstClaimHeaderperBatch = CType(Me.Table,lstClaimHeaderperBatchDataTable)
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
        Public Property nTariffNHRPLAmt() As Decimal
            Get
                If Me.IsNull(Me.tablelistTariff.nTariffNHRPLAmtColumn) Then
                    Return 0
                Else
                    Return CType(Me(Me.tablelistTariff.nTariffNHRPLAmtColumn),Decimal)
                End If
            End Get
            Set
                Me(Me.tablelistTariff.nTariffNHRPLAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fCharge() As String
            Get
                If Me.IsNull(Me.tablelistTariff.fChargeColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tablelistTariff.fChargeColumn),String)
                End If
            End Get
            Set
                Me(Me.tablelistTariff.fChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fUnits() As String
            Get
                If Me.IsNull(Me.tablelistTariff.fUnitsColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tablelistTariff.fUnitsColumn),String)
                End If
            End Get
            Set
                Me(Me.tablelistTariff.fUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fTooth() As String
            Get
                If Me.IsNull(Me.tablelistTariff.fToothColumn) Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tablelistTariff.fToothColumn),String)
                End If
            End Get
            Set
                Me(Me.tablelistTariff.fToothColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class lstErrorsRow
        Inherits Global.System.Data.DataRow
        
        Private tablelstErrors As lstErrorsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelstErrors = CType(Me.Table,lstErrorsDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class lstDistinctTariffRow
        Inherits Global.System.Data.DataRow
        
        Private tablelstDistinctTariff As lstDistinctTariffDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelstDistinctTariff = CType(Me.Table,lstDistinctTariffDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class lstViewHCPRow
        Inherits Global.System.Data.DataRow
        
        Private tablelstViewHCP As lstViewHCPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelstViewHCP = CType(Me.Table,lstViewHCPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tTitle() As String
            Get
                If Me.IsNull(Me.tablelstViewHCP.tTitleColumn) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablelstViewHCP.tTitleColumn),String)
                End If
            End Get
            Set
                Me(Me.tablelstViewHCP.tTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tInitials() As String
            Get
                If Me.IsNull(Me.tablelstViewHCP.tInitialsColumn) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablelstViewHCP.tInitialsColumn),String)
                End If
            End Get
            Set
                Me(Me.tablelstViewHCP.tInitialsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tSurname() As String
            Get
                If Me.IsNull(Me.tablelstViewHCP.tSurnameColumn) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablelstViewHCP.tSurnameColumn),String)
                End If
            End Get
            Set
                Me(Me.tablelstViewHCP.tSurnameColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class lstMemOrthoDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tablelstMemOrthoDetails As lstMemOrthoDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelstMemOrthoDetails = CType(Me.Table,lstMemOrthoDetailsDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class lstPADetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tablelstPADetails As lstPADetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelstPADetails = CType(Me.Table,lstPADetailsDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblModifierRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblModifier As tblModifierDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblModifier = CType(Me.Table,tblModifierDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblClaimErrRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblClaimErr As tblClaimErrDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClaimErr = CType(Me.Table,tblClaimErrDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FK_CLaimDetailID() As Long
            Get
                If Me.IsNull(Me.tabletblClaimErr.FK_CLaimDetailIDColumn) Then
                    Return 0
                Else
                    Return CType(Me(Me.tabletblClaimErr.FK_CLaimDetailIDColumn),Long)
                End If
            End Get
            Set
                Me(Me.tabletblClaimErr.FK_CLaimDetailIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
