' Validates the claim-entry form's header fields against the database and checks a new claim line
' for duplicates. The practice, scheme, control-amount and account-number handlers report problems
' through the ErrMain provider, and several cancel Validating so focus stays on the field; some
' call other validators such as tTreatPracNo_Validating directly. The scheme handlers share state
' through ErrMain: an error left on cb_Scheme makes its next Validating cancel at once. The two
' duplicate checks walk each stored claim header and its detail lines and return a pipe-joined
' string that starts with a match code. GetClaimNo works out the next free claim number in a batch
' from the claims already stored.
Imports System.Data.SqlClient
Imports System.ComponentModel

Partial Public Class frmClaim
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Looks the practice up as a group practice and fills the name and discipline labels from the
    ''' first returned row. An empty or unknown number cancels validation, so focus stays on the
    ''' box.
    ''' </summary>
    Private Sub TPracticeNoTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TPracticeNoTextBox.Validating
        If Len(TPracticeNoTextBox.Text) > 0 Then
            ErrMain.SetError(sender, "")
            TblMHCPTableAdapter1.FillByGroupPractice(DsClaims.tblMHCP, TPracticeNoTextBox.Text)
            If DsClaims.tblMHCP.Count > 0 Then
                ' When the practice name is empty after MNS, the label shows title, initials and
                ' surname joined by single spaces instead.
                If Len(MySundryCodeClass.MNS(DsClaims.tblMHCP(0).tPracticeName)) = 0 Then
                    Label8.Text = DsClaims.tblMHCP(0).tTitle & " " & DsClaims.tblMHCP(0).tInitials & " " & DsClaims.tblMHCP(0).tSurname
                    Label4.Text = DsClaims.tblMHCP(0).fk_Values_Dicipline
                Else
                    Label8.Text = DsClaims.tblMHCP(0).tPracticeName
                    Label4.Text = DsClaims.tblMHCP(0).fk_Values_Dicipline
                    Label4.Visible = True
                End If
                ' The treating practice is filled in only when exactly one row comes back and its
                ' group number equals its own practice number. Any other case leaves it blank for
                ' the user to enter. Nothing is passed as the event args.
                If DsClaims.tblMHCP(0).nGrpPracNo = DsClaims.tblMHCP(0).nPracNo And DsClaims.tblMHCP.Count = 1 Then
                    tTreatPracNo.Text = DsClaims.tblMHCP(0).nPracNo
                    tTreatPracNo_Validating(tTreatPracNo, Nothing)
                Else
                    tTreatPracNo.Text = ""
                    Label9.Text = ""
                End If
            Else
                Label8.Text = "Unknown Practicioner"
                tTreatPracNo.Text = ""
                Label4.Text = ""
                Label9.Text = ""
                ErrMain.SetError(sender, "The practice must be registered")
                e.Cancel = True
            End If
        Else
            ErrMain.SetError(sender, "Practice Number can not be nothing")
            tTreatPracNo.Text = ""
            Label9.Text = ""
            Label4.Text = ""
            e.Cancel = True
        End If

        ' This runs on every path, including the cancelled ones.
        tTreatPracNo.Select()
    End Sub
    ''' <summary>
    ''' Returns the first duplicate found among claims with the same member and practice. The code
    ''' is 9 when all five compared fields match. It is 7 when dependant, tariff and units match,
    ''' and 8 when dependant, date and tariff match but units differ. An empty header result gives
    ''' "0", since the Integer return is converted to String.
    ''' </summary>
    Private Function CheckDefDuplicate(ByVal xMember As String, ByVal xPractice As String, ByVal xDep As String,
                                ByVal _xServiceDT As Date, ByVal xTariff As String, ByVal xqty As Decimal, ByVal xAmt As Decimal) As String
        Dim _Sql_Str As String
        _Sql_Str = "Select id, tBatchNo, tClaimNo, tMemberNo, tPracticeNo from tblClaimHeader Where tMemberNo = @MemberNo AND tPracticeNo = @PracticeNo"
        Dim conn As New SqlConnection(My.Settings.conEMED)
        Dim Ds_Rec_T1, dsSecondary As New DataSet
        Dim Da_Rec_T As SqlDataAdapter
        Dim cb_rec_t As SqlCommandBuilder
        Dim xHeaderID As Integer
        Dim xBatchNo1, xClaimNo1, xTariffCode, xDummyText, xDummyText2, xTariffCode1 As String
        Dim XTariff1 As Date
        Dim i, j, xRecCnt, xRecCnt2 As Integer
        Da_Rec_T = New SqlDataAdapter(_Sql_Str, conn)
        Da_Rec_T.SelectCommand.Parameters.AddWithValue("@MemberNo", If(xMember, String.Empty))
        Da_Rec_T.SelectCommand.Parameters.AddWithValue("@PracticeNo", If(xPractice, String.Empty))
        cb_rec_t = New SqlCommandBuilder(Da_Rec_T)
        ' The adapter opens and closes the connection itself during Fill. Header rows land in
        ' Tables(0).
        Da_Rec_T.Fill(Ds_Rec_T1, "tblClaimHeader")
        Dim xRecCount As Integer
        xRecCount = Ds_Rec_T1.Tables(0).Rows.Count
        If xRecCount = 0 Then
            Return 0
        End If
        Dim dummyText As String = String.Empty
        For i = 0 To xRecCount - 1
            xHeaderID = Ds_Rec_T1.Tables(0).Rows(i)("id")
            xBatchNo1 = Ds_Rec_T1.Tables(0).Rows(i)("tBatchNo")
            xClaimNo1 = Ds_Rec_T1.Tables(0).Rows(i)("tClaimNo")
            ' The prefix carries the current header, for example "0|B1|3" for batch B1, claim 3. A
            ' match code is later put in front of it.
            dummyText = "0" & "|" & xBatchNo1 & "|" & xClaimNo1
            xDummyText = "Select id, FK_HeaderID, nLineNo, tDepNo,dServIn,tTariffCode, nUnits,tToothNo,tLineAmt from tblClaimDetail where FK_HeaderID = " & xHeaderID
            Dim Da_Rec_T2 As SqlDataAdapter
            Dim cb_rec_t2 As SqlCommandBuilder
            Da_Rec_T2 = New SqlDataAdapter(xDummyText, conn)
            cb_rec_t2 = New SqlCommandBuilder(Da_Rec_T2)
            ' Detail lines are filled into the same DataSet as a second table, which is why the
            ' loop below reads them as Tables(1).
            Da_Rec_T2.Fill(Ds_Rec_T1, "tblClaimDetail")
            xRecCnt = Ds_Rec_T1.Tables("tblClaimDetail").Rows.Count
            Try
                For j = 0 To xRecCnt - 1
                    ' Units come from the xUnits field and the date from
                    ' ClaimEntryVariables.xServiceDT, not from the parameters. A line matching
                    ' dependant, tariff and units, but not all five fields, is reported as 7 whether
                    ' or not the date matches.
                    If (Ds_Rec_T1.Tables(1).Rows(j)("tDepNo") = xDep) And (Ds_Rec_T1.Tables(1).Rows(j)("dServIn") = ClaimEntryVariables.xServiceDT) And
                     (Ds_Rec_T1.Tables(1).Rows(j)("tTariffCode") = xTariff) And (Ds_Rec_T1.Tables(1).Rows(j)("nUnits") = xUnits) And (Ds_Rec_T1.Tables(1).Rows(j)("tLineAmt") = xAmt) Then
                        ' Example: dependant 00 on claim 3 of batch B1 gives
                        ' "9|0|B1|3|00|<date>|<tariff>|<units>|<amount>". The middle 0 is left
                        ' over from the prefix.
                        dummyText = "9|" & dummyText & "|" & Ds_Rec_T1.Tables(1).Rows(j)("tDepNo") & "|" & Ds_Rec_T1.Tables(1).Rows(j)("dServIn") & "|" & Ds_Rec_T1.Tables(1).Rows(j)("tTariffCode") & "|" & Ds_Rec_T1.Tables(1).Rows(j)("nUnits") & "|" & Ds_Rec_T1.Tables(1).Rows(j)("tLineAmt")
                        Return dummyText
                    ElseIf (Ds_Rec_T1.Tables(1).Rows(j)("tDepNo") = xDep) And (Ds_Rec_T1.Tables(1).Rows(j)("tTariffCode") = xTariff) And
                    (Ds_Rec_T1.Tables(1).Rows(j)("nUnits") = xUnits) Then
                        dummyText = "7|" & dummyText & "|" & Ds_Rec_T1.Tables(1).Rows(j)("tDepNo") & "|" & Ds_Rec_T1.Tables(1).Rows(j)("dServIn") & "|" & Ds_Rec_T1.Tables(1).Rows(j)("tTariffCode") & "|" & Ds_Rec_T1.Tables(1).Rows(j)("nUnits") & "|" & Ds_Rec_T1.Tables(1).Rows(j)("tLineAmt")
                        Return dummyText
                    ElseIf (Ds_Rec_T1.Tables(1).Rows(j)("tDepNo") = xDep) And (Ds_Rec_T1.Tables(1).Rows(j)("dServIn") = ClaimEntryVariables.xServiceDT) And
                     (Ds_Rec_T1.Tables(1).Rows(j)("tTariffCode") = xTariff) Then
                        ' This branch is reached only after the code-7 test fails, so with
                        ' dependant and tariff equal it means the units differ.
                        dummyText = "8|" & dummyText & "|" & Ds_Rec_T1.Tables(1).Rows(j)("tDepNo") & "|" & Ds_Rec_T1.Tables(1).Rows(j)("dServIn") & "|" & Ds_Rec_T1.Tables(1).Rows(j)("tTariffCode") & "|" & Ds_Rec_T1.Tables(1).Rows(j)("nUnits") & "|" & Ds_Rec_T1.Tables(1).Rows(j)("tLineAmt")
                        Return dummyText
                    ElseIf (Ds_Rec_T1.Tables(1).Rows(j)("tDepNo") = xDep) And (Ds_Rec_T1.Tables(1).Rows(j)("dServIn") = ClaimEntryVariables.xServiceDT) And
                     (Ds_Rec_T1.Tables(1).Rows(j)("tTariffCode") = xTariff) And (Ds_Rec_T1.Tables(1).Rows(j)("nUnits") = xUnits) And (Ds_Rec_T1.Tables(1).Rows(j)("tLineAmt") = xAmt) Then
                        dummyText = "9|" & dummyText & "|" & Ds_Rec_T1.Tables(1).Rows(j)("tDepNo") & "|" & Ds_Rec_T1.Tables(1).Rows(j)("dServIn") & "|" & Ds_Rec_T1.Tables(1).Rows(j)("tTariffCode") & "|" & Ds_Rec_T1.Tables(1).Rows(j)("nUnits") & "|" & Ds_Rec_T1.Tables(1).Rows(j)("tLineAmt")
                        Return dummyText
                    ElseIf (Ds_Rec_T1.Tables(1).Rows(j)("tDepNo") = xDep) And (Ds_Rec_T1.Tables(1).Rows(j)("dServIn") = ClaimEntryVariables.xServiceDT) And
                      (Ds_Rec_T1.Tables(1).Rows(j)("tTariffCode") = xTariff) And (Ds_Rec_T1.Tables(1).Rows(j)("nUnits") = xUnits) And (Ds_Rec_T1.Tables(1).Rows(j)("tLineAmt") = xAmt) Then
                        dummyText = "9|" & dummyText & "|" & Ds_Rec_T1.Tables(1).Rows(j)("tDepNo") & "|" & Ds_Rec_T1.Tables(1).Rows(j)("dServIn") & "|" & Ds_Rec_T1.Tables(1).Rows(j)("tTariffCode") & "|" & Ds_Rec_T1.Tables(1).Rows(j)("nUnits") & "|" & Ds_Rec_T1.Tables(1).Rows(j)("tLineAmt")
                        Return dummyText
                    End If
                Next
            Catch ex As Exception
                ' A failed comparison shows a message and skips the rest of this header's lines.
                ' The scan carries on with the next header.
                MsgBox("Could not do duplicate check due to " & ex.Message)
            End Try
            ' Fill appends rows, so without this clear the next header's lines would follow this
            ' one's. Rows(j) would then re-read old lines and never reach the new ones.
            Ds_Rec_T1.Tables("tblClaimDetail").Clear()
        Next
        ' With no match this is "0|batch|claim" for the last header scanned.
        Return dummyText
    End Function
    ''' <summary>
    ''' Searches every stored claim for the member, whatever the practice. It reports only a full
    ''' five-field match, with code 6.
    ''' </summary>
    Private Function CheckPossibleDuplicate(ByVal xMember As String, ByVal xPractice As String, ByVal xDep As String,
                                ByVal _xServiceDT As Date, ByVal xTariff As String, ByVal xqty As Decimal, ByVal xAmt As Decimal) As String
        Dim _Sql_Str As String
        _Sql_Str = "Select id, tBatchNo, tClaimNo, tMemberNo, tPracticeNo from tblClaimHeader Where tMemberNo = @MemberNo"
        Dim conn As New SqlConnection(My.Settings.conEMED)
        Dim Ds_Rec_T1, dsSecondary As New DataSet
        Dim Da_Rec_T As SqlDataAdapter
        Dim cb_rec_t As SqlCommandBuilder
        Dim xHeaderID As Integer
        Dim xBatchNo1, xClaimNo1, xTariffCode, xDummyText, xDummyText2, xTariffCode1 As String
        Dim XTariff1 As Date
        Dim i, j, xRecCnt, xRecCnt2 As Integer
        Da_Rec_T = New SqlDataAdapter(_Sql_Str, conn)
        Da_Rec_T.SelectCommand.Parameters.AddWithValue("@MemberNo", If(xMember, String.Empty))
        cb_rec_t = New SqlCommandBuilder(Da_Rec_T)
        Da_Rec_T.Fill(Ds_Rec_T1, "tblClaimHeader")
        Dim xRecCount As Integer
        xRecCount = Ds_Rec_T1.Tables(0).Rows.Count
        If xRecCount = 0 Then
            Return 0
        End If
        Dim dummyText As String = String.Empty
        For i = 0 To xRecCount - 1
            xHeaderID = Ds_Rec_T1.Tables(0).Rows(i)("id")
            xBatchNo1 = Ds_Rec_T1.Tables(0).Rows(i)("tBatchNo")
            xClaimNo1 = Ds_Rec_T1.Tables(0).Rows(i)("tClaimNo")
            ' If this header has no detail lines, the value stays "batch|claim" with no code in
            ' front.
            dummyText = xBatchNo1 & "|" & xClaimNo1
            xDummyText = "Select tDepNo,dServIn,tTariffCode, nUnits,tToothNo,tLineAmt from tblClaimDetail where FK_HeaderID = " & xHeaderID
            Dim Da_Rec_T2 As SqlDataAdapter
            Dim cb_rec_t2 As SqlCommandBuilder
            Da_Rec_T2 = New SqlDataAdapter(xDummyText, conn)
            cb_rec_t2 = New SqlCommandBuilder(Da_Rec_T2)
            Da_Rec_T2.Fill(Ds_Rec_T1, "tblClaimDetail")
            xRecCnt = Ds_Rec_T1.Tables("tblClaimDetail").Rows.Count
            For j = 0 To xRecCnt - 1
                If (Ds_Rec_T1.Tables(1).Rows(j)("tDepNo") = xDep) And (Ds_Rec_T1.Tables(1).Rows(j)("dServIn") = ClaimEntryVariables.xServiceDT) And
                   (Ds_Rec_T1.Tables(1).Rows(j)("tTariffCode") = xTariff) And (Ds_Rec_T1.Tables(1).Rows(j)("nUnits") = xUnits) And (Ds_Rec_T1.Tables(1).Rows(j)("tLineAmt") = xAmt) Then
                    ' Example: "6|B1|3|<dependant>|<date>|<tariff>|<units>|<amount>" for a match
                    ' on claim 3 of batch B1.
                    dummyText = "6|" & xBatchNo1 & "|" & xClaimNo1 & "|" & Ds_Rec_T1.Tables(1).Rows(j)("tDepNo") & "|" & Ds_Rec_T1.Tables(1).Rows(j)("dServIn") & "|" & Ds_Rec_T1.Tables(1).Rows(j)("tTariffCode") & "|" & Ds_Rec_T1.Tables(1).Rows(j)("nUnits") & "|" & Ds_Rec_T1.Tables(1).Rows(j)("tLineAmt")
                    Return dummyText
                Else
                    ' This is overwritten on every line that does not match, so only the last line
                    ' examined survives into the final result.
                    dummyText = "0|" & xBatchNo1 & "|" & xClaimNo1 & "|" & Ds_Rec_T1.Tables(1).Rows(j)("tDepNo") & "|" & Ds_Rec_T1.Tables(1).Rows(j)("dServIn") & "|" & Ds_Rec_T1.Tables(1).Rows(j)("tTariffCode") & "|" & Ds_Rec_T1.Tables(1).Rows(j)("nUnits") & "|" & Ds_Rec_T1.Tables(1).Rows(j)("tLineAmt")
                    Continue For
                End If
            Next
            ' Cleared for the same reason as in CheckDefDuplicate: Fill appends, and Rows(j) must
            ' index only the current header's lines.
            Ds_Rec_T1.Tables("tblClaimDetail").Clear()
        Next
        ' With no match the result is one of three values. It is "0" when the member has no
        ' headers, "0|..." for the last line examined, or "batch|claim" when the last header has
        ' no lines. There is no Try here, so comparison exceptions reach the caller.
        Return dummyText
    End Function
    ''' <summary>
    ''' Entering the box always starts the control amount from blank.
    ''' </summary>
    Private Sub NTotAmtTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles NTotAmtTextBox.Enter
        NTotAmtTextBox.Text = String.Empty
    End Sub
    Private Sub NTotAmtTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles NTotAmtTextBox.Validating
        ' An empty amount sets the error but does not cancel, so focus can still leave the box.
        If String.IsNullOrEmpty(NTotAmtTextBox.Text) Then
            ErrMain.SetError(sender, "Must fill in a control amount")
            Exit Sub
        End If
        ErrMain.SetError(sender, "")
        ' This event's args are handed on, so a cancel set by the treating-practice check also
        ' keeps focus here. The account-number check never touches e.
        tTreatPracNo_Validating(tTreatPracNo, e)
        TRefNoTextBox_Validating(TRefNoTextBox, e)
        TblClaimDetailDataGridView.Enabled = True
    End Sub
    Private Sub DisplayBatchStatus()
        Dim xClaimStart, xProcessedClaims As Integer
        Try
            ' Any failure is swallowed and the counts keep their default of 0. For example, with
            ' no batch row both numbers read 0, because the second assignment is never reached.
            xClaimStart = DsClaims.lstBatchNoWithLastClaim.Rows(0)("tEndClaim")
            xProcessedClaims = DsClaims.lstClaimHeaderperBatch.Count
        Catch ex As Exception

        End Try
        ' Example: "Processing Claim No 5 of 20 claims. (4 actual processed)".
        tsl_BatchStatus.Text = "Processing Claim No " & ClaimNoTextBox.Text & " of " & xClaimStart & " claims. (" & xProcessedClaims & " actual processed)"
    End Sub
    Private Sub ClaimNoTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClaimNoTextBox.Leave
        PopulateHeader()
    End Sub
    ''' <summary>
    ''' An error set here is what makes cb_Scheme_Validating cancel on its next run. The Else branch
    ''' is the only place shown that clears that error once it is set.
    ''' </summary>
    Private Sub cb_Scheme_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cb_Scheme.SelectionChangeCommitted
        'Get the Scheme id
        tb_SchemeID.Text = CStr(CInt(cb_Scheme.SelectedValue))
        'Check that this member is part of the scheme
        TblMemSchemeTableAdapter1.FillByMemberandScheme(DsClaims.tblMemScheme, TMemberNoTextBox.Text,
                                                              cb_Scheme.SelectedValue)
        Dim _SchemeCount As Integer = DsClaims.tblMemScheme.Count
        If _SchemeCount = 0 Then
            ErrMain.SetError(cb_Scheme, "The member is not a part of the selected scheme/option")
            ' Focus moves to the form, while the error stays on cb_Scheme.
            Me.Focus()
        Else
            ErrMain.SetError(sender, "")
        End If
    End Sub
    Private Sub cb_Scheme_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cb_Scheme.Validating

        ' Any standing error cancels at once without re-checking. This holds until a valid
        ' selection clears it.
        If ErrMain.GetError(sender) <> "" Then
            If Not e Is Nothing Then
                e.Cancel = True
            End If
            Exit Sub
        End If
        ' With no selection the error is set without cancelling, but the check above cancels the
        ' next validation.
        If cb_Scheme.SelectedValue = Nothing Then
            ErrMain.SetError(sender, "A Scheme must be selected")
            cb_Scheme.Focus()
        Else
            Dim xSchemeCode1, xSchemeCode2 As String
            Dim xSchemeCode3 As String
            Dim xSchemeID As Integer = cb_Scheme.SelectedValue
            Dim xNewSchemeID As Integer
            Try
                ' Looks up the scheme id already stored on a claim header of this batch. The id is
                ' then turned into a scheme code.
                xSchemeCode3 = MySundryCodeClass.bdQuickFind(My.Settings.conEMED, "tBatchNo", cb_BatchNo.Text, "TblClaimHeader", "", "", "FK_SchemeId", Nothing)
                ' The value is the text after the first "|". For "ab|12", IndexOf gives 2, the
                ' start is 3 and the length is 5-2-1=2, so the result is "12". With no "|",
                ' IndexOf is -1 and the whole string is kept.
                xNewSchemeID = CInt(xSchemeCode3.Substring(xSchemeCode3.IndexOf("|") + 1, Len(xSchemeCode3) - (xSchemeCode3.IndexOf("|")) - 1))
                xSchemeCode3 = MySundryCodeClass.bdQuickFind(My.Settings.conEMED, "id", CStr(xNewSchemeID), "tblSchemeTable", "", "", "tSchemeCode", Nothing)
                xSchemeCode2 = xSchemeCode3.Substring(xSchemeCode3.IndexOf("|") + 1, Len(xSchemeCode3) - (xSchemeCode3.IndexOf("|")) - 1)
                xSchemeCode3 = MySundryCodeClass.bdQuickFind(My.Settings.conEMED, "id", CStr(xSchemeID), "tblSchemeTable", "", "", "tSchemeCode", Nothing)
                ' Scheme codes are compared rather than ids, so two scheme ids that share a code
                ' are accepted in the same batch.
                xSchemeCode1 = xSchemeCode3.Substring(xSchemeCode3.IndexOf("|") + 1, Len(xSchemeCode3) - (xSchemeCode3.IndexOf("|")) - 1)
            Catch ex As Exception

            End Try
            ' If any lookup throws, both codes can stay Nothing and compare as
            ' equal.
            If xSchemeCode1 = xSchemeCode2 Then
                ErrMain.SetError(sender, "")
                tb_SchemeID.Text = CStr(CInt(cb_Scheme.SelectedValue))
            Else
                ErrMain.SetError(sender, "You can not have multiple schemes in the same batch")
                cb_Scheme.Focus()
                If Not e Is Nothing Then
                    e.Cancel = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns the first missing claim number in the batch. It returns 1 for an empty batch and 0
    ''' when the batch is full. Otherwise it returns one past the last stored claim. Gaps are found
    ''' in the order the header rows were filled.
    ''' </summary>
    Private Function GetClaimNo(ByVal xBatchNo As String) As Integer
        TblBatchSummaryTableAdapter1.FillByBatchNo(DsClaims.tblBatchSummary, xBatchNo)
        LstClaimHeaderperBatchTableAdapter1.FillbyBatch(DsClaims.lstClaimHeaderperBatch, xBatchNo)
        Dim xQclaim, xAclaim, xCurrentClaim, xLastClaim, xClaimCounter As Integer
        ' tEndClaim comes from the first summary row, so a batch with no summary row throws here.
        xQclaim = DsClaims.tblBatchSummary.Rows(0)("tEndClaim")
        xAclaim = DsClaims.lstClaimHeaderperBatch.Count
        If xAclaim = 0 Then
            Return 1
        End If
        For xClaimCounter = 0 To xAclaim - 1
            xCurrentClaim = DsClaims.lstClaimHeaderperBatch.Rows(xClaimCounter)("tClaimNo")
            ' Example: stored claim 1 alone, with tEndClaim 5, returns 2. With tEndClaim 1 it
            ' falls through and returns 0 below.
            If xCurrentClaim = 1 And xAclaim = 1 And xQclaim <> 1 Then
                Return 2
            ElseIf xCurrentClaim - xLastClaim > 1 Then
                Return xLastClaim + 1
            Else
                xLastClaim = xCurrentClaim
            End If
            ' Example: claims 1, 2 and 3 with tEndClaim 3 return 0 at the third row.
            If (xCurrentClaim = xQclaim) And (xCurrentClaim = xAclaim) Then
                Return 0
            End If
        Next
        ' Example: claims 1 and 2 with tEndClaim 5 return 3.
        Return xCurrentClaim + 1
    End Function

    ''' <summary>
    ''' An empty account number sets the error and refocuses the box without cancelling. A filled
    ''' one enables the detail grid and moves to the treating practice if that box is still empty.
    ''' </summary>
    Private Sub TRefNoTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TRefNoTextBox.Validating
        If String.IsNullOrEmpty(TRefNoTextBox.Text) Then
            ErrMain.SetError(sender, "The Account number field is mandatory")
            TRefNoTextBox.Focus()
        Else
            ErrMain.SetError(sender, "")
            TblClaimDetailDataGridView.Enabled = True
            If Len(tTreatPracNo.Text) < 1 Then
                tTreatPracNo.Select()
            End If
        End If
    End Sub
End Class
