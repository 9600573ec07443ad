<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Naming", "CA1726")> _
Partial Class diaFindMember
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.LstMemberDependantBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsClaims = New galbeRio.dsClaims()
        Me.LstMemberDependantTableAdapter = New galbeRio.dsClaimsTableAdapters.lstMemberDependantTableAdapter()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tbMemberNo = New System.Windows.Forms.TextBox()
        Me.TMemNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TStatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NDepIdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TSchemeStatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TMMSurnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TMMInitialsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TSurnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TNamesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FKSchemeIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DDOBDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DDODDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberSchemeIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MemberDetailsIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TInitialsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TFullNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TSchemeCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TOptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TSchemeNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TOtionNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DSchemeJoinDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TIDNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DSchemeBenDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DSchemeExitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DSuspensionDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TxtImportFileDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DLogDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DepLogDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TLogUserDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DtePolicyStartDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DteSuspensionStartDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LstMemberDependantBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClaims, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(708, 319)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TMemNumberDataGridViewTextBoxColumn, Me.TStatusDataGridViewTextBoxColumn, Me.NDepIdDataGridViewTextBoxColumn, Me.TSchemeStatusDataGridViewTextBoxColumn, Me.TMMSurnameDataGridViewTextBoxColumn, Me.TMMInitialsDataGridViewTextBoxColumn, Me.TSurnameDataGridViewTextBoxColumn, Me.TNamesDataGridViewTextBoxColumn, Me.FKSchemeIDDataGridViewTextBoxColumn, Me.DDOBDataGridViewTextBoxColumn, Me.DDODDataGridViewTextBoxColumn, Me.MemberSchemeIDDataGridViewTextBoxColumn, Me.MemberDetailsIDDataGridViewTextBoxColumn, Me.TInitialsDataGridViewTextBoxColumn, Me.TFullNameDataGridViewTextBoxColumn, Me.TSchemeCodeDataGridViewTextBoxColumn, Me.TOptionDataGridViewTextBoxColumn, Me.TSchemeNameDataGridViewTextBoxColumn, Me.TOtionNameDataGridViewTextBoxColumn, Me.DSchemeJoinDataGridViewTextBoxColumn, Me.TIDNoDataGridViewTextBoxColumn, Me.DSchemeBenDataGridViewTextBoxColumn, Me.DSchemeExitDataGridViewTextBoxColumn, Me.DSuspensionDateDataGridViewTextBoxColumn, Me.TxtImportFileDataGridViewTextBoxColumn, Me.DLogDateDataGridViewTextBoxColumn, Me.DepLogDateDataGridViewTextBoxColumn, Me.TLogUserDataGridViewTextBoxColumn, Me.DtePolicyStartDataGridViewTextBoxColumn, Me.DteSuspensionStartDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.LstMemberDependantBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(23, 71)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(828, 231)
        Me.DataGridView1.TabIndex = 1
        '
        'LstMemberDependantBindingSource
        '
        Me.LstMemberDependantBindingSource.DataMember = "lstMemberDependant"
        Me.LstMemberDependantBindingSource.DataSource = Me.DsClaims
        '
        'DsClaims
        '
        Me.DsClaims.DataSetName = "dsClaims"
        Me.DsClaims.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LstMemberDependantTableAdapter
        '
        Me.LstMemberDependantTableAdapter.ClearBeforeFill = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Moccasin
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.tbMemberNo)
        Me.GroupBox1.Location = New System.Drawing.Point(23, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(828, 44)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Filter Options"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Member Number"
        '
        'tbMemberNo
        '
        Me.tbMemberNo.Location = New System.Drawing.Point(107, 18)
        Me.tbMemberNo.Name = "tbMemberNo"
        Me.tbMemberNo.Size = New System.Drawing.Size(80, 20)
        Me.tbMemberNo.TabIndex = 2
        '
        'TMemNumberDataGridViewTextBoxColumn
        '
        Me.TMemNumberDataGridViewTextBoxColumn.DataPropertyName = "tMemNumber"
        Me.TMemNumberDataGridViewTextBoxColumn.HeaderText = "Main Member"
        Me.TMemNumberDataGridViewTextBoxColumn.Name = "TMemNumberDataGridViewTextBoxColumn"
        Me.TMemNumberDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TStatusDataGridViewTextBoxColumn
        '
        Me.TStatusDataGridViewTextBoxColumn.DataPropertyName = "tStatus"
        Me.TStatusDataGridViewTextBoxColumn.HeaderText = "Status"
        Me.TStatusDataGridViewTextBoxColumn.Name = "TStatusDataGridViewTextBoxColumn"
        Me.TStatusDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NDepIdDataGridViewTextBoxColumn
        '
        Me.NDepIdDataGridViewTextBoxColumn.DataPropertyName = "nDepId"
        Me.NDepIdDataGridViewTextBoxColumn.HeaderText = "Dependant"
        Me.NDepIdDataGridViewTextBoxColumn.Name = "NDepIdDataGridViewTextBoxColumn"
        Me.NDepIdDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TSchemeStatusDataGridViewTextBoxColumn
        '
        Me.TSchemeStatusDataGridViewTextBoxColumn.DataPropertyName = "tSchemeStatus"
        Me.TSchemeStatusDataGridViewTextBoxColumn.HeaderText = "Dependant Status"
        Me.TSchemeStatusDataGridViewTextBoxColumn.Name = "TSchemeStatusDataGridViewTextBoxColumn"
        Me.TSchemeStatusDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TMMSurnameDataGridViewTextBoxColumn
        '
        Me.TMMSurnameDataGridViewTextBoxColumn.DataPropertyName = "tMM_Surname"
        Me.TMMSurnameDataGridViewTextBoxColumn.HeaderText = "tMM_Surname"
        Me.TMMSurnameDataGridViewTextBoxColumn.Name = "TMMSurnameDataGridViewTextBoxColumn"
        Me.TMMSurnameDataGridViewTextBoxColumn.ReadOnly = True
        Me.TMMSurnameDataGridViewTextBoxColumn.Visible = False
        '
        'TMMInitialsDataGridViewTextBoxColumn
        '
        Me.TMMInitialsDataGridViewTextBoxColumn.DataPropertyName = "tMM_Initials"
        Me.TMMInitialsDataGridViewTextBoxColumn.HeaderText = "tMM_Initials"
        Me.TMMInitialsDataGridViewTextBoxColumn.Name = "TMMInitialsDataGridViewTextBoxColumn"
        Me.TMMInitialsDataGridViewTextBoxColumn.ReadOnly = True
        Me.TMMInitialsDataGridViewTextBoxColumn.Visible = False
        '
        'TSurnameDataGridViewTextBoxColumn
        '
        Me.TSurnameDataGridViewTextBoxColumn.DataPropertyName = "tSurname"
        Me.TSurnameDataGridViewTextBoxColumn.HeaderText = "Surname"
        Me.TSurnameDataGridViewTextBoxColumn.Name = "TSurnameDataGridViewTextBoxColumn"
        Me.TSurnameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TNamesDataGridViewTextBoxColumn
        '
        Me.TNamesDataGridViewTextBoxColumn.DataPropertyName = "tNames"
        Me.TNamesDataGridViewTextBoxColumn.HeaderText = "Names"
        Me.TNamesDataGridViewTextBoxColumn.Name = "TNamesDataGridViewTextBoxColumn"
        Me.TNamesDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FKSchemeIDDataGridViewTextBoxColumn
        '
        Me.FKSchemeIDDataGridViewTextBoxColumn.DataPropertyName = "FK_SchemeID"
        Me.FKSchemeIDDataGridViewTextBoxColumn.HeaderText = "FK_SchemeID"
        Me.FKSchemeIDDataGridViewTextBoxColumn.Name = "FKSchemeIDDataGridViewTextBoxColumn"
        Me.FKSchemeIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.FKSchemeIDDataGridViewTextBoxColumn.Visible = False
        '
        'DDOBDataGridViewTextBoxColumn
        '
        Me.DDOBDataGridViewTextBoxColumn.DataPropertyName = "dDOB"
        Me.DDOBDataGridViewTextBoxColumn.HeaderText = "Birth Date"
        Me.DDOBDataGridViewTextBoxColumn.Name = "DDOBDataGridViewTextBoxColumn"
        Me.DDOBDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DDODDataGridViewTextBoxColumn
        '
        Me.DDODDataGridViewTextBoxColumn.DataPropertyName = "dDOD"
        Me.DDODDataGridViewTextBoxColumn.HeaderText = "dDOD"
        Me.DDODDataGridViewTextBoxColumn.Name = "DDODDataGridViewTextBoxColumn"
        Me.DDODDataGridViewTextBoxColumn.ReadOnly = True
        Me.DDODDataGridViewTextBoxColumn.Visible = False
        '
        'MemberSchemeIDDataGridViewTextBoxColumn
        '
        Me.MemberSchemeIDDataGridViewTextBoxColumn.DataPropertyName = "MemberSchemeID"
        Me.MemberSchemeIDDataGridViewTextBoxColumn.HeaderText = "MemberSchemeID"
        Me.MemberSchemeIDDataGridViewTextBoxColumn.Name = "MemberSchemeIDDataGridViewTextBoxColumn"
        Me.MemberSchemeIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.MemberSchemeIDDataGridViewTextBoxColumn.Visible = False
        '
        'MemberDetailsIDDataGridViewTextBoxColumn
        '
        Me.MemberDetailsIDDataGridViewTextBoxColumn.DataPropertyName = "MemberDetailsID"
        Me.MemberDetailsIDDataGridViewTextBoxColumn.HeaderText = "MemberDetailsID"
        Me.MemberDetailsIDDataGridViewTextBoxColumn.Name = "MemberDetailsIDDataGridViewTextBoxColumn"
        Me.MemberDetailsIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.MemberDetailsIDDataGridViewTextBoxColumn.Visible = False
        '
        'TInitialsDataGridViewTextBoxColumn
        '
        Me.TInitialsDataGridViewTextBoxColumn.DataPropertyName = "tInitials"
        Me.TInitialsDataGridViewTextBoxColumn.HeaderText = "tInitials"
        Me.TInitialsDataGridViewTextBoxColumn.Name = "TInitialsDataGridViewTextBoxColumn"
        Me.TInitialsDataGridViewTextBoxColumn.ReadOnly = True
        Me.TInitialsDataGridViewTextBoxColumn.Visible = False
        '
        'TFullNameDataGridViewTextBoxColumn
        '
        Me.TFullNameDataGridViewTextBoxColumn.DataPropertyName = "tFullName"
        Me.TFullNameDataGridViewTextBoxColumn.HeaderText = "tFullName"
        Me.TFullNameDataGridViewTextBoxColumn.Name = "TFullNameDataGridViewTextBoxColumn"
        Me.TFullNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.TFullNameDataGridViewTextBoxColumn.Visible = False
        '
        'TSchemeCodeDataGridViewTextBoxColumn
        '
        Me.TSchemeCodeDataGridViewTextBoxColumn.DataPropertyName = "tSchemeCode"
        Me.TSchemeCodeDataGridViewTextBoxColumn.HeaderText = "tSchemeCode"
        Me.TSchemeCodeDataGridViewTextBoxColumn.Name = "TSchemeCodeDataGridViewTextBoxColumn"
        Me.TSchemeCodeDataGridViewTextBoxColumn.ReadOnly = True
        Me.TSchemeCodeDataGridViewTextBoxColumn.Visible = False
        '
        'TOptionDataGridViewTextBoxColumn
        '
        Me.TOptionDataGridViewTextBoxColumn.DataPropertyName = "tOption"
        Me.TOptionDataGridViewTextBoxColumn.HeaderText = "tOption"
        Me.TOptionDataGridViewTextBoxColumn.Name = "TOptionDataGridViewTextBoxColumn"
        Me.TOptionDataGridViewTextBoxColumn.ReadOnly = True
        Me.TOptionDataGridViewTextBoxColumn.Visible = False
        '
        'TSchemeNameDataGridViewTextBoxColumn
        '
        Me.TSchemeNameDataGridViewTextBoxColumn.DataPropertyName = "tSchemeName"
        Me.TSchemeNameDataGridViewTextBoxColumn.HeaderText = "Scheme"
        Me.TSchemeNameDataGridViewTextBoxColumn.Name = "TSchemeNameDataGridViewTextBoxColumn"
        Me.TSchemeNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TOtionNameDataGridViewTextBoxColumn
        '
        Me.TOtionNameDataGridViewTextBoxColumn.DataPropertyName = "tOtionName"
        Me.TOtionNameDataGridViewTextBoxColumn.HeaderText = "Otion Name"
        Me.TOtionNameDataGridViewTextBoxColumn.Name = "TOtionNameDataGridViewTextBoxColumn"
        Me.TOtionNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DSchemeJoinDataGridViewTextBoxColumn
        '
        Me.DSchemeJoinDataGridViewTextBoxColumn.DataPropertyName = "dSchemeJoin"
        Me.DSchemeJoinDataGridViewTextBoxColumn.HeaderText = "dSchemeJoin"
        Me.DSchemeJoinDataGridViewTextBoxColumn.Name = "DSchemeJoinDataGridViewTextBoxColumn"
        Me.DSchemeJoinDataGridViewTextBoxColumn.ReadOnly = True
        Me.DSchemeJoinDataGridViewTextBoxColumn.Visible = False
        '
        'TIDNoDataGridViewTextBoxColumn
        '
        Me.TIDNoDataGridViewTextBoxColumn.DataPropertyName = "tIDNo"
        Me.TIDNoDataGridViewTextBoxColumn.HeaderText = "tIDNo"
        Me.TIDNoDataGridViewTextBoxColumn.Name = "TIDNoDataGridViewTextBoxColumn"
        Me.TIDNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DSchemeBenDataGridViewTextBoxColumn
        '
        Me.DSchemeBenDataGridViewTextBoxColumn.DataPropertyName = "dSchemeBen"
        Me.DSchemeBenDataGridViewTextBoxColumn.HeaderText = "Dependant On Date"
        Me.DSchemeBenDataGridViewTextBoxColumn.Name = "DSchemeBenDataGridViewTextBoxColumn"
        Me.DSchemeBenDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DSchemeExitDataGridViewTextBoxColumn
        '
        Me.DSchemeExitDataGridViewTextBoxColumn.DataPropertyName = "dSchemeExit"
        Me.DSchemeExitDataGridViewTextBoxColumn.HeaderText = "Left Scheme"
        Me.DSchemeExitDataGridViewTextBoxColumn.Name = "DSchemeExitDataGridViewTextBoxColumn"
        Me.DSchemeExitDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DSuspensionDateDataGridViewTextBoxColumn
        '
        Me.DSuspensionDateDataGridViewTextBoxColumn.DataPropertyName = "dSuspensionDate"
        Me.DSuspensionDateDataGridViewTextBoxColumn.HeaderText = "Policy Suspended"
        Me.DSuspensionDateDataGridViewTextBoxColumn.Name = "DSuspensionDateDataGridViewTextBoxColumn"
        Me.DSuspensionDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TxtImportFileDataGridViewTextBoxColumn
        '
        Me.TxtImportFileDataGridViewTextBoxColumn.DataPropertyName = "txtImportFile"
        Me.TxtImportFileDataGridViewTextBoxColumn.HeaderText = "txtImportFile"
        Me.TxtImportFileDataGridViewTextBoxColumn.Name = "TxtImportFileDataGridViewTextBoxColumn"
        Me.TxtImportFileDataGridViewTextBoxColumn.ReadOnly = True
        Me.TxtImportFileDataGridViewTextBoxColumn.Visible = False
        '
        'DLogDateDataGridViewTextBoxColumn
        '
        Me.DLogDateDataGridViewTextBoxColumn.DataPropertyName = "dLogDate"
        Me.DLogDateDataGridViewTextBoxColumn.HeaderText = "dLogDate"
        Me.DLogDateDataGridViewTextBoxColumn.Name = "DLogDateDataGridViewTextBoxColumn"
        Me.DLogDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.DLogDateDataGridViewTextBoxColumn.Visible = False
        '
        'DepLogDateDataGridViewTextBoxColumn
        '
        Me.DepLogDateDataGridViewTextBoxColumn.DataPropertyName = "Dep_LogDate"
        Me.DepLogDateDataGridViewTextBoxColumn.HeaderText = "Dep_LogDate"
        Me.DepLogDateDataGridViewTextBoxColumn.Name = "DepLogDateDataGridViewTextBoxColumn"
        Me.DepLogDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.DepLogDateDataGridViewTextBoxColumn.Visible = False
        '
        'TLogUserDataGridViewTextBoxColumn
        '
        Me.TLogUserDataGridViewTextBoxColumn.DataPropertyName = "tLogUser"
        Me.TLogUserDataGridViewTextBoxColumn.HeaderText = "tLogUser"
        Me.TLogUserDataGridViewTextBoxColumn.Name = "TLogUserDataGridViewTextBoxColumn"
        Me.TLogUserDataGridViewTextBoxColumn.ReadOnly = True
        Me.TLogUserDataGridViewTextBoxColumn.Visible = False
        '
        'DtePolicyStartDataGridViewTextBoxColumn
        '
        Me.DtePolicyStartDataGridViewTextBoxColumn.DataPropertyName = "dtePolicyStart"
        Me.DtePolicyStartDataGridViewTextBoxColumn.HeaderText = "dtePolicyStart"
        Me.DtePolicyStartDataGridViewTextBoxColumn.Name = "DtePolicyStartDataGridViewTextBoxColumn"
        Me.DtePolicyStartDataGridViewTextBoxColumn.ReadOnly = True
        Me.DtePolicyStartDataGridViewTextBoxColumn.Visible = False
        '
        'DteSuspensionStartDataGridViewTextBoxColumn
        '
        Me.DteSuspensionStartDataGridViewTextBoxColumn.DataPropertyName = "dteSuspensionStart"
        Me.DteSuspensionStartDataGridViewTextBoxColumn.HeaderText = "dteSuspensionStart"
        Me.DteSuspensionStartDataGridViewTextBoxColumn.Name = "DteSuspensionStartDataGridViewTextBoxColumn"
        Me.DteSuspensionStartDataGridViewTextBoxColumn.ReadOnly = True
        Me.DteSuspensionStartDataGridViewTextBoxColumn.Visible = False
        '
        'diaFindMember
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(866, 360)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "diaFindMember"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Dialog1"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LstMemberDependantBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClaims, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DsClaims As galbeRio.dsClaims
    Friend WithEvents LstMemberDependantBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LstMemberDependantTableAdapter As galbeRio.dsClaimsTableAdapters.lstMemberDependantTableAdapter
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tbMemberNo As System.Windows.Forms.TextBox
    Friend WithEvents TMemNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TStatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NDepIdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TSchemeStatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TMMSurnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TMMInitialsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TSurnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TNamesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FKSchemeIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DDOBDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DDODDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemberSchemeIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemberDetailsIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TInitialsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TFullNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TSchemeCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TOptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TSchemeNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TOtionNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DSchemeJoinDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TIDNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DSchemeBenDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DSchemeExitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DSuspensionDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TxtImportFileDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DLogDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DepLogDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TLogUserDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DtePolicyStartDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DteSuspensionStartDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
