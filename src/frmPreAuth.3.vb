' Validates each edit in the claim detail grid of a pre-authorisation form before it is committed,
' choosing a check by column index: member or dependant lookup, service date against scheme
' membership with age calculation, tariff lookup, the modifier dialog, tooth and unit rules,
' splitting the amount with a duplicate check, and Y/N flag columns. Columns pass state to one
' another through form fields and PAEntryVariables. Column 3 sets XMemberDetailsID for the date
' check, the date sets paServiceDT for the tariff lookup, and the tariff sets xFTooth, xFUnits,
' xCharge and xTariffAmt for columns 8 to 10. Errors go through LineError and the cell and row
' ErrorText, with xLineErr decremented whenever a cell clears.
Imports System.Data.Sql
Imports System.Data.SqlClient


Partial Public Class frmPreAuth
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs before a cell edit is committed, so the checks read EditedFormattedValue, the pending
    ''' text, and not Value, which still holds the old content. Most branches only mark ErrorText
    ''' and let the edit through. The one branch that sets e.Cancel keeps the user in the cell.
    ''' </summary>
    Private Sub tblClaimDetailDataGridView_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles TblClaimDetailDataGridView.CellValidating
        ' The flag is one-shot. When it is set, exactly one validation pass is skipped and the
        ' flag resets, so the next validation runs normally.
        If xSkipCellValidation = True Then
            xSkipCellValidation = False
        Else
            Dim dgv As DataGridView = CType(sender, DataGridView)
            ' Checks test cell.ColumnIndex from CurrentCell, while errors are written through
            ' e.RowIndex and e.ColumnIndex. The code relies on both naming the cell being
            ' validated.
            Dim cell As DataGridViewCell = Me.TblClaimDetailDataGridView.CurrentCell
            Dim dgvrow As DataGridViewRow = Me.TblClaimDetailDataGridView.CurrentRow
            ' Both values are read late-bound from the current item of TblPADetailBindingSource,
            ' so that binding source must have a current item or this line throws.
            Dim PAState As DataRowState = TblPADetailBindingSource.Current.row.rowstate

            Dim r As DataRow = TblPADetailBindingSource.Current.row
            ' Pending values from the current row. tariffCode feeds the tariff and modifier
            ' lookups made later in this same pass.
            Dim Modifier As String = dgvrow.Cells("tModifier").EditedFormattedValue
            Dim tariffCode As String = dgvrow.Cells("dgvTariffCode").EditedFormattedValue
            'Member number
            If cell.ColumnIndex = 3 Or cell.ColumnIndex = 4 Then
                ' Columns 3 and 4 are mandatory. Empty text marks the cell in error. Any text
                ' clears the cell error.
                Dim MemberNo As String = cell.EditedFormattedValue
                If Len(MemberNo) = 0 Then
                    LineError(dgv, e)
                    dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "Mandatory field"
                Else
                    dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = ""
                    ' The count is lowered by one, but never below zero. The row-level error text
                    ' is removed only at zero, so the row stays flagged while other cells still
                    ' carry errors.
                    If xLineErr <> 0 Then xLineErr -= 1
                    If xLineErr = 0 Then dgv.Rows(e.RowIndex).ErrorText = ""
                End If
            End If

            ' The lookup runs only when the mandatory check above left the cell free of error;
            ' cell and the e-indexed cell are the same cell here.
            If cell.ColumnIndex = 3 And cell.ErrorText = "" Then
                Dim EnteredMemNo As String = cell.EditedFormattedValue

                ' "99" is a sentinel member number. It writes "Unclear document" into column 4 and
                ' leaves the whole handler, so no other column check runs in this pass.
                If EnteredMemNo = "99" Then
                    dgv.Rows(e.RowIndex).Cells(4).Value = "Unclear document"
                    Exit Sub
                End If


                ' The dependant is looked up only while the status label reads AddNew. Otherwise
                ' XMemberDetailsID keeps whatever value it last had.
                If tStatusLabel1.Text = "AddNew" Then
                    ' The entered number is converted to Long and paired with xMemberSchemeID to
                    ' fill lstMemberDependant.
                    LstMemberDependantTableAdapter1.FillByMemberID(DsClaims.lstMemberDependant, xMemberSchemeID, CType(EnteredMemNo, Long))
                    If DsClaims.lstMemberDependant.Count > 0 Then
                        ' The first match supplies the name, as "names, surname", in column 4. It
                        ' also supplies the detail ID for the FK cell and for XMemberDetailsID,
                        ' which the service date lookup in column 5 uses.
                        dgv.Rows(e.RowIndex).Cells(4).Value = DsClaims.lstMemberDependant(0).tNames & ", " & DsClaims.lstMemberDependant(0).tSurname
                        dgv.Rows(e.RowIndex).Cells("FK_MemberDetailID").Value = DsClaims.lstMemberDependant.Rows(0)("MemberDetailsID")
                        XMemberDetailsID = dgv.Rows(e.RowIndex).Cells("FK_MemberDetailID").Value
                    Else
                        If EnteredMemNo <> "99" Then
                            ' With no match, XMemberDetailsID is reset to 0 so a previous member's
                            ' ID does not carry into the date check.
                            LineError(dgv, e)
                            dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "Dependant does not exist for this Main Member"
                            XMemberDetailsID = 0
                        End If
                    End If
                End If
            End If

            'Service date
            If cell.ColumnIndex = 5 Then
                Dim ServiceDate As String = cell.EditedFormattedValue
                ' Read from the committed Value of column 3, which was validated before the user
                ' moved on to the date.
                Dim MemberNO As String = dgv.Rows(e.RowIndex).Cells(3).Value
                ' A member number of 99 or a date of 99999 bypasses the membership and date
                ' checks. Only a real date is kept as the service date.
                If MemberNO = "99" Or ServiceDate = "99999" Then
                    If IsDate(ServiceDate) Then PAEntryVariables.paServiceDT = CDate(ServiceDate)
                    Exit Sub
                End If

                ' An empty date is marked in error before any membership lookup is made.
                If ServiceDate = "" Then
                    LineError(dgv, e)
                    dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "A valid date must be entered"
                    Exit Sub
                End If

                ' The lookup uses XMemberDetailsID from the column 3 check. Column 3 must
                ' therefore be validated on this row first, or the ID left by an earlier row, or
                ' 0, is used.
                LstMemberDependantTableAdapter1.FillByDetailMemberDependant(DsClaims.lstMemberDependant, xMemberSchemeID, XMemberDetailsID)

                If DsClaims.lstMemberDependant.Rows.Count = 0 Then
                    MsgBox("Member / Dependant Combiniation not found")
                    ' This is the only place the handler cancels the edit, so the user cannot
                    ' leave the date cell until a member and dependant pair is found.
                    e.Cancel = True
                    Exit Sub
                Else
                    Dim lastDate As Date
                    If IsDBNull(DsClaims.lstMemberDependant.Rows(0)("dSchemeExit")) Then
                        lastDate = Date.MaxValue ' as long as we have not had the exit date yet the member is still in, set the exit date to something very high
                    Else
                        ' The dependant's recorded exit date bounds the valid period from above.
                        lastDate = DsClaims.lstMemberDependant.Rows(0)("dSchemeExit")
                    End If

                    ' Both comparisons are strict, so a service date equal to the benefit start or
                    ' the exit date falls outside the period. The outcome is only a message box;
                    ' the edit is not cancelled. Text that is not a date skips this check and is marked
                    ' below.
                    If Not IsDate(ServiceDate) OrElse ((CDate(ServiceDate) > CDate(DsClaims.lstMemberDependant.Rows(0)("dSchemeBen"))) And (CDate(ServiceDate) < lastDate)) Then
                        ' GOOD
                    Else
                        'Date entered not within contribution period
                        MsgBox("Member/Beneficiery not valid Please reselect from the popup")
                    End If
                End If

                ' Runs after the period check, which only warns. A real date is stored for the
                ' tariff lookup, and the dependant's age at service is derived from it.
                If IsDate(ServiceDate) Then
                    PAEntryVariables.paServiceDT = CDate(ServiceDate) 'checked this 09-June-2009
                    'paDateOFBirth
                    Dim paDOB As Date = DsClaims.lstMemberDependant.Rows(0)("dDOB")
                    ' DateDiff by year counts calendar year boundaries, so a year is taken off when
                    ' the birthday falls after the service date in its year.
                    Dim paAge As Integer = DateDiff(DateInterval.Year, paDOB, PAEntryVariables.paServiceDT)
                    ' For example, take a birthday in August and a service date in March forty
                    ' calendar years later. DateDiff gives 40, but the DOB plus 40 years lands in
                    ' August, after the service date, so the age becomes 39.
                    If paDOB.AddYears(paAge) > PAEntryVariables.paServiceDT Then paAge -= 1

                    ' The birth date and age are written into the row so they are saved with the
                    ' line.
                    TblClaimDetailDataGridView.CurrentRow.Cells("dgvDepBirthDate").Value = paDOB
                    TblClaimDetailDataGridView.CurrentRow.Cells("dgvDepAge").Value = paAge

                    dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = ""
                    If xLineErr <> 0 Then xLineErr -= 1
                    If xLineErr = 0 Then dgv.Rows(e.RowIndex).ErrorText = ""
                Else
                    ' Text that is not a date leaves paServiceDT holding its earlier value.
                    LineError(dgv, e)
                    dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "A valid date must be entered"
                End If
                ' Runs for valid and invalid text alike, so after invalid text the earlier stored
                ' date is tested. MsgBox returns 2 for Cancel, which marks the cell in error
                ' without cancelling the edit. OK accepts the future date.
                If PAEntryVariables.paServiceDT > Date.Today Then
                    Dim xGreaterThanToday As Integer = MsgBox("The date is greater than the current date", MsgBoxStyle.OkCancel)
                    If xGreaterThanToday = 2 Then
                        LineError(dgv, e)
                        dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "A valid date must be entered"
                    End If
                End If

            End If

            'TARIFF
            If cell.ColumnIndex = 6 Then
                ' paS_Date takes the service date stored by column 5, so a tariff entered before
                ' any date uses the default or earlier date.
                PAEntryVariables.paTariff = cell.EditedFormattedValue
                Dim paS_Date As Date = PAEntryVariables.paServiceDT
                ' The lookup result is delimited by "|" and the part after the first "|" is kept.
                ' For example, "12|ABC" gives IndexOf 2 and Substring(3, 3), which is "ABC". Text
                ' without "|" gives IndexOf -1 and is kept whole.
                PAEntryVariables.paSchemeCode = MySundryCodeClass.bdQuickFind(My.Settings.conEMED, "ID", tb_SchemeID.Text, "tblSchemetable", "", "", "tSchemeCode", Nothing)

                ''****************************** MOD 09-2014
                If Len(PAEntryVariables.paSchemeCode) > 0 Then
                    PAEntryVariables.paSchemeCode = PAEntryVariables.paSchemeCode.Substring(PAEntryVariables.paSchemeCode.IndexOf("|") + 1, Len(PAEntryVariables.paSchemeCode) - PAEntryVariables.paSchemeCode.IndexOf("|") - 1)
                End If

                '********************************************
                Try
                    ' "99999" is a sentinel tariff that skips the lookup and ends the handler.
                    If PAEntryVariables.paTariff = "99999" Then
                        Exit Sub
                    End If
                    ' Service dates up to a fixed cutoff use the general tariff search. Later
                    ' dates use the scheme-specific search with paSchemeCode. Both searches take
                    ' the discipline from Label3 and the tariffCode read from the dgvTariffCode
                    ' cell.
                    If paS_Date <= CDate("31-Dec-2010") Then
                        ListTariffTableAdapter1.FillbySearchTariff(DsClaims.listTariff, tariffCode, paS_Date, Label3.Text)
                        PAEntryVariables.paDicipline = Label3.Text
                    Else
                        ListTariffTableAdapter1.FillBySearchSchemeTariff(DsClaims.listTariff, PAEntryVariables.paSchemeCode, tariffCode, paS_Date, Label3.Text)
                        PAEntryVariables.paDicipline = Label3.Text
                    End If
                    If DsClaims.listTariff.Count > 0 Then

                        ' The first match sets the flags and amount read by columns 8, 9 and 10.
                        ' When no tariff is found, these fields keep the values of the last tariff
                        ' that was found.
                        xFUnits = DsClaims.listTariff(0).fUnits
                        xFTooth = DsClaims.listTariff(0).fTooth
                        xCharge = DsClaims.listTariff(0).fCharge
                        xTariffAmt = DsClaims.listTariff(0).nTariffNHRPLAmt
                        dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = ""
                        If xLineErr <> 0 Then xLineErr -= 1
                        If xLineErr = 0 Then dgv.Rows(e.RowIndex).ErrorText = ""
                    Else
                        LineError(dgv, e)
                        dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "The tariff code does not exist"
                    End If
                Catch ex As Exception
                    ' Any exception from the lookups is shown in upper case, and no error text is
                    ' set by this step.
                    MsgBox("The Tariff code entered is invalid " & UCase(ex.ToString))
                End Try
                If dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText <> "" Then
                    ' The tooltip is added whenever an error remains on the tariff cell.
                    dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = "The tariff code is incorrect, it either doesn't exist for this data at all or it doesn't exist for this date for this practice type.  Press Escape to clear"
                End If
            End If

            'Modifier
            If cell.ColumnIndex = 7 Then
                ' Acts only when the modifier box is being ticked; unticking it runs nothing here.
                If cell.EditedFormattedValue = True Then

                    Dim paS_Date As Date = PAEntryVariables.paServiceDT
                    ' The tariff's modifier field is fetched for the discipline in Label4. Its
                    ' third "|"-separated field, passed through MNS, is the acceptance flag. An
                    ' empty result leaves the flag empty.
                    Dim paModifiers As String = MySundryCodeClass.bdQuickFind(My.Settings.conEMED, "ttariffcode", tariffCode, "tblTariff", "FK_ID_Dicipline", Label4.Text, "fMOD", Nothing)

                    Dim paAcceptsMod As String
                    If String.IsNullOrEmpty(paModifiers) Then
                        paAcceptsMod = String.Empty
                    Else
                        Dim paStrMod() As String = paModifiers.Split("|")
                        paAcceptsMod = MySundryCodeClass.MNS(paStrMod(2))
                    End If

                    ' The scheme code is trimmed after its first "|" as in the tariff step, then
                    ' used to look for a scheme-specific modifier row for this tariff.
                    Dim paScheme As String = MySundryCodeClass.bdQuickFind(My.Settings.conEMED, "id", tb_SchemeID.Text, "tblSchemeTable", "", "", "tSchemeCode", Nothing)
                    paScheme = paScheme.Substring(paScheme.IndexOf("|") + 1, Len(paScheme) - (paScheme.IndexOf("|") + 1))
                    Dim paTariffModifier As String = MySundryCodeClass.bdQuickFind(My.Settings.conEMED, "ttariffcode", tariffCode, "tblModifier", "tSchemeCode", paScheme, Nothing, Nothing)

                    ' A scheme modifier upgrades only an explicit "N" to "Y". An empty flag stays
                    ' empty and is rejected below even when a scheme modifier row exists.
                    If Len(MySundryCodeClass.MNS(paTariffModifier)) > 0 And paAcceptsMod = "N" Then
                        paAcceptsMod = "Y"
                    End If

                    If paAcceptsMod = "Y" Then
                        TblClaimDetailDataGridView.CurrentRow.Cells("tFlagModifier").Value = "Y"
                        ' frmModifier returns its results through PAEntryVariables: paModType,
                        ' paModCode, paAdjAmt, paClaimAmt and paModClaimamt.
                        Dim frm As New frmModifier
                        frm.ShowDialog()

                        If frm.DialogResult = Windows.Forms.DialogResult.OK Then
                            'IF THE TARIFF NUMBER IS FROM ORTHO, THEN ONLY POSTCODE, QTY & AMT TO BE ALIGNED
                            If PAEntryVariables.paModType = "Ortho" Then
                                ' Ortho lines take paClaimAmt as the line amount and leave
                                ' tError_clinical alone. Other modifiers also copy the code there
                                ' and use paModClaimamt.
                                TblClaimDetailDataGridView.CurrentRow.Cells("tModifier").Value = PAEntryVariables.paModCode
                                TblClaimDetailDataGridView.CurrentRow.Cells("TariffAmount").Value = PAEntryVariables.paAdjAmt
                                TblClaimDetailDataGridView.CurrentRow.Cells("dgvLineAmt").Value = PAEntryVariables.paClaimAmt
                            Else
                                TblClaimDetailDataGridView.CurrentRow.Cells("tModifier").Value = PAEntryVariables.paModCode
                                TblClaimDetailDataGridView.CurrentRow.Cells("tError_clinical").Value = PAEntryVariables.paModCode
                                TblClaimDetailDataGridView.CurrentRow.Cells("TariffAmount").Value = PAEntryVariables.paAdjAmt
                                TblClaimDetailDataGridView.CurrentRow.Cells("dgvLineAmt").Value = PAEntryVariables.paModClaimamt
                            End If
                        Else
                            ' When the dialog is cancelled, the flag is set to N and the box is
                            ' unticked both through dgvMOD and directly on the cell.
                            TblClaimDetailDataGridView.CurrentRow.Cells("tFlagModifier").Value = "N"
                            TblClaimDetailDataGridView.CurrentRow.Cells("dgvMOD").Value = False
                            cell.Value = False
                        End If
                    Else
                        ' When the tariff takes no modifier, the box is unticked and dgvMOD is set
                        ' to Nothing.
                        TblClaimDetailDataGridView.CurrentRow.Cells("tFlagModifier").Value = "N"
                        TblClaimDetailDataGridView.CurrentRow.Cells("dgvMOD").Value = Nothing
                        MsgBox("Tariff code " & tariffCode & " don't accept modifiers")
                        cell.Value = False
                    End If
                End If
            End If

            ' A tooth number is required only when the last tariff lookup set xFTooth to "Y".
            If cell.ColumnIndex = 8 And xFTooth = "Y" Then
                Dim toothNo As String = cell.EditedFormattedValue
                If String.IsNullOrEmpty(toothNo) Then
                    LineError(dgv, e)
                    dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "This tariff code demands tooth numbers to be entered"
                Else
                    dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = ""
                    If xLineErr <> 0 Then xLineErr -= 1
                    If xLineErr = 0 Then dgv.Rows(e.RowIndex).ErrorText = ""
                End If
            End If

            If cell.ColumnIndex = 9 And xFUnits = "Y" Then
                Dim units As String = cell.EditedFormattedValue
                ' When xFUnits is "Y", blank, non-numeric or zero units are marked in error.
                If Not IsNumeric(units) OrElse CDec(units) = 0 Then
                    LineError(dgv, e)
                    dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "This tariff code demands units to be entered"
                Else
                    dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = ""
                    If xLineErr <> 0 Then xLineErr -= 1
                    If xLineErr = 0 Then dgv.Rows(e.RowIndex).ErrorText = ""
                End If
            End If

            If cell.ColumnIndex = 9 Then
                Dim units As String = cell.EditedFormattedValue
                ' For every tariff, units must be numeric and at most 1. For example, 1.5 or blank
                ' marks an error, while 0.5 passes.
                If Not IsNumeric(units) OrElse CDec(units) > 1 Then
                    LineError(dgv, e)
                    dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "The units can not be nothing or more than 1"
                Else
                    dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = ""
                    If xLineErr <> 0 Then xLineErr -= 1
                    If xLineErr = 0 Then dgv.Rows(e.RowIndex).ErrorText = ""
                End If
            End If


            If cell.ColumnIndex = 9 Then
                ' Stored for the amount split in column 10. A blank or non-numeric cell stores 0.
                xUnits = If(IsNumeric(cell.EditedFormattedValue), cell.EditedFormattedValue, 0)
            End If

            'Get amount charged
            If cell.ColumnIndex = 10 Then
                ' An empty or non-numeric amount skips the amount split and the duplicate check.
                If Not IsNumeric(cell.EditedFormattedValue) Then Exit Sub
                ' Converted only after the numeric test above, so CDec cannot fail here.
                Dim lineAmt As Decimal = CDec(cell.EditedFormattedValue) 'paLineAmt, paTariffAmt
                'if ortho tariff codes - skip
                If Not String.IsNullOrEmpty(dgvrow.Cells("tModifier").EditedFormattedValue) Then
                    ' When the row carries a modifier, its value indicator for the tariff is
                    ' fetched. A third "|" field of "Ortho" ends the handler, leaving the amounts
                    ' that the modifier dialog set in column 7 untouched.
                    Dim chk_mod_Ortho As String = MySundryCodeClass.bdQuickFind(My.Settings.conEMED, "tModifierCode", dgvrow.Cells("tModifier").Value, "tblModifier", "tTariffCode", PAEntryVariables.paTariff, "fValueInd", Nothing)
                    Dim chk_Ort As Object = Nothing
                    ' If the lookup returns Nothing, Split throws, chk_Ort stays Nothing and the
                    ' row is treated as not Ortho.
                    Try
                        chk_Ort = chk_mod_Ortho.Split("|")
                    Catch ex As Exception
                    End Try

                    If chk_Ort IsNot Nothing AndAlso chk_Ort.Length > 2 AndAlso chk_Ort(2) = "Ortho" Then
                        Exit Sub
                    End If

                End If

                ' With charge flag "T" the amount is split against the tariff. For example, with
                ' units 1, a line of 500 and a tariff of 350, column 11 gets 350, column 12 gets
                ' 150 and the member portion is 150. A line of 300 puts -50 in column 12, which is
                ' then reset to 0.
                If xCharge = "T" Then
                    If xUnits = 1 Then 'Means we don't work charge-x and units
                        TblClaimDetailDataGridView.CurrentRow.Cells(11).Value = xTariffAmt
                        TblClaimDetailDataGridView.CurrentRow.Cells(12).Value = lineAmt - xTariffAmt
                        'System charges benefit 
                        TblClaimDetailDataGridView.CurrentRow.Cells("dgvnLineAmt_Benefit").Value = xTariffAmt

                        If TblClaimDetailDataGridView.CurrentRow.Cells(12).Value > 0 Then
                            TblClaimDetailDataGridView.CurrentRow.Cells("dgvnLineAmt_Member").Value = lineAmt - xTariffAmt
                        Else
                            TblClaimDetailDataGridView.CurrentRow.Cells(12).Value = 0
                        End If
                    Else
                        ' With units other than 1, the tariff is scaled by units. For example,
                        ' units 0.5 and a tariff of 350 give 175, and a line of 200 gives a
                        ' difference of 25. The benefit cell still receives the unscaled tariff
                        ' amount.
                        TblClaimDetailDataGridView.CurrentRow.Cells("TariffAmount").Value = CDbl(xTariffAmt) * xUnits
                        TblClaimDetailDataGridView.CurrentRow.Cells("TariffDiff").Value = CDbl(lineAmt) - CDbl(xTariffAmt) * xUnits
                        'System charges benefit
                        TblClaimDetailDataGridView.CurrentRow.Cells("dgvnLineAmt_Benefit").Value = xTariffAmt
                        If TblClaimDetailDataGridView.CurrentRow.Cells(12).Value > 0 Then
                            TblClaimDetailDataGridView.CurrentRow.Cells("dgvnLineAmt_Member").Value = CDbl(lineAmt) - CDbl(xTariffAmt) * xUnits
                        Else
                            TblClaimDetailDataGridView.CurrentRow.Cells(12).Value = 0
                        End If
                    End If
                Else
                    ' Any other charge flag pays the whole line amount in column 11, with no
                    ' difference in column 12.
                    TblClaimDetailDataGridView.CurrentRow.Cells(11).Value = lineAmt
                    TblClaimDetailDataGridView.CurrentRow.Cells(12).Value = 0
                    TblClaimDetailDataGridView.CurrentRow.Cells(11).ToolTipText = "This tariff gets paid in full - Flag Charge is marked C"
                End If

                ' The tariff amount is capped at the line amount; a tariff of 350 on a 300 line
                ' shows 300.
                If xTariffAmt > lineAmt Then
                    TblClaimDetailDataGridView.CurrentRow.Cells("TariffAmount").Value = lineAmt
                End If

                Dim depno As String = dgvrow.Cells("dgvDepNo").Value
                Dim dErr As String
                Dim line As Decimal = lineAmt

                ' A DBNull tooth cell is passed to CheckDup as an empty string.
                Dim tooth As Object = TblClaimDetailDataGridView.CurrentRow.Cells(8).Value
                If IsDBNull(tooth) Then
                    dErr = CheckDup(TMemberNoTextBox.Text, TPracticeNoTextBox.Text, depno, PAEntryVariables.paServiceDT, PAEntryVariables.paTariff, xUnits, line, "")
                Else
                    dErr = CheckDup(TMemberNoTextBox.Text, TPracticeNoTextBox.Text, depno, PAEntryVariables.paServiceDT, PAEntryVariables.paTariff, xUnits, line, tooth)
                End If
                ' The result is a string, and VB string comparison treats Nothing and "" as equal,
                ' so either ends the handler. A numeric severity above zero is shown and stored in
                ' bErr.
                If dErr = Nothing Then Exit Sub
                If dErr > 0 Then
                    Dim xMsg As Integer = MsgBox("Duplication with severity of " & dErr & " was found.  The record is marked as such", MsgBoxStyle.OkOnly, "iTooth - Duplication")
                    TblClaimDetailDataGridView.CurrentRow.Cells("bErr").Value = dErr
                End If

            End If

            'Get Medication indicator
            If cell.ColumnIndex = 13 Then
                ' The checkbox in column 13 is mirrored as "Y" or "N" into column 14; the columns
                ' below mirror their boxes the same way into named flag cells.
                If cell.EditedFormattedValue = True Then
                    TblClaimDetailDataGridView.CurrentRow.Cells(14).Value = "Y"
                Else
                    TblClaimDetailDataGridView.CurrentRow.Cells(14).Value = "N"
                End If
            End If

            'MEDICINE
            If cell.ColumnIndex = 15 Then
                If cell.EditedFormattedValue = True Then
                    TblClaimDetailDataGridView.CurrentRow.Cells("dgvMedicineFlag").Value = "Y"
                Else
                    TblClaimDetailDataGridView.CurrentRow.Cells("dgvMedicineFlag").Value = "N"
                End If
            End If

            'ICD set??
            If cell.ColumnIndex = 17 Then
                If xICDset = True AndAlso dgvrow.Index > 0 Then
                    ' When ICD codes were already entered on an earlier line, they are copied from
                    ' the row directly above, when there is one.
                    dgvrow.Cells("dgvICD").Value = TblClaimDetailDataGridView.Rows(dgvrow.Index - 1).Cells("dgvICD").Value
                    TblClaimDetailDataGridView.CurrentRow.Cells("dgvICDCode").Value = "Y"
                End If
                'ICD codes
                If cell.EditedFormattedValue = True And xICDset = True Then
                    Dim showForm As New frmInsertString
                    showForm.Text = "Enter ICD Codes"
                    showForm.Label1.Text = "Enter ICD Code/s"
                    showForm.Label2.Visible = False
                    showForm.Label3.Visible = False
                    showForm.ShowDialog()
                    If showForm.DialogResult = Windows.Forms.DialogResult.OK Then
                        TblClaimDetailDataGridView.CurrentRow.Cells("dgvICD").Value = showForm.TextBox1.Text
                        xICDset = True
                    Else
                        TblClaimDetailDataGridView.CurrentRow.Cells("dgvICDCode").Value = "N"
                        TblClaimDetailDataGridView.CurrentRow.Cells("dgvICD").Value = ""
                        cell.Value = False
                    End If
                ElseIf cell.EditedFormattedValue = True And xICDset = False Then
                    TblClaimDetailDataGridView.CurrentRow.Cells("dgvICDCode").Value = "Y"
                    Dim showForm As New frmInsertString
                    showForm.Text = "Enter ICD Codes"
                    showForm.Label1.Text = "Enter ICD Code/s"
                    showForm.Label2.Visible = False
                    showForm.Label3.Visible = False
                    showForm.ShowDialog()
                    If showForm.DialogResult = Windows.Forms.DialogResult.OK Then
                        TblClaimDetailDataGridView.CurrentRow.Cells("dgvICD").Value = showForm.TextBox1.Text
                        xICDset = True
                    Else
                        TblClaimDetailDataGridView.CurrentRow.Cells("dgvICDCode").Value = "N"
                    End If
                Else
                    ' Unticking sets the flag to N and forces the cell to False.
                    TblClaimDetailDataGridView.CurrentRow.Cells("dgvICDCode").Value = "N"
                    cell.Value = False
                End If
            End If

            'CPT FLAG
            If cell.ColumnIndex = 19 Then
                ' The CPT box is mirrored as Y/N into dgv_CPTFlag.
                If cell.EditedFormattedValue = True Then
                    TblClaimDetailDataGridView.CurrentRow.Cells("dgv_CPTFlag").Value = "Y"
                Else
                    TblClaimDetailDataGridView.CurrentRow.Cells("dgv_CPTFlag").Value = "N"
                End If
            End If

            'PMB Flag
            If cell.ColumnIndex = 21 Then
                ' The PMB box is mirrored as Y/N into dgvPMBFlag.
                If cell.EditedFormattedValue = True Then
                    TblClaimDetailDataGridView.CurrentRow.Cells("dgvPMBFlag").Value = "Y"
                Else
                    TblClaimDetailDataGridView.CurrentRow.Cells("dgvPMBFlag").Value = "N"
                End If
            End If

        End If
    End Sub


End Class
