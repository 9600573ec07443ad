Partial Class frmPreAuth
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle
        Dim TOptionLabel As System.Windows.Forms.Label
        Dim TProvPlanLabel As System.Windows.Forms.Label
        Dim TPriceStructureLabel As System.Windows.Forms.Label
        Dim NLineAmtTotLabel As System.Windows.Forms.Label
        Dim TInBalanceLabel As System.Windows.Forms.Label
        Dim TPayIndLabel As System.Windows.Forms.Label
        Dim TRefNoLabel As System.Windows.Forms.Label
        Dim NTotAmtLabel As System.Windows.Forms.Label
        Dim TBatchNoLabel As System.Windows.Forms.Label
        Dim TMemberNoLabel As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim TPracticeNoLabel As System.Windows.Forms.Label
        Dim TRefPracNoLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPreAuth))
        DataGridViewCellStyle2 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle3 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle4 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle5 = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DsClaims = New galbeRio.dsClaims()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TblClaimDetailDataGridView = New System.Windows.Forms.DataGridView()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TProvPlanTextBox = New System.Windows.Forms.TextBox()
        Me.TOptionTextBox = New System.Windows.Forms.TextBox()
        Me.TPayIndListBox = New System.Windows.Forms.ListBox()
        Me.TInBalanceTextBox = New System.Windows.Forms.TextBox()
        Me.NLineAmtTotTextBox = New System.Windows.Forms.TextBox()
        Me.NTotAmtTextBox = New System.Windows.Forms.TextBox()
        Me.TPriceStructureTextBox = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tTreatPracNo = New System.Windows.Forms.TextBox()
        Me.TPracticeNoTextBox = New System.Windows.Forms.TextBox()
        Me.TRefPracNoTextBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TRefNoTextBox = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.tb_SchemeID = New System.Windows.Forms.TextBox()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cb_BatchNo = New System.Windows.Forms.ComboBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TBatchNoTextBox = New System.Windows.Forms.TextBox()
        Me.ClaimNoTextBox = New System.Windows.Forms.TextBox()
        Me.cb_Scheme = New System.Windows.Forms.ComboBox()
        Me.TMemberNoTextBox = New System.Windows.Forms.TextBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsl_BatchStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.button_Validate = New System.Windows.Forms.Button()
        Me.ErrMain = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.LstErrorsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblClaimHeaderTableAdapter = New galbeRio.dsClaimsTableAdapters.tblClaimHeaderTableAdapter()
        Me.TblClaimDetailTableAdapter = New galbeRio.dsClaimsTableAdapters.tblClaimDetailTableAdapter()
        Me.LstDistinctTariffBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.LstDistinctTariffTableAdapter = New galbeRio.dsClaimsTableAdapters.lstDistinctTariffTableAdapter()
        Me.ListTariffTableAdapter1 = New galbeRio.dsClaimsTableAdapters.listTariffTableAdapter()
        Me.LstErrorsTableAdapter1 = New galbeRio.dsClaimsTableAdapters.lstErrorsTableAdapter()
        Me.TblMemSchemeTableAdapter1 = New galbeRio.dsClaimsTableAdapters.tblMemSchemeTableAdapter()
        Me.TblMHCPTableAdapter1 = New galbeRio.dsClaimsTableAdapters.tblMHCPTableAdapter()
        Me.LstBatchNoWithLastClaimTableAdapter1 = New galbeRio.dsClaimsTableAdapters.lstBatchNoWithLastClaimTableAdapter()
        Me.TblSchemeTableTableAdapter1 = New galbeRio.dsClaimsTableAdapters.tblSchemeTableTableAdapter()
        Me.TblBatchDetailsTableAdapter1 = New galbeRio.dsClaimsTableAdapters.tblBatchDetailsTableAdapter()
        Me.LstMemberDependantTableAdapter1 = New galbeRio.dsClaimsTableAdapters.lstMemberDependantTableAdapter()
        Me.TblBatchSummaryTableAdapter1 = New galbeRio.dsClaimsTableAdapters.tblBatchSummaryTableAdapter()
        Me.LstClaimHeaderperBatchTableAdapter1 = New galbeRio.dsClaimsTableAdapters.lstClaimHeaderperBatchTableAdapter()
        Me.dgvmLineNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvDepNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvDepName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvServiceDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvTariffCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvMod = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.dgvToothNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvUnits = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvLineAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TariffAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TariffDiff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.check_Hospital = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.dgvHospitalFlag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.check_Medicine = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.dgvMedicineFlag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.checkICD = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.dgvICDCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.check_CPT = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.dgv_CPTFlag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.check_PMB = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.dgvPMBFlag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tUser = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dUpdateDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvAddLines = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tFlagModifier = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvDepBirthDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvDepAge = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvnLineAmt_Member = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvnLineAmt_Benefit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvICD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bErr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tModifier = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tError_Clinical = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FK_MemberDetailID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tDepName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dServIn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PANumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DServOutDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TTariffCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NUnitsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TOperatorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TFlagModifierDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TModifierDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TAuthCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TRefNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TStatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TUserDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DUpdateDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BErrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NLineAmtMemberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NLineAmtBenefitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NDepAgeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DDepBirthdateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TErrorClinicalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FKMemberDetailIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TblPADetailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsPreAuth = New galbeRio.dsPreAuth()
        Me.TblPAHeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblPAHeaderTableAdapter1 = New galbeRio.dsPreAuthTableAdapters.tblPAHeaderTableAdapter()
        Me.TblPADetailTableAdapter1 = New galbeRio.dsPreAuthTableAdapters.tblPADetailTableAdapter()
        Me.LstPAHeaderperBatchTableAdapter1 = New galbeRio.dsPreAuthTableAdapters.lstPAHeaderperBatchTableAdapter()
        TOptionLabel = New System.Windows.Forms.Label()
        TProvPlanLabel = New System.Windows.Forms.Label()
        TPriceStructureLabel = New System.Windows.Forms.Label()
        NLineAmtTotLabel = New System.Windows.Forms.Label()
        TInBalanceLabel = New System.Windows.Forms.Label()
        TPayIndLabel = New System.Windows.Forms.Label()
        TRefNoLabel = New System.Windows.Forms.Label()
        NTotAmtLabel = New System.Windows.Forms.Label()
        TBatchNoLabel = New System.Windows.Forms.Label()
        TMemberNoLabel = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        TPracticeNoLabel = New System.Windows.Forms.Label()
        TRefPracNoLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        CType(Me.DsClaims, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.TblClaimDetailDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.ErrMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LstErrorsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LstDistinctTariffBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblPADetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPreAuth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblPAHeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TOptionLabel
        '
        TOptionLabel.AutoSize = True
        TOptionLabel.Location = New System.Drawing.Point(10, 116)
        TOptionLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        TOptionLabel.Name = "TOptionLabel"
        TOptionLabel.Size = New System.Drawing.Size(104, 13)
        TOptionLabel.TabIndex = 55
        TOptionLabel.Text = "Provider Plan Option"
        TOptionLabel.Visible = False
        '
        'TProvPlanLabel
        '
        TProvPlanLabel.AutoSize = True
        TProvPlanLabel.Location = New System.Drawing.Point(10, 91)
        TProvPlanLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        TProvPlanLabel.Name = "TProvPlanLabel"
        TProvPlanLabel.Size = New System.Drawing.Size(70, 13)
        TProvPlanLabel.TabIndex = 57
        TProvPlanLabel.Text = "Provider Plan"
        TProvPlanLabel.Visible = False
        '
        'TPriceStructureLabel
        '
        TPriceStructureLabel.AutoSize = True
        TPriceStructureLabel.Location = New System.Drawing.Point(10, 139)
        TPriceStructureLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        TPriceStructureLabel.Name = "TPriceStructureLabel"
        TPriceStructureLabel.Size = New System.Drawing.Size(31, 13)
        TPriceStructureLabel.TabIndex = 66
        TPriceStructureLabel.Text = "Price"
        TPriceStructureLabel.Visible = False
        '
        'NLineAmtTotLabel
        '
        NLineAmtTotLabel.AutoSize = True
        NLineAmtTotLabel.Location = New System.Drawing.Point(2, 28)
        NLineAmtTotLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        NLineAmtTotLabel.Name = "NLineAmtTotLabel"
        NLineAmtTotLabel.Size = New System.Drawing.Size(80, 13)
        NLineAmtTotLabel.TabIndex = 67
        NLineAmtTotLabel.Text = "Lines Amt Total"
        '
        'TInBalanceLabel
        '
        TInBalanceLabel.AutoSize = True
        TInBalanceLabel.Location = New System.Drawing.Point(2, 51)
        TInBalanceLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        TInBalanceLabel.Name = "TInBalanceLabel"
        TInBalanceLabel.Size = New System.Drawing.Size(52, 13)
        TInBalanceLabel.TabIndex = 68
        TInBalanceLabel.Text = "Balanced"
        '
        'TPayIndLabel
        '
        TPayIndLabel.AutoSize = True
        TPayIndLabel.Location = New System.Drawing.Point(2, 76)
        TPayIndLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        TPayIndLabel.Name = "TPayIndLabel"
        TPayIndLabel.Size = New System.Drawing.Size(28, 13)
        TPayIndLabel.TabIndex = 69
        TPayIndLabel.Text = "Paid"
        '
        'TRefNoLabel
        '
        TRefNoLabel.AutoSize = True
        TRefNoLabel.Location = New System.Drawing.Point(40, 4)
        TRefNoLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        TRefNoLabel.Name = "TRefNoLabel"
        TRefNoLabel.Size = New System.Drawing.Size(57, 13)
        TRefNoLabel.TabIndex = 72
        TRefNoLabel.Text = "Reference"
        '
        'NTotAmtLabel
        '
        NTotAmtLabel.AutoSize = True
        NTotAmtLabel.Location = New System.Drawing.Point(2, 6)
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
        'TPracticeNoLabel
        '
        TPracticeNoLabel.AutoSize = True
        TPracticeNoLabel.Location = New System.Drawing.Point(2, 43)
        TPracticeNoLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        TPracticeNoLabel.Name = "TPracticeNoLabel"
        TPracticeNoLabel.Size = New System.Drawing.Size(66, 13)
        TPracticeNoLabel.TabIndex = 84
        TPracticeNoLabel.Text = "Practice No."
        '
        'TRefPracNoLabel
        '
        TRefPracNoLabel.AutoSize = True
        TRefPracNoLabel.Location = New System.Drawing.Point(2, 120)
        TRefPracNoLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        TRefPracNoLabel.Name = "TRefPracNoLabel"
        TRefPracNoLabel.Size = New System.Drawing.Size(92, 13)
        TRefPracNoLabel.TabIndex = 85
        TRefPracNoLabel.Text = "Referring Practice"
        TRefPracNoLabel.Visible = False
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(2, 83)
        Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(88, 13)
        Label2.TabIndex = 86
        Label2.Text = "Treating Practice"
        '
        'DsClaims
        '
        Me.DsClaims.DataSetName = "dsClaims"
        Me.DsClaims.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1066, 656)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Azure
        Me.TabPage1.Controls.Add(Me.TblClaimDetailDataGridView)
        Me.TabPage1.Controls.Add(Me.Panel3)
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Controls.Add(Me.ProgressBar1)
        Me.TabPage1.Controls.Add(Me.StatusStrip1)
        Me.TabPage1.Controls.Add(TBatchNoLabel)
        Me.TabPage1.Controls.Add(Me.button_Validate)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage1.Size = New System.Drawing.Size(1058, 630)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Claim Details"
        '
        'TblClaimDetailDataGridView
        '
        Me.TblClaimDetailDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TblClaimDetailDataGridView.AutoGenerateColumns = False
        Me.TblClaimDetailDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.TblClaimDetailDataGridView.BackgroundColor = System.Drawing.Color.LemonChiffon
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TblClaimDetailDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.TblClaimDetailDataGridView.ColumnHeadersHeight = 46
        Me.TblClaimDetailDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.PANumberDataGridViewTextBoxColumn, Me.dgvmLineNo, Me.dgvDepNo, Me.dgvDepName, Me.dgvServiceDate, Me.dgvTariffCode, Me.dgvMod, Me.dgvToothNo, Me.dgvUnits, Me.dgvLineAmt, Me.TariffAmount, Me.TariffDiff, Me.check_Hospital, Me.dgvHospitalFlag, Me.check_Medicine, Me.dgvMedicineFlag, Me.checkICD, Me.dgvICDCode, Me.check_CPT, Me.dgv_CPTFlag, Me.check_PMB, Me.dgvPMBFlag, Me.tUser, Me.dUpdateDate, Me.dgvAddLines, Me.tFlagModifier, Me.dgvDepBirthDate, Me.dgvDepAge, Me.dgvnLineAmt_Member, Me.dgvnLineAmt_Benefit, Me.dgvICD, Me.bErr, Me.tModifier, Me.tError_Clinical, Me.FK_MemberDetailID, Me.tDepName, Me.DServOutDataGridViewTextBoxColumn, Me.TTariffCodeDataGridViewTextBoxColumn, Me.NUnitsDataGridViewTextBoxColumn, Me.TOperatorDataGridViewTextBoxColumn, Me.TFlagModifierDataGridViewTextBoxColumn, Me.TModifierDataGridViewTextBoxColumn, Me.TAuthCodeDataGridViewTextBoxColumn, Me.TRefNoDataGridViewTextBoxColumn, Me.TStatusDataGridViewTextBoxColumn, Me.TUserDataGridViewTextBoxColumn, Me.DUpdateDateDataGridViewTextBoxColumn, Me.BErrDataGridViewTextBoxColumn, Me.NLineAmtMemberDataGridViewTextBoxColumn, Me.NLineAmtBenefitDataGridViewTextBoxColumn, Me.NDepAgeDataGridViewTextBoxColumn, Me.DDepBirthdateDataGridViewTextBoxColumn, Me.TErrorClinicalDataGridViewTextBoxColumn, Me.FKMemberDetailIDDataGridViewTextBoxColumn, Me.dServIn})
        Me.TblClaimDetailDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.TblClaimDetailDataGridView.DataSource = Me.TblPADetailBindingSource
        Me.TblClaimDetailDataGridView.Location = New System.Drawing.Point(5, 208)
        Me.TblClaimDetailDataGridView.Margin = New System.Windows.Forms.Padding(2)
        Me.TblClaimDetailDataGridView.Name = "TblClaimDetailDataGridView"
        Me.TblClaimDetailDataGridView.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        Me.TblClaimDetailDataGridView.RowTemplate.Height = 34
        Me.TblClaimDetailDataGridView.Size = New System.Drawing.Size(1048, 318)
        Me.TblClaimDetailDataGridView.TabIndex = 301
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Khaki
        Me.Panel3.Controls.Add(TProvPlanLabel)
        Me.Panel3.Controls.Add(Me.TProvPlanTextBox)
        Me.Panel3.Controls.Add(TOptionLabel)
        Me.Panel3.Controls.Add(Me.TOptionTextBox)
        Me.Panel3.Controls.Add(Me.TPayIndListBox)
        Me.Panel3.Controls.Add(TPayIndLabel)
        Me.Panel3.Controls.Add(TInBalanceLabel)
        Me.Panel3.Controls.Add(NLineAmtTotLabel)
        Me.Panel3.Controls.Add(Me.TInBalanceTextBox)
        Me.Panel3.Controls.Add(NTotAmtLabel)
        Me.Panel3.Controls.Add(Me.NLineAmtTotTextBox)
        Me.Panel3.Controls.Add(TPriceStructureLabel)
        Me.Panel3.Controls.Add(Me.NTotAmtTextBox)
        Me.Panel3.Controls.Add(Me.TPriceStructureTextBox)
        Me.Panel3.Location = New System.Drawing.Point(803, 29)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(280, 175)
        Me.Panel3.TabIndex = 200
        '
        'TProvPlanTextBox
        '
        Me.TProvPlanTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPAHeaderBindingSource, "tProvPlan", True))
        Me.TProvPlanTextBox.Location = New System.Drawing.Point(90, 88)
        Me.TProvPlanTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TProvPlanTextBox.Name = "TProvPlanTextBox"
        Me.TProvPlanTextBox.Size = New System.Drawing.Size(122, 20)
        Me.TProvPlanTextBox.TabIndex = 28
        Me.TProvPlanTextBox.Visible = False
        '
        'TOptionTextBox
        '
        Me.TOptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPAHeaderBindingSource, "tOption", True))
        Me.TOptionTextBox.Location = New System.Drawing.Point(90, 112)
        Me.TOptionTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TOptionTextBox.Name = "TOptionTextBox"
        Me.TOptionTextBox.Size = New System.Drawing.Size(122, 20)
        Me.TOptionTextBox.TabIndex = 30
        Me.TOptionTextBox.Visible = False
        '
        'TPayIndListBox
        '
        Me.TPayIndListBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TPayIndListBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.TblPAHeaderBindingSource, "tPayInd", True))
        Me.TPayIndListBox.Items.AddRange(New Object() {"N", "Y"})
        Me.TPayIndListBox.Location = New System.Drawing.Point(142, 72)
        Me.TPayIndListBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TPayIndListBox.Name = "TPayIndListBox"
        Me.TPayIndListBox.Size = New System.Drawing.Size(67, 21)
        Me.TPayIndListBox.TabIndex = 26
        '
        'TInBalanceTextBox
        '
        Me.TInBalanceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPAHeaderBindingSource, "tInBalance", True))
        Me.TInBalanceTextBox.Enabled = False
        Me.TInBalanceTextBox.Location = New System.Drawing.Point(186, 48)
        Me.TInBalanceTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TInBalanceTextBox.Name = "TInBalanceTextBox"
        Me.TInBalanceTextBox.Size = New System.Drawing.Size(26, 20)
        Me.TInBalanceTextBox.TabIndex = 24
        '
        'NLineAmtTotTextBox
        '
        Me.NLineAmtTotTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPAHeaderBindingSource, "nLineAmtTot", True))
        Me.NLineAmtTotTextBox.Enabled = False
        Me.NLineAmtTotTextBox.Location = New System.Drawing.Point(102, 25)
        Me.NLineAmtTotTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.NLineAmtTotTextBox.Name = "NLineAmtTotTextBox"
        Me.NLineAmtTotTextBox.Size = New System.Drawing.Size(110, 20)
        Me.NLineAmtTotTextBox.TabIndex = 22
        Me.NLineAmtTotTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NTotAmtTextBox
        '
        Me.NTotAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPAHeaderBindingSource, "nTotAmt", True))
        Me.NTotAmtTextBox.Location = New System.Drawing.Point(102, 3)
        Me.NTotAmtTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.NTotAmtTextBox.Name = "NTotAmtTextBox"
        Me.NTotAmtTextBox.Size = New System.Drawing.Size(110, 20)
        Me.NTotAmtTextBox.TabIndex = 20
        Me.NTotAmtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TPriceStructureTextBox
        '
        Me.TPriceStructureTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPAHeaderBindingSource, "tPriceStructure", True))
        Me.TPriceStructureTextBox.Location = New System.Drawing.Point(90, 136)
        Me.TPriceStructureTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TPriceStructureTextBox.Name = "TPriceStructureTextBox"
        Me.TPriceStructureTextBox.Size = New System.Drawing.Size(122, 20)
        Me.TPriceStructureTextBox.TabIndex = 34
        Me.TPriceStructureTextBox.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Khaki
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Label2)
        Me.Panel2.Controls.Add(TRefPracNoLabel)
        Me.Panel2.Controls.Add(TPracticeNoLabel)
        Me.Panel2.Controls.Add(Me.tTreatPracNo)
        Me.Panel2.Controls.Add(Me.TPracticeNoTextBox)
        Me.Panel2.Controls.Add(Me.TRefPracNoTextBox)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.TRefNoTextBox)
        Me.Panel2.Controls.Add(TRefNoLabel)
        Me.Panel2.Location = New System.Drawing.Point(558, 30)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(241, 174)
        Me.Panel2.TabIndex = 100
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Black
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.InitialImage = CType(resources.GetObject("PictureBox2.InitialImage"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(85, 44)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox2.TabIndex = 100
        Me.PictureBox2.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label9.Location = New System.Drawing.Point(2, 110)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 39)
        Me.Label9.TabIndex = 99
        Me.Label9.Text = "Label9" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label9.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label8.Location = New System.Drawing.Point(2, 63)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 13)
        Me.Label8.TabIndex = 98
        Me.Label8.Text = "Label8"
        '
        'tTreatPracNo
        '
        Me.tTreatPracNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPAHeaderBindingSource, "tTreatingPracNo", True))
        Me.tTreatPracNo.Location = New System.Drawing.Point(121, 80)
        Me.tTreatPracNo.Margin = New System.Windows.Forms.Padding(2)
        Me.tTreatPracNo.Name = "tTreatPracNo"
        Me.tTreatPracNo.Size = New System.Drawing.Size(103, 20)
        Me.tTreatPracNo.TabIndex = 19
        '
        'TPracticeNoTextBox
        '
        Me.TPracticeNoTextBox.AcceptsReturn = True
        Me.TPracticeNoTextBox.AcceptsTab = True
        Me.TPracticeNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPAHeaderBindingSource, "tPracticeNo", True))
        Me.TPracticeNoTextBox.Location = New System.Drawing.Point(121, 40)
        Me.TPracticeNoTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TPracticeNoTextBox.Name = "TPracticeNoTextBox"
        Me.TPracticeNoTextBox.Size = New System.Drawing.Size(103, 20)
        Me.TPracticeNoTextBox.TabIndex = 13
        '
        'TRefPracNoTextBox
        '
        Me.TRefPracNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPAHeaderBindingSource, "tRefPracNo", True))
        Me.TRefPracNoTextBox.Location = New System.Drawing.Point(121, 117)
        Me.TRefPracNoTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TRefPracNoTextBox.Name = "TRefPracNoTextBox"
        Me.TRefPracNoTextBox.Size = New System.Drawing.Size(103, 20)
        Me.TRefPracNoTextBox.TabIndex = 16
        Me.TRefPracNoTextBox.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label4.Location = New System.Drawing.Point(204, 64)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 13)
        Me.Label4.TabIndex = 86
        Me.Label4.Text = "label4"
        Me.Label4.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label3.Location = New System.Drawing.Point(200, 102)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 87
        Me.Label3.Text = "Label3"
        Me.Label3.Visible = False
        '
        'TRefNoTextBox
        '
        Me.TRefNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPAHeaderBindingSource, "tRefNo", True))
        Me.TRefNoTextBox.Location = New System.Drawing.Point(106, 2)
        Me.TRefNoTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TRefNoTextBox.Name = "TRefNoTextBox"
        Me.TRefNoTextBox.Size = New System.Drawing.Size(93, 20)
        Me.TRefNoTextBox.TabIndex = 10
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Khaki
        Me.Panel1.Controls.Add(Me.tb_SchemeID)
        Me.Panel1.Controls.Add(Me.IDTextBox)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Label5)
        Me.Panel1.Controls.Add(Label6)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.cb_BatchNo)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.TBatchNoTextBox)
        Me.Panel1.Controls.Add(Me.ClaimNoTextBox)
        Me.Panel1.Controls.Add(Me.cb_Scheme)
        Me.Panel1.Controls.Add(TMemberNoLabel)
        Me.Panel1.Controls.Add(Me.TMemberNoTextBox)
        Me.Panel1.Location = New System.Drawing.Point(6, 30)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(548, 174)
        Me.Panel1.TabIndex = 0
        '
        'tb_SchemeID
        '
        Me.tb_SchemeID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPAHeaderBindingSource, "FK_SchemeID", True))
        Me.tb_SchemeID.Location = New System.Drawing.Point(9, 134)
        Me.tb_SchemeID.Margin = New System.Windows.Forms.Padding(2)
        Me.tb_SchemeID.Name = "tb_SchemeID"
        Me.tb_SchemeID.Size = New System.Drawing.Size(23, 20)
        Me.tb_SchemeID.TabIndex = 99
        Me.tb_SchemeID.TabStop = False
        Me.tb_SchemeID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPAHeaderBindingSource, "PA_Number", True))
        Me.IDTextBox.Location = New System.Drawing.Point(36, 134)
        Me.IDTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(27, 20)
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
        'cb_BatchNo
        '
        Me.cb_BatchNo.FormattingEnabled = True
        Me.cb_BatchNo.Location = New System.Drawing.Point(126, 8)
        Me.cb_BatchNo.Margin = New System.Windows.Forms.Padding(2)
        Me.cb_BatchNo.Name = "cb_BatchNo"
        Me.cb_BatchNo.Size = New System.Drawing.Size(202, 21)
        Me.cb_BatchNo.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Black
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.InitialImage = CType(resources.GetObject("PictureBox1.InitialImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(95, 37)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox1.TabIndex = 88
        Me.PictureBox1.TabStop = False
        '
        'TBatchNoTextBox
        '
        Me.TBatchNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPAHeaderBindingSource, "tBatchNo", True))
        Me.TBatchNoTextBox.Location = New System.Drawing.Point(67, 134)
        Me.TBatchNoTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TBatchNoTextBox.Name = "TBatchNoTextBox"
        Me.TBatchNoTextBox.Size = New System.Drawing.Size(27, 20)
        Me.TBatchNoTextBox.TabIndex = 99
        Me.TBatchNoTextBox.TabStop = False
        '
        'ClaimNoTextBox
        '
        Me.ClaimNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPAHeaderBindingSource, "tClaimNo", True))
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
        Me.cb_Scheme.Size = New System.Drawing.Size(394, 21)
        Me.cb_Scheme.TabIndex = 3
        '
        'TMemberNoTextBox
        '
        Me.TMemberNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPAHeaderBindingSource, "tMemberNo", True))
        Me.TMemberNoTextBox.Location = New System.Drawing.Point(126, 34)
        Me.TMemberNoTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TMemberNoTextBox.Name = "TMemberNoTextBox"
        Me.TMemberNoTextBox.Size = New System.Drawing.Size(202, 20)
        Me.TMemberNoTextBox.TabIndex = 2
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
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.tsl_BatchStatus, Me.tStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(2, 606)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 11, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(1054, 22)
        Me.StatusStrip1.TabIndex = 92
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(121, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Visible = False
        '
        'tsl_BatchStatus
        '
        Me.tsl_BatchStatus.Name = "tsl_BatchStatus"
        Me.tsl_BatchStatus.Size = New System.Drawing.Size(78, 17)
        Me.tsl_BatchStatus.Text = "Batch Status: "
        '
        'tStatusLabel1
        '
        Me.tStatusLabel1.Name = "tStatusLabel1"
        Me.tStatusLabel1.Size = New System.Drawing.Size(121, 17)
        Me.tStatusLabel1.Text = "ToolStripStatusLabel3"
        '
        'button_Validate
        '
        Me.button_Validate.Location = New System.Drawing.Point(1106, 10)
        Me.button_Validate.Margin = New System.Windows.Forms.Padding(2)
        Me.button_Validate.Name = "button_Validate"
        Me.button_Validate.Size = New System.Drawing.Size(60, 18)
        Me.button_Validate.TabIndex = 46
        Me.button_Validate.TabStop = False
        Me.button_Validate.Text = "Validate"
        Me.button_Validate.UseVisualStyleBackColor = True
        Me.button_Validate.Visible = False
        '
        'ErrMain
        '
        Me.ErrMain.ContainerControl = Me
        '
        'LstErrorsBindingSource
        '
        Me.LstErrorsBindingSource.DataMember = "lstErrors"
        Me.LstErrorsBindingSource.DataSource = Me.DsClaims
        '
        'TblClaimHeaderTableAdapter
        '
        Me.TblClaimHeaderTableAdapter.ClearBeforeFill = True
        '
        'TblClaimDetailTableAdapter
        '
        Me.TblClaimDetailTableAdapter.ClearBeforeFill = True
        '
        'LstDistinctTariffBindingSource1
        '
        Me.LstDistinctTariffBindingSource1.DataMember = "lstDistinctTariff"
        Me.LstDistinctTariffBindingSource1.DataSource = Me.DsClaims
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
        'dgvmLineNo
        '
        Me.dgvmLineNo.DataPropertyName = "nLineNo"
        Me.dgvmLineNo.HeaderText = "No."
        Me.dgvmLineNo.Name = "dgvmLineNo"
        Me.dgvmLineNo.Visible = False
        Me.dgvmLineNo.Width = 49
        '
        'dgvDepNo
        '
        Me.dgvDepNo.DataPropertyName = "tDepNo"
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Yellow
        Me.dgvDepNo.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvDepNo.HeaderText = "Dependant No"
        Me.dgvDepNo.Name = "dgvDepNo"
        Me.dgvDepNo.Width = 94
        '
        'dgvDepName
        '
        Me.dgvDepName.DataPropertyName = "tDepName"
        Me.dgvDepName.HeaderText = "Name"
        Me.dgvDepName.Name = "dgvDepName"
        Me.dgvDepName.Width = 60
        '
        'dgvServiceDate
        '
        Me.dgvServiceDate.DataPropertyName = "dServIn"
        Me.dgvServiceDate.HeaderText = "Service Date"
        Me.dgvServiceDate.Name = "dgvServiceDate"
        Me.dgvServiceDate.Width = 87
        '
        'dgvTariffCode
        '
        Me.dgvTariffCode.DataPropertyName = "tTariffCode"
        Me.dgvTariffCode.HeaderText = "Tariff code"
        Me.dgvTariffCode.Name = "dgvTariffCode"
        Me.dgvTariffCode.Width = 77
        '
        'dgvMod
        '
        Me.dgvMod.HeaderText = "Modifier"
        Me.dgvMod.Name = "dgvMod"
        Me.dgvMod.Width = 50
        '
        'dgvToothNo
        '
        Me.dgvToothNo.DataPropertyName = "tToothNo"
        Me.dgvToothNo.HeaderText = "Tooth No"
        Me.dgvToothNo.Name = "dgvToothNo"
        Me.dgvToothNo.Width = 71
        '
        'dgvUnits
        '
        Me.dgvUnits.DataPropertyName = "nUnits"
        Me.dgvUnits.HeaderText = "Units"
        Me.dgvUnits.Name = "dgvUnits"
        Me.dgvUnits.Width = 56
        '
        'dgvLineAmt
        '
        Me.dgvLineAmt.DataPropertyName = "tLineAmt"
        Me.dgvLineAmt.HeaderText = "Req Amount"
        Me.dgvLineAmt.Name = "dgvLineAmt"
        Me.dgvLineAmt.Width = 84
        '
        'TariffAmount
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = "0.00"
        Me.TariffAmount.DefaultCellStyle = DataGridViewCellStyle3
        Me.TariffAmount.HeaderText = "Tariff Amount"
        Me.TariffAmount.Name = "TariffAmount"
        Me.TariffAmount.ReadOnly = True
        Me.TariffAmount.Width = 88
        '
        'TariffDiff
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = "0.00"
        Me.TariffDiff.DefaultCellStyle = DataGridViewCellStyle4
        Me.TariffDiff.HeaderText = "Difference"
        Me.TariffDiff.Name = "TariffDiff"
        Me.TariffDiff.ReadOnly = True
        Me.TariffDiff.Width = 81
        '
        'check_Hospital
        '
        Me.check_Hospital.HeaderText = "Hospital Flag"
        Me.check_Hospital.Name = "check_Hospital"
        Me.check_Hospital.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.check_Hospital.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.check_Hospital.Width = 86
        '
        'dgvHospitalFlag
        '
        Me.dgvHospitalFlag.DataPropertyName = "tFlagHosp"
        Me.dgvHospitalFlag.HeaderText = "tFlagHosp"
        Me.dgvHospitalFlag.Name = "dgvHospitalFlag"
        Me.dgvHospitalFlag.Visible = False
        Me.dgvHospitalFlag.Width = 80
        '
        'check_Medicine
        '
        Me.check_Medicine.HeaderText = "Medicine Flag"
        Me.check_Medicine.Name = "check_Medicine"
        Me.check_Medicine.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.check_Medicine.Width = 71
        '
        'dgvMedicineFlag
        '
        Me.dgvMedicineFlag.DataPropertyName = "tFlagMed"
        Me.dgvMedicineFlag.HeaderText = "Medicine Flag"
        Me.dgvMedicineFlag.Name = "dgvMedicineFlag"
        Me.dgvMedicineFlag.Visible = False
        Me.dgvMedicineFlag.Width = 90
        '
        'checkICD
        '
        Me.checkICD.HeaderText = "ICD Flag"
        Me.checkICD.Name = "checkICD"
        Me.checkICD.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.checkICD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.checkICD.Width = 68
        '
        'dgvICDCode
        '
        Me.dgvICDCode.DataPropertyName = "tICDCode"
        Me.dgvICDCode.HeaderText = "tICDCode"
        Me.dgvICDCode.Name = "dgvICDCode"
        Me.dgvICDCode.Visible = False
        Me.dgvICDCode.Width = 78
        '
        'check_CPT
        '
        Me.check_CPT.HeaderText = "CPT Flag"
        Me.check_CPT.Name = "check_CPT"
        Me.check_CPT.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.check_CPT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.check_CPT.Width = 70
        '
        'dgv_CPTFlag
        '
        Me.dgv_CPTFlag.DataPropertyName = "TCPTCode"
        Me.dgv_CPTFlag.HeaderText = "TCPTCode"
        Me.dgv_CPTFlag.Name = "dgv_CPTFlag"
        Me.dgv_CPTFlag.Width = 85
        '
        'check_PMB
        '
        Me.check_PMB.HeaderText = "PMB Flag"
        Me.check_PMB.Name = "check_PMB"
        Me.check_PMB.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.check_PMB.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.check_PMB.Width = 72
        '
        'dgvPMBFlag
        '
        Me.dgvPMBFlag.DataPropertyName = "tFlagPMB"
        Me.dgvPMBFlag.HeaderText = "tFlagPMB"
        Me.dgvPMBFlag.Name = "dgvPMBFlag"
        Me.dgvPMBFlag.Width = 78
        '
        'tUser
        '
        Me.tUser.DataPropertyName = "tUser"
        Me.tUser.HeaderText = "tUser"
        Me.tUser.Name = "tUser"
        Me.tUser.Visible = False
        Me.tUser.Width = 57
        '
        'dUpdateDate
        '
        Me.dUpdateDate.DataPropertyName = "dUpdateDate"
        Me.dUpdateDate.HeaderText = "dUpdateDate"
        Me.dUpdateDate.Name = "dUpdateDate"
        Me.dUpdateDate.Visible = False
        Me.dUpdateDate.Width = 96
        '
        'dgvAddLines
        '
        Me.dgvAddLines.DataPropertyName = "tOperator"
        DataGridViewCellStyle5.NullValue = "0"
        Me.dgvAddLines.DefaultCellStyle = DataGridViewCellStyle5
        Me.dgvAddLines.HeaderText = "Add Lines"
        Me.dgvAddLines.Name = "dgvAddLines"
        Me.dgvAddLines.Width = 73
        '
        'tFlagModifier
        '
        Me.tFlagModifier.DataPropertyName = "tFlagModifier"
        Me.tFlagModifier.HeaderText = "tFlagModifier"
        Me.tFlagModifier.Name = "tFlagModifier"
        Me.tFlagModifier.Visible = False
        Me.tFlagModifier.Width = 92
        '
        'dgvDepBirthDate
        '
        Me.dgvDepBirthDate.DataPropertyName = "dDepBirthdate"
        Me.dgvDepBirthDate.HeaderText = "dDepBirthdate"
        Me.dgvDepBirthDate.Name = "dgvDepBirthDate"
        Me.dgvDepBirthDate.Visible = False
        '
        'dgvDepAge
        '
        Me.dgvDepAge.DataPropertyName = "nDepAge"
        Me.dgvDepAge.HeaderText = "nDepAge"
        Me.dgvDepAge.Name = "dgvDepAge"
        Me.dgvDepAge.Visible = False
        Me.dgvDepAge.Width = 77
        '
        'dgvnLineAmt_Member
        '
        Me.dgvnLineAmt_Member.DataPropertyName = "nLineAmt_Member"
        Me.dgvnLineAmt_Member.HeaderText = "nLineAmt_Member"
        Me.dgvnLineAmt_Member.Name = "dgvnLineAmt_Member"
        Me.dgvnLineAmt_Member.Visible = False
        Me.dgvnLineAmt_Member.Width = 120
        '
        'dgvnLineAmt_Benefit
        '
        Me.dgvnLineAmt_Benefit.DataPropertyName = "nLineAmt_Benefit"
        Me.dgvnLineAmt_Benefit.HeaderText = "nLineAmt_Benefit"
        Me.dgvnLineAmt_Benefit.Name = "dgvnLineAmt_Benefit"
        Me.dgvnLineAmt_Benefit.Visible = False
        Me.dgvnLineAmt_Benefit.Width = 115
        '
        'dgvICD
        '
        Me.dgvICD.DataPropertyName = "tICD"
        Me.dgvICD.HeaderText = "ICD Code"
        Me.dgvICD.Name = "dgvICD"
        Me.dgvICD.Visible = False
        Me.dgvICD.Width = 72
        '
        'bErr
        '
        Me.bErr.DataPropertyName = "bErr"
        Me.bErr.HeaderText = "bErr"
        Me.bErr.Name = "bErr"
        Me.bErr.Visible = False
        Me.bErr.Width = 51
        '
        'tModifier
        '
        Me.tModifier.DataPropertyName = "tModifier"
        Me.tModifier.HeaderText = "Modifier"
        Me.tModifier.Name = "tModifier"
        Me.tModifier.Visible = False
        Me.tModifier.Width = 69
        '
        'tError_Clinical
        '
        Me.tError_Clinical.DataPropertyName = "tError_Clinical"
        Me.tError_Clinical.HeaderText = "tError_Clinical"
        Me.tError_Clinical.Name = "tError_Clinical"
        Me.tError_Clinical.Visible = False
        Me.tError_Clinical.Width = 96
        '
        'FK_MemberDetailID
        '
        Me.FK_MemberDetailID.DataPropertyName = "FK_MemberDetailID"
        Me.FK_MemberDetailID.HeaderText = "FK_MemberDetailID"
        Me.FK_MemberDetailID.Name = "FK_MemberDetailID"
        Me.FK_MemberDetailID.Visible = False
        Me.FK_MemberDetailID.Width = 127
        '
        'tDepName
        '
        Me.tDepName.DataPropertyName = "tDepName"
        Me.tDepName.HeaderText = "tDepName"
        Me.tDepName.Name = "tDepName"
        Me.tDepName.Visible = False
        Me.tDepName.Width = 83
        '
        'dServIn
        '
        Me.dServIn.DataPropertyName = "dServIn"
        Me.dServIn.HeaderText = "dServIn"
        Me.dServIn.Name = "dServIn"
        Me.dServIn.Visible = False
        Me.dServIn.Width = 69
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn.Visible = False
        Me.IdDataGridViewTextBoxColumn.Width = 40
        '
        'PANumberDataGridViewTextBoxColumn
        '
        Me.PANumberDataGridViewTextBoxColumn.DataPropertyName = "PA_Number"
        Me.PANumberDataGridViewTextBoxColumn.HeaderText = "PA_Number"
        Me.PANumberDataGridViewTextBoxColumn.Name = "PANumberDataGridViewTextBoxColumn"
        Me.PANumberDataGridViewTextBoxColumn.Visible = False
        Me.PANumberDataGridViewTextBoxColumn.Width = 89
        '
        'DServOutDataGridViewTextBoxColumn
        '
        Me.DServOutDataGridViewTextBoxColumn.DataPropertyName = "dServOut"
        Me.DServOutDataGridViewTextBoxColumn.HeaderText = "dServOut"
        Me.DServOutDataGridViewTextBoxColumn.Name = "DServOutDataGridViewTextBoxColumn"
        Me.DServOutDataGridViewTextBoxColumn.Visible = False
        Me.DServOutDataGridViewTextBoxColumn.Width = 77
        '
        'TTariffCodeDataGridViewTextBoxColumn
        '
        Me.TTariffCodeDataGridViewTextBoxColumn.DataPropertyName = "tTariffCode"
        Me.TTariffCodeDataGridViewTextBoxColumn.HeaderText = "tTariffCode"
        Me.TTariffCodeDataGridViewTextBoxColumn.Name = "TTariffCodeDataGridViewTextBoxColumn"
        Me.TTariffCodeDataGridViewTextBoxColumn.Visible = False
        Me.TTariffCodeDataGridViewTextBoxColumn.Width = 84
        '
        'NUnitsDataGridViewTextBoxColumn
        '
        Me.NUnitsDataGridViewTextBoxColumn.DataPropertyName = "nUnits"
        Me.NUnitsDataGridViewTextBoxColumn.HeaderText = "nUnits"
        Me.NUnitsDataGridViewTextBoxColumn.Name = "NUnitsDataGridViewTextBoxColumn"
        Me.NUnitsDataGridViewTextBoxColumn.Visible = False
        Me.NUnitsDataGridViewTextBoxColumn.Width = 62
        '
        'TOperatorDataGridViewTextBoxColumn
        '
        Me.TOperatorDataGridViewTextBoxColumn.DataPropertyName = "tOperator"
        Me.TOperatorDataGridViewTextBoxColumn.HeaderText = "tOperator"
        Me.TOperatorDataGridViewTextBoxColumn.Name = "TOperatorDataGridViewTextBoxColumn"
        Me.TOperatorDataGridViewTextBoxColumn.Visible = False
        Me.TOperatorDataGridViewTextBoxColumn.Width = 76
        '
        'TFlagModifierDataGridViewTextBoxColumn
        '
        Me.TFlagModifierDataGridViewTextBoxColumn.DataPropertyName = "tFlagModifier"
        Me.TFlagModifierDataGridViewTextBoxColumn.HeaderText = "tFlagModifier"
        Me.TFlagModifierDataGridViewTextBoxColumn.Name = "TFlagModifierDataGridViewTextBoxColumn"
        Me.TFlagModifierDataGridViewTextBoxColumn.Visible = False
        Me.TFlagModifierDataGridViewTextBoxColumn.Width = 92
        '
        'TModifierDataGridViewTextBoxColumn
        '
        Me.TModifierDataGridViewTextBoxColumn.DataPropertyName = "tModifier"
        Me.TModifierDataGridViewTextBoxColumn.HeaderText = "tModifier"
        Me.TModifierDataGridViewTextBoxColumn.Name = "TModifierDataGridViewTextBoxColumn"
        Me.TModifierDataGridViewTextBoxColumn.Visible = False
        Me.TModifierDataGridViewTextBoxColumn.Width = 72
        '
        'TAuthCodeDataGridViewTextBoxColumn
        '
        Me.TAuthCodeDataGridViewTextBoxColumn.DataPropertyName = "tAuthCode"
        Me.TAuthCodeDataGridViewTextBoxColumn.HeaderText = "tAuthCode"
        Me.TAuthCodeDataGridViewTextBoxColumn.Name = "TAuthCodeDataGridViewTextBoxColumn"
        Me.TAuthCodeDataGridViewTextBoxColumn.Visible = False
        Me.TAuthCodeDataGridViewTextBoxColumn.Width = 82
        '
        'TRefNoDataGridViewTextBoxColumn
        '
        Me.TRefNoDataGridViewTextBoxColumn.DataPropertyName = "tRefNo"
        Me.TRefNoDataGridViewTextBoxColumn.HeaderText = "tRefNo"
        Me.TRefNoDataGridViewTextBoxColumn.Name = "TRefNoDataGridViewTextBoxColumn"
        Me.TRefNoDataGridViewTextBoxColumn.Visible = False
        Me.TRefNoDataGridViewTextBoxColumn.Width = 66
        '
        'TStatusDataGridViewTextBoxColumn
        '
        Me.TStatusDataGridViewTextBoxColumn.DataPropertyName = "tStatus"
        Me.TStatusDataGridViewTextBoxColumn.HeaderText = "tStatus"
        Me.TStatusDataGridViewTextBoxColumn.Name = "TStatusDataGridViewTextBoxColumn"
        Me.TStatusDataGridViewTextBoxColumn.Visible = False
        Me.TStatusDataGridViewTextBoxColumn.Width = 65
        '
        'TUserDataGridViewTextBoxColumn
        '
        Me.TUserDataGridViewTextBoxColumn.DataPropertyName = "tUser"
        Me.TUserDataGridViewTextBoxColumn.HeaderText = "tUser"
        Me.TUserDataGridViewTextBoxColumn.Name = "TUserDataGridViewTextBoxColumn"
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
        'NLineAmtMemberDataGridViewTextBoxColumn
        '
        Me.NLineAmtMemberDataGridViewTextBoxColumn.DataPropertyName = "nLineAmt_Member"
        Me.NLineAmtMemberDataGridViewTextBoxColumn.HeaderText = "nLineAmt_Member"
        Me.NLineAmtMemberDataGridViewTextBoxColumn.Name = "NLineAmtMemberDataGridViewTextBoxColumn"
        Me.NLineAmtMemberDataGridViewTextBoxColumn.Width = 120
        '
        'NLineAmtBenefitDataGridViewTextBoxColumn
        '
        Me.NLineAmtBenefitDataGridViewTextBoxColumn.DataPropertyName = "nLineAmt_Benefit"
        Me.NLineAmtBenefitDataGridViewTextBoxColumn.HeaderText = "nLineAmt_Benefit"
        Me.NLineAmtBenefitDataGridViewTextBoxColumn.Name = "NLineAmtBenefitDataGridViewTextBoxColumn"
        Me.NLineAmtBenefitDataGridViewTextBoxColumn.Visible = False
        Me.NLineAmtBenefitDataGridViewTextBoxColumn.Width = 115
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
        'FKMemberDetailIDDataGridViewTextBoxColumn
        '
        Me.FKMemberDetailIDDataGridViewTextBoxColumn.DataPropertyName = "FK_MemberDetailID"
        Me.FKMemberDetailIDDataGridViewTextBoxColumn.HeaderText = "FK_MemberDetailID"
        Me.FKMemberDetailIDDataGridViewTextBoxColumn.Name = "FKMemberDetailIDDataGridViewTextBoxColumn"
        Me.FKMemberDetailIDDataGridViewTextBoxColumn.Visible = False
        Me.FKMemberDetailIDDataGridViewTextBoxColumn.Width = 127
        '
        'TblPADetailBindingSource
        '
        Me.TblPADetailBindingSource.DataMember = "tblPADetail"
        Me.TblPADetailBindingSource.DataSource = Me.DsPreAuth
        '
        'DsPreAuth
        '
        Me.DsPreAuth.DataSetName = "dsPreAuth"
        Me.DsPreAuth.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblPAHeaderBindingSource
        '
        Me.TblPAHeaderBindingSource.DataMember = "tblPAHeader"
        Me.TblPAHeaderBindingSource.DataSource = Me.DsPreAuth
        '
        'TblPAHeaderTableAdapter1
        '
        Me.TblPAHeaderTableAdapter1.ClearBeforeFill = True
        '
        'TblPADetailTableAdapter1
        '
        Me.TblPADetailTableAdapter1.ClearBeforeFill = True
        '
        'LstPAHeaderperBatchTableAdapter1
        '
        Me.LstPAHeaderperBatchTableAdapter1.ClearBeforeFill = True
        '
        'frmPreAuth
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Azure
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(1066, 681)
        Me.Controls.Add(Me.TabControl1)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "frmPreAuth"
        Me.Text = "Enter Manual Pre Auth's"
        CType(Me.DsClaims, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.TblClaimDetailDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.ErrMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LstErrorsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LstDistinctTariffBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblPADetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPreAuth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblPAHeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
