' Lets a user browse one year's claim batches in a tree and edit, add or delete the error lines
' recorded against a chosen claim. PopulateTree1 and its two helpers rebuild the tree from its
' root after every change, and the one-letter Tag prefix on each node decides which buttons
' Tree1_AfterSelect enables. Button2 binds DataGridView1 to the claim's tblClaimErr rows; the
' grid's cell and row events then look up claim lines and error codes, save rows and adjust claim
' line amounts, and deleting a row recalculates the line's tariff amount before the row goes.
' Shared fields carry state between these handlers: xSel holds the claim's header id, xAddedRow a
' freshly added row, xChangedError the previous error code, and the grid's Tag a header id for the
' refill after a delete. Under Mono, extra handlers send row leaving, the Delete key and mouse
' clicks through the same code paths.
Imports iToothSharedCode
Imports System.Text.RegularExpressions

Public Class frmClaimEdit

    ''' <summary>
    ''' Holds the selected claim node's text, with the parentheses removed, split on '-'. Element 1
    ''' is therefore the claim header id with a leading space: "15 - (902)" becomes {"15 ", " 902"},
    ''' and "15 - (902) - *" adds a third element. Button2_Click sets it, and the error table fill
    ''' and the line number lookups in CellValidated and RowValidated read element 1.
    ''' </summary>
    Public xSel
    ''' <summary>
    ''' Button2_Click gives it a placeholder string. On every RowEnter it becomes the array of the
    ''' binding source's current row id and the entered row's first cell.
    ''' </summary>
    Private Shared xRowInfo
    ''' <summary>
    ''' A row whose RowState was Added when ListChanged last saw it as current. RowValidated takes
    ''' the line number and FK_ClaimDetailID from it instead of the current row, and then resets it
    ''' to Nothing.
    ''' </summary>
    Public xAddedRow As DataRow
    ''' <summary>
    ''' True until PopulateTree1 has filled ComboBox1 once. While it is True, the combo's
    ''' SelectedValueChanged handler does not rebuild the tree, so setting the preselected status
    ''' during the fill causes no nested rebuild.
    ''' </summary>
    Public xNewCombo As Boolean = True
    ''' <summary>
    ''' CellValidating writes the error code column's value here before an edit is committed.
    ''' RowValidated checks it against the overprice codes to decide whether to delete overprice
    ''' errors on the claim line.
    ''' </summary>
    Public xChangedError As String = String.Empty  'Used to store the current value of the error code when changed

    Const q As String = "'"
    Public dgvRowManagement_OldRow As Integer
    Public dgvRowManagement_CurRow As Integer

    ''' <summary>
    ''' Shows the current year in tbYear and builds the tree from a fresh root node; PopulateTree1
    ''' reads tbYear and restores the arrow cursor when it finishes.
    ''' </summary>
    Private Sub frmClaimEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        tbYear.Text = Year(Now).ToString
        ' Mono's grid adds list rows of its own through its new-row line (also when its list is
        ' refilled while the line shows), so there the line stays off.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then DataGridView1.AllowUserToAddRows = False
        Cursor = Cursors.WaitCursor
        Tree1.Nodes.Clear()
        Tree1.Nodes.Add(New TreeNode("Available Batches"))
        Dim tn As TreeNode = Tree1.Nodes(0)
        PopulateTree1(tn)
        tn.Expand()
    End Sub

    ''' <summary>
    ''' Adds a status node for each batch status found among batch numbers that start with the
    ''' tbYear text. Each status node gets a node per batch type, and the two SubNodes helpers add
    ''' the batches and claims beneath. The type query demands that tStatus equal both the row's
    ''' status and the combo's selected status, so only the selected status gets children: with
    ''' statuses Open and Posted and Posted selected, the Open node stays empty.
    ''' </summary>
    Private Sub PopulateTree1(ByRef inTreeNode As TreeNode)

        Dim ds As New DataSet
        Dim Row As DataRow
        Dim dt As DataTable
        Dim da As SqlClient.SqlDataAdapter
        Dim z As Integer

        ' @Year + '%' is a prefix match: a year text Y matches every tBatchNo that begins with Y.
        ' DISTINCT collapses the repeated statuses that the join to claim headers yields, one per
        ' claim.
        Dim str As String = "SELECT Distinct tblBatchSummary.tStatus From tblBatchSummary LEFT OUTER JOIN dbo.tblClaimHeader ON dbo.tblBatchSummary.tBatchNo = dbo.tblClaimHeader.tBatchNo Where tblBatchSummary.tBatchNo like @Year + '%'"
        Dim da1 As New SqlClient.SqlDataAdapter(str, My.Settings.conEMED)
        da1.SelectCommand.Parameters.AddWithValue("@Year", tbYear.Text)
        da1.Fill(ds, "BatchStatus")
        Dim i As Integer = ds.Tables("BatchStatus").Rows.Count
        dt = ds.Tables("BatchStatus")
        ' The combo is filled once, from the first year that has batches. Posted is preselected when
        ' present, otherwise the first status.
        If xNewCombo = True And dt.Rows.Count > 0 Then

            For Each Row In dt.Rows
                ComboBox1.Items.Add(Row(0))
                If Row(0).ToString = "Posted" Then
                    z = ComboBox1.Items.Count - 1
                End If
            Next
            ComboBox1.SelectedItem = ComboBox1.Items(z)
            ComboBox1.Refresh()
            xNewCombo = False
        End If

        For Each Row In dt.Rows
            Dim curValue As String = Row(0)
            Dim t As New TreeNode(curValue)
            inTreeNode.Nodes.Add(t)
            ' Tree1_AfterSelect reads only the one-letter prefix; S and T nodes change no buttons.
            t.Tag = "S" & Row(0)
            str = "Select Distinct tblBatchSummary.tBatchType, tblBatchSummary.tStatus from tblBatchSummary where tStatus = @Status and tblBatchSummary.tBatchNo like @Year + '%' and tstatus = @SelectedStatus"
            Dim da2 As New SqlClient.SqlDataAdapter(str, My.Settings.conEMED)
            da2.SelectCommand.Parameters.AddWithValue("@Status", Row(0))
            da2.SelectCommand.Parameters.AddWithValue("@Year", tbYear.Text)
            da2.SelectCommand.Parameters.AddWithValue("@SelectedStatus", ComboBox1.SelectedItem.ToString)
            ' Each Fill appends to the same BatchTypes table in ds, which is why it is cleared
            ' after each status. Without the clear, a status would also list the types of every
            ' earlier status.
            da2.Fill(ds, "BatchTypes")
            Dim dt1 As DataTable = ds.Tables("BatchTypes")
            For Each Row1 As DataRow In dt1.Rows
                Dim curValue1 As String = Row1(0)
                Dim t1 As New TreeNode(curValue1)
                t.Nodes.Add(t1)
                t1.Tag = "T" & Row1(0)
                PopulateTree1_SubNodes(Row(0), Row1(0), t1)
            Next
            ds.Tables("BatchTypes").Clear()
        Next
        ' Callers that set the wait cursor rely on this reset, which also runs when the year has
        ' no batches and both loops are skipped.
        Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Adds one node per batch with the given status and type whose number starts with the year
    ''' text, highest batch number first, and fills each with its claims.
    ''' </summary>
    Private Sub PopulateTree1_SubNodes(ByVal BatchStatus As String, ByVal BatchType As String, ByRef inTreeNode As TreeNode)

        Dim ds As New DataSet
        Dim Row As DataRow
        Dim dt As DataTable
        Dim da As SqlClient.SqlDataAdapter
        Dim SQLString As String
        Dim Xrecords As Integer

        Dim strStat As String = tbYear.Text
        SQLString = "SELECT Distinct tblBatchSummary.id, tblBatchSummary.tBatchNo From tblBatchSummary LEFT OUTER JOIN dbo.tblClaimHeader ON dbo.tblBatchSummary.tBatchNo = dbo.tblClaimHeader.tBatchNo WHERE   dbo.tblBatchSummary.tStatus = @Status AND tBatchType = @BatchType and tblBatchSummary.tBatchNo like @Year + '%' order by tblBatchSummary.tBatchNo Desc"
        da = New SqlClient.SqlDataAdapter(SQLString, My.Settings.conEMED)
        da.SelectCommand.Parameters.AddWithValue("@Status", BatchStatus)
        da.SelectCommand.Parameters.AddWithValue("@BatchType", BatchType)
        da.SelectCommand.Parameters.AddWithValue("@Year", strStat)
        da.Fill(ds, "BatchDetail")
        Xrecords = ds.Tables("BatchDetail").Rows.Count
        dt = ds.Tables("BatchDetail")

        For Each Row In dt.Rows
            Dim curValue As String = Row(1)
            Dim t2 As New TreeNode(curValue)
            inTreeNode.Nodes.Add(t2)
            ' The node text is tBatchNo and the tag is B plus the summary row id. Button3 and
            ' Button5 use the text, and the claim query below uses the id.
            t2.Tag = "B" & Row(0)
            PopulateTree1_SubNodes1(Row(0), t2)
        Next

    End Sub

    ''' <summary>
    ''' Adds a node per claim header in the batch. Convert(integer, tClaimNo) orders the claims
    ''' numerically, so claim 10 follows claim 9, and it needs every claim number in the batch to be
    ''' numeric. The Auth column is '*' when a joined tblPAHeader row for the same member and
    ''' treating practice has a PA_Number.
    ''' </summary>
    Private Sub PopulateTree1_SubNodes1(ByVal BatchID As Integer, ByRef inTreeNode As TreeNode)

        Dim ds As New DataSet
        Dim Row As DataRow
        Dim dt As DataTable
        Dim da As SqlClient.SqlDataAdapter
        Dim SQLString As String
        Dim Xrecords As Integer
        Dim strTemp As Object

        SQLString = "SELECT Distinct tblClaimHeader.id, tblClaimHeader.tClaimNo, tblClaimHeader.tMemberNo, Convert(integer,tblClaimHeader.tClaimNo) as nClaimNo," &
                    " CASE WHEN PA_Number IS NOT NULL THEN '*' END AS Auth" &
                    " FROM dbo.tblBatchSummary LEFT OUTER JOIN" &
                    " dbo.tblClaimHeader ON dbo.tblBatchSummary.tBatchNo = dbo.tblClaimHeader.tBatchNo LEFT OUTER JOIN" &
                    " dbo.tblPAHeader ON dbo.tblClaimHeader.tMemberNo = dbo.tblPAHeader.tMemberNo AND dbo.tblClaimHeader.tTreatingPracNo =" &
                    " dbo.tblPAHeader.tPracticeNo" &
                    " WHERE dbo.tblBatchSummary.id =" & BatchID & " Order By Convert(integer,tblClaimHeader.tClaimNo)"

        da = New SqlClient.SqlDataAdapter(SQLString, My.Settings.conEMED)
        da.Fill(ds, "ClaimDetail")
        Xrecords = ds.Tables("ClaimDetail").Rows.Count
        dt = ds.Tables("ClaimDetail")
        For Each Row In dt.Rows
            ' Row(4) is the Auth column. Claim 15 with header id 902 gives "15 - (902)", or "15 -
            ' (902) - *" when Auth is set; Button1, Button2 and Button3 all take this text apart
            ' by spaces, '-' and parentheses.
            If String.IsNullOrEmpty(Row(4).ToString) = True Then
                strTemp = Row(1) & " - (" & Row(0) & ")"
            Else
                strTemp = Row(1) & " - (" & Row(0) & ") - " & Row(4)
            End If
            Dim t As New TreeNode(strTemp)
            inTreeNode.Nodes.Add(t)
            ' Tag is C plus the claim header id.
            t.Tag = "C" & Row(0)
        Next

    End Sub

    ''' <summary>
    ''' Sets the buttons from the selected node's Tag prefix. Root, status and type nodes leave the
    ''' buttons and panel as they were.
    ''' </summary>
    Private Sub Tree1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles Tree1.AfterSelect
        Dim BatchStatus As String, BatchNo As String
        Dim strTagType As String = Tree1.SelectedNode.Tag
        Dim strNodeText As String = Tree1.SelectedNode.ToString
        Try
            ' Or evaluates every operand, so on the root node, whose Tag is Nothing, StartsWith
            ' throws and the catch below ends the handler.
            If String.IsNullOrEmpty(strTagType) Or strTagType.StartsWith("T") Or strTagType.StartsWith("S") Then
                Exit Sub
            End If
        Catch ex As NullReferenceException
            Exit Sub
        End Try
        If strTagType.StartsWith("C") Then
            ' A claim node sits under its batch, type and status nodes, so three Parent steps
            ' reach the status text. Claims in Closed batches can still be viewed and edited but
            ' not deleted.
            BatchStatus = Tree1.SelectedNode.Parent.Parent.Parent.Text
            Button1.Enabled = True
            Button2.Enabled = True
            Button3.Text = "Delete Claim"
            Button3.Enabled = True
            Button5.Visible = False
            If BatchStatus = "Closed" Then
                Button3.Enabled = False
            End If
        ElseIf strTagType.StartsWith("B") Then
            ' Button5 posts a batch and is offered only for Open batches; Closed batches cannot be
            ' deleted.
            BatchNo = Tree1.SelectedNode.Parent.Text
            BatchStatus = Tree1.SelectedNode.Parent.Parent.Text
            Button1.Enabled = False
            Button2.Enabled = False
            Button3.Text = "Delete Batch"
            Button3.Enabled = True
            If BatchStatus = "Open" Then
                Button5.Visible = True
            Else
                Button5.Visible = False
            End If
            If BatchStatus = "Closed" Then
                Button3.Enabled = False
            End If
        End If
        ' Only claim nodes whose Auth column is set carry '*', and Label1 signals it.
        If strNodeText.Contains("*") = True Then
            Label1.Visible = True
        Else
            Label1.Visible = False
        End If
        Panel1.Visible = True
        ' CellValidated pastes clipboard text into a row once its line number is accepted.
        ' Clearing the clipboard here stops text copied earlier from being pasted into the newly
        ' selected claim's rows.
        My.Computer.Clipboard.Clear()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim frmClaimViewer As New frmClaimViewer
        Dim zBatchNo As String
        Dim zMemberNo, tempStr, tempArray() As String

        frmClaimViewer.Tag = "1"
        ' A claim node's parent is its batch, whose text is tBatchNo. The value given as zMemberNo
        ' is the first space-separated word of the claim node text, which SubNodes1 writes as
        ' tClaimNo.
        zBatchNo = Tree1.SelectedNode.Parent.Text
        frmClaimViewer.zBatchNo = zBatchNo
        tempStr = Tree1.SelectedNode.Text
        zMemberNo = tempStr
        tempArray = zMemberNo.Split(" ")
        zMemberNo = tempArray(0).ToString
        frmClaimViewer.zMemberNo = zMemberNo

        frmClaimViewer.Show()

    End Sub

    ''' <summary>
    ''' Loads the selected claim's error rows into the grid, keyed by the header id in xSel(1), and
    ''' starts a row when there are none.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim strBatchNo As String = Tree1.SelectedNode.Parent.Text
        Dim strNodeText As String = Tree1.SelectedNode.Text
        strNodeText = strNodeText.Replace("(", "")
        strNodeText = strNodeText.Replace(")", "")
        xSel = strNodeText.Split("-")

        ' Clearing first keeps rows of a previously shown claim out of the table the grid is bound
        ' to.
        If DsClaims.tblClaimErr.Rows.Count > 0 Then
            DsClaims.tblClaimErr.Clear()
        End If

        TblClaimErrTableAdapter.FillByErrTar(DsClaims.tblClaimErr, xSel(1))
        ' Sorting by nLineNo orders the rows by claim line.
        TblClaimErrBindingSource.Sort = "nLineNo"
        ' These columns are bound by name at run time, so the grid shows tTariffCode, nLineNo and
        ' tFlagModifier from the filled table.
        DataGridView1.Columns("tTariffCode").DataPropertyName = "tTariffCode"
        DataGridView1.Columns("nLineNo").DataPropertyName = "nLineNo"
        DataGridView1.Columns("tModifierFlag").DataPropertyName = "tFlagModifier"
        DataGridView1.Refresh()
        DataGridView1.Visible = True
        ' When the claim has no error rows yet, GridAddNew is handed the binding source and grid.
        ' The first cell of row 0 is then made current, so entry begins with the line number.
        If TblClaimErrBindingSource.Count = 0 Then
            xRowInfo = "Something"
            GridAddNew(TblClaimErrBindingSource, DataGridView1)

            DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
            DataGridView1.CurrentCell.Selected = True
        End If

    End Sub

    ''' <summary>
    ''' Hides the grid and panel whenever the tree takes focus. Tree1_AfterSelect shows the panel
    ''' again, and Button2 shows the grid.
    ''' </summary>
    Private Sub Tree1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tree1.Enter
        Try
            DataGridView1.Visible = False
            Panel1.Visible = False
        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the delete that matches the caption set in Tree1_AfterSelect: either the selected batch
    ''' with all its claims, or one claim. The tree is rebuilt afterwards.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim numAffected As Integer
        Dim sqlStr As String
        Dim conErr As New SqlClient.SqlConnection(My.Settings.conEMED)
        Dim SQLCmd As New SqlClient.SqlCommand(String.Empty, conErr)
        Dim strMsg As String = String.Empty

        If Button3.Text = "Delete Batch" Then
            Dim msgIndex As Integer = MsgBox("Are you sure - Please remember the whole batch will be deleted with all claims attached to the batch", MsgBoxStyle.YesNo, "I-Tooth Delete Confirmation")
            ' 6 is the Yes result of MsgBox; for a batch node the node text is its tBatchNo.
            If msgIndex = 6 Then
                'Deleting of the Batch
                Dim strBatchNo As String = Tree1.SelectedNode.Text
                SQLCmd.Parameters.Clear()
                SQLCmd.Parameters.AddWithValue("@BatchNo", strBatchNo)
                conErr.Open()
                sqlStr = "Delete from tblBatchDetails where tBatchNo = @BatchNo"
                SQLCmd.CommandText = sqlStr
                numAffected = SQLCmd.ExecuteNonQuery()

                sqlStr = "Delete from tblBatchSummary where tBatchNo = @BatchNo"
                SQLCmd.CommandText = sqlStr
                numAffected = SQLCmd.ExecuteNonQuery()

                ' Claim details and claim errors are found through tblClaimHeader by batch number,
                ' so the headers must be deleted last. Deleting them earlier would leave these
                ' EXISTS subqueries matching nothing.
                sqlStr = "Delete from tblClaimDetail Where exists (Select * from tblClaimHeader Where id = tblClaimDetail.FK_HeaderID and tBatchNo=@BatchNo)"
                SQLCmd.CommandText = sqlStr
                numAffected = SQLCmd.ExecuteNonQuery()

                sqlStr = "Delete from tblClaimErr Where exists (Select * from tblClaimHeader Where id = tblClaimErr.FK_ClaimHeaderID and tBatchNo=@BatchNo)"
                SQLCmd.CommandText = sqlStr
                numAffected = SQLCmd.ExecuteNonQuery()

                sqlStr = "Delete from tblClaimHeader where tBatchNo = @BatchNo"
                SQLCmd.CommandText = sqlStr
                numAffected = SQLCmd.ExecuteNonQuery()

                conErr.Close()
                ' numAffected holds only the last statement's count, the number of deleted claim
                ' headers.
                MsgBox(numAffected & " Claims deleted")
                Tree1.Nodes.Clear()
                Tree1.Nodes.Add(New TreeNode("Available Batches"))

                Dim tn As TreeNode = Tree1.Nodes(0)
                PopulateTree1(tn)
                tn.Expand()
                Tree1.Update()
            End If
        End If
        If Button3.Text = "Delete Claim" Then
            Dim msgIndex As Integer = MsgBox("Are you sure - The claim will be deleted in its entirity", MsgBoxStyle.YesNo, "I-Tooth Delete Confirmation")
            If msgIndex = 6 Then
                Dim strClaimNo As String = Tree1.SelectedNode.Text
                ' The claim number is the first space-separated word of the node text, as written
                ' by SubNodes1; the batch is the parent node's text.
                strClaimNo = strClaimNo.Split(" ")(0)
                Dim strBatchNo As String = Tree1.SelectedNode.Parent.Text
                SQLCmd.Parameters.Clear()
                SQLCmd.Parameters.AddWithValue("@ClaimNo", strClaimNo)
                SQLCmd.Parameters.AddWithValue("@BatchNo", strBatchNo)
                conErr.Open()
                ' Same order as the batch delete: lines and errors go first, while the header they
                ' are found through still exists, and the header goes last.
                sqlStr = "Delete from tblClaimDetail Where exists (Select * from tblClaimHeader Where id = tblClaimDetail.FK_HeaderID and tClaimNo=@ClaimNo AND tBatchNo = @BatchNo)"
                SQLCmd.CommandText = sqlStr
                numAffected = SQLCmd.ExecuteNonQuery()
                ' Captured now because the later statements overwrite numAffected.
                strMsg = numAffected & " claim lines was deleted"

                sqlStr = "Delete from tblClaimErr Where exists (Select * from tblClaimHeader Where id = tblClaimErr.FK_ClaimHeaderID and tClaimNo=@ClaimNo AND tBatchNo = @BatchNo)"
                SQLCmd.CommandText = sqlStr
                numAffected = SQLCmd.ExecuteNonQuery()

                sqlStr = "Delete from tblClaimHeader where tBatchNo = @BatchNo and tClaimNo=@ClaimNo"
                SQLCmd.CommandText = sqlStr
                numAffected = SQLCmd.ExecuteNonQuery()

                'Reopen the Batch fro processing again
                sqlStr = "Update tblBatchSummary Set tStatus = 'Open' where tBatchNo = @BatchNo"
                SQLCmd.CommandText = sqlStr
                numAffected = SQLCmd.ExecuteNonQuery()

                conErr.Close()
                MsgBox(strMsg & " and Batch " & strBatchNo & " opened")

                ' The whole tree is rebuilt from the database, so the deleted claim disappears and
                ' the batch shows under its new status.
                Tree1.Nodes.Clear()
                Tree1.Nodes.Add(New TreeNode("Available Batches"))

                Dim tn As TreeNode = Tree1.Nodes(0)
                PopulateTree1(tn)
                tn.Expand()
                Tree1.Update()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs after a cell loses focus. While the line number column is being edited, the number is
    ''' looked up as a line of the selected claim to fill the row's keys and log fields. The error
    ''' code column is checked and described from tblValueList, and the text in column 9 is
    ''' length-checked.
    ''' </summary>
    Private Sub DataGridView1_CellValidated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValidated
        Dim crntCell As DataGridViewCell = DataGridView1.CurrentCell
        Dim crntRow As DataGridViewRow = DataGridView1.CurrentRow
        Dim lastRowIndex As Integer = sender.currentrow.index

        If crntCell.ColumnIndex = 0 And crntCell.Selected = True And crntCell.IsInEditMode = True Then
            Dim tmpInfo As Object
            ' The lookup is keyed on FK_HeaderID = xSel(1) and the typed nLineNo. Field 2 of the
            ' result goes into the next column, field 3 into the claim detail id cell and field 0
            ' into the header id cell. An empty result means the claim has no such line.
            Dim strItem As String = MySundryCodeClass.MNS(MySundryCodeClass.bdQuickFind(My.Settings.conEMED, "FK_HeaderID", xSel(1), "tblClaimDetail", "nLineNo", MySundryCodeClass.MNS(crntCell.EditedFormattedValue), "tTariffCode", "id"))
            If Len(strItem) > 0 Then
                tmpInfo = strItem.Split("|")
                DataGridView1.CurrentRow.Cells(crntCell.ColumnIndex + 1).Value = tmpInfo(2)
                DataGridView1.CurrentRow.Cells("FKCLaimDetailIDDataGridViewTextBoxColumn").Value = tmpInfo(3)
                DataGridView1.CurrentRow.Cells("FKCLaimHeaderIDDataGridViewTextBoxColumn").Value = tmpInfo(0)
                ' Every accepted line number stamps the row with the current time, user and
                ' machine.
                DataGridView1.CurrentRow.Cells("DLogDateDataGridViewTextBoxColumn").Value = Now()
                DataGridView1.CurrentRow.Cells("TLogUserDataGridViewTextBoxColumn").Value = My.User.Name
                DataGridView1.CurrentRow.Cells("TLogMachineDataGridViewTextBoxColumn").Value = My.Computer.Name
                'Lets now see if there is a Full or partial clipboard paste underway
                Dim Clipboard As String = String.Empty
                Dim strColumns() As String
                Dim strSingleItem As String
                Dim msg As String
                Dim ColPos As Integer
                Dim DimCtr As Integer

                ''''''''''''''''''
                'Paste from Excel Code assumes order of columns as listed by the DataGridView and ends when the length of the column list is reached.
                '''''''''''''''''
                Clipboard = My.Computer.Clipboard.GetText()
                strColumns = Clipboard.Split(Environment.NewLine)
                ' Ctrl+C writes each cell's text followed by a line break, so its split gives one
                ' more piece than the grid has columns, and the last piece is empty: 12 columns
                ' give 13 pieces. Only text of that shape is pasted, and only while the grid has
                ' focus.
                If DataGridView1.Focused = True And DataGridView1.ColumnCount = strColumns.Length - 1 Then
                    For ColPos = 0 To strColumns.Length - 2  '-1 to account for the base 0 index and -1 to account for the extra vblf element
                        Try
                            strSingleItem = Trim(strColumns(ColPos))
                            ' A piece that begins with a control character, such as a line feed
                            ' left from a line break, loses that first character. An empty piece
                            ' makes Chars(0) throw, and the Catch reports it.
                            If Char.IsControl(strColumns(ColPos).Chars(0)) Then
                                strSingleItem = strSingleItem.Substring(1)
                            End If
                            ' A cell is filled only when it is still DBNull, is writable and gets
                            ' a non-empty piece, so the keys and log fields set above from the
                            ' lookup are kept.
                            If IsDBNull(DataGridView1.CurrentRow.Cells(ColPos).Value) = True Then
                                If DataGridView1.CurrentRow.Cells(ColPos).ReadOnly = False And String.IsNullOrEmpty(strSingleItem) = False Then
                                    DataGridView1.CurrentRow.Cells(ColPos).Value = strSingleItem
                                End If
                            End If
                        Catch ex As Exception
                            MessageBox.Show(ex.Message)
                        End Try
                    Next
                    ' Commits the pasted values to the binding source's current row.
                    TblClaimErrBindingSource.EndEdit()
                End If
            Else
                ' The new-row line is left alone. For any other row, an unknown line number marks
                ' the row with error text, and the row is removed from the binding source.
                If sender.currentrow.isnewRow = False Then
                    crntRow.ErrorText = "The line number entered is not valid for this claim"
                    MsgBox("The line number entered is not valid for this claim", MsgBoxStyle.Information, "I-Tooth Error Messages")
                    ' Mono's grid commits the cell only after CellValidated, so there the row goes once it has.
                    If Type.GetType("Mono.Runtime") Is Nothing Then TblClaimErrBindingSource.RemoveCurrent() Else BeginInvoke(New MethodInvoker(AddressOf TblClaimErrBindingSource.RemoveCurrent))
                End If
            End If
        End If
        If crntCell.ColumnIndex = 6 Then
            Dim strErrText() As String
            Dim strTmp As String
            ' These two codes cannot be typed by hand. CancelEdit restores the cell's previous
            ' value, and the lookup is skipped.
            If crntCell.EditedFormattedValue.ToString = "585" Or crntCell.EditedFormattedValue.ToString = "526" Then
                MsgBox("Not allowed to use these codes on manual changes - Delete the line and it will calculate automatically")
                DataGridView1.CancelEdit()
                Exit Sub
            End If

            ' Keyed on tDes1 = the typed code and tDes2 = "Msg". When more than one field comes
            ' back, field 2 goes into cells 8 and 9, and the first two characters of field 3
            ' become tErrType: field 3 "SL - Claim overcharged" gives "SL". Field 3 must therefore
            ' be at least two characters long.
            strTmp = MySundryCodeClass.bdQuickFind(My.Settings.conEMED, "tDes1", crntCell.EditedFormattedValue.ToString, "tblValueList", "tDes2", "Msg", "tValue", "tDescriptor")
            strErrText = strTmp.Split("|")
            If strErrText.Length > 1 Then
                DataGridView1.CurrentRow.Cells(8).Value = strErrText(2)
                DataGridView1.CurrentRow.Cells(9).Value = strErrText(2)
                DataGridView1.CurrentRow.Cells("tErrType").Value = strErrText(3).ToString.Substring(0, 2)
            Else
                DataGridView1.CurrentRow.Cells(8).Value = String.Empty
                DataGridView1.CurrentRow.Cells(9).Value = String.Empty
                ' After the warning, an unknown code is still kept, with blank texts and type CR.
                DataGridView1.CurrentRow.Cells("tErrType").Value = "CR"
                MsgBox("Error code not registered and might be invalid")
            End If
        End If
        If crntCell.ColumnIndex = 9 Then
            ' Text of 50 or more characters only gets a cell error mark; the value itself is kept.
            If Len(crntCell.EditedFormattedValue.ToString) > 49 Then
                DataGridView1.CurrentCell.ErrorText = "The text in the column must not exeed 50 characters"
            Else
                DataGridView1.CurrentCell.ErrorText = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ctrl+C copies and Ctrl+V pastes the whole current row as one cell value per line, in column
    ''' order. Every other key leaves the handler at once.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.C And e.Control = True Then
            If DataGridView1.GetCellCount(DataGridViewElementStates.Selected) > 0 Then
                ' EndEdit runs first so that a cell being edited has its value committed before it
                ' is copied or overwritten.
                DataGridView1.EndEdit()
                If DataGridView1.Focused = True Then
                    e.SuppressKeyPress = True
                    Dim Clips As System.Text.StringBuilder = New System.Text.StringBuilder()
                    For colpos As Integer = 0 To DataGridView1.ColumnCount - 1
                        ' Every cell of the current row is written, not just the selected cells,
                        ' each followed by a line break. CellValidated and Ctrl+V read this format
                        ' back.
                        Clips.Append(Me.DataGridView1.CurrentRow.Cells(colpos).Value.ToString & System.Environment.NewLine)
                    Next
                    My.Computer.Clipboard.SetText(Clips.ToString())
                End If
            End If

        ElseIf e.KeyCode = Keys.V And e.Control = True Then
            Dim Clipboard As String = String.Empty
            Dim strColumns() As String
            Dim strSingleItem As String
            Dim msg As String
            Dim ColPos As Integer
            DataGridView1.EndEdit()
            If DataGridView1.Focused = True Then
                e.SuppressKeyPress = True
                ''''''''''''''''''
                'Paste from Excel Code
                '''''''''''''''''
                Clipboard = My.Computer.Clipboard.GetText()
                strColumns = Clipboard.Split(Environment.NewLine)
                ' Unlike the paste in CellValidated, this one overwrites any writable cell that
                ' gets a non-empty piece, and it does not require the piece count to match the
                ' columns. A piece beyond the last column fails in Cells, and the Catch reports
                ' it.
                For ColPos = 0 To strColumns.Length - 2  '-1 to account for the base 0 index and -1 to account for the extra vblf element
                    Try
                        strSingleItem = Trim(strColumns(ColPos))
                        If Char.IsControl(strColumns(ColPos).Chars(0)) Then
                            strSingleItem = strSingleItem.Substring(1)
                        End If
                        If DataGridView1.CurrentRow.Cells(ColPos).ReadOnly = False And String.IsNullOrEmpty(strSingleItem) = False Then
                            DataGridView1.CurrentRow.Cells(ColPos).Value = strSingleItem
                        End If
                    Catch ex As Exception
                        MessageBox.Show(ex.Message)
                    End Try
                Next
                ' Commits the pasted values to the binding source's current row.
                TblClaimErrBindingSource.EndEdit()
            End If
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Runs when a row becomes current; a grid without a current row is ignored.
    ''' </summary>
    Private Sub DataGridView1_RowEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.RowEnter
        If sender.currentrow Is Nothing Then
            Exit Sub
        End If
        'Using the FK_ClaimDetailId and nLineNo collect claimLine data from ….. to auto fill new row information
        Dim info As String = TblClaimErrBindingSource.Current.row.item("id")
        Dim crntRowIndex As Integer = DataGridView1.CurrentRow.Index - 1
        ' The id comes from the binding source's current row, and the first cell from the row
        ' being entered; both are joined with '|' and then split back into xRowInfo.
        info = info & "|" & DataGridView1.Rows(e.RowIndex).Cells(0).Value
        Dim crntCellstate As DataGridViewElementStates = DataGridView1.CurrentRow.State
        xRowInfo = info.Split("|")
    End Sub

    ''' <summary>
    ''' Handles a grid data error. If either key read fails, the grid's own exception is thrown
    ''' again; otherwise only the message is shown, and the grid does not raise its exception.
    ''' </summary>
    Private Sub DataGridView1_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        Dim CrRClLiID, CrRClDeID As Integer

        Try
            CrRClLiID = TblClaimErrBindingSource.Current.item("FK_ClaimDetailID")
            CrRClDeID = CInt(DataGridView1.CurrentRow.Cells("FKCLaimDetailIDDataGridViewTextBoxColumn").Value)
        Catch ex As Exception
            Throw e.Exception
        End Try
        MsgBox("Ooops - The system encountered a Data Error - See Details below - " & e.Exception.Message.ToString)

    End Sub

    ''' <summary>
    ''' After confirmation, sets the selected batch's status to Posted, using the node text as
    ''' tBatchNo. The tree is rebuilt whether or not the user confirmed.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim numAffected As Integer
        Dim sqlStr As String
        Dim conErr As New SqlClient.SqlConnection(My.Settings.conEMED)
        Dim SQLCmd As New SqlClient.SqlCommand(String.Empty, conErr)
        Dim strMsg As String = String.Empty

        'Moving the batch to Posted
        Dim msgIndex As Integer = MsgBox("Are you sure - Please remember that once moved it can be closed and further changes can not be made", MsgBoxStyle.YesNo, "I-Tooth Posted Confirmation")
        If msgIndex = 6 Then
            Dim strBatchNo As String = Tree1.SelectedNode.Text
            conErr.Open()
            sqlStr = "Update tblBatchSummary Set tStatus = 'Posted' where tBatchNo = @BatchNo"
            SQLCmd.CommandText = sqlStr
            SQLCmd.Parameters.AddWithValue("@BatchNo", strBatchNo)
            numAffected = SQLCmd.ExecuteNonQuery()
        End If

        ' On the No path the connection was never opened, and Close on it does nothing.
        conErr.Close()

        Tree1.Nodes.Clear()
        Tree1.Nodes.Add(New TreeNode("Available Batches"))

        Dim tn As TreeNode = Tree1.Nodes(0)
        PopulateTree1(tn)
        tn.Expand()
        Tree1.Update()
    End Sub

    ''' <summary>
    ''' Rebuilds the tree for the year typed into tbYear once it passes validation. ComboBox1 is not
    ''' refilled because xNewCombo is already False, so the status list stays as first loaded.
    ''' </summary>
    Private Sub tbYear_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbYear.Validated
        Cursor = Cursors.WaitCursor
        Tree1.Nodes.Clear()
        Tree1.Nodes.Add(New TreeNode("Available Batches"))
        Dim tn As TreeNode = Tree1.Nodes(0)
        PopulateTree1(tn)
        tn.Expand()
    End Sub

    ''' <summary>
    ''' Handles a user deleting an error row, before the grid removes it. It recalculates the tariff
    ''' amount for the error's claim line, corrects the line's benefit and member amounts, and may
    ''' log an overprice error in the deleted one's place. It then deletes the error row in the
    ''' database by id and leaves the claim header id in the grid's Tag for RowsRemoved. Setting
    ''' e.Cancel keeps the row in the grid.
    ''' </summary>
    Private Sub DataGridView1_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles DataGridView1.UserDeletingRow
        Const tblClaimErr As String = "tblClaimErr"
        Dim sqlStr, sqlStr1 As String
        Dim strTemp As String
        Dim conErr As SqlClient.SqlConnection
        Dim SQLCmd, SQLCmd1 As SqlClient.SqlCommand
        Dim numAffected As Integer
        Dim DelID, ClaimHeaderID, ClaimDetailID As Integer
        Dim strModifier As String
        Dim AddErr As String = String.Empty
        Dim ProbID As Integer

        ' The ids and the tariff code come from the grid row by column name and must hold numbers
        ' for these Integer assignments.
        DelID = e.Row.Cells("IdDataGridViewTextBoxColumn").Value
        ClaimHeaderID = e.Row.Cells("FKClaimHeaderIDDataGridViewTextBoxColumn").Value
        ClaimDetailID = e.Row.Cells("FKCLaimDetailIDDataGridViewTextBoxColumn").Value
        strModifier = e.Row.Cells("tModifierFlag").Value.ToString
        Dim TariffCode As Integer = e.Row.Cells("tTariffCode").Value

        ' From the header, the code uses field 1 as the scheme id and field 2 as the treating
        ' practice number; these key the scheme and practice lookups below.
        Dim strPracticeDetails As String = MySundryCodeClass.bdQuickFind(My.Settings.conEMED, "id", ClaimHeaderID, "tblClaimHeader", String.Empty, String.Empty, "FK_SchemeID", "tTreatingPracNo")
        Dim strArrayClaimHeader() As String = strPracticeDetails.Split("|")

        ' From the claim line, field 1 is the service date and field 2 the line amount.
        Dim strClaimLineDetails As String = MySundryCodeClass.bdQuickFind(My.Settings.conEMED, "id", ClaimDetailID, "tblClaimDetail", String.Empty, String.Empty, "dServIn", "tLineAmt")
        Dim strArrayClaimLine() As String = strClaimLineDetails.Split("|")

        ' Field 1 of the practice row is passed on as the discipline.
        Dim strMHCPDetails As String = MySundryCodeClass.bdQuickFind(My.Settings.conEMED, "nPracNo", strArrayClaimHeader(2), "tblMHCP", String.Empty, String.Empty, "FK_Values_Dicipline", Nothing)
        Dim strArrayMHCP() As String = strMHCPDetails.Split("|")

        ' Field 1 is the scheme code, passed to the network check and compared with "12". Field 2
        ' is the scheme's overprice code, used as the error to log.
        Dim strSchemeDetails As String = MySundryCodeClass.bdQuickFind(My.Settings.conEMED, "id", strArrayClaimHeader(1), "tblSchemeTable", String.Empty, String.Empty, "tSchemeCode", "tOverPriceCode")
        Dim strArraySchemeDetails() As String = strSchemeDetails.Split("|")

        Dim StrModifierPercentFirst As String = String.Empty
        Dim StrModifierPercentSecond As String = String.Empty

        If strModifier = "Y" Then
            ' For modifier lines, fields 1 and 2 of the claim line's modifier columns become the
            ' two percent strings handed to doModifiercalc.
            Dim strModifier1 As String = MySundryCodeClass.bdQuickFind(My.Settings.conEMED, "id", ClaimDetailID, "tblClaimDetail", String.Empty, String.Empty, "tModifier", "FK_tblModifierID")
            Dim strModifier2() As String = strModifier1.Split("|")
            StrModifierPercentFirst = strModifier2(1)
            StrModifierPercentSecond = strModifier2(2)
        End If

        ' The service date text is converted to a Date and passed to the tariff calculations
        ' formatted as dd-MMM-yyyy.
        Dim datClaimDetailDateofService As Date = strArrayClaimLine(1)
        Dim strTreatingPracNetwork As String = iToothSharedCode.TariffCalcs.CheckNetworkPractice(My.Settings.conEMED, strArrayClaimHeader(2).ToString, datClaimDetailDateofService.ToString("dd-MMM-yyyy"), strArraySchemeDetails(1).ToString)

        Dim nClaimamount As Double = iToothSharedCode.TariffCalcs.CalcTariffAmt(My.Settings.conEMED, TariffCode, datClaimDetailDateofService.ToString("dd-MMM-yyyy"), strArrayMHCP(1).ToString, strArrayClaimLine(2), 1, strTreatingPracNetwork, True)

        'Query to see that there exist another error other than the one that is being deleted matching the same claimline
        strTemp = "Select Count(id) from " & tblClaimErr & " Where FK_ClaimDetailID = " & ClaimDetailID & " Group by FK_ClaimDetailId"
        conErr = New SqlClient.SqlConnection(My.Settings.conEMED)
        SQLCmd = New SqlClient.SqlCommand(strTemp, conErr)

        conErr.Open()
        Dim count As Integer
        ' With GROUP BY, a line without errors returns no row, and ExecuteScalar's Nothing
        ' converts to 0. A count of 1 means the row being deleted is the line's only error.
        count = SQLCmd.ExecuteScalar()
        conErr.Close()

        ' The modifier flag chooses between a direct tariff amount (N) and a modifier calculation
        ' (Y); any other flag runs neither branch.
        Select Case strModifier
            Case "N"
                Try
                    ' Amounts are reworked only when the error being deleted is the line's last
                    ' one; otherwise the line keeps its current amounts.
                    If count = 1 Then
                        ' The value -99 from CalcTariffAmt takes the Else branch below instead of
                        ' an amount update.
                        If Len(nClaimamount) > 0 And nClaimamount <> "-99" Then
                            Dim decClaimAmount As Decimal = Decimal.Parse(nClaimamount)
                            Dim decClaimLineAmount As Decimal = Decimal.Parse(strArrayClaimLine(2).ToString)
                            ' The benefit is capped at the line amount, and the member pays the
                            ' rest. An amount of 350 on a line of 400 gives benefit 350 and member
                            ' 50; an amount of 450 gives benefit 400 and member 0.
                            If decClaimAmount > decClaimLineAmount Then decClaimAmount = decClaimLineAmount
                            strTemp = "Update tblClaimDetail Set nLineAmt_Benefit = @Benefit, nLineAmt_Member = @Member Where id = @DetailID"
                            conErr = New SqlClient.SqlConnection(My.Settings.conEMED)
                            SQLCmd = New SqlClient.SqlCommand(strTemp, conErr)
                            SQLCmd.Parameters.AddWithValue("@Benefit", decClaimAmount)
                            SQLCmd.Parameters.AddWithValue("@Member", decClaimLineAmount - decClaimAmount)
                            SQLCmd.Parameters.AddWithValue("@DetailID", ClaimDetailID)
                            conErr.Open()
                            SQLCmd.ExecuteNonQuery()
                            MsgBox("Row deleted and accepted tariff amount updated to R" & nClaimamount)
                            ' An overprice error is logged only when the line was charged more
                            ' than the allowed amount and the service date or scheme code meets
                            ' the condition.
                            If decClaimLineAmount > decClaimAmount Then
                                If CDate(strArrayClaimLine(1)) > "2013-09-01" Or (strArraySchemeDetails(1) = "12") Then    ' Agreed fees applicable after  Sept 2013
                                    Dim StrSqlInsert As String = Nothing
                                    Dim tDescriptor As String = "SL - Claim overcharged - Agreed rates allowed"

                                    ' A scheme without an overprice code logs no error: the
                                    ' connection is closed and the error row is still deleted.
                                    If Not String.IsNullOrEmpty(strArraySchemeDetails(2).ToString) Then AddErr = strArraySchemeDetails(2) Else conErr.Close() : GoTo DeleteErrorRow
                                    Dim DateOfProcessing As String = String.Empty
                                    ' The error code is looked up in tblValueList. Field 1 becomes
                                    ' ProbID and field 2 the stored reason, or 0 and empty when
                                    ' nothing matches. A non-numeric field 1 makes Integer.Parse
                                    ' throw, and the outer Catch turns that into a cancelled
                                    ' delete.
                                    Dim strErr As String = MySundryCodeClass.bdQuickFind(My.Settings.conEMED, "tDes1", AddErr, "tblValueList", String.Empty, String.Empty, "id", "tValue")
                                    Dim strArr() As String = strErr.Split("|")
                                    If Len(strErr) > 0 Then
                                        DateOfProcessing = strArr(2).ToString
                                        ProbID = Integer.Parse(strArr(1).ToString)
                                    Else
                                        DateOfProcessing = ""
                                        ProbID = 0
                                    End If
                                    Dim DateInserted As String = String.Format("{0:MM/dd/yyyy HH:mm:ss:fff}", Now)
                                    ' The insert lists its values by position, so it relies on
                                    ' tblClaimErr's column order. The log date is sent as text in
                                    ' MM/dd/yyyy HH:mm:ss:fff form.
                                    StrSqlInsert = "Insert into tblClaimErr Values(@HeaderID,@DetailID,@ProbID,@ErrCode,0,@ErrReason, @ErrMsg,@LogDate,'ClmEdit',@Machine,'SL')"
                                    ' Reuses conErr, which is still open from the amount update
                                    ' above.
                                    Dim SQLCmdInsert As New SqlClient.SqlCommand(StrSqlInsert, conErr)
                                    SQLCmdInsert.Parameters.AddWithValue("@HeaderID", ClaimHeaderID)
                                    SQLCmdInsert.Parameters.AddWithValue("@DetailID", ClaimDetailID)
                                    SQLCmdInsert.Parameters.AddWithValue("@ProbID", ProbID)
                                    SQLCmdInsert.Parameters.AddWithValue("@ErrCode", AddErr)
                                    SQLCmdInsert.Parameters.AddWithValue("@ErrReason", DateOfProcessing)
                                    SQLCmdInsert.Parameters.AddWithValue("@ErrMsg", tDescriptor)
                                    SQLCmdInsert.Parameters.AddWithValue("@LogDate", DateInserted)
                                    SQLCmdInsert.Parameters.AddWithValue("@Machine", My.Computer.Name.ToString)
                                    SQLCmdInsert.ExecuteNonQuery()
                                    conErr.Close()
                                End If
                            End If
                        Else
                            ' For the value -99 on scheme "12", error 545 of type CR is logged on
                            ' a new connection. Its ProbID and reason are found the same way as
                            ' above.
                            If nClaimamount = "-99" And strArraySchemeDetails(1) = "12" Then
                                Dim TmpIns As String = Nothing          'temporary insert holder
                                Dim txterror As String = "Tariff not part of the agreed list for this option"
                                AddErr = "545"
                                Dim datProcces As String = String.Empty
                                Dim conErr1 As New SqlClient.SqlConnection(My.Settings.conEMED)
                                conErr1.Open()
                                Dim strErr As String = MySundryCodeClass.bdQuickFind(My.Settings.conEMED, "tDes1", AddErr, "tblValueList", String.Empty, String.Empty, "id", "tValue")
                                Dim strArr() As String = strErr.Split("|")
                                If Len(strErr) > 0 Then
                                    datProcces = strArr(2).ToString
                                    ProbID = Integer.Parse(strArr(1).ToString)
                                Else
                                    datProcces = ""
                                    ProbID = 0
                                End If

                                Dim DateInserted As String = String.Format("{0:MM/dd/yyyy HH:mm:ss:fff}", Now)
                                TmpIns = "Insert into tblClaimErr Values(@HeaderID,@DetailID,@ProbID,@ErrCode,0,@ErrReason, @ErrMsg,@LogDate,'ClmEdit',@Machine,'CR')"
                                Dim cmdTmpIns As New SqlClient.SqlCommand(TmpIns, conErr1)
                                cmdTmpIns.Parameters.AddWithValue("@HeaderID", ClaimHeaderID)
                                cmdTmpIns.Parameters.AddWithValue("@DetailID", ClaimDetailID)
                                cmdTmpIns.Parameters.AddWithValue("@ProbID", ProbID)
                                cmdTmpIns.Parameters.AddWithValue("@ErrCode", AddErr)
                                cmdTmpIns.Parameters.AddWithValue("@ErrReason", datProcces)
                                cmdTmpIns.Parameters.AddWithValue("@ErrMsg", txterror)
                                cmdTmpIns.Parameters.AddWithValue("@LogDate", DateInserted)
                                cmdTmpIns.Parameters.AddWithValue("@Machine", My.Computer.Name.ToString)
                                cmdTmpIns.ExecuteNonQuery()
                                conErr1.Close()
                            End If
                        End If
                    Else
                        MsgBox("Row deleted - No update required")
                    End If
