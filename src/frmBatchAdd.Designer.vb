<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBatchAdd
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBatchAdd))
		Me.GroupBox_AddNew = New System.Windows.Forms.GroupBox()
		Me.ComboBox2 = New System.Windows.Forms.ComboBox()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.ComboBox1 = New System.Windows.Forms.ComboBox()
		Me.Label17 = New System.Windows.Forms.Label()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.TextBox1 = New System.Windows.Forms.TextBox()
		Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.TextBox2 = New System.Windows.Forms.TextBox()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.TextBox3 = New System.Windows.Forms.TextBox()
		Me.RadioButton1 = New System.Windows.Forms.RadioButton()
		Me.RadioButton2 = New System.Windows.Forms.RadioButton()
		Me.DataGridView1 = New System.Windows.Forms.DataGridView()
		Me.tClaimNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.tb_ClaimNoInt = New System.Windows.Forms.TextBox()
		Me.tb_ClainUse = New System.Windows.Forms.TextBox()
		Me.tb_BatchYear = New System.Windows.Forms.TextBox()
		Me.tb_BatchID = New System.Windows.Forms.TextBox()
		Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
		Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
		Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
		Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
		Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
		Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
		Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
		Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
		Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
		Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
		Me.ts_Save = New System.Windows.Forms.ToolStripButton()
		Me.ts_Add = New System.Windows.Forms.ToolStripButton()
		Me.Err_frmBatchAdd = New System.Windows.Forms.ErrorProvider(Me.components)
		Me.bsBatchSummary = New System.Windows.Forms.BindingSource(Me.components)
		Me.dsbatch1 = New galbeRio.dsBatch()
		Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.FKtblBatchSummaryDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.TBatchNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.dg_MemberNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.dg_DepNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.dg_PracNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.TblBatchDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.TblBatchDetailsTableAdapter1 = New galbeRio.dsBatchTableAdapters.tblBatchDetailsTableAdapter()
		Me.TblBatchSummaryTableAdapter2 = New galbeRio.dsBatchTableAdapters.tblBatchSummaryTableAdapter()
		Me.LstMemberDependantTableAdapter1 = New galbeRio.dsBatchTableAdapters.lstMemberDependantTableAdapter()
		Me.LstLookupHCPTableAdapter1 = New galbeRio.dsBatchTableAdapters.lstLookupHCPTableAdapter()
		Me.GroupBox_AddNew.SuspendLayout()
		CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.BindingNavigator1.SuspendLayout()
		CType(Me.Err_frmBatchAdd, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.bsBatchSummary, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.dsbatch1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TblBatchDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'GroupBox_AddNew
		'
		Me.GroupBox_AddNew.BackColor = System.Drawing.Color.AliceBlue
		Me.GroupBox_AddNew.Controls.Add(Me.Label5)
		Me.GroupBox_AddNew.Controls.Add(Me.ComboBox1)
		Me.GroupBox_AddNew.Controls.Add(Me.ComboBox2)
		Me.GroupBox_AddNew.Controls.Add(Me.Label17)
		Me.GroupBox_AddNew.Controls.Add(Me.Label1)
		Me.GroupBox_AddNew.Controls.Add(Me.TextBox1)
		Me.GroupBox_AddNew.Controls.Add(Me.DateTimePicker1)
		Me.GroupBox_AddNew.Controls.Add(Me.Label3)
		Me.GroupBox_AddNew.Controls.Add(Me.TextBox2)
		Me.GroupBox_AddNew.Controls.Add(Me.Label4)
		Me.GroupBox_AddNew.Controls.Add(Me.Label2)
		Me.GroupBox_AddNew.Controls.Add(Me.TextBox3)
		Me.GroupBox_AddNew.Enabled = False
		Me.GroupBox_AddNew.Location = New System.Drawing.Point(9, 73)
		Me.GroupBox_AddNew.Margin = New System.Windows.Forms.Padding(2)
		Me.GroupBox_AddNew.Name = "GroupBox_AddNew"
		Me.GroupBox_AddNew.Padding = New System.Windows.Forms.Padding(2)
		Me.GroupBox_AddNew.Size = New System.Drawing.Size(299, 177)
		Me.GroupBox_AddNew.TabIndex = 3
		Me.GroupBox_AddNew.TabStop = False
		Me.GroupBox_AddNew.Text = "Add new record"
		Me.GroupBox_AddNew.Visible = False
		'
		'ComboBox2
		'
		Me.ComboBox2.FormattingEnabled = True
		Me.ComboBox2.Items.AddRange(New Object() {"Pre Auth", "Ortho"})
		Me.ComboBox2.Location = New System.Drawing.Point(128, 50)
		Me.ComboBox2.Margin = New System.Windows.Forms.Padding(2)
		Me.ComboBox2.Name = "ComboBox2"
		Me.ComboBox2.Size = New System.Drawing.Size(108, 21)
		Me.ComboBox2.TabIndex = 1
		Me.ComboBox2.Visible = False
		'
		'Label5
		'
		Me.Label5.AutoSize = True
		Me.Label5.Location = New System.Drawing.Point(4, 53)
		Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(75, 13)
		Me.Label5.TabIndex = 16
		Me.Label5.Text = "Authority Type"
		Me.Label5.Visible = False
		'
		'ComboBox1
		'
		Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsBatchSummary, "tBatchType", True))
		Me.ComboBox1.FormattingEnabled = True
		Me.ComboBox1.Items.AddRange(New Object() {"EDI", "Man"})
		Me.ComboBox1.Location = New System.Drawing.Point(128, 145)
		Me.ComboBox1.Margin = New System.Windows.Forms.Padding(2)
		Me.ComboBox1.Name = "ComboBox1"
		Me.ComboBox1.Size = New System.Drawing.Size(108, 21)
		Me.ComboBox1.TabIndex = 5
		'
		'Label17
		'
		Me.Label17.AutoSize = True
		Me.Label17.Location = New System.Drawing.Point(4, 148)
		Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label17.Name = "Label17"
		Me.Label17.Size = New System.Drawing.Size(62, 13)
		Me.Label17.TabIndex = 15
		Me.Label17.Text = "Batch Type"
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Location = New System.Drawing.Point(4, 30)
		Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(75, 13)
		Me.Label1.TabIndex = 3
		Me.Label1.Text = "Batch Number"
		'
		'TextBox1
		'
		Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsBatchSummary, "tBatchNo", True))
		Me.TextBox1.Location = New System.Drawing.Point(128, 28)
		Me.TextBox1.Margin = New System.Windows.Forms.Padding(2)
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.ReadOnly = True
		Me.TextBox1.Size = New System.Drawing.Size(108, 20)
		Me.TextBox1.TabIndex = 0
		'
		'DateTimePicker1
		'
		Me.DateTimePicker1.CustomFormat = "dd/MM/yyyy"
		Me.DateTimePicker1.Location = New System.Drawing.Point(128, 122)
		Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(2)
		Me.DateTimePicker1.Name = "DateTimePicker1"
		Me.DateTimePicker1.Size = New System.Drawing.Size(108, 20)
		Me.DateTimePicker1.TabIndex = 4
		'
		'Label3
		'
		Me.Label3.AutoSize = True
		Me.Label3.Location = New System.Drawing.Point(4, 79)
		Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(74, 13)
		Me.Label3.TabIndex = 5
		Me.Label3.Text = "Start Claim No"
		'
		'TextBox2
		'
		Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsBatchSummary, "tStartClaim", True))
		Me.TextBox2.Location = New System.Drawing.Point(128, 76)
		Me.TextBox2.Margin = New System.Windows.Forms.Padding(2)
		Me.TextBox2.Name = "TextBox2"
		Me.TextBox2.Size = New System.Drawing.Size(108, 20)
		Me.TextBox2.TabIndex = 2
		Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label4
		'
		Me.Label4.AutoSize = True
		Me.Label4.Location = New System.Drawing.Point(4, 128)
		Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(79, 13)
		Me.Label4.TabIndex = 8
		Me.Label4.Text = "Date Received"
		'
		'Label2
		'
		Me.Label2.AutoSize = True
		Me.Label2.Location = New System.Drawing.Point(4, 102)
		Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(71, 13)
		Me.Label2.TabIndex = 4
		Me.Label2.Text = "End Claim No"
		'
		'TextBox3
		'
		Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsBatchSummary, "tEndClaim", True))
		Me.TextBox3.Location = New System.Drawing.Point(128, 99)
		Me.TextBox3.Margin = New System.Windows.Forms.Padding(2)
		Me.TextBox3.Name = "TextBox3"
		Me.TextBox3.Size = New System.Drawing.Size(108, 20)
		Me.TextBox3.TabIndex = 3
		Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'RadioButton1
		'
		Me.RadioButton1.AutoSize = True
		Me.RadioButton1.Location = New System.Drawing.Point(16, 36)
		Me.RadioButton1.Margin = New System.Windows.Forms.Padding(2)
		Me.RadioButton1.Name = "RadioButton1"
		Me.RadioButton1.Size = New System.Drawing.Size(81, 17)
		Me.RadioButton1.TabIndex = 0
		Me.RadioButton1.Text = "Claim Batch"
		Me.RadioButton1.UseVisualStyleBackColor = True
		'
		'RadioButton2
		'
		Me.RadioButton2.AutoSize = True
		Me.RadioButton2.Location = New System.Drawing.Point(128, 36)
		Me.RadioButton2.Margin = New System.Windows.Forms.Padding(2)
		Me.RadioButton2.Name = "RadioButton2"
		Me.RadioButton2.Size = New System.Drawing.Size(136, 17)
		Me.RadioButton2.TabIndex = 1
		Me.RadioButton2.Text = "Pre Authorisation Batch"
		Me.RadioButton2.UseVisualStyleBackColor = True
		'
		'DataGridView1
		'
		Me.DataGridView1.AllowUserToAddRows = False
		Me.DataGridView1.AllowUserToDeleteRows = False
		Me.DataGridView1.AutoGenerateColumns = False
		Me.DataGridView1.BackgroundColor = System.Drawing.Color.LemonChiffon
		Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.FKtblBatchSummaryDataGridViewTextBoxColumn, Me.TBatchNoDataGridViewTextBoxColumn, Me.tClaimNo, Me.dg_MemberNo, Me.dg_DepNo, Me.dg_PracNo})
		Me.DataGridView1.DataSource = Me.TblBatchDetailsBindingSource
		Me.DataGridView1.Location = New System.Drawing.Point(329, 66)
		Me.DataGridView1.Margin = New System.Windows.Forms.Padding(2)
		Me.DataGridView1.Name = "DataGridView1"
		Me.DataGridView1.RowTemplate.Height = 24
		Me.DataGridView1.Size = New System.Drawing.Size(447, 464)
		Me.DataGridView1.TabIndex = 100
		'
		'tClaimNo
		'
		Me.tClaimNo.DataPropertyName = "tClaimNo"
		Me.tClaimNo.HeaderText = "Claim No"
		Me.tClaimNo.Name = "tClaimNo"
		Me.tClaimNo.ReadOnly = True
		'
		'tb_ClaimNoInt
		'
		Me.tb_ClaimNoInt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsBatchSummary, "nBatchNo", True))
		Me.tb_ClaimNoInt.Location = New System.Drawing.Point(136, 274)
		Me.tb_ClaimNoInt.Margin = New System.Windows.Forms.Padding(2)
		Me.tb_ClaimNoInt.Name = "tb_ClaimNoInt"
		Me.tb_ClaimNoInt.Size = New System.Drawing.Size(76, 20)
		Me.tb_ClaimNoInt.TabIndex = 17
		Me.tb_ClaimNoInt.TabStop = False
		Me.tb_ClaimNoInt.Visible = False
		'
		'tb_ClainUse
		'
		Me.tb_ClainUse.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsBatchSummary, "tBatchUse", True))
		Me.tb_ClainUse.Location = New System.Drawing.Point(136, 297)
		Me.tb_ClainUse.Margin = New System.Windows.Forms.Padding(2)
		Me.tb_ClainUse.Name = "tb_ClainUse"
		Me.tb_ClainUse.Size = New System.Drawing.Size(76, 20)
		Me.tb_ClainUse.TabIndex = 18
		Me.tb_ClainUse.TabStop = False
		Me.tb_ClainUse.Visible = False
		'
		'tb_BatchYear
		'
		Me.tb_BatchYear.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsBatchSummary, "nBatchYear", True))
		Me.tb_BatchYear.Location = New System.Drawing.Point(136, 319)
		Me.tb_BatchYear.Margin = New System.Windows.Forms.Padding(2)
		Me.tb_BatchYear.Name = "tb_BatchYear"
		Me.tb_BatchYear.Size = New System.Drawing.Size(76, 20)
		Me.tb_BatchYear.TabIndex = 19
		Me.tb_BatchYear.TabStop = False
		Me.tb_BatchYear.Visible = False
		'
		'tb_BatchID
		'
		Me.tb_BatchID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsBatchSummary, "id", True))
		Me.tb_BatchID.Location = New System.Drawing.Point(136, 298)
		Me.tb_BatchID.Margin = New System.Windows.Forms.Padding(2)
		Me.tb_BatchID.Name = "tb_BatchID"
		Me.tb_BatchID.Size = New System.Drawing.Size(1, 20)
		Me.tb_BatchID.TabIndex = 20
		Me.tb_BatchID.TabStop = False
		'
		'BindingNavigator1
		'
		Me.BindingNavigator1.AddNewItem = Nothing
		Me.BindingNavigator1.BindingSource = Me.bsBatchSummary
		Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
		Me.BindingNavigator1.DeleteItem = Nothing
		Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ts_Save, Me.ts_Add})
		Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
		Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
		Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
		Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
		Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
		Me.BindingNavigator1.Name = "BindingNavigator1"
		Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
		Me.BindingNavigator1.Size = New System.Drawing.Size(787, 25)
		Me.BindingNavigator1.TabIndex = 21
		Me.BindingNavigator1.Text = "BindingNavigator1"
		'
		'BindingNavigatorCountItem
		'
		Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
		Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
		Me.BindingNavigatorCountItem.Text = "of {0}"
		Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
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
		Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(38, 23)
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
		'ts_Save
		'
		Me.ts_Save.Image = CType(resources.GetObject("ts_Save.Image"), System.Drawing.Image)
		Me.ts_Save.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.ts_Save.Name = "ts_Save"
		Me.ts_Save.Size = New System.Drawing.Size(111, 22)
		Me.ts_Save.Text = "Save Batch Data"
		'
		'ts_Add
		'
		Me.ts_Add.Image = CType(resources.GetObject("ts_Add.Image"), System.Drawing.Image)
		Me.ts_Add.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.ts_Add.Name = "ts_Add"
		Me.ts_Add.Size = New System.Drawing.Size(116, 22)
		Me.ts_Add.Text = "Add a new batch"
		'
		'Err_frmBatchAdd
		'
		Me.Err_frmBatchAdd.ContainerControl = Me
		'
		'bsBatchSummary
		'
		Me.bsBatchSummary.DataMember = "tblBatchSummary"
		Me.bsBatchSummary.DataSource = Me.dsbatch1
		'
		'dsbatch1
		'
		Me.dsbatch1.DataSetName = "dsbatch1"
		Me.dsbatch1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
		'
		'IdDataGridViewTextBoxColumn
		'
		Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
		Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
		Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
		Me.IdDataGridViewTextBoxColumn.ReadOnly = True
		Me.IdDataGridViewTextBoxColumn.Visible = False
		'
		'FKtblBatchSummaryDataGridViewTextBoxColumn
		'
		Me.FKtblBatchSummaryDataGridViewTextBoxColumn.DataPropertyName = "FK_tblBatchSummary"
		Me.FKtblBatchSummaryDataGridViewTextBoxColumn.HeaderText = "FK_tblBatchSummary"
		Me.FKtblBatchSummaryDataGridViewTextBoxColumn.Name = "FKtblBatchSummaryDataGridViewTextBoxColumn"
		Me.FKtblBatchSummaryDataGridViewTextBoxColumn.Visible = False
		'
		'TBatchNoDataGridViewTextBoxColumn
		'
		Me.TBatchNoDataGridViewTextBoxColumn.DataPropertyName = "tBatchNo"
		Me.TBatchNoDataGridViewTextBoxColumn.HeaderText = "tBatchNo"
		Me.TBatchNoDataGridViewTextBoxColumn.Name = "TBatchNoDataGridViewTextBoxColumn"
		Me.TBatchNoDataGridViewTextBoxColumn.Visible = False
		'
		'dg_MemberNo
		'
		Me.dg_MemberNo.DataPropertyName = "tMemberNo"
		Me.dg_MemberNo.HeaderText = "Member No."
		Me.dg_MemberNo.Name = "dg_MemberNo"
		'
		'dg_DepNo
		'
		Me.dg_DepNo.DataPropertyName = "nDepID"
		Me.dg_DepNo.HeaderText = "Dependant No"
		Me.dg_DepNo.Name = "dg_DepNo"
		'
		'dg_PracNo
		'
		Me.dg_PracNo.DataPropertyName = "nPracNo"
		Me.dg_PracNo.HeaderText = "Practice No"
		Me.dg_PracNo.Name = "dg_PracNo"
		'
		'TblBatchDetailsBindingSource
		'
		Me.TblBatchDetailsBindingSource.DataMember = "tblBatchDetails"
		Me.TblBatchDetailsBindingSource.DataSource = Me.dsbatch1
		'
		'TblBatchDetailsTableAdapter1
		'
		Me.TblBatchDetailsTableAdapter1.ClearBeforeFill = True
		'
		'TblBatchSummaryTableAdapter2
		'
		Me.TblBatchSummaryTableAdapter2.ClearBeforeFill = True
		'
		'LstMemberDependantTableAdapter1
		'
		Me.LstMemberDependantTableAdapter1.ClearBeforeFill = True
		'
		'LstLookupHCPTableAdapter1
		'
		Me.LstLookupHCPTableAdapter1.ClearBeforeFill = True
		'
		'frmBatchAdd
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.LightCyan
		Me.ClientSize = New System.Drawing.Size(787, 541)
		Me.Controls.Add(Me.BindingNavigator1)
		Me.Controls.Add(Me.tb_BatchID)
		Me.Controls.Add(Me.tb_BatchYear)
		Me.Controls.Add(Me.tb_ClainUse)
		Me.Controls.Add(Me.tb_ClaimNoInt)
		Me.Controls.Add(Me.DataGridView1)
		Me.Controls.Add(Me.RadioButton2)
		Me.Controls.Add(Me.RadioButton1)
		Me.Controls.Add(Me.GroupBox_AddNew)
		Me.Margin = New System.Windows.Forms.Padding(2)
		Me.Name = "frmBatchAdd"
		Me.Text = "Add New Batches"
		Me.GroupBox_AddNew.ResumeLayout(False)
		Me.GroupBox_AddNew.PerformLayout()
		CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.BindingNavigator1.ResumeLayout(False)
		Me.BindingNavigator1.PerformLayout()
		CType(Me.Err_frmBatchAdd, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.bsBatchSummary, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.dsbatch1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TblBatchDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub

	Friend WithEvents GroupBox_AddNew As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents bsBatchSummary As System.Windows.Forms.BindingSource
	Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
	Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
	Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
	Friend WithEvents TblBatchDetailsBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents tb_ClaimNoInt As System.Windows.Forms.TextBox
	Friend WithEvents tb_ClainUse As System.Windows.Forms.TextBox
	Friend WithEvents tb_BatchYear As System.Windows.Forms.TextBox
	Friend WithEvents tb_BatchID As System.Windows.Forms.TextBox
	Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
	Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
	Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
	Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
	Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
	Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
	Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
	Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents ts_Save As System.Windows.Forms.ToolStripButton
	Friend WithEvents dsbatch1 As galbeRio.dsBatch
	Friend WithEvents TblBatchDetailsTableAdapter1 As galbeRio.dsBatchTableAdapters.tblBatchDetailsTableAdapter
	Friend WithEvents TblBatchSummaryTableAdapter2 As galbeRio.dsBatchTableAdapters.tblBatchSummaryTableAdapter
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FKtblBatchSummaryDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TBatchNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tClaimNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dg_MemberNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dg_DepNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dg_PracNo As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents LstMemberDependantTableAdapter1 As galbeRio.dsBatchTableAdapters.lstMemberDependantTableAdapter
	Friend WithEvents LstLookupHCPTableAdapter1 As galbeRio.dsBatchTableAdapters.lstLookupHCPTableAdapter
	Friend WithEvents Err_frmBatchAdd As System.Windows.Forms.ErrorProvider
	Friend WithEvents ts_Add As System.Windows.Forms.ToolStripButton
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
	Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
