' The claim form's save, load and line-editing handlers, which move a claim from grid entry to the
' database and then on to the next claim or batch posting. Row validation keeps a running line
' total and the in-balance flag (TInBalanceTextBox), and the save handler reads that flag before
' writing. A line whose tOperator holds a positive count is expanded by AddCopiedRows into that
' many copies. The save writes the header first so that its id can be stamped into every detail
' row. It then either posts the batch and runs the rule validations, or clears the form for the
' next claim, depending on GetClaimNo.
Imports System.Windows.Forms.DataGridView
Imports System.Windows.Forms.DataGridViewComboBoxColumn
Imports System.Drawing.Color
Imports System.Drawing.Font
Imports System.Data.Odbc
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports System.Data.OleDb
Imports System.Math
Imports Microsoft.Win32

Partial Public Class frmClaim
    Inherits System.Windows.Forms.Form

    Private Sub TblClaimHeaderBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblClaimHeaderBindingNavigatorSaveItem.Click
        ' Committing the focused control and the detail grid here lets the balance flag and the
        ' cell error texts read below reflect the latest edits.
        Me.Validate()
        GridValidate(TblClaimDetailBindingSource, TblClaimDetailDataGridView)
        ' The flag is "Y" only when RowValidated found the line total equal to the claim total.
        ' Cancel returns before anything is written.
        If TInBalanceTextBox.Text <> "Y" Then
            Dim ret As Integer = MsgBox("The claim is not in balance, if you still want to save click OK", MsgBoxStyle.OkCancel)
            If ret = vbCancel Then
                Exit Sub
            End If
        End If
        Dim xTariffErr As Boolean = False
        Dim xMissingICD As Boolean = False
        ' Each flag only goes from False to True, so one offending line is enough. VB's And does
        ' not short-circuit, so every test is evaluated on every row.
        For Each xrow As DataGridViewRow In TblClaimDetailDataGridView.Rows
            If xrow.Cells("dgvTariffCode").ErrorText <> "" And xTariffErr = False Then
                xTariffErr = True
            End If
            ' A line counts as missing its ICD only when dgvDepName shows text and dgvICD is
            ' blank. A fully blank line is not flagged.
            If String.IsNullOrEmpty(xrow.Cells("dgvICD").FormattedValue.ToString) And Not String.IsNullOrEmpty(xrow.Cells("dgvDepName").FormattedValue.ToString) And xMissingICD = False Then
                xMissingICD = True
            End If
        Next

        ' Tariff errors only produce a warning; the save goes on regardless.
        If xTariffErr = True Then
            MsgBox("The claim has tariff code errors.  It will be saved but should be added to the tariff master")
        End If

        If xMissingICD = True Then
            Dim ret1 As Integer = MsgBox("Some claim lines were entered without an ICD code. You can still save the claim by clicking on OK", MsgBoxStyle.OkCancel)
            If ret1 = vbCancel Then
                Exit Sub
            End If
        End If

        ' Mono's EndEdit does not pull the boxes into the row as .NET's does, so the boxes that the
        ' code filled (batch, claim, member, practice, scheme) are written to it here.
        For Each xBinding As Binding In TblClaimHeaderBindingSource.CurrencyManager.Bindings
            xBinding.WriteValue()
        Next
        Dim curRow As DataRow = CType(TblClaimHeaderBindingSource.Current, DataRowView).Row
        Dim curRowDetail As DataRow
        Dim xrowccount As Integer
        Dim xKey As Integer
        Dim i As Integer
        curRow("tStatus") = "Added"
        curRow("tLastUser") = My.User.Name.ToString
        curRow("dLastUpdate") = Now
        curRow("FK_MemberID") = xMemberSchemeID
        ' Any selection other than "Y", including no selection, stores "N".
        If TPayIndListBox.SelectedItem = "Y" Then
            curRow("tPayInd") = "Y"
        Else
            curRow("tPayInd") = "N"
        End If
        xMemberChanged = False

        ' EndEdit commits the bound row to tblClaimHeader, and Update sends the pending insert or
        ' change to the database.
        TblClaimHeaderBindingSource.EndEdit()
        TblClaimHeaderTableAdapter.Update(DsClaims.tblClaimHeader)

        ' The current row is read again after the update so that xKey takes whatever id the row
        ' holds once saved. Each detail line is then linked to it.
        curRow = CType(TblClaimHeaderBindingSource.Current, DataRowView).Row
        xKey = curRow("id")
        curRowDetail = CType(TblClaimDetailBindingSource.Current, DataRowView).Row
        ' The count comes from the binding source, but the loop below indexes the table's Rows
        ' directly.
        xrowccount = TblClaimDetailBindingSource.Count

        ' A line with a blank amount is deleted and i is stepped back so the same index is read
        ' again; the loop stops at the shrunk count. A blank last line jumps straight to the
        ' detail save.
        For i = 0 To xrowccount - 1
            If i > xrowccount - 1 Then Exit For
            ' Example: with three lines where index 1 has no amount, Delete removes that newly
            ' added row. i drops to 0 and the count to 2, so the next pass reads the old third
            ' line at index 1, and the pass after that exits at the shrunk count.
            If IsDBNull(DsClaims.Tables("tblClaimDetail").Rows(i).Item("tLineAmt")) Then
                MsgBox("The Claim has errors")
                DsClaims.Tables("tblClaimDetail").Rows(i).Delete()
                If i = xrowccount - 1 Then
                    GoTo SkipUpdate
                Else
                    i = i - 1
                    xrowccount = xrowccount - 1
                    Continue For
                End If
            End If
            DsClaims.Tables("tblClaimDetail").Rows(i).Item("nLineNo") = i + 1
            DsClaims.Tables("tblClaimDetail").Rows(i).Item("tStatus") = "Added"
            DsClaims.Tables("tblClaimDetail").Rows(i).Item("tUser") = My.User.Name.ToString
            DsClaims.Tables("tblClaimDetail").Rows(i).Item("dUpdateDate") = Date.Now
            DsClaims.Tables("tblClaimDetail").Rows(i).Item("FK_HeaderID") = xKey
            ' A DBNull flag gives an empty string through ToString, so null and empty both default
            ' to "N".
            If String.IsNullOrEmpty(DsClaims.Tables("tblClaimDetail").Rows(i).Item("tFlagModifier").ToString) Then
                DsClaims.Tables("tblClaimDetail").Rows(i).Item("tFlagModifier") = "N"
            End If
        Next
