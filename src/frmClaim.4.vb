Imports RunClinicalRuleValidation
Imports iToothSharedCode
Imports iTooth_Reports
Imports System.Globalization

Partial Public Class frmClaim
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs each time a cell of the claim detail grid is committed. Each block is keyed on the
    ''' column index, so moving grid columns changes which check runs. Several blocks exit the sub
    ''' early, and setting e.Cancel keeps focus in the cell.
    ''' </summary>
    Private Sub tblClaimDetailDataGridView_CellValidating(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles TblClaimDetailDataGridView.CellValidating

        'Skips the cell validation - Used to prevent validation when the +/- button
        'is used to change dates
        If xSkipCellValidation = True Then
            ' The flag is cleared before exiting, so only the one validation that follows a +/-
            ' date change is skipped.
            xSkipCellValidation = False
            Exit Sub
        End If

        ' The checks read the current cell and row but write errors through e.RowIndex and
        ' e.ColumnIndex; both are taken to point at the same cell.
        Dim senderGrid = DirectCast(sender, DataGridView)
        Dim cell As DataGridViewCell = TblClaimDetailDataGridView.CurrentCell
        Dim row As DataGridViewRow = TblClaimDetailDataGridView.CurrentRow
        'if the datarow of the bindingsource is in modified state this event fires off at odd times
        Dim intcurrentrowstate As DataRowState = TblClaimDetailBindingSource.Current.row.rowstate
        Dim currow As DataRow = TblClaimDetailBindingSource.Current.row


        'Testing
        Dim HType As System.Type
        HType = row.HeaderCell.GetType()


        Dim tModText As String
        Dim tCodeText As String
        Dim tModifierFlag As String = String.Empty

        'Populate tModifierFlag
        tModText = row.Cells("tModifier").EditedFormattedValue
        ' EditedFormattedValue is the text as typed, before it is committed. tCodeText is read on
        ' every call and reused by the tariff and modifier lookups below.
        tCodeText = row.Cells("dgvTariffCode").EditedFormattedValue
        'Get the checkbox CheckState and set the modifier flag accordingly
        If row.Cells("dgvMod").EditedFormattedValue = True Then tModifierFlag = "Y"

        ' The placeholder new row is never validated, although the values above are still read.
        If row.IsNewRow Then Exit Sub

        'This needs to be done abandon GridValidating is not getting called.  Need to determine if GridValidating is really redundant.
        '********************************* Routine Check - To be called in GridValidating and the ordering changed to DS_act to DS_approv *********************************
        Dim tmpSearch As String
        Dim MHCPNetwork As String
        Dim parts() As String
        Dim PractDisciplines() As String
        Dim tstVarDT As Date

        ' The scheme tariff is looked up on every validation of a dated row, whichever column is
        ' edited. xTariffAmt is what the amount block compares against. Any failure here shows a
        ' message and leaves xTariffAmt at 0.
        Try
            If Not row.Cells("dgvServiceDate").Value Is DBNull.Value Then
                tstVarDT = row.Cells("dgvServiceDate").Value


                tmpSearch = bdQuickFind(My.Settings.conEMED, "id", tb_SchemeID.Text, "tblSchemeTable", "", "", "tSchemeCode", Nothing)
                ' The lookup result is split on "|" and element 1 is used. With no "|" in the
                ' result, the index is out of range and the Catch sets xTariffAmt to 0.
                parts = tmpSearch.Split("|")

                tmpSearch = bdQuickFind(My.Settings.conEMED, "nPracNo", tTreatPracNo.Text, "tblMHCP", "", "", "FK_Values_Dicipline", Nothing)
                PractDisciplines = tmpSearch.Split("|")

                ' Formatting and re-parsing with CDate drops the time part of the service date.
                ' The parse follows the current culture.
                MHCPNetwork = TariffCalcs.CheckNetworkPractice(My.Settings.conEMED, tTreatPracNo.Text, CDate(tstVarDT.ToString("dd-MMM-yyyy")), parts(1).ToString)

                xTariffAmt = CDec(TariffCalcs.CalcTariffAmt(My.Settings.conEMED, _
                                tCodeText, tstVarDT.ToString("dd-MMM-yyyy"), PractDisciplines(1).ToString, 100000, 1, MHCPNetwork, True))

            End If

        Catch ex As Exception
            MsgBox("Error in trying to determine the Scheme tariff payable" & vbNewLine & ex.Message)
            xTariffAmt = 0
        End Try

        'Tooth number will only be validated on Medical Necessities
        If cell.ColumnIndex = 3 Or cell.ColumnIndex = 4 Then
            Dim txt As String
            txt = cell.EditedFormattedValue
            If Len(txt) = 0 Then
                LineError(senderGrid, e)
                senderGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "Mandatory field"
            Else
                senderGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = ""
                'This is to loop through the rows of this data grid view and check for other errors
                If xLineErr <> 0 Then xLineErr = xLineErr - 1
                If xLineErr = 0 Then senderGrid.Rows(e.RowIndex).ErrorText = ""
            End If
        End If

        ' Runs only when column 3 has no error, so an empty dependant number skips the lookup.
        If cell.ColumnIndex = 3 And cell.ErrorText = "" Then
            Dim txtval As String
            txtval = cell.EditedFormattedValue
            'This bit of code handles the dull members with no identification numbers.
            'The 99 code will be entered in dependant column and the description in main member column
            If txtval = "99" Then
                senderGrid.Rows(e.RowIndex).Cells(4).Value = "Unclear document"
                Exit Sub

            Else
                ' The dependant is looked up only in AddNew mode; otherwise XMemberDetailsID keeps
                ' its earlier value.
                If tStatusLabel1.Text = "AddNew" Then
                    'There is a dependant number entered and it is tardtaken and checked against the list of all dependants for the main member
                    'If the number is 99 there is no need to fill the mainmember information
                    'Better practice would be to populate this name here, that would be an easy implementation assignment for some one to see the structure of the code in the project

                    'calls the query that retrieves Dependant's Names
                    LstMemberDependantTableAdapter1.FillByMemberID(DsClaims.lstMemberDependant, xMemberSchemeID, txtval)


                    'IF data is returned then it writes the Dependant's details to the grid
                    If DsClaims.lstMemberDependant.Count > 0 Then
                        senderGrid.Rows(e.RowIndex).Cells(4).Value = DsClaims.lstMemberDependant.Item(0).tNames & ", " & DsClaims.lstMemberDependant.Item(0).tSurname
                        ' VB names are case-insensitive, so this is the same xMemberDetailsID the
                        ' service-date block reads for its membership lookup. The dependant column
                        ' therefore has to be validated before the date column on each row.
                        senderGrid.Rows(e.RowIndex).Cells("FK_MemberDetailID").Value = DsClaims.lstMemberDependant.Rows(0).Item("MemberDetailsID")

                        'get the MemberdetailID to be used further on in the query
                        XMemberDetailsID = senderGrid.Rows(e.RowIndex).Cells("FK_MemberDetailID").Value

                    Else
                        If txtval <> "99" Then
                            LineError(senderGrid, e)
                            senderGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "Dependant does not exist for this Main Member"
                            ' The later service-date check then looks up member detail 0.
                            XMemberDetailsID = 0

                        End If
                    End If

                End If
            End If

        End If

        If cell.ColumnIndex = 5 Then
            Dim regionSetting As New CultureInfo("en-US")
            Dim xDateFormat As Boolean = False
            Dim cultInfo As CultureInfo = CultureInfo.CurrentCulture
            'Checks thef system regional settings

            If cultInfo.DateTimeFormat.ShortDatePattern <> "dd/MM/yyyy" Then
                System.Windows.Forms.MessageBox.Show("WARNING, your system's regional settings is incorrect. Please contact your Administrator ", "Regional Settings Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                xDateFormat = True
                'To set the preset date format
                TblClaimDetailDataGridView.Columns("dgvServiceDate").DefaultCellStyle.Format = "MMM,dd,yyyy"
            End If
            'The sub works in date format MNM,dd,yyyy. ONLY for date fields in datagrid
            'Other windows are done differently and may make this sub redundant

            Dim txtval As String
            Dim txtvalhold As String
            txtval = cell.EditedFormattedValue

            'this bit of code is for when the user enters 37544 instead of clicking the + button
            If IsDate(txtval) = True Then

                If xDateFormat = False Then
                    xServiceDT = txtval
                ElseIf Len(txtval) < 8 Then
                    TblClaimDetailDataGridView.EndEdit()
                    Dim cdateval As Date = txtval
                    Dim StrcDate As String = cdateval.ToString
                    Dim varmonth As String = StrcDate.Substring(0, 2)
                    Dim varday As String = StrcDate.Substring(3, 2)
                    Dim varyear As String = StrcDate.Substring(6, 4)
                    xServiceDT = varday & "/" & varmonth & "/" & varyear
                    TblClaimDetailDataGridView.CurrentRow.Cells("dgvServiceDate").Value() = xServiceDT
                    TblClaimDetailDataGridView.BeginEdit(False)
                Else
                    xServiceDT = txtval
                End If
            Else
                LineError(senderGrid, e)
                senderGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "A valid date must be entered"
                Exit Sub ' Quit sub otherwise invalid data can be sent to xServiceDT!
            End If

            'Ticket 12413 - Allow ServiceDate for this date to be posted and any Specialists are not valid 
            Dim FormattedRowSurname As String
            FormattedRowSurname = MNS(senderGrid.Rows(e.RowIndex).Cells(3).Value)

            ' A "99" dependant or the text "99999" stores the text and exits, skipping the
            ' membership, age and future-date checks.
            If FormattedRowSurname = "99" Or txtval = "99999" Then
                xServiceDT = txtval
                Exit Sub
            End If

            If txtval = "" Then
                LineError(senderGrid, e)
                senderGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "A valid date must be entered"
                Exit Sub ' Quit sub otherwise invalid data can be sent to xServiceDT!
            End If

            'Ticket 10589 - Check member/dependant is on scheme now
            ' xMemberDetailsID used as global variable now. No need to pass 4th parameter.
            LstMemberDependantTableAdapter1.FillByDetailMemberDependant(DsClaims.lstMemberDependant, xMemberSchemeID, xMemberDetailsID)


            ' Cancel keeps the user in the date cell until the member/dependant pair is found.
            If DsClaims.lstMemberDependant.Rows.Count = 0 Then
                MsgBox("Member / Dependant Combiniation not found")
                e.Cancel = True
                Exit Sub
            Else
                'retrieves the person's details based on the service date to determine if the person is a dependant or main member
                Dim dSchemeExitxxx As Date
                ' A null exit date and 1900-01-01 both mean no exit date. They map to
                ' Date.MaxValue so the upper bound never fails.
                If IsDBNull(DsClaims.lstMemberDependant.Rows(0).Item("dSchemeExit")) = True Then
                    dSchemeExitxxx = Date.MaxValue
                ElseIf CDate(DsClaims.lstMemberDependant.Rows(0).Item("dSchemeExit").ToString) = CDate("1900-01-01") Then
                    dSchemeExitxxx = Date.MaxValue
                Else
                    dSchemeExitxxx = DsClaims.lstMemberDependant.Rows(0).Item("dSchemeExit").ToString
                End If
                'sets the error message box depending on if data is returned or not
                If IsDBNull(DsClaims.lstMemberDependant.Rows(0).Item("dSchemeBen")) = True Then
                    MsgBox("Member/Beneficiery not valid Please reselect from the popup")
                ElseIf xServiceDT > DsClaims.lstMemberDependant.Rows(0).Item("dSchemeBen").ToString And xServiceDT < dSchemeExitxxx Then
                    'This bit of code is important on the service Date is verified with dSchemeBen = date a person joined the scheme
                    'The service date for treatment must be greater than the date the member joind the scheme.
                Else
                    ' Reached when the service date is on or before the join date, or on or after
                    ' the exit date; both bounds are exclusive. Only a message is shown, and the
                    ' cell is neither cancelled nor marked.
                    MsgBox("Member/Beneficiery not valid Please reselect from the popup")
                End If
            End If
            '***********END OF CODE FOR DATE OF TREATMENT VALIDATION B4 - PLEASE REFERENCE AS MSG UI CURRENTLY DOES NOT EXIST FOR THIS ****************************

            'The dependant's date of birth is dislayed here to check if the dependant is turning the correct age for treatment
            If IsDate(txtval) = True Then
                'calculates the age of the dependant
                Dim tmpDOB As Date = CDate(DsClaims.lstMemberDependant.Rows(0).Item("dDOB"))
                ' DateDiff by year counts calendar year boundaries, so a year is taken off when the
                ' birthday falls after the service date in its year.
                Dim tmpDiff As Integer = DateDiff(DateInterval.Year, tmpDOB, xServiceDT)
                If tmpDOB.AddYears(tmpDiff) > xServiceDT Then tmpDiff -= 1

                'sets the Dependant's datetime in the grid
                TblClaimDetailDataGridView.CurrentRow.Cells("dgvDepBirthDate").Value = tmpDOB
                TblClaimDetailDataGridView.CurrentRow.Cells("dgvDepAge").Value = tmpDiff


                senderGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = ""

                'This is to loop through the rows of this data grid view and check for other errors
                If xLineErr <> 0 Then xLineErr = xLineErr - 1
                If xLineErr = 0 Then senderGrid.Rows(e.RowIndex).ErrorText = ""
            Else
                LineError(senderGrid, e)
                senderGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "A valid date must be entered"
            End If

            ' Whichever button is pressed, e.Cancel is set, so a future service date cannot be
            ' left. OK also marks the cell.
            If xServiceDT > Date.Today Then
                Dim intadditional As Integer = MsgBox("The date is greater than the current date", vbOKCancel)
                ' MsgBox returns 1 for OK.
                If intadditional = 1 Then ' Which is index of vbOK button.
                    LineError(senderGrid, e)
                    senderGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "The date is greater than the current date"
                End If

                e.Cancel = True
            End If

        End If

        If cell.ColumnIndex = 6 Then ' Tariff code
            ClaimEntryVariables.xTariff = cell.EditedFormattedValue
            Dim DTconfirm As Date = ClaimEntryVariables.xServiceDT
            'finds the scheme tariff code
            ClaimEntryVariables.xSchemeCode = bdQuickFind(My.Settings.conEMED, "ID", tb_SchemeID.Text, "tblSchemetable", "", "", "tSchemeCode", Nothing)

            ' Keeps the text after the first "|", so "A|B" becomes "B". With no "|", IndexOf is -1
            ' and the whole string is kept.
            If Len(ClaimEntryVariables.xSchemeCode) > 0 Then ClaimEntryVariables.xSchemeCode = (ClaimEntryVariables.xSchemeCode.Substring(ClaimEntryVariables.xSchemeCode.IndexOf("|") + 1, Len(ClaimEntryVariables.xSchemeCode) - ClaimEntryVariables.xSchemeCode.IndexOf("|") - 1))

            ' Code 99999 leaves before the tooltip is cleared and before the tariff flags are
            ' read, so xFUnits, xFTooth and xCharge keep the values from the last tariff looked
            ' up.
            Try
                'If the scheme code of the tariff is 99999
                If ClaimEntryVariables.xTariff = "99999" Then Exit Sub
                senderGrid.CurrentCell.ToolTipText = String.Empty
                ttTariff.Hide(senderGrid)



                ' Label3 holds the practice type used to filter tariffs; a blank one stops the
                ' check.
                If Len(Label3.Text) = 0 Then
                    MsgBox("Something went wrong with the tariff validation, the treating practice type is blank")
                    Exit Sub
                End If

                'fills tariff listings
                'Executes the calculations
                If DTconfirm <= CDate("31-Dec-2010") Then
                    'returns tariffs that don't require discipline checking


                    ListTariffTableAdapter1.FillbySearchTariff(DsClaims.listTariff, tCodeText, DTconfirm, Label3.Text)
                    ' Up to the cut-off date, tariffs are searched without the scheme code; after
                    ' it, the scheme code is also a filter. Either way the practice type in Label3
                    ' is used.
                    ClaimEntryVariables.xDicipline = Label3.Text


                Else
                    ' Change for function allows the search to use more specific searches

                    'returns a list of tariffs for that specific practice type
                    ListTariffTableAdapter1.FillBySearchSchemeTariff(DsClaims.listTariff, ClaimEntryVariables.xSchemeCode, tCodeText, DTconfirm, Label3.Text)
                    'assigned so that it can be used elsewhere
                    ClaimEntryVariables.xDicipline = Label3.Text
                    'takes every entry input by user and checks if the data entered exists
                End If

                ' Only the first matching tariff row is used. xFUnits, xFTooth and xCharge are
                ' form-level and drive the checks on columns 8, 9 and 10, so the tariff cell must
                ' be validated before those cells on the same row.
                If DsClaims.listTariff.Count > 0 Then

                    'sets the tariff code settings for the units and tooth number fields
                    xFUnits = DsClaims.listTariff.Item(0).fUnits
                    xFTooth = DsClaims.listTariff.Item(0).fTooth
                    xCharge = DsClaims.listTariff.Item(0).fCharge
                    senderGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = ""
                    If xLineErr <> 0 Then xLineErr = xLineErr - 1
                    If xLineErr = 0 Then senderGrid.Rows(e.RowIndex).ErrorText = ""
                Else
                    LineError(senderGrid, e)
                    senderGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "The tariff code does not exist"
                End If

            Catch f As Exception
                MsgBox("The Tariff code entered is invalid " & UCase(f.ToString))
            End Try


            'Testing purposes
            If senderGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText <> "" Then
                ' The tooltip is shown whenever the tariff cell still has error text, whichever
                ' branch set it.
                senderGrid.CurrentCell.ToolTipText = "The tariff code is incorrect, it either doesn't exist for this data at all or it doesn't exist for this date for this practice type.  Press Escape to clear"
                ttTariff.Show(senderGrid.CurrentCell.ToolTipText.ToString, senderGrid)
            End If


        End If

        If cell.ColumnIndex = 7 Then
            'Tariff modifier flag

            If cell.EditedFormattedValue = True Then
                Dim DTmod As Date = ClaimEntryVariables.xServiceDT
                Dim FMOD As String

                FMOD = bdQuickFind(My.Settings.conEMED, "ttariffcode", tCodeText, "tblTariff", "FK_ID_Dicipline", Label4.Text, "fMOD", Nothing)

                If String.IsNullOrEmpty(FMOD) Then
                    tModifierFlag = String.Empty
                Else
                    Dim arr() As String
                    arr = FMOD.Split("|")
                    tModifierFlag = MNS(arr(2))
                End If

                Dim tmpsearchM As String
                Dim SchemeNo As String
                'recently changed this method 23/04/2013
                tmpsearchM = bdQuickFind(My.Settings.conEMED, "id", tb_SchemeID.Text, "tblSchemeTable", "", "", "tSchemeCode", Nothing)
                SchemeNo = tmpsearchM.Substring(tmpsearchM.IndexOf("|") + 1, Len(tmpsearchM) - (tmpsearchM.IndexOf("|") + 1))

                Dim TmpFMODs As String

                TmpFMODs = bdQuickFind(My.Settings.conEMED, "ttariffcode", tCodeText, "tblModifier", "tSchemeCode", _
                                       SchemeNo, Nothing, Nothing)
                'added condition to check if the FLAG is true in the scheme level
                'schemeType will have to be assigned to discipline

                If Len(MNS(TmpFMODs)) > 0 And tModifierFlag = "N" Then
                    ' A scheme-level modifier row for this tariff turns "N" into "Y". An empty
                    ' flag stays empty and falls to the refusal branch below.
                    tModifierFlag = "Y"
                End If


                If tModifierFlag = "Y" Then
                    TblClaimDetailDataGridView.CurrentRow.Cells("tFlagModifier").Value = "Y"
                    ClaimViewerVariables.zModPracType = xPracType
                    Dim frmMod As New frmModifier

                    ' frmModifier hands its results back through ClaimEntryVariables (xModType,
                    ' xModCode, xModId and the amounts).
                    frmMod.ShowDialog()

                    If frmMod.DialogResult = Windows.Forms.DialogResult.OK Then
                        If ClaimEntryVariables.xModType = "Ortho" Then
                            TblClaimDetailDataGridView.CurrentRow.Cells("tModifier").Value = ClaimEntryVariables.xModCode
                            TblClaimDetailDataGridView.CurrentRow.Cells("TariffAmount").Value = ClaimEntryVariables.xAdjAmt
                            TblClaimDetailDataGridView.CurrentRow.Cells("dgvLineAmt").Value = ClaimEntryVariables.xClaimAmt
                            TblClaimDetailDataGridView.CurrentRow.Cells("FK_tblModifierID").Value = ClaimEntryVariables.xModId
                        Else
                            TblClaimDetailDataGridView.CurrentRow.Cells("tModifier").Value = ClaimEntryVariables.xModCode
                            TblClaimDetailDataGridView.CurrentRow.Cells("tError_clinical").Value = ClaimEntryVariables.xModCode
                            TblClaimDetailDataGridView.CurrentRow.Cells("dgvLineAmt").Value = ClaimEntryVariables.xModClaimamt
                            TblClaimDetailDataGridView.CurrentRow.Cells("FK_tblModifierID").Value = ClaimEntryVariables.xModId

                            'Compares if the Claim amount is greater than the tariff amount entered
                            If ClaimEntryVariables.xModClaimamt > ClaimEntryVariables.xAdjAmt Then
                                TblClaimDetailDataGridView.CurrentRow.Cells("TariffAmount").Value = ClaimEntryVariables.xAdjAmt
                                TblClaimDetailDataGridView.CurrentRow.Cells("TariffDiff").Value = ClaimEntryVariables.xModClaimamt - ClaimEntryVariables.xAdjAmt
                                TblClaimDetailDataGridView.CurrentRow.Cells("dgvnLineAmt_Benefit").Value = (ClaimEntryVariables.xAdjAmt)
                                TblClaimDetailDataGridView.CurrentRow.Cells("dgvnLineAmt_Member").Value = (ClaimEntryVariables.xModClaimamt - ClaimEntryVariables.xAdjAmt)

                            Else
                                TblClaimDetailDataGridView.CurrentRow.Cells("TariffAmount").Value = ClaimEntryVariables.xModClaimamt
                                TblClaimDetailDataGridView.CurrentRow.Cells("TariffDiff").Value = 0
                                TblClaimDetailDataGridView.CurrentRow.Cells("dgvnLineAmt_Benefit").Value = (ClaimEntryVariables.xModClaimamt)
                                TblClaimDetailDataGridView.CurrentRow.Cells("dgvnLineAmt_Member").Value = 0
                            End If

                        End If
                    Else
                        ' Cancelling the modifier form unticks the box and sets the flag back to
                        ' "N".
                        TblClaimDetailDataGridView.CurrentRow.Cells("tFlagModifier").Value = "N"
                        TblClaimDetailDataGridView.CurrentRow.Cells("dgvMOD").Value = False
                        cell.Value = False
                    End If
                Else
                    TblClaimDetailDataGridView.CurrentRow.Cells("tFlagModifier").Value = "N"
                    TblClaimDetailDataGridView.CurrentRow.Cells("dgvMOD").Value = Nothing
                    MsgBox("Tariff code " & tCodeText & " don't accept modifiers")
                    cell.Value = False
                End If
            End If
        End If

        If cell.ColumnIndex = 8 And xFTooth = "Y" Then
            'tooth code validation - done here in order to populate values
            Dim tmptooth As String
            tmptooth = cell.EditedFormattedValue

            If String.IsNullOrEmpty(tmptooth) Then
                LineError(senderGrid, e)
                senderGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "This tariff code demands tooth numbers to be entered"
            Else
                senderGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = ""
                If xLineErr <> 0 Then xLineErr = xLineErr - 1
                If xLineErr = 0 Then senderGrid.Rows(e.RowIndex).ErrorText = ""
            End If

        End If


        ' Only checked when the tariff from column 6 demands units.
        If cell.ColumnIndex = 9 And xFUnits = "Y" Then
            'Unit code validation
            Dim tmpUnitField As String
            tmpUnitField = cell.EditedFormattedValue
            If Not IsNumeric(tmpUnitField) OrElse CDec(tmpUnitField) = 0 Then
                LineError(senderGrid, e)
                senderGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "This tariff code demands units to be entered"
            Else
                senderGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = ""
                If xLineErr <> 0 Then xLineErr = xLineErr - 1
                If xLineErr = 0 Then senderGrid.Rows(e.RowIndex).ErrorText = ""
            End If
        End If

        ' This applies to every tariff: units must be above 0 and at most 1, so 0.5 and 1 pass
        ' while 0 and 2 fail. Its error text replaces what the block above set, and each passing
        ' block decrements xLineErr once.
        If cell.ColumnIndex = 9 Then
            'Unit code validation
            Dim tmpUnitField As String
            tmpUnitField = cell.EditedFormattedValue
            'ISSUE: UnitField must be greater than 0 but not more than 1
            If Not IsNumeric(tmpUnitField) OrElse CDec(tmpUnitField) > 1 OrElse CDec(tmpUnitField) = 0 Then
                LineError(senderGrid, e)
                senderGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "The units can not be nothing or more than 1"
            Else
                senderGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = ""
                If xLineErr <> 0 Then xLineErr = xLineErr - 1
                If xLineErr = 0 Then senderGrid.Rows(e.RowIndex).ErrorText = ""
            End If
        End If

        If cell.ColumnIndex = 9 Then
            ' xUnits is stored even when the checks above fail. It feeds the amount split and the
            ' duplicate check in column 10. A blank or non-numeric cell stores 0.
            xUnits = If(IsNumeric(cell.EditedFormattedValue), cell.EditedFormattedValue, 0)
        End If

        If cell.ColumnIndex = 10 Then
            ' Checks if the tariff Amount is greater that the amount the Dispensing practice charges
            'If the amount is greater then that is adjusted to the amount charged by practice

            Dim tmptariffAmt As Decimal
            Dim tmpMember As String
            Dim dupTariffAmt As Decimal

            ' dupTariffAmt keeps the amount as typed, so the duplicate check sees the charged
            ' value, not an adjusted one. A blank or non-numeric amount skips the amount split and
            ' the duplicate check.
            If Not IsNumeric(cell.EditedFormattedValue) Then Exit Sub
            tmptariffAmt = cell.EditedFormattedValue
            tmpMember = row.Cells("dgvDepNo").Value

            'Amount used for the duplicate check
            dupTariffAmt = tmptariffAmt

            ' tModifierFlag is "Y" here only when the dgvMod box is ticked. Modifier lines keep
            ' the amounts set by frmModifier and only run the duplicate check, so the tariff cap
            ' further down is skipped for them.
            If tModifierFlag = "Y" Then


                'Ticket 8014 - Change so that error is ignored when duplicate tooth is NULL

                Dim xTooth = TblClaimDetailDataGridView.CurrentRow.Cells(8).Value
                Dim xDuplicated As String

                ' A null tooth passes "" to CheckDup; otherwise the line's tooth number is
                ' passed.
                If IsDBNull(xTooth) Then
                    xDuplicated = CheckDup(Me.TMemberNoTextBox.Text, Me.TPracticeNoTextBox.Text, tmpMember, ClaimEntryVariables.xServiceDT, ClaimEntryVariables.xTariff, xUnits, dupTariffAmt, "")
                Else
                    xDuplicated = CheckDup(Me.TMemberNoTextBox.Text, Me.TPracticeNoTextBox.Text, tmpMember, ClaimEntryVariables.xServiceDT, ClaimEntryVariables.xTariff, xUnits, dupTariffAmt, xTooth)
                End If

                ' A Nothing result ends validation without marking the row; a positive severity is
                ' stored in bErr.
                If xDuplicated = Nothing Then Exit Sub
                If xDuplicated > 0 Then
                    MsgBox("Duplication with severity of " & xDuplicated & " was found.  The record is marked as such", , "iTooth - Duplication")
                    TblClaimDetailDataGridView.CurrentRow.Cells("bErr").Value = xDuplicated
                End If
                Exit Sub
            Else

                ' This if statement sees if the tariff is attracts an extra fee and adjusts the rest of the fields to reflect this.
                If xCharge = "T" Then
                    'if there is only one unit then adjust the Tariffamount field
                    'sets the tariff amount, tarrif difference, member amount payable
                    If xUnits = 1 Then
                        ' Single unit. For example, charged 350 against tariff 300 gives
                        ' TariffDiff 50, member 50 and benefit 300. Charged 250 gives TariffDiff
                        ' -50, so the member pays 0 and the benefit is 250.
                        TblClaimDetailDataGridView.CurrentRow.Cells(11).Value = xTariffAmt
                        TblClaimDetailDataGridView.CurrentRow.Cells(12).Value = tmptariffAmt - xTariffAmt
                        'This checks if there is a difference in amounts and puts the difference in the member column otherwise it leaves that as 0

                        If TblClaimDetailDataGridView.CurrentRow.Cells(12).Value > 0 Then
                            TblClaimDetailDataGridView.CurrentRow.Cells("dgvnLineAmt_Member").Value = tmptariffAmt - xTariffAmt
                            TblClaimDetailDataGridView.CurrentRow.Cells("dgvnLineAmt_Benefit").Value = xTariffAmt

                        Else
                            TblClaimDetailDataGridView.CurrentRow.Cells("dgvnLineAmt_Member").Value = 0
                            TblClaimDetailDataGridView.CurrentRow.Cells("dgvnLineAmt_Benefit").Value = tmptariffAmt
                        End If
                        'otherwise adjust the tariff field as well
                        'sets the tariff amount, tarrif difference, member amount payable
                    Else
                        ' Units are scaled. For example, tariff 300 at 0.5 units gives
                        ' TariffAmount 150, and charged 200 then gives member 50 and benefit 150.
                        ' Cells(12) is read as the TariffDiff just written, so TariffDiff must
                        ' stay at index 12 and TariffAmount at 11.
                        TblClaimDetailDataGridView.CurrentRow.Cells("TariffAmount").Value = xTariffAmt * xUnits
                        TblClaimDetailDataGridView.CurrentRow.Cells("TariffDiff").Value = tmptariffAmt - (xTariffAmt * xUnits)
                        'This also adjusts the tariff amount field to the amount dispensing practice charges
                        TblClaimDetailDataGridView.CurrentRow.Cells("dgvnLineAmt_Benefit").Value = xTariffAmt
                        'This checks if there is a difference in amounts and puts the difference in the member column otherwise it leaves that as 0
                        If TblClaimDetailDataGridView.CurrentRow.Cells(12).Value > 0 Then
                            TblClaimDetailDataGridView.CurrentRow.Cells("dgvnLineAmt_Member").Value = tmptariffAmt - (xTariffAmt * xUnits)
                            TblClaimDetailDataGridView.CurrentRow.Cells("dgvnLineAmt_Benefit").Value = (xTariffAmt * xUnits)
                        Else
                            TblClaimDetailDataGridView.CurrentRow.Cells("dgvnLineAmt_Member").Value = 0
                            TblClaimDetailDataGridView.CurrentRow.Cells("dgvnLineAmt_Benefit").Value = tmptariffAmt
                        End If
                    End If
                Else
                    'This checks if there is a charge in the tariff
                    'dont adjust anything - mark differently
                    'If there is no extra layer of a charge the tariffamount = amount that the practice charged
                    TblClaimDetailDataGridView.CurrentRow.Cells(11).Value = tmptariffAmt
                    ' When the charge flag is not "T", the full charged amount is paid as benefit
                    ' and the member portion is 0.
                    TblClaimDetailDataGridView.CurrentRow.Cells("dgvnLineAmt_Benefit").Value = tmptariffAmt
                    TblClaimDetailDataGridView.CurrentRow.Cells("dgvnLineAmt_Member").Value = 0
                    TblClaimDetailDataGridView.CurrentRow.Cells(12).Value = 0
                    TblClaimDetailDataGridView.CurrentRow.Cells(11).ToolTipText = "This tariff gets paid in full - Flag Charge is marked C"
                End If
            End If
            'checks and resets the tariffamount if it higher than what the practice charged
            If xTariffAmt > tmptariffAmt Then
                ' This applies after every branch above: a tariff larger than the charged amount
                ' is capped at the charge. For example, tariff 300 and charged 250 give
                ' TariffAmount 250 and TariffDiff 0. The benefit and member columns keep what was
                ' set above.
                TblClaimDetailDataGridView.CurrentRow.Cells("TariffAmount").Value = tmptariffAmt
                TblClaimDetailDataGridView.CurrentRow.Cells("TariffDiff").Value = 0
            End If
            'Ticket 8014 - Change so that error is ignored when duplicate tooth is NULL
            Dim xxTooth = TblClaimDetailDataGridView.CurrentRow.Cells(8).Value
            'Ticket 7817 - change to add in checking for duplicates
            Dim xDuplicated2 As String
            ' The duplicate check runs after the amount columns are filled. A Nothing result
            ' exits, and a positive severity is stored in bErr.
            If IsDBNull(xxTooth) Then
                xDuplicated2 = CheckDup(Me.TMemberNoTextBox.Text, Me.TPracticeNoTextBox.Text, tmpMember, ClaimEntryVariables.xServiceDT, ClaimEntryVariables.xTariff, xUnits, dupTariffAmt, "")

            Else
                xDuplicated2 = CheckDup(Me.TMemberNoTextBox.Text, Me.TPracticeNoTextBox.Text, tmpMember, ClaimEntryVariables.xServiceDT, ClaimEntryVariables.xTariff, xUnits, dupTariffAmt, xxTooth)

            End If

            If xDuplicated2 = Nothing Then Exit Sub
            If xDuplicated2 > 0 Then
                MsgBox("Duplication with severity of " & xDuplicated2 & " was found.  The record is marked as such", , "iTooth - Duplication")
                TblClaimDetailDataGridView.CurrentRow.Cells("bErr").Value = xDuplicated2

            End If
        End If

        ' Checkbox columns are mirrored into "Y"/"N" flag columns. This one writes by index, so
        ' columns 13 and 14 must keep their positions.
        If cell.ColumnIndex = 13 Then
            If cell.EditedFormattedValue = True Then
                TblClaimDetailDataGridView.CurrentRow.Cells(14).Value = "Y"
            Else
                TblClaimDetailDataGridView.CurrentRow.Cells(14).Value = "N"
            End If
        End If

        If cell.ColumnIndex = 15 Then
            If cell.EditedFormattedValue = True Then
                TblClaimDetailDataGridView.CurrentRow.Cells("dgvMedicineFlag").Value = "Y"
            Else
                TblClaimDetailDataGridView.CurrentRow.Cells("dgvMedicineFlag").Value = "N"
            End If
        End If

        ' xICDset is form-level and carries across rows. When it is set, this row copies the
        ' previous row's ICD codes before any prompt.
        If cell.ColumnIndex = 33 Then
            If xICDset = True Then
                If TblClaimDetailDataGridView.CurrentRow.Index > 0 Then
                    row.Cells("dgvICD").Value = TblClaimDetailDataGridView.Rows(row.Index - 1).Cells("dgvICD").Value
                    TblClaimDetailDataGridView.CurrentRow.Cells("dgvICDCode").Value = "Y"
                End If
            End If

            If CBool(cell.EditedFormattedValue = True And xICDset = True) Then
                Dim inputForm As New frmInsertString

                inputForm.Text = "Enter ICD Codes"
                inputForm.Label1.Text = "Enter ICD Code/s"
                inputForm.Label2.Visible = False
                inputForm.Label3.Visible = False
                inputForm.ShowDialog()

                ' Cancelling the prompt clears the copied codes and unticks the box.
                If inputForm.DialogResult = Windows.Forms.DialogResult.OK Then
                    TblClaimDetailDataGridView.CurrentRow.Cells("dgvICD").Value = inputForm.TextBox1.Text
                    xICDset = True
                Else
                    TblClaimDetailDataGridView.CurrentRow.Cells("dgvICDCode").Value = "N"
                    TblClaimDetailDataGridView.CurrentRow.Cells("dgvICD").Value = ""
                    cell.Value = False
                End If
            ElseIf CBool(cell.EditedFormattedValue = True And xICDset = False) Then
                TblClaimDetailDataGridView.CurrentRow.Cells("dgvICDCode").Value = "Y"
                Dim inputForm As New frmInsertString

                inputForm.Text = "Enter ICD Codes"
                inputForm.Label1.Text = "Enter ICD Code/s"
                inputForm.Label2.Visible = False
                inputForm.Label3.Visible = False
                inputForm.ShowDialog()

                If inputForm.DialogResult = Windows.Forms.DialogResult.OK Then
                    TblClaimDetailDataGridView.CurrentRow.Cells("dgvICD").Value = inputForm.TextBox1.Text
                    xICDset = True
                Else
                    TblClaimDetailDataGridView.CurrentRow.Cells("dgvICDCode").Value = "N"
                End If
            Else
                TblClaimDetailDataGridView.CurrentRow.Cells("dgvICDCode").Value = "N"
                cell.Value = False
            End If

        End If

        'ICD column validation - done here in order to populate values
        If cell.ColumnIndex = 27 Then
            ' Same copy of the previous row's ICD codes as column 33.
            If xICDset = True Then
                If TblClaimDetailDataGridView.CurrentRow.Index > 0 Then
                    row.Cells("dgvICD").Value = TblClaimDetailDataGridView.Rows(row.Index - 1).Cells("dgvICD").Value
                    TblClaimDetailDataGridView.CurrentRow.Cells("dgvICDCode").Value = "Y"
                End If
            End If
        End If

        'ICD code column change from 29 to 34
        If cell.ColumnIndex = 34 Then
            ' Column 34 holds the ICD text and its errors. Empty text sets the flag to "N" and
            ' exits without clearing errors.
            Dim xChecked As Boolean = True
            If Len(cell.EditedFormattedValue.ToString) > 0 Then
                xChecked = MySundryCodeClass.CheckICD(cell.EditedFormattedValue.ToString)
            Else
                TblClaimDetailDataGridView.CurrentRow.Cells("dgvICDCode").Value = "N"
                Exit Sub
            End If

            If xChecked Then
                senderGrid.Rows(e.RowIndex).Cells(34).ErrorText = ""
                If xLineErr <> 0 Then xLineErr = xLineErr - 1
                If xLineErr = 0 Then senderGrid.Rows(e.RowIndex).ErrorText = ""
                TblClaimDetailDataGridView.CurrentRow.Cells("dgvICDCode").Value = "Y"
                xICDset = True
            Else
                LineError(senderGrid, e)
                senderGrid.Rows(e.RowIndex).Cells(34).ErrorText = "An invalid ICD code was entered, please correct before proceeding"
                xICDset = False
                TblClaimDetailDataGridView.CurrentRow.Cells("dgvICDCode").Value = "N"
                ' An invalid code clears xICDset, so later rows stop copying ICD codes, and keeps
                ' the user in the cell.
                e.Cancel = True
            End If
        End If

        If cell.ColumnIndex = 19 Then
            If cell.EditedFormattedValue = True Then
                TblClaimDetailDataGridView.CurrentRow.Cells("dgv_CPTFlag").Value = "Y"
            Else
                TblClaimDetailDataGridView.CurrentRow.Cells("dgv_CPTFlag").Value = "N"
            End If
        End If
        If cell.ColumnIndex = 21 Then
            If cell.EditedFormattedValue = True Then
                TblClaimDetailDataGridView.CurrentRow.Cells("dgvPMBFlag").Value = "Y"
            Else
                TblClaimDetailDataGridView.CurrentRow.Cells("dgvPMBFlag").Value = "N"
            End If
        End If

    End Sub

End Class
