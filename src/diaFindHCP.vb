''' <summary>
''' A lookup dialog that fills DsClaims.tblMHCP by group practice number, practice number or both,
''' and copies the selected row's two numbers into ClaimEntryVariables. A non-empty Tag preloads the
''' group practice box and runs its lookup on Load. Each box's Validating handler strips leading
''' zeros and picks one of three fills by which boxes hold text. OK and Cancel only set DialogResult
''' and close.
''' </summary>
Public Class diaFindHCP

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub diaFindHCP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Len(Me.Tag) > 0 Then
            Me.tbGrpPracNo.Text = Me.Tag
            ' Passing Nothing for the event arguments works because the handler never reads them.
            tbGrpPracNo_Validating(Me.tbGrpPracNo, Nothing)
        End If
    End Sub

    Private Sub tbGrpPracNo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tbGrpPracNo.Validating
        ' Stripping leading zeros makes "00123" query as "123"; an all-zero entry becomes empty
        ' and is then treated as blank.
        sender.text = sender.Text.trimstart("0"c)
        ' The three tests exclude each other, so at most one fill runs; with both boxes empty none
        ' runs and the grid keeps its previous rows.
        If Len(Me.tbGrpPracNo.Text) > 0 And Len(Me.tbPracNo.Text) > 0 Then
            Me.TblMHCPTableAdapter1.FillByTreatingDr(Me.DsClaims.tblMHCP, tbGrpPracNo.Text, tbPracNo.Text)
        End If
        If Len(Me.tbGrpPracNo.Text) = 0 And Len(Me.tbPracNo.Text) > 0 Then
            Me.TblMHCPTableAdapter1.FillByPracticeNo(Me.DsClaims.tblMHCP, tbPracNo.Text)
        End If
        If Len(Me.tbGrpPracNo.Text) > 0 And Len(Me.tbPracNo.Text) = 0 Then
            Me.TblMHCPTableAdapter1.FillByGroupPractice(Me.DsClaims.tblMHCP, sender.Text)
        End If
    End Sub

    Private Sub tbPracNo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tbPracNo.Validating
        sender.text = sender.Text.trimstart("0"c)
        If Len(Me.tbGrpPracNo.Text) > 0 And Len(Me.tbPracNo.Text) > 0 Then
            Me.TblMHCPTableAdapter1.FillByTreatingDr(Me.DsClaims.tblMHCP, tbGrpPracNo.Text, tbPracNo.Text)
        End If
        If Len(Me.tbGrpPracNo.Text) = 0 And Len(Me.tbPracNo.Text) > 0 Then
            Me.TblMHCPTableAdapter1.FillByPracticeNo(Me.DsClaims.tblMHCP, tbPracNo.Text)
        End If
        If Len(Me.tbGrpPracNo.Text) > 0 And Len(Me.tbPracNo.Text) = 0 Then
            Me.TblMHCPTableAdapter1.FillByGroupPractice(Me.DsClaims.tblMHCP, tbGrpPracNo.Text)
        End If
    End Sub

    Private Sub DataGridView1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged
        Dim iRow As Integer
        ' The row picked by its header is the selected one: Mono's grid selects it but, unlike .NET's,
        ' leaves the current row where it was (as in diaFindMember).
        If sender.SelectedRows.Count = 0 Then
            Exit Sub
        End If
        If sender.SelectedRows(0).selected = True Then
            iRow = sender.SelectedRows(0).Index
            ' Both values are rewritten on every selection change, so the last row selected wins,
            ' and Cancel leaves them as they were.
            ClaimEntryVariables.xGrpPracNo = sender.rows(iRow).cells("NGrpPracNoDataGridViewTextBoxColumn").value
            ClaimEntryVariables.xPracNo = sender.rows(iRow).cells("NPracNoDataGridViewTextBoxColumn").value
        End If
    End Sub
End Class
