' Saves the claim viewer's header and detail edits and checks the practice, treating practitioner,
' reference, pay indicator and TextBox8 fields. The Validating handlers only record error texts on
' ErrMain. SaveData reads those texts and any grid row error, and any error rolls back both
' tables. Otherwise it drops rows that hold their original values, asks for confirmation, stamps
' and writes the header and then the details, and offers to rerun clinical validation and scheme
' limitations. The practitioner checks share DsClaims.tblMHCP, which each fill reloads, and the
' treating check queries by tbPracticeNo.Text, so the practice check runs first, as
' PictureBox2_Click does.
Imports System.Data.SqlClient

Partial Public Class frmClaimViewer
    Inherits System.Windows.Forms.Form

#Region "Save Data"

    Private Sub SaveData(Optional ByVal xID As Integer = 0)
        Dim ErrStr As String = String.Empty
        Dim tmp As Boolean = False
        Me.Validate()
        'test if all fieds are alright
        For Each ctl As TabPage In TabControl1.TabPages
            ' Only direct children of each tab page are scanned, and only the first error text
            ' found is kept.
            ' A copy of the list: Mono's ErrorProvider adds its icon to the parent when asked.
            For Each Ctr As Control In ctl.Controls.Cast(Of Control).ToList()
                If ErrStr = "" Then
                    ErrStr = ErrMain.GetError(Ctr)
                End If
            Next
        Next

        Dim x As String
        Try
            x = DataGridView2.CurrentRow.Index
        Catch ex As Exception
            Dim tmpErr As String = Nothing
        End Try

        ' Grid rows are checked only when no control error was found, and any row error text
        ' becomes the generic "Datagridview Error".
        If String.IsNullOrEmpty(ErrStr) And Me.Disposing = False Then
            For Each row As DataGridViewRow In DataGridView2.Rows

                Try
                    Dim rowIndex As Integer = row.Index
                    If Not String.IsNullOrEmpty(row.ErrorText) Then
                        ErrStr = "Datagridview Error"
                    End If
                Catch ex As Exception
                    MsgBox(ex.ToString)
                End Try
            Next
        End If


        ' On any error, every unsaved header and detail change is rolled back, not just the faulty
        ' field, and ErrMain.Clear removes the error texts this check reads.
        If ErrStr <> "" Then
            MsgBox("Ooops there are errors, the data changes has not been saved")
            With DsClaims
                .tblClaimHeader.RejectChanges()
                .tblClaimDetail.RejectChanges()
            End With
            ErrMain.Clear()

        Else
            Me.Validate()
            TblClaimHeaderBindingSource.EndEdit()
            ' Mono's bound boxes and grid cells write back every value they showed, edited or not, an
            ' empty one as "" (.NET only an edited one); a row still holding its original values has
            ' no change.
            For Each r As DataRow In DsClaims.tblClaimHeader.Select("", "", DataViewRowState.ModifiedCurrent).Concat(DsClaims.tblClaimDetail.Select("", "", DataViewRowState.ModifiedCurrent))
                ' A column counts as unchanged when it equals its original or both values print as
                ' "". For example, an original DBNull and a current "" fail Equals but both give
                ' "" from ToString. When every column matches, the row reverts to Unchanged, so
                ' HasChanges below ignores it.
                If r.Table.Columns.Cast(Of DataColumn).All(Function(c) r(c).Equals(r(c, DataRowVersion.Original)) Or (r(c).ToString = "" And r(c, DataRowVersion.Original).ToString = "")) Then r.RejectChanges()
            Next

            ' HasChanges covers both tables, so a detail-only change also brings up this prompt
            ' and gets the header stamped with the user, the time and "Changed".
            If DsClaims.HasChanges() Then
                If MessageBox.Show("Changes has been made - Select Cancel if you do not want to save the changes", "ITooth Messages", MessageBoxButtons.OKCancel) = Windows.Forms.DialogResult.Cancel Then
                    With DsClaims
                        ' Cancel rolls back both header and detail edits.
                        .tblClaimHeader.RejectChanges()
                        .tblClaimDetail.RejectChanges()
                    End With
                    Exit Sub
                Else
                    'do the following

                    TblClaimHeaderBindingSource.Current.row.item("tLastUser") = My.User.Name
                    TblClaimHeaderBindingSource.Current.row.item("dLastUpdate") = Now()
                    TblClaimHeaderBindingSource.Current.row.item("tStatus") = "Changed"

                    ' The stamps just set leave the current header row modified, so this Update
                    ' writes it even when only details changed.
                    Me.TblClaimHeaderTableAdapter.Update(DsClaims.tblClaimHeader)

                    ' tmp records that the header was written, and only then is the recalculation
                    ' offered.
                    tmp = True
                End If
            End If

            ' Detail edits still open are committed only here, after the prompt. Whatever the
            ' dataset still holds is then written, and an SqlException is shown as a message
            ' rather than stopping the method.
            Me.TblClaimDetailBindingSource.EndEdit()
            If DsClaims.HasChanges Then


                Try
                    Me.TblClaimDetailTableAdapter.Update(DsClaims.tblClaimDetail)
                Catch ex As SqlException
                    MsgBox("Could not save the recored beacuse of the following error: - " + ex.Message)
                End Try
            End If

            If tmp = True Then
                tmp = False
                Dim pMsg As DialogResult = MsgBox("You probably need to recalulate the clinical rejections and scheme limitations, Click Yes to recalcuate now", MsgBoxStyle.YesNo)
                If pMsg = Windows.Forms.DialogResult.Yes Then
                    ' The claim ID comes from the bound text box through an implicit conversion to
                    ' Integer.
                    Dim xCID As Integer = IDTextBox.Text
                    Call RunClinicalRuleValidation.ClinValidation.RunClinValidation(My.Settings.conEMED, "", xCID, True, 0, Nothing, Nothing, Nothing)

                    Try
                        ' bdQuickFind returns "|"-separated text, and its second field is read as
                        ' the claim's scheme table ID.
                        Dim tmpStr As String = MySundryCodeClass.bdQuickFind(My.Settings.conEMED, "id", xCID, "tblClaimHeader", "", "", "FK_SchemeID", Nothing)
                        Dim range As Object = tmpStr.Split("|")
                        Dim rSchemeTableID As Integer = range(1)
                        Dim tmpSchemeName As String = MySundryCodeClass.bdQuickFind(My.Settings.conEMED, "id", rSchemeTableID, "tblSchemeTable", "", "", "tSchemeName", "tSchemeCode")
                        range = tmpSchemeName.Split("|")
                        If range.length > 1 Then
                            ' Scheme limitations run only when the third field of the scheme
                            ' lookup compares equal to 10 or 12.
                            If range(2) = 10 Or range(2) = 12 Then

                                Call RunClinicalRuleValidation.SchemeLimitations.RunSchemeLimitiations(My.Settings.conEMED, "", xCID)

                            End If
                        End If
                    Catch ex As Exception
                        ' A failure anywhere in the lookups or the limitations run is shown in a
                        ' message box and the save still completes.
                        MsgBox("Error in doing Scheme limitations - See Message " & vbCrLf & ex.Message)
                    End Try

                End If

            End If


        End If

    End Sub

