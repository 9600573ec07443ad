<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClaimEdit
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
        Dim Node1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Claims in Batch")
        Dim Node0 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Available Batches", New System.Windows.Forms.TreeNode() {Node1})
        Me.Tree1 = New System.Windows.Forms.TreeView()
        Me.DsClaims = New galbeRio.dsClaims()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.nLineNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tTariffCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FKClaimHeaderIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FKCLaimDetailIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FKErrorIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TErrCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NCountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TErrReasonDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TErrMsgDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DLogDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TLogUserDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TLogMachineDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tErrType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tModifierFlag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TblClaimErrBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.tbYear = New System.Windows.Forms.TextBox()
        Me.TblBatchSummaryTableAdapter1 = New galbeRio.dsClaimsTableAdapters.tblBatchSummaryTableAdapter()
        Me.TblClaimErrTableAdapter = New galbeRio.dsClaimsTableAdapters.tblClaimErrTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.DsClaims, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblClaimErrBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tree1
        '
        Me.Tree1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Tree1.BackColor = System.Drawing.SystemColors.Info
        Me.Tree1.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.DsClaims, "tblBatchSummary.tBatchNo", True))
        Me.Tree1.Location = New System.Drawing.Point(14, 86)
        Me.Tree1.Name = "Tree1"
        Node1.Name = "Node1"
        Node1.Text = "Claims in Batch"
        Node0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Node0.Checked = True
        Node0.Name = "Node0"
        Node0.Text = "Available Batches"
        Me.Tree1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {Node0})
        Me.Tree1.Size = New System.Drawing.Size(379, 583)
        Me.Tree1.TabIndex = 0
        '
        'DsClaims
        '
        Me.DsClaims.DataSetName = "dsClaims"
        Me.DsClaims.Locale = New System.Globalization.CultureInfo("")
        Me.DsClaims.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Location = New System.Drawing.Point(424, 14)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(772, 48)
        Me.Panel1.TabIndex = 1
        Me.Panel1.Visible = False
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(333, 0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(105, 48)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "Move to Posted"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(222, 0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(105, 48)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Delete Batch"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(111, 0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(105, 48)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Edit Errors"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(0, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(105, 48)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "View/Edit Claim"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowDrop = True
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridView1.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.nLineNo, Me.tTariffCode, Me.IdDataGridViewTextBoxColumn, Me.FKClaimHeaderIDDataGridViewTextBoxColumn, Me.FKCLaimDetailIDDataGridViewTextBoxColumn, Me.FKErrorIDDataGridViewTextBoxColumn, Me.TErrCodeDataGridViewTextBoxColumn, Me.NCountDataGridViewTextBoxColumn, Me.TErrReasonDataGridViewTextBoxColumn, Me.TErrMsgDataGridViewTextBoxColumn, Me.DLogDateDataGridViewTextBoxColumn, Me.TLogUserDataGridViewTextBoxColumn, Me.TLogMachineDataGridViewTextBoxColumn, Me.tErrType, Me.tModifierFlag})
        Me.DataGridView1.DataSource = Me.TblClaimErrBindingSource
        Me.DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.DataGridView1.Location = New System.Drawing.Point(424, 86)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(868, 584)
        Me.DataGridView1.TabIndex = 2
        Me.DataGridView1.Visible = False
        '
        'nLineNo
        '
        Me.nLineNo.DataPropertyName = "nLineNo"
        Me.nLineNo.HeaderText = "Claim Line No"
        Me.nLineNo.Name = "nLineNo"
        '
        'tTariffCode
        '
        Me.tTariffCode.HeaderText = "Tariff"
        Me.tTariffCode.Name = "tTariffCode"
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn.Visible = False
        '
        'FKClaimHeaderIDDataGridViewTextBoxColumn
        '
        Me.FKClaimHeaderIDDataGridViewTextBoxColumn.DataPropertyName = "FK_ClaimHeaderID"
        Me.FKClaimHeaderIDDataGridViewTextBoxColumn.HeaderText = "FK_ClaimHeaderID"
        Me.FKClaimHeaderIDDataGridViewTextBoxColumn.Name = "FKClaimHeaderIDDataGridViewTextBoxColumn"
        Me.FKClaimHeaderIDDataGridViewTextBoxColumn.Visible = False
        '
        'FKCLaimDetailIDDataGridViewTextBoxColumn
        '
        Me.FKCLaimDetailIDDataGridViewTextBoxColumn.DataPropertyName = "FK_CLaimDetailID"
        Me.FKCLaimDetailIDDataGridViewTextBoxColumn.HeaderText = "FK_CLaimDetailID"
        Me.FKCLaimDetailIDDataGridViewTextBoxColumn.Name = "FKCLaimDetailIDDataGridViewTextBoxColumn"
        Me.FKCLaimDetailIDDataGridViewTextBoxColumn.Visible = False
        '
        'FKErrorIDDataGridViewTextBoxColumn
        '
        Me.FKErrorIDDataGridViewTextBoxColumn.DataPropertyName = "FK_ErrorID"
        Me.FKErrorIDDataGridViewTextBoxColumn.HeaderText = "FK_ErrorID"
        Me.FKErrorIDDataGridViewTextBoxColumn.Name = "FKErrorIDDataGridViewTextBoxColumn"
        Me.FKErrorIDDataGridViewTextBoxColumn.Visible = False
        '
        'TErrCodeDataGridViewTextBoxColumn
        '
        Me.TErrCodeDataGridViewTextBoxColumn.DataPropertyName = "tErrCode"
        Me.TErrCodeDataGridViewTextBoxColumn.HeaderText = "Error Code"
        Me.TErrCodeDataGridViewTextBoxColumn.Name = "TErrCodeDataGridViewTextBoxColumn"
        '
        'NCountDataGridViewTextBoxColumn
        '
        Me.NCountDataGridViewTextBoxColumn.DataPropertyName = "nCount"
        Me.NCountDataGridViewTextBoxColumn.HeaderText = "nCount"
        Me.NCountDataGridViewTextBoxColumn.Name = "NCountDataGridViewTextBoxColumn"
        Me.NCountDataGridViewTextBoxColumn.Visible = False
        '
        'TErrReasonDataGridViewTextBoxColumn
        '
        Me.TErrReasonDataGridViewTextBoxColumn.DataPropertyName = "tErrReason"
        Me.TErrReasonDataGridViewTextBoxColumn.HeaderText = "Error Reason"
        Me.TErrReasonDataGridViewTextBoxColumn.Name = "TErrReasonDataGridViewTextBoxColumn"
        '
        'TErrMsgDataGridViewTextBoxColumn
        '
        Me.TErrMsgDataGridViewTextBoxColumn.DataPropertyName = "tErrMsg"
        Me.TErrMsgDataGridViewTextBoxColumn.HeaderText = "Error Message"
        Me.TErrMsgDataGridViewTextBoxColumn.Name = "TErrMsgDataGridViewTextBoxColumn"
        '
        'DLogDateDataGridViewTextBoxColumn
        '
        Me.DLogDateDataGridViewTextBoxColumn.DataPropertyName = "dLogDate"
        Me.DLogDateDataGridViewTextBoxColumn.HeaderText = "dLogDate"
        Me.DLogDateDataGridViewTextBoxColumn.Name = "DLogDateDataGridViewTextBoxColumn"
        '
        'TLogUserDataGridViewTextBoxColumn
        '
        Me.TLogUserDataGridViewTextBoxColumn.DataPropertyName = "tLogUser"
        Me.TLogUserDataGridViewTextBoxColumn.HeaderText = "tLogUser"
        Me.TLogUserDataGridViewTextBoxColumn.Name = "TLogUserDataGridViewTextBoxColumn"
        Me.TLogUserDataGridViewTextBoxColumn.Visible = False
        '
        'TLogMachineDataGridViewTextBoxColumn
        '
        Me.TLogMachineDataGridViewTextBoxColumn.DataPropertyName = "tLogMachine"
        Me.TLogMachineDataGridViewTextBoxColumn.HeaderText = "tLogMachine"
        Me.TLogMachineDataGridViewTextBoxColumn.Name = "TLogMachineDataGridViewTextBoxColumn"
        Me.TLogMachineDataGridViewTextBoxColumn.Visible = False
        '
        'tErrType
        '
        Me.tErrType.DataPropertyName = "tErrType"
        Me.tErrType.HeaderText = "Type"
        Me.tErrType.Name = "tErrType"
        '
        'tModifierFlag
        '
        Me.tModifierFlag.DataPropertyName = "id"
        Me.tModifierFlag.HeaderText = "Modifier"
        Me.tModifierFlag.Name = "tModifierFlag"
        Me.tModifierFlag.ReadOnly = True
        Me.tModifierFlag.Visible = False
        '
        'TblClaimErrBindingSource
        '
        Me.TblClaimErrBindingSource.DataMember = "tblClaimErr"
        Me.TblClaimErrBindingSource.DataSource = Me.DsClaims
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Info
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.tbYear)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(379, 68)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select Year to View"
        '
        'tbYear
        '
        Me.tbYear.Location = New System.Drawing.Point(29, 29)
        Me.tbYear.Name = "tbYear"
        Me.tbYear.Size = New System.Drawing.Size(59, 21)
        Me.tbYear.TabIndex = 0
        Me.tbYear.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TblBatchSummaryTableAdapter1
        '
        Me.TblBatchSummaryTableAdapter1.ClearBeforeFill = True
        '
        'TblClaimErrTableAdapter
        '
        Me.TblClaimErrTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label1.ForeColor = System.Drawing.Color.DarkRed
        Me.Label1.Location = New System.Drawing.Point(424, 69)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(276, 15)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "This claim might be subject to a Pre-Authorisation"
        Me.Label1.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(188, 27)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(185, 23)
        Me.ComboBox1.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(137, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Status"
        '
        'frmClaimEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(1284, 683)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Tree1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmClaimEdit"
        Me.Text = "Manage Available Batches"
        CType(Me.DsClaims, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblClaimErrBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TblBatchSummaryTableAdapter1 As galbeRio.dsClaimsTableAdapters.tblBatchSummaryTableAdapter
    Friend WithEvents Tree1 As System.Windows.Forms.TreeView
    Friend WithEvents DsClaims As galbeRio.dsClaims
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TblClaimErrBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblClaimErrTableAdapter As galbeRio.dsClaimsTableAdapters.tblClaimErrTableAdapter
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents tbYear As System.Windows.Forms.TextBox
    Friend WithEvents nLineNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tTariffCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FKClaimHeaderIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FKCLaimDetailIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FKErrorIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TErrCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NCountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TErrReasonDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TErrMsgDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DLogDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TLogUserDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TLogMachineDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tErrType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tModifierFlag As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox

End Class
