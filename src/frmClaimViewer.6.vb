' Checks each edit to a claim line in DataGridView2 and recalculates how the claimed amount splits
' into a tariff amount and a member amount. It also logs a modifier amount that is above the
' tariff. The CellValidating handler first loads the scheme, network status, tariff amount and
' tariff flags for the current line, then branches on the column index. A failing check calls
' LineError, which raises the shared xLineErr counter. A passing check lowers the counter and
' clears the row error once it reaches zero. RowEnter resets the counter and the xFUnits, xFTooth
' and xCharge flags only when the user moves to another line, so later checks on a line depend on
' lookups made earlier on that same line.
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports iToothSharedCode
Imports RunClinicalRuleValidation
Imports ITooth_Reports


Partial Public Class frmClaimViewer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs before a cell edit is committed and branches on the column index; most of the lookups
    ''' at the top run on every call, so each later branch sees the current scheme, tariff amount
    ''' and charge flag.
    ''' </summary>
    Private Sub DataGridView2_CellValidating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView2.CellValidating
        Dim dgv As DataGridView = CType(sender, DataGridView)

        Dim myCurrentCell As DataGridViewCell = DataGridView2.CurrentCell
        Dim MyCurrentRow As DataGridViewRow = DataGridView2.CurrentRow
        ' An unchanged cell needs no work, except columns 11, 29 and 30; these rerun even
        ' unchanged so the amounts and the lock on the tariff amount are recalculated when the
        ' user only tabs through them.
        If (myCurrentCell.EditedFormattedValue = myCurrentCell.FormattedValue) And myCurrentCell.ColumnIndex <> 11 And myCurrentCell.ColumnIndex <> 29 And myCurrentCell.ColumnIndex <> 30 Then
            Exit Sub
        End If
        Dim zDM As DataRow
        Dim zrwState As DataRowState = TblClaimDetailBindingSource.Current.row.rowstate
        zDM = TblClaimDetailBindingSource.Current.row

        ' The row's saved service date and tariff feed the lookups below; a valid column 6 entry
        ' later in this call replaces zServiceDT.
        ClaimViewerVariables.zServiceDT = MyCurrentRow.Cells("DServInDataGridViewTextBoxColumn1").Value
        ClaimViewerVariables.zTariff = MyCurrentRow.Cells("dgv2Tariff").Value
        Dim zTariff, xStatus As String
        ' The tariff being typed wins over the saved one, so the lookups already use a new code
        ' while column 7 is still in edit.
        If Len(MyCurrentRow.Cells("dgv2Tariff").EditedFormattedValue.ToString) > 0 Then
            zTariff = MyCurrentRow.Cells("dgv2Tariff").EditedFormattedValue.ToString
        Else
            zTariff = MyCurrentRow.Cells("dgv2Tariff").Value.ToString
        End If
        ' A line saved without units counts 0 units.
        xUnits = MND(MyCurrentRow.Cells("dgv2Units").Value)
        Dim SchemeID As Integer
        ' TextBox5 holds the scheme ID as text; when it is empty, the first tblMemScheme row
        ' supplies the ID.
        If String.IsNullOrEmpty(TextBox5.Text) Then
            SchemeID = DsClaims.tblMemScheme.Rows(0).Item("FK_SchemeID")
        Else
            SchemeID = TextBox5.Text
        End If
        ClaimViewerVariables.zSchemeCode = bdQuickFind(My.Settings.conEMED, "ID", SchemeID, "tblSchemetable", "", "", "tSchemeCode")
        If Len(ClaimViewerVariables.zSchemeCode) > 0 Then
            ' bdQuickFind returns pipe-separated text, and only the part after the first "|" is
            ' kept: for "12|ABC" IndexOf is 2, so Substring(3, 6-2-1) gives "ABC". With no pipe,
            ' IndexOf is -1 and the whole string is kept.
            ClaimViewerVariables.zSchemeCode = ClaimViewerVariables.zSchemeCode.Substring(ClaimViewerVariables.zSchemeCode.IndexOf("|") + 1, Len(ClaimViewerVariables.zSchemeCode) - ClaimViewerVariables.zSchemeCode.IndexOf("|") - 1)
        End If

        ' Discipline and treating practice are copied into shared ClaimEntryVariables, which the
        ' calls below and the modifier branch read.
        ClaimEntryVariables.xDicipline = Label4.Text
        ClaimEntryVariables.xTreatPracNo = TRefPracNoTextBox.Text


        Dim xTraderTemp1 As String, xTraderTemp2 As Double
        Dim zBFrom2 As Double
        If String.IsNullOrEmpty(DataGridView2.CurrentRow.Cells("dgv2TariffAmount").Value.ToString) Then
            zBFrom2 = 0
        Else
            zBFrom2 = DataGridView2.CurrentRow.Cells("dgv2TariffAmount").Value
        End If

        ' The network result xTraderTemp1 is passed on to CalcTariffAmt and doModifiercalc;
        ' xTraderTemp2 is the tariff amount that the split code treats as one unit's worth and
        ' multiplies by xUnits.
        xTraderTemp1 = TariffCalcs.CheckNetworkPractice(My.Settings.conEMED, ClaimEntryVariables.xTreatPracNo, ClaimViewerVariables.zServiceDT.ToString("dd-MMM-yyyy"), ClaimViewerVariables.zSchemeCode)
        xTraderTemp2 = TariffCalcs.CalcTariffAmt(My.Settings.conEMED, zTariff, ClaimViewerVariables.zServiceDT.ToString("dd-MMM-yyyy"), ClaimEntryVariables.xDicipline, MyCurrentRow.Cells("dgv2Amount").Value, MyCurrentRow.Cells("dgv2Units").Value, xTraderTemp1, True)
        ' Refreshes xCharge for this line before any column check; when nothing matches, xCharge
        ' keeps the value set by RowEnter or by an earlier lookup on the line.
        ListTariffTableAdapter1.FillBySearchSchemeTariff(DsClaims.listTariff, ClaimViewerVariables.zSchemeCode, zTariff, ClaimViewerVariables.zServiceDT, ClaimEntryVariables.xDicipline)
        If DsClaims.listTariff.Rows.Count > 0 Then
            xCharge = DsClaims.listTariff(0).fCharge
        End If
        ' Columns 3 and 4 may not be blank. The counter is never taken below zero, and the row
        ' error clears only when no counted error is left.
        If myCurrentCell.ColumnIndex = 3 Or myCurrentCell.ColumnIndex = 4 Then
            Dim zMemString As String
            zMemString = myCurrentCell.EditedFormattedValue
            If Len(zMemString) = 0 Then
                Call LineError(dgv, e)
                dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "Mandatory field"
            Else
                dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = ""
                If xLineErr <> 0 Then
                    xLineErr = xLineErr - 1
                End If
                If xLineErr = 0 Then
                    dgv.Rows(e.RowIndex).ErrorText = ""
                End If
            End If
        End If

        ' The dependant is looked up only when the mandatory check passed. On a match the name is
        ' written into column 5.
        If myCurrentCell.ColumnIndex = 4 And myCurrentCell.ErrorText = "" Then
            Dim zDepNo As String
            zDepNo = myCurrentCell.EditedFormattedValue
            ' The match stays in lstMemberDependant, and the column 6 age check reuses it when the
            ' dependant number matches.
            LstMemberDependantTableAdapter1.FillByMemberDependant(DsClaims.lstMemberDependant, TMemberNoTextBox.Text, zDepNo)
            If DsClaims.lstMemberDependant.Count > 0 Then
                dgv.Rows(e.RowIndex).Cells(5).Value = DsClaims.lstMemberDependant(0).tNames & ", " & DsClaims.lstMemberDependant(0).tSurname
                dgv.Rows(e.RowIndex).Cells(4).Value = zDepNo
            Else
                Call LineError(dgv, e)
                dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "Dependant does not exist for this Main Member"
            End If
        End If
        If myCurrentCell.ColumnIndex = 6 Then
            Dim zAge As Integer
            Dim zDOB As Date
            Dim zmsg As String = myCurrentCell.EditedFormattedValue
            If IsDate(zmsg) Then
                ' A valid entry becomes the service date, so the age and the future-date prompt
                ' below use the new date, not the saved one.
                ClaimViewerVariables.zServiceDT = zmsg
                ' Reuses the dependant already loaded, for example by the column 4 lookup, when it
                ' is this line's, and queries otherwise. Row 0 supplies the birth date.
                If DsClaims.lstMemberDependant.Rows.Count = 0 OrElse DsClaims.lstMemberDependant.Rows(0)("nDepId").ToString <> DataGridView2.CurrentRow.Cells("dgv2Dep").Value.ToString Then
                    Dim DepNo As Int32
                    Try
                        ' Converting the cell to Int32 throws on a blank or non-numeric dependant,
                        ' and that case is reported as the age error.
                        DepNo = DataGridView2.CurrentRow.Cells("dgv2Dep").Value
                        LstMemberDependantTableAdapter1.FillByMemberDependant(DsClaims.lstMemberDependant, TMemberNoTextBox.Text, DepNo)
                    Catch ex As Exception
                        Call LineError(dgv, e)
                        dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "The patient's age could not be calculated"
                        GoTo NextDep1
                    End Try
                End If
                ' A dependant that the lookup does not find gets the same age error.
                If DsClaims.lstMemberDependant.Rows.Count = 0 Then
                    Call LineError(dgv, e)
                    dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "The patient's age could not be calculated"
                    GoTo NextDep1
                End If
                ' Example: someone born in September and served in March fourteen calendar years
                ' later gets 14 from DateDiff, but AddYears(14) lands after the service date, so
                ' the age becomes 13.
                zDOB = DsClaims.lstMemberDependant.Rows(0)("dDOB")
                ' DateDiff with DateInterval.Year counts year boundaries crossed, so a year is taken
                ' off when the birthday falls after the service date in its year.
                zAge = DateAndTime.DateDiff(DateInterval.Year, zDOB, ClaimViewerVariables.zServiceDT, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                If zDOB.AddYears(zAge) > ClaimViewerVariables.zServiceDT Then zAge -= 1
                DataGridView2.CurrentRow.Cells("DDepBirthdateDataGridViewTextBoxColumn").Value = zDOB
                DataGridView2.CurrentRow.Cells("NDepAgeDataGridViewTextBoxColumn").Value = zAge
                dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = ""
                If xLineErr <> 0 Then
                    xLineErr = xLineErr - 1
                End If
                If xLineErr = 0 Then
                    dgv.Rows(e.RowIndex).ErrorText = ""
                End If
            Else
                Call LineError(dgv, e)
                dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "A valid date must be entered"
            End If
            ' Also runs when the entry was not a date, using the earlier zServiceDT; MsgBox
            ' returns 2 for Cancel, which flags the cell, while OK accepts the future date.
            If ClaimViewerVariables.zServiceDT > Today Then
                Dim retval As New Integer
                retval = MsgBox("The date is greater than the current date", MsgBoxStyle.OkCancel)
                If retval = 2 Then
                    Call LineError(dgv, e)
                    dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "A valid date must be entered"
                End If
            End If
' Both age errors jump here, which skips the future-date prompt.
NextDep1:
        End If

        If myCurrentCell.ColumnIndex = 7 Then
            ' Loads the units and tooth flags of the tariff for columns 9 and 10; the lookup uses
            ' zTariff, which already holds the typed code when it is not blank.
            ClaimEntryVariables.xTariff = myCurrentCell.EditedFormattedValue
            ListTariffTableAdapter1.FillBySearchSchemeTariff(DsClaims.listTariff, ClaimViewerVariables.zSchemeCode, zTariff, ClaimViewerVariables.zServiceDT, ClaimEntryVariables.xDicipline)
            Try
                If DsClaims.listTariff.Count > 0 Then
                    xFUnits = DsClaims.listTariff(0).fUnits
                    xFTooth = DsClaims.listTariff(0).fTooth
                    xCharge = DsClaims.listTariff(0).fCharge
                    dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = ""
                    If xLineErr <> 0 Then
                        xLineErr = xLineErr - 1
                    End If
                    If xLineErr = 0 Then
                        dgv.Rows(e.RowIndex).ErrorText = ""
                    End If
                Else
                    ' A code missing from listTariff is still accepted when tblModifier has a row
                    ' for this scheme and tariff; the error is set only when neither table
                    ' matches.
                    TblModifierTableAdapter1.FillBySchemeTariff(DsClaims.tblModifier, ClaimViewerVariables.zSchemeCode, zTariff)
                    If DsClaims.tblModifier.Rows.Count = 0 Then
                        Call LineError(dgv, e)
                        dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "The tariff code does not exist"
                    End If
                End If

            Catch ex As Exception
                ' A failed lookup shows the exception text in capitals and leaves the cell error
                ' text unchanged.
                MsgBox("The Tariff code entered is invalid " & UCase(ex.ToString))
            End Try

        End If
        If myCurrentCell.ColumnIndex = 8 Then
            ' These amounts come from the current row of TblClaimDetailDataGridView, the detail
            ' grid that this branch writes modifier results into.
            ClaimViewerVariables.zClaimAmt = MND(TblClaimDetailDataGridView.CurrentRow.Cells("dgvLineAmt").Value)
            ClaimViewerVariables.zAdjAmt = MND(TblClaimDetailDataGridView.CurrentRow.Cells("TariffAmount").Value)

            ' Ticking the modifier opens frmModifier modally with Tag "z"; only an OK result
            ' copies the modifier code and amounts from ClaimEntryVariables into the detail grid.
            If myCurrentCell.EditedFormattedValue = True Then
                DataGridView2.CurrentRow.Cells("dgv2MOD").Value = "Y"
                Dim frmModifier1 As New frmModifier
                frmModifier1.Tag = "z"
                ClaimViewerVariables.zModPracType = ClaimEntryVariables.xDicipline
                frmModifier1.ShowDialog()
                If frmModifier1.DialogResult = Windows.Forms.DialogResult.OK Then
                    ' For an Ortho modifier the line and adjusted amounts are taken as given, with
                    ' no difference check and no error log.
                    If ClaimEntryVariables.xModType = "Ortho" Then
                        TblClaimDetailDataGridView.CurrentRow.Cells("dgvMOD").Value = True
                        TblClaimDetailDataGridView.CurrentRow.Cells("tFlagModifier").Value = "Y"
                        TblClaimDetailDataGridView.CurrentRow.Cells("dgv_tModifier").Value = ClaimEntryVariables.xModCode
                        TblClaimDetailDataGridView.CurrentRow.Cells("dgvLineAmt").Value = ClaimEntryVariables.xClaimAmt
                        TblClaimDetailDataGridView.CurrentRow.Cells("TariffAmount").Value = ClaimEntryVariables.xAdjAmt

                    Else
                        TblClaimDetailDataGridView.CurrentRow.Cells("dgvMOD").Value = True
                        TblClaimDetailDataGridView.CurrentRow.Cells("tFlagModifier").Value = "Y"
                        TblClaimDetailDataGridView.CurrentRow.Cells("dgv_tModifier").Value = ClaimEntryVariables.xModCode
                        TblClaimDetailDataGridView.CurrentRow.Cells("TariffAmount").Value = ClaimEntryVariables.xAdjAmt
                        TblClaimDetailDataGridView.CurrentRow.Cells("dgvLineAmt").Value = ClaimEntryVariables.xModClaimamt
                        TblClaimDetailDataGridView.CurrentRow.Cells("dgv_ModifierID").Value = ClaimEntryVariables.xModId
                        ' Example: modifier claim 500 against an adjusted amount of 420 gives a
                        ' difference of 80, stored as TariffDiff and logged. A claim of 380 gives
                        ' -40, so the tariff amount drops to 380 and TariffDiff is 0. A difference
                        ' of 0 stores 0 and logs nothing.
                        Dim zModDiff As Decimal = ClaimEntryVariables.xModClaimamt - ClaimEntryVariables.xAdjAmt
                        If zModDiff < 0 Then
                            TblClaimDetailDataGridView.CurrentRow.Cells("TariffAmount").Value = ClaimEntryVariables.xModClaimamt
                            TblClaimDetailDataGridView.CurrentRow.Cells("TariffDiff").Value = 0
                        Else
                            TblClaimDetailDataGridView.CurrentRow.Cells("TariffDiff").Value = zModDiff
                        End If
                        If zModDiff > 0 Then
                            Call InsertError(DataGridView2.CurrentRow.Cells("FKHeaderIDDataGridViewTextBoxColumn").Value, DataGridView2.CurrentRow.Cells("IdDataGridViewTextBoxColumn1").Value, ClaimViewerVariables.zSchemeCode)
                        End If

                    End If
                Else
                    ' A cancelled dialog sets the modifier flag back to "N".
                    DataGridView2.CurrentRow.Cells("dgv2MOD").Value = "N"
                End If
            Else
                ' Unticking clears the modifier flags and code on the detail grid but leaves its
                ' amounts, which is why the user is asked to tab through them again.
                TblClaimDetailDataGridView.CurrentRow.Cells("dgvMOD").Value = False
                TblClaimDetailDataGridView.CurrentRow.Cells("tFlagModifier").Value = "N"
                TblClaimDetailDataGridView.CurrentRow.Cells("dgv_tModifier").Value = String.Empty
                MsgBox("Modifier codes were erased.  Please tab through the amount fields to update the amounts")

            End If
        End If
        If myCurrentCell.ColumnIndex = 9 Then
            Dim zToothS As String = myCurrentCell.EditedFormattedValue
            If Not IsDBNull(zToothS) Then
                ' CheckValidTeeth returns text naming the problem, and an empty result means the
                ' teeth are accepted; the text is added to the cell error.
                Dim zChkTooth As String = CheckValidTeeth(zToothS)
                If Len(zChkTooth) > 0 Then
                    Call LineError(dgv, e)
                    dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "If tooth numbers are entered them must be valied - " & zChkTooth
                Else
                    dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = ""
                    If xLineErr <> 0 Then
                        xLineErr = xLineErr - 1
                    End If
                    If xLineErr = 0 Then
                        dgv.Rows(e.RowIndex).ErrorText = ""
                    End If
                End If

            Else
                dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = ""
                If xLineErr <> 0 Then
                    xLineErr = xLineErr - 1
                End If
                If xLineErr = 0 Then
                    dgv.Rows(e.RowIndex).ErrorText = ""
                End If
            End If
        End If

        ' Units are demanded only when the last tariff lookup set xFUnits to "Y". A blank or
        ' non-numeric entry counts as 0 and is rejected.
        If myCurrentCell.ColumnIndex = 10 And xFUnits = "Y" Then
            Dim zUnits1 As String = myCurrentCell.EditedFormattedValue
            If Not IsNumeric(zUnits1) Then
                zUnits1 = "0"
            End If
            ' xUnits keeps the entered count for the column 11 and column 30 splits on this line.
            xUnits = zUnits1
            If CDec(zUnits1) = 0 Then
                Call LineError(dgv, e)
                dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "This tariff code demands units to be entered"
            Else
                dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = ""
                If xLineErr <> 0 Then
                    xLineErr = xLineErr - 1
                End If
                If xLineErr = 0 Then
                    dgv.Rows(e.RowIndex).ErrorText = ""
                End If
            End If
        End If

        ' Column 11 is the claimed amount. When blnFlagMed is ticked, no amounts are recalculated.
        ' A blank or non-numeric amount recalculates nothing either.
        If myCurrentCell.ColumnIndex = 11 Then
            If Not IsNumeric(myCurrentCell.EditedFormattedValue) Then Exit Sub
            Dim zAmt As Decimal = myCurrentCell.EditedFormattedValue
            If myCurrentRow.Cells("blnFlagMed").EditedFormattedValue = True Then

            ElseIf myCurrentRow.Cells("dgv2Mod").EditedFormattedValue = True Then
                ' Modifier lines use doModifiercalc, and the split below uses xTraderTemp2 as it
                ' stands after that call; a blank modifier ID is passed as 0, and the ID is
                ' written back to the row afterwards.
                ClaimEntryVariables.xModCode = DataGridView2.CurrentRow.Cells("tModifier").Value
                ClaimEntryVariables.xServiceDT = DataGridView2.CurrentRow.Cells("DServInDataGridViewTextBoxColumn1").Value
                If String.IsNullOrEmpty(DataGridView2.CurrentRow.Cells("FK_tblModifierID").Value.ToString) Then
                    ClaimEntryVariables.xModId = 0
                    iToothSharedCode.TariffCalcs.doModifiercalc(My.Settings.conEMED, ClaimEntryVariables.xModCode, zTariff, xTraderTemp1, ClaimEntryVariables.xDicipline, xTraderTemp2, zAmt, ClaimEntryVariables.xServiceDT.ToString("yyyy-MM-dd"), ClaimEntryVariables.xModId)

                Else
                    ClaimEntryVariables.xModId = DataGridView2.CurrentRow.Cells("FK_tblModifierID").Value.ToString
                    iToothSharedCode.TariffCalcs.doModifiercalc(My.Settings.conEMED, ClaimEntryVariables.xModCode, zTariff, xTraderTemp1, ClaimEntryVariables.xDicipline, xTraderTemp2, zAmt, ClaimEntryVariables.xServiceDT.ToString("yyyy-MM-dd"), ClaimEntryVariables.xModId)

                End If
                DataGridView2.CurrentRow.Cells("dgv2MemberAmount").Value = zAmt - xTraderTemp2
                DataGridView2.CurrentRow.Cells("dgv2TariffAmount").Value = xTraderTemp2
                DataGridView2.CurrentRow.Cells("FK_tblModifierID").Value = ClaimEntryVariables.xModId

            Else
                If Not String.IsNullOrEmpty(myCurrentRow.Cells("tModifier").EditedFormattedValue) Then
                    ' Finds fValueInd for the row's modifier and this tariff. The Try covers a
                    ' null result, and a third "|" field of "Ortho" makes the tariff amount equal
                    ' the claimed amount with no split.
                    xStatus = bdQuickFind(My.Settings.conEMED, "tModifierCode", myCurrentRow.Cells("tModifier").Value, "tblModifier", "tTariffCode", zTariff, "fValueInd")
                    Dim status As Object = Nothing
                    Try
                        status = xStatus.Split("|")
                    Catch ex As Exception

                    End Try
                    If status IsNot Nothing AndAlso status.Length > 2 AndAlso status(2) = "Ortho" Then
                        DataGridView2.CurrentRow.Cells("dgv2TariffAmount").Value = DataGridView2.CurrentRow.Cells("dgv2Amount").EditedFormattedValue
                        Exit Sub
                    End If
                End If
                ' Charge flag "T" splits the claim against the tariff; any other flag pays the
                ' claimed amount in full. Example with one unit: claimed 600 against tariff 450
                ' gives member 150 and tariff 450, while claimed 400 gives member 0 and tariff
                ' 400.
                If xCharge = "T" Then
                    If xUnits = 1 Then
                        If DataGridView2.CurrentRow.Cells("dgv2Amount").EditedFormattedValue - xTraderTemp2 > 0 Then

                            DataGridView2.CurrentRow.Cells("dgv2MemberAmount").Value = zAmt - xTraderTemp2
                            DataGridView2.CurrentRow.Cells("dgv2TariffAmount").Value = xTraderTemp2
                        Else
                            DataGridView2.CurrentRow.Cells("dgv2MemberAmount").Value = 0
                            DataGridView2.CurrentRow.Cells("dgv2TariffAmount").Value = zAmt

                        End If
                    Else
                        ' Several units multiply the tariff: tariff 100 times 3 units against a
                        ' claim of 350 gives tariff 300, TariffDiff 50 and member 50. A claim of
                        ' 250 gives member 0 and tariff 250.
                        DataGridView2.CurrentRow.Cells("dgv2TariffAmount").Value = xTraderTemp2 * xUnits
                        DataGridView2.CurrentRow.Cells("dgv2TariffDiff").Value = zAmt - xTraderTemp2 * xUnits
                        Dim zvar1 As Object = zAmt - DataGridView2.CurrentRow.Cells("dgv2TariffAmount").EditedFormattedValue

                        If zvar1 > 0 Then
                            DataGridView2.CurrentRow.Cells("dgv2MemberAmount").Value = zAmt - xTraderTemp2 * xUnits
                            DataGridView2.CurrentRow.Cells("dgv2TariffAmount").Value = xTraderTemp2 * xUnits

                        Else
                            DataGridView2.CurrentRow.Cells("dgv2MemberAmount").Value = 0
                            DataGridView2.CurrentRow.Cells("dgv2TariffAmount").Value = zAmt

                        End If

                    End If
                Else
                    DataGridView2.CurrentRow.Cells("dgv2TariffAmount").Value = zAmt
                    DataGridView2.CurrentRow.Cells("dgv2MemberAmount").Value = 0
                    DataGridView2.CurrentRow.Cells(12).ToolTipText = "This tariff gets paid in full - Flag Charge is marked C"
                End If
                ' Last cap for every path that reaches here: if the single-unit tariff is above
                ' the claim, the whole claim is the tariff amount and the member pays nothing.
                If xTraderTemp2 > zAmt Then
                    DataGridView2.CurrentRow.Cells("dgv2TariffAmount").Value = zAmt
                    DataGridView2.CurrentRow.Cells("dgv2MemberAmount").Value = 0
                End If

            End If
        End If

        ' A blank ICD-10 code is not checked, so it never counts as an error.
        If myCurrentCell.ColumnIndex = 28 And Not String.IsNullOrEmpty(myCurrentCell.EditedFormattedValue) Then
            Dim blnICD As Boolean
            blnICD = CheckICD(myCurrentCell.EditedFormattedValue)
            If blnICD = False Then
                Call LineError(dgv, e)
                dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = ("This ICD-10 code entered is not valid")
            Else
                dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = ""
                If xLineErr <> 0 Then
                    xLineErr = xLineErr - 1
                End If
                If xLineErr = 0 Then
                    dgv.Rows(e.RowIndex).ErrorText = ""
                End If
            End If
        End If

        ' The tick unlocks the tariff amount for manual entry and marks it yellow; an untick locks
        ' it again and turns it white.
        If myCurrentCell.ColumnIndex = 29 Then
            If myCurrentCell.EditedFormattedValue = True Then
                myCurrentRow.Cells("dgv2TariffAmount").ReadOnly = False
                myCurrentRow.Cells("dgv2TariffAmount").Style.BackColor = Color.Yellow
            ElseIf myCurrentCell.ColumnIndex = 29 Then
                myCurrentRow.Cells("dgv2TariffAmount").Style.BackColor = Color.White
                myCurrentRow.Cells("dgv2TariffAmount").ReadOnly = True
            End If
        End If
        ' Manual tariff amount, skipped for modifier lines. It must not exceed the claimed amount,
        ' and the authorisation-number check runs only after that first check passes.
        If myCurrentCell.ColumnIndex = 30 And Not String.IsNullOrEmpty(myCurrentCell.EditedFormattedValue) Then
            If myCurrentRow.Cells("dgv2Mod").Value = "Y" Then Exit Sub
            If myCurrentCell.EditedFormattedValue > myCurrentRow.Cells("dgv2Amount").Value Then
                Call LineError(dgv, e)
                dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = ("The tariff amount can not be more than the claimed amount")
            Else
                dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = ""
                If xLineErr <> 0 Then
                    xLineErr = xLineErr - 1
                End If
                If xLineErr = 0 Then
                    dgv.Rows(e.RowIndex).ErrorText = ""
                End If
            End If

            If dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "" Then
                If String.IsNullOrEmpty(myCurrentRow.Cells("TAuthCodeDataGridViewTextBoxColumn").Value.ToString) Then
                    Call LineError(dgv, e)
                    dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = ("The tariff can only be adjusted if an Auth number has been supplied")
                Else
                    dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = ""
                    If xLineErr <> 0 Then
                        xLineErr = xLineErr - 1
                    End If
                    If xLineErr = 0 Then
                        dgv.Rows(e.RowIndex).ErrorText = ""
                    End If
                End If
            End If

            ' The typed amount replaces the calculated tariff, and the split below repeats the
            ' column 11 rules with dgv2Amount as the claimed amount, but only while the cell has
            ' no error.
            xTraderTemp2 = myCurrentCell.EditedFormattedValue

            Dim zBFrom As Decimal = DataGridView2.CurrentRow.Cells("dgv2Amount").Value
            If dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "" Then
                If xUnits = 1 Then
                    If DataGridView2.CurrentRow.Cells("dgv2Amount").Value - xTraderTemp2 > 0 Then

                        DataGridView2.CurrentRow.Cells("dgv2MemberAmount").Value = zBFrom - xTraderTemp2
                        DataGridView2.CurrentRow.Cells("dgv2TariffAmount").Value = xTraderTemp2
                    Else
                        DataGridView2.CurrentRow.Cells("dgv2MemberAmount").Value = 0
                        DataGridView2.CurrentRow.Cells("dgv2TariffAmount").Value = zBFrom

                    End If
                Else
                    DataGridView2.CurrentRow.Cells("dgv2TariffAmount").Value = xTraderTemp2 * xUnits
                    DataGridView2.CurrentRow.Cells("dgv2TariffDiff").Value = zBFrom - xTraderTemp2 * xUnits
                    Dim zvar1 As Object = zBFrom - DataGridView2.CurrentRow.Cells("dgv2TariffAmount").Value
                    If zvar1 > 0 Then
                        DataGridView2.CurrentRow.Cells("dgv2MemberAmount").Value = zBFrom - xTraderTemp2 * xUnits
                        DataGridView2.CurrentRow.Cells("dgv2TariffAmount").Value = xTraderTemp2 * xUnits
                    Else
                        DataGridView2.CurrentRow.Cells("dgv2MemberAmount").Value = 0
                        DataGridView2.CurrentRow.Cells("dgv2TariffAmount").Value = zBFrom
                    End If

                End If
            End If

        End If
    End Sub

    Private Sub DataGridView2_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.RowEnter
        ' The next line starts from the defaults, not from the last line's error count and tariff flags.
        ' Mono raises RowEnter (and RowLeave) at every cell move, so only another line resets them.
        If DataGridView2.Rows(e.RowIndex) Is xLineRow Then Exit Sub
        xLineRow = DataGridView2.Rows(e.RowIndex)
        xLineErr = 0
        xFUnits = "Y"
        xFTooth = "N"
        xCharge = "T"
    End Sub

    ''' <summary>
    ''' Adds one to the line's error count and shows the running total on the row, for example "The
    ''' line has 2 errors." after two failing cells; callers set the cell's own message afterwards.
    ''' </summary>
    Private Sub LineError(ByVal ThisView As DataGridView, ByVal e As DataGridViewCellValidatingEventArgs)
        xLineErr = xLineErr + 1
        ThisView.Rows(e.RowIndex).ErrorText = "The line has " & xLineErr & " errors."
    End Sub

    ''' <summary>
    ''' Logs a modifier amount above the tariff as a scheme-limit ('SL') error of the line, under the
    ''' scheme's overprice code (tblValueList gives its id and reason), as frmClaimEdit logs an
    ''' overcharged line. A scheme without an overprice code logs nothing.
    ''' </summary>
    Private Sub InsertError(ByVal xHeaderID As Object, ByVal xDetailID As Object, ByVal xSchemeCode As String)
        ' INSERT from SELECT TOP 1 over the scheme row: the WHERE clause drops schemes with an
        ' empty overprice code, so those insert no row. FK_ErrorID falls back to 0, and tErrReason
        ' is NULL, when tblValueList has no matching tDes1.
        Dim StrSqlInsert As String = "Insert into tblClaimErr (FK_ClaimHeaderID, FK_CLaimDetailID, FK_ErrorID, tErrCode, nCount, tErrReason, tErrMsg, dLogDate, tLogUser, tLogMachine, tErrType) " &
            "Select TOP 1 @HeaderID, @DetailID, ISNULL((Select TOP 1 v.id From tblValueList v Where v.tDes1 = s.tOverPriceCode), 0), s.tOverPriceCode, 0, " &
            "(Select TOP 1 v.tValue From tblValueList v Where v.tDes1 = s.tOverPriceCode), @ErrMsg, GETDATE(), @User, @Machine, 'SL' " &
            "From tblSchemeTable s Where s.tSchemeCode = @SchemeCode And ISNULL(s.tOverPriceCode, '') <> ''"
        ' Using closes the connection even when ExecuteNonQuery throws, and this method does not
        ' catch the exception.
        Using conErr As New SqlConnection(My.Settings.conEMED)
            Dim SQLCmdInsert As New SqlCommand(StrSqlInsert, conErr)
            SQLCmdInsert.Parameters.AddWithValue("@HeaderID", xHeaderID)
            SQLCmdInsert.Parameters.AddWithValue("@DetailID", xDetailID)
            SQLCmdInsert.Parameters.AddWithValue("@ErrMsg", "SL - Modifier amount above the tariff")
            ' The log row records the Windows user and the machine name along with the server's
            ' GETDATE().
            SQLCmdInsert.Parameters.AddWithValue("@User", My.User.Name)
            SQLCmdInsert.Parameters.AddWithValue("@Machine", My.Computer.Name)
            SQLCmdInsert.Parameters.AddWithValue("@SchemeCode", xSchemeCode)
            conErr.Open()
            SQLCmdInsert.ExecuteNonQuery()
        End Using
    End Sub

End Class
