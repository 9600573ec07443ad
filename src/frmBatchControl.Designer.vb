<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBatchControl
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBatchControl))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tBatchType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tBatchUse = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nBatchNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TStartClaimDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TEndClaimDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dBatchReceive = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DBatchRegisteredDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TblBatchSummaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsBatch1 = New galbeRio.dsBatch()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ts_Add = New System.Windows.Forms.ToolStripButton()
        Me.ts_Edit = New System.Windows.Forms.ToolStripButton()
        Me.ts_Save = New System.Windows.Forms.ToolStripButton()
        Me.ts_Cancel = New System.Windows.Forms.ToolStripButton()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox_AddNew = New System.Windows.Forms.GroupBox()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.TblBatchDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox_View = New System.Windows.Forms.GroupBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.txt_BatchInt = New System.Windows.Forms.TextBox()
        Me.txtBatchUse = New System.Windows.Forms.TextBox()
        Me.TblBatchSummaryTableAdapter2 = New galbeRio.dsBatchTableAdapters.tblBatchSummaryTableAdapter()
        Me.TblBatchDetailsTableAdapter = New galbeRio.dsBatchTableAdapters.tblBatchDetailsTableAdapter()
        Me.LstMemberDependantTableAdapter1 = New galbeRio.dsBatchTableAdapters.lstMemberDependantTableAdapter()
        Me.LstLookupHCPTableAdapter1 = New galbeRio.dsBatchTableAdapters.lstLookupHCPTableAdapter()
        Me.IdDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FKtblBatchSummaryDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBatchNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TClaimNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dg_MemberNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dg_DepNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dg_PracNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblBatchSummaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBatch1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox_AddNew.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblBatchDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_View.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.LightSkyBlue
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.tBatchType, Me.tBatchUse, Me.tStatus, Me.nBatchNo, Me.TStartClaimDataGridViewTextBoxColumn, Me.TEndClaimDataGridViewTextBoxColumn, Me.dBatchReceive, Me.DBatchRegisteredDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.TblBatchSummaryBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(11, 249)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(2)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(723, 307)
        Me.DataGridView1.TabIndex = 0
        Me.DataGridView1.Visible = False
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn.Visible = False
        '
        'tBatchType
        '
        Me.tBatchType.DataPropertyName = "tBatchType"
        Me.tBatchType.HeaderText = "Type"
        Me.tBatchType.Name = "tBatchType"
        '
        'tBatchUse
        '
        Me.tBatchUse.DataPropertyName = "tBatchUse"
        Me.tBatchUse.HeaderText = "Usage"
        Me.tBatchUse.Name = "tBatchUse"
        '
        'tStatus
        '
        Me.tStatus.DataPropertyName = "tStatus"
        Me.tStatus.HeaderText = "Status"
        Me.tStatus.Name = "tStatus"
        '
        'nBatchNo
        '
        Me.nBatchNo.DataPropertyName = "nBatchNo"
        Me.nBatchNo.HeaderText = "Batch No"
        Me.nBatchNo.Name = "nBatchNo"
        '
        'TStartClaimDataGridViewTextBoxColumn
        '
        Me.TStartClaimDataGridViewTextBoxColumn.DataPropertyName = "tStartClaim"
        Me.TStartClaimDataGridViewTextBoxColumn.HeaderText = "Start Claim"
        Me.TStartClaimDataGridViewTextBoxColumn.Name = "TStartClaimDataGridViewTextBoxColumn"
        '
        'TEndClaimDataGridViewTextBoxColumn
        '
        Me.TEndClaimDataGridViewTextBoxColumn.DataPropertyName = "tEndClaim"
        Me.TEndClaimDataGridViewTextBoxColumn.HeaderText = "End Claim"
        Me.TEndClaimDataGridViewTextBoxColumn.Name = "TEndClaimDataGridViewTextBoxColumn"
        '
        'dBatchReceive
        '
        Me.dBatchReceive.DataPropertyName = "dBatchReceive"
        Me.dBatchReceive.HeaderText = "Received"
        Me.dBatchReceive.Name = "dBatchReceive"
        '
        'DBatchRegisteredDataGridViewTextBoxColumn
        '
        Me.DBatchRegisteredDataGridViewTextBoxColumn.DataPropertyName = "dBatchRegistered"
        Me.DBatchRegisteredDataGridViewTextBoxColumn.HeaderText = "Registered"
        Me.DBatchRegisteredDataGridViewTextBoxColumn.Name = "DBatchRegisteredDataGridViewTextBoxColumn"
        '
        'TblBatchSummaryBindingSource
        '
        Me.TblBatchSummaryBindingSource.DataMember = "tblBatchSummary"
        Me.TblBatchSummaryBindingSource.DataSource = Me.DsBatch1
        '
        'DsBatch1
        '
        Me.DsBatch1.DataSetName = "dsBatch"
        Me.DsBatch1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ts_Add, Me.ts_Edit, Me.ts_Save, Me.ts_Cancel})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(745, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "Add New Record"
        '
        'ts_Add
        '
        Me.ts_Add.Image = CType(resources.GetObject("ts_Add.Image"), System.Drawing.Image)
        Me.ts_Add.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ts_Add.Name = "ts_Add"
        Me.ts_Add.Size = New System.Drawing.Size(111, 22)
        Me.ts_Add.Text = "Add new record"
        '
        'ts_Edit
        '
        Me.ts_Edit.Image = CType(resources.GetObject("ts_Edit.Image"), System.Drawing.Image)
        Me.ts_Edit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ts_Edit.Name = "ts_Edit"
        Me.ts_Edit.Size = New System.Drawing.Size(84, 22)
        Me.ts_Edit.Text = "Edit record"
        '
        'ts_Save
        '
        Me.ts_Save.Image = CType(resources.GetObject("ts_Save.Image"), System.Drawing.Image)
        Me.ts_Save.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ts_Save.Name = "ts_Save"
        Me.ts_Save.Size = New System.Drawing.Size(88, 22)
        Me.ts_Save.Text = "Save record"
        Me.ts_Save.Visible = False
        '
        'ts_Cancel
        '
        Me.ts_Cancel.Image = CType(resources.GetObject("ts_Cancel.Image"), System.Drawing.Image)
        Me.ts_Cancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ts_Cancel.Name = "ts_Cancel"
        Me.ts_Cancel.Size = New System.Drawing.Size(63, 22)
        Me.ts_Cancel.Text = "Cancel"
        Me.ts_Cancel.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(128, 28)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(108, 20)
        Me.TextBox1.TabIndex = 2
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
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(4, 76)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "End Claim No"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(4, 53)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Start Claim No"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(128, 50)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(108, 20)
        Me.TextBox2.TabIndex = 6
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(128, 73)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(108, 20)
        Me.TextBox3.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(4, 98)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(79, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Date Received"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(4, 121)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(83, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Date Processed"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(128, 96)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(2)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(108, 20)
        Me.DateTimePicker1.TabIndex = 10
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(128, 119)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(2)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(108, 20)
        Me.DateTimePicker2.TabIndex = 11
        '
        'GroupBox_AddNew
        '
        Me.GroupBox_AddNew.Controls.Add(Me.ComboBox1)
        Me.GroupBox_AddNew.Controls.Add(Me.Label17)
        Me.GroupBox_AddNew.Controls.Add(Me.Label16)
        Me.GroupBox_AddNew.Controls.Add(Me.DateTimePicker3)
        Me.GroupBox_AddNew.Controls.Add(Me.Label1)
        Me.GroupBox_AddNew.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox_AddNew.Controls.Add(Me.TextBox1)
        Me.GroupBox_AddNew.Controls.Add(Me.Label5)
        Me.GroupBox_AddNew.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox_AddNew.Controls.Add(Me.Label3)
        Me.GroupBox_AddNew.Controls.Add(Me.TextBox2)
        Me.GroupBox_AddNew.Controls.Add(Me.Label4)
        Me.GroupBox_AddNew.Controls.Add(Me.Label2)
        Me.GroupBox_AddNew.Controls.Add(Me.TextBox3)
        Me.GroupBox_AddNew.Location = New System.Drawing.Point(9, 49)
        Me.GroupBox_AddNew.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox_AddNew.Name = "GroupBox_AddNew"
        Me.GroupBox_AddNew.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox_AddNew.Size = New System.Drawing.Size(248, 196)
        Me.GroupBox_AddNew.TabIndex = 12
        Me.GroupBox_AddNew.TabStop = False
        Me.GroupBox_AddNew.Text = "Add new record"
        Me.GroupBox_AddNew.Visible = False
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn1, Me.FKtblBatchSummaryDataGridViewTextBoxColumn, Me.TBatchNoDataGridViewTextBoxColumn, Me.TClaimNoDataGridViewTextBoxColumn, Me.dg_MemberNo, Me.dg_DepNo, Me.dg_PracNo})
        Me.DataGridView2.DataSource = Me.TblBatchDetailsBindingSource
        Me.DataGridView2.Location = New System.Drawing.Point(49, 269)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(612, 265)
        Me.DataGridView2.TabIndex = 20
        Me.DataGridView2.Visible = False
        '
        'TblBatchDetailsBindingSource
        '
        Me.TblBatchDetailsBindingSource.DataMember = "tblBatchDetails"
        Me.TblBatchDetailsBindingSource.DataSource = Me.DsBatch1
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"EDI", "Man"})
        Me.ComboBox1.Location = New System.Drawing.Point(128, 164)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(92, 21)
        Me.ComboBox1.TabIndex = 16
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(4, 167)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(62, 13)
        Me.Label17.TabIndex = 15
        Me.Label17.Text = "Batch Type"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(4, 144)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(84, 13)
        Me.Label16.TabIndex = 13
        Me.Label16.Text = "Date Registered"
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Location = New System.Drawing.Point(128, 141)
        Me.DateTimePicker3.Margin = New System.Windows.Forms.Padding(2)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(108, 20)
        Me.DateTimePicker3.TabIndex = 12
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(110, 12)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(108, 20)
        Me.TextBox4.TabIndex = 13
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 16)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Batch Number"
        '
        'GroupBox_View
        '
        Me.GroupBox_View.Controls.Add(Me.TextBox13)
        Me.GroupBox_View.Controls.Add(Me.TextBox12)
        Me.GroupBox_View.Controls.Add(Me.TextBox11)
        Me.GroupBox_View.Controls.Add(Me.TextBox10)
        Me.GroupBox_View.Controls.Add(Me.Label15)
        Me.GroupBox_View.Controls.Add(Me.Label14)
        Me.GroupBox_View.Controls.Add(Me.Label13)
        Me.GroupBox_View.Controls.Add(Me.Label12)
        Me.GroupBox_View.Controls.Add(Me.TextBox9)
        Me.GroupBox_View.Controls.Add(Me.TextBox8)
        Me.GroupBox_View.Controls.Add(Me.TextBox7)
        Me.GroupBox_View.Controls.Add(Me.TextBox6)
        Me.GroupBox_View.Controls.Add(Me.TextBox5)
        Me.GroupBox_View.Controls.Add(Me.Label11)
        Me.GroupBox_View.Controls.Add(Me.Label10)
        Me.GroupBox_View.Controls.Add(Me.Label9)
        Me.GroupBox_View.Controls.Add(Me.Label8)
        Me.GroupBox_View.Controls.Add(Me.Label7)
        Me.GroupBox_View.Controls.Add(Me.Label6)
        Me.GroupBox_View.Controls.Add(Me.TextBox4)
        Me.GroupBox_View.Location = New System.Drawing.Point(266, 49)
        Me.GroupBox_View.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox_View.Name = "GroupBox_View"
        Me.GroupBox_View.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox_View.Size = New System.Drawing.Size(466, 128)
        Me.GroupBox_View.TabIndex = 15
        Me.GroupBox_View.TabStop = False
        Me.GroupBox_View.Text = "View Batch Record"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(307, 63)
        Me.TextBox13.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(108, 20)
        Me.TextBox13.TabIndex = 32
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(307, 46)
        Me.TextBox12.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(108, 20)
        Me.TextBox12.TabIndex = 31
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(307, 30)
        Me.TextBox11.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(108, 20)
        Me.TextBox11.TabIndex = 30
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(307, 12)
        Me.TextBox10.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(108, 20)
        Me.TextBox10.TabIndex = 29
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(229, 65)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(62, 13)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "Batch Type"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(229, 49)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(37, 13)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "Status"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(229, 32)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(51, 13)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "Log Date"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(229, 15)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(50, 13)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "Log User"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(110, 95)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(108, 20)
        Me.TextBox9.TabIndex = 24
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(110, 80)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(108, 20)
        Me.TextBox8.TabIndex = 23
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(110, 63)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(108, 20)
        Me.TextBox7.TabIndex = 22
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(110, 46)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(108, 20)
        Me.TextBox6.TabIndex = 21
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(110, 30)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(108, 20)
        Me.TextBox5.TabIndex = 20
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(10, 98)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(84, 13)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "Date Registered"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(10, 81)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(83, 13)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Date Processed"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 65)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(79, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Date Received"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 49)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(71, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "End Claim No"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 32)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(74, 13)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Start Claim No"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(16, 27)
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(81, 17)
        Me.RadioButton1.TabIndex = 16
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Claim Batch"
        Me.RadioButton1.UseVisualStyleBackColor = True
        Me.RadioButton1.Visible = False
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(106, 27)
        Me.RadioButton2.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(136, 17)
        Me.RadioButton2.TabIndex = 17
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Pre Authorisation Batch"
        Me.RadioButton2.UseVisualStyleBackColor = True
        Me.RadioButton2.Visible = False
        '
        'txt_BatchInt
        '
        Me.txt_BatchInt.Location = New System.Drawing.Point(254, 26)
        Me.txt_BatchInt.Margin = New System.Windows.Forms.Padding(2)
        Me.txt_BatchInt.Name = "txt_BatchInt"
        Me.txt_BatchInt.Size = New System.Drawing.Size(35, 20)
        Me.txt_BatchInt.TabIndex = 18
        Me.txt_BatchInt.Visible = False
        '
        'txtBatchUse
        '
        Me.txtBatchUse.Location = New System.Drawing.Point(292, 26)
        Me.txtBatchUse.Margin = New System.Windows.Forms.Padding(2)
        Me.txtBatchUse.Name = "txtBatchUse"
        Me.txtBatchUse.Size = New System.Drawing.Size(35, 20)
        Me.txtBatchUse.TabIndex = 19
        Me.txtBatchUse.Visible = False
        '
        'TblBatchSummaryTableAdapter2
        '
        Me.TblBatchSummaryTableAdapter2.ClearBeforeFill = True
        '
        'TblBatchDetailsTableAdapter
        '
        Me.TblBatchDetailsTableAdapter.ClearBeforeFill = True
        '
        'LstMemberDependantTableAdapter1
        '
        Me.LstMemberDependantTableAdapter1.ClearBeforeFill = True
        '
        'LstLookupHCPTableAdapter1
        '
        Me.LstLookupHCPTableAdapter1.ClearBeforeFill = True
        '
        'IdDataGridViewTextBoxColumn1
        '
        Me.IdDataGridViewTextBoxColumn1.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn1.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn1.Name = "IdDataGridViewTextBoxColumn1"
        Me.IdDataGridViewTextBoxColumn1.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn1.Visible = False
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
        'TClaimNoDataGridViewTextBoxColumn
        '
        Me.TClaimNoDataGridViewTextBoxColumn.DataPropertyName = "tClaimNo"
        Me.TClaimNoDataGridViewTextBoxColumn.HeaderText = "Claim/Auth No"
        Me.TClaimNoDataGridViewTextBoxColumn.Name = "TClaimNoDataGridViewTextBoxColumn"
        '
        'dg_MemberNo
        '
        Me.dg_MemberNo.DataPropertyName = "tMemberNo"
        Me.dg_MemberNo.HeaderText = "Member"
        Me.dg_MemberNo.Name = "dg_MemberNo"
        '
        'dg_DepNo
        '
        Me.dg_DepNo.DataPropertyName = "nDepID"
        Me.dg_DepNo.HeaderText = "Dependant"
        Me.dg_DepNo.Name = "dg_DepNo"
        '
        'dg_PracNo
        '
        Me.dg_PracNo.DataPropertyName = "nPracNo"
        Me.dg_PracNo.HeaderText = "Practice"
        Me.dg_PracNo.Name = "dg_PracNo"
        '
        'frmBatchControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightCyan
        Me.ClientSize = New System.Drawing.Size(745, 561)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.txtBatchUse)
        Me.Controls.Add(Me.txt_BatchInt)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.GroupBox_View)
        Me.Controls.Add(Me.GroupBox_AddNew)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "frmBatchControl"
        Me.Text = "Batch Control (galbeRio)"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblBatchSummaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBatch1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox_AddNew.ResumeLayout(False)
        Me.GroupBox_AddNew.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblBatchDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_View.ResumeLayout(False)
        Me.GroupBox_View.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TblBatchSummaryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ts_Add As System.Windows.Forms.ToolStripButton
    Friend WithEvents ts_Edit As System.Windows.Forms.ToolStripButton
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox_AddNew As System.Windows.Forms.GroupBox
    Friend WithEvents NBathcNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_View As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ts_Save As System.Windows.Forms.ToolStripButton
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents txt_BatchInt As System.Windows.Forms.TextBox
    Friend WithEvents txtBatchUse As System.Windows.Forms.TextBox
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tBatchType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tBatchUse As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tStatus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nBatchNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TStartClaimDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TEndClaimDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dBatchReceive As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DBatchRegisteredDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DsBatch1 As galbeRio.dsBatch
    Friend WithEvents TblBatchSummaryTableAdapter2 As galbeRio.dsBatchTableAdapters.tblBatchSummaryTableAdapter
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents TblBatchDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblBatchDetailsTableAdapter As galbeRio.dsBatchTableAdapters.tblBatchDetailsTableAdapter
    Friend WithEvents ts_Cancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents LstMemberDependantTableAdapter1 As galbeRio.dsBatchTableAdapters.lstMemberDependantTableAdapter
    Friend WithEvents LstLookupHCPTableAdapter1 As galbeRio.dsBatchTableAdapters.lstLookupHCPTableAdapter
    Friend WithEvents IdDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FKtblBatchSummaryDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TBatchNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TClaimNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dg_MemberNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dg_DepNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dg_PracNo As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