' Reached both by falling through and by the GoTo above. A failure of DeletebiID only shows its
' message and does not cancel the removal.
DeleteErrorRow:
                    Try
                        TblClaimErrTableAdapter.DeletebiID(DelID)
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                    ' The Tag, and with it the refill in RowsRemoved, is set only when exactly one
                    ' row is selected.
                    If DataGridView1.SelectedRows.Count - 1 = 0 Then
                        DataGridView1.Tag = ClaimHeaderID.ToString
                    End If
                Catch ex As Exception
                    MsgBox("Could not delete the row due to the following error - " & vbCrLf & ex.Message)
                    e.Cancel = True
                End Try

            Case "Y"
                ' nClaimamount is converted through its text to Decimal, and both values are
                ' handed to doModifiercalc.
                Dim decClaimAmount As Decimal = Decimal.Parse(nClaimamount)
                Dim decClaimLineAmount As Decimal = Decimal.Parse(strArrayClaimLine(2).ToString)
                ClaimEntryVariables.xDicipline = strArrayMHCP(1).ToString

                ' A blank second percent is replaced by the text "0" before the call; otherwise it
                ' is parsed as an Integer, so it must be numeric.
                If String.IsNullOrEmpty(StrModifierPercentSecond) Then                'added to cater for errors due to data manipulation
                    StrModifierPercentSecond = 0
                    iToothSharedCode.TariffCalcs.doModifiercalc(My.Settings.conEMED, StrModifierPercentFirst, TariffCode, strTreatingPracNetwork, ClaimEntryVariables.xDicipline, decClaimAmount, decClaimLineAmount, datClaimDetailDateofService.ToString("yyyy-MM-dd"), StrModifierPercentSecond)
                Else
                    iToothSharedCode.TariffCalcs.doModifiercalc(My.Settings.conEMED, StrModifierPercentFirst, TariffCode, strTreatingPracNetwork, ClaimEntryVariables.xDicipline, decClaimAmount, decClaimLineAmount, datClaimDetailDateofService.ToString("yyyy-MM-dd"), Integer.Parse(StrModifierPercentSecond))
                End If
                ' The branches below read decClaimAmount after the modifier calculation. A value
                ' of 0 ends here before any update, DeletebiID is not run and the row stays in the grid.
                If decClaimAmount = 0 Then
                    MsgBox("A value for the modifier could not be determined.  The requested delete action has been aborted")
                    e.Cancel = True
                    Exit Sub
                ElseIf decClaimAmount < decClaimLineAmount Then
                    Dim strDelUpdate As String = "Update tblClaimDetail Set nLineAmt_Benefit = @Benefit, nLineAmt_Member = @Member Where id = @DetailID"
                    Dim conDelUpdate As New SqlClient.SqlConnection(My.Settings.conEMED)
                    Dim SQLCmdDelUpdate As New SqlClient.SqlCommand(strDelUpdate, conDelUpdate)
                    SQLCmdDelUpdate.Parameters.AddWithValue("@Benefit", decClaimAmount)
                    SQLCmdDelUpdate.Parameters.AddWithValue("@Member", decClaimLineAmount - decClaimAmount)
                    SQLCmdDelUpdate.Parameters.AddWithValue("@DetailID", ClaimDetailID)

                    conDelUpdate.Open()
                    SQLCmdDelUpdate.ExecuteNonQuery()

                    'Lets insert an SL error 555 or scheme OP error
                    Dim tDescriptor As String = "SL - Claim overcharged - Agreed rates allowed"
                    ' A scheme without an overprice code logs no error; the error row is still deleted.
                    If Not String.IsNullOrEmpty(strArraySchemeDetails(2).ToString) Then AddErr = strArraySchemeDetails(2) Else conDelUpdate.Close() : GoTo DeleteModifierErrorRow

                    Dim DateOfProcessing As String = String.Empty
                    Dim strErr As String = MySundryCodeClass.bdQuickFind(My.Settings.conEMED, "tDes1", AddErr, "tblValueList", String.Empty, String.Empty, "id", "tValue")
                    Dim strArr() As String = strErr.Split("|")
                    Dim DateInserted As String = String.Empty
                    If Len(strErr) > 0 Then
                        DateOfProcessing = strArr(2).ToString
                        ProbID = Integer.Parse(strArr(1).ToString)
                    Else
                        DateOfProcessing = ""
                        ProbID = 0
                    End If
                    Dim StrSqlInsert As String
                    ' HasOPCode keeps a line from getting a second overprice-type error.
                    If HasOPCode(ClaimDetailID) = False Then
                        'Lets make sure that there is no OP type error on that claim line . If not lets insert one.
                        DateInserted = String.Format("{0:MM/dd/yyyy HH:mm:ss:fff}", Now)
                        Dim conDelUpdate1 As New SqlClient.SqlConnection(My.Settings.conEMED)
                        StrSqlInsert = "Insert into tblClaimErr Values(@HeaderID,@DetailID,@ProbID,@ErrCode,0,@ErrReason, @ErrMsg,@LogDate,'ClmEdit',@Machine,'SL')"
                        Dim SQLCmdInsert As New SqlClient.SqlCommand(StrSqlInsert, conDelUpdate1)
                        SQLCmdInsert.Parameters.AddWithValue("@HeaderID", ClaimHeaderID)
                        SQLCmdInsert.Parameters.AddWithValue("@DetailID", ClaimDetailID)
                        SQLCmdInsert.Parameters.AddWithValue("@ProbID", ProbID)
                        SQLCmdInsert.Parameters.AddWithValue("@ErrCode", AddErr)
                        SQLCmdInsert.Parameters.AddWithValue("@ErrReason", DateOfProcessing)
                        SQLCmdInsert.Parameters.AddWithValue("@ErrMsg", tDescriptor)
                        SQLCmdInsert.Parameters.AddWithValue("@LogDate", DateInserted)
                        SQLCmdInsert.Parameters.AddWithValue("@Machine", My.Computer.Name.ToString)

                        conDelUpdate1.Open()
                        SQLCmdInsert.ExecuteNonQuery()
                        conDelUpdate1.Close()
                        MsgBox("Claim amount is bigger than scheme allowed amount" & " - " & "Error " & AddErr & " was applied")
                    End If
                ElseIf decClaimAmount > decClaimLineAmount Then
                    Dim strDelUpdate As String = "Update tblClaimDetail Set nLineAmt_Benefit = @Benefit, nLineAmt_Member = 0 Where id = @DetailID"
                    Dim conDelUpdate As New SqlClient.SqlConnection(My.Settings.conEMED)
                    Dim SQLCmdDelUpdate As New SqlClient.SqlCommand(strDelUpdate, conDelUpdate)
                    SQLCmdDelUpdate.Parameters.AddWithValue("@Benefit", decClaimLineAmount)
                    SQLCmdDelUpdate.Parameters.AddWithValue("@DetailID", ClaimDetailID)

                    conDelUpdate.Open()
                    SQLCmdDelUpdate.ExecuteNonQuery()
                ElseIf decClaimAmount = decClaimLineAmount Then
                    Dim strDelUpdate As String = "Update tblClaimDetail Set nLineAmt_Benefit = @Benefit, nLineAmt_Member = @Member Where id = @DetailID"
                    Dim conDelUpdate As New SqlClient.SqlConnection(My.Settings.conEMED)
                    Dim SQLCmdDelUpdate As New SqlClient.SqlCommand(strDelUpdate, conDelUpdate)
                    SQLCmdDelUpdate.Parameters.AddWithValue("@Benefit", decClaimAmount)
                    SQLCmdDelUpdate.Parameters.AddWithValue("@Member", decClaimLineAmount - decClaimAmount)
                    SQLCmdDelUpdate.Parameters.AddWithValue("@DetailID", ClaimDetailID)

                    conDelUpdate.Open()
                    SQLCmdDelUpdate.ExecuteNonQuery()
                End If
