' Validates the claim form's header fields (member, treating practitioner and pay indicator), runs
' the member and practitioner picker dialogs, and checks for duplicate claim lines in the
' database. The member check works in two modes chosen by xMemberChanged: a typed member number is
' looked up by number, while a member picked from the dialog is reloaded by the row id held in
' xMemberSchemeID. Results land in DsClaims tables and in the form's labels and combo box.
' xPracType carries the treating practitioner's discipline to other code. The picker handlers set
' the shared fields first and then call the validation handlers directly, passing Nothing as the
' event args.
Imports RunClinicalRuleValidation
Imports iTooth_Reports

Partial Public Class frmClaim
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Errors are reported only through ErrMain and e is never read, so callers can pass Nothing; a
    ''' failed check leaves focus on the box but does not cancel the event.
    ''' </summary>
    Private Sub TMemberNoTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TMemberNoTextBox.Validating

        ' 0 means the checks so far passed, 1 means one failed; only 0 allows the database lookup
        ' below.
        Dim xValue As Integer
        If xMemberChanged = False Then
            'Get Selected Member
            If String.IsNullOrEmpty(TMemberNoTextBox.Text) Then
                ErrMain.SetError(sender, "The Member number field is mandatory")
                TMemberNoTextBox.Focus()
                xValue = 1
            Else
                ErrMain.SetError(sender, "")
                TblClaimDetailDataGridView.Enabled = True
                xValue = 0
            End If
            If xValue = 0 Then
                ' Refills tblMemScheme with every scheme row for this member number, so one member
                ' can yield several rows.
                TblMemSchemeTableAdapter1.FillByMemberNo(DsClaims.tblMemScheme, TMemberNoTextBox.Text)
                If DsClaims.tblMemScheme.Rows.Count = 0 Then
                    ErrMain.SetError(sender, "The Member Number is invalid - Please correct")
                    TMemberNoTextBox.Focus()
                    xValue = 1
                Else
                    ErrMain.SetError(sender, "")
                    ErrMain.SetError(Me.cb_Scheme, "")
                    If sender.text <> "8" Then 'Hack to get rid of fund 8 members
                        ' Takes the first returned row, so for a member in several schemes the
                        ' first row's scheme wins.
                        xMemberSchemeID = DsClaims.tblMemScheme.Rows(0).Item("id")
                        Label1.Text = DsClaims.tblMemScheme.Item(0).tMM_Title & " " & DsClaims.tblMemScheme.Item(0).tMM_Initials & " " & DsClaims.tblMemScheme.Item(0).tMM_Surname
                        cb_Scheme.SelectedValue = DsClaims.tblMemScheme.Rows(0).Item("FK_Schemeid")
                        ' Reruns scheme validation for the newly selected scheme, passing Nothing
                        ' as the event args.
                        cb_Scheme_Validating(Me.cb_Scheme, Nothing)
                        TblClaimDetailDataGridView.Enabled = True
                    Else
                        Dim xReturn As String, xReturnArr() As String
                        ' Looks up the scheme currently selected in cb_Scheme; the "|" separated
                        ' result is split and element 1 is compared with each row's tfund, so the
                        ' result must contain at least one "|".
                        xReturn = bdQuickFind(My.Settings.conEMED, "id", cb_Scheme.SelectedValue, "tblSchemeTable", "", "", "tSchemeName", Nothing)
                        xReturnArr = xReturn.Split("|")
                        ' Every matching row is applied in turn, so when several rows share the
                        ' fund the last one's values remain.
                        For Each Mem In DsClaims.tblMemScheme.Rows
                            If Mem.tfund = xReturnArr(1) Then
                                xMemberSchemeID = Mem.Item("id")
                                Label1.Text = Mem.item("tMM_Title") & " " & Mem.Item("tMM_Initials") & " " & Mem.Item("tMM_Surname")
                                cb_Scheme.SelectedValue = Mem.Item("FK_Schemeid")
                                cb_Scheme_Validating(Me.cb_Scheme, Nothing)
                                TblClaimDetailDataGridView.Enabled = True
                            End If

                        Next
                    End If
                    xValue = 0
                End If
            End If
        Else
            ' Picker path: xMemberSchemeID is a row id, so FillByID loads exactly that row, and
            ' the member number is copied back into the text box from it.
            ErrMain.SetError(Me.cb_Scheme, "")
            TblMemSchemeTableAdapter1.FillByID(DsClaims.tblMemScheme, xMemberSchemeID)
            Label1.Text = DsClaims.tblMemScheme.Item(0).tMM_Title & " " & DsClaims.tblMemScheme.Item(0).tMM_Initials & " " & DsClaims.tblMemScheme.Item(0).tMM_Surname
            TMemberNoTextBox.Text = DsClaims.tblMemScheme.Rows(0).Item("tMemNumber")
            cb_Scheme.SelectedValue = DsClaims.tblMemScheme.Rows(0).Item("FK_Schemeid")
        End If
    End Sub

    Private Sub Panel1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Panel1.Validating
        ' Leaving the panel re-runs the member check in whichever mode xMemberChanged selects.
        TMemberNoTextBox_Validating(TMemberNoTextBox, Nothing)
    End Sub

    ''' <summary>
    ''' Returns the tier of the strongest match as a string: "9" when the identical line, practice
    ''' included, is in lstClaimHeaderDetails; "8" when the same line under any practice is in
    ''' tblClaimHeaderDetails; "7" when date, member, dependant, tariff and tooth match regardless
    ''' of units and amount; otherwise "0". For example, the same member, dependant, date and tariff
    ''' with a different quantity fails the first two queries and returns "7".
    ''' </summary>
    Function CheckDup(ByVal xMember As String, ByVal xPractice As String, ByVal xDep As String, ByVal xServiceDT As Date, ByVal xTariff As String, ByVal xqty As Decimal, ByVal xAmt As Decimal, Optional ByVal xToothNo As String = "") As String
        'Check Duplicates of Member
        Dim strSQL As String, DBtables As String, strWHERE As String = String.Empty
        Dim DS1 As New DataSet, BCon As New SqlClient.SqlConnection(My.Settings.conEMED)
        Dim BDa As SqlClient.SqlDataAdapter, RecsFound As Integer

        ' An empty tooth number matches only rows with no tooth recorded, not rows for any tooth.
        If String.IsNullOrEmpty(xToothNo) Then
            strWHERE = " AND (tToothNo is Null or tToothNo = '')"
        Else
            strWHERE = " And tToothNo = @ToothNo"
        End If

        'Full Dup Match
        strSQL = " Where dServIn = @ServiceDT And tMemberNo = @Member And tDepNo = @Dep AND tPracticeNo = @Practice AND tTariffCode = @Tariff and nUnits = @Qty and tLineAmt = @Amt" & strWHERE
        DBtables = "Select Headerid, tBatchNo, tClaimNo, tMemberNo, tPracticeNo from lstClaimHeaderDetails " & strSQL
        BDa = New SqlClient.SqlDataAdapter(DBtables, BCon)
        With BDa.SelectCommand.Parameters
            .AddWithValue("@ServiceDT", xServiceDT)
            ' Nothing arguments are sent as empty strings so the equality tests still have a value
            ' to compare.
            .AddWithValue("@Member", If(xMember, ""))
            .AddWithValue("@Dep", If(xDep, ""))
            .AddWithValue("@Practice", If(xPractice, ""))
            .AddWithValue("@Tariff", If(xTariff, ""))
            .AddWithValue("@Qty", xqty)
            .AddWithValue("@Amt", xAmt)
            ' Added even when the tooth clause does not use it; unused parameters are harmless to
            ' the query.
            .AddWithValue("@ToothNo", If(xToothNo, ""))
        End With
        ' Each Fill appends to the same "tblClaimHeader" table, but a later query is reached only
        ' when that table is still empty, so each count reflects only its own query.
        BDa.Fill(DS1, "tblClaimHeader")
        RecsFound = DS1.Tables(0).Rows.Count
        If RecsFound > 0 Then
            Return 9
        End If

        strSQL = " Where dServIn = @ServiceDT And tMemberNo = @Member And tDepNo = @Dep AND tTariffCode = @Tariff and nUnits = @Qty and tLineAmt = @Amt" & strWHERE
        DBtables = "Select Headerid, tBatchNo, tClaimNo, tMemberNo, tPracticeNo from tblClaimHeaderDetails " & strSQL
        BDa.SelectCommand.CommandText = DBtables
        BDa.Fill(DS1, "tblClaimHeader")
        RecsFound = DS1.Tables(0).Rows.Count
        If RecsFound > 0 Then
            Return 8
        End If

        'Medium Dup Match
        strSQL = " Where dServIn = @ServiceDT And tMemberNo = @Member And tDepNo = @Dep AND tTariffCode = @Tariff" & strWHERE
        DBtables = "Select Headerid, tBatchNo, tClaimNo, tMemberNo, tPracticeNo from tblClaimHeaderDetails " & strSQL
        BDa.SelectCommand.CommandText = DBtables
        BDa.Fill(DS1, "tblClaimHeader")
        RecsFound = DS1.Tables(0).Rows.Count
        If RecsFound > 0 Then
            Return 7
        End If
        Return 0

    End Function


    Private Sub TblClaimDetailDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TblClaimDetailDataGridView.KeyDown
        If e.KeyCode = Keys.Escape Then

            Dim currentCell As DataGridViewCell = TblClaimDetailDataGridView.CurrentCell

            ' Only a cell already showing an error is reset; Escape on a valid cell does nothing
            ' here.
            If currentCell.ErrorText <> "" Then

                ' Reset the cell's value and error text.
                currentCell.Value = Nothing
                currentCell.ErrorText = ""

                ' Set a flag to indicate that cell validation is to be skiped
                ' when the cell is subsequently validated.
                xSkipCellValidation = True

                ' Move to a different cell, starting validation.
                TblClaimDetailDataGridView.CurrentCell = TblClaimDetailDataGridView.Rows(currentCell.RowIndex).Cells("dgvDepNo")
            End If

        End If
    End Sub

    ''' <summary>
    ''' Shared by both practitioner boxes, but only the treating practitioner is checked. It is
    ''' valid only within the group practice in TPracticeNoTextBox, so an empty group number fails
    ''' before any lookup.
    ''' </summary>
    Private Sub tTreatPracNo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TRefPracNoTextBox.Validating, tTreatPracNo.Validating
        ' The referral box shares this handler but is not checked.
        If sender Is TRefPracNoTextBox Then Exit Sub
        Dim xSender As String = sender.controls.Owner.Name
        ' Cleared first so xPracType holds a discipline only after a successful lookup.
        xPracType = String.Empty
        If Len(TPracticeNoTextBox.Text) > 0 Then
            ErrMain.SetError(sender, "")
            Label9.Visible = True
            ' Zero rows means the treating number is unknown or not linked to this group practice;
            ' both cases get the same message.
            TblMHCPTableAdapter1.FillByTreatingDr(DsClaims.tblMHCP, TPracticeNoTextBox.Text, tTreatPracNo.Text)
            If DsClaims.tblMHCP.Count > 0 Then
                Label3.Visible = True
                ' A row without a practice name is shown by the person's title, initials and
                ' surname instead.
                If Len(MNS(DsClaims.tblMHCP.Item(0).tPracticeName)) = 0 Then
                    Label9.Text = DsClaims.tblMHCP.Item(0).tTitle & " " & DsClaims.tblMHCP.Item(0).tInitials & " " & DsClaims.tblMHCP.Item(0).tSurname
                    Label3.Text = DsClaims.tblMHCP.Item(0).fk_Values_Dicipline
                    xPracType = Label3.Text
                Else
                    Label9.Text = DsClaims.tblMHCP.Item(0).tPracticeName
                    Label3.Text = DsClaims.tblMHCP.Item(0).fk_Values_Dicipline
                    xPracType = Label3.Text
                End If
                ' No pay status or anything other than "Member" selects index 0; only "Member"
                ' selects index 1.
                If DsClaims.tblMHCP.Item(0).tPayStatus Is Nothing Then
                    TPayIndListBox.SelectedIndex = 0
                Else
                    If DsClaims.tblMHCP.Item(0).tPayStatus.ToString = "Member" Then
                        TPayIndListBox.SelectedIndex = 1
                    Else
                        TPayIndListBox.SelectedIndex = 0
                    End If
                End If
                Label11.Text = GetNetworkLabel(TPracticeNoTextBox.Text, tTreatPracNo.Text)
                ErrMain.SetError(sender, "")
            Else
                Label3.Visible = False
                ErrMain.SetError(sender, "Mandatory field - Must be completed with a valid entry")
                Label9.Text = "Unknown Treating Practicioner or " & vbCrLf & "Treating Dr not part of the Group Practice"
                Label3.Text = String.Empty
                xPracType = Label3.Text
                ' e is Nothing when FillPractice calls this directly, so cancelling happens only
                ' for a real Validating event.
                If e IsNot Nothing Then e.Cancel = True
            End If
        Else
            ErrMain.SetError(sender, "Mandatory field - Must be completed with a valid entry")
            Label3.Text = String.Empty
            xPracType = Label3.Text
            If e IsNot Nothing Then e.Cancel = True
        End If
    End Sub

    Private Sub TPayIndListBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TPayIndListBox.Validating
        ' Accepts Y or N in either case after MNS; anything else keeps focus in the list.
        If MNS(TPayIndListBox.Text).ToUpper = "Y" Or MNS(TPayIndListBox.Text).ToUpper = "N" Then
            ErrMain.SetError(sender, "")
        Else
            ErrMain.SetError(sender, "Values must be Y or N")
            ' e is used without a Nothing check, so this handler must only be raised by the
            ' Validating event.
            e.Cancel = True
        End If
    End Sub
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Dim dia As New diaFindHCP
        ' Tag passes the current group practice number into the dialog.
        dia.Tag = TPracticeNoTextBox.Text
        dia.ShowDialog()
        If dia.DialogResult = Windows.Forms.DialogResult.OK Then
            ' xGrpPracNo and xPracNo are read only after OK, so they must be set by the time the
            ' dialog closes.
            TPracticeNoTextBox.Text = xGrpPracNo
            tTreatPracNo.Text = xPracNo
            Panel1_Validating(Panel1, Nothing)
            TRefNoTextBox_Validating(TRefNoTextBox, Nothing)
            NTotAmtTextBox.Focus()
        End If
        ' ShowDialog does not dispose the form, so it is disposed here on both OK and cancel.
        dia.Dispose()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Dim dia As New diaFindMember
        ' Tag carries the typed member number in; on OK it carries the chosen row id back out.
        dia.Tag = TMemberNoTextBox.Text
        dia.ShowDialog()
        If dia.DialogResult = Windows.Forms.DialogResult.OK Then
            xMemberSchemeID = dia.Tag
            ' Switches member validation into the reload-by-id mode.
            xMemberChanged = True
            TMemberNoTextBox_Validating(TMemberNoTextBox, Nothing)

        End If
        dia.Dispose()
    End Sub
    ''' <summary>
    ''' Loads the batch's group practice and, for a solo practice, fills in the treating
    ''' practitioner too.
    ''' </summary>
    Private Sub FillPractice(ByVal xBatchPrac As String)
        TPracticeNoTextBox.Text = xBatchPrac
        TblMHCPTableAdapter1.FillByGroupPractice(DsClaims.tblMHCP, xBatchPrac)
        If DsClaims.tblMHCP.Count > 0 Then
            If Len(MNS(DsClaims.tblMHCP.Item(0).tPracticeName)) = 0 Then
                Label8.Text = DsClaims.tblMHCP.Item(0).tTitle & " " & DsClaims.tblMHCP.Item(0).tInitials & " " & DsClaims.tblMHCP.Item(0).tSurname
                Label4.Text = DsClaims.tblMHCP.Item(0).fk_Values_Dicipline
            Else
                Label8.Text = DsClaims.tblMHCP.Item(0).tPracticeName
                Label4.Text = DsClaims.tblMHCP.Item(0).fk_Values_Dicipline
                Label4.Visible = True
            End If
            ' Treated as solo only when the group returns exactly one row whose group number
            ' equals its practitioner number; for example group 123 with a single row for
            ' practitioner 123 fills the treating box with 123 and takes both boxes out of the tab
            ' order.
            If DsClaims.tblMHCP.Item(0).nGrpPracNo = DsClaims.tblMHCP.Item(0).nPracNo And DsClaims.tblMHCP.Count = 1 Then
                tTreatPracNo.Text = DsClaims.tblMHCP.Item(0).nPracNo
                tTreatPracNo_Validating(tTreatPracNo, Nothing)
                tTreatPracNo.TabStop = False
                TPracticeNoTextBox.TabStop = False
            Else
                tTreatPracNo.Text = ""
                Label9.Text = ""
                tTreatPracNo.TabStop = True
                TPracticeNoTextBox.TabStop = True
            End If
        Else
            ' With no rows, the treating fields are cleared and both boxes stay in the tab order
            ' for manual entry.
            Label8.Text = "Unknown Practicioner"
            tTreatPracNo.Text = ""
            Label4.Text = ""
            Label9.Text = ""
            tTreatPracNo.TabStop = True
            TPracticeNoTextBox.TabStop = True
        End If
    End Sub


End Class