#End Region

    Private Sub TextBox6_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox6.Validating


        ' Setting the error to "" clears it, so SaveData sees no error text for this box.
        If Len(TextBox6.Text) = 0 Then
            ErrMain.SetError(TextBox6, "Reference can not be blank")
        Else
            ErrMain.SetError(TextBox6, "")
        End If
    End Sub

    Private Sub tbPracticeNo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tbPracticeNo.Validating
        If Len(tbPracticeNo.Text) > 0 Then
            ErrMain.SetError(sender, "")
            ' The group practice's rows go into the shared tblMHCP, which tbTreatingNo_Validating
            ' fills again afterwards.
            Me.TblMHCPTableAdapter1.FillByGroupPractice(Me.DsClaims.tblMHCP, tbPracticeNo.Text)
            If Me.DsClaims.tblMHCP.Count > 0 Then
                ErrMain.SetError(tbPracticeNo, "")
                ' Exactly one row whose group number equals its practice number is treated as a
                ' solo practice. For example, a single row with both numbers 123 fills
                ' tbTreatingNo with 123 and validates it. In every other case the treating number
                ' is blanked so that one must be chosen.
                If Me.DsClaims.tblMHCP(0).nGrpPracNo = Me.DsClaims.tblMHCP(0).nPracNo And Me.DsClaims.tblMHCP.Count = 1 Then
                    tbTreatingNo.Text = Me.DsClaims.tblMHCP(0).nPracNo
                    Call tbTreatingNo_Validating(tbTreatingNo, Nothing)

                Else
                    tbTreatingNo.Text = ""
                End If


            Else
                ErrMain.SetError(tbPracticeNo, "Practice not found")
                tbTreatingNo.Text = ""

            End If


        Else
            ' Here sender is tbPracticeNo, whether the call comes from the event or from
            ' PictureBox2_Click.
            ErrMain.SetError(sender, "Practice Number can not be nothing")
            tbTreatingNo.Text = ""

        End If

    End Sub

    ''' <summary>
    ''' The treating practitioner must belong to the group practice in tbPracticeNo; Label18 shows
    ''' the one found, or why none was. Like the other checks here it only sets an error, so
    ''' tbPracticeNo_Validating can call it with e = Nothing.
    ''' </summary>
    Private Sub tbTreatingNo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tbTreatingNo.Validating
        Me.TblMHCPTableAdapter1.FillByTreatingDr(Me.DsClaims.tblMHCP, tbPracticeNo.Text, tbTreatingNo.Text)
        If Me.DsClaims.tblMHCP.Count > 0 Then
            ErrMain.SetError(tbTreatingNo, "")
            ' The practice name is shown when it is present, otherwise the title, initials and
            ' surname, with the discipline on a second line.
            If Len(Me.DsClaims.tblMHCP(0).tPracticeName) = 0 Then
                Label18.Text = Me.DsClaims.tblMHCP(0).tTitle & " " & Me.DsClaims.tblMHCP(0).tInitials & " " & Me.DsClaims.tblMHCP(0).tSurname
            Else
                Label18.Text = Me.DsClaims.tblMHCP(0).tPracticeName
            End If
            Label18.Text = Label18.Text & vbCrLf & Me.DsClaims.tblMHCP(0).fk_Values_Dicipline
        Else
            ErrMain.SetError(tbTreatingNo, "Unknown Treating Practicioner or Treating Dr not part of the Group Practice")
            Label18.Text = "Unknown Treating Practicioner or " & vbCrLf & "Treating Dr not part of the Group Practice"
        End If
        Label18.Visible = True
    End Sub

    Private Sub TextBox9_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox9.Validating
        ' The pay indicator box is upper case and accepts only Y or N.
        If TextBox9.Text = "Y" Or TextBox9.Text = "N" Then
            ErrMain.SetError(TextBox9, "")
        Else
            ErrMain.SetError(TextBox9, "Values must be Y or N")
        End If
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Dim dia As New diaFindHCP
        ' The dialog receives the current practice number through Tag, and the chosen numbers come
        ' back through ClaimEntryVariables.
        dia.Tag = tbPracticeNo.Text
        dia.ShowDialog()
        If dia.DialogResult = Windows.Forms.DialogResult.OK Then
            ' The group check blanks the treating number of a group with several doctors, so the
            ' chosen doctor is set after it.
            tbPracticeNo.Text = ClaimEntryVariables.xGrpPracNo
            tbPracticeNo_Validating(tbPracticeNo, Nothing)
            tbTreatingNo.Text = ClaimEntryVariables.xPracNo
            tbTreatingNo_Validating(tbTreatingNo, Nothing)
            ' Mono's EndCurrentEdit pulls no binding, and the boxes may never be left: written here.
            tbPracticeNo.DataBindings("Text").WriteValue()
            tbTreatingNo.DataBindings("Text").WriteValue()
        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is released here.
        dia.Dispose()
    End Sub

    Private Sub TextBox8_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox8.Validating

        If Len(TextBox8.Text) > 0 Then

            ' This also reloads the shared tblMHCP, here by practice number alone.
            Me.TblMHCPTableAdapter1.FillByPracticeNo(Me.DsClaims.tblMHCP, sender.text)

            ' When the text is empty nothing is done, so any error set earlier for this box stays
            ' in place and still blocks SaveData.
            If Me.DsClaims.tblMHCP.Rows.Count > 0 Then
                ErrMain.SetError(TextBox8, "")
            Else

                ErrMain.SetError(TextBox8, "Practise not found")

            End If
        Else

        End If

    End Sub
End Class