SkipUpdate:
        ' A detail save error is shown and ends the save: the lines stay on the form and the batch
        ' is not checked.
        Try
            TblClaimDetailBindingSource.EndEdit()
            TblClaimDetailTableAdapter.Update(DsClaims.tblClaimDetail)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Save Claim Details Error")
            Exit Sub
        End Try
        ' A result of 0 for the selected batch takes the completion path; any other value clears
        ' the form for the next claim in the same batch.
        Dim retCheck As Integer = GetClaimNo(cb_BatchNo.SelectedValue)
        If retCheck = 0 Then

            ' The batch is marked Posted under the current user. The first argument is today's
            ' date with the time stripped by the short-date round trip.
            TblBatchSummaryTableAdapter1.UpdateBatchStatus(CDate(Date.Now.ToShortDateString), "Posted", My.User.Name.ToString, Date.Now, cb_BatchNo.SelectedValue)
            MsgBox("Batch Completed")
            Cursor = Cursors.WaitCursor
            ' A validation failure is only reported. The batch report export and the reload still
            ' run afterwards.
            Try
                RunClinicalRuleValidation.ClinValidation.RunClinValidation(My.Settings.conEMED, cb_BatchNo.SelectedValue, 0, True, 0, Nothing, Nothing, Nothing)
                RunClinicalRuleValidation.SchemeLimitations.RunSchemeLimitiations(My.Settings.conEMED, cb_BatchNo.SelectedValue, 0)
                MsgBox("Clinical and Scheme limitation validation Completed")
            Catch ex As Exception
                MsgBox("Rule validations did not work -  Please contact administrator with details " & ex.Message.ToString)
            End Try

            ITooth_Reports.rptClass.ExportBatchReport(cb_BatchNo.SelectedValue, False)

            ' Both tables are emptied before PopulateHeader refills the form, so no saved rows
            ' linger in the dataset.
            DsClaims.Tables("tblClaimHeader").Clear()
            DsClaims.Tables("tblClaimDetail").Clear()
            PopulateHeader()
        Else
            DsClaims.Tables("tblClaimHeader").Clear()
            DsClaims.Tables("tblClaimDetail").Clear()
            ' A fresh header row and one blank detail row are added for the next claim. The first
            ' grid row's error text is cleared so that messages from the saved claim are not
            ' carried over.
            TblClaimHeaderBindingSource.AddNew()
            GridAddNew(TblClaimDetailBindingSource, TblClaimDetailDataGridView)
            TblClaimDetailDataGridView.Rows(0).ErrorText = ""
            PopulateHeaderWithNextClaim()
        End If

        ' The flag goes back to "N" so the next save prompts until its lines balance. The member
        ' ids are zeroed before the lookup below refills them.
        TInBalanceTextBox.BackColor = Color.White
        TInBalanceTextBox.Text = "N"
        TPayIndListBox.Text = "N"
        xMemberDetailsID = 0
        xMemberSchemeID = 0
        ' The next claim's member is looked up, as Validate() in PopulateHeader was meant to do (under
        ' Mono it does nothing, and it ran before the ids were cleared); else only the focus leaving
        ' Panel1 looks it up, which never comes when a header box held the focus through the save.
        Panel1_Validating(Panel1, Nothing)
        ' The wait cursor is set only on the batch-completion path, but the cursor is restored on
        ' both paths.
        Invalidate()
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Clearing Tag means a later Load of this form falls into Case Else and starts a new claim.
    ''' </summary>
    Private Sub frmClaim_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Tag = ""
        xClaimID = 0
    End Sub

    Private Sub frmClaim_GotFocus(sender As Object, e As EventArgs) Handles Me.GotFocus
        Dim x As Integer = Me.DialogResult
    End Sub

    ''' <summary>
    ''' Load branches on Tag. "PA_Add" only colours the form cyan and adds no rows, and "1" leaves
    ''' the form untouched. Any other value starts a new claim: it adds a header row, clears the
    ''' labels, zeroes the total, adds a detail row, fills the batch and scheme lists and selects
    ''' the first pay indicator.
    ''' </summary>
    Private Sub frmClaim_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim AddNew As String = Me.Tag.ToString
        Select Case AddNew
            Case "PA_Add"
                Me.BackColor = System.Drawing.Color.Cyan
            Case "1"
                Exit Sub
            Case Else
                TblClaimHeaderBindingSource.AddNew()
                Dim xNewClaim As Integer
                If TblClaimHeaderBindingSource.Count > 0 Then
                    xNewClaim = TblClaimHeaderBindingSource.Current.item("id").ToString
                Else
                    xNewClaim = 0
                End If
                Label4.Text = ""
                Label1.Text = ""
                Label3.Text = ""
                tStatusLabel1.Text = "AddNew"
                If Not IsDBNull(NTotAmtTextBox.Text) Then NTotAmtTextBox.Text = 0
                GridAddNew(TblClaimDetailBindingSource, TblClaimDetailDataGridView)
                Fill_Batch()
                Fill_Scheme()
                Try
                    TPayIndListBox.SelectedIndex = 0
                Catch ex As Exception
                    MsgBox("")
                End Try
                Dim CurRow As DataRow = CType(TblClaimDetailBindingSource.Current, DataRowView).Row
        End Select
    End Sub

    ''' <summary>
    ''' Only the rows returned by FillByTop100 are loaded, sorted newest batch and id first. LoadAll
    ''' refills the same table with every header.
    ''' </summary>
    Private Sub QuickLoad()
        TblClaimHeaderTableAdapter.FillByTop100(DsClaims.tblClaimHeader)
        TblClaimHeaderBindingSource.Sort = "tBatchNo Desc, id Desc"
        TblClaimDetailDataGridView.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DisplayLabels()
        Location = New Point(0, 0)
    End Sub
    Private Sub LoadAll()
        Cursor = Cursors.WaitCursor
        TblClaimHeaderTableAdapter.Fill(DsClaims.tblClaimHeader)
        ToolStripStatusLabel1.Text = "All records now loaded"
        MsgBox("All records available now")
        DisplayLabels()
        Cursor = Cursors.Arrow
        Refresh()
    End Sub

    ''' <summary>
    ''' The method sums dgvLineAmt over every grid row, skipping DBNull. Convert.ToDecimal turns
    ''' Nothing into 0, so an empty new row adds nothing. Example: 100, DBNull and 50.25 give
    ''' 150.25. With no declared return type, the result is an Object that callers assign straight
    ''' to a Text property.
    ''' </summary>
    Private Function sumLines()
        Dim sum As Decimal = 0
        Dim i As Integer = 0
        For i = 0 To TblClaimDetailDataGridView.Rows.Count - 1
            If Not IsDBNull(TblClaimDetailDataGridView.Rows(i).Cells("dgvLineAmt").Value) Then
                sum = sum + Convert.ToDecimal(TblClaimDetailDataGridView.Rows(i).Cells("dgvLineAmt").Value)
            End If
        Next i
        Return sum
    End Function

    Private Sub TblClaimDetailDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TblClaimDetailDataGridView.DataError
        ' The column index is appended directly to the title, for example "Data Input Error3".
        MsgBox(e.Exception.Message, MsgBoxStyle.Information, "Data Input Error" & e.ColumnIndex)
    End Sub

    ''' <summary>
    ''' After a line is left, this recomputes the line total, updates the in-balance flag, warns on
    ''' an overrun, gives new lines a provisional number and expands any requested copies.
    ''' </summary>
    Private Sub TblClaimDetailDataGridView_RowValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TblClaimDetailDataGridView.RowValidated
        Dim dView As DataGridView = sender
        If TblClaimDetailBindingSource.Current Is Nothing Then
            Exit Sub
        End If

        Dim eState As DataRowState = CType(TblClaimDetailBindingSource.Current, DataRowView).Row.rowstate
        Dim curRow As DataRow = CType(TblClaimDetailBindingSource.Current, DataRowView).Row
        Dim eID As Integer
        Dim eStatus As String = TblClaimDetailDataGridView.CurrentRow.State
        Select Case eState
            ' A row not yet attached to the table has its row and cell error texts cleared.
            Case DataRowState.Detached
                TblClaimDetailDataGridView.CurrentRow.ErrorText = ""
                TblClaimDetailDataGridView.CurrentCell.ErrorText = ""

        End Select
        xLineNo = xLineNo + 1

        NLineAmtTotTextBox.Enabled = True
        NLineAmtTotTextBox.Text = sumLines()

        ' Example: lines totalling 150.25 against a claim total of 150.25 give "Y" on green, while
        ' a claim total of 200 gives "N" on white. An empty claim total is set to 0 and the flag
        ' is left as it was.
        If Len(NTotAmtTextBox.Text) > 0 Then
            If CDec(NLineAmtTotTextBox.Text) - CDec(NTotAmtTextBox.Text) = 0 Then
                TInBalanceTextBox.Text = "Y"
                TInBalanceTextBox.BackColor = Drawing.Color.LightGreen
            Else
                TInBalanceTextBox.Text = "N"
                TInBalanceTextBox.BackColor = Drawing.Color.White
            End If
        Else
            NTotAmtTextBox.Text = 0
        End If

        ' Only lines above the claim total warn, for example 250 against 200. Lines below the
        ' total pass silently.
        If CDec(NLineAmtTotTextBox.Text) - CDec(NTotAmtTextBox.Text) > 0 Then
            MsgBox("The amount in the claim lines exceed the total value")
        End If

        ' The number set here is provisional, because the save renumbers every line by position.
        Select Case eState
            Case DataRowState.Added
                If Not IsDBNull(eID) Then
                    curRow("nLineNo") = 1
                Else
                    curRow("nLineNo") = xLineNo
                End If

        End Select
        ' A positive tOperator on a newly added line is read as a copy count. The copies get
        ' tOperator "0", so they never trigger further copying.
        If Not IsDBNull(curRow("tOperator")) Then
            If curRow("tOperator") > 0 And eState = DataRowState.Added Then
                xCopyLines = curRow("tOperator")
                TblClaimDetailDataGridView.CurrentRow.Cells("dgvAddLines").Value = 0
                AddCopiedRows()
            End If
        End If
        ' The per-line working values are reset so that the next line starts without them.
        NLineAmtTotTextBox.Enabled = False
        xFUnits = Nothing
        xFTooth = Nothing
        xCharge = Nothing
        xTariffAmt = 0

    End Sub

    ''' <summary>
    ''' A row still detached from the table gets xID written into its column at index 1 before it is
    ''' validated.
    ''' </summary>
    Private Sub TblClaimDetailDataGridView_RowValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles TblClaimDetailDataGridView.RowValidating
        Dim eState As DataRowState = CType(TblClaimDetailBindingSource.Current, DataRowView).Row.rowstate
        Dim curRow As DataRow = CType(TblClaimDetailBindingSource.Current, DataRowView).Row

        Select Case eState
            Case DataRowState.Detached
                curRow(1) = xID
        End Select
    End Sub
    ''' <summary>
    ''' xLineErr is shared and is not reset here, so the count grows with each call until it is
    ''' cleared somewhere else.
    ''' </summary>
    Private Sub LineError(ByVal ThisView As DataGridView, ByVal e As DataGridViewCellValidatingEventArgs)
        xLineErr = xLineErr + 1
        ThisView.Rows(e.RowIndex).ErrorText = "The line has " & xLineErr & " errors."
    End Sub

    ''' <summary>
    ''' Only lines(0) is used on each pass, so the first clipboard line is pasted into xCopyLines +
    ''' 1 consecutive rows, starting at the first selected cell. Tab-separated fields go into
    ''' visible columns only. Example: with columns A visible, B hidden and C visible, the fields
    ''' "x" and "y" land in A and C. Fields beyond the last column are dropped.
    ''' </summary>
    Private Sub PasteRow()
        Dim S As String = Clipboard.GetText()
        Dim lines() As String = S.Split(Environment.NewLine)
        Dim sLine() As String
        Dim item As String
        Dim i As Integer
        Dim j As Integer
        Dim curRowIdx As Integer
        Dim curColIdx As Integer
        Dim MyCell As DataGridViewCell
        curRowIdx = TblClaimDetailDataGridView.SelectedCells(0).RowIndex
        curColIdx = TblClaimDetailDataGridView.SelectedCells(0).ColumnIndex
        For i = 0 To xCopyLines
            If lines(0) <> "" Then
                sLine = lines(0).Split(Chr(9))
                j = curColIdx
                For indx = 0 To sLine.Length - 1
                    If j > TblClaimDetailDataGridView.ColumnCount - 1 Then
                        Exit For
                    End If
                    MyCell = TblClaimDetailDataGridView((j), (curRowIdx))
                    item = TblClaimDetailDataGridView.Columns(j).Visible
                    If item Then
                        ' TrimStart strips leading whitespace, such as a line feed left at the
                        ' front of a field after splitting the clipboard text.
                        MyCell.Value = sLine(indx).TrimStart()
                    Else
                        indx = indx - 1
                    End If
                    MyCell = Nothing
                    j = j + 1
                Next
                curRowIdx = curRowIdx + 1
            End If
        Next
        ' The current cell is moved through four cells in turn, and any failure is shown with its
        ' stack trace.
        Try
            TblClaimDetailDataGridView.CurrentCell = TblClaimDetailDataGridView.CurrentRow.Cells("dgvServiceDate")
            TblClaimDetailDataGridView.CurrentCell = TblClaimDetailDataGridView.CurrentRow.Cells("dgvTariffCode")
            TblClaimDetailDataGridView.CurrentCell = TblClaimDetailDataGridView.CurrentRow.Cells("dgvLineAmt")
            TblClaimDetailDataGridView.CurrentCell = TblClaimDetailDataGridView.CurrentRow.Cells("TariffAmount")
        Catch ex As Exception
            MsgBox("An error ocurred with the following message: " + ex.Message.ToUpper() + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' This adds xCopyLines new rows. Each one is filled column by column from the source line, and
    ''' columns that throw ReadOnlyException are skipped. Each copy is tied to the header in
    ''' IDTextBox and gets tOperator "0". nLineNo is the source's number plus i, so the first copy
    ''' shares it: a source of 3 gives copies numbered 3, 4 and 5.
    ''' </summary>
    Sub AddCopiedRows()
        Dim curRow As DataRow = CType(TblClaimDetailBindingSource.Current, DataRowView).Row
        Dim NewRow As Boolean
        Dim i As Integer
        Dim xColumn As Integer
        Dim xColname As String
        For i = 0 To xCopyLines - 1
            DsClaims.tblClaimDetail.Rows.Add()
            TblClaimDetailBindingSource.MoveNext()
            Dim newDetailRow As Object = TblClaimDetailBindingSource.Current.row
            newDetailRow.Item("FK_HeaderID") = IDTextBox.Text
            Dim xColumns As Integer = newDetailRow.ItemArray.Length
            For xColumn = 0 To xColumns - 1
                Try
                    NewRow = TblClaimDetailDataGridView.Columns(xColumn).Visible
                    xColname = TblClaimDetailDataGridView.Columns(xColumn).Name.ToString
                    newDetailRow.Item(xColumn) = curRow.ItemArray(xColumn)
                Catch ex As ReadOnlyException
                End Try
            Next
            If Not String.IsNullOrEmpty(curRow("tICD").ToString) Then
                TblClaimDetailDataGridView.CurrentRow.Cells("dgvICD").Value = curRow("tICD").ToString
            End If
            newDetailRow.Item("tOperator") = "0"
            newDetailRow.Item("nLineNo") = curRow("nLineNo") + i
            newDetailRow.Item("FK_MemberDetailID") = curRow("FK_MemberDetailID")
            newDetailRow.Item("tUser") = My.User.Name.ToString
            newDetailRow.Item("dUpdateDate") = Now
            TblClaimDetailDataGridView.CurrentCell = TblClaimDetailDataGridView.CurrentRow.Cells("dgvServiceDate")
            TblClaimDetailDataGridView.CurrentCell = TblClaimDetailDataGridView.CurrentRow.Cells("dgvTariffCode")
            TblClaimDetailDataGridView.CurrentCell = TblClaimDetailDataGridView.CurrentRow.Cells("dgvLineAmt")
            TblClaimDetailDataGridView.CurrentCell = TblClaimDetailDataGridView.CurrentRow.Cells("TariffAmount")
        Next
        ' Once all copies are added, edits are committed and the grid scrolls to the last row and
        ' selects it.
        TblClaimDetailBindingSource.EndEdit()
        TblClaimDetailDataGridView.EndEdit()
        TblClaimDetailDataGridView.FirstDisplayedScrollingRowIndex = TblClaimDetailDataGridView.RowCount - 1
        TblClaimDetailDataGridView.Rows(TblClaimDetailDataGridView.RowCount - 1).Selected = True
    End Sub

    Private Sub PictureBox3_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The error list for the claim id shown in IDTextBox is loaded.
    ''' </summary>
    Private Sub TabPage3_Enter(sender As Object, e As EventArgs)
        Dim xClaimID As Integer
        xClaimID = IDTextBox.Text
        LstErrorsTableAdapter1.FillByHeaderID(DsClaims.lstErrors, xClaimID)
    End Sub

    ''' <summary>
    ''' Constraints are turned off before the fill, and any exception is swallowed, leaving Label1
    ''' as it was. The first matching member's title, initials and surname are shown, or "Unknown
    ''' Member" if there is no match. xChecker counts the lookups that reach that point.
    ''' </summary>
    Private Sub DisplayLabels()
        DsClaims.EnforceConstraints = False
        Try
            TblMemSchemeTableAdapter1.FillByMemberNo(DsClaims.tblMemScheme, TMemberNoTextBox.Text)
            If DsClaims.tblMemScheme.Count > 0 Then
                Label1.Text = DsClaims.tblMemScheme(0).tMM_Title & " " & DsClaims.tblMemScheme(0).tMM_Initials & " " & DsClaims.tblMemScheme(0).tMM_Surname
            Else
                Label1.Text = "Unknown Member"
            End If
            xChecker = xChecker + 1

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Refresh reloads every header through LoadAll instead of the top-100 quick load.
    ''' </summary>
    Private Sub ts_Refresh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ts_Refresh.Click
        Cursor.Current = Cursors.WaitCursor
        LoadAll()
        Me.Refresh()
        Cursor.Current = Cursors.Arrow
    End Sub


End Class
