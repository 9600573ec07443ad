Public Class diaFindMember

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub diaFindMember_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'incase getting param
        If Len(Me.Tag) > 0 Then
            tbMemberNo.Text = Me.Tag
            ' This passes Nothing for e, so the Validating handler must never read e.
            tbMemberNo_Validating(tbMemberNo, Nothing)
        Else

        End If

    End Sub

    Private Sub tbMemberNo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tbMemberNo.Validating
        'update list
        If Len(tbMemberNo.Text) > 0 Then
            ' ClearBeforeFill replaces earlier results instead of appending to them.
            LstMemberDependantTableAdapter.FillByMember(DsClaims.lstMemberDependant, tbMemberNo.Text)
        End If
    End Sub

    ''' <summary>
    ''' Tag works both ways: the member number passed in is replaced by the selected row's
    ''' MemberSchemeID, read by the hidden column's Name, so renaming that column breaks the
    ''' handback.
    ''' </summary>
    Private Sub DataGridView1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged

        'selct clicked
        ' The row picked by its header is the selected one: Mono's grid selects it but, unlike .NET's,
        ' leaves the current row where it was.
        If sender.SelectedRows.Count = 0 Then Exit Sub
        If (sender.SelectedRows(0).selected = True) Then
            'get selected row
            Dim currentRow As Integer = sender.SelectedRows(0).Index
            'get Member scheme id from row
            Me.Tag = sender.rows(currentRow).cells("MemberSchemeIDDataGridViewTextBoxColumn").value
        End If

    End Sub
End Class
