Imports ITooth_Reports
Imports iToothSharedCode

Public Class frmAddModifier
    Private xLineErr As Integer = 0
    Private xBusyCopy As Boolean
    Private xIsNewRow As Boolean
    Private xStamping As Boolean

    Private Sub frmAddModifier_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        ' The tables must be filled before the combos are indexed and FillGrid reads their values.
        Me.TblSchemeTableTableAdapter.FillByScheme(Me.DsClaims.tblSchemeTable)
        ' Mono's grid takes its list being filled under the new-row line for a user entering that line.
        DataGridView1.AllowUserToAddRows = False
        Me.TblModifierTableAdapter.Fill(Me.DsTariffAdd.tblModifier)
        DataGridView1.AllowUserToAddRows = True
        Me.TblTariffTableAdapter.FillByDistinctTariff(Me.DsTariffAdd.tblTariff)
        Me.LstHCPTypesTableAdapter1.Fill(Me.DsTariffAdd.lstHCPTypes)
        ' Index 0 needs each bound table to have returned at least one row.
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0
        Dim StringCheck As String
        Dim drX As DataRow
        For Each drX In DsTariffAdd.lstHCPTypes
            StringCheck = Trim(drX.Item("Des1").ToString)
            If StringCheck = "54" Then  'Specialist dental therapist
                Exit For
            End If
            i += 1
        Next
        ' If no row trims to "54", i ends equal to the row count, one past the last index. This
        ' relies on ComboBox3 listing rows in the table's order.
        ComboBox3.SelectedIndex = i  'Set Practice type to specialist dental therapist
        Call FillGrid()
    End Sub
    Private Sub FillGrid()
        Dim str1Year As String
        Try
            str1Year = Year(Date.Today).ToString
            Dim strStartDate As String = "01/01/" & str1Year
            Dim strEndDate As String = "31/12/" & str1Year
            ' The whole modifier table is loaded; this filter only narrows the view in memory.
            ' Practice type does not narrow it.
            ' As for the Fill in Load: Mono's grid, refilled from an empty list, took its new-row line
            ' for the first row and added a list row there, which left the grid empty.
            ' Refiltered while it counts a line as being added, it keeps no new-row line and takes its
            ' last row for one: the line is committed and the count cleared first.
            If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso MySundryCodeClass.xNewRowEditing.GetValue(DataGridView1) Then TblModifierBindingSource.EndEdit() : MySundryCodeClass.xNewRowEditing.SetValue(DataGridView1, False)
            DataGridView1.AllowUserToAddRows = False
            TblModifierBindingSource.Filter = "tTariffCode = '" & ComboBox1.SelectedValue & _
                   "' AND tSchemeCode = '" & ComboBox2.SelectedValue & "'"
            DataGridView1.AllowUserToAddRows = True
            ' Mono's grid adds the list row before RowEnter's defaults reach it; a row without them
            ' left the filter on its commit, in the middle of the grid's add.
            DsTariffAdd.tblModifier.Columns("tTariffCode").DefaultValue = ComboBox1.SelectedValue
            DsTariffAdd.tblModifier.Columns("tSchemeCode").DefaultValue = ComboBox2.SelectedValue
        Catch exc As Exception
            ' Errors in the filter expression surface only in the status label.
            ToolStripStatusLabel1.Text = "Form opened but with errors"
        End Try
    End Sub
    Private Sub ComboBox1_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectionChangeCommitted
        Call FillGrid()
    End Sub
    Private Sub ComboBox2_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectionChangeCommitted
        Call FillGrid()
    End Sub
    Private Sub DataGridView1_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView1.CellValidating
        Dim Dgv As DataGridView
        Dim CurrentDgvCell As DataGridViewCell
        Dim CurrentDgvRow As DataGridViewRow
        Dim sHeader As String
        Dim str As String
        Dim strPercent As String
        Dim strPrcTp As String

        Dgv = CType(sender, DataGridView)
        CurrentDgvCell = DataGridView1.CurrentCell
        CurrentDgvRow = DataGridView1.CurrentRow
        sHeader = Dgv.Columns(CurrentDgvCell.ColumnIndex).HeaderText
        ' Column index 2 is the Tariff Code column. It uses CurrentCell rather than e.ColumnIndex.
        If CurrentDgvCell.ColumnIndex = 2 Then   'Manditory
            str = CType(CurrentDgvCell.EditedFormattedValue, String)
            If Len(str) = 0 Then
                LineError(Dgv, e)
                Dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "Mandatory field"
            Else
                Dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = ""
                ' xLineErr is one counter for the whole form, not per row. Any passing check
                ' lowers it, and the row error clears only once it reaches zero and no cell of the
                ' row still shows an error.
                If xLineErr <> 0 Then
                    xLineErr = xLineErr - 1
                End If
                If xLineErr = 0 And Not HasCellErrors(Dgv.Rows(e.RowIndex)) Then
                    Dgv.Rows(e.RowIndex).ErrorText = ""
                End If
            End If
        End If

        ' The flag check accepts y or n in either case and clears the cell error, easing the
        ' shared counter down by one but never below zero.
        If sHeader = "Percentage Flag" Then
            str = CType(CurrentDgvCell.EditedFormattedValue, String)
            If str.ToUpper = "Y" Or str.ToUpper = "N" Then
                Dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = ""
                If xLineErr <> 0 Then
                    xLineErr = xLineErr - 1
                End If
                If xLineErr = 0 And Not HasCellErrors(Dgv.Rows(e.RowIndex)) Then
                    Dgv.Rows(e.RowIndex).ErrorText = ""
                End If
            Else
                LineError(Dgv, e)
                Dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "Value must be Y or N"
            End If
        End If
        If sHeader = "Percentage" Then
            strPercent = CType(CurrentDgvCell.EditedFormattedValue, String)
            ' The flag is read from the cell's committed Value, not its edited text, and compared
            ' in either case, as the flag check accepts it.
            strPrcTp = MNS(CurrentDgvRow.Cells("FPercentageIndDataGridViewTextBoxColumn").Value).ToUpper
            If strPrcTp = "Y" And MND(strPercent) > 0 Then
                Dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = ""
                If xLineErr <> 0 Then
                    xLineErr = xLineErr - 1
                End If
                If xLineErr = 0 And Not HasCellErrors(Dgv.Rows(e.RowIndex)) Then
                    Dgv.Rows(e.RowIndex).ErrorText = ""
                End If
            Else
                LineError(Dgv, e)
                Dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "If the percentage indicator is Y a percentage must be entered"
            End If
            ' With flag N the percentage is always accepted. The else branch above has already
            ' raised the error, so this undoes it. Example: flag N and 0% takes the counter to 1
            ' and back to 0.
            If strPrcTp = "N" Then
                Dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = ""
                If xLineErr <> 0 Then
                    xLineErr = xLineErr - 1
                End If
                If xLineErr = 0 And Not HasCellErrors(Dgv.Rows(e.RowIndex)) Then
                    Dgv.Rows(e.RowIndex).ErrorText = ""
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' CancelEdit discards all pending edits on the current row, not just the bad cell.
    ''' </summary>
    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        TblModifierBindingSource.CancelEdit()
        ToolStripStatusLabel1.Text = "The update was cancelled due to errors"
        MsgBox(e.Exception.Message)
    End Sub
    Private Sub DataGridView1_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.RowEnter
        Dim Dgr As DataGridViewRow
        Dim OldDgr As DataGridViewRow
        OldDgr = DataGridView1.CurrentRow
        Dgr = DataGridView1.Rows(e.RowIndex)
        ' Mono's grid raises RowEnter before it adds the list row behind its new-row line, so there
        ' the defaults wait until the move is over (sender Nothing) and go to the row it ends on
        ' (on an empty list Mono adds two); the row already counts as new.
        If sender Is Nothing Then Dgr = DataGridView1.CurrentRow
        If Dgr.IsNewRow AndAlso Type.GetType("Mono.Runtime") IsNot Nothing AndAlso sender IsNot Nothing Then
            xIsNewRow = True
            ' A last line that binds to nothing (left by an earlier add) is no new line to a grid still
            ' marked as adding one: unmarked, the grid adds the list row for it.
            If Dgr.Index >= TblModifierBindingSource.Count Then MySundryCodeClass.xNewRowEditing.SetValue(DataGridView1, False)
            BeginInvoke(New MethodInvoker(Sub() DataGridView1_RowEnter(Nothing, e)))
            Exit Sub
        End If
        If Dgr.IsNewRow Or sender Is Nothing Then
            ' CDate uses the current culture, which reads "01/01/yyyy" the same either way; the
            ' year's last day is built from its parts.
            Dgr.Cells("DActiveDateDataGridViewTextBoxColumn").Value = CDate("01/01/" & DateTime.Now.Year)
            Dgr.Cells("DInactiveDateDataGridViewTextBoxColumn").Value = New Date(DateTime.Now.Year, 12, 31)
            Dgr.Cells("TTariffCodeDataGridViewTextBoxColumn").Value = ComboBox1.SelectedValue
            Dgr.Cells("TSchemeCodeDataGridViewTextBoxColumn").Value = ComboBox2.SelectedValue
            Dgr.Cells("tPracType").Value = ComboBox3.SelectedValue
            Dgr.Cells("TLogUserDataGridViewTextBoxColumn").Value = My.User.Name
            Dgr.Cells("DLogDateDataGridViewTextBoxColumn").Value = Now()
            Dgr.Cells("TLogActivityDataGridViewTextBoxColumn").Value = "Add"
            Dim nNppAmt As Double
            ' This queries conEMED each time the new-row placeholder is entered.
            nNppAmt = TariffCalcs.CalcTariffAmt(My.Settings.conEMED, ComboBox1.SelectedValue, CDate("01/01/" & DateTime.Now.Year), ComboBox3.SelectedValue, 100000, 1, ComboBox2.SelectedValue, True)
            Dgr.Cells("NNHRPLamtDataGridViewTextBoxColumn").Value = nNppAmt
            Dgr.Cells("NNHRPLMaxDataGridViewTextBoxColumn").Value = 0
            Dgr.Cells("NNHRPLMinDataGridViewTextBoxColumn").Value = 0
            Dgr.Cells("NSADAAmtDataGridViewTextBoxColumn").Value = 0
            Dgr.Cells("NSADAMaxDataGridViewTextBoxColumn").Value = 0
            Dgr.Cells("NSADAMinDataGridViewTextBoxColumn").Value = 0
            ' Stops ListChanged from overwriting this row's log fields with "Changed".
            xIsNewRow = True
            ' Mono's grid, entered from a row above its new-row line, takes the list row added for it
            ' for that line, and cancels it at the next cell: committed here, the row stays.
            If sender Is Nothing AndAlso Dgr.IsNewRow Then TblModifierBindingSource.EndEdit()
        ElseIf TypeOf Dgr.DataBoundItem Is DataRowView AndAlso (CType(Dgr.DataBoundItem, DataRowView).Row.RowState And (DataRowState.Unchanged Or DataRowState.Modified)) <> 0 Then
            ' A row already in the database is entered: its changes are stamped again.
            xIsNewRow = False
        End If

    End Sub
    ''' <summary>
    ''' Mono's grid writes a cell back when its edit ends, changed or not (.NET's only a changed one),
    ''' which left an untouched row Modified and stamped "Changed"; an edit that changed nothing is
    ''' dropped here (and the row's edit begun again, as the binding had it).
    ''' </summary>
    Private Sub DataGridView1_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        Dim xView As DataRowView = TryCast(DataGridView1.Rows(e.RowIndex).DataBoundItem, DataRowView)
        If xView IsNot Nothing AndAlso xView.Row.HasVersion(DataRowVersion.Proposed) AndAlso xView.Row.HasVersion(DataRowVersion.Original) AndAlso _
            xView.Row.Table.Columns.Cast(Of DataColumn).All(Function(c) Equals(xView.Row(c, DataRowVersion.Proposed), xView.Row(c, DataRowVersion.Original))) Then xView.CancelEdit() : xView.BeginEdit()
    End Sub
    Private Sub LineError(ByVal ThisView As DataGridView, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs)
        xLineErr += 1
        ThisView.Rows(e.RowIndex).ErrorText = "The line has " & xLineErr & " errors."
    End Sub
    ''' <summary>True while a cell of the row still shows an error; its row error then stays.</summary>
    Private Function HasCellErrors(ByVal Row As DataGridViewRow) As Boolean
        Return Row.Cells.Cast(Of DataGridViewCell).Any(Function(c) c.ErrorText <> "")
    End Function
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        TblModifierBindingSource.CancelEdit()
        ToolStripStatusLabel1.Text = "All edits cancelled"
    End Sub
    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        If DataGridView1.GetCellCount(DataGridViewElementStates.Selected) > 0 Then
            Dim myarr As ArrayList
            Dim mydr As DataRow
            Dim cFldLen, cCntr As Integer
            myarr = New ArrayList
            ' Late-bound member access needs Option Strict Off.
            mydr = TblModifierBindingSource.Current.row
            cFldLen = mydr.ItemArray.Length
            For cCntr = 0 To cFldLen - 1
                ' Values are copied by ordinal. PasteNewRow writes them by grid column index, so
                ' the table and grid column orders must match.
                myarr.Add(mydr(cCntr))
            Next
            xBusyCopy = True
            Call PasteNewRow(myarr)
        End If
    End Sub
    Private Sub PasteNewRow(ByVal xCopyArray As ArrayList)
        Dim col, row As Integer
        Dim xRow, xCol As Integer
        Dim xCurrentCellLocation As Point
        Dim xCurrentCell As DataGridViewCell

        ' If the current row is already new, it is reused rather than adding another.
        If TblModifierBindingSource.Current.isnew = False Then
            xBusyCopy = True
            GridAddNew(TblModifierBindingSource, DataGridView1)
        End If
        ' One past the list's last item, the new one (the grid's rows follow the list): Mono's grid
        ' can leave an empty line with no item behind it just above its new-row line.
        xRow = TblModifierBindingSource.Count
        ' .NET's grid follows the list to its new item; Mono's stayed on the copied row, so the
        ' copy was not kept on Save.
        DataGridView1.CurrentCell = DataGridView1(1, xRow - 1)
        xCurrentCellLocation = DataGridView1.CurrentCellAddress
        xCol = xCurrentCellLocation.X
        For col = 1 To xCopyArray.Count - 1
            If row > DataGridView1.ColumnCount - 1 Then
                Exit For
            End If
            If xRow > DataGridView1.Rows.Count - 1 Then
                Exit Sub
            End If
            ' Writes to the row above the new-row placeholder, which is the row AddNew created.
            ' Column 0, the id, is skipped.
            xCurrentCell = DataGridView1(col, (xRow - 1))
            xCurrentCell.Value = xCopyArray(col)
            xCurrentCell = Nothing
        Next
        ' The row written above (Mono's grid has no current row right after the add).
        Dim x3Row As DataGridViewRow = DataGridView1.Rows(xRow - 1)
        x3Row.Cells("TLogUserDataGridViewTextBoxColumn").Value = My.User.Name
        ' Date only here, while RowEnter stamps the full time with Now().
        x3Row.Cells("DLogDateDataGridViewTextBoxColumn").Value = Date.Today
        x3Row.Cells("TLogActivityDataGridViewTextBoxColumn").Value = "Add"
        xBusyCopy = False 'reset
        xIsNewRow = True
        DataGridView1.BeginEdit(True)
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim xLastPos As Integer
        xLastPos = DataGridView1.CurrentRow.Index
        ' SendKeys goes to whichever control holds focus; the grid's own Delete handling removes
        ' the row.
        SendKeys.Send("{Delete}")
    End Sub
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim Dgr As DataGridViewRow
        For Each Dgr In DataGridView1.Rows
            ' Any row showing a row-level error blocks the whole save. The placeholder row is
            ' ignored.
            If Dgr.ErrorText <> "" And Not (Dgr.IsNewRow) Then  'ERRORS
                MsgBox("Errors exist in the datagrid.  Correct these and try to save again")
                Exit Sub
            End If
        Next
        ' Validate commits the cell, and EndEdit commits the row. Only then does Update write
        ' inserts, updates and deletes. An exception here is not caught.
        Me.Validate()
        TblModifierBindingSource.EndEdit()
        ' Mono's grid adds a list row more than once for one entry on its new-row line; the extra
        ' rows stay empty and are dropped here.
        For Each drX As DataRow In DsTariffAdd.tblModifier.Select("tModifierCode IS NULL", "", DataViewRowState.Added)
            drX.Delete()
        Next
        Me.TblModifierTableAdapter.Update(Me.DsTariffAdd.tblModifier)
        xIsNewRow = False
        Me.Close()
    End Sub
    Private Sub TblModifierBindingSource_ListChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles TblModifierBindingSource.ListChanged
        'This event is called once the screen is loading. Therefor a 
        'check is required for a new row because new rows are treated slightly different
        'as they can still be edited until the change has been committed.
        'xIsnewRow variable is set in the datagridview row enter sub.
        ' This prevents changes to the log fields for an entry that has only been added.
        ' Mono's DataView reports each stamp below as a list change again: xStamping stops the loop.
        ' Mono's grid has no current row while it removes the one deleted with the Delete key.
        ' Another row's add, committed or copied, leaves an unchanged current row unstamped.
        If DsTariffAdd.HasChanges And Not (xIsNewRow) And Not xStamping And DataGridView1.CurrentRow IsNot Nothing AndAlso TypeOf DataGridView1.CurrentRow.DataBoundItem Is DataRowView AndAlso CType(DataGridView1.CurrentRow.DataBoundItem, DataRowView).Row.RowState = DataRowState.Modified Then
            xStamping = True
            ' Stamps the grid's current row, whatever row raised the list change.
            Dim x3Row As DataGridViewRow = DataGridView1.CurrentRow
            x3Row.Cells("TLogUserDataGridViewTextBoxColumn").Value = My.User.Name
            x3Row.Cells("DLogDateDataGridViewTextBoxColumn").Value = Date.Today
            x3Row.Cells("TLogActivityDataGridViewTextBoxColumn").Value = "Changed"
            xStamping = False
        End If
    End Sub
End Class
