<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddModifier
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TblTariffBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsTariffAdd = New galbeRio.dsTariffAdd()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TblTariffTableAdapter = New galbeRio.dsTariffAddTableAdapters.tblTariffTableAdapter()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TModifierCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TTariffCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DActiveDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DInactiveDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FValueIndDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.FPercentageIndDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NPercentageDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NNHRPLamtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NNHRPLMaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NNHRPLMinDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NSADAAmtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NSADAMaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NSADAMinDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TLogUserDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DLogDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TLogActivityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TSchemeCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tPracType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TblModifierBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblModifierTableAdapter = New galbeRio.dsTariffAddTableAdapters.tblModifierTableAdapter()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.TblSchemeTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsClaims = New galbeRio.dsClaims()
        Me.DsTariffAddBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblSchemeTableTableAdapter = New galbeRio.dsClaimsTableAdapters.tblSchemeTableTableAdapter()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnCopy = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.LstHCPTypesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsTariffAddBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.LstHCPTypesTableAdapter1 = New galbeRio.dsTariffAddTableAdapters.lstHCPTypesTableAdapter()
        CType(Me.TblTariffBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTariffAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblModifierBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblSchemeTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsClaims, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTariffAddBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.LstHCPTypesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTariffAddBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.TblTariffBindingSource
        Me.ComboBox1.DisplayMember = "tTariffCode"
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(330, 70)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(224, 24)
        Me.ComboBox1.TabIndex = 1
        Me.ComboBox1.ValueMember = "tTariffCode"
        '
        'TblTariffBindingSource
        '
        Me.TblTariffBindingSource.DataMember = "tblTariff"
        Me.TblTariffBindingSource.DataSource = Me.DsTariffAdd
        '
        'DsTariffAdd
        '
        Me.DsTariffAdd.DataSetName = "dsTariffAdd"
        Me.DsTariffAdd.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(37, 73)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(269, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Select Tariff for which modifier is required"
        '
        'TblTariffTableAdapter
        '
        Me.TblTariffTableAdapter.ClearBeforeFill = True
        '
        'DataGridView1
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Tan
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.TModifierCodeDataGridViewTextBoxColumn, Me.TTariffCodeDataGridViewTextBoxColumn, Me.DActiveDateDataGridViewTextBoxColumn, Me.DInactiveDateDataGridViewTextBoxColumn, Me.FValueIndDataGridViewTextBoxColumn, Me.FPercentageIndDataGridViewTextBoxColumn, Me.NPercentageDataGridViewTextBoxColumn, Me.NNHRPLamtDataGridViewTextBoxColumn, Me.NNHRPLMaxDataGridViewTextBoxColumn, Me.NNHRPLMinDataGridViewTextBoxColumn, Me.NSADAAmtDataGridViewTextBoxColumn, Me.NSADAMaxDataGridViewTextBoxColumn, Me.NSADAMinDataGridViewTextBoxColumn, Me.TLogUserDataGridViewTextBoxColumn, Me.DLogDateDataGridViewTextBoxColumn, Me.TLogActivityDataGridViewTextBoxColumn, Me.TSchemeCodeDataGridViewTextBoxColumn, Me.tPracType})
        Me.DataGridView1.DataSource = Me.TblModifierBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(40, 152)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(866, 255)
        Me.DataGridView1.TabIndex = 10
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        DataGridViewCellStyle3.Format = "N0"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.IdDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdDataGridViewTextBoxColumn.Visible = False
        '
        'TModifierCodeDataGridViewTextBoxColumn
        '
        Me.TModifierCodeDataGridViewTextBoxColumn.DataPropertyName = "tModifierCode"
        Me.TModifierCodeDataGridViewTextBoxColumn.HeaderText = "Modifier Code"
        Me.TModifierCodeDataGridViewTextBoxColumn.Name = "TModifierCodeDataGridViewTextBoxColumn"
        '
        'TTariffCodeDataGridViewTextBoxColumn
        '
        Me.TTariffCodeDataGridViewTextBoxColumn.DataPropertyName = "tTariffCode"
        Me.TTariffCodeDataGridViewTextBoxColumn.HeaderText = "Tariff Code"
        Me.TTariffCodeDataGridViewTextBoxColumn.Name = "TTariffCodeDataGridViewTextBoxColumn"
        '
        'DActiveDateDataGridViewTextBoxColumn
        '
        Me.DActiveDateDataGridViewTextBoxColumn.DataPropertyName = "dActiveDate"
        Me.DActiveDateDataGridViewTextBoxColumn.HeaderText = "Start Date"
        Me.DActiveDateDataGridViewTextBoxColumn.Name = "DActiveDateDataGridViewTextBoxColumn"
        '
        'DInactiveDateDataGridViewTextBoxColumn
        '
        Me.DInactiveDateDataGridViewTextBoxColumn.DataPropertyName = "dInactiveDate"
        Me.DInactiveDateDataGridViewTextBoxColumn.HeaderText = "End Date"
        Me.DInactiveDateDataGridViewTextBoxColumn.Name = "DInactiveDateDataGridViewTextBoxColumn"
        '
        'FValueIndDataGridViewTextBoxColumn
        '
        Me.FValueIndDataGridViewTextBoxColumn.DataPropertyName = "fValueInd"
        Me.FValueIndDataGridViewTextBoxColumn.HeaderText = "Value Ind"
        Me.FValueIndDataGridViewTextBoxColumn.Items.AddRange(New Object() {"Add", "Minus", "None", "Ortho"})
        Me.FValueIndDataGridViewTextBoxColumn.Name = "FValueIndDataGridViewTextBoxColumn"
        Me.FValueIndDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.FValueIndDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'FPercentageIndDataGridViewTextBoxColumn
        '
        Me.FPercentageIndDataGridViewTextBoxColumn.DataPropertyName = "fPercentageInd"
        Me.FPercentageIndDataGridViewTextBoxColumn.HeaderText = "Percentage Flag"
        Me.FPercentageIndDataGridViewTextBoxColumn.Name = "FPercentageIndDataGridViewTextBoxColumn"
        '
        'NPercentageDataGridViewTextBoxColumn
        '
        Me.NPercentageDataGridViewTextBoxColumn.DataPropertyName = "nPercentage"
        Me.NPercentageDataGridViewTextBoxColumn.HeaderText = "Percentage"
        Me.NPercentageDataGridViewTextBoxColumn.Name = "NPercentageDataGridViewTextBoxColumn"
        '
        'NNHRPLamtDataGridViewTextBoxColumn
        '
        Me.NNHRPLamtDataGridViewTextBoxColumn.DataPropertyName = "nNHRPLamt"
        Me.NNHRPLamtDataGridViewTextBoxColumn.HeaderText = "NHRPLamt"
        Me.NNHRPLamtDataGridViewTextBoxColumn.Name = "NNHRPLamtDataGridViewTextBoxColumn"
        Me.NNHRPLamtDataGridViewTextBoxColumn.Visible = False
        '
        'NNHRPLMaxDataGridViewTextBoxColumn
        '
        Me.NNHRPLMaxDataGridViewTextBoxColumn.DataPropertyName = "nNHRPLMax"
        Me.NNHRPLMaxDataGridViewTextBoxColumn.HeaderText = "nNHRPLMax"
        Me.NNHRPLMaxDataGridViewTextBoxColumn.Name = "NNHRPLMaxDataGridViewTextBoxColumn"
        Me.NNHRPLMaxDataGridViewTextBoxColumn.Visible = False
        '
        'NNHRPLMinDataGridViewTextBoxColumn
        '
        Me.NNHRPLMinDataGridViewTextBoxColumn.DataPropertyName = "nNHRPLMin"
        Me.NNHRPLMinDataGridViewTextBoxColumn.HeaderText = "nNHRPLMin"
        Me.NNHRPLMinDataGridViewTextBoxColumn.Name = "NNHRPLMinDataGridViewTextBoxColumn"
        Me.NNHRPLMinDataGridViewTextBoxColumn.Visible = False
        '
        'NSADAAmtDataGridViewTextBoxColumn
        '
        Me.NSADAAmtDataGridViewTextBoxColumn.DataPropertyName = "nSADAAmt"
        Me.NSADAAmtDataGridViewTextBoxColumn.HeaderText = "nSADAAmt"
        Me.NSADAAmtDataGridViewTextBoxColumn.Name = "NSADAAmtDataGridViewTextBoxColumn"
        Me.NSADAAmtDataGridViewTextBoxColumn.Visible = False
        '
        'NSADAMaxDataGridViewTextBoxColumn
        '
        Me.NSADAMaxDataGridViewTextBoxColumn.DataPropertyName = "nSADAMax"
        Me.NSADAMaxDataGridViewTextBoxColumn.HeaderText = "nSADAMax"
        Me.NSADAMaxDataGridViewTextBoxColumn.Name = "NSADAMaxDataGridViewTextBoxColumn"
        Me.NSADAMaxDataGridViewTextBoxColumn.Visible = False
        '
        'NSADAMinDataGridViewTextBoxColumn
        '
        Me.NSADAMinDataGridViewTextBoxColumn.DataPropertyName = "nSADAMin"
        Me.NSADAMinDataGridViewTextBoxColumn.HeaderText = "nSADAMin"
        Me.NSADAMinDataGridViewTextBoxColumn.Name = "NSADAMinDataGridViewTextBoxColumn"
        Me.NSADAMinDataGridViewTextBoxColumn.Visible = False
        '
        'TLogUserDataGridViewTextBoxColumn
        '
        Me.TLogUserDataGridViewTextBoxColumn.DataPropertyName = "tLogUser"
        Me.TLogUserDataGridViewTextBoxColumn.HeaderText = "tLogUser"
        Me.TLogUserDataGridViewTextBoxColumn.Name = "TLogUserDataGridViewTextBoxColumn"
        Me.TLogUserDataGridViewTextBoxColumn.Visible = False
        '
        'DLogDateDataGridViewTextBoxColumn
        '
        Me.DLogDateDataGridViewTextBoxColumn.DataPropertyName = "dLogDate"
        Me.DLogDateDataGridViewTextBoxColumn.HeaderText = "dLogDate"
        Me.DLogDateDataGridViewTextBoxColumn.Name = "DLogDateDataGridViewTextBoxColumn"
        Me.DLogDateDataGridViewTextBoxColumn.Visible = False
        '
        'TLogActivityDataGridViewTextBoxColumn
        '
        Me.TLogActivityDataGridViewTextBoxColumn.DataPropertyName = "tLogActivity"
        Me.TLogActivityDataGridViewTextBoxColumn.HeaderText = "tLogActivity"
        Me.TLogActivityDataGridViewTextBoxColumn.Name = "TLogActivityDataGridViewTextBoxColumn"
        Me.TLogActivityDataGridViewTextBoxColumn.Visible = False
        '
        'TSchemeCodeDataGridViewTextBoxColumn
        '
        Me.TSchemeCodeDataGridViewTextBoxColumn.DataPropertyName = "tSchemeCode"
        Me.TSchemeCodeDataGridViewTextBoxColumn.HeaderText = "Scheme code"
        Me.TSchemeCodeDataGridViewTextBoxColumn.Name = "TSchemeCodeDataGridViewTextBoxColumn"
        Me.TSchemeCodeDataGridViewTextBoxColumn.Visible = False
        '
        'tPracType
        '
        Me.tPracType.DataPropertyName = "tPracType"
        Me.tPracType.HeaderText = "Practice Type"
        Me.tPracType.Name = "tPracType"
        '
        'TblModifierBindingSource
        '
        Me.TblModifierBindingSource.DataMember = "tblModifier"
        Me.TblModifierBindingSource.DataSource = Me.DsTariffAdd
        '
        'TblModifierTableAdapter
        '
        Me.TblModifierTableAdapter.ClearBeforeFill = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(37, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(287, 17)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Select Scheme for which modifier is required"
        '
        'ComboBox2
        '
        Me.ComboBox2.DataSource = Me.TblSchemeTableBindingSource
        Me.ComboBox2.DisplayMember = "tSchemeName"
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(330, 40)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(224, 24)
        Me.ComboBox2.TabIndex = 0
        Me.ComboBox2.ValueMember = "tSchemeCode"
        '
        'TblSchemeTableBindingSource
        '
        Me.TblSchemeTableBindingSource.DataMember = "tblSchemeTable"
        Me.TblSchemeTableBindingSource.DataSource = Me.DsClaims
        '
        'DsClaims
        '
        Me.DsClaims.DataSetName = "dsClaims"
        Me.DsClaims.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsTariffAddBindingSource
        '
        Me.DsTariffAddBindingSource.DataSource = Me.DsTariffAdd
        Me.DsTariffAddBindingSource.Position = 0
        '
        'TblSchemeTableTableAdapter
        '
        Me.TblSchemeTableTableAdapter.ClearBeforeFill = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 468)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(936, 22)
        Me.StatusStrip1.TabIndex = 6
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.Color.OrangeRed
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Arial", 9.6!)
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(799, 414)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(107, 49)
        Me.btnSave.TabIndex = 100
        Me.btnSave.Text = "Save All"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnCopy
        '
        Me.btnCopy.Location = New System.Drawing.Point(677, 414)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(107, 49)
        Me.btnCopy.TabIndex = 101
        Me.btnCopy.Text = "Copy Current Row"
        Me.btnCopy.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(552, 414)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(107, 49)
        Me.btnDelete.TabIndex = 102
        Me.btnDelete.Text = "Delete Current Row"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(426, 414)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(107, 49)
        Me.btnCancel.TabIndex = 103
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(37, 103)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(269, 17)
        Me.Label3.TabIndex = 104
        Me.Label3.Text = "Select Tariff for which modifier is required"
        '
        'ComboBox3
        '
        Me.ComboBox3.DataSource = Me.LstHCPTypesBindingSource
        Me.ComboBox3.DisplayMember = "tPickList"
        Me.ComboBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(330, 100)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(576, 24)
        Me.ComboBox3.TabIndex = 105
        Me.ComboBox3.ValueMember = "Des1"
        '
        'LstHCPTypesBindingSource
        '
        Me.LstHCPTypesBindingSource.DataMember = "lstHCPTypes"
        Me.LstHCPTypesBindingSource.DataSource = Me.DsTariffAdd
        '
        'DsTariffAddBindingSource1
        '
        Me.DsTariffAddBindingSource1.DataSource = Me.DsTariffAdd
        Me.DsTariffAddBindingSource1.Position = 0
        '
        'LstHCPTypesTableAdapter1
        '
        Me.LstHCPTypesTableAdapter1.ClearBeforeFill = True
        '
        'frmAddModifier
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(936, 490)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnCopy)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Name = "frmAddModifier"
        Me.Text = "iTooth - Manage modifiers"
        CType(Me.TblTariffBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTariffAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblModifierBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblSchemeTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsClaims, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTariffAddBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.LstHCPTypesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTariffAddBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DsTariffAdd As galbeRio.dsTariffAdd
    Friend WithEvents TblTariffBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblTariffTableAdapter As galbeRio.dsTariffAddTableAdapters.tblTariffTableAdapter
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TblModifierBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblModifierTableAdapter As galbeRio.dsTariffAddTableAdapters.tblModifierTableAdapter
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents DsTariffAddBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsClaims As galbeRio.dsClaims
    Friend WithEvents TblSchemeTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblSchemeTableTableAdapter As galbeRio.dsClaimsTableAdapters.tblSchemeTableTableAdapter
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCopy As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents LstHCPTypesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsTariffAddBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents LstHCPTypesTableAdapter1 As galbeRio.dsTariffAddTableAdapters.lstHCPTypesTableAdapter
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TModifierCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TTariffCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DActiveDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DInactiveDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FValueIndDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents FPercentageIndDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NPercentageDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NNHRPLamtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NNHRPLMaxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NNHRPLMinDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NSADAAmtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NSADAMaxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NSADAMinDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TLogUserDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DLogDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TLogActivityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TSchemeCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tPracType As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
