<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.EnterClaimsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnterPreAuthsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewClaimsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditClaimsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UploadClaimsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BatchControlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddNewBatchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewOpenBatchesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintLetterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManageModifiersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnterClaimsToolStripMenuItem, Me.EnterPreAuthsToolStripMenuItem, Me.ViewClaimsToolStripMenuItem, Me.EditClaimsToolStripMenuItem, Me.UploadClaimsToolStripMenuItem, Me.BatchControlToolStripMenuItem, Me.PrintLetterToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(4, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(655, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'EnterClaimsToolStripMenuItem
        '
        Me.EnterClaimsToolStripMenuItem.Name = "EnterClaimsToolStripMenuItem"
        Me.EnterClaimsToolStripMenuItem.Size = New System.Drawing.Size(85, 20)
        Me.EnterClaimsToolStripMenuItem.Text = "Enter Claims"
        '
        'EnterPreAuthsToolStripMenuItem
        '
        Me.EnterPreAuthsToolStripMenuItem.Name = "EnterPreAuthsToolStripMenuItem"
        Me.EnterPreAuthsToolStripMenuItem.Size = New System.Drawing.Size(99, 20)
        Me.EnterPreAuthsToolStripMenuItem.Text = "Enter Pre-Auths"
        '
        'ViewClaimsToolStripMenuItem
        '
        Me.ViewClaimsToolStripMenuItem.Name = "ViewClaimsToolStripMenuItem"
        Me.ViewClaimsToolStripMenuItem.Size = New System.Drawing.Size(83, 20)
        Me.ViewClaimsToolStripMenuItem.Text = "View Claims"
        '
        'EditClaimsToolStripMenuItem
        '
        Me.EditClaimsToolStripMenuItem.Name = "EditClaimsToolStripMenuItem"
        Me.EditClaimsToolStripMenuItem.Size = New System.Drawing.Size(78, 20)
        Me.EditClaimsToolStripMenuItem.Text = "Edit Claims"
        '
        'UploadClaimsToolStripMenuItem
        '
        Me.UploadClaimsToolStripMenuItem.Name = "UploadClaimsToolStripMenuItem"
        Me.UploadClaimsToolStripMenuItem.Size = New System.Drawing.Size(96, 20)
        Me.UploadClaimsToolStripMenuItem.Text = "Upload Claims"
        '
        'BatchControlToolStripMenuItem
        '
        Me.BatchControlToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddNewBatchToolStripMenuItem, Me.ViewOpenBatchesToolStripMenuItem})
        Me.BatchControlToolStripMenuItem.Name = "BatchControlToolStripMenuItem"
        Me.BatchControlToolStripMenuItem.Size = New System.Drawing.Size(92, 20)
        Me.BatchControlToolStripMenuItem.Text = "Batch Control"
        '
        'AddNewBatchToolStripMenuItem
        '
        Me.AddNewBatchToolStripMenuItem.Name = "AddNewBatchToolStripMenuItem"
        Me.AddNewBatchToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.AddNewBatchToolStripMenuItem.Text = "Add New Batch"
        '
        'ViewOpenBatchesToolStripMenuItem
        '
        Me.ViewOpenBatchesToolStripMenuItem.Name = "ViewOpenBatchesToolStripMenuItem"
        Me.ViewOpenBatchesToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.ViewOpenBatchesToolStripMenuItem.Text = "View Open Batches"
        '
        'PrintLetterToolStripMenuItem
        '
        Me.PrintLetterToolStripMenuItem.Name = "PrintLetterToolStripMenuItem"
        Me.PrintLetterToolStripMenuItem.Size = New System.Drawing.Size(77, 20)
        Me.PrintLetterToolStripMenuItem.Text = "Print Letter"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ManageModifiersToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(98, 20)
        Me.ToolStripMenuItem1.Text = "Administration"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem2.Text = "Update Member ID"
        '
        'ManageModifiersToolStripMenuItem
        '
        Me.ManageModifiersToolStripMenuItem.Name = "ManageModifiersToolStripMenuItem"
        Me.ManageModifiersToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.ManageModifiersToolStripMenuItem.Text = "Manage Modifiers"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(216, 85)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 1
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 211)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents EnterClaimsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnterPreAuthsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewClaimsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditClaimsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UploadClaimsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BatchControlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddNewBatchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewOpenBatchesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintLetterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ManageModifiersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