' In this branch the Tag is set on every path that reaches the delete, whatever the selection.
DeleteModifierErrorRow:
                Try
                    TblClaimErrTableAdapter.DeletebiID(DelID)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                DataGridView1.Tag = ClaimHeaderID.ToString
        End Select

    End Sub

    ''' <summary>
    ''' Refetches the error rows for the header id left in the Tag and resets the bindings. Removals
    ''' with no Tag, and those raised while RowValidated has detached the grid, do nothing.
    ''' </summary>
    Private Sub DataGridView1_RowsRemoved(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles DataGridView1.RowsRemoved
        If DataGridView1.DataSource Is Nothing Then
            Exit Sub
        End If
        If DataGridView1.Tag Is Nothing = False Then
            TblClaimErrBindingSource.EndEdit()
            ' Cleared before the refill: Mono's grid raises RowsRemoved again as the refill clears it.
            Dim xHeaderID As Object = DataGridView1.Tag
            DataGridView1.Tag = Nothing
            TblClaimErrTableAdapter.FillByErrTar(DsClaims.tblClaimErr, xHeaderID)
            TblClaimErrBindingSource.ResetBindings(False)
        End If
    End Sub

    ''' <summary>
    ''' Saves the current row once it is validated, unless it carries error text or nothing has
    ''' changed. Overprice errors on the claim line may be deleted first; then the table adapter
    ''' writes the dataset, the line's amounts are reset, and the grid is refilled for the claim in
    ''' xSel.
    ''' </summary>
    Private Sub DataGridView1_RowValidated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.RowValidated
        If DataGridView1.CurrentRow Is Nothing Or DataGridView1.DataSource Is Nothing Then
            Exit Sub
        End If
        If Len(DataGridView1.CurrentRow.ErrorText) > 0 Then
            Exit Sub
        End If

        If DataGridView1.CurrentRow.IsNewRow = False Then

            Dim xThis As Object = sender.CurrentRow
            Dim xNew As Object = TblClaimErrBindingSource.Current.Row

        End If

        Dim strChanged As String
        Dim XX As Object
        Dim blnHasErrors As Boolean

        Try
            strChanged = DsClaims.HasChanges.ToString
            XX = sender.CurrentRow
            blnHasErrors = DsClaims.HasErrors
        Catch ex As Exception
            Throw ex
        End Try

        ' Writes happen only when the dataset has changes, the row has no error text and no row
        ' holds errors.
        If DsClaims.HasChanges = True And sender.CurrentRow.ErrorText = "" And DsClaims.HasErrors = False Then
            Dim strNLineNo As String
            ' A row just added is taken from xAddedRow, as recorded by ListChanged; otherwise the
            ' binding source's current row gives the line number.
            If xAddedRow Is Nothing Then
                strNLineNo = TblClaimErrBindingSource.Current.Row.Item("NLineNo")
            Else
                strNLineNo = xAddedRow("nLineNo")
            End If
            ' Keyed on the claim's header id and the line number. Field 2 of the result is the
            ' claim detail id and field 3 its line amount; both are used below.
            Dim strClaimDetId As String = MySundryCodeClass.bdQuickFind(My.Settings.conEMED, "FK_HeaderID", xSel(1), "tblClaimDetail", "nLineNo", strNLineNo, "id", "tLineAmt")
            Dim tmpInfo As Object = strClaimDetId.Split("|")

            Try
                Dim tmpDeleteError As String = Nothing
                ' GetOverPriceCodeString gives a bracketed OR list of tErrCode tests, which is
                ' appended to the delete's WHERE clause.
                Dim OPcode As String = GetOverPriceCodeString()

                ' Overprice errors on the line are removed unless the error code seen before this
                ' edit is in that list. Contains of an empty string is always True, hence the
                ' separate empty test.
                If OPcode.Contains(xChangedError) = False Or String.IsNullOrEmpty(xChangedError) Then
                    tmpDeleteError = "Delete from tblClaimErr where FK_ClaimDetailId = @DetailId and " & OPcode

                    Dim conErr As New SqlClient.SqlConnection(My.Settings.conEMED)
                    conErr.Open()
                    Dim cmd0 As New SqlClient.SqlCommand(tmpDeleteError, conErr)
                    If xAddedRow Is Nothing Then
                        cmd0.Parameters.AddWithValue("@DetailId", tmpInfo(2))
                    Else
                        cmd0.Parameters.AddWithValue("@DetailId", xAddedRow("FK_ClaimDetailID"))
                    End If
                    cmd0.ExecuteNonQuery()
                    conErr.Close()

                End If

                ' A failure of the write only shows "Update not valid"; the amount reset below
                ' still runs.
                TblClaimErrBindingSource.EndEdit()
                TblClaimErrTableAdapter.Update(DsClaims.tblClaimErr)
            Catch ex As Exception
                MsgBox("Update not valid")
            End Try

            'Lets Reset the amount of the line to 0 on change of error - will be recalculated by batch processing
            Dim strQ0 As String = "Update tblClaimDetail Set nLineAmt_Benefit = 0, nLineAmt_Member = @LineAmt where id = @DetailId"
            Dim conErr0 As New SqlClient.SqlConnection(My.Settings.conEMED)
            conErr0.Open()
            Dim cmd As New SqlClient.SqlCommand(strQ0, conErr0)
            ' The benefit becomes 0, and the member amount becomes the full line amount.
            cmd.Parameters.AddWithValue("@LineAmt", tmpInfo(3))
            If xAddedRow Is Nothing Then
                cmd.Parameters.AddWithValue("@DetailId", tmpInfo(2))
            Else
                cmd.Parameters.AddWithValue("@DetailId", xAddedRow("FK_ClaimDetailID"))
            End If
            cmd.ExecuteNonQuery()
            conErr0.Close()

            ' The grid is detached while the table is refilled, and RowsRemoved returns early
            ' while DataSource is Nothing. ListChanged binds the grid again once the binding
            ' source's current row is not an added row.
            DataGridView1.DataSource = Nothing
            TblClaimErrTableAdapter.FillByErrTar(DsClaims.tblClaimErr, xSel(1))

            TblClaimErrBindingSource.DataSource = DsClaims.tblClaimErr
            Try
            Catch ex As Exception

            End Try

        End If

        ' Cleared on every pass so that an added row is used only once.
        xAddedRow = Nothing
    End Sub

    ''' <summary>
    ''' Returns "(tErrCode = A OR tErrCode = B)" for overprice codes A and B found in
    ''' tblSchemeTable, or an empty string when there are none. The codes are inserted without
    ''' quotes.
    ''' </summary>
    Private Function GetOverPriceCodeString()
        'This function will return a String of the overprice code TbClaimErr.tErrCode that require to be linked to OP (OverPrice) error type
        Dim DsOpCodes As DataSet, strOPCodes As String = String.Empty
        Dim DaOpCodes As SqlClient.SqlDataAdapter
        Dim sqlQ As String = "Select Distinct tOverPriceCode from tblSchemeTable where tOverpriceCode is not Null"

        Dim ConOpcode As New SqlClient.SqlConnection(My.Settings.conEMED)
        ' The connection is handed over closed, so Fill opens and closes it itself.
        DaOpCodes = New SqlClient.SqlDataAdapter(sqlQ, ConOpcode)
        DsOpCodes = New DataSet
        DaOpCodes.Fill(DsOpCodes, "OPCodes")

        If DsOpCodes.Tables("OPCodes").Rows.Count > 0 Then
            For Each Row As DataRow In DsOpCodes.Tables("OPCodes").Rows
                If Len(strOPCodes) = 0 Then
                    strOPCodes = "(tErrCode = " & Row(0)
                Else
                    strOPCodes = strOPCodes & " OR tErrCode = " & Row(0)
                End If
            Next
            strOPCodes += ")"
        End If

        DsOpCodes.Dispose()

        Return strOPCodes
    End Function

    ''' <summary>
    ''' Returns True when the claim line with id xId already has an error whose code is in the
    ''' overprice list.
    ''' </summary>
    Private Function HasOPCode(ByVal xId As Integer)
        Dim CdStr As Object = GetOverPriceCodeString()
        Dim strQr As String = "Select id from tblClaimErr where FK_ClaimDetailId = " & xId & " and " & CdStr

        Dim ConOpcode As New SqlClient.SqlConnection(My.Settings.conEMED)
        Dim DaOpCodes As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter(strQr, ConOpcode)
        Dim DsHasError As DataSet = New DataSet
        Dim bRet As Boolean = False

        DaOpCodes.Fill(DsHasError, "HasError")
        If DsHasError.Tables("HasError").Rows.Count > 0 Then bRet = True

        Return bRet
    End Function

    ''' <summary>
    ''' Runs on every change to the binding source's list. When the current row is not an added row,
    ''' the grid is bound to the binding source again, which restores it after RowValidated set
    ''' DataSource to Nothing. An added row is instead kept in xAddedRow for RowValidated.
    ''' </summary>
    Private Sub TblClaimErrBindingSource_ListChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles TblClaimErrBindingSource.ListChanged
        ' With an empty list, Current is Nothing, so nothing is read.
        If sender.Count > 0 Then
            Dim xRow As Object = TblClaimErrBindingSource.Current.row
            Dim xId As Integer = xRow.FK_ClaimDetailID
            Dim StrRowState As String = xRow.RowState.ToString

            If xRow.RowState.ToString <> "Added" Then
                Try
                    DataGridView1.DataSource = TblClaimErrBindingSource
                    DataGridView1.Refresh()
                Catch ex As Exception
                    MsgBox("oops")
                End Try
            Else
                xAddedRow = xRow
            End If
        End If
    End Sub

    ''' <summary>
    ''' Blocks leaving a row whose error code is missing, first while the line number cell is being
    ''' edited and then for any row that is not the new-row line. e.Cancel keeps the user in the
    ''' row, and the error text makes RowValidated skip its save.
    ''' </summary>
    Private Sub DataGridView1_RowValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DataGridView1.RowValidating
        Dim crntCell As DataGridViewCell

        If DataGridView1.CurrentRow Is Nothing Then
            Exit Sub
        End If

        crntCell = DataGridView1.CurrentCell
        If crntCell.ColumnIndex = 0 And crntCell.Selected = True And crntCell.IsInEditMode = True Then
            If String.IsNullOrEmpty(DataGridView1.CurrentRow.Cells("TErrCodeDataGridViewTextBoxColumn").Value.ToString) Then
                DataGridView1.CurrentRow.ErrorText = "The row must contain an error code"
                e.Cancel = True
            Else
                DataGridView1.CurrentRow.ErrorText = ""
            End If
        End If

        If DataGridView1.CurrentRow.IsNewRow = False Then
            If String.IsNullOrEmpty(DataGridView1.CurrentRow.Cells(6).Value.ToString) Then
                DataGridView1.CurrentRow.ErrorText = "Error code can not be blank"
                e.Cancel = True
            Else
                DataGridView1.CurrentRow.ErrorText = String.Empty
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mono's DataGridView raises neither RowValidating nor RowValidated; it raises RowLeave (on every
    ''' cell change) once the cell edit is committed, so there the row is checked, committed to the
    ''' binding source as the grid does on leaving a row, and saved as RowValidating/RowValidated do
    ''' once the move is over.
    ''' </summary>
    Private Sub DataGridView1_RowLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.RowLeave
        ' Outside Mono this handler does nothing, and under Mono it needs a current row to check.
        If Type.GetType("Mono.Runtime") Is Nothing OrElse DataGridView1.CurrentRow Is Nothing Then Exit Sub
        ' Only a row being added or edited, not one being deleted or merely passed through.
        Dim xView As DataRowView = TryCast(DataGridView1.CurrentRow.DataBoundItem, DataRowView)
        If xView Is Nothing OrElse Not (xView.IsNew Or xView.IsEdit Or xView.Row.RowState = DataRowState.Modified) Then Exit Sub
        ' Fresh arguments are built from this event, so a cancel inside RowValidating has no
        ' effect here. The check works through the row's ErrorText, which the next line reads.
        DataGridView1_RowValidating(sender, New DataGridViewCellCancelEventArgs(e.ColumnIndex, e.RowIndex))
        If Len(DataGridView1.CurrentRow.ErrorText) = 0 Then TblClaimErrBindingSource.EndEdit()
        ' Saving refills the grid, which Mono's grid does not survive in the middle of a cell move.
        BeginInvoke(New MethodInvoker(Sub() DataGridView1_RowValidated(sender, e)))
    End Sub

    ''' <summary>
    ''' Mono's DataGridView removes the selected rows on the Delete key without raising
    ''' UserDeletingRow, so here each is handed to UserDeletingRow first; a cancel keeps the rows.
    ''' </summary>
    Private Sub DataGridView1_DeleteKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        ' Acts only under Mono, on the Delete key, and not while a cell is being edited.
        If Type.GetType("Mono.Runtime") Is Nothing OrElse e.KeyCode <> Keys.Delete OrElse DataGridView1.IsCurrentCellInEditMode Then Exit Sub
        For Each xRow As DataGridViewRow In DataGridView1.SelectedRows
            Dim xArgs As New DataGridViewRowCancelEventArgs(xRow)
            If Not xRow.IsNewRow Then DataGridView1_UserDeletingRow(sender, xArgs)
            ' Turning off AllowUserToDeleteRows stops the grid's own Delete handling from removing
            ' the rows after this handler. The BeginInvoke below turns it back on once the key
            ' event is over.
            If xArgs.Cancel Then DataGridView1.AllowUserToDeleteRows = False
        Next
        BeginInvoke(New MethodInvoker(Sub() DataGridView1.AllowUserToDeleteRows = True))
    End Sub

    ''' <summary>
    ''' Mono's grid takes the keyboard on a click only while its form holds it, which no control does
    ''' once a message box has closed (each delete shows one); the Delete key then reached nothing.
    ''' </summary>
    Private Sub DataGridView1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseDown
        ' ContainsFocus also counts a cell's edit control, so a click inside an open editor does
        ' not pull focus away from it.
        If Not DataGridView1.ContainsFocus Then DataGridView1.Focus()
    End Sub

    ''' <summary>
    ''' Once the combo's first fill is done, rebuilds the tree for the newly chosen status, which
    ''' PopulateTree1 reads in its type query.
    ''' </summary>
    Private Sub ComboBox1_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedValueChanged
        If xNewCombo = False Then
            Tree1.Nodes.Clear()
            Tree1.Nodes.Add(New TreeNode("Available Batches"))
            Dim tn As TreeNode = Tree1.Nodes(0)
            PopulateTree1(tn)
            tn.Expand()
        End If
    End Sub

    ''' <summary>
    ''' CellValidating runs before the new value is committed, so Value still holds the cell's
    ''' previous content. That content is stored every time the error code cell is left, whether or
    ''' not its text changed.
    ''' </summary>
    Private Sub DataGridView1_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles DataGridView1.CellValidating
        Dim strErrText() As String
        Dim strTmp As String

        Dim crntCell As DataGridViewCell = DataGridView1.CurrentCell
        Dim crntRow As DataGridViewRow = DataGridView1.CurrentRow
        Dim lastRowIndex As Integer = sender.currentrow.index

        If crntCell.ColumnIndex = 6 Then
            xChangedError = crntCell.Value.ToString
        End If

    End Sub
End Class
