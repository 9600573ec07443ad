Partial Class frmClaimViewer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim nLineAmtTotLabel As System.Windows.Forms.Label
        Dim TInBalanceLabel As System.Windows.Forms.Label
        Dim TPayIndLabel As System.Windows.Forms.Label
        Dim TRefNoLabel As System.Windows.Forms.Label
        Dim NTotAmtLabel As System.Windows.Forms.Label
        Dim TBatchNoLabel As System.Windows.Forms.Label
        Dim TRefPracNoLabel As System.Windows.Forms.Label
        Dim TPracticeNoLabel As System.Windows.Forms.Label
        Dim TMemberNoLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClaimViewer))
        Me.Label20 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.NTotAmtTextBox = New System.Windows.Forms.TextBox
        Me.NLineAmtTotTextBox = New System.Windows.Forms.TextBox
        Me.TInBalanceTextBox = New System.Windows.Forms.TextBox
        Me.TRefNoTextBox = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.tb_SchemeID = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.IDTextBox = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TBatchNoTextBox = New System.Windows.Forms.TextBox
        Me.ClaimNoTextBox = New System.Windows.Forms.TextBox
        Me.cb_Scheme = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TMemberNoTextBox = New System.Windows.Forms.TextBox
        Me.TRefPracNoTextBox = New System.Windows.Forms.TextBox
        Me.TPracticeNoTextBox = New System.Windows.Forms.TextBox
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.TblClaimDetailDataGridView = New System.Windows.Forms.DataGridView
        Me.blnReverseRequestCol = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.TariffAmount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TariffDiff = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.check_Hospital = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.check_Medicine = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.dgvMedicineFlag = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.check_CPT = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.check_PMB = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.tUser = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dUpdateDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvAddLines = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tFlagModifier = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvDepBirthDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvDepAge = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvnLineAmt_Member = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvnLineAmt_Benefit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tICD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_tModifier = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_ModifierID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tDepNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tDepName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tTariffCode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.nUnits = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.tbTreatingNo = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.tbPracticeNo = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.FK_MemberDetailID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv2tFlagModifier = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tModifier = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv2TariffDiff = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FK_tblModifierID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.DataGridView3 = New System.Windows.Forms.DataGridView
        Me.tSurname = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tNames = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dDOB = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.DataGridView4 = New System.Windows.Forms.DataGridView
        Me.ErrMain = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.cb_BatchSelect = New System.Windows.Forms.ComboBox
        Me.dgBatchHeader = New System.Windows.Forms.DataGridView
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.tsl_BatchStatus = New System.Windows.Forms.ToolStripStatusLabel
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TBatchNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TClaimNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TMemberNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TPracticeNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TRefPracNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DServInDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DServOutDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TRefNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NTotAmtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NLineAmtTotDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TInBalanceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TLastUserDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DLastUpdateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TPayIndDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TTariffStructureDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TPriceStructureDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TProvPlanDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TOptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TStatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TClaimRefDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ImportBatchDescriptorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FKSchemeIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TblClaimHeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsClaims = New galbeRio.dsClaims
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvnLineNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvDepNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvDepName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvServiceDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvTariffCode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvMOD = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvUnits = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvLineAmt = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvHospitalFlag = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv_CPTFlag = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgvPMBFlag = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TblClaimDetailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HeaderIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DetailsIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ErrIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TErrCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TErrReasonDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TErrMsgDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DLogDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TLogUserDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LstErrorsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IdDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FKHeaderIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NLineNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv2Dep = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TDepNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DServInDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv2Tariff = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv2MOD = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.TToothNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv2Units = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv2Amount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TFlagHospDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TICDCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TCPTCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TAuthCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TFlagPMBDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TRefNoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TStatusDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TUserDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DUpdateDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BErrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ImportBatchDescriptorDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgv2MemberAmount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NDepAgeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DDepBirthdateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TErrorClinicalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TICDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.blnFlagMed = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.dgv2TariffAmount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TAuthDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TTariffCodeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MAmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MDepositDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MInstalmentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NNoOfInstalementsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TLogUserDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DLogDateDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TSourceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LstMemOrthoDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TMemberNoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TDepNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TBatchNoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PANumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TPracticeNoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TTariffCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DServInDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TErrReasonDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TErrMsgDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TErrCodeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TLineAmtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NLineAmtBenefitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NLineAmtMemberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TSchemeNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TOtionNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IdDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TDepNameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TRefNoDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TErrTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TClaimNoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TICDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TToothNoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BErrDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NUnitsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DLastUpdateDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TErrDescDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TSchemeCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.InHospitalDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.LstPADetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblMemOrthodonticsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LstDistinctTariffBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblClaimHeaderTableAdapter = New galbeRio.dsClaimsTableAdapters.tblClaimHeaderTableAdapter
        Me.TblClaimDetailTableAdapter = New galbeRio.dsClaimsTableAdapters.tblClaimDetailTableAdapter
        Me.LstDistinctTariffBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LstDistinctTariffTableAdapter = New galbeRio.dsClaimsTableAdapters.lstDistinctTariffTableAdapter
        Me.ListTariffTableAdapter1 = New galbeRio.dsClaimsTableAdapters.listTariffTableAdapter
        Me.LstErrorsTableAdapter1 = New galbeRio.dsClaimsTableAdapters.lstErrorsTableAdapter
        Me.TblMemSchemeTableAdapter1 = New galbeRio.dsClaimsTableAdapters.tblMemSchemeTableAdapter
        Me.TblMHCPTableAdapter1 = New galbeRio.dsClaimsTableAdapters.tblMHCPTableAdapter
        Me.LstBatchNoWithLastClaimTableAdapter1 = New galbeRio.dsClaimsTableAdapters.lstBatchNoWithLastClaimTableAdapter
        Me.TblSchemeTableTableAdapter1 = New galbeRio.dsClaimsTableAdapters.tblSchemeTableTableAdapter
        Me.TblBatchDetailsTableAdapter1 = New galbeRio.dsClaimsTableAdapters.tblBatchDetailsTableAdapter
        Me.LstMemberDependantTableAdapter1 = New galbeRio.dsClaimsTableAdapters.lstMemberDependantTableAdapter
        Me.TblBatchSummaryTableAdapter1 = New galbeRio.dsClaimsTableAdapters.tblBatchSummaryTableAdapter
        Me.LstClaimHeaderperBatchTableAdapter1 = New galbeRio.dsClaimsTableAdapters.lstClaimHeaderperBatchTableAdapter
        Me.LstMemOrthoDetailsTableAdapter1 = New galbeRio.dsClaimsTableAdapters.lstMemOrthoDetailsTableAdapter
        Me.TblModifierTableAdapter1 = New galbeRio.dsClaimsTableAdapters.tblModifierTableAdapter
        Me.LstPADetailsTableAdapter1 = New galbeRio.dsClaimsTableAdapters.lstPADetailsTableAdapter
        Me.Label21 = New System.Windows.Forms.Label
        nLineAmtTotLabel = New System.Windows.Forms.Label
        TInBalanceLabel = New System.Windows.Forms.Label
        TPayIndLabel = New System.Windows.Forms.Label
        TRefNoLabel = New System.Windows.Forms.Label
        NTotAmtLabel = New System.Windows.Forms.Label
        TBatchNoLabel = New System.Windows.Forms.Label
        TRefPracNoLabel = New System.Windows.Forms.Label
        TPracticeNoLabel = New System.Windows.Forms.Label
        TMemberNoLabel = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Label19 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblClaimDetailDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgBatchHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.TblClaimHeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClaims, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblClaimDetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LstErrorsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LstMemOrthoDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LstPADetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblMemOrthodonticsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LstDistinctTariffBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LstDistinctTariffBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'nLineAmtTotLabel
        '
        nLineAmtTotLabel.AutoSize = True
        nLineAmtTotLabel.Location = New System.Drawing.Point(9, 30)
        nLineAmtTotLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        nLineAmtTotLabel.Name = "NLineAmtTotLabel"
        nLineAmtTotLabel.Size = New System.Drawing.Size(80, 13)
        nLineAmtTotLabel.TabIndex = 67
        nLineAmtTotLabel.Text = "Lines Amt Total"
        '
        'TInBalanceLabel
        '
        TInBalanceLabel.AutoSize = True
        TInBalanceLabel.Location = New System.Drawing.Point(9, 53)
        TInBalanceLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        TInBalanceLabel.Name = "TInBalanceLabel"
        TInBalanceLabel.Size = New System.Drawing.Size(52, 13)
        TInBalanceLabel.TabIndex = 68
        TInBalanceLabel.Text = "Balanced"
        '
        'TPayIndLabel
        '
        TPayIndLabel.AutoSize = True
        TPayIndLabel.Location = New System.Drawing.Point(9, 75)
        TPayIndLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        TPayIndLabel.Name = "TPayIndLabel"
        TPayIndLabel.Size = New System.Drawing.Size(28, 13)
        TPayIndLabel.TabIndex = 69
        TPayIndLabel.Text = "Paid"
        '
        'TRefNoLabel
        '
        TRefNoLabel.AutoSize = True
        TRefNoLabel.Location = New System.Drawing.Point(9, 100)
        TRefNoLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        TRefNoLabel.Name = "TRefNoLabel"
        TRefNoLabel.Size = New System.Drawing.Size(57, 13)
        TRefNoLabel.TabIndex = 72
        TRefNoLabel.Text = "Reference"
        '
        'NTotAmtLabel
        '
        NTotAmtLabel.AutoSize = True
        NTotAmtLabel.Location = New System.Drawing.Point(9, 6)
        NTotAmtLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        NTotAmtLabel.Name = "NTotAmtLabel"
        NTotAmtLabel.Size = New System.Drawing.Size(98, 13)
        NTotAmtLabel.TabIndex = 73
        NTotAmtLabel.Text = "Total Claim Amount"
        '
        'TBatchNoLabel
        '
        TBatchNoLabel.AutoSize = True
        TBatchNoLabel.Location = New System.Drawing.Point(187, -34)
        TBatchNoLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        TBatchNoLabel.Name = "TBatchNoLabel"
        TBatchNoLabel.Size = New System.Drawing.Size(55, 13)
        TBatchNoLabel.TabIndex = 80
        TBatchNoLabel.Text = "Batch No."
        '
        'TRefPracNoLabel
        '
        TRefPracNoLabel.AutoSize = True
        TRefPracNoLabel.Location = New System.Drawing.Point(6, 120)
        TRefPracNoLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        TRefPracNoLabel.Name = "TRefPracNoLabel"
        TRefPracNoLabel.Size = New System.Drawing.Size(88, 13)
        TRefPracNoLabel.TabIndex = 84
        TRefPracNoLabel.Text = "Treating Practice"
        '
        'TPracticeNoLabel
        '
        TPracticeNoLabel.AutoSize = True
        TPracticeNoLabel.Location = New System.Drawing.Point(6, 99)
        TPracticeNoLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        TPracticeNoLabel.Name = "TPracticeNoLabel"
        TPracticeNoLabel.Size = New System.Drawing.Size(98, 13)
        TPracticeNoLabel.TabIndex = 83
        TPracticeNoLabel.Text = "Group Practice No."
        '
        'TMemberNoLabel
        '
        TMemberNoLabel.AutoSize = True
        TMemberNoLabel.Location = New System.Drawing.Point(6, 34)
        TMemberNoLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        TMemberNoLabel.Name = "TMemberNoLabel"
        TMemberNoLabel.Size = New System.Drawing.Size(65, 13)
        TMemberNoLabel.TabIndex = 82
        TMemberNoLabel.Text = "Member No."
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(6, 10)
        Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(52, 13)
        Label5.TabIndex = 91
        Label5.Text = "Batch No"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(6, 76)
        Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(88, 13)
        Label6.TabIndex = 95
        Label6.Text = "Scheme / Option"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(7, 15)
        Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(108, 13)
        Label9.TabIndex = 92
        Label9.Text = "Select Batch Number"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(6, 140)
        Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(52, 13)
        Label19.TabIndex = 101
        Label19.Text = "Networks"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(123, 140)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(33, 13)
        Me.Label20.TabIndex = 102
        Me.Label20.Text = "None"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Location = New System.Drawing.Point(0, 252)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1322, 426)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Azure
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.ListBox1)
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Controls.Add(Me.ProgressBar1)
        Me.TabPage1.Controls.Add(TBatchNoLabel)
        Me.TabPage1.Controls.Add(Me.TblClaimDetailDataGridView)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage1.Size = New System.Drawing.Size(1314, 400)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Claim Details"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(987, 150)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(92, 23)
        Me.Button2.TabIndex = 303
        Me.Button2.Text = "Cancel"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Location = New System.Drawing.Point(813, 149)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(92, 23)
        Me.Button1.TabIndex = 302
        Me.Button1.Text = "Reverse Lines"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.PaleTurquoise
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(813, 8)
        Me.ListBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(266, 69)
        Me.ListBox1.TabIndex = 301
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Panel2.Controls.Add(Me.TextBox3)
        Me.Panel2.Controls.Add(NTotAmtLabel)
        Me.Panel2.Controls.Add(Me.NTotAmtTextBox)
        Me.Panel2.Controls.Add(nLineAmtTotLabel)
        Me.Panel2.Controls.Add(Me.NLineAmtTotTextBox)
        Me.Panel2.Controls.Add(TInBalanceLabel)
        Me.Panel2.Controls.Add(Me.TInBalanceTextBox)
        Me.Panel2.Controls.Add(TPayIndLabel)
        Me.Panel2.Controls.Add(TRefNoLabel)
        Me.Panel2.Controls.Add(Me.TRefNoTextBox)
        Me.Panel2.Enabled = False
        Me.Panel2.Location = New System.Drawing.Point(543, 9)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(256, 164)
        Me.Panel2.TabIndex = 100
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClaimHeaderBindingSource, "tPayInd", True))
        Me.TextBox3.Location = New System.Drawing.Point(134, 73)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(26, 20)
        Me.TextBox3.TabIndex = 74
        '
        'NTotAmtTextBox
        '
        Me.NTotAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClaimHeaderBindingSource, "nTotAmt", True))
        Me.NTotAmtTextBox.Location = New System.Drawing.Point(133, 4)
        Me.NTotAmtTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.NTotAmtTextBox.Name = "NTotAmtTextBox"
        Me.NTotAmtTextBox.Size = New System.Drawing.Size(110, 20)
        Me.NTotAmtTextBox.TabIndex = 0
        Me.NTotAmtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NLineAmtTotTextBox
        '
        Me.NLineAmtTotTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClaimHeaderBindingSource, "nLineAmtTot", True))
        Me.NLineAmtTotTextBox.Location = New System.Drawing.Point(133, 27)
        Me.NLineAmtTotTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.NLineAmtTotTextBox.Name = "NLineAmtTotTextBox"
        Me.NLineAmtTotTextBox.Size = New System.Drawing.Size(110, 20)
        Me.NLineAmtTotTextBox.TabIndex = 1
        Me.NLineAmtTotTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TInBalanceTextBox
        '
        Me.TInBalanceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClaimHeaderBindingSource, "tInBalance", True))
        Me.TInBalanceTextBox.Location = New System.Drawing.Point(134, 50)
        Me.TInBalanceTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TInBalanceTextBox.Name = "TInBalanceTextBox"
        Me.TInBalanceTextBox.Size = New System.Drawing.Size(26, 20)
        Me.TInBalanceTextBox.TabIndex = 2
        '
        'TRefNoTextBox
        '
        Me.TRefNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClaimHeaderBindingSource, "tRefNo", True))
        Me.TRefNoTextBox.Location = New System.Drawing.Point(134, 97)
        Me.TRefNoTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TRefNoTextBox.Name = "TRefNoTextBox"
        Me.TRefNoTextBox.Size = New System.Drawing.Size(93, 20)
        Me.TRefNoTextBox.TabIndex = 6
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Label19)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.tb_SchemeID)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.IDTextBox)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Label5)
        Me.Panel1.Controls.Add(Label6)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.TBatchNoTextBox)
        Me.Panel1.Controls.Add(TRefPracNoLabel)
        Me.Panel1.Controls.Add(Me.ClaimNoTextBox)
        Me.Panel1.Controls.Add(Me.cb_Scheme)
        Me.Panel1.Controls.Add(TMemberNoLabel)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.TMemberNoTextBox)
        Me.Panel1.Controls.Add(TPracticeNoLabel)
        Me.Panel1.Controls.Add(Me.TRefPracNoTextBox)
        Me.Panel1.Controls.Add(Me.TPracticeNoTextBox)
        Me.Panel1.Enabled = False
        Me.Panel1.Location = New System.Drawing.Point(6, 5)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(522, 168)
        Me.Panel1.TabIndex = 0
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClaimHeaderBindingSource, "tBatchNo", True))
        Me.TextBox2.Location = New System.Drawing.Point(126, 8)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(202, 20)
        Me.TextBox2.TabIndex = 100
        '
        'tb_SchemeID
        '
        Me.tb_SchemeID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClaimHeaderBindingSource, "FK_SchemeID", True))
        Me.tb_SchemeID.Location = New System.Drawing.Point(445, 95)
        Me.tb_SchemeID.Margin = New System.Windows.Forms.Padding(2)
        Me.tb_SchemeID.Name = "tb_SchemeID"
        Me.tb_SchemeID.Size = New System.Drawing.Size(76, 20)
        Me.tb_SchemeID.TabIndex = 99
        Me.tb_SchemeID.TabStop = False
        Me.tb_SchemeID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label8.Location = New System.Drawing.Point(276, 104)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 13)
        Me.Label8.TabIndex = 98
        Me.Label8.Text = "Label8"
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClaimHeaderBindingSource, "id", True))
        Me.IDTextBox.Location = New System.Drawing.Point(445, 116)
        Me.IDTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(76, 20)
        Me.IDTextBox.TabIndex = 97
        Me.IDTextBox.TabStop = False
        Me.IDTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label7.Location = New System.Drawing.Point(123, 54)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 13)
        Me.Label7.TabIndex = 96
        Me.Label7.Text = "Main Member ID:"
        Me.Label7.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label1.Location = New System.Drawing.Point(218, 54)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 85
        Me.Label1.Text = "Label1"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Black
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.InitialImage = CType(resources.GetObject("PictureBox3.InitialImage"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(221, 125)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(12, 15)
        Me.PictureBox3.TabIndex = 90
        Me.PictureBox3.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label3.Location = New System.Drawing.Point(276, 127)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 87
        Me.Label3.Text = "Label3"
        '
        'TBatchNoTextBox
        '
        Me.TBatchNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClaimHeaderBindingSource, "tBatchNo", True))
        Me.TBatchNoTextBox.Location = New System.Drawing.Point(445, 137)
        Me.TBatchNoTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TBatchNoTextBox.Name = "TBatchNoTextBox"
        Me.TBatchNoTextBox.Size = New System.Drawing.Size(76, 20)
        Me.TBatchNoTextBox.TabIndex = 1
        Me.TBatchNoTextBox.TabStop = False
        '
        'ClaimNoTextBox
        '
        Me.ClaimNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClaimHeaderBindingSource, "tClaimNo", True))
        Me.ClaimNoTextBox.Location = New System.Drawing.Point(333, 8)
        Me.ClaimNoTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.ClaimNoTextBox.Name = "ClaimNoTextBox"
        Me.ClaimNoTextBox.Size = New System.Drawing.Size(110, 20)
        Me.ClaimNoTextBox.TabIndex = 1
        Me.ClaimNoTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cb_Scheme
        '
        Me.cb_Scheme.FormattingEnabled = True
        Me.cb_Scheme.Location = New System.Drawing.Point(126, 74)
        Me.cb_Scheme.Margin = New System.Windows.Forms.Padding(2)
        Me.cb_Scheme.Name = "cb_Scheme"
        Me.cb_Scheme.Size = New System.Drawing.Size(202, 21)
        Me.cb_Scheme.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label4.Location = New System.Drawing.Point(237, 104)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 13)
        Me.Label4.TabIndex = 86
        Me.Label4.Text = "label4"
        '
        'TMemberNoTextBox
        '
        Me.TMemberNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClaimHeaderBindingSource, "tMemberNo", True))
        Me.TMemberNoTextBox.Location = New System.Drawing.Point(126, 34)
        Me.TMemberNoTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TMemberNoTextBox.Name = "TMemberNoTextBox"
        Me.TMemberNoTextBox.Size = New System.Drawing.Size(202, 20)
        Me.TMemberNoTextBox.TabIndex = 2
        '
        'TRefPracNoTextBox
        '
        Me.TRefPracNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClaimHeaderBindingSource, "tTreatingPracNo", True))
        Me.TRefPracNoTextBox.Location = New System.Drawing.Point(126, 117)
        Me.TRefPracNoTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TRefPracNoTextBox.Name = "TRefPracNoTextBox"
        Me.TRefPracNoTextBox.Size = New System.Drawing.Size(93, 20)
        Me.TRefPracNoTextBox.TabIndex = 5
        '
        'TPracticeNoTextBox
        '
        Me.TPracticeNoTextBox.AcceptsReturn = True
        Me.TPracticeNoTextBox.AcceptsTab = True
        Me.TPracticeNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClaimHeaderBindingSource, "tPracticeNo", True))
        Me.TPracticeNoTextBox.Location = New System.Drawing.Point(126, 97)
        Me.TPracticeNoTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TPracticeNoTextBox.Name = "TPracticeNoTextBox"
        Me.TPracticeNoTextBox.Size = New System.Drawing.Size(93, 20)
        Me.TPracticeNoTextBox.TabIndex = 4
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(522, 681)
        Me.ProgressBar1.Margin = New System.Windows.Forms.Padding(2)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(318, 18)
        Me.ProgressBar1.TabIndex = 93
        Me.ProgressBar1.Visible = False
        '
        'TblClaimDetailDataGridView
        '
        Me.TblClaimDetailDataGridView.AllowUserToAddRows = False
        Me.TblClaimDetailDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TblClaimDetailDataGridView.AutoGenerateColumns = False
        Me.TblClaimDetailDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.TblClaimDetailDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.TblClaimDetailDataGridView.BackgroundColor = System.Drawing.Color.SkyBlue
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TblClaimDetailDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.TblClaimDetailDataGridView.ColumnHeadersHeight = 46
        Me.TblClaimDetailDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.blnReverseRequestCol, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.dgvnLineNo, Me.dgvDepNo, Me.dgvDepName, Me.dgvServiceDate, Me.dgvTariffCode, Me.dgvMOD, Me.DataGridViewTextBoxColumn17, Me.dgvUnits, Me.dgvLineAmt, Me.TariffAmount, Me.TariffDiff, Me.check_Hospital, Me.dgvHospitalFlag, Me.check_Medicine, Me.dgvMedicineFlag, Me.DataGridViewTextBoxColumn13, Me.check_CPT, Me.dgv_CPTFlag, Me.check_PMB, Me.dgvPMBFlag, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn20, Me.tUser, Me.dUpdateDate, Me.dgvAddLines, Me.tFlagModifier, Me.dgvDepBirthDate, Me.dgvDepAge, Me.dgvnLineAmt_Member, Me.dgvnLineAmt_Benefit, Me.tICD, Me.dgv_tModifier, Me.dgv_ModifierID})
        Me.TblClaimDetailDataGridView.DataSource = Me.TblClaimDetailBindingSource
        Me.TblClaimDetailDataGridView.Location = New System.Drawing.Point(6, 177)
        Me.TblClaimDetailDataGridView.Margin = New System.Windows.Forms.Padding(2)
        Me.TblClaimDetailDataGridView.Name = "TblClaimDetailDataGridView"
        Me.TblClaimDetailDataGridView.ReadOnly = True
        Me.TblClaimDetailDataGridView.RowTemplate.Height = 34
        Me.TblClaimDetailDataGridView.Size = New System.Drawing.Size(1076, 221)
        Me.TblClaimDetailDataGridView.TabIndex = 300
        '
        'blnReverseRequestCol
        '
        Me.blnReverseRequestCol.DataPropertyName = "blnReverseRequest"
        Me.blnReverseRequestCol.FalseValue = "false"
        Me.blnReverseRequestCol.HeaderText = "Reverse"
        Me.blnReverseRequestCol.Name = "blnReverseRequestCol"
        Me.blnReverseRequestCol.ReadOnly = True
        Me.blnReverseRequestCol.TrueValue = "true"
        Me.blnReverseRequestCol.Visible = False
        Me.blnReverseRequestCol.Width = 53
        '
        'TariffAmount
        '
        Me.TariffAmount.DataPropertyName = "nLineAmt_Benefit"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        DataGridViewCellStyle13.NullValue = "0.00"
        Me.TariffAmount.DefaultCellStyle = DataGridViewCellStyle13
        Me.TariffAmount.HeaderText = "Tariff Amount"
        Me.TariffAmount.Name = "TariffAmount"
        Me.TariffAmount.ReadOnly = True
        Me.TariffAmount.Width = 87
        '
        'TariffDiff
        '
        Me.TariffDiff.DataPropertyName = "nLineAmt_Member"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        DataGridViewCellStyle14.NullValue = "0.00"
        Me.TariffDiff.DefaultCellStyle = DataGridViewCellStyle14
        Me.TariffDiff.HeaderText = "Difference"
        Me.TariffDiff.Name = "TariffDiff"
        Me.TariffDiff.ReadOnly = True
        Me.TariffDiff.Width = 81
        '
        'check_Hospital
        '
        Me.check_Hospital.HeaderText = "Hospital Flag"
        Me.check_Hospital.Name = "check_Hospital"
        Me.check_Hospital.ReadOnly = True
        Me.check_Hospital.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.check_Hospital.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.check_Hospital.Width = 86
        '
        'check_Medicine
        '
        Me.check_Medicine.HeaderText = "Medicine Flag"
        Me.check_Medicine.Name = "check_Medicine"
        Me.check_Medicine.ReadOnly = True
        Me.check_Medicine.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.check_Medicine.Width = 71
        '
        'dgvMedicineFlag
        '
        Me.dgvMedicineFlag.DataPropertyName = "tFlagMed"
        Me.dgvMedicineFlag.HeaderText = "Medicine Flag"
        Me.dgvMedicineFlag.Name = "dgvMedicineFlag"
        Me.dgvMedicineFlag.ReadOnly = True
        Me.dgvMedicineFlag.Visible = False
        Me.dgvMedicineFlag.Width = 90
        '
        'check_CPT
        '
        Me.check_CPT.HeaderText = "CPT Flag"
        Me.check_CPT.Name = "check_CPT"
        Me.check_CPT.ReadOnly = True
        Me.check_CPT.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.check_CPT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.check_CPT.Width = 70
        '
        'check_PMB
        '
        Me.check_PMB.HeaderText = "PMB Flag"
        Me.check_PMB.Name = "check_PMB"
        Me.check_PMB.ReadOnly = True
        Me.check_PMB.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.check_PMB.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.check_PMB.Width = 72
        '
        'tUser
        '
        Me.tUser.DataPropertyName = "tUser"
        Me.tUser.HeaderText = "tUser"
        Me.tUser.Name = "tUser"
        Me.tUser.ReadOnly = True
        Me.tUser.Visible = False
        Me.tUser.Width = 57
        '
        'dUpdateDate
        '
        Me.dUpdateDate.DataPropertyName = "dUpdateDate"
        Me.dUpdateDate.HeaderText = "dUpdateDate"
        Me.dUpdateDate.Name = "dUpdateDate"
        Me.dUpdateDate.ReadOnly = True
        Me.dUpdateDate.Visible = False
        Me.dUpdateDate.Width = 96
        '
        'dgvAddLines
        '
        Me.dgvAddLines.DataPropertyName = "tOperator"
        DataGridViewCellStyle4.NullValue = "0"
        Me.dgvAddLines.DefaultCellStyle = DataGridViewCellStyle4
        Me.dgvAddLines.HeaderText = "Add Lines"
        Me.dgvAddLines.Name = "dgvAddLines"
        Me.dgvAddLines.ReadOnly = True
        Me.dgvAddLines.Width = 73
        '
        'tFlagModifier
        '
        Me.tFlagModifier.DataPropertyName = "tFlagModifier"
        Me.tFlagModifier.HeaderText = "tFlagModifier"
        Me.tFlagModifier.Name = "tFlagModifier"
        Me.tFlagModifier.ReadOnly = True
        Me.tFlagModifier.Visible = False
        Me.tFlagModifier.Width = 92
        '
        'dgvDepBirthDate
        '
        Me.dgvDepBirthDate.DataPropertyName = "dDepBirthdate"
        Me.dgvDepBirthDate.HeaderText = "dDepBirthdate"
        Me.dgvDepBirthDate.Name = "dgvDepBirthDate"
        Me.dgvDepBirthDate.ReadOnly = True
        Me.dgvDepBirthDate.Visible = False
        '
        'dgvDepAge
        '
        Me.dgvDepAge.DataPropertyName = "nDepAge"
        Me.dgvDepAge.HeaderText = "nDepAge"
        Me.dgvDepAge.Name = "dgvDepAge"
        Me.dgvDepAge.ReadOnly = True
        Me.dgvDepAge.Visible = False
        Me.dgvDepAge.Width = 77
        '
        'dgvnLineAmt_Member
        '
        Me.dgvnLineAmt_Member.DataPropertyName = "nLineAmt_Member"
        Me.dgvnLineAmt_Member.HeaderText = "nLineAmt_Member"
        Me.dgvnLineAmt_Member.Name = "dgvnLineAmt_Member"
        Me.dgvnLineAmt_Member.ReadOnly = True
        Me.dgvnLineAmt_Member.Visible = False
        Me.dgvnLineAmt_Member.Width = 120
        '
        'dgvnLineAmt_Benefit
        '
        Me.dgvnLineAmt_Benefit.DataPropertyName = "nLineAmt_Benefit"
        Me.dgvnLineAmt_Benefit.HeaderText = "nLineAmt_Benefit"
        Me.dgvnLineAmt_Benefit.Name = "dgvnLineAmt_Benefit"
        Me.dgvnLineAmt_Benefit.ReadOnly = True
        Me.dgvnLineAmt_Benefit.Visible = False
        Me.dgvnLineAmt_Benefit.Width = 115
        '
        'tICD
        '
        Me.tICD.DataPropertyName = "tICD"
        Me.tICD.HeaderText = "ICD Codes"
        Me.tICD.Name = "tICD"
        Me.tICD.ReadOnly = True
        Me.tICD.Width = 77
        '
        'dgv_tModifier
        '
        Me.dgv_tModifier.DataPropertyName = "tModifier"
        Me.dgv_tModifier.HeaderText = "tModifier"
        Me.dgv_tModifier.Name = "dgv_tModifier"
        Me.dgv_tModifier.ReadOnly = True
        Me.dgv_tModifier.Visible = False
        Me.dgv_tModifier.Width = 72
        '
        'dgv_ModifierID
        '
        Me.dgv_ModifierID.DataPropertyName = "FK_tblModifierID"
        Me.dgv_ModifierID.HeaderText = "FK_tblModifierID"
        Me.dgv_ModifierID.Name = "dgv_ModifierID"
        Me.dgv_ModifierID.ReadOnly = True
        Me.dgv_ModifierID.Visible = False
        Me.dgv_ModifierID.Width = 110
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Azure
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage2.Size = New System.Drawing.Size(1314, 400)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Error Details"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Azure
        Me.TabPage3.Controls.Add(Me.DataGridView1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage3.Size = New System.Drawing.Size(1314, 400)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Clin Errors"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.LightSkyBlue
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.HeaderIDDataGridViewTextBoxColumn, Me.DetailsIDDataGridViewTextBoxColumn, Me.ErrIDDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn3, Me.tDepNo, Me.tDepName, Me.tTariffCode, Me.nUnits, Me.TErrCodeDataGridViewTextBoxColumn, Me.TErrReasonDataGridViewTextBoxColumn, Me.TErrMsgDataGridViewTextBoxColumn, Me.DLogDateDataGridViewTextBoxColumn, Me.TLogUserDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.LstErrorsBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(5, 46)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(2)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(1211, 393)
        Me.DataGridView1.TabIndex = 0
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "nLineNo"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Line No"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 75
        '
        'tDepNo
        '
        Me.tDepNo.DataPropertyName = "tDepNo"
        Me.tDepNo.HeaderText = "Dep No"
        Me.tDepNo.Name = "tDepNo"
        Me.tDepNo.ReadOnly = True
        Me.tDepNo.Width = 75
        '
        'tDepName
        '
        Me.tDepName.DataPropertyName = "tDepName"
        Me.tDepName.HeaderText = "Name"
        Me.tDepName.Name = "tDepName"
        Me.tDepName.ReadOnly = True
        '
        'tTariffCode
        '
        Me.tTariffCode.DataPropertyName = "tTariffCode"
        Me.tTariffCode.HeaderText = "Tariff"
        Me.tTariffCode.Name = "tTariffCode"
        Me.tTariffCode.ReadOnly = True
        '
        'nUnits
        '
        Me.nUnits.DataPropertyName = "nUnits"
        Me.nUnits.HeaderText = "Units"
        Me.nUnits.Name = "nUnits"
        Me.nUnits.ReadOnly = True
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Azure
        Me.TabPage4.Controls.Add(Me.TextBox1)
        Me.TabPage4.Controls.Add(Me.Label18)
        Me.TabPage4.Controls.Add(Me.Label17)
        Me.TabPage4.Controls.Add(Me.TextBox9)
        Me.TabPage4.Controls.Add(Me.Label2)
        Me.TabPage4.Controls.Add(Me.tbTreatingNo)
        Me.TabPage4.Controls.Add(Me.Label16)
        Me.TabPage4.Controls.Add(Me.TextBox8)
        Me.TabPage4.Controls.Add(Me.Label15)
        Me.TabPage4.Controls.Add(Me.PictureBox2)
        Me.TabPage4.Controls.Add(Me.tbPracticeNo)
        Me.TabPage4.Controls.Add(Me.Label14)
        Me.TabPage4.Controls.Add(Me.TextBox6)
        Me.TabPage4.Controls.Add(Me.Label13)
        Me.TabPage4.Controls.Add(Me.PictureBox1)
        Me.TabPage4.Controls.Add(Me.Label12)
        Me.TabPage4.Controls.Add(Me.ComboBox1)
        Me.TabPage4.Controls.Add(Me.TextBox5)
        Me.TabPage4.Controls.Add(Me.Label11)
        Me.TabPage4.Controls.Add(Me.TextBox4)
        Me.TabPage4.Controls.Add(Me.Label10)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage4.Size = New System.Drawing.Size(1314, 400)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Edit Header Info"
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClaimHeaderBindingSource, "FK_MemberID", True))
        Me.TextBox1.Location = New System.Drawing.Point(568, 216)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(96, 20)
        Me.TextBox1.TabIndex = 104
        Me.TextBox1.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(288, 135)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(45, 13)
        Me.Label18.TabIndex = 103
        Me.Label18.Text = "Label18" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label18.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(7, 223)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(84, 13)
        Me.Label17.TabIndex = 102
        Me.Label17.Text = "Pay To indicator"
        '
        'TextBox9
        '
        Me.TextBox9.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClaimHeaderBindingSource, "tPayInd", True))
        Me.TextBox9.Location = New System.Drawing.Point(142, 220)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(38, 20)
        Me.TextBox9.TabIndex = 101
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 187)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 13)
        Me.Label2.TabIndex = 100
        Me.Label2.Text = "Treating Practice"
        '
        'tbTreatingNo
        '
        Me.tbTreatingNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClaimHeaderBindingSource, "tTreatingPracNo", True))
        Me.tbTreatingNo.Location = New System.Drawing.Point(142, 184)
        Me.tbTreatingNo.Margin = New System.Windows.Forms.Padding(2)
        Me.tbTreatingNo.Name = "tbTreatingNo"
        Me.tbTreatingNo.Size = New System.Drawing.Size(96, 20)
        Me.tbTreatingNo.TabIndex = 99
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(295, 42)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(76, 13)
        Me.Label16.TabIndex = 98
        Me.Label16.Text = "Member Name"
        Me.Label16.Visible = False
        '
        'TextBox8
        '
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClaimHeaderBindingSource, "tRefPracNo", True))
        Me.TextBox8.Location = New System.Drawing.Point(568, 184)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(96, 20)
        Me.TextBox8.TabIndex = 96
        Me.TextBox8.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(460, 187)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(89, 13)
        Me.Label15.TabIndex = 95
        Me.Label15.Text = "Refering Practice"
        Me.Label15.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Black
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox2.InitialImage = Nothing
        Me.PictureBox2.Location = New System.Drawing.Point(112, 147)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox2.TabIndex = 94
        Me.PictureBox2.TabStop = False
        '
        'tbPracticeNo
        '
        Me.tbPracticeNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClaimHeaderBindingSource, "tPracticeNo", True))
        Me.tbPracticeNo.Location = New System.Drawing.Point(142, 147)
        Me.tbPracticeNo.Margin = New System.Windows.Forms.Padding(2)
        Me.tbPracticeNo.Name = "tbPracticeNo"
        Me.tbPracticeNo.Size = New System.Drawing.Size(96, 20)
        Me.tbPracticeNo.TabIndex = 93
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 150)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(86, 13)
        Me.Label14.TabIndex = 92
        Me.Label14.Text = "Practice Number"
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClaimHeaderBindingSource, "tRefNo", True))
        Me.TextBox6.Location = New System.Drawing.Point(142, 112)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(96, 20)
        Me.TextBox6.TabIndex = 91
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 114)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(99, 13)
        Me.Label13.TabIndex = 90
        Me.Label13.Text = "Provider Reference"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Black
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.InitialImage = CType(resources.GetObject("PictureBox1.InitialImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(112, 42)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox1.TabIndex = 89
        Me.PictureBox1.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(288, 80)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(161, 13)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "To change select another option"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(463, 78)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(357, 21)
        Me.ComboBox1.TabIndex = 4
        '
        'TextBox5
        '
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClaimHeaderBindingSource, "FK_SchemeID", True))
        Me.TextBox5.Enabled = False
        Me.TextBox5.Location = New System.Drawing.Point(142, 78)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(96, 20)
        Me.TextBox5.TabIndex = 3
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 80)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(60, 13)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Scheme ID"
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClaimHeaderBindingSource, "tMemberNo", True))
        Me.TextBox4.Location = New System.Drawing.Point(142, 40)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(96, 20)
        Me.TextBox4.TabIndex = 0
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 42)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Member Number"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.Azure
        Me.TabPage5.Controls.Add(Me.DataGridView2)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage5.Size = New System.Drawing.Size(1314, 400)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Edit Claim Details"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.LavenderBlush
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn1, Me.FK_MemberDetailID, Me.FKHeaderIDDataGridViewTextBoxColumn, Me.NLineNoDataGridViewTextBoxColumn, Me.dgv2Dep, Me.TDepNameDataGridViewTextBoxColumn, Me.DServInDataGridViewTextBoxColumn1, Me.dgv2Tariff, Me.dgv2MOD, Me.TToothNoDataGridViewTextBoxColumn, Me.dgv2Units, Me.dgv2Amount, Me.dgv2tFlagModifier, Me.TFlagHospDataGridViewTextBoxColumn, Me.TICDCodeDataGridViewTextBoxColumn, Me.TCPTCodeDataGridViewTextBoxColumn, Me.TAuthCodeDataGridViewTextBoxColumn, Me.TFlagPMBDataGridViewTextBoxColumn, Me.TRefNoDataGridViewTextBoxColumn1, Me.TStatusDataGridViewTextBoxColumn1, Me.TUserDataGridViewTextBoxColumn, Me.DUpdateDateDataGridViewTextBoxColumn, Me.BErrDataGridViewTextBoxColumn, Me.ImportBatchDescriptorDataGridViewTextBoxColumn1, Me.dgv2MemberAmount, Me.NDepAgeDataGridViewTextBoxColumn, Me.DDepBirthdateDataGridViewTextBoxColumn, Me.TErrorClinicalDataGridViewTextBoxColumn, Me.TICDDataGridViewTextBoxColumn, Me.blnFlagMed, Me.dgv2TariffAmount, Me.tModifier, Me.dgv2TariffDiff, Me.FK_tblModifierID})
        Me.DataGridView2.DataSource = Me.TblClaimDetailBindingSource
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.DataGridView2.GridColor = System.Drawing.Color.Black
        Me.DataGridView2.Location = New System.Drawing.Point(2, 2)
        Me.DataGridView2.Margin = New System.Windows.Forms.Padding(2)
        Me.DataGridView2.MultiSelect = False
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowTemplate.Height = 24
        Me.DataGridView2.Size = New System.Drawing.Size(1310, 396)
        Me.DataGridView2.TabIndex = 0
        '
        'FK_MemberDetailID
        '
        Me.FK_MemberDetailID.DataPropertyName = "FK_MemberDetailID"
        Me.FK_MemberDetailID.HeaderText = "FK_MemberDetailID"
        Me.FK_MemberDetailID.Name = "FK_MemberDetailID"
        Me.FK_MemberDetailID.Visible = False
        Me.FK_MemberDetailID.Width = 127
        '
        'dgv2tFlagModifier
        '
        Me.dgv2tFlagModifier.DataPropertyName = "tFlagModifier"
        Me.dgv2tFlagModifier.HeaderText = "tFlagModifier"
        Me.dgv2tFlagModifier.Name = "dgv2tFlagModifier"
        Me.dgv2tFlagModifier.Visible = False
        Me.dgv2tFlagModifier.Width = 92
        '
        'tModifier
        '
        Me.tModifier.DataPropertyName = "tModifier"
        Me.tModifier.HeaderText = "tModifier"
        Me.tModifier.Name = "tModifier"
        Me.tModifier.Visible = False
        Me.tModifier.Width = 72
        '
        'dgv2TariffDiff
        '
        Me.dgv2TariffDiff.HeaderText = "Tariff Diff"
        Me.dgv2TariffDiff.Name = "dgv2TariffDiff"
        Me.dgv2TariffDiff.ReadOnly = True
        Me.dgv2TariffDiff.Width = 69
        '
        'FK_tblModifierID
        '
        Me.FK_tblModifierID.DataPropertyName = "FK_tblModifierID"
        Me.FK_tblModifierID.HeaderText = "FK_tblModifierID"
        Me.FK_tblModifierID.Name = "FK_tblModifierID"
        Me.FK_tblModifierID.Visible = False
        Me.FK_tblModifierID.Width = 110
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.Transparent
        Me.TabPage6.Controls.Add(Me.DataGridView3)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(1314, 400)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Orthodontics"
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AllowUserToOrderColumns = True
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TAuthDataGridViewTextBoxColumn, Me.tSurname, Me.tNames, Me.dDOB, Me.TTariffCodeDataGridViewTextBoxColumn1, Me.MAmountDataGridViewTextBoxColumn, Me.MDepositDataGridViewTextBoxColumn, Me.MInstalmentDataGridViewTextBoxColumn, Me.NNoOfInstalementsDataGridViewTextBoxColumn, Me.TLogUserDataGridViewTextBoxColumn1, Me.DLogDateDataGridViewTextBoxColumn1, Me.TSourceDataGridViewTextBoxColumn})
        Me.DataGridView3.DataSource = Me.LstMemOrthoDetailsBindingSource
        Me.DataGridView3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView3.Location = New System.Drawing.Point(3, 3)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.Size = New System.Drawing.Size(1308, 394)
        Me.DataGridView3.TabIndex = 0
        '
        'tSurname
        '
        Me.tSurname.DataPropertyName = "tSurname"
        Me.tSurname.HeaderText = "Surname"
        Me.tSurname.Name = "tSurname"
        Me.tSurname.ReadOnly = True
        '
        'tNames
        '
        Me.tNames.DataPropertyName = "tNames"
        Me.tNames.HeaderText = "Names"
        Me.tNames.Name = "tNames"
        Me.tNames.ReadOnly = True
        '
        'dDOB
        '
        Me.dDOB.DataPropertyName = "dDOB"
        Me.dDOB.HeaderText = "DOB"
        Me.dDOB.Name = "dDOB"
        Me.dDOB.ReadOnly = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.DataGridView4)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(1314, 400)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Pre-Auth"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'DataGridView4
        '
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.AllowUserToDeleteRows = False
        Me.DataGridView4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DataGridView4.AutoGenerateColumns = False
        Me.DataGridView4.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.DataGridView4.BackgroundColor = System.Drawing.Color.Snow
        Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TMemberNoDataGridViewTextBoxColumn1, Me.TDepNoDataGridViewTextBoxColumn, Me.TBatchNoDataGridViewTextBoxColumn1, Me.PANumberDataGridViewTextBoxColumn, Me.TPracticeNoDataGridViewTextBoxColumn1, Me.TTariffCodeDataGridViewTextBoxColumn, Me.DServInDataGridViewTextBoxColumn2, Me.TErrReasonDataGridViewTextBoxColumn1, Me.TErrMsgDataGridViewTextBoxColumn1, Me.TErrCodeDataGridViewTextBoxColumn1, Me.TLineAmtDataGridViewTextBoxColumn, Me.NLineAmtBenefitDataGridViewTextBoxColumn, Me.NLineAmtMemberDataGridViewTextBoxColumn, Me.TSchemeNameDataGridViewTextBoxColumn, Me.TOtionNameDataGridViewTextBoxColumn, Me.IdDataGridViewTextBoxColumn2, Me.TDepNameDataGridViewTextBoxColumn1, Me.TRefNoDataGridViewTextBoxColumn2, Me.TErrTypeDataGridViewTextBoxColumn, Me.TClaimNoDataGridViewTextBoxColumn1, Me.TICDDataGridViewTextBoxColumn1, Me.TToothNoDataGridViewTextBoxColumn1, Me.BErrDataGridViewTextBoxColumn1, Me.NUnitsDataGridViewTextBoxColumn, Me.DLastUpdateDataGridViewTextBoxColumn1, Me.TErrDescDataGridViewTextBoxColumn, Me.TSchemeCodeDataGridViewTextBoxColumn, Me.InHospitalDataGridViewCheckBoxColumn})
        Me.DataGridView4.DataSource = Me.LstPADetailsBindingSource
        Me.DataGridView4.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView4.Location = New System.Drawing.Point(19, 16)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.Size = New System.Drawing.Size(1053, 378)
        Me.DataGridView4.TabIndex = 0
        '
        'ErrMain
        '
        Me.ErrMain.ContainerControl = Me
        '
        'cb_BatchSelect
        '
        Me.cb_BatchSelect.FormattingEnabled = True
        Me.cb_BatchSelect.Location = New System.Drawing.Point(153, 13)
        Me.cb_BatchSelect.Margin = New System.Windows.Forms.Padding(2)
        Me.cb_BatchSelect.Name = "cb_BatchSelect"
        Me.cb_BatchSelect.Size = New System.Drawing.Size(202, 21)
        Me.cb_BatchSelect.TabIndex = 1
        '
        'dgBatchHeader
        '
        Me.dgBatchHeader.AllowUserToAddRows = False
        Me.dgBatchHeader.AllowUserToDeleteRows = False
        Me.dgBatchHeader.AutoGenerateColumns = False
        Me.dgBatchHeader.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgBatchHeader.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.TBatchNoDataGridViewTextBoxColumn, Me.TClaimNoDataGridViewTextBoxColumn, Me.TMemberNoDataGridViewTextBoxColumn, Me.TPracticeNoDataGridViewTextBoxColumn, Me.TRefPracNoDataGridViewTextBoxColumn, Me.DServInDataGridViewTextBoxColumn, Me.DServOutDataGridViewTextBoxColumn, Me.TRefNoDataGridViewTextBoxColumn, Me.NTotAmtDataGridViewTextBoxColumn, Me.NLineAmtTotDataGridViewTextBoxColumn, Me.TInBalanceDataGridViewTextBoxColumn, Me.TLastUserDataGridViewTextBoxColumn, Me.DLastUpdateDataGridViewTextBoxColumn, Me.TPayIndDataGridViewTextBoxColumn, Me.TTariffStructureDataGridViewTextBoxColumn, Me.TPriceStructureDataGridViewTextBoxColumn, Me.TProvPlanDataGridViewTextBoxColumn, Me.TOptionDataGridViewTextBoxColumn, Me.TStatusDataGridViewTextBoxColumn, Me.TClaimRefDataGridViewTextBoxColumn, Me.ImportBatchDescriptorDataGridViewTextBoxColumn, Me.FKSchemeIDDataGridViewTextBoxColumn})
        Me.dgBatchHeader.DataSource = Me.TblClaimHeaderBindingSource
        Me.dgBatchHeader.Location = New System.Drawing.Point(3, 46)
        Me.dgBatchHeader.Margin = New System.Windows.Forms.Padding(2)
        Me.dgBatchHeader.Name = "dgBatchHeader"
        Me.dgBatchHeader.RowTemplate.Height = 24
        Me.dgBatchHeader.Size = New System.Drawing.Size(1232, 201)
        Me.dgBatchHeader.TabIndex = 93
        '
        'StatusStrip1
        '
        Me.StatusStrip1.AutoSize = False
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsl_BatchStatus})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 686)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 11, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(1088, 18)
        Me.StatusStrip1.TabIndex = 94
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tsl_BatchStatus
        '
        Me.tsl_BatchStatus.Name = "tsl_BatchStatus"
        Me.tsl_BatchStatus.Size = New System.Drawing.Size(75, 13)
        Me.tsl_BatchStatus.Text = "Batch Status:"
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn.Visible = False
        '
        'TBatchNoDataGridViewTextBoxColumn
        '
        Me.TBatchNoDataGridViewTextBoxColumn.DataPropertyName = "tBatchNo"
        Me.TBatchNoDataGridViewTextBoxColumn.HeaderText = "tBatchNo"
        Me.TBatchNoDataGridViewTextBoxColumn.Name = "TBatchNoDataGridViewTextBoxColumn"
        Me.TBatchNoDataGridViewTextBoxColumn.Visible = False
        '
        'TClaimNoDataGridViewTextBoxColumn
        '
        Me.TClaimNoDataGridViewTextBoxColumn.DataPropertyName = "tClaimNo"
        Me.TClaimNoDataGridViewTextBoxColumn.HeaderText = "Claim No"
        Me.TClaimNoDataGridViewTextBoxColumn.Name = "TClaimNoDataGridViewTextBoxColumn"
        '
        'TMemberNoDataGridViewTextBoxColumn
        '
        Me.TMemberNoDataGridViewTextBoxColumn.DataPropertyName = "tMemberNo"
        Me.TMemberNoDataGridViewTextBoxColumn.HeaderText = "Member No"
        Me.TMemberNoDataGridViewTextBoxColumn.Name = "TMemberNoDataGridViewTextBoxColumn"
        '
        'TPracticeNoDataGridViewTextBoxColumn
        '
        Me.TPracticeNoDataGridViewTextBoxColumn.DataPropertyName = "tPracticeNo"
        Me.TPracticeNoDataGridViewTextBoxColumn.HeaderText = "Practice No"
        Me.TPracticeNoDataGridViewTextBoxColumn.Name = "TPracticeNoDataGridViewTextBoxColumn"
        '
        'TRefPracNoDataGridViewTextBoxColumn
        '
        Me.TRefPracNoDataGridViewTextBoxColumn.DataPropertyName = "tRefPracNo"
        Me.TRefPracNoDataGridViewTextBoxColumn.HeaderText = "Ref Practice"
        Me.TRefPracNoDataGridViewTextBoxColumn.Name = "TRefPracNoDataGridViewTextBoxColumn"
        '
        'DServInDataGridViewTextBoxColumn
        '
        Me.DServInDataGridViewTextBoxColumn.DataPropertyName = "dServIn"
        Me.DServInDataGridViewTextBoxColumn.HeaderText = "dServIn"
        Me.DServInDataGridViewTextBoxColumn.Name = "DServInDataGridViewTextBoxColumn"
        Me.DServInDataGridViewTextBoxColumn.Visible = False
        '
        'DServOutDataGridViewTextBoxColumn
        '
        Me.DServOutDataGridViewTextBoxColumn.DataPropertyName = "dServOut"
        Me.DServOutDataGridViewTextBoxColumn.HeaderText = "dServOut"
        Me.DServOutDataGridViewTextBoxColumn.Name = "DServOutDataGridViewTextBoxColumn"
        Me.DServOutDataGridViewTextBoxColumn.Visible = False
        '
        'TRefNoDataGridViewTextBoxColumn
        '
        Me.TRefNoDataGridViewTextBoxColumn.DataPropertyName = "tRefNo"
        Me.TRefNoDataGridViewTextBoxColumn.HeaderText = "Ref No"
        Me.TRefNoDataGridViewTextBoxColumn.Name = "TRefNoDataGridViewTextBoxColumn"
        '
        'NTotAmtDataGridViewTextBoxColumn
        '
        Me.NTotAmtDataGridViewTextBoxColumn.DataPropertyName = "nTotAmt"
        Me.NTotAmtDataGridViewTextBoxColumn.HeaderText = "Claim Amount"
        Me.NTotAmtDataGridViewTextBoxColumn.Name = "NTotAmtDataGridViewTextBoxColumn"
        '
        'NLineAmtTotDataGridViewTextBoxColumn
        '
        Me.NLineAmtTotDataGridViewTextBoxColumn.DataPropertyName = "nLineAmtTot"
        Me.NLineAmtTotDataGridViewTextBoxColumn.HeaderText = "Line Amt Total"
        Me.NLineAmtTotDataGridViewTextBoxColumn.Name = "NLineAmtTotDataGridViewTextBoxColumn"
        '
        'TInBalanceDataGridViewTextBoxColumn
        '
        Me.TInBalanceDataGridViewTextBoxColumn.DataPropertyName = "tInBalance"
        Me.TInBalanceDataGridViewTextBoxColumn.HeaderText = "Balance Flag"
        Me.TInBalanceDataGridViewTextBoxColumn.Name = "TInBalanceDataGridViewTextBoxColumn"
        '
        'TLastUserDataGridViewTextBoxColumn
        '
        Me.TLastUserDataGridViewTextBoxColumn.DataPropertyName = "tLastUser"
        Me.TLastUserDataGridViewTextBoxColumn.HeaderText = "Last user"
        Me.TLastUserDataGridViewTextBoxColumn.Name = "TLastUserDataGridViewTextBoxColumn"
        '
        'DLastUpdateDataGridViewTextBoxColumn
        '
        Me.DLastUpdateDataGridViewTextBoxColumn.DataPropertyName = "dLastUpdate"
        Me.DLastUpdateDataGridViewTextBoxColumn.HeaderText = "Update Date"
        Me.DLastUpdateDataGridViewTextBoxColumn.Name = "DLastUpdateDataGridViewTextBoxColumn"
        '
        'TPayIndDataGridViewTextBoxColumn
        '
        Me.TPayIndDataGridViewTextBoxColumn.DataPropertyName = "tPayInd"
        Me.TPayIndDataGridViewTextBoxColumn.HeaderText = "tPayInd"
        Me.TPayIndDataGridViewTextBoxColumn.Name = "TPayIndDataGridViewTextBoxColumn"
        Me.TPayIndDataGridViewTextBoxColumn.Visible = False
        '
        'TTariffStructureDataGridViewTextBoxColumn
        '
        Me.TTariffStructureDataGridViewTextBoxColumn.DataPropertyName = "tTariffStructure"
        Me.TTariffStructureDataGridViewTextBoxColumn.HeaderText = "tTariffStructure"
        Me.TTariffStructureDataGridViewTextBoxColumn.Name = "TTariffStructureDataGridViewTextBoxColumn"
        Me.TTariffStructureDataGridViewTextBoxColumn.Visible = False
        '
        'TPriceStructureDataGridViewTextBoxColumn
        '
        Me.TPriceStructureDataGridViewTextBoxColumn.DataPropertyName = "tPriceStructure"
        Me.TPriceStructureDataGridViewTextBoxColumn.HeaderText = "tPriceStructure"
        Me.TPriceStructureDataGridViewTextBoxColumn.Name = "TPriceStructureDataGridViewTextBoxColumn"
        Me.TPriceStructureDataGridViewTextBoxColumn.Visible = False
        '
        'TProvPlanDataGridViewTextBoxColumn
        '
        Me.TProvPlanDataGridViewTextBoxColumn.DataPropertyName = "tProvPlan"
        Me.TProvPlanDataGridViewTextBoxColumn.HeaderText = "tProvPlan"
        Me.TProvPlanDataGridViewTextBoxColumn.Name = "TProvPlanDataGridViewTextBoxColumn"
        Me.TProvPlanDataGridViewTextBoxColumn.Visible = False
        '
        'TOptionDataGridViewTextBoxColumn
        '
        Me.TOptionDataGridViewTextBoxColumn.DataPropertyName = "tOption"
        Me.TOptionDataGridViewTextBoxColumn.HeaderText = "tOption"
        Me.TOptionDataGridViewTextBoxColumn.Name = "TOptionDataGridViewTextBoxColumn"
        Me.TOptionDataGridViewTextBoxColumn.Visible = False
        '
        'TStatusDataGridViewTextBoxColumn
        '
        Me.TStatusDataGridViewTextBoxColumn.DataPropertyName = "tStatus"
        Me.TStatusDataGridViewTextBoxColumn.HeaderText = "tStatus"
        Me.TStatusDataGridViewTextBoxColumn.Name = "TStatusDataGridViewTextBoxColumn"
        '
        'TClaimRefDataGridViewTextBoxColumn
        '
        Me.TClaimRefDataGridViewTextBoxColumn.DataPropertyName = "tClaimRef#"
        Me.TClaimRefDataGridViewTextBoxColumn.HeaderText = "tClaimRef#"
        Me.TClaimRefDataGridViewTextBoxColumn.Name = "TClaimRefDataGridViewTextBoxColumn"
        Me.TClaimRefDataGridViewTextBoxColumn.Visible = False
        '
        'ImportBatchDescriptorDataGridViewTextBoxColumn
        '
        Me.ImportBatchDescriptorDataGridViewTextBoxColumn.DataPropertyName = "ImportBatchDescriptor"
        Me.ImportBatchDescriptorDataGridViewTextBoxColumn.HeaderText = "ImportBatchDescriptor"
        Me.ImportBatchDescriptorDataGridViewTextBoxColumn.Name = "ImportBatchDescriptorDataGridViewTextBoxColumn"
        Me.ImportBatchDescriptorDataGridViewTextBoxColumn.Visible = False
        '
        'FKSchemeIDDataGridViewTextBoxColumn
        '
        Me.FKSchemeIDDataGridViewTextBoxColumn.DataPropertyName = "FK_SchemeID"
        Me.FKSchemeIDDataGridViewTextBoxColumn.HeaderText = "FK_SchemeID"
        Me.FKSchemeIDDataGridViewTextBoxColumn.Name = "FKSchemeIDDataGridViewTextBoxColumn"
        Me.FKSchemeIDDataGridViewTextBoxColumn.Visible = False
        '
        'TblClaimHeaderBindingSource
        '
        Me.TblClaimHeaderBindingSource.DataMember = "tblClaimHeader"
        Me.TblClaimHeaderBindingSource.DataSource = Me.DsClaims
        '
        'DsClaims
        '
        Me.DsClaims.DataSetName = "dsClaims"
        Me.DsClaims.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "id"
        Me.DataGridViewTextBoxColumn1.HeaderText = "id"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 40
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "FK_HeaderID"
        Me.DataGridViewTextBoxColumn2.HeaderText = "FK_HeaderID"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        Me.DataGridViewTextBoxColumn2.Width = 97
        '
        'dgvnLineNo
        '
        Me.dgvnLineNo.DataPropertyName = "nLineNo"
        DataGridViewCellStyle9.NullValue = "0"
        Me.dgvnLineNo.DefaultCellStyle = DataGridViewCellStyle9
        Me.dgvnLineNo.HeaderText = "No."
        Me.dgvnLineNo.Name = "dgvnLineNo"
        Me.dgvnLineNo.ReadOnly = True
        Me.dgvnLineNo.Visible = False
        Me.dgvnLineNo.Width = 49
        '
        'dgvDepNo
        '
        Me.dgvDepNo.DataPropertyName = "tDepNo"
        Me.dgvDepNo.HeaderText = "Dependant No"
        Me.dgvDepNo.Name = "dgvDepNo"
        Me.dgvDepNo.ReadOnly = True
        Me.dgvDepNo.Width = 94
        '
        'dgvDepName
        '
        Me.dgvDepName.DataPropertyName = "tDepName"
        Me.dgvDepName.HeaderText = "Name"
        Me.dgvDepName.Name = "dgvDepName"
        Me.dgvDepName.ReadOnly = True
        Me.dgvDepName.Width = 60
        '
        'dgvServiceDate
        '
        Me.dgvServiceDate.DataPropertyName = "dServIn"
        DataGridViewCellStyle10.Format = "D"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.dgvServiceDate.DefaultCellStyle = DataGridViewCellStyle10
        Me.dgvServiceDate.HeaderText = "Service Date"
        Me.dgvServiceDate.Name = "dgvServiceDate"
        Me.dgvServiceDate.ReadOnly = True
        Me.dgvServiceDate.Width = 87
        '
        'dgvTariffCode
        '
        Me.dgvTariffCode.DataPropertyName = "tTariffCode"
        Me.dgvTariffCode.HeaderText = "Tariff code"
        Me.dgvTariffCode.Name = "dgvTariffCode"
        Me.dgvTariffCode.ReadOnly = True
        Me.dgvTariffCode.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvTariffCode.Width = 77
        '
        'dgvMOD
        '
        Me.dgvMOD.DataPropertyName = "tFlagModifier"
        Me.dgvMOD.FalseValue = "N"
        Me.dgvMOD.HeaderText = "Modifier"
        Me.dgvMOD.Name = "dgvMOD"
        Me.dgvMOD.ReadOnly = True
        Me.dgvMOD.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvMOD.TrueValue = "Y"
        Me.dgvMOD.Width = 50
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "tToothNo"
        DataGridViewCellStyle11.NullValue = "0"
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn17.HeaderText = "Tooth"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Width = 60
        '
        'dgvUnits
        '
        Me.dgvUnits.DataPropertyName = "nUnits"
        DataGridViewCellStyle12.Format = "N2"
        DataGridViewCellStyle12.NullValue = "0"
        Me.dgvUnits.DefaultCellStyle = DataGridViewCellStyle12
        Me.dgvUnits.HeaderText = "Units"
        Me.dgvUnits.Name = "dgvUnits"
        Me.dgvUnits.ReadOnly = True
        Me.dgvUnits.Width = 56
        '
        'dgvLineAmt
        '
        Me.dgvLineAmt.DataPropertyName = "tLineAmt"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        DataGridViewCellStyle15.NullValue = "0.00"
        Me.dgvLineAmt.DefaultCellStyle = DataGridViewCellStyle15
        Me.dgvLineAmt.HeaderText = "Amount"
        Me.dgvLineAmt.Name = "dgvLineAmt"
        Me.dgvLineAmt.ReadOnly = True
        Me.dgvLineAmt.Width = 68
        '
        'dgvHospitalFlag
        '
        Me.dgvHospitalFlag.DataPropertyName = "tFlagHosp"
        Me.dgvHospitalFlag.HeaderText = "Hospital Flag"
        Me.dgvHospitalFlag.Name = "dgvHospitalFlag"
        Me.dgvHospitalFlag.ReadOnly = True
        Me.dgvHospitalFlag.Visible = False
        Me.dgvHospitalFlag.Width = 86
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "tICDCode"
        DataGridViewCellStyle16.NullValue = "N"
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn13.HeaderText = "ICD Flag"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Visible = False
        Me.DataGridViewTextBoxColumn13.Width = 68
        '
        'dgv_CPTFlag
        '
        Me.dgv_CPTFlag.DataPropertyName = "TCPTCode"
        Me.dgv_CPTFlag.HeaderText = "CPT Flag"
        Me.dgv_CPTFlag.Name = "dgv_CPTFlag"
        Me.dgv_CPTFlag.ReadOnly = True
        Me.dgv_CPTFlag.Visible = False
        Me.dgv_CPTFlag.Width = 70
        '
        'dgvPMBFlag
        '
        Me.dgvPMBFlag.DataPropertyName = "tFlagPMB"
        Me.dgvPMBFlag.HeaderText = "PMB Flag"
        Me.dgvPMBFlag.Name = "dgvPMBFlag"
        Me.dgvPMBFlag.ReadOnly = True
        Me.dgvPMBFlag.Visible = False
        Me.dgvPMBFlag.Width = 72
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "tAuthCode"
        DataGridViewCellStyle2.NullValue = "0"
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn15.HeaderText = "Authority"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 73
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "tRefNo"
        DataGridViewCellStyle3.NullValue = "0"
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn16.HeaderText = "Reference"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 82
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "tStatus"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Visible = False
        Me.DataGridViewTextBoxColumn20.Width = 62
        '
        'TblClaimDetailBindingSource
        '
        Me.TblClaimDetailBindingSource.DataMember = "tblClaimDetail"
        Me.TblClaimDetailBindingSource.DataSource = Me.DsClaims
        '
        'HeaderIDDataGridViewTextBoxColumn
        '
        Me.HeaderIDDataGridViewTextBoxColumn.DataPropertyName = "HeaderID"
        Me.HeaderIDDataGridViewTextBoxColumn.HeaderText = "HeaderID"
        Me.HeaderIDDataGridViewTextBoxColumn.Name = "HeaderIDDataGridViewTextBoxColumn"
        Me.HeaderIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.HeaderIDDataGridViewTextBoxColumn.Visible = False
        '
        'DetailsIDDataGridViewTextBoxColumn
        '
        Me.DetailsIDDataGridViewTextBoxColumn.DataPropertyName = "DetailsID"
        Me.DetailsIDDataGridViewTextBoxColumn.HeaderText = "DetailsID"
        Me.DetailsIDDataGridViewTextBoxColumn.Name = "DetailsIDDataGridViewTextBoxColumn"
        Me.DetailsIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ErrIDDataGridViewTextBoxColumn
        '
        Me.ErrIDDataGridViewTextBoxColumn.DataPropertyName = "ErrID"
        Me.ErrIDDataGridViewTextBoxColumn.HeaderText = "ErrID"
        Me.ErrIDDataGridViewTextBoxColumn.Name = "ErrIDDataGridViewTextBoxColumn"
        Me.ErrIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.ErrIDDataGridViewTextBoxColumn.Visible = False
        '
        'TErrCodeDataGridViewTextBoxColumn
        '
        Me.TErrCodeDataGridViewTextBoxColumn.DataPropertyName = "tErrCode"
        Me.TErrCodeDataGridViewTextBoxColumn.HeaderText = "Error Code"
        Me.TErrCodeDataGridViewTextBoxColumn.Name = "TErrCodeDataGridViewTextBoxColumn"
        Me.TErrCodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TErrReasonDataGridViewTextBoxColumn
        '
        Me.TErrReasonDataGridViewTextBoxColumn.DataPropertyName = "tErrReason"
        Me.TErrReasonDataGridViewTextBoxColumn.HeaderText = "Reason"
        Me.TErrReasonDataGridViewTextBoxColumn.Name = "TErrReasonDataGridViewTextBoxColumn"
        Me.TErrReasonDataGridViewTextBoxColumn.ReadOnly = True
        Me.TErrReasonDataGridViewTextBoxColumn.Width = 300
        '
        'TErrMsgDataGridViewTextBoxColumn
        '
        Me.TErrMsgDataGridViewTextBoxColumn.DataPropertyName = "tErrMsg"
        Me.TErrMsgDataGridViewTextBoxColumn.HeaderText = "Message"
        Me.TErrMsgDataGridViewTextBoxColumn.Name = "TErrMsgDataGridViewTextBoxColumn"
        Me.TErrMsgDataGridViewTextBoxColumn.ReadOnly = True
        Me.TErrMsgDataGridViewTextBoxColumn.Width = 300
        '
        'DLogDateDataGridViewTextBoxColumn
        '
        Me.DLogDateDataGridViewTextBoxColumn.DataPropertyName = "dLogDate"
        Me.DLogDateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.DLogDateDataGridViewTextBoxColumn.Name = "DLogDateDataGridViewTextBoxColumn"
        Me.DLogDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.DLogDateDataGridViewTextBoxColumn.Width = 150
        '
        'TLogUserDataGridViewTextBoxColumn
        '
        Me.TLogUserDataGridViewTextBoxColumn.DataPropertyName = "tLogUser"
        Me.TLogUserDataGridViewTextBoxColumn.HeaderText = "User"
        Me.TLogUserDataGridViewTextBoxColumn.Name = "TLogUserDataGridViewTextBoxColumn"
        Me.TLogUserDataGridViewTextBoxColumn.ReadOnly = True
        Me.TLogUserDataGridViewTextBoxColumn.Width = 150
        '
        'LstErrorsBindingSource
        '
        Me.LstErrorsBindingSource.DataMember = "lstErrors"
        Me.LstErrorsBindingSource.DataSource = Me.DsClaims
        '
        'IdDataGridViewTextBoxColumn1
        '
        Me.IdDataGridViewTextBoxColumn1.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn1.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn1.Name = "IdDataGridViewTextBoxColumn1"
        Me.IdDataGridViewTextBoxColumn1.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn1.Visible = False
        Me.IdDataGridViewTextBoxColumn1.Width = 40
        '
        'FKHeaderIDDataGridViewTextBoxColumn
        '
        Me.FKHeaderIDDataGridViewTextBoxColumn.DataPropertyName = "FK_HeaderID"
        Me.FKHeaderIDDataGridViewTextBoxColumn.HeaderText = "FK_HeaderID"
        Me.FKHeaderIDDataGridViewTextBoxColumn.Name = "FKHeaderIDDataGridViewTextBoxColumn"
        Me.FKHeaderIDDataGridViewTextBoxColumn.Visible = False
        Me.FKHeaderIDDataGridViewTextBoxColumn.Width = 97
        '
        'NLineNoDataGridViewTextBoxColumn
        '
        Me.NLineNoDataGridViewTextBoxColumn.DataPropertyName = "nLineNo"
        Me.NLineNoDataGridViewTextBoxColumn.HeaderText = "nLineNo"
        Me.NLineNoDataGridViewTextBoxColumn.Name = "NLineNoDataGridViewTextBoxColumn"
        Me.NLineNoDataGridViewTextBoxColumn.Visible = False
        Me.NLineNoDataGridViewTextBoxColumn.Width = 72
        '
        'dgv2Dep
        '
        Me.dgv2Dep.DataPropertyName = "tDepNo"
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.dgv2Dep.DefaultCellStyle = DataGridViewCellStyle20
        Me.dgv2Dep.HeaderText = "Dependant"
        Me.dgv2Dep.Name = "dgv2Dep"
        Me.dgv2Dep.Width = 85
        '
        'TDepNameDataGridViewTextBoxColumn
        '
        Me.TDepNameDataGridViewTextBoxColumn.DataPropertyName = "tDepName"
        Me.TDepNameDataGridViewTextBoxColumn.HeaderText = "Dependant Name"
        Me.TDepNameDataGridViewTextBoxColumn.Name = "TDepNameDataGridViewTextBoxColumn"
        Me.TDepNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.TDepNameDataGridViewTextBoxColumn.Width = 106
        '
        'DServInDataGridViewTextBoxColumn1
        '
        Me.DServInDataGridViewTextBoxColumn1.DataPropertyName = "dServIn"
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle21.Format = "D"
        DataGridViewCellStyle21.NullValue = Nothing
        Me.DServInDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle21
        Me.DServInDataGridViewTextBoxColumn1.HeaderText = "Date"
        Me.DServInDataGridViewTextBoxColumn1.Name = "DServInDataGridViewTextBoxColumn1"
        Me.DServInDataGridViewTextBoxColumn1.Width = 55
        '
        'dgv2Tariff
        '
        Me.dgv2Tariff.DataPropertyName = "tTariffCode"
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.dgv2Tariff.DefaultCellStyle = DataGridViewCellStyle5
        Me.dgv2Tariff.HeaderText = "Tariff"
        Me.dgv2Tariff.Name = "dgv2Tariff"
        Me.dgv2Tariff.Width = 56
        '
        'dgv2MOD
        '
        Me.dgv2MOD.DataPropertyName = "tFlagModifier"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle6.NullValue = False
        Me.dgv2MOD.DefaultCellStyle = DataGridViewCellStyle6
        Me.dgv2MOD.FalseValue = "N"
        Me.dgv2MOD.HeaderText = "Modifier (Y/N)"
        Me.dgv2MOD.Name = "dgv2MOD"
        Me.dgv2MOD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.dgv2MOD.TrueValue = "Y"
        Me.dgv2MOD.Width = 90
        '
        'TToothNoDataGridViewTextBoxColumn
        '
        Me.TToothNoDataGridViewTextBoxColumn.DataPropertyName = "tToothNo"
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TToothNoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.TToothNoDataGridViewTextBoxColumn.HeaderText = "tToothNo"
        Me.TToothNoDataGridViewTextBoxColumn.Name = "TToothNoDataGridViewTextBoxColumn"
        Me.TToothNoDataGridViewTextBoxColumn.Width = 77
        '
        'dgv2Units
        '
        Me.dgv2Units.DataPropertyName = "nUnits"
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.dgv2Units.DefaultCellStyle = DataGridViewCellStyle8
        Me.dgv2Units.HeaderText = "Units"
        Me.dgv2Units.Name = "dgv2Units"
        Me.dgv2Units.Width = 56
        '
        'dgv2Amount
        '
        Me.dgv2Amount.DataPropertyName = "tLineAmt"
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.dgv2Amount.DefaultCellStyle = DataGridViewCellStyle17
        Me.dgv2Amount.HeaderText = "Amount"
        Me.dgv2Amount.Name = "dgv2Amount"
        Me.dgv2Amount.Width = 68
        '
        'TFlagHospDataGridViewTextBoxColumn
        '
        Me.TFlagHospDataGridViewTextBoxColumn.DataPropertyName = "tFlagHosp"
        Me.TFlagHospDataGridViewTextBoxColumn.HeaderText = "tFlagHosp"
        Me.TFlagHospDataGridViewTextBoxColumn.Name = "TFlagHospDataGridViewTextBoxColumn"
        Me.TFlagHospDataGridViewTextBoxColumn.ReadOnly = True
        Me.TFlagHospDataGridViewTextBoxColumn.Visible = False
        Me.TFlagHospDataGridViewTextBoxColumn.Width = 80
        '
        'TICDCodeDataGridViewTextBoxColumn
        '
        Me.TICDCodeDataGridViewTextBoxColumn.DataPropertyName = "tICDCode"
        Me.TICDCodeDataGridViewTextBoxColumn.HeaderText = "tICDCode"
        Me.TICDCodeDataGridViewTextBoxColumn.Name = "TICDCodeDataGridViewTextBoxColumn"
        Me.TICDCodeDataGridViewTextBoxColumn.ReadOnly = True
        Me.TICDCodeDataGridViewTextBoxColumn.Visible = False
        Me.TICDCodeDataGridViewTextBoxColumn.Width = 78
        '
        'TCPTCodeDataGridViewTextBoxColumn
        '
        Me.TCPTCodeDataGridViewTextBoxColumn.DataPropertyName = "TCPTCode"
        Me.TCPTCodeDataGridViewTextBoxColumn.HeaderText = "TCPTCode"
        Me.TCPTCodeDataGridViewTextBoxColumn.Name = "TCPTCodeDataGridViewTextBoxColumn"
        Me.TCPTCodeDataGridViewTextBoxColumn.ReadOnly = True
        Me.TCPTCodeDataGridViewTextBoxColumn.Visible = False
        Me.TCPTCodeDataGridViewTextBoxColumn.Width = 85
        '
        'TAuthCodeDataGridViewTextBoxColumn
        '
        Me.TAuthCodeDataGridViewTextBoxColumn.DataPropertyName = "tAuthCode"
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TAuthCodeDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle18
        Me.TAuthCodeDataGridViewTextBoxColumn.HeaderText = "Authority No"
        Me.TAuthCodeDataGridViewTextBoxColumn.Name = "TAuthCodeDataGridViewTextBoxColumn"
        Me.TAuthCodeDataGridViewTextBoxColumn.Width = 83
        '
        'TFlagPMBDataGridViewTextBoxColumn
        '
        Me.TFlagPMBDataGridViewTextBoxColumn.DataPropertyName = "tFlagPMB"
        Me.TFlagPMBDataGridViewTextBoxColumn.HeaderText = "tFlagPMB"
        Me.TFlagPMBDataGridViewTextBoxColumn.Name = "TFlagPMBDataGridViewTextBoxColumn"
        Me.TFlagPMBDataGridViewTextBoxColumn.ReadOnly = True
        Me.TFlagPMBDataGridViewTextBoxColumn.Visible = False
        Me.TFlagPMBDataGridViewTextBoxColumn.Width = 78
        '
        'TRefNoDataGridViewTextBoxColumn1
        '
        Me.TRefNoDataGridViewTextBoxColumn1.DataPropertyName = "tRefNo"
        Me.TRefNoDataGridViewTextBoxColumn1.HeaderText = "tRefNo"
        Me.TRefNoDataGridViewTextBoxColumn1.Name = "TRefNoDataGridViewTextBoxColumn1"
        Me.TRefNoDataGridViewTextBoxColumn1.Visible = False
        Me.TRefNoDataGridViewTextBoxColumn1.Width = 66
        '
        'TStatusDataGridViewTextBoxColumn1
        '
        Me.TStatusDataGridViewTextBoxColumn1.DataPropertyName = "tStatus"
        Me.TStatusDataGridViewTextBoxColumn1.HeaderText = "tStatus"
        Me.TStatusDataGridViewTextBoxColumn1.Name = "TStatusDataGridViewTextBoxColumn1"
        Me.TStatusDataGridViewTextBoxColumn1.Visible = False
        Me.TStatusDataGridViewTextBoxColumn1.Width = 65
        '
        'TUserDataGridViewTextBoxColumn
        '
        Me.TUserDataGridViewTextBoxColumn.DataPropertyName = "tUser"
        Me.TUserDataGridViewTextBoxColumn.HeaderText = "tUser"
        Me.TUserDataGridViewTextBoxColumn.Name = "TUserDataGridViewTextBoxColumn"
        Me.TUserDataGridViewTextBoxColumn.Visible = False
        Me.TUserDataGridViewTextBoxColumn.Width = 57
        '
        'DUpdateDateDataGridViewTextBoxColumn
        '
        Me.DUpdateDateDataGridViewTextBoxColumn.DataPropertyName = "dUpdateDate"
        Me.DUpdateDateDataGridViewTextBoxColumn.HeaderText = "dUpdateDate"
        Me.DUpdateDateDataGridViewTextBoxColumn.Name = "DUpdateDateDataGridViewTextBoxColumn"
        Me.DUpdateDateDataGridViewTextBoxColumn.Visible = False
        Me.DUpdateDateDataGridViewTextBoxColumn.Width = 96
        '
        'BErrDataGridViewTextBoxColumn
        '
        Me.BErrDataGridViewTextBoxColumn.DataPropertyName = "bErr"
        Me.BErrDataGridViewTextBoxColumn.HeaderText = "bErr"
        Me.BErrDataGridViewTextBoxColumn.Name = "BErrDataGridViewTextBoxColumn"
        Me.BErrDataGridViewTextBoxColumn.Visible = False
        Me.BErrDataGridViewTextBoxColumn.Width = 51
        '
        'ImportBatchDescriptorDataGridViewTextBoxColumn1
        '
        Me.ImportBatchDescriptorDataGridViewTextBoxColumn1.DataPropertyName = "ImportBatchDescriptor"
        Me.ImportBatchDescriptorDataGridViewTextBoxColumn1.HeaderText = "ImportBatchDescriptor"
        Me.ImportBatchDescriptorDataGridViewTextBoxColumn1.Name = "ImportBatchDescriptorDataGridViewTextBoxColumn1"
        Me.ImportBatchDescriptorDataGridViewTextBoxColumn1.Visible = False
        Me.ImportBatchDescriptorDataGridViewTextBoxColumn1.Width = 137
        '
        'dgv2MemberAmount
        '
        Me.dgv2MemberAmount.DataPropertyName = "nLineAmt_Member"
        Me.dgv2MemberAmount.HeaderText = "nLineAmt_Member"
        Me.dgv2MemberAmount.Name = "dgv2MemberAmount"
        Me.dgv2MemberAmount.Visible = False
        Me.dgv2MemberAmount.Width = 120
        '
        'NDepAgeDataGridViewTextBoxColumn
        '
        Me.NDepAgeDataGridViewTextBoxColumn.DataPropertyName = "nDepAge"
        Me.NDepAgeDataGridViewTextBoxColumn.HeaderText = "nDepAge"
        Me.NDepAgeDataGridViewTextBoxColumn.Name = "NDepAgeDataGridViewTextBoxColumn"
        Me.NDepAgeDataGridViewTextBoxColumn.Visible = False
        Me.NDepAgeDataGridViewTextBoxColumn.Width = 77
        '
        'DDepBirthdateDataGridViewTextBoxColumn
        '
        Me.DDepBirthdateDataGridViewTextBoxColumn.DataPropertyName = "dDepBirthdate"
        Me.DDepBirthdateDataGridViewTextBoxColumn.HeaderText = "dDepBirthdate"
        Me.DDepBirthdateDataGridViewTextBoxColumn.Name = "DDepBirthdateDataGridViewTextBoxColumn"
        Me.DDepBirthdateDataGridViewTextBoxColumn.Visible = False
        '
        'TErrorClinicalDataGridViewTextBoxColumn
        '
        Me.TErrorClinicalDataGridViewTextBoxColumn.DataPropertyName = "tError_Clinical"
        Me.TErrorClinicalDataGridViewTextBoxColumn.HeaderText = "tError_Clinical"
        Me.TErrorClinicalDataGridViewTextBoxColumn.Name = "TErrorClinicalDataGridViewTextBoxColumn"
        Me.TErrorClinicalDataGridViewTextBoxColumn.Visible = False
        Me.TErrorClinicalDataGridViewTextBoxColumn.Width = 96
        '
        'TICDDataGridViewTextBoxColumn
        '
        Me.TICDDataGridViewTextBoxColumn.DataPropertyName = "tICD"
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TICDDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle19
        Me.TICDDataGridViewTextBoxColumn.HeaderText = "ICD 10 Code"
        Me.TICDDataGridViewTextBoxColumn.Name = "TICDDataGridViewTextBoxColumn"
        Me.TICDDataGridViewTextBoxColumn.Width = 86
        '
        'blnFlagMed
        '
        Me.blnFlagMed.DataPropertyName = "tFlagMed"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle22.NullValue = False
        Me.blnFlagMed.DefaultCellStyle = DataGridViewCellStyle22
        Me.blnFlagMed.FalseValue = "N"
        Me.blnFlagMed.HeaderText = "Override Flag"
        Me.blnFlagMed.IndeterminateValue = "N"
        Me.blnFlagMed.Name = "blnFlagMed"
        Me.blnFlagMed.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.blnFlagMed.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.blnFlagMed.TrueValue = "Y"
        Me.blnFlagMed.Width = 87
        '
        'dgv2TariffAmount
        '
        Me.dgv2TariffAmount.DataPropertyName = "nLineAmt_Benefit"
        Me.dgv2TariffAmount.HeaderText = "Tariff Amount"
        Me.dgv2TariffAmount.Name = "dgv2TariffAmount"
        Me.dgv2TariffAmount.ReadOnly = True
        Me.dgv2TariffAmount.Width = 87
        '
        'TAuthDataGridViewTextBoxColumn
        '
        Me.TAuthDataGridViewTextBoxColumn.DataPropertyName = "tAuth"
        Me.TAuthDataGridViewTextBoxColumn.HeaderText = "Auth No"
        Me.TAuthDataGridViewTextBoxColumn.Name = "TAuthDataGridViewTextBoxColumn"
        Me.TAuthDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TTariffCodeDataGridViewTextBoxColumn1
        '
        Me.TTariffCodeDataGridViewTextBoxColumn1.DataPropertyName = "tTariffCode"
        Me.TTariffCodeDataGridViewTextBoxColumn1.HeaderText = "Tariff Code"
        Me.TTariffCodeDataGridViewTextBoxColumn1.Name = "TTariffCodeDataGridViewTextBoxColumn1"
        Me.TTariffCodeDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'MAmountDataGridViewTextBoxColumn
        '
        Me.MAmountDataGridViewTextBoxColumn.DataPropertyName = "mAmount"
        Me.MAmountDataGridViewTextBoxColumn.HeaderText = "Amount"
        Me.MAmountDataGridViewTextBoxColumn.Name = "MAmountDataGridViewTextBoxColumn"
        Me.MAmountDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MDepositDataGridViewTextBoxColumn
        '
        Me.MDepositDataGridViewTextBoxColumn.DataPropertyName = "mDeposit"
        Me.MDepositDataGridViewTextBoxColumn.HeaderText = "Deposit"
        Me.MDepositDataGridViewTextBoxColumn.Name = "MDepositDataGridViewTextBoxColumn"
        Me.MDepositDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MInstalmentDataGridViewTextBoxColumn
        '
        Me.MInstalmentDataGridViewTextBoxColumn.DataPropertyName = "mInstalment"
        Me.MInstalmentDataGridViewTextBoxColumn.HeaderText = "Installment"
        Me.MInstalmentDataGridViewTextBoxColumn.Name = "MInstalmentDataGridViewTextBoxColumn"
        Me.MInstalmentDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NNoOfInstalementsDataGridViewTextBoxColumn
        '
        Me.NNoOfInstalementsDataGridViewTextBoxColumn.DataPropertyName = "nNoOfInstalements"
        Me.NNoOfInstalementsDataGridViewTextBoxColumn.HeaderText = "No Of Instalements"
        Me.NNoOfInstalementsDataGridViewTextBoxColumn.Name = "NNoOfInstalementsDataGridViewTextBoxColumn"
        Me.NNoOfInstalementsDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TLogUserDataGridViewTextBoxColumn1
        '
        Me.TLogUserDataGridViewTextBoxColumn1.DataPropertyName = "tLogUser"
        Me.TLogUserDataGridViewTextBoxColumn1.HeaderText = "tLogUser"
        Me.TLogUserDataGridViewTextBoxColumn1.Name = "TLogUserDataGridViewTextBoxColumn1"
        Me.TLogUserDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DLogDateDataGridViewTextBoxColumn1
        '
        Me.DLogDateDataGridViewTextBoxColumn1.DataPropertyName = "dLogDate"
        Me.DLogDateDataGridViewTextBoxColumn1.HeaderText = "dLogDate"
        Me.DLogDateDataGridViewTextBoxColumn1.Name = "DLogDateDataGridViewTextBoxColumn1"
        Me.DLogDateDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'TSourceDataGridViewTextBoxColumn
        '
        Me.TSourceDataGridViewTextBoxColumn.DataPropertyName = "tSource"
        Me.TSourceDataGridViewTextBoxColumn.HeaderText = "tSource"
        Me.TSourceDataGridViewTextBoxColumn.Name = "TSourceDataGridViewTextBoxColumn"
        Me.TSourceDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LstMemOrthoDetailsBindingSource
        '
        Me.LstMemOrthoDetailsBindingSource.DataMember = "lstMemOrthoDetails"
        Me.LstMemOrthoDetailsBindingSource.DataSource = Me.DsClaims
        '
        'TMemberNoDataGridViewTextBoxColumn1
        '
        Me.TMemberNoDataGridViewTextBoxColumn1.DataPropertyName = "tMemberNo"
        Me.TMemberNoDataGridViewTextBoxColumn1.HeaderText = "Member"
        Me.TMemberNoDataGridViewTextBoxColumn1.Name = "TMemberNoDataGridViewTextBoxColumn1"
        Me.TMemberNoDataGridViewTextBoxColumn1.Width = 70
        '
        'TDepNoDataGridViewTextBoxColumn
        '
        Me.TDepNoDataGridViewTextBoxColumn.DataPropertyName = "tDepNo"
        Me.TDepNoDataGridViewTextBoxColumn.HeaderText = "Dependant"
        Me.TDepNoDataGridViewTextBoxColumn.Name = "TDepNoDataGridViewTextBoxColumn"
        Me.TDepNoDataGridViewTextBoxColumn.Width = 85
        '
        'TBatchNoDataGridViewTextBoxColumn1
        '
        Me.TBatchNoDataGridViewTextBoxColumn1.DataPropertyName = "tBatchNo"
        Me.TBatchNoDataGridViewTextBoxColumn1.HeaderText = "tBatchNo"
        Me.TBatchNoDataGridViewTextBoxColumn1.Name = "TBatchNoDataGridViewTextBoxColumn1"
        Me.TBatchNoDataGridViewTextBoxColumn1.Visible = False
        Me.TBatchNoDataGridViewTextBoxColumn1.Width = 77
        '
        'PANumberDataGridViewTextBoxColumn
        '
        Me.PANumberDataGridViewTextBoxColumn.DataPropertyName = "PA_Number"
        Me.PANumberDataGridViewTextBoxColumn.HeaderText = "Pre-Auth"
        Me.PANumberDataGridViewTextBoxColumn.Name = "PANumberDataGridViewTextBoxColumn"
        Me.PANumberDataGridViewTextBoxColumn.Width = 73
        '
        'TPracticeNoDataGridViewTextBoxColumn1
        '
        Me.TPracticeNoDataGridViewTextBoxColumn1.DataPropertyName = "tPracticeNo"
        Me.TPracticeNoDataGridViewTextBoxColumn1.HeaderText = "Practice"
        Me.TPracticeNoDataGridViewTextBoxColumn1.Name = "TPracticeNoDataGridViewTextBoxColumn1"
        Me.TPracticeNoDataGridViewTextBoxColumn1.Width = 71
        '
        'TTariffCodeDataGridViewTextBoxColumn
        '
        Me.TTariffCodeDataGridViewTextBoxColumn.DataPropertyName = "tTariffCode"
        Me.TTariffCodeDataGridViewTextBoxColumn.HeaderText = "Tariff"
        Me.TTariffCodeDataGridViewTextBoxColumn.Name = "TTariffCodeDataGridViewTextBoxColumn"
        Me.TTariffCodeDataGridViewTextBoxColumn.Width = 56
        '
        'DServInDataGridViewTextBoxColumn2
        '
        Me.DServInDataGridViewTextBoxColumn2.DataPropertyName = "dServIn"
        Me.DServInDataGridViewTextBoxColumn2.HeaderText = "Date"
        Me.DServInDataGridViewTextBoxColumn2.Name = "DServInDataGridViewTextBoxColumn2"
        Me.DServInDataGridViewTextBoxColumn2.Width = 55
        '
        'TErrReasonDataGridViewTextBoxColumn1
        '
        Me.TErrReasonDataGridViewTextBoxColumn1.DataPropertyName = "tErrReason"
        Me.TErrReasonDataGridViewTextBoxColumn1.HeaderText = "tErrReason"
        Me.TErrReasonDataGridViewTextBoxColumn1.Name = "TErrReasonDataGridViewTextBoxColumn1"
        Me.TErrReasonDataGridViewTextBoxColumn1.Visible = False
        Me.TErrReasonDataGridViewTextBoxColumn1.Width = 85
        '
        'TErrMsgDataGridViewTextBoxColumn1
        '
        Me.TErrMsgDataGridViewTextBoxColumn1.DataPropertyName = "tErrMsg"
        Me.TErrMsgDataGridViewTextBoxColumn1.HeaderText = "tErrMsg"
        Me.TErrMsgDataGridViewTextBoxColumn1.Name = "TErrMsgDataGridViewTextBoxColumn1"
        Me.TErrMsgDataGridViewTextBoxColumn1.Visible = False
        Me.TErrMsgDataGridViewTextBoxColumn1.Width = 68
        '
        'TErrCodeDataGridViewTextBoxColumn1
        '
        Me.TErrCodeDataGridViewTextBoxColumn1.DataPropertyName = "tErrCode"
        Me.TErrCodeDataGridViewTextBoxColumn1.HeaderText = "Error"
        Me.TErrCodeDataGridViewTextBoxColumn1.Name = "TErrCodeDataGridViewTextBoxColumn1"
        Me.TErrCodeDataGridViewTextBoxColumn1.Width = 54
        '
        'TLineAmtDataGridViewTextBoxColumn
        '
        Me.TLineAmtDataGridViewTextBoxColumn.DataPropertyName = "tLineAmt"
        Me.TLineAmtDataGridViewTextBoxColumn.HeaderText = "Amt Req"
        Me.TLineAmtDataGridViewTextBoxColumn.Name = "TLineAmtDataGridViewTextBoxColumn"
        Me.TLineAmtDataGridViewTextBoxColumn.Width = 73
        '
        'NLineAmtBenefitDataGridViewTextBoxColumn
        '
        Me.NLineAmtBenefitDataGridViewTextBoxColumn.DataPropertyName = "nLineAmt_Benefit"
        Me.NLineAmtBenefitDataGridViewTextBoxColumn.HeaderText = "Benefit Amt"
        Me.NLineAmtBenefitDataGridViewTextBoxColumn.Name = "NLineAmtBenefitDataGridViewTextBoxColumn"
        Me.NLineAmtBenefitDataGridViewTextBoxColumn.Width = 86
        '
        'NLineAmtMemberDataGridViewTextBoxColumn
        '
        Me.NLineAmtMemberDataGridViewTextBoxColumn.DataPropertyName = "nLineAmt_Member"
        Me.NLineAmtMemberDataGridViewTextBoxColumn.HeaderText = "nLineAmt_Member"
        Me.NLineAmtMemberDataGridViewTextBoxColumn.Name = "NLineAmtMemberDataGridViewTextBoxColumn"
        Me.NLineAmtMemberDataGridViewTextBoxColumn.Visible = False
        Me.NLineAmtMemberDataGridViewTextBoxColumn.Width = 120
        '
        'TSchemeNameDataGridViewTextBoxColumn
        '
        Me.TSchemeNameDataGridViewTextBoxColumn.DataPropertyName = "tSchemeName"
        Me.TSchemeNameDataGridViewTextBoxColumn.HeaderText = "tSchemeName"
        Me.TSchemeNameDataGridViewTextBoxColumn.Name = "TSchemeNameDataGridViewTextBoxColumn"
        Me.TSchemeNameDataGridViewTextBoxColumn.Visible = False
        Me.TSchemeNameDataGridViewTextBoxColumn.Width = 102
        '
        'TOtionNameDataGridViewTextBoxColumn
        '
        Me.TOtionNameDataGridViewTextBoxColumn.DataPropertyName = "tOtionName"
        Me.TOtionNameDataGridViewTextBoxColumn.HeaderText = "tOtionName"
        Me.TOtionNameDataGridViewTextBoxColumn.Name = "TOtionNameDataGridViewTextBoxColumn"
        Me.TOtionNameDataGridViewTextBoxColumn.Visible = False
        Me.TOtionNameDataGridViewTextBoxColumn.Width = 88
        '
        'IdDataGridViewTextBoxColumn2
        '
        Me.IdDataGridViewTextBoxColumn2.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn2.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn2.Name = "IdDataGridViewTextBoxColumn2"
        Me.IdDataGridViewTextBoxColumn2.Visible = False
        Me.IdDataGridViewTextBoxColumn2.Width = 40
        '
        'TDepNameDataGridViewTextBoxColumn1
        '
        Me.TDepNameDataGridViewTextBoxColumn1.DataPropertyName = "tDepName"
        Me.TDepNameDataGridViewTextBoxColumn1.HeaderText = "tDepName"
        Me.TDepNameDataGridViewTextBoxColumn1.Name = "TDepNameDataGridViewTextBoxColumn1"
        Me.TDepNameDataGridViewTextBoxColumn1.Visible = False
        Me.TDepNameDataGridViewTextBoxColumn1.Width = 83
        '
        'TRefNoDataGridViewTextBoxColumn2
        '
        Me.TRefNoDataGridViewTextBoxColumn2.DataPropertyName = "tRefNo"
        Me.TRefNoDataGridViewTextBoxColumn2.HeaderText = "tRefNo"
        Me.TRefNoDataGridViewTextBoxColumn2.Name = "TRefNoDataGridViewTextBoxColumn2"
        Me.TRefNoDataGridViewTextBoxColumn2.Visible = False
        Me.TRefNoDataGridViewTextBoxColumn2.Width = 66
        '
        'TErrTypeDataGridViewTextBoxColumn
        '
        Me.TErrTypeDataGridViewTextBoxColumn.DataPropertyName = "tErrType"
        Me.TErrTypeDataGridViewTextBoxColumn.HeaderText = "tErrType"
        Me.TErrTypeDataGridViewTextBoxColumn.Name = "TErrTypeDataGridViewTextBoxColumn"
        Me.TErrTypeDataGridViewTextBoxColumn.Width = 72
        '
        'TClaimNoDataGridViewTextBoxColumn1
        '
        Me.TClaimNoDataGridViewTextBoxColumn1.DataPropertyName = "tClaimNo"
        Me.TClaimNoDataGridViewTextBoxColumn1.HeaderText = "tClaimNo"
        Me.TClaimNoDataGridViewTextBoxColumn1.Name = "TClaimNoDataGridViewTextBoxColumn1"
        Me.TClaimNoDataGridViewTextBoxColumn1.Visible = False
        Me.TClaimNoDataGridViewTextBoxColumn1.Width = 74
        '
        'TICDDataGridViewTextBoxColumn1
        '
        Me.TICDDataGridViewTextBoxColumn1.DataPropertyName = "tICD"
        Me.TICDDataGridViewTextBoxColumn1.HeaderText = "tICD"
        Me.TICDDataGridViewTextBoxColumn1.Name = "TICDDataGridViewTextBoxColumn1"
        Me.TICDDataGridViewTextBoxColumn1.Visible = False
        Me.TICDDataGridViewTextBoxColumn1.Width = 53
        '
        'TToothNoDataGridViewTextBoxColumn1
        '
        Me.TToothNoDataGridViewTextBoxColumn1.DataPropertyName = "tToothNo"
        Me.TToothNoDataGridViewTextBoxColumn1.HeaderText = "tToothNo"
        Me.TToothNoDataGridViewTextBoxColumn1.Name = "TToothNoDataGridViewTextBoxColumn1"
        Me.TToothNoDataGridViewTextBoxColumn1.Width = 77
        '
        'BErrDataGridViewTextBoxColumn1
        '
        Me.BErrDataGridViewTextBoxColumn1.DataPropertyName = "bErr"
        Me.BErrDataGridViewTextBoxColumn1.HeaderText = "bErr"
        Me.BErrDataGridViewTextBoxColumn1.Name = "BErrDataGridViewTextBoxColumn1"
        Me.BErrDataGridViewTextBoxColumn1.Visible = False
        Me.BErrDataGridViewTextBoxColumn1.Width = 51
        '
        'NUnitsDataGridViewTextBoxColumn
        '
        Me.NUnitsDataGridViewTextBoxColumn.DataPropertyName = "nUnits"
        Me.NUnitsDataGridViewTextBoxColumn.HeaderText = "nUnits"
        Me.NUnitsDataGridViewTextBoxColumn.Name = "NUnitsDataGridViewTextBoxColumn"
        Me.NUnitsDataGridViewTextBoxColumn.Width = 62
        '
        'DLastUpdateDataGridViewTextBoxColumn1
        '
        Me.DLastUpdateDataGridViewTextBoxColumn1.DataPropertyName = "dLastUpdate"
        Me.DLastUpdateDataGridViewTextBoxColumn1.HeaderText = "dLastUpdate"
        Me.DLastUpdateDataGridViewTextBoxColumn1.Name = "DLastUpdateDataGridViewTextBoxColumn1"
        Me.DLastUpdateDataGridViewTextBoxColumn1.Visible = False
        Me.DLastUpdateDataGridViewTextBoxColumn1.Width = 93
        '
        'TErrDescDataGridViewTextBoxColumn
        '
        Me.TErrDescDataGridViewTextBoxColumn.DataPropertyName = "tErrDesc"
        Me.TErrDescDataGridViewTextBoxColumn.HeaderText = "tErrDesc"
        Me.TErrDescDataGridViewTextBoxColumn.Name = "TErrDescDataGridViewTextBoxColumn"
        Me.TErrDescDataGridViewTextBoxColumn.Visible = False
        Me.TErrDescDataGridViewTextBoxColumn.Width = 73
        '
        'TSchemeCodeDataGridViewTextBoxColumn
        '
        Me.TSchemeCodeDataGridViewTextBoxColumn.DataPropertyName = "tSchemeCode"
        Me.TSchemeCodeDataGridViewTextBoxColumn.HeaderText = "tSchemeCode"
        Me.TSchemeCodeDataGridViewTextBoxColumn.Name = "TSchemeCodeDataGridViewTextBoxColumn"
        Me.TSchemeCodeDataGridViewTextBoxColumn.Visible = False
        Me.TSchemeCodeDataGridViewTextBoxColumn.Width = 99
        '
        'InHospitalDataGridViewCheckBoxColumn
        '
        Me.InHospitalDataGridViewCheckBoxColumn.DataPropertyName = "InHospital"
        Me.InHospitalDataGridViewCheckBoxColumn.HeaderText = "InHospital"
        Me.InHospitalDataGridViewCheckBoxColumn.Name = "InHospitalDataGridViewCheckBoxColumn"
        Me.InHospitalDataGridViewCheckBoxColumn.Width = 60
        '
        'LstPADetailsBindingSource
        '
        Me.LstPADetailsBindingSource.DataMember = "lstPADetails"
        Me.LstPADetailsBindingSource.DataSource = Me.DsClaims
        '
        'TblMemOrthodonticsBindingSource
        '
        Me.TblMemOrthodonticsBindingSource.DataMember = "tblMemOrthodontics"
        Me.TblMemOrthodonticsBindingSource.DataSource = Me.DsClaims
        '
        'LstDistinctTariffBindingSource1
        '
        Me.LstDistinctTariffBindingSource1.DataMember = "lstDistinctTariff"
        Me.LstDistinctTariffBindingSource1.DataSource = Me.DsClaims
        '
        'TblClaimHeaderTableAdapter
        '
        Me.TblClaimHeaderTableAdapter.ClearBeforeFill = True
        '
        'TblClaimDetailTableAdapter
        '
        Me.TblClaimDetailTableAdapter.ClearBeforeFill = True
        '
        'LstDistinctTariffBindingSource
        '
        Me.LstDistinctTariffBindingSource.DataMember = "lstDistinctTariff"
        Me.LstDistinctTariffBindingSource.DataSource = Me.DsClaims
        '
        'LstDistinctTariffTableAdapter
        '
        Me.LstDistinctTariffTableAdapter.ClearBeforeFill = True
        '
        'ListTariffTableAdapter1
        '
        Me.ListTariffTableAdapter1.ClearBeforeFill = True
        '
        'LstErrorsTableAdapter1
        '
        Me.LstErrorsTableAdapter1.ClearBeforeFill = True
        '
        'TblMemSchemeTableAdapter1
        '
        Me.TblMemSchemeTableAdapter1.ClearBeforeFill = True
        '
        'TblMHCPTableAdapter1
        '
        Me.TblMHCPTableAdapter1.ClearBeforeFill = True
        '
        'LstBatchNoWithLastClaimTableAdapter1
        '
        Me.LstBatchNoWithLastClaimTableAdapter1.ClearBeforeFill = True
        '
        'TblSchemeTableTableAdapter1
        '
        Me.TblSchemeTableTableAdapter1.ClearBeforeFill = True
        '
        'TblBatchDetailsTableAdapter1
        '
        Me.TblBatchDetailsTableAdapter1.ClearBeforeFill = True
        '
        'LstMemberDependantTableAdapter1
        '
        Me.LstMemberDependantTableAdapter1.ClearBeforeFill = True
        '
        'TblBatchSummaryTableAdapter1
        '
        Me.TblBatchSummaryTableAdapter1.ClearBeforeFill = True
        '
        'LstClaimHeaderperBatchTableAdapter1
        '
        Me.LstClaimHeaderperBatchTableAdapter1.ClearBeforeFill = True
        '
        'LstMemOrthoDetailsTableAdapter1
        '
        Me.LstMemOrthoDetailsTableAdapter1.ClearBeforeFill = True
        '
        'TblModifierTableAdapter1
        '
        Me.TblModifierTableAdapter1.ClearBeforeFill = True
        '
        'LstPADetailsTableAdapter1
        '
        Me.LstPADetailsTableAdapter1.ClearBeforeFill = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(7, 84)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(381, 25)
        Me.Label21.TabIndex = 95
        Me.Label21.Text = "There are no claim found for this batch"
        Me.Label21.Visible = False
        '
        'frmClaimViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(1088, 704)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.dgBatchHeader)
        Me.Controls.Add(Label9)
        Me.Controls.Add(Me.cb_BatchSelect)
        Me.Controls.Add(Me.TabControl1)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "frmClaimViewer"
        Me.Text = "Claims"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblClaimDetailDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgBatchHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.TblClaimHeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClaims, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblClaimDetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LstErrorsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LstMemOrthoDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LstPADetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblMemOrthodonticsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LstDistinctTariffBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LstDistinctTariffBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
