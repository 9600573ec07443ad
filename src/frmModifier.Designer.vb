<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmModifier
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.colId = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colModifierCode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colValueInd = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colPercentageInd = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colPercentage = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colNHRPLamt = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colActiveDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colInactiveDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(466, 278)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 3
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
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colId, Me.colModifierCode, Me.colValueInd, Me.colPercentageInd, Me.colPercentage, Me.colNHRPLamt, Me.colActiveDate, Me.colInactiveDate})
        Me.DataGridView1.Location = New System.Drawing.Point(12, 40)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(600, 190)
        Me.DataGridView1.TabIndex = 0
        '
        'colId
        '
        Me.colId.DataPropertyName = "id"
        Me.colId.HeaderText = "id"
        Me.colId.Name = "colId"
        Me.colId.ReadOnly = True
        Me.colId.Visible = False
        '
        'colModifierCode
        '
        Me.colModifierCode.DataPropertyName = "tModifierCode"
        Me.colModifierCode.HeaderText = "Modifier Code"
        Me.colModifierCode.Name = "colModifierCode"
        Me.colModifierCode.ReadOnly = True
        Me.colModifierCode.Width = 80
        '
        'colValueInd
        '
        Me.colValueInd.DataPropertyName = "fValueInd"
        Me.colValueInd.HeaderText = "Value Ind"
        Me.colValueInd.Name = "colValueInd"
        Me.colValueInd.ReadOnly = True
        Me.colValueInd.Width = 70
        '
        'colPercentageInd
        '
        Me.colPercentageInd.DataPropertyName = "fPercentageInd"
        Me.colPercentageInd.HeaderText = "Percentage Flag"
        Me.colPercentageInd.Name = "colPercentageInd"
        Me.colPercentageInd.ReadOnly = True
        Me.colPercentageInd.Width = 70
        '
        'colPercentage
        '
        Me.colPercentage.DataPropertyName = "nPercentage"
        Me.colPercentage.HeaderText = "Percentage"
        Me.colPercentage.Name = "colPercentage"
        Me.colPercentage.ReadOnly = True
        Me.colPercentage.Width = 70
        '
        'colNHRPLamt
        '
        Me.colNHRPLamt.DataPropertyName = "nNHRPLamt"
        Me.colNHRPLamt.HeaderText = "NHRPLamt"
        Me.colNHRPLamt.Name = "colNHRPLamt"
        Me.colNHRPLamt.ReadOnly = True
        Me.colNHRPLamt.Width = 80
        '
        'colActiveDate
        '
        Me.colActiveDate.DataPropertyName = "dActiveDate"
        Me.colActiveDate.HeaderText = "Start Date"
        Me.colActiveDate.Name = "colActiveDate"
        Me.colActiveDate.ReadOnly = True
        Me.colActiveDate.Width = 80
        '
        'colInactiveDate
        '
        Me.colInactiveDate.DataPropertyName = "dInactiveDate"
        Me.colInactiveDate.HeaderText = "End Date"
        Me.colInactiveDate.Name = "colInactiveDate"
        Me.colInactiveDate.ReadOnly = True
        Me.colInactiveDate.Width = 80
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Label1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 247)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Claimed amount"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(110, 244)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(230, 247)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 13)
        Me.Label3.TabIndex = 6
        '
        'frmModifier
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(624, 319)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmModifier"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Choose a modifier"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents colId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colModifierCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colValueInd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colPercentageInd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colPercentage As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colNHRPLamt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colActiveDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colInactiveDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

End Class
