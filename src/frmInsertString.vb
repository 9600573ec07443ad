' Modal dialog that returns OK or Cancel via DialogResult and, when titled "Enter ICD Codes", runs
' CheckICD on the text as the box is left, enabling OK only on a pass.
Imports System.ComponentModel

Public Class frmInsertString
    Private Sub OK_Button_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) _
    Handles OK_Button.Click
        ' Setting DialogResult lets the ShowDialog caller see which button closed it.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) _
    Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub TextBox1_Validating(sender As System.Object, e As CancelEventArgs) Handles TextBox1.Validating
        Dim ValidICDCode As Boolean
        ValidICDCode = CheckICD(TextBox1.Text)
        ' Under any other title the text is never checked, so OK is left as it was.
        If Me.Text = "Enter ICD Codes" Then
            If ValidICDCode = True Then
                OK_Button.Enabled = True
                Label2.Visible = False
            Else
                ' e.Cancel is never set, so focus still moves on; OK stays disabled until a later
                ' pass.
                Label2.Visible = True
                Label2.Text = "Invalid ICD code entered"
                OK_Button.Enabled = False
            End If
        End If
    End Sub
End Class
