Option Explicit On
Imports iToothSharedCode
Imports System
Imports ITooth_Reports
Imports System.Data.SqlTypes

Partial Public Class frmPreAuth
    Inherits System.Windows.Forms.Form


    Private Sub SavePreAuth()
        Dim xX As Integer
        Dim row As DataRow
        Dim row2 As DataRow
        Dim xEntrys As Integer
        Dim xClaimNo As Integer

        Dim xHasErrors As Boolean
        xHasErrors = False
        'in case any errors on the lines
        If TInBalanceTextBox.Text <> "Y" Then
            xX = MsgBox("The claim is not in balance, if you still want to save click OK", MsgBoxStyle.OkCancel) 'first gate, header balancing
        End If


        ' xX stays 0 when the claim is in balance, because no prompt is shown. An OkCancel box
        ' returns 1 for OK and 2 for Cancel, so only Cancel on the balance prompt stops the save.
        If xX = 2 Then
            Exit Sub

        Else

            For Each lRow As DataGridViewRow In TblClaimDetailDataGridView.Rows

                ' Any non-empty error text on a tariff cell marks the claim. The save still goes
                ' ahead after the warning.
                If lRow.Cells("dgvTariffCode").ErrorText <> "" And xHasErrors = False Then
                    xHasErrors = True
                End If
            Next

            If xHasErrors = True Then
                MsgBox("The claim has tariff code errors." & "  It will be saved but should be added to the tariff master")
            End If
            'Save the Header
            ' Mono's EndEdit does not pull the boxes into the row as .NET's does, so the boxes that the
            ' code filled (batch, claim, member, practice) are written to it here.
            For Each xBinding As Binding In TblPAHeaderBindingSource.CurrencyManager.Bindings
                xBinding.WriteValue()
            Next
            row = TblPAHeaderBindingSource.Current.row
            row("tStatus") = "Added"
            row("tLastUser") = My.User.Name.ToString
            row("dLastUpdate") = Now
            row("FK_MemberID") = xMemberSchemeID
            row("FK_SchemeID") = tb_SchemeID.Text

            ' If nothing is selected, the pay indicator is saved as "N".
            If TPayIndListBox.SelectedItem = "Y" Then
                row("tPayInd") = "Y"
            Else
                row("tPayInd") = "N"
            End If
            xMemberChanged = False
            TblPAHeaderBindingSource.EndEdit()
            Try
                ' The header is written first so that PA_Number can be read back from the current
                ' row and stamped on every detail line. If the update throws, the error is shown
                ' and the save ends, so no line is saved without its number.
                TblPAHeaderTableAdapter1.Update(DsPreAuth.tblPAHeader)
                row = TblPAHeaderBindingSource.Current.row
                xClaimNo = row("PA_Number") 'Let us hope that this brings back the claim number custom generated using the SP
            Catch ex As Exception
                MsgBox(ex.Message, , "Save Claim Header Error")
                Exit Sub
            End Try


            'Save the details after getting the claim number from the header
            row2 = TblPADetailBindingSource.Current.row
            xEntrys = TblPADetailBindingSource.Count
            For xX = 0 To xEntrys - 1
                ' VB evaluates a For loop's end value only once, so shrinking xEntrys does not
                ' shorten the loop; this check stops it running past the rows that remain after
                ' deletions.
                If xX > xEntrys - 1 Then
                    Exit For
                End If
                If IsDBNull(DsPreAuth.Tables("tblPADetail").Rows(xX).Item("tLineAmt")) Then
                    MsgBox("The Claim has errors")
                    DsPreAuth.Tables("tblPADetail").Rows(xX).Delete()
                    If xX = xEntrys - 1 Then
                        Exit For
                        'During an error line, the line will be deleted but the number of entrys or records will stay less the delete one, hence this patch up. we know that the last line is until it is finished
                    Else
                        xX = xX - 1
                        xEntrys = xEntrys - 1
                        Continue For
                    End If
                End If
                ' Line numbers are rewritten in table order after any empty lines are removed, so
                ' saved lines are always numbered 1 to n with no gaps.
                DsPreAuth.Tables("tblPADetail").Rows(xX).Item("nLineNo") = xX + 1
                DsPreAuth.Tables("tblPADetail").Rows(xX).Item("tStatus") = "Added"
                DsPreAuth.Tables("tblPADetail").Rows(xX).Item("tUser") = My.User.Name.ToString
                DsPreAuth.Tables("tblPADetail").Rows(xX).Item("dUpdateDate") = Date.Now
                DsPreAuth.Tables("tblPADetail").Rows(xX).Item("PA_Number") = xClaimNo
            Next
            Try
                TblPADetailBindingSource.EndEdit()
                TblPADetailTableAdapter1.Update(DsPreAuth.tblPADetail)
            Catch ex As Exception
                MsgBox(ex.Message, , "Save Claim Details Error")
                Exit Sub
            End Try

            ' A result of 0 means the batch has no claims left. The batch is then marked Posted,
            ' its report is exported and the form reloads; otherwise a blank header and line are
            ' added for the next claim.
            Dim xClaimRemaining As Integer = GetClaimNo(cb_BatchNo.SelectedValue)
            If xClaimRemaining = 0 Then 'The batch has been completed
                TblBatchSummaryTableAdapter1.UpdateBatchStatus(Date.Now.ToShortDateString, "Posted", My.User.Name.ToString, Date.Now, cb_BatchNo.SelectedValue)
                MsgBox("Batch Completed")
                ITooth_Reports.rptClass.ExportBatchReport(cb_BatchNo.SelectedValue, False)
                DsPreAuth.Tables("tblPAHeader").Clear()
                DsPreAuth.Tables("tblPADetail").Clear()
                PopulateHeader()
            Else
                ' The tables are cleared before AddNew so that the new blank header and line are
                ' the only rows the binding sources point at.
                DsPreAuth.Tables("tblPAHeader").Clear()
                DsPreAuth.Tables("tblPADetail").Clear()


                TblPAHeaderBindingSource.AddNew()
                GridAddNew(TblPADetailBindingSource, TblClaimDetailDataGridView)

                ' This clears any row error left on the first grid row by the previous claim.
                TblClaimDetailDataGridView.Rows(0).ErrorText = ""
                PopulateHeaderWithNextClaim()
            End If

        End If

        ' These resets run on every path past the Cancel check that saved, including a finished
        ' batch, so the next claim starts out of balance with no member selected.
        TInBalanceTextBox.BackColor = Color.White
        TInBalanceTextBox.Text = "N"
        TPayIndListBox.Text = "N"

        XMemberDetailsID = 0
        xMemberSchemeID = 0
        Me.Invalidate()

    End Sub

    Private Sub frmPreAuth_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Tag = ""
        xClaimID = 0
    End Sub

    Private Sub frmPreAuth_GotFocus(sender As Object, e As System.EventArgs) Handles Me.GotFocus
        ' The whole load routine runs again, with Nothing as its event arguments, each time the
        ' form gets focus.
        frmPreAuth_Load(Me, Nothing)
    End Sub


    Private Sub LoadAll()
        Me.Cursor = Cursors.WaitCursor
        TblClaimHeaderTableAdapter.Fill(DsClaims.tblClaimHeader)

        ToolStripStatusLabel1.Text = "All records now loaded"
        MsgBox("All records available now")
        DisplayLabels()
        Me.Cursor = Cursors.Arrow
        Me.Refresh()
    End Sub

    Private Function sumLines()
        'Sums all the transaction lines in the details section
        Dim xX As Integer
        Dim xTot As Decimal = 0
        xX = 0
        For xX = 0 To TblClaimDetailDataGridView.Rows.Count - 1
            If Not IsDBNull(TblClaimDetailDataGridView.Rows(xX).Cells("dgvLineAmt").Value) Then
                ' The new-row placeholder can hold Nothing rather than DBNull; Convert.ToDecimal
                ' turns Nothing into 0. Example: 100.00, DBNull and 50.50 total 150.50.
                xTot = xTot + Convert.ToDecimal(TblClaimDetailDataGridView.Rows(xX).Cells("dgvLineAmt").Value)
            End If
        Next

        Return xTot
    End Function

    Private Sub TblClaimDetailDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TblClaimDetailDataGridView.DataError
        MsgBox(e.Exception.Message, vbInformation, "Data Input Error" & e.ColumnIndex)
    End Sub

    Private Sub TblClaimDetailDataGridView_RowValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TblClaimDetailDataGridView.RowValidated
        'Save Detail Lines as they are completed
        Dim DGV As DataGridView = CType(sender, DataGridView) 'The object that the data type is converted into
        If TblPADetailBindingSource.Current Is Nothing Then
            Exit Sub
        End If


        Dim RowState As DataRowState = TblPADetailBindingSource.Current.row.rowstate
        Dim drv As DataRow = TblPADetailBindingSource.Current.row
        Dim xY As Integer, xLineStart As Integer
        'Checks for duplicate where the line is being inserted
        xLineNo = xLineNo + 1
        NLineAmtTotTextBox.Enabled = True
        NLineAmtTotTextBox.Text = sumLines()
        If Len(NTotAmtTextBox.Text) > 0 Then
            ' The claim counts as in balance only when the lines equal the header total and that
            ' total is above zero, so a zero-total claim never turns green.
            If ((CDec(NLineAmtTotTextBox.Text) - CDec(NTotAmtTextBox.Text) = 0) And (CDec(NTotAmtTextBox.Text) > 0)) Then
                TInBalanceTextBox.Text = "Y"
                TInBalanceTextBox.BackColor = Color.LightGreen

                xY = MsgBox("The pre-Auth is in balance  Do you want to save it", MsgBoxStyle.OkCancel)
                ' OK returns 1. The save runs once the grid has finished moving off the line: Mono's
                ' grid goes on into the row it was moving to and fails when the lines are cleared.
                If xY = 1 Then
                    Dim xPos As Integer = TblPADetailBindingSource.Position
                    BeginInvoke(New MethodInvoker(Sub()
                                                      ' The line Mono's grid began on the new-row line is not part of the pre-auth; the
                                                      ' line validated as the focus left the lines is, and is committed for the save.
                                                      If TblPADetailBindingSource.Position <> xPos Then TblPADetailBindingSource.CancelEdit() Else TblPADetailBindingSource.EndEdit()
                                                      ' The save's own move of the focus leaves its blank line for the next pre-auth as it is.
                                                      xSaving = True
                                                      SavePreAuth()
                                                      xSaving = False
                                                  End Sub))
                    ' The save clears the lines and starts the next pre-auth, so the checks below,
                    ' made for the line just saved, would read the new empty header.
                    NLineAmtTotTextBox.Enabled = False
                    Exit Sub
                Else

                End If
            Else
                TInBalanceTextBox.Text = "N"
                TInBalanceTextBox.BackColor = Color.White
            End If

        Else
            ' An empty header total is treated as 0 so the CDec calls below do not fail on blank
            ' text.
            NTotAmtTextBox.Text = 0
        End If
        If CDec(NLineAmtTotTextBox.Text) - CDec(NTotAmtTextBox.Text) > 0 Then
            MsgBox("The amount in the claim lines exceed the total value")
        End If
        ' New rows get a provisional line number here. SavePreAuth renumbers all lines before the
        ' update.
        If RowState = DataRowState.Added Then
            If IsDBNull(xLineStart) = False Then
                drv("nLineNo") = 1
            Else
                drv("nLineNo") = xLineNo
            End If
        End If
        If Not IsDBNull(drv("tOperator")) Then
            ' A positive tOperator on a newly added line makes that many copies of it. The copies
            ' carry tOperator 0, so they do not copy themselves again.
            If drv("tOperator") > 0 And (RowState = DataRowState.Added) Then
                xCopyLines = drv("tOperator")
                AddCopiedRows()
            End If
        End If
        NLineAmtTotTextBox.Enabled = False
        xFUnits = Nothing
        xFTooth = Nothing
        xCharge = Nothing
        ' These per-line working values are cleared so the next line starts empty.
        xTariffAmt = Nothing


    End Sub

    Private Sub TblClaimDetailDataGridView_RowValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles TblClaimDetailDataGridView.RowValidating
        'This is for loading the headerID on all new lines as they get filled.
        Dim RowState As DataRowState = TblPADetailBindingSource.Current.row.rowstate
        Dim drv As DataRow = TblPADetailBindingSource.Current.row
        ' A row that is not yet in the table is given xID in column 1 before it is committed.
        If RowState = DataRowState.Detached Then
            drv(1) = xID
        End If
    End Sub

    Private Sub LineError(ByVal ThisView As DataGridView, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs)
        'Adds a count for line errors.
        xLineErr = xLineErr + 1
        ' The count builds up across calls rather than per row.
        ThisView.Rows.Item(e.RowIndex).ErrorText = "The line has " & xLineErr & " errors."
    End Sub
    Private Sub PasteRow()
        Dim pasteString As String = Clipboard.GetText()


        ' break the pasted string into an array of rows
        Dim rows As String() = pasteString.Split(New [Char]() {Environment.NewLine})

        Dim startRowIndex As Integer = TblClaimDetailDataGridView.SelectedCells(0).RowIndex
        Dim StartColumnIndex As Integer = TblClaimDetailDataGridView.SelectedCells(0).ColumnIndex

        Dim xCnt As Integer
        Dim xColNo As Integer
        Dim xRnNo As Integer
        Dim xAAA As String

        ' The loop runs xCopyLines + 1 times, because the original line is written as well as its
        ' copies. Only the first pasted line is used.
        For xCnt = 0 To xCopyLines 'This is the amount of times to copy the line
            Dim xWho As DataGridViewCell
            ' break a pasted row into an array of columns
            If rows(0) <> "" Then
                Dim columns As String() = rows(0).Split(vbTab)
                ' push a string array into the selected row of the grid

                xColNo = StartColumnIndex
                For xRnNo = 0 To columns.Length - 1
                    If xColNo > (TblClaimDetailDataGridView.ColumnCount - 1) Then 'Make sure not to exceed the visible columns in the grid
                        Exit For
                    End If
                    xWho = TblClaimDetailDataGridView(xColNo, startRowIndex)
                    xAAA = TblClaimDetailDataGridView.Columns(xColNo).Visible

                    ' Hidden columns are skipped without using up a pasted value. Example: with
                    ' column 3 hidden, values a, b and c pasted from column 2 land in columns 2, 4
                    ' and 5.
                    If xAAA = True Then
                        ' TrimStart with an empty array strips leading white space, including the
                        ' line feed left over from splitting on the newline.
                        xWho.Value = columns(xRnNo).TrimStart(New [Char]() {})
                    Else
                        xRnNo = xRnNo - 1
                    End If
                    xWho = Nothing
                    xColNo = xColNo + 1
                Next 'end for column number
                startRowIndex = startRowIndex + 1
            End If
        Next
        Try
        Catch ex As Exception
            MsgBox("An error ocurred with the following message: " & ex.Message.ToUpper() & ex.StackTrace)
        End Try


    End Sub
    Public Sub AddCopiedRows() 'If Copy lines is ordered in the detail line by a digit then copy that amount

        Dim xRw As DataRow
        xRw = TblPADetailBindingSource.Current.row
        For xRnCnt = 0 To xCopyLines - 1
            'insert a new row and then change all the column entries
            ' PA_Number (the link to the header) is set before the row joins the table.
            Dim CR As DataRow = DsPreAuth.tblPADetail.NewRow()
            CR.Item("PA_Number") = IDTextBox.Text
            DsPreAuth.tblPADetail.Rows.Add(CR)
            TblPADetailBindingSource.MoveNext() 'to the new line

            Dim xColCnt As Integer

            For xColCnt = 0 To TblClaimDetailDataGridView.ColumnCount - 1
                If TblClaimDetailDataGridView.Columns(xColCnt).Visible = True And TblClaimDetailDataGridView.Columns(xColCnt).DataPropertyName <> "" Then 'Copy only the visible columns of the grid
                    ' Each visible grid column is copied through the detail column it is bound to.
                    CR.Item(TblClaimDetailDataGridView.Columns(xColCnt).DataPropertyName) = xRw.Item(TblClaimDetailDataGridView.Columns(xColCnt).DataPropertyName)
                End If
            Next
            CR.Item("tOperator") = "0" 'Just in case that we get a line that is equal to "1" being copied
            CR.Item("nLineNo") = xRw.Item("nLineNo") + xRnCnt
            CR.Item("tUser") = My.User.Name.ToString
            CR.Item("dUpdateDate") = Now
            TblPADetailBindingSource.EndEdit()
        Next


    End Sub
   
    Private Sub PictureBox3_Click1(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage3_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim xHead As Integer
        xHead = CInt(IDTextBox.Text)
        LstErrorsTableAdapter1.FillByHeaderID(DsClaims.lstErrors, xHead)

    End Sub

    Private Sub DisplayLabels()
        ' Constraints are switched off so that a partial fill of member schemes cannot raise
        ' constraint errors. Any failure leaves the label unchanged.
        DsClaims.EnforceConstraints = False
        Try
            TblMemSchemeTableAdapter1.FillByMemberNo(DsClaims.tblMemScheme, TMemberNoTextBox.Text)
            If DsClaims.tblMemScheme.Count > 0 Then
                Label1.Text = DsClaims.tblMemScheme(0).tMM_Title + " " + DsClaims.tblMemScheme(0).tMM_Initials + " " + DsClaims.tblMemScheme(0).tMM_Surname
            Else
                Label1.Text = "Unknown Member"
            End If
            ' This counts only the runs that get past the fill without an exception.
            xChecker = xChecker + 1
        Catch ex As Exception
        End Try
    End Sub


    Private Sub ts_Refresh_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Cursor.Current = Cursors.WaitCursor
        LoadAll()
        Me.Refresh()
        Cursor.Current = Cursors.Arrow

    End Sub
    Private Sub Fill_Batch()
        LstBatchNoWithLastClaimTableAdapter1.FillByCombo(DsClaims.lstBatchNoWithLastClaim)

        With DsClaims.lstBatchNoWithLastClaim
            ' The combo box is bound only when rows come back; otherwise it keeps its earlier
            ' list.
            If .Rows.Count > 0 Then
                cb_BatchNo.DataSource = DsClaims.lstBatchNoWithLastClaim

                cb_BatchNo.ValueMember = "tBatchNo"
                cb_BatchNo.DisplayMember = "tPickList"
            End If
        End With

    End Sub
    Private Sub Fill_Scheme()
        TblSchemeTableTableAdapter1.FillByScheme(DsClaims.tblSchemeTable)


        With DsClaims.tblSchemeTable
            If .Rows.Count > 0 Then
                cb_Scheme.DataSource = DsClaims.tblSchemeTable
                cb_Scheme.ValueMember = "id"
                cb_Scheme.DisplayMember = "tPickList"
            End If
        End With


    End Sub


    Private Sub cb_BatchNo_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cb_BatchNo.SelectionChangeCommitted
        TBatchNoTextBox.Text = cb_BatchNo.SelectedValue
        ClaimEntryVariables.varBatchNo = cb_BatchNo.SelectedValue
        LstBatchNoWithLastClaimTableAdapter1.FillBytBatchNo(DsClaims.lstBatchNoWithLastClaim, TBatchNoTextBox.Text)
        ClaimNoTextBox.Text = GetClaimNo(TBatchNoTextBox.Text)

        ' A claim number of 0 means the batch has no claims left, so the header is not filled.
        If ClaimNoTextBox.Text = 0 Then
        Else

            PopulateHeader()
            cb_Scheme.Focus()
        End If

        'Run all the checks now with population if found
    End Sub

    Private Sub TMemberNoTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TMemberNoTextBox.Leave
        Me.Validate() 'causes the member info to populate. 
        Dim xx As String
        xx = ErrMain.GetError(sender)
        If xx = "" Then
        End If

    End Sub


    Private Sub PopulateHeader()
        Dim rowCount As Integer

        'all the necessary fields are full
        TblBatchDetailsTableAdapter1.FillByBATCHandClaim(DsClaims.tblBatchDetails, TBatchNoTextBox.Text, ClaimNoTextBox.Text)
        rowCount = DsClaims.tblBatchDetails.Count
        If rowCount > 0 Then

            Try


                TMemberNoTextBox.Text = DsClaims.tblBatchDetails(0).tMemberNo
                TPracticeNoTextBox.Text = DsClaims.tblBatchDetails(0).nPracNo
                TblMemSchemeTableAdapter1.FillByMemberNo(DsClaims.tblMemScheme, TMemberNoTextBox.Text)
                ' The scheme is taken from the member's first scheme row. If the member has none,
                ' Rows(0) throws and the error is shown.
                cb_Scheme.SelectedValue = DsClaims.tblMemScheme.Rows(0).Item("FK_Schemeid")
            Catch ex As Exception
                MsgBox(ex.ToString)

            End Try
            Me.Validate()
            ' The practice check is called directly with Nothing, so that handler must not use its
            ' event arguments.
            TPracticeNoTextBox_Validating(TPracticeNoTextBox, Nothing)
            DisplayLabels()
            DisplayBatchStatus()

        Else
            tsl_BatchStatus.Text = "No Batch Selected"
        End If

    End Sub

    Private Sub PopulateHeaderWithNextClaim()
        'Populate the header with the next claim in series
        Dim xBatchNo As String
        ' This takes the first row of lstBatchNoWithLastClaim, which the last batch selection
        ' refilled for the chosen batch.
        xBatchNo = DsClaims.lstBatchNoWithLastClaim.Rows(0).Item("tBatchNo")
        cb_BatchNo.SelectedValue = xBatchNo
        ' Setting SelectedValue in code does not raise SelectionChangeCommitted, so the handler is
        ' called directly to reload the claim number and header.
        cb_BatchNo_SelectionChangeCommitted(cb_BatchNo, Nothing)
        DisplayBatchStatus()
        'Now focus on the scheme field
        cb_Scheme.Focus()
        xICDset = False

    End Sub




End Class
