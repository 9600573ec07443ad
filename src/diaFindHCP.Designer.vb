<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class diaFindHCP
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
        Me.components = New System.ComponentModel.Container
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.TblMHCPTableAdapter1 = New galbeRio.dsClaimsTableAdapters.tblMHCPTableAdapter
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colSelect = New System.Windows.Forms.DataGridViewButtonColumn
        Me.NGrpPracNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NPracNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NPartnerNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NSAMDONoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FkValuesDiciplineDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TTitleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TPracticeNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TSurnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TInitialsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TLanguageDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TIDTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TCountryDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TProvinceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TPlanCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TPayMethodDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TBankDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TBnkAccNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TBnkBranchDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TBnkBranchCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TBnkAccNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TBnkAccTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DRegStartDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DRegEndDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DSusStartDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DSusEndDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TStatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TLUPUserDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TLUPDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FKAddressIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TVATNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TblMHCPBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsClaims = New galbeRio.dsClaims
        Me.tbGrpPracNo = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.tbPracNo = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblMHCPBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(689, 348)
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
        'TblMHCPTableAdapter1
        '
        Me.TblMHCPTableAdapter1.ClearBeforeFill = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.colSelect, Me.NGrpPracNoDataGridViewTextBoxColumn, Me.NPracNoDataGridViewTextBoxColumn, Me.NPartnerNoDataGridViewTextBoxColumn, Me.NSAMDONoDataGridViewTextBoxColumn, Me.FkValuesDiciplineDataGridViewTextBoxColumn, Me.TTitleDataGridViewTextBoxColumn, Me.TPracticeNameDataGridViewTextBoxColumn, Me.TSurnameDataGridViewTextBoxColumn, Me.TInitialsDataGridViewTextBoxColumn, Me.TLanguageDataGridViewTextBoxColumn, Me.TIDDataGridViewTextBoxColumn, Me.TIDTypeDataGridViewTextBoxColumn, Me.TCountryDataGridViewTextBoxColumn, Me.TProvinceDataGridViewTextBoxColumn, Me.TPlanCodeDataGridViewTextBoxColumn, Me.TPayMethodDataGridViewTextBoxColumn, Me.TBankDataGridViewTextBoxColumn, Me.TBnkAccNameDataGridViewTextBoxColumn, Me.TBnkBranchDataGridViewTextBoxColumn, Me.TBnkBranchCodeDataGridViewTextBoxColumn, Me.TBnkAccNoDataGridViewTextBoxColumn, Me.TBnkAccTypeDataGridViewTextBoxColumn, Me.DRegStartDateDataGridViewTextBoxColumn, Me.DRegEndDateDataGridViewTextBoxColumn, Me.DSusStartDateDataGridViewTextBoxColumn, Me.DSusEndDateDataGridViewTextBoxColumn, Me.TStatusDataGridViewTextBoxColumn, Me.TLUPUserDataGridViewTextBoxColumn, Me.TLUPDateDataGridViewTextBoxColumn, Me.FKAddressIDDataGridViewTextBoxColumn, Me.TVATNoDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.TblMHCPBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 67)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(823, 260)
        Me.DataGridView1.TabIndex = 1
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn.Visible = False
        '
        'colSelect
        '
        Me.colSelect.HeaderText = "Select"
        Me.colSelect.Name = "colSelect"
        Me.colSelect.ReadOnly = True
        Me.colSelect.Width = 35
        '
        'NGrpPracNoDataGridViewTextBoxColumn
        '
        Me.NGrpPracNoDataGridViewTextBoxColumn.DataPropertyName = "nGrpPracNo"
        Me.NGrpPracNoDataGridViewTextBoxColumn.HeaderText = "Group Practice No"
        Me.NGrpPracNoDataGridViewTextBoxColumn.Name = "NGrpPracNoDataGridViewTextBoxColumn"
        Me.NGrpPracNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.NGrpPracNoDataGridViewTextBoxColumn.Width = 75
        '
        'NPracNoDataGridViewTextBoxColumn
        '
        Me.NPracNoDataGridViewTextBoxColumn.DataPropertyName = "nPracNo"
        Me.NPracNoDataGridViewTextBoxColumn.HeaderText = "Personal Practice No"
        Me.NPracNoDataGridViewTextBoxColumn.Name = "NPracNoDataGridViewTextBoxColumn"
        Me.NPracNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.NPracNoDataGridViewTextBoxColumn.Width = 75
        '
        'NPartnerNoDataGridViewTextBoxColumn
        '
        Me.NPartnerNoDataGridViewTextBoxColumn.DataPropertyName = "nPartnerNo"
        Me.NPartnerNoDataGridViewTextBoxColumn.HeaderText = "Partner No"
        Me.NPartnerNoDataGridViewTextBoxColumn.Name = "NPartnerNoDataGridViewTextBoxColumn"
        Me.NPartnerNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.NPartnerNoDataGridViewTextBoxColumn.Width = 75
        '
        'NSAMDONoDataGridViewTextBoxColumn
        '
        Me.NSAMDONoDataGridViewTextBoxColumn.DataPropertyName = "nSAMDONo"
        Me.NSAMDONoDataGridViewTextBoxColumn.HeaderText = "SAMDC No"
        Me.NSAMDONoDataGridViewTextBoxColumn.Name = "NSAMDONoDataGridViewTextBoxColumn"
        Me.NSAMDONoDataGridViewTextBoxColumn.ReadOnly = True
        Me.NSAMDONoDataGridViewTextBoxColumn.Width = 75
        '
        'FkValuesDiciplineDataGridViewTextBoxColumn
        '
        Me.FkValuesDiciplineDataGridViewTextBoxColumn.DataPropertyName = "fk_Values_Dicipline"
        Me.FkValuesDiciplineDataGridViewTextBoxColumn.HeaderText = "Dicipline"
        Me.FkValuesDiciplineDataGridViewTextBoxColumn.Name = "FkValuesDiciplineDataGridViewTextBoxColumn"
        Me.FkValuesDiciplineDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TTitleDataGridViewTextBoxColumn
        '
        Me.TTitleDataGridViewTextBoxColumn.DataPropertyName = "tTitle"
        Me.TTitleDataGridViewTextBoxColumn.HeaderText = "tTitle"
        Me.TTitleDataGridViewTextBoxColumn.Name = "TTitleDataGridViewTextBoxColumn"
        Me.TTitleDataGridViewTextBoxColumn.ReadOnly = True
        Me.TTitleDataGridViewTextBoxColumn.Visible = False
        '
        'TPracticeNameDataGridViewTextBoxColumn
        '
        Me.TPracticeNameDataGridViewTextBoxColumn.DataPropertyName = "tPracticeName"
        Me.TPracticeNameDataGridViewTextBoxColumn.HeaderText = "Practice Name"
        Me.TPracticeNameDataGridViewTextBoxColumn.Name = "TPracticeNameDataGridViewTextBoxColumn"
        Me.TPracticeNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TSurnameDataGridViewTextBoxColumn
        '
        Me.TSurnameDataGridViewTextBoxColumn.DataPropertyName = "tSurname"
        Me.TSurnameDataGridViewTextBoxColumn.HeaderText = "Surname"
        Me.TSurnameDataGridViewTextBoxColumn.Name = "TSurnameDataGridViewTextBoxColumn"
        Me.TSurnameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TInitialsDataGridViewTextBoxColumn
        '
        Me.TInitialsDataGridViewTextBoxColumn.DataPropertyName = "tInitials"
        Me.TInitialsDataGridViewTextBoxColumn.HeaderText = "tInitials"
        Me.TInitialsDataGridViewTextBoxColumn.Name = "TInitialsDataGridViewTextBoxColumn"
        Me.TInitialsDataGridViewTextBoxColumn.ReadOnly = True
        Me.TInitialsDataGridViewTextBoxColumn.Width = 50
        '
        'TLanguageDataGridViewTextBoxColumn
        '
        Me.TLanguageDataGridViewTextBoxColumn.DataPropertyName = "tLanguage"
        Me.TLanguageDataGridViewTextBoxColumn.HeaderText = "tLanguage"
        Me.TLanguageDataGridViewTextBoxColumn.Name = "TLanguageDataGridViewTextBoxColumn"
        Me.TLanguageDataGridViewTextBoxColumn.ReadOnly = True
        Me.TLanguageDataGridViewTextBoxColumn.Visible = False
        '
        'TIDDataGridViewTextBoxColumn
        '
        Me.TIDDataGridViewTextBoxColumn.DataPropertyName = "tID"
        Me.TIDDataGridViewTextBoxColumn.HeaderText = "tID"
        Me.TIDDataGridViewTextBoxColumn.Name = "TIDDataGridViewTextBoxColumn"
        Me.TIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.TIDDataGridViewTextBoxColumn.Visible = False
        '
        'TIDTypeDataGridViewTextBoxColumn
        '
        Me.TIDTypeDataGridViewTextBoxColumn.DataPropertyName = "tIDType"
        Me.TIDTypeDataGridViewTextBoxColumn.HeaderText = "tIDType"
        Me.TIDTypeDataGridViewTextBoxColumn.Name = "TIDTypeDataGridViewTextBoxColumn"
        Me.TIDTypeDataGridViewTextBoxColumn.ReadOnly = True
        Me.TIDTypeDataGridViewTextBoxColumn.Visible = False
        '
        'TCountryDataGridViewTextBoxColumn
        '
        Me.TCountryDataGridViewTextBoxColumn.DataPropertyName = "tCountry"
        Me.TCountryDataGridViewTextBoxColumn.HeaderText = "tCountry"
        Me.TCountryDataGridViewTextBoxColumn.Name = "TCountryDataGridViewTextBoxColumn"
        Me.TCountryDataGridViewTextBoxColumn.ReadOnly = True
        Me.TCountryDataGridViewTextBoxColumn.Visible = False
        '
        'TProvinceDataGridViewTextBoxColumn
        '
        Me.TProvinceDataGridViewTextBoxColumn.DataPropertyName = "tProvince"
        Me.TProvinceDataGridViewTextBoxColumn.HeaderText = "tProvince"
        Me.TProvinceDataGridViewTextBoxColumn.Name = "TProvinceDataGridViewTextBoxColumn"
        Me.TProvinceDataGridViewTextBoxColumn.ReadOnly = True
        Me.TProvinceDataGridViewTextBoxColumn.Visible = False
        '
        'TPlanCodeDataGridViewTextBoxColumn
        '
        Me.TPlanCodeDataGridViewTextBoxColumn.DataPropertyName = "tPlanCode"
        Me.TPlanCodeDataGridViewTextBoxColumn.HeaderText = "tPlanCode"
        Me.TPlanCodeDataGridViewTextBoxColumn.Name = "TPlanCodeDataGridViewTextBoxColumn"
        Me.TPlanCodeDataGridViewTextBoxColumn.ReadOnly = True
        Me.TPlanCodeDataGridViewTextBoxColumn.Visible = False
        '
        'TPayMethodDataGridViewTextBoxColumn
        '
        Me.TPayMethodDataGridViewTextBoxColumn.DataPropertyName = "tPayMethod"
        Me.TPayMethodDataGridViewTextBoxColumn.HeaderText = "tPayMethod"
        Me.TPayMethodDataGridViewTextBoxColumn.Name = "TPayMethodDataGridViewTextBoxColumn"
        Me.TPayMethodDataGridViewTextBoxColumn.ReadOnly = True
        Me.TPayMethodDataGridViewTextBoxColumn.Visible = False
        '
        'TBankDataGridViewTextBoxColumn
        '
        Me.TBankDataGridViewTextBoxColumn.DataPropertyName = "tBank"
        Me.TBankDataGridViewTextBoxColumn.HeaderText = "tBank"
        Me.TBankDataGridViewTextBoxColumn.Name = "TBankDataGridViewTextBoxColumn"
        Me.TBankDataGridViewTextBoxColumn.ReadOnly = True
        Me.TBankDataGridViewTextBoxColumn.Visible = False
        '
        'TBnkAccNameDataGridViewTextBoxColumn
        '
        Me.TBnkAccNameDataGridViewTextBoxColumn.DataPropertyName = "tBnkAccName"
        Me.TBnkAccNameDataGridViewTextBoxColumn.HeaderText = "tBnkAccName"
        Me.TBnkAccNameDataGridViewTextBoxColumn.Name = "TBnkAccNameDataGridViewTextBoxColumn"
        Me.TBnkAccNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.TBnkAccNameDataGridViewTextBoxColumn.Visible = False
        '
        'TBnkBranchDataGridViewTextBoxColumn
        '
        Me.TBnkBranchDataGridViewTextBoxColumn.DataPropertyName = "tBnkBranch"
        Me.TBnkBranchDataGridViewTextBoxColumn.HeaderText = "tBnkBranch"
        Me.TBnkBranchDataGridViewTextBoxColumn.Name = "TBnkBranchDataGridViewTextBoxColumn"
        Me.TBnkBranchDataGridViewTextBoxColumn.ReadOnly = True
        Me.TBnkBranchDataGridViewTextBoxColumn.Visible = False
        '
        'TBnkBranchCodeDataGridViewTextBoxColumn
        '
        Me.TBnkBranchCodeDataGridViewTextBoxColumn.DataPropertyName = "tBnkBranchCode"
        Me.TBnkBranchCodeDataGridViewTextBoxColumn.HeaderText = "tBnkBranchCode"
        Me.TBnkBranchCodeDataGridViewTextBoxColumn.Name = "TBnkBranchCodeDataGridViewTextBoxColumn"
        Me.TBnkBranchCodeDataGridViewTextBoxColumn.ReadOnly = True
        Me.TBnkBranchCodeDataGridViewTextBoxColumn.Visible = False
        '
        'TBnkAccNoDataGridViewTextBoxColumn
        '
        Me.TBnkAccNoDataGridViewTextBoxColumn.DataPropertyName = "tBnkAccNo"
        Me.TBnkAccNoDataGridViewTextBoxColumn.HeaderText = "tBnkAccNo"
        Me.TBnkAccNoDataGridViewTextBoxColumn.Name = "TBnkAccNoDataGridViewTextBoxColumn"
        Me.TBnkAccNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.TBnkAccNoDataGridViewTextBoxColumn.Visible = False
        '
        'TBnkAccTypeDataGridViewTextBoxColumn
        '
        Me.TBnkAccTypeDataGridViewTextBoxColumn.DataPropertyName = "tBnkAccType"
        Me.TBnkAccTypeDataGridViewTextBoxColumn.HeaderText = "tBnkAccType"
        Me.TBnkAccTypeDataGridViewTextBoxColumn.Name = "TBnkAccTypeDataGridViewTextBoxColumn"
        Me.TBnkAccTypeDataGridViewTextBoxColumn.ReadOnly = True
        Me.TBnkAccTypeDataGridViewTextBoxColumn.Visible = False
        '
        'DRegStartDateDataGridViewTextBoxColumn
        '
        Me.DRegStartDateDataGridViewTextBoxColumn.DataPropertyName = "dRegStartDate"
        Me.DRegStartDateDataGridViewTextBoxColumn.HeaderText = "dRegStartDate"
        Me.DRegStartDateDataGridViewTextBoxColumn.Name = "DRegStartDateDataGridViewTextBoxColumn"
        Me.DRegStartDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.DRegStartDateDataGridViewTextBoxColumn.Visible = False
        '
        'DRegEndDateDataGridViewTextBoxColumn
        '
        Me.DRegEndDateDataGridViewTextBoxColumn.DataPropertyName = "dRegEndDate"
        Me.DRegEndDateDataGridViewTextBoxColumn.HeaderText = "dRegEndDate"
        Me.DRegEndDateDataGridViewTextBoxColumn.Name = "DRegEndDateDataGridViewTextBoxColumn"
        Me.DRegEndDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.DRegEndDateDataGridViewTextBoxColumn.Visible = False
        '
        'DSusStartDateDataGridViewTextBoxColumn
        '
        Me.DSusStartDateDataGridViewTextBoxColumn.DataPropertyName = "dSusStartDate"
        Me.DSusStartDateDataGridViewTextBoxColumn.HeaderText = "dSusStartDate"
        Me.DSusStartDateDataGridViewTextBoxColumn.Name = "DSusStartDateDataGridViewTextBoxColumn"
        Me.DSusStartDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.DSusStartDateDataGridViewTextBoxColumn.Visible = False
        '
        'DSusEndDateDataGridViewTextBoxColumn
        '
        Me.DSusEndDateDataGridViewTextBoxColumn.DataPropertyName = "DSusEndDate"
        Me.DSusEndDateDataGridViewTextBoxColumn.HeaderText = "DSusEndDate"
        Me.DSusEndDateDataGridViewTextBoxColumn.Name = "DSusEndDateDataGridViewTextBoxColumn"
        Me.DSusEndDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.DSusEndDateDataGridViewTextBoxColumn.Visible = False
        '
        'TStatusDataGridViewTextBoxColumn
        '
        Me.TStatusDataGridViewTextBoxColumn.DataPropertyName = "tStatus"
        Me.TStatusDataGridViewTextBoxColumn.HeaderText = "tStatus"
        Me.TStatusDataGridViewTextBoxColumn.Name = "TStatusDataGridViewTextBoxColumn"
        Me.TStatusDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TLUPUserDataGridViewTextBoxColumn
        '
        Me.TLUPUserDataGridViewTextBoxColumn.DataPropertyName = "tLUPUser"
        Me.TLUPUserDataGridViewTextBoxColumn.HeaderText = "tLUPUser"
        Me.TLUPUserDataGridViewTextBoxColumn.Name = "TLUPUserDataGridViewTextBoxColumn"
        Me.TLUPUserDataGridViewTextBoxColumn.ReadOnly = True
        Me.TLUPUserDataGridViewTextBoxColumn.Visible = False
        '
        'TLUPDateDataGridViewTextBoxColumn
        '
        Me.TLUPDateDataGridViewTextBoxColumn.DataPropertyName = "tLUPDate"
        Me.TLUPDateDataGridViewTextBoxColumn.HeaderText = "tLUPDate"
        Me.TLUPDateDataGridViewTextBoxColumn.Name = "TLUPDateDataGridViewTextBoxColumn"
        Me.TLUPDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.TLUPDateDataGridViewTextBoxColumn.Visible = False
        '
        'FKAddressIDDataGridViewTextBoxColumn
        '
        Me.FKAddressIDDataGridViewTextBoxColumn.DataPropertyName = "FK_AddressID"
        Me.FKAddressIDDataGridViewTextBoxColumn.HeaderText = "FK_AddressID"
        Me.FKAddressIDDataGridViewTextBoxColumn.Name = "FKAddressIDDataGridViewTextBoxColumn"
        Me.FKAddressIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.FKAddressIDDataGridViewTextBoxColumn.Visible = False
        '
        'TVATNoDataGridViewTextBoxColumn
        '
        Me.TVATNoDataGridViewTextBoxColumn.DataPropertyName = "tVATNo"
        Me.TVATNoDataGridViewTextBoxColumn.HeaderText = "tVATNo"
        Me.TVATNoDataGridViewTextBoxColumn.Name = "TVATNoDataGridViewTextBoxColumn"
        Me.TVATNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.TVATNoDataGridViewTextBoxColumn.Visible = False
        '
        'TblMHCPBindingSource
        '
        Me.TblMHCPBindingSource.DataMember = "tblMHCP"
        Me.TblMHCPBindingSource.DataSource = Me.DsClaims
        '
        'DsClaims
        '
        Me.DsClaims.DataSetName = "dsClaims"
        Me.DsClaims.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tbGrpPracNo
        '
        Me.tbGrpPracNo.Location = New System.Drawing.Point(100, 18)
        Me.tbGrpPracNo.Name = "tbGrpPracNo"
        Me.tbGrpPracNo.Size = New System.Drawing.Size(80, 20)
        Me.tbGrpPracNo.TabIndex = 2
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Moccasin
        Me.GroupBox1.Controls.Add(Me.tbPracNo)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.tbGrpPracNo)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 17)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(820, 44)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Filter Options"
        '
        'tbPracNo
        '
        Me.tbPracNo.Location = New System.Drawing.Point(333, 18)
        Me.tbPracNo.Name = "tbPracNo"
        Me.tbPracNo.Size = New System.Drawing.Size(79, 20)
        Me.tbPracNo.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(237, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Personal Practice"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Group Practice"
        '
        'diaFindHCP
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(847, 389)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "diaFindHCP"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "diaFindHCP"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblMHCPBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClaims, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents TblMHCPTableAdapter1 As galbeRio.dsClaimsTableAdapters.tblMHCPTableAdapter
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSelect As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents NGrpPracNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NPracNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NPartnerNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NSAMDONoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FkValuesDiciplineDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TTitleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TPracticeNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TSurnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TInitialsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TLanguageDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TIDTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TCountryDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TProvinceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TPlanCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TPayMethodDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TBankDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TBnkAccNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TBnkBranchDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TBnkBranchCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TBnkAccNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TBnkAccTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DRegStartDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DRegEndDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DSusStartDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DSusEndDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TStatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TLUPUserDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TLUPDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FKAddressIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TVATNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TblMHCPBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsClaims As galbeRio.dsClaims
    Friend WithEvents tbGrpPracNo As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents tbPracNo As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
