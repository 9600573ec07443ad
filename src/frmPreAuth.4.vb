' Event handlers and helpers for a claims-entry form. They check the practice, scheme, account
' reference and control amount fields, look for earlier claim lines that match the line being
' entered, pick the next free claim number in a batch and show batch progress in the status strip.
' Field checks record failures on the ErrMain error provider instead of always cancelling, and
' cb_Scheme_Validating reads the error that cb_Scheme_SelectionChangeCommitted may have left
' there. Lookups go through table adapters into the DsClaims and DsPreAuth datasets. The two
' duplicate checks query the database directly and return a pipe-delimited string whose first
' field is a result code.
Imports System.Data.SqlClient

Partial Public Class frmPreAuth
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Never sets e.Cancel, so focus can always leave the box; the outcome is shown through ErrMain
    ''' and the labels. When the lookup returns a single matching row, the treating-practice box is
    ''' filled and its own Validating handler is called with Nothing as the event args.
    ''' </summary>
    Private Sub TPracticeNoTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TPracticeNoTextBox.Validating
        If Len(Me.TPracticeNoTextBox.Text) > 0 Then
            Me.ErrMain.SetError(sender, "")
            Me.TblMHCPTableAdapter1.FillByGroupPractice(Me.DsClaims.tblMHCP, Me.TPracticeNoTextBox.Text)
            If Me.DsClaims.tblMHCP.Count > 0 Then
                ' When the practice name, passed through MNS, has no length, the practitioner's
                ' title, initials and surname are shown instead.
                If Len(MySundryCodeClass.MNS(Me.DsClaims.tblMHCP(0).tPracticeName)) = 0 Then
                    Me.Label8.Text = DsClaims.tblMHCP(0).tTitle & " " & Me.DsClaims.tblMHCP(0).tInitials & " " & Me.DsClaims.tblMHCP(0).tSurname
                    Me.Label4.Text = Me.DsClaims.tblMHCP(0).fk_Values_Dicipline
                Else
                    Me.Label8.Text = Me.DsClaims.tblMHCP(0).tPracticeName
                    Me.Label4.Text = Me.DsClaims.tblMHCP(0).fk_Values_Dicipline
                    Me.Label4.Visible = True
                End If
                ' The treating practice is filled only when exactly one row comes back and its
                ' group number equals its own practice number. For example, one row with
                ' nGrpPracNo 1234 and nPracNo 1234 fills 1234; two rows, or a row with nGrpPracNo
                ' 1234 and nPracNo 5678, clear the box so the user must type it.
                If Me.DsClaims.tblMHCP(0).nGrpPracNo = Me.DsClaims.tblMHCP(0).nPracNo And Me.DsClaims.tblMHCP.Count = 1 Then
                    Me.tTreatPracNo.Text = Me.DsClaims.tblMHCP(0).nPracNo
                    tTreatPracNo_Validating(tTreatPracNo, Nothing)
                Else
                    Me.tTreatPracNo.Text = ""
                    Me.Label9.Text = ""
                End If
            Else
                ' No practice row matched, so every field that depends on it is cleared.
                Me.Label8.Text = "Unknown Practicioner"
                Me.tTreatPracNo.Text = ""
                Me.Label4.Text = ""
                Me.Label9.Text = ""
            End If
        Else
            ' An empty number clears the treating practice too, because that value depends on this
            ' one.
            Me.ErrMain.SetError(sender, "Practice Number can not be nothing")
            Me.tTreatPracNo.Text = ""
            Me.Label9.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Reads every claim header for this member and practice, loads each header's detail lines in
    ''' turn and returns at the first line that matches on dependant, tariff and service date. The
    ''' result looks like "7|0|B01|5|dep|date|tariff|units|amount": the code comes first, then the
    ''' header prefix "0|batch|claim", then the stored line's values. With no headers the function
    ''' returns "0". When no line matches, it returns the last header's "0|batch|claim".
    ''' </summary>
    Private Function CheckDefDuplicate(ByVal xMember As String, ByVal xPractice As String, ByVal xDep As String, ByVal _paServiceDT As Date, ByVal paTariff As String, ByVal xqty As Decimal, ByVal xAmt As Decimal) As String

        Dim pSelection As String = "Select id, tBatchNo, tClaimNo, tMemberNo, tPracticeNo from tblClaimHeader Where tMemberNo = @tMemberNo AND tPracticeNo = @tPracticeNo"
        ' The connection is not opened here; each DataAdapter.Fill opens a closed connection
        ' itself and closes it again afterwards.
        Dim pConn As New SqlClient.SqlConnection(My.Settings.conEMED)

        ' Let us create the datasets needed!
        Dim pdspreauthHeader As New Data.DataSet
        Dim pdspreauthDetail As New Data.DataSet


        Dim pdaPreAutHeaders As New SqlDataAdapter(pSelection, pConn)
        ' A null member number becomes an empty string, so the parameter always carries a value.
        pdaPreAutHeaders.SelectCommand.Parameters.AddWithValue("@tMemberNo", If(xMember, String.Empty))
        pdaPreAutHeaders.SelectCommand.Parameters.AddWithValue("@tPracticeNo", If(xPractice, String.Empty))
        Dim pcbPreAuthHeaders As New SqlCommandBuilder(pdaPreAutHeaders)

        Dim xHdrID As Integer
        Dim xBatchNo As String
        Dim xClaimNo As String
        Dim xResult As String
        pdaPreAutHeaders.Fill(pdspreauthHeader, "tblPAHeader")
        Dim iRowCount As Integer
        Dim iRowCounted As Integer
        ' The headers are the first table added to the dataset, so they are Tables(0).
        iRowCounted = pdspreauthHeader.Tables(0).Rows.Count

        If iRowCounted = 0 Then
            ' Assigning 0 to the String result gives "0".
            CheckDefDuplicate = 0
            Exit Function
        End If

        xResult = String.Empty

        For iRowCount = 0 To iRowCounted - 1
            xHdrID = pdspreauthHeader.Tables(0).Rows(iRowCount).Item("id")
            xBatchNo = pdspreauthHeader.Tables(0).Rows(iRowCount).Item("tBatchNo")
            xClaimNo = pdspreauthHeader.Tables(0).Rows(iRowCount).Item("tClaimNo")
            ' This prefix is built again for each header, so a match reports the batch and claim
            ' of the header it came from.
            xResult = "0" & "|" & xBatchNo & "|" & xClaimNo

            Dim pSelDets As String = "Select id, FK_HeaderID, nLineNo, tDepNo,dServIn,tTariffCode, nUnits,tToothNo,tLineAmt from tblClaimDetail where FK_HeaderID = " & xHdrID
            Dim pda As New SqlDataAdapter(pSelDets, pConn)
            Dim pcb As New SqlCommandBuilder(pda)

            Dim iDetRowCount As Integer
            Dim iDteRowCounted As Integer

            ' The first pass adds "tblPADetail" to the same dataset as Tables(1). Later passes
            ' fill that same table, which is why it is cleared after each header.
            pda.Fill(pdspreauthHeader, "tblPADetail")
            iDteRowCounted = pdspreauthHeader.Tables("tblPADetail").Rows.Count

            ' An exception raised while comparing a header's lines shows a message, and the loop
            ' then carries on with the next header.
            Try
                For iDetRowCount = 0 To iDteRowCounted - 1
                    ' Branches are tried in order and the first hit returns. A line matching
                    ' dependant, service date, tariff and units reports 7 only when the amount
                    ' differs. Units are compared with the xUnits field.
                    If pdspreauthHeader.Tables(1).Rows(iDetRowCount)("tDepNo") = xDep And pdspreauthHeader.Tables(1).Rows(iDetRowCount)("tTariffCode") = paTariff And _
                            pdspreauthHeader.Tables(1).Rows(iDetRowCount)("dServIn") = PAEntryVariables.paServiceDT And _
                            pdspreauthHeader.Tables(1).Rows(iDetRowCount)("nUnits") = xUnits And pdspreauthHeader.Tables(1).Rows(iDetRowCount)("tLineAmt") <> xAmt Then
                        ' Amount differs - Count 7
                        xResult = "7" & "|" & xResult & "|" & pdspreauthHeader.Tables(1).Rows(iDetRowCount)("tDepNo") & "|" & pdspreauthHeader.Tables(1).Rows(iDetRowCount)("dServIn") & "|" & pdspreauthHeader.Tables(1).Rows(iDetRowCount)("tTariffCode") & "|" & pdspreauthHeader.Tables(1).Rows(iDetRowCount)("nUnits") & "|" & pdspreauthHeader.Tables(1).Rows(iDetRowCount)("tLineAmt")
                        ' Found a line that matches in everything but the amount; nothing further
                        ' is searched.
                        Return xResult
                    ElseIf pdspreauthHeader.Tables(1).Rows(iDetRowCount)("tDepNo") = xDep And pdspreauthHeader.Tables(1).Rows(iDetRowCount)("dServIn") = PAEntryVariables.paServiceDT And _
                            pdspreauthHeader.Tables(1).Rows(iDetRowCount)("tTariffCode") = paTariff And pdspreauthHeader.Tables(1).Rows(iDetRowCount)("nUnits") <> xUnits Then
                        'Quantity Differs - Count 8
                        xResult = "8" & "|" & xResult & "|" & pdspreauthHeader.Tables(1).Rows(iDetRowCount)("tDepNo") & "|" & pdspreauthHeader.Tables(1).Rows(iDetRowCount)("dServIn") & "|" & pdspreauthHeader.Tables(1).Rows(iDetRowCount)("tTariffCode") & "|" & pdspreauthHeader.Tables(1).Rows(iDetRowCount)("nUnits") & "|" & pdspreauthHeader.Tables(1).Rows(iDetRowCount)("tLineAmt")
                        ' This branch fires whenever the units differ, whatever the amount.
                        Return xResult
                    ElseIf pdspreauthHeader.Tables(1).Rows(iDetRowCount)("tDepNo") = xDep And pdspreauthHeader.Tables(1).Rows(iDetRowCount)("dServIn") = PAEntryVariables.paServiceDT And _
                        pdspreauthHeader.Tables(1).Rows(iDetRowCount)("tTariffCode") = paTariff And pdspreauthHeader.Tables(1).Rows(iDetRowCount)("nUnits") = xUnits And _
                        pdspreauthHeader.Tables(1).Rows(iDetRowCount)("tLineAmt") = xAmt Then
                        xResult = "9" & "|" & xResult & "|" & pdspreauthHeader.Tables(1).Rows(iDetRowCount)("tDepNo") & "|" & pdspreauthHeader.Tables(1).Rows(iDetRowCount)("dServIn") & "|" & pdspreauthHeader.Tables(1).Rows(iDetRowCount)("tTariffCode") & "|" & pdspreauthHeader.Tables(1).Rows(iDetRowCount)("nUnits") & "|" & pdspreauthHeader.Tables(1).Rows(iDetRowCount)("tLineAmt")
                        ' Every field matches, including the amount.
                        Return xResult
                    ElseIf pdspreauthHeader.Tables(1).Rows(iDetRowCount)("tDepNo") = xDep And pdspreauthHeader.Tables(1).Rows(iDetRowCount)("dServIn") = PAEntryVariables.paServiceDT And _
                pdspreauthHeader.Tables(1).Rows(iDetRowCount)("tTariffCode") = paTariff And pdspreauthHeader.Tables(1).Rows(iDetRowCount)("nUnits") = xUnits And _
                pdspreauthHeader.Tables(1).Rows(iDetRowCount)("tLineAmt") = xAmt Then
                        xResult = "9" & "|" & xResult & "|" & pdspreauthHeader.Tables(1).Rows(iDetRowCount)("tDepNo") & "|" & pdspreauthHeader.Tables(1).Rows(iDetRowCount)("dServIn") & "|" & pdspreauthHeader.Tables(1).Rows(iDetRowCount)("tTariffCode") & "|" & pdspreauthHeader.Tables(1).Rows(iDetRowCount)("nUnits") & "|" & pdspreauthHeader.Tables(1).Rows(iDetRowCount)("tLineAmt")
                        Return xResult
                    End If
                Next iDetRowCount

            Catch ex As Exception
                MsgBox("Could not do duplicate check due to " & ex.Message)
            End Try
            ' Without this Clear, lines would pile up across headers; for example, header A with 3
            ' lines and header B with 2 would leave 5 rows to compare on the second pass.
            pdspreauthHeader.Tables("tblPADetail").Clear()
        Next iRowCount
        Return xResult
    End Function

    ''' <summary>
    ''' Like CheckDefDuplicate, but it reads the member's headers for any practice and reports only
    ''' exact matches, with code 6. Its result has no inner "0" field: for example,
    ''' "6|B01|5|dep|date|tariff|units|amount". No Try surrounds the comparisons, so exceptions
    ''' reach the caller.
    ''' </summary>
    Private Function CheckPossibleDuplicate(ByVal xMember As String, ByVal xPractice As String, ByVal xDep As String, ByVal _paServiceDT As Date, ByVal paTariff As String, ByVal xqty As Decimal, ByVal xAmt As Decimal) As String

        Dim pSelection As String = "Select id, tBatchNo, tClaimNo, tMemberNo, tPracticeNo from tblClaimHeader Where tMemberNo = @tMemberNo"
        Dim pConn As New SqlClient.SqlConnection(My.Settings.conEMED)

        ' Let us create the datasets needed!
        Dim pdspreauthHeader As New Data.DataSet
        Dim pdspreauthDetail As New Data.DataSet


        Dim pdaPreAutHeaders As New SqlDataAdapter(pSelection, pConn)
        ' A null member number becomes an empty string, so the parameter always carries a value.
        pdaPreAutHeaders.SelectCommand.Parameters.AddWithValue("@tMemberNo", If(xMember, String.Empty))
        Dim pcbPreAuthHeaders As New SqlCommandBuilder(pdaPreAutHeaders)

        Dim xHdrID As Integer
        Dim xBatchNo As String
        Dim xClaimNo As String
        Dim xResult As String
        pdaPreAutHeaders.Fill(pdspreauthHeader, "tblPAHeader")
        Dim iRowCount As Integer
        Dim iRowCounted As Integer
        iRowCounted = pdspreauthHeader.Tables(0).Rows.Count

        ' With no headers for the member, the String result becomes "0".
        If iRowCounted = 0 Then
            CheckPossibleDuplicate = 0
            Exit Function
        End If

        xResult = String.Empty

        For iRowCount = 0 To iRowCounted - 1
            xHdrID = pdspreauthHeader.Tables(0).Rows(iRowCount).Item("id")
            xBatchNo = pdspreauthHeader.Tables(0).Rows(iRowCount).Item("tBatchNo")
            xClaimNo = pdspreauthHeader.Tables(0).Rows(iRowCount).Item("tClaimNo")
            ' This is overwritten on each pass, so unless an exact duplicate returns early, only the
            ' last header's comparison is returned.
            xResult = "0" & "|" & xBatchNo & "|" & xClaimNo

            Dim pSelDets As String = "Select tDepNo,dServIn,tTariffCode, nUnits,tToothNo,tLineAmt from tblClaimDetail where FK_HeaderID = " & xHdrID
            Dim pda As New SqlDataAdapter(pSelDets, pConn)
            Dim pcb As New SqlCommandBuilder(pda)

            ' Details go into the same DataSet, so "tblPADetail" is Tables(1). It is cleared after
            ' each header, and every line of the header is compared.
            pda.Fill(pdspreauthHeader, "tblPADetail")

            For iDetRow As Integer = 0 To pdspreauthHeader.Tables(1).Rows.Count - 1
                If pdspreauthHeader.Tables(1).Rows(iDetRow)("tDepNo") = xDep And pdspreauthHeader.Tables(1).Rows(iDetRow)("dServIn") = PAEntryVariables.paServiceDT And _
                    pdspreauthHeader.Tables(1).Rows(iDetRow)("tTariffCode") = paTariff And pdspreauthHeader.Tables(1).Rows(iDetRow)("nUnits") = xUnits And _
                    pdspreauthHeader.Tables(1).Rows(iDetRow)("tLineAmt") = xAmt Then ' Exact duplicate
                    ' Stops at the first exact match, so later headers are not read.
                    xResult = "6" & "|" & xBatchNo & "|" & xClaimNo & "|" & pdspreauthHeader.Tables(1).Rows(iDetRow)("tDepNo") & "|" & pdspreauthHeader.Tables(1).Rows(iDetRow)("dServIn") & "|" & pdspreauthHeader.Tables(1).Rows(iDetRow)("tTariffCode") & "|" & pdspreauthHeader.Tables(1).Rows(iDetRow)("nUnits") & "|" & pdspreauthHeader.Tables(1).Rows(iDetRow)("tLineAmt")
                    Return xResult
                Else
                    ' Each line that does not match overwrites the result. If nothing matches, the
                    ' result describes the last line of the last header, or is just
                    ' "0|batch|claim" when that header has no lines.
                    xResult = "0" & "|" & xBatchNo & "|" & xClaimNo & "|" & pdspreauthHeader.Tables(1).Rows(iDetRow)("tDepNo") & "|" & pdspreauthHeader.Tables(1).Rows(iDetRow)("dServIn") & "|" & pdspreauthHeader.Tables(1).Rows(iDetRow)("tTariffCode") & "|" & pdspreauthHeader.Tables(1).Rows(iDetRow)("nUnits") & "|" & pdspreauthHeader.Tables(1).Rows(iDetRow)("tLineAmt")
                End If
            Next iDetRow
            ' Emptying the detail table keeps the next header's lines from being compared together
            ' with this header's lines.
            pdspreauthHeader.Tables("tblPADetail").Clear()
        Next iRowCount
        Return xResult
    End Function

    ''' <summary>
    ''' Entering the box always wipes the control amount, so it has to be typed again each time the
    ''' box gets focus.
    ''' </summary>
    Private Sub NTotAmtTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles NTotAmtTextBox.Enter
        Me.NTotAmtTextBox.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Empty input is only flagged and does not cancel the focus change. Any value enables the
    ''' detail grid.
    ''' </summary>
    Private Sub NTotAmtTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles NTotAmtTextBox.Validating

        If String.IsNullOrEmpty(Me.NTotAmtTextBox.Text) Then
            ErrMain.SetError(sender, "Must fill in a control value")
        Else
            ErrMain.SetError(sender, "")
            Me.TblClaimDetailDataGridView.Enabled = True
        End If
    End Sub

    Private Sub DisplayBatchStatus()
        Dim iNoInBatch As Integer
        Dim iOfBatch As Integer
        Try
            iOfBatch = DsClaims.lstBatchNoWithLastClaim.Rows(0).Item("tEndClaim")
            iNoInBatch = DsPreAuth.lstPAHeaderperBatch.Count
        Catch ex As Exception
        End Try
        Me.tsl_BatchStatus.Text = "Processing Claim No " & Me.ClaimNoTextBox.Text & " of " & CStr(iOfBatch) & " claims" & ". (" & CStr(iNoInBatch) & " actual processed)"
    End Sub

    ''' <summary>
    ''' Leaving the claim number box reloads the header for whatever claim number the box now holds.
    ''' </summary>
    Private Sub ClaimNoTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClaimNoTextBox.Leave
        PopulateHeader()
    End Sub

    ''' <summary>
    ''' The selected scheme id is copied to tb_SchemeID at once, before the membership check.
    ''' </summary>
    Private Sub cb_Scheme_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cb_Scheme.SelectionChangeCommitted
        Me.tb_SchemeID.Text = CInt(Me.cb_Scheme.SelectedValue)
        ' Check that the member is a member of the current selected and auth'ed scheme/option
        Me.TblMemSchemeTableAdapter1.FillByMemberandScheme(Me.DsClaims.tblMemScheme, Me.TMemberNoTextBox.Text, Me.cb_Scheme.SelectedValue)
        Dim iNewCount As Integer
        iNewCount = Me.DsClaims.tblMemScheme.Count
        ' This error stays on cb_Scheme, and while it stands cb_Scheme_Validating cancels every
        ' attempt to leave the combo.
        If iNewCount = 0 Then
            Me.ErrMain.SetError(Me.cb_Scheme, "The member is not a part of the selected scheme/option")
            Me.Focus()
        Else
            Me.ErrMain.SetError(sender, "")
        End If
    End Sub

    ''' <summary>
    ''' Ensures a batch uses one scheme. The scheme on the batch's stored header is looked up, and
    ''' its tSchemeCode is compared with the code of the scheme now selected.
    ''' </summary>
    Private Sub cb_Scheme_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cb_Scheme.Validating
        Dim iCurrentsch As Integer
        Dim iOrigSch As Integer
        Dim xString As String
        Dim xCurString As String
        Dim xSchID As Integer

        ' An error already on the combo, such as the membership error, blocks leaving it. A null
        ' e, as in a direct call, only skips the cancel.
        If Not Me.ErrMain.GetError(sender) = "" Then
            If Not e Is Nothing Then
                e.Cancel = True
            End If
        Else
            If Me.cb_Scheme.SelectedValue = Nothing Then
                ' A missing selection is flagged but not cancelled.
                Me.ErrMain.SetError(sender, "A Scheme must be selected")
                Me.cb_Scheme.Focus()
            Else
                iCurrentsch = Me.cb_Scheme.SelectedValue
                Try
                    xString = MySundryCodeClass.bdQuickFind(My.Settings.conEMED, "tBatchNo", Me.cb_BatchNo.Text, "TblPAHeader", "", "", "FK_SchemeId", Nothing)
                    ' Only the text after the first "|" of the lookup result is kept; for example,
                    ' "abc|42" becomes "42".
                    xString = xString.Substring(xString.IndexOf("|") + 1, Len(xString) - xString.IndexOf("|") - 1)
                    ' The scheme code is converted with CInt, so a code that is not numeric throws
                    ' and lands in the empty Catch.
                    xString = MySundryCodeClass.bdQuickFind(My.Settings.conEMED, "id", CStr(CInt(xString)), "tblSchemeTable", "", "", "tSchemeCode", Nothing)
                    iOrigSch = CInt(xString.Substring(xString.IndexOf("|") + 1, Len(xString) - xString.IndexOf("|") - 1))
                    xCurString = MySundryCodeClass.bdQuickFind(My.Settings.conEMED, "id", CStr(iCurrentsch), "tblSchemeTable", "", "", "tSchemeCode", Nothing)
                    xSchID = CInt(xCurString.Substring(xCurString.IndexOf("|") + 1, Len(xCurString) - xCurString.IndexOf("|") - 1))
                Catch ex As Exception
                End Try

                ' Codes are compared, not ids, so two schemes that share a code are accepted in
                ' the same batch.
                If xSchID = iOrigSch Then
                    Me.ErrMain.SetError(sender, "")
                    Me.tb_SchemeID.Text = CInt(Me.cb_Scheme.SelectedValue)
                Else
                    Me.ErrMain.SetError(sender, "You can not have multiple schemes in the same batch")
                    Me.cb_Scheme.Focus()
                    If Not e Is Nothing Then
                        e.Cancel = True
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns the first free claim number in the batch, or 0 when the batch is full. The gap
    ''' search assumes that lstPAHeaderperBatch rows come in ascending tClaimNo order. Traces with
    ''' tEndClaim 10: claims 1, 2, 4 give 3; claims 1, 2 give 3; claim 2 alone gives 1. With
    ''' tEndClaim 3, claims 1, 2, 3 give 0.
    ''' </summary>
    Private Function GetClaimNo(ByVal paBatchNo As String) As Integer
        Dim iClaim As Integer
        Dim iPrevClaim As Integer
        ' Determine if these is a gap in the claim sequence
        Me.TblBatchSummaryTableAdapter1.FillByBatchNo(Me.DsClaims.tblBatchSummary, paBatchNo)
        Me.LstPAHeaderperBatchTableAdapter1.FillByBatch(DsPreAuth.lstPAHeaderperBatch, paBatchNo)
        Dim iEnd As Integer
        ' Throws if the batch summary has no row for this batch.
        iEnd = Me.DsClaims.tblBatchSummary.Rows(0).Item("tEndClaim")
        Dim iCount As Integer = Me.DsPreAuth.lstPAHeaderperBatch.Count

        ' An empty batch starts at claim 1.
        If iCount = 0 Then
            Return 1
        End If

        For i As Integer = 0 To iCount - 1
            iClaim = Me.DsPreAuth.lstPAHeaderperBatch.Rows(i).Item("tClaimNo")
            ' A lone claim 1 in a batch meant to hold more than one claim leads straight to 2.
            ' When tEndClaim is 1, the check below returns 0 instead.
            If iClaim = 1 And iCount = 1 And Not iEnd = 1 Then
                ' We can only create a second claim
                Return 2
            ElseIf iClaim - iPrevClaim > 1 Then
                ' Claim No cannot be next in sequence, we now have to find a gap
                Return iPrevClaim + 1
            End If
            ' iPrevClaim starts at 0, so a first stored claim above 1 is reported as the gap at 1.
            iPrevClaim = iClaim
            ' The batch counts as full only when the claim just read is the last one allowed and
            ' the row count equals it, which means no gaps.
            If iClaim = iEnd And iClaim = iCount Then
                'This batch is full.
                Return 0
            End If
        Next i
        ' No gap was found, so the claim after the highest one read is used.
        Return iClaim + 1
    End Function


    ''' <summary>
    ''' An empty account number is flagged and focus is sent back, but the event is not cancelled. A
    ''' filled one enables the detail grid, as the control amount does.
    ''' </summary>
    Private Sub TRefNoTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TRefNoTextBox.Validating
        If String.IsNullOrEmpty(Me.TRefNoTextBox.Text) Then
            ErrMain.SetError(sender, "The Account number field is mandatory")
            TRefNoTextBox.Focus()
        Else
            ErrMain.SetError(sender, "")
            Me.TblClaimDetailDataGridView.Enabled = True
        End If
    End Sub

End Class
