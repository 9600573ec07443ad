Partial Class frmClaim
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClaim))
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Dim Label10 As System.Windows.Forms.Label
        Me.TblClaimHeaderBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.TblClaimHeaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsClaims = New galbeRio.dsClaims()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TblClaimHeaderBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ts_Refresh = New System.Windows.Forms.ToolStripButton()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TProvPlanTextBox = New System.Windows.Forms.TextBox()
        Me.TOptionTextBox = New System.Windows.Forms.TextBox()
        Me.TPayIndListBox = New System.Windows.Forms.ListBox()
        Me.TInBalanceTextBox = New System.Windows.Forms.TextBox()
        Me.NLineAmtTotTextBox = New System.Windows.Forms.TextBox()
        Me.NTotAmtTextBox = New System.Windows.Forms.TextBox()
        Me.TPriceStructureTextBox = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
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
        Me.TblClaimDetailDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvnLineNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvDepNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvDepName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvServiceDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvTariffCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvMod = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvUnits = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvLineAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TariffAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TariffDiff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.check_Hospital = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.dgvHospitalFlag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.check_Medicine = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.dgvMedicineFlag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvICDCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.check_CPT = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.dgv_CPTFlag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.check_PMB = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.dgvPMBFlag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tUser = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dUpdateDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvAddLines = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tFlagModifier = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvDepBirthDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvDepAge = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvnLineAmt_Member = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvnLineAmt_Benefit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.checkICD = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.dgvICD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bErr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tModifier = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tError_Clinical = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FK_MemberDetailID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FK_tblModifierID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TblClaimDetailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ErrMain = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ttTariff = New System.Windows.Forms.ToolTip(Me.components)
        Me.bs_ClaimDetail = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.TblPAHeaderTableAdapter1 = New galbeRio.dsPreAuthTableAdapters.tblPAHeaderTableAdapter()
        Me.TblPADetailTableAdapter1 = New galbeRio.dsPreAuthTableAdapters.tblPADetailTableAdapter()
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
        Label10 = New System.Windows.Forms.Label()
        CType(Me.TblClaimHeaderBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblClaimHeaderBindingNavigator.SuspendLayout()
        CType(Me.TblClaimHeaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClaims, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.TblClaimDetailDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblClaimDetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs_ClaimDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LstErrorsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LstDistinctTariffBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(5, 149)
        Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(52, 13)
        Label10.TabIndex = 101
        Label10.Text = "Networks"
        '
        'TblClaimHeaderBindingNavigator
        '
        Me.TblClaimHeaderBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TblClaimHeaderBindingNavigator.BindingSource = Me.TblClaimHeaderBindingSource
        Me.TblClaimHeaderBindingNavigator.CanOverflow = False
        Me.TblClaimHeaderBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblClaimHeaderBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TblClaimHeaderBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TblClaimHeaderBindingNavigatorSaveItem, Me.ts_Refresh})
        Me.TblClaimHeaderBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblClaimHeaderBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblClaimHeaderBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblClaimHeaderBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblClaimHeaderBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblClaimHeaderBindingNavigator.Name = "TblClaimHeaderBindingNavigator"
        Me.TblClaimHeaderBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblClaimHeaderBindingNavigator.Size = New System.Drawing.Size(1066, 25)
        Me.TblClaimHeaderBindingNavigator.TabIndex = 0
        Me.TblClaimHeaderBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(74, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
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
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(148, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete Unposted Claim"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(31, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'TblClaimHeaderBindingNavigatorSaveItem
        '
        Me.TblClaimHeaderBindingNavigatorSaveItem.Image = CType(resources.GetObject("TblClaimHeaderBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TblClaimHeaderBindingNavigatorSaveItem.Name = "TblClaimHeaderBindingNavigatorSaveItem"
        Me.TblClaimHeaderBindingNavigatorSaveItem.Size = New System.Drawing.Size(78, 22)
        Me.TblClaimHeaderBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ts_Refresh
        '
        Me.ts_Refresh.Image = CType(resources.GetObject("ts_Refresh.Image"), System.Drawing.Image)
        Me.ts_Refresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ts_Refresh.Name = "ts_Refresh"
        Me.ts_Refresh.Size = New System.Drawing.Size(83, 22)
        Me.ts_Refresh.Text = "Refresh All"
        Me.ts_Refresh.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl1.Location = New System.Drawing.Point(0, 25)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1066, 656)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Azure
        Me.TabPage1.Controls.Add(Me.Panel3)
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Controls.Add(Me.ProgressBar1)
        Me.TabPage1.Controls.Add(Me.StatusStrip1)
        Me.TabPage1.Controls.Add(TBatchNoLabel)
        Me.TabPage1.Controls.Add(Me.button_Validate)
        Me.TabPage1.Controls.Add(Me.TblClaimDetailDataGridView)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage1.Size = New System.Drawing.Size(1058, 630)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Claim Details"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.PaleTurquoise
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
        Me.Panel3.Location = New System.Drawing.Point(803, 2)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(280, 161)
        Me.Panel3.TabIndex = 200
        '
        'TProvPlanTextBox
        '
        Me.TProvPlanTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClaimHeaderBindingSource, "tProvPlan", True))
        Me.TProvPlanTextBox.Location = New System.Drawing.Point(90, 88)
        Me.TProvPlanTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TProvPlanTextBox.Name = "TProvPlanTextBox"
        Me.TProvPlanTextBox.Size = New System.Drawing.Size(122, 20)
        Me.TProvPlanTextBox.TabIndex = 28
        Me.TProvPlanTextBox.Visible = False
        '
        'TOptionTextBox
        '
        Me.TOptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClaimHeaderBindingSource, "tOption", True))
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
        Me.TPayIndListBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.TblClaimHeaderBindingSource, "tPayInd", True))
        Me.TPayIndListBox.Items.AddRange(New Object() {"N", "Y"})
        Me.TPayIndListBox.Location = New System.Drawing.Point(142, 72)
        Me.TPayIndListBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TPayIndListBox.Name = "TPayIndListBox"
        Me.TPayIndListBox.Size = New System.Drawing.Size(67, 21)
        Me.TPayIndListBox.TabIndex = 26
        '
        'TInBalanceTextBox
        '
        Me.TInBalanceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClaimHeaderBindingSource, "tInBalance", True))
        Me.TInBalanceTextBox.Enabled = False
        Me.TInBalanceTextBox.Location = New System.Drawing.Point(186, 48)
        Me.TInBalanceTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TInBalanceTextBox.Name = "TInBalanceTextBox"
        Me.TInBalanceTextBox.Size = New System.Drawing.Size(26, 20)
        Me.TInBalanceTextBox.TabIndex = 24
        '
        'NLineAmtTotTextBox
        '
        Me.NLineAmtTotTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClaimHeaderBindingSource, "nLineAmtTot", True))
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
        Me.NTotAmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClaimHeaderBindingSource, "nTotAmt", True))
        Me.NTotAmtTextBox.Location = New System.Drawing.Point(102, 3)
        Me.NTotAmtTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.NTotAmtTextBox.Name = "NTotAmtTextBox"
        Me.NTotAmtTextBox.Size = New System.Drawing.Size(110, 20)
        Me.NTotAmtTextBox.TabIndex = 20
        Me.NTotAmtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TPriceStructureTextBox
        '
        Me.TPriceStructureTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClaimHeaderBindingSource, "tPriceStructure", True))
        Me.TPriceStructureTextBox.Location = New System.Drawing.Point(90, 136)
        Me.TPriceStructureTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TPriceStructureTextBox.Name = "TPriceStructureTextBox"
        Me.TPriceStructureTextBox.Size = New System.Drawing.Size(122, 20)
        Me.TPriceStructureTextBox.TabIndex = 34
        Me.TPriceStructureTextBox.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Label10)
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
        Me.Panel2.Location = New System.Drawing.Point(558, 4)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(241, 169)
        Me.Panel2.TabIndex = 100
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(82, 149)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(33, 13)
        Me.Label11.TabIndex = 102
        Me.Label11.Text = "None"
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
        Me.tTreatPracNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClaimHeaderBindingSource, "tTreatingPracNo", True))
        Me.tTreatPracNo.Location = New System.Drawing.Point(121, 80)
        Me.tTreatPracNo.Margin = New System.Windows.Forms.Padding(2)
        Me.tTreatPracNo.Name = "tTreatPracNo"
        Me.tTreatPracNo.Size = New System.Drawing.Size(103, 20)
        Me.tTreatPracNo.TabIndex = 19
        Me.tTreatPracNo.TabStop = False
        '
        'TPracticeNoTextBox
        '
        Me.TPracticeNoTextBox.AcceptsReturn = True
        Me.TPracticeNoTextBox.AcceptsTab = True
        Me.TPracticeNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClaimHeaderBindingSource, "tPracticeNo", True))
        Me.TPracticeNoTextBox.Location = New System.Drawing.Point(121, 40)
        Me.TPracticeNoTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TPracticeNoTextBox.Name = "TPracticeNoTextBox"
        Me.TPracticeNoTextBox.Size = New System.Drawing.Size(103, 20)
        Me.TPracticeNoTextBox.TabIndex = 13
        Me.TPracticeNoTextBox.TabStop = False
        '
        'TRefPracNoTextBox
        '
        Me.TRefPracNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClaimHeaderBindingSource, "tRefPracNo", True))
        Me.TRefPracNoTextBox.Location = New System.Drawing.Point(121, 117)
        Me.TRefPracNoTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TRefPracNoTextBox.Name = "TRefPracNoTextBox"
        Me.TRefPracNoTextBox.Size = New System.Drawing.Size(103, 20)
        Me.TRefPracNoTextBox.TabIndex = 16
        Me.TRefPracNoTextBox.TabStop = False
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
        Me.Label3.Location = New System.Drawing.Point(204, 102)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 87
        Me.Label3.Text = "Label3"
        Me.Label3.Visible = False
        '
        'TRefNoTextBox
        '
        Me.TRefNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClaimHeaderBindingSource, "tRefNo", True))
        Me.TRefNoTextBox.Location = New System.Drawing.Point(106, 2)
        Me.TRefNoTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TRefNoTextBox.Name = "TRefNoTextBox"
        Me.TRefNoTextBox.Size = New System.Drawing.Size(93, 20)
        Me.TRefNoTextBox.TabIndex = 10
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.PaleTurquoise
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
        Me.Panel1.Location = New System.Drawing.Point(6, 5)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(548, 158)
        Me.Panel1.TabIndex = 0
        '
        'tb_SchemeID
        '
        Me.tb_SchemeID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClaimHeaderBindingSource, "FK_SchemeID", True))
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
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClaimHeaderBindingSource, "id", True))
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
        Me.TBatchNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClaimHeaderBindingSource, "tBatchNo", True))
        Me.TBatchNoTextBox.Location = New System.Drawing.Point(67, 134)
        Me.TBatchNoTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TBatchNoTextBox.Name = "TBatchNoTextBox"
        Me.TBatchNoTextBox.Size = New System.Drawing.Size(27, 20)
        Me.TBatchNoTextBox.TabIndex = 99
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
        Me.cb_Scheme.Size = New System.Drawing.Size(394, 21)
        Me.cb_Scheme.TabIndex = 3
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
        'TblClaimDetailDataGridView
        '
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.LightGray
        Me.TblClaimDetailDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle15
        Me.TblClaimDetailDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TblClaimDetailDataGridView.AutoGenerateColumns = False
        Me.TblClaimDetailDataGridView.BackgroundColor = System.Drawing.Color.SkyBlue
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.Transparent
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TblClaimDetailDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.TblClaimDetailDataGridView.ColumnHeadersHeight = 46
        Me.TblClaimDetailDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.dgvnLineNo, Me.dgvDepNo, Me.dgvDepName, Me.dgvServiceDate, Me.dgvTariffCode, Me.dgvMod, Me.DataGridViewTextBoxColumn17, Me.dgvUnits, Me.dgvLineAmt, Me.TariffAmount, Me.TariffDiff, Me.check_Hospital, Me.dgvHospitalFlag, Me.check_Medicine, Me.dgvMedicineFlag, Me.dgvICDCode, Me.check_CPT, Me.dgv_CPTFlag, Me.check_PMB, Me.dgvPMBFlag, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn20, Me.tUser, Me.dUpdateDate, Me.dgvAddLines, Me.tFlagModifier, Me.dgvDepBirthDate, Me.dgvDepAge, Me.dgvnLineAmt_Member, Me.dgvnLineAmt_Benefit, Me.checkICD, Me.dgvICD, Me.bErr, Me.tModifier, Me.tError_Clinical, Me.FK_MemberDetailID, Me.FK_tblModifierID})
        Me.TblClaimDetailDataGridView.DataSource = Me.TblClaimDetailBindingSource
        Me.TblClaimDetailDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.TblClaimDetailDataGridView.Location = New System.Drawing.Point(8, 177)
        Me.TblClaimDetailDataGridView.Margin = New System.Windows.Forms.Padding(2)
        Me.TblClaimDetailDataGridView.Name = "TblClaimDetailDataGridView"
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.Gray
        Me.TblClaimDetailDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle7
        Me.TblClaimDetailDataGridView.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.SystemColors.Highlight
        Me.TblClaimDetailDataGridView.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.SystemColors.ControlLight
        Me.TblClaimDetailDataGridView.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TblClaimDetailDataGridView.Size = New System.Drawing.Size(1048, 422)
        Me.TblClaimDetailDataGridView.TabIndex = 300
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
        Me.DataGridViewTextBoxColumn2.Visible = False
        Me.DataGridViewTextBoxColumn2.Width = 97
        '
        'dgvnLineNo
        '
        Me.dgvnLineNo.DataPropertyName = "nLineNo"
        DataGridViewCellStyle14.NullValue = "0"
        Me.dgvnLineNo.DefaultCellStyle = DataGridViewCellStyle14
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
        DataGridViewCellStyle16.Format = "D"
        Me.dgvServiceDate.DefaultCellStyle = DataGridViewCellStyle16
        Me.dgvServiceDate.HeaderText = "Service Date"
        Me.dgvServiceDate.Name = "dgvServiceDate"
        Me.dgvServiceDate.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvServiceDate.Width = 87
        '
        'dgvTariffCode
        '
        Me.dgvTariffCode.DataPropertyName = "tTariffCode"
        Me.dgvTariffCode.HeaderText = "Tariff code"
        Me.dgvTariffCode.Name = "dgvTariffCode"
        Me.dgvTariffCode.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvTariffCode.Width = 77
        '
        'dgvMod
        '
        Me.dgvMod.HeaderText = "Modifier"
        Me.dgvMod.Name = "dgvMod"
        Me.dgvMod.Width = 50
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "tToothNo"
        DataGridViewCellStyle9.NullValue = "0"
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn17.HeaderText = "Tooth"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Width = 60
        '
        'dgvUnits
        '
        Me.dgvUnits.DataPropertyName = "nUnits"
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = "0"
        Me.dgvUnits.DefaultCellStyle = DataGridViewCellStyle10
        Me.dgvUnits.HeaderText = "Units"
        Me.dgvUnits.Name = "dgvUnits"
        Me.dgvUnits.Width = 56
        '
        'dgvLineAmt
        '
        Me.dgvLineAmt.DataPropertyName = "tLineAmt"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = "0.00"
        Me.dgvLineAmt.DefaultCellStyle = DataGridViewCellStyle11
        Me.dgvLineAmt.HeaderText = "Amount"
        Me.dgvLineAmt.Name = "dgvLineAmt"
        Me.dgvLineAmt.Width = 68
        '
        'TariffAmount
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        DataGridViewCellStyle12.NullValue = "0.00"
        Me.TariffAmount.DefaultCellStyle = DataGridViewCellStyle12
        Me.TariffAmount.HeaderText = "Tariff Amount"
        Me.TariffAmount.Name = "TariffAmount"
        Me.TariffAmount.ReadOnly = True
        Me.TariffAmount.Width = 87
        '
        'TariffDiff
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        DataGridViewCellStyle13.NullValue = "0.00"
        Me.TariffDiff.DefaultCellStyle = DataGridViewCellStyle13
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
        Me.check_Hospital.Visible = False
        Me.check_Hospital.Width = 86
        '
        'dgvHospitalFlag
        '
        Me.dgvHospitalFlag.DataPropertyName = "tFlagHosp"
        Me.dgvHospitalFlag.HeaderText = "Hospital Flag"
        Me.dgvHospitalFlag.Name = "dgvHospitalFlag"
        Me.dgvHospitalFlag.Visible = False
        Me.dgvHospitalFlag.Width = 86
        '
        'check_Medicine
        '
        Me.check_Medicine.HeaderText = "Medicine Flag"
        Me.check_Medicine.Name = "check_Medicine"
        Me.check_Medicine.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.check_Medicine.Visible = False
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
        'dgvICDCode
        '
        Me.dgvICDCode.DataPropertyName = "tICDCode"
        DataGridViewCellStyle6.NullValue = "N"
        Me.dgvICDCode.DefaultCellStyle = DataGridViewCellStyle6
        Me.dgvICDCode.HeaderText = "ICD Flag"
        Me.dgvICDCode.Name = "dgvICDCode"
        Me.dgvICDCode.Visible = False
        Me.dgvICDCode.Width = 68
        '
        'check_CPT
        '
        Me.check_CPT.HeaderText = "CPT Flag"
        Me.check_CPT.Name = "check_CPT"
        Me.check_CPT.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.check_CPT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.check_CPT.Visible = False
        Me.check_CPT.Width = 70
        '
        'dgv_CPTFlag
        '
        Me.dgv_CPTFlag.DataPropertyName = "TCPTCode"
        Me.dgv_CPTFlag.HeaderText = "CPT Flag"
        Me.dgv_CPTFlag.Name = "dgv_CPTFlag"
        Me.dgv_CPTFlag.Visible = False
        Me.dgv_CPTFlag.Width = 70
        '
        'check_PMB
        '
        Me.check_PMB.HeaderText = "PMB Flag"
        Me.check_PMB.Name = "check_PMB"
        Me.check_PMB.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.check_PMB.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.check_PMB.Visible = False
        Me.check_PMB.Width = 72
        '
        'dgvPMBFlag
        '
        Me.dgvPMBFlag.DataPropertyName = "tFlagPMB"
        Me.dgvPMBFlag.HeaderText = "PMB Flag"
        Me.dgvPMBFlag.Name = "dgvPMBFlag"
        Me.dgvPMBFlag.Visible = False
        Me.dgvPMBFlag.Width = 72
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "tAuthCode"
        DataGridViewCellStyle5.NullValue = "0"
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn15.HeaderText = "Authority"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 73
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "tRefNo"
        DataGridViewCellStyle4.NullValue = "0"
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn16.HeaderText = "Reference"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Width = 82
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "tStatus"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Visible = False
        Me.DataGridViewTextBoxColumn20.Width = 62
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
        DataGridViewCellStyle3.NullValue = "0"
        Me.dgvAddLines.DefaultCellStyle = DataGridViewCellStyle3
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
        'checkICD
        '
        Me.checkICD.HeaderText = "ICD Flag"
        Me.checkICD.Name = "checkICD"
        Me.checkICD.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.checkICD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.checkICD.Visible = False
        Me.checkICD.Width = 68
        '
        'dgvICD
        '
        Me.dgvICD.DataPropertyName = "tICD"
        Me.dgvICD.HeaderText = "ICD Code"
        Me.dgvICD.Name = "dgvICD"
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
        'FK_tblModifierID
        '
        Me.FK_tblModifierID.DataPropertyName = "FK_tblModifierID"
        Me.FK_tblModifierID.HeaderText = "Modifier ID"
        Me.FK_tblModifierID.Name = "FK_tblModifierID"
        Me.FK_tblModifierID.Visible = False
        Me.FK_tblModifierID.Width = 77
        '
        'TblClaimDetailBindingSource
        '
        Me.TblClaimDetailBindingSource.DataMember = "tblClaimDetail"
        Me.TblClaimDetailBindingSource.DataSource = Me.DsClaims
        '
        'ErrMain
        '
        Me.ErrMain.ContainerControl = Me
        '
        'ttTariff
        '
        Me.ttTariff.IsBalloon = True
        Me.ttTariff.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Warning
        Me.ttTariff.ToolTipTitle = "Error on Grid"
        '
        'bs_ClaimDetail
        '
        Me.bs_ClaimDetail.DataMember = "tblClaimDetail"
        Me.bs_ClaimDetail.DataSource = Me.DsClaims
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
        'TblPAHeaderTableAdapter1
        '
        Me.TblPAHeaderTableAdapter1.ClearBeforeFill = True
        '
        'TblPADetailTableAdapter1
        '
        Me.TblPADetailTableAdapter1.ClearBeforeFill = True
        '
        'frmClaim
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Azure
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(1066, 681)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TblClaimHeaderBindingNavigator)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "frmClaim"
        Me.Text = "Enter Manual Claims"
        CType(Me.TblClaimHeaderBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblClaimHeaderBindingNavigator.ResumeLayout(False)
        Me.TblClaimHeaderBindingNavigator.PerformLayout()
        CType(Me.TblClaimHeaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClaims, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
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
        CType(Me.TblClaimDetailDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblClaimDetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs_ClaimDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LstErrorsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LstDistinctTariffBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
