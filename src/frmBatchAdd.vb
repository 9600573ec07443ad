' A dialog that reserves a new batch number, builds numbered detail rows for it, checks each row
' against member, dependant and practice lookups, and then saves the batch. Choosing claims
' (RadioButton1) or an authorisation type in ComboBox2 reserves the next number for that type. The
' reservation is a "Reserved" tblBatchSummary row, and its identity is kept in xPublicID.
' Validating the group box adds the detail rows. Saving overwrites the reserved row by that
' identity, points every detail row at it, writes the details and closes. Closing or retyping
' before a successful save deletes the reserved row, and xSaveOK guards that deletion.
Imports System.Data.SqlClient
Imports itooth_shared_code

Public Class frmBatchAdd
	Dim xYear As String
	Dim xBatchNo As Integer
	''' <summary>
	''' Identity of the reserved summary row, set by QuickSaveBatchNo; 0 after a failed reservation,
	''' which makes saving refuse.
	''' </summary>
	Dim xPublicID As Integer
	''' <summary>
	''' The reserved batch number (maximum plus one), later written back by UpdateByID.
	''' </summary>
	Dim xPublicBatchNo As Integer
	''' <summary>
	''' True only after UpdateByID succeeds; while False, ReleaseReservedBatch deletes the
	''' reservation.
	''' </summary>
	Dim xSaveOK As Boolean = False
	''' <summary>
	''' Scheme name taken from the first grid row's member; each later row's member must belong to
	''' it.
	''' </summary>
	Dim xCurrentScheme As String
    Dim xType As String

#Region "Form level Code and Events"
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        ' Closing from the window's close box must not trigger the group box validation
        If (m.WParam.ToInt64() And &HFFFFL And &HFFF0L) = &HF060L Then GroupBox_AddNew.CausesValidation = False
        MyBase.WndProc(m)
    End Sub

    ''' <summary>
    ''' Runs on both check and uncheck; a new batch number is reserved only on check.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Dim sFilter As String
        Dim xNewBatch As Integer

        ' On uncheck this handler only shows Label5 and ComboBox2; RadioButton2's own handler sets
        ' their final visibility.
        If RadioButton1.Checked = True Then
            GroupBox_AddNew.Visible = True
            GroupBox_AddNew.Location = New Point(30, 58)
            GroupBox_AddNew.Enabled = True
        Else
            Me.Label5.Visible = True
            Me.ComboBox2.Visible = True
            Exit Sub
        End If

        ' Next claim number is the stored maximum plus one, e.g. a maximum of 41 gives 42 and a
        ' label of the current year followed by "/42-C".
        xNewBatch = CInt(TblBatchSummaryTableAdapter2.GetMaxBatchNo)
        xNewBatch = xNewBatch + 1
        xPublicBatchNo = xNewBatch
        tb_ClaimNoInt.Text = xNewBatch
        tb_BatchYear.Text = Date.Now.Year.ToString
        ' QuickSaveBatchNo reads RadioButton1.Checked to pick type "C", refills the summary table
        ' and resets TextBox2, TextBox3 and ComboBox1, so the lines after it run on the refilled
        ' form.
        QuickSaveBatchNo(xNewBatch, CInt(tb_BatchYear.Text))
        tb_ClainUse.Text = "C"
        TextBox1.Text = Date.Now.Year.ToString + "/" + xNewBatch.ToString + "-" + tb_ClainUse.Text
        TextBox2.Text = "1"
        TextBox3.Text = String.Empty
        TextBox3.Focus()

        tb_ClaimNoInt.Visible = False
        tb_BatchYear.Visible = False
        tb_ClainUse.Visible = False
        tb_BatchID.Visible = False

        ComboBox1.SelectedValue = "Man"
        ComboBox1.SelectedItem = "Man"

        ' A new batch has no stored details, so the grid shows only rows added later, which carry
        ' this same tBatchNo label.
        sFilter = "tbatchNo = '" + TextBox1.Text + "'"
        TblBatchDetailsBindingSource.Filter = sFilter
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged

        ' No number is reserved here; for authorisations ComboBox2_TextChanged reserves one when
        ' the type text changes.
        If RadioButton2.Checked = True Then
            GroupBox_AddNew.Visible = True
            GroupBox_AddNew.Location = New Point(30, 58)
            GroupBox_AddNew.Enabled = True
            Me.Label5.Visible = True
            Me.ComboBox2.Visible = True
            ' Replace finds nothing on a repeat, so toggling back and forth never doubles the
            ' wording.
            Me.Label2.Text = Label2.Text.Replace("Claim", "Authorisation")
            Me.Label3.Text = Label3.Text.Replace("Claim", "Authorisation")
        Else
            Me.Label5.Visible = False
            Me.ComboBox2.Visible = False
            Label2.Text = Label2.Text.Replace("Authorisation", "Claim")
            Me.Label3.Text = Label3.Text.Replace("Authorisation", "Claim")
        End If
        Me.ComboBox2.Focus()
        tb_ClaimNoInt.Visible = False
        tb_BatchYear.Visible = False
        tb_ClainUse.Visible = False
        tb_BatchID.Visible = False

        ComboBox1.SelectedValue = "Man"

        Me.TextBox3.Text = String.Empty
    End Sub

    Private Sub frmBatchAdd_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' Removes the reserved summary row unless the batch was saved.
        ReleaseReservedBatch()
    End Sub

	Private Sub frmBatchAdd_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
		' The summary table must be loaded before any reservation so ReleaseReservedBatch can find
		' the reserved row by id.
		Me.TblBatchSummaryTableAdapter2.Fill(Me.dsbatch1.tblBatchSummary)
		Me.tb_ClaimNoInt.Text = 0
		' The handler is called directly for whichever option starts checked, so the first
		' reservation happens on load.
		If RadioButton1.Checked = True Then RadioButton1_CheckedChanged(sender, e)
		If RadioButton2.Checked = True Then RadioButton2_CheckedChanged(sender, e)
        ts_Add.Enabled = False
        If GroupBox_AddNew.Enabled = False Then
            Dim sFilter As String = "tbatchNo = '" + TextBox1.Text + "'"
            TblBatchDetailsBindingSource.Filter = sFilter
        End If
 	End Sub

	Private Sub ts_Save_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_Save.Click
		Dim xRowX As Integer
		Dim xNewID As Integer
		Dim xStatus As Boolean
		Dim xNum As Integer
		Dim sBtype As String

		'Save Batch Summary Data
		'Validate the child databinding
		Me.Validate()
		' Mono's Validate does nothing: the row being typed is validated here as .NET's would be.
		MySundryCodeClass.GridValidate(TblBatchDetailsBindingSource, DataGridView1)
		'  Save the current Batch Summary Data 

		xStatus = CheckAllCellInput()
		' CheckAllCellInput returns True when something is wrong, including an empty grid.
		If xStatus = True Then Exit Sub
		If xPublicID = 0 Then
			MsgBox("Can not save the batch as its batch number was not reserved")
			Exit Sub
		End If
		If DataGridView1.CurrentRow.ErrorText <> "" Then
			MsgBox("Can not save the batch as the datagrid have incompleted fields")
			' Column 4 of the first row is where the row checks start.
			Me.DataGridView1.CurrentCell = DataGridView1(4, 0)
			Me.DataGridView1.Focus()
			Exit Sub
		End If
		Me.bsBatchSummary.EndEdit()
		Try
			Dim xDateChange As DateTime = Date.Now
			If Me.RadioButton1.Checked = True Then
				' Overwrites the reserved row, keyed by xPublicID, with the entered values, status
				' "Open", the user name and the current time.
				Me.TblBatchSummaryTableAdapter2.UpdateByID(TextBox2.Text, _
				  TextBox3.Text, _
				  xDateChange, _
				  DateTimePicker1.Value, _
				  xPublicBatchNo, _
				  TextBox1.Text, _
				  xDateChange, _
				  ComboBox1.Text, _
				  "Open", _
				  My.User.Name, _
				  xDateChange, _
				  xPublicID)
				xSaveOK = True
			Else
				If ComboBox2.Text = "Ortho" Then sBtype = "O" Else sBtype = "A"
				' Authorisation batches pass the same arguments; the type letter was already
				' stored when the number was reserved.
				Me.TblBatchSummaryTableAdapter2.UpdateByID(TextBox2.Text, _
				  TextBox3.Text, _
				  xDateChange, _
				  DateTimePicker1.Value, _
				  xPublicBatchNo, _
				  TextBox1.Text, _
				  xDateChange, _
				  ComboBox1.Text, _
				  "Open", _
				  My.User.Name, _
				  xDateChange, _
				  xPublicID)
				xSaveOK = True
			End If
		Catch ex As Exception
			MsgBox("Saving not successful")
			xSaveOK = False
			Exit Sub
		End Try

		' here to cascade the batch summary record number into the batch details
		xNewID = xPublicID
		tb_BatchID.Text = CStr(xPublicID)
		xNum = (dsbatch1.tblBatchDetails.Count())
		For xRowX = 0 To xNum - 1
			Me.dsbatch1.tblBatchDetails.Rows(xRowX).Item("FK_tblBatchSummary") = xNewID
		Next xRowX

		Me.TblBatchDetailsBindingSource.EndEdit()

		Me.TblBatchDetailsTableAdapter1.Update(Me.dsbatch1.tblBatchDetails)

		MsgBox("Batch Summary Records Saved", MsgBoxStyle.Information)
		RadioButton1.Enabled = True
		RadioButton2.Enabled = True
		Me.ComboBox2.SelectedIndex = -1
		' Because xSaveOK is now True, the FormClosing call to ReleaseReservedBatch triggered by
		' Close deletes nothing.
		dsbatch1.Clear()
		Me.TblBatchSummaryTableAdapter2.Fill(Me.dsbatch1.tblBatchSummary)
		ts_Add.Enabled = True
		Me.GroupBox_AddNew.Enabled = True
		ts_Save.Enabled = False
		Me.Close()


	End Sub

	''' <summary>
	''' Adds one detail row per count in TextBox3, numbered from 1. For example, "3" gives rows with
	''' tClaimNo 1, 2 and 3, each with the batch label in tBatchNo.
	''' </summary>
	Private Sub GroupBox_AddNew_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox_AddNew.Validated
		Dim xRowX As Integer = 1
		Dim xNum As Integer
		Dim xMaxNum As Integer
		Dim xView As DataRowView

		If RadioButton1.Checked = False And RadioButton2.Checked = False Then
			Exit Sub
		End If
		' HasErrors reads the ErrorProvider messages set by the TextBox2 and TextBox3 validators.
		If HasErrors() = False Then
			Me.Err_frmBatchAdd.Clear()
			' TextBox3 has passed its validator (numeric, 1 to 50) by now; when it is empty, no
			' rows are added.
			If Len(TextBox3.Text) > 0 Then xMaxNum = CInt(TextBox3.Text) Else Exit Sub
			For xNum = 1 To xMaxNum Step 1
				' The row AddNew returns: Mono's BindingSource leaves Current on the first row.
				xView = CType(TblBatchDetailsBindingSource.AddNew(), DataRowView)
				' tb_BatchID may hold no id yet; the save step overwrites this key for every row.
				xView("FK_tblBatchSummary") = tb_BatchID.Text
				xView("tBatchNo") = TextBox1.Text
				xView("tClaimNo") = xRowX
				xView.EndEdit()
				xRowX = xRowX + 1
			Next
			TblBatchDetailsBindingSource.EndEdit()
			' Mono's grid keeps a blank line for each added row; rebinding shows only the rows of the list.
			TblBatchDetailsBindingSource.ResetBindings(False)
			DataGridView1.CurrentCell = DataGridView1(4, 0)
			ts_Save.Enabled = True
			' Locking the options and the group box fixes the batch type and row count until the
			' save.
			RadioButton1.Enabled = False
			RadioButton2.Enabled = False
			Me.GroupBox_AddNew.Enabled = False
		Else
			MsgBox("The form contains input errors.  The record can not be saved")
			ts_Save.Enabled = False
			RadioButton1.Enabled = True
			RadioButton2.Enabled = True
			GroupBox_AddNew.Enabled = True
		End If
	End Sub
#End Region

#Region "datagridview Code"
	''' <summary>
	''' Checks run only when the current column is 4 or later. Each check overwrites ErrorText, so a
	''' row keeps the message of the last check that ran.
	''' </summary>
	Private Sub DataGridView1_RowValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DataGridView1.RowValidating
		'  This event occurs when the current row loses Focus, and it has been updated or has been newly added. 
		Dim sMemnum As String = ""
		Dim sDepnum As String = ""
		Dim sPracnum As String = ""
		Dim xValidate
		Dim iRow As Integer
		Dim xMemStatus As Boolean = False

		xValidate = DataGridView1.CurrentCell
		iRow = DataGridView1.CurrentRow.Index

		'Member datavalidation
		If xValidate.ColumnIndex < 4 Then Exit Sub
		' Constraint checks are turned off so the lookup tables can be refilled freely.
		Me.dsbatch1.EnforceConstraints = False
		If IsDBNull(DataGridView1.CurrentRow.Cells("dg_MemberNo").Value) = False Then
			sMemnum = DataGridView1.CurrentRow.Cells("dg_MemberNo").Value
			Me.LstMemberDependantTableAdapter1.findMember(Me.dsbatch1.lstMemberDependant, sMemnum)
			If Me.dsbatch1.lstMemberDependant.Count > 0 Then
                DataGridView1.CurrentRow.ErrorText = ""
                ' bdQuickFind results are split on "|". Field 1 is taken as the member's scheme
                ' id, and a second lookup turns that id into a scheme name.
                Dim xMemberTable As String = MySundryCodeClass.bdQuickFind(My.Settings.conEMED, "tMemNumber", sMemnum, "tblMemScheme", "", "", "FK_SchemeID", Nothing)
                Dim xFKSchema() As String = xMemberTable.Split("|")
                xMemberTable = MySundryCodeClass.bdQuickFind(My.Settings.conEMED, "id", xFKSchema(1), "tblSchemeTable", "", "", "tSchemeName", Nothing)
                Dim xSchemaName() As String = xMemberTable.Split("|")
                ' The first row fixes the batch scheme; later rows are compared with it.
                If iRow = 0 Then
                    xCurrentScheme = xSchemaName(1)
                Else
                    ' Later rows are looked up restricted to the batch scheme by tFund. Only a
                    ' three-field result is used, taking field 2 as the scheme id. Any other
                    ' result is replaced with "Nothing" values, so the comparison below fails.
                    xMemberTable = MySundryCodeClass.bdQuickFind(My.Settings.conEMED, "tMemNumber", sMemnum, "tblMemScheme", "tFund", xCurrentScheme, "FK_SchemeID", Nothing)
                    Dim xFKSubSchema() As String = xMemberTable.Split("|")
                    If xFKSubSchema.Length = 3 Then
                        xMemberTable = MySundryCodeClass.bdQuickFind(My.Settings.conEMED, "id", xFKSubSchema(2), "tblSchemeTable", "", "", "tSchemeName", Nothing)
                        xFKSubSchema = xMemberTable.Split("|")
                    Else
                        ReDim xFKSubSchema(1)
                        xFKSubSchema(0) = "Nothing"
                        xFKSubSchema(1) = "Nothing"
                    End If
                    If xCurrentScheme = xFKSubSchema(1) Then
                        DataGridView1.CurrentRow.ErrorText = ""
                        xMemStatus = False
                    Else
                        DataGridView1.CurrentRow.ErrorText = "This batch is for " + xCurrentScheme + " but this member is not a current member of that scheme"
                        xMemStatus = True
                    End If
                End If
            Else
                DataGridView1.CurrentRow.ErrorText = "Member is not a valid member"
                xMemStatus = True
                ' Leaving here keeps the member message from being overwritten by later checks.
                Exit Sub
            End If
        Else
            DataGridView1.CurrentRow.ErrorText = "Could not determine validity of Member"
            xMemStatus = True
        End If
        If xMemStatus Then Exit Sub
        '.. dependant data validation
        If IsDBNull(DataGridView1.CurrentRow.Cells("dg_DepNo").Value) = False Then
            sDepnum = DataGridView1.CurrentRow.Cells("dg_DepNo").Value
            Me.LstMemberDependantTableAdapter1.FindDependant(Me.dsbatch1.lstMemberDependant, sMemnum, CLng(sDepnum))
            ' Dependant number "99" is accepted even with no matching dependant.
            If Me.dsbatch1.lstMemberDependant.Count > 0 Or sDepnum = "99" Then
                DataGridView1.CurrentRow.ErrorText = ""
            Else
                DataGridView1.CurrentRow.ErrorText = "Dependant is not a valid for Member"
                Exit Sub
            End If
        Else
            DataGridView1.CurrentRow.ErrorText = "Could not determine validity of Dependant"
        End If

        '...HCP/Practice No validation 
        If IsDBNull(DataGridView1.CurrentRow.Cells("dg_PracNo").Value) = False Or Len(MNS(DataGridView1.CurrentRow.Cells("dg_PracNo").Value)) > 7 Then
            sPracnum = DataGridView1.CurrentRow.Cells("dg_PracNo").Value
            Me.LstLookupHCPTableAdapter1.FindHCP(Me.dsbatch1.lstLookupHCP, sPracnum)
            If Me.dsbatch1.lstLookupHCP.Count > 0 Then
                DataGridView1.CurrentRow.ErrorText = ""
                Dim xtable As New DataView(dsbatch1.Tables("lstLookupHCP"))
                xtable.RowFilter = "nPracNo = '" & DataGridView1.CurrentRow.Cells("dg_PracNo").Value & "'"
                ' Sorting by tStatus makes the first row the one with the lowest status, which is
                ' then tested for "D".
                xtable.Sort = "tStatus"
                If xtable.Count = 0 Then
                    DataGridView1.CurrentRow.ErrorText = "Not a valid Treating practice number"
                    Exit Sub
                End If
                ' An inactive practice only raises a message; the row's ErrorText stays empty.
                If xtable(0).Item("tStatus").ToString = "D" Then MsgBox("The practice is not active, please correct")
            Else
                DataGridView1.CurrentRow.ErrorText = "Not a valid practice number"
            End If
        Else
            DataGridView1.CurrentRow.ErrorText = "Could not determine validity of Practice"
        End If

	End Sub

    ''' <summary>
    ''' Mono's DataGridView raises no RowValidating; it raises RowLeave while the row left is still
    ''' current, so the row checks run from here.
    ''' </summary>
    Private Sub DataGridView1_RowLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.RowLeave
        ' Builds the cancel arguments from the left cell so the row checks receive the same column
        ' and row.
        DataGridView1_RowValidating(sender, New DataGridViewCellCancelEventArgs(e.ColumnIndex, e.RowIndex))
    End Sub

#End Region

#Region "Validation code"

	Private Sub TextBox3_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox3.Validating
		If IsNumeric(Me.TextBox3.Text) Then
			' An out-of-range number only sets the error, which HasErrors later catches;
			' non-numeric text also cancels, keeping focus in the box.
			If CDbl(Me.TextBox3.Text) < 1 Or CDbl(Me.TextBox3.Text) > 50 Then
				Me.Err_frmBatchAdd.SetError(TextBox3, "Value must be between 1 and 50")
			Else
				' Only the error on TextBox3 is removed; one set by TextBox2 stays.
				Me.Err_frmBatchAdd.SetError(TextBox3, "")
			End If
		Else
			Me.Err_frmBatchAdd.SetError(TextBox3, "Value must be between 1 and 50")
			TextBox3.Focus()
			e.Cancel = True
		End If
	End Sub

	Private Sub TextBox2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox2.Validating
		' Same range as TextBox3, but this check never cancels, so focus can still leave the box.
		If IsNumeric(Me.TextBox2.Text) Then
			If CDbl(Me.TextBox2.Text) < 1 Or CDbl(Me.TextBox2.Text) > 50 Then
				Me.Err_frmBatchAdd.SetError(TextBox2, "Value must be between 1 and 50")
			Else
				Me.Err_frmBatchAdd.SetError(TextBox2, "")
			End If
		Else
			Me.Err_frmBatchAdd.SetError(TextBox2, "Value must be between 1 and 50")
			TextBox2.Focus()
		End If
	End Sub

	Private Function HasErrors() As Boolean
		HasErrors = False
		' A copy of the list: Mono's ErrorProvider adds its icon to the parent when asked.
		For Each xControl As Control In Me.GroupBox_AddNew.Controls.Cast(Of Control).ToList()
			If Me.Err_frmBatchAdd.GetError(xControl).Length > 0 Then
				HasErrors = True
				Exit For
			End If
		Next
	End Function

	Private Function CheckAllCellInput() As Boolean
		Dim xRow As Integer
		Dim xColumn As Integer
		Dim xMaxRow As Integer = DataGridView1.RowCount
		Dim xMaxColumn As Integer = 4
		' An empty grid counts as failing; otherwise the result starts False.
		If xMaxRow > 0 Then CheckAllCellInput = False Else CheckAllCellInput = True
		For xRow = 0 To xMaxRow - 1 Step 1
			' Columns 4 to 6 must all hold values, and no row may carry an error message.
			For xColumn = 4 To 6 Step 1
                If IsDBNull(DataGridView1.Rows(xRow).Cells(xColumn).Value) Or DataGridView1.Rows(xRow).ErrorText <> "" Then
                    CheckAllCellInput = True
                    Exit Function
                End If
            Next
		Next

	End Function
#End Region

#Region "Code Modules"
    Private Sub QuickSaveBatchNo(xNewBatch As Int32, xYear As Int32)
        Dim sqlCommandText As String
        Dim sqlQuery As String
        Dim iUserName As String = My.User.Name
        Dim xBatchType As String = ""

        If RadioButton1.Checked = True Then
            sqlCommandText = "Insert into tblBatchSummary Values('','C'," + xYear.ToString + ", " + xNewBatch.ToString + ",'','','','','', '','Reserved', @UserName, @Today,'')"
            sqlQuery = "Select @@Identity"
        Else
            ' Mirrors ComboBox2_TextChanged: "Ortho" gives "O" and any other text gives "A".
            If ComboBox2.Text = "Ortho" Then
                xBatchType = "O"
            Else
                xBatchType = "A"
            End If
            sqlCommandText = "Insert into tblBatchSummary Values('', '" + xBatchType + "'," + xYear.ToString + ", " + xNewBatch.ToString + ",'','','','','', '','Reserved', @UserName, @Today,'')"
            sqlQuery = "Select @@Identity"
        End If
        Try
            Using sqlConn As New SqlConnection(My.Settings.conEMED)
                Dim sqlcmd As New SqlCommand(sqlCommandText, sqlConn)
                sqlcmd.Parameters.AddWithValue("@UserName", iUserName)
                sqlcmd.Parameters.AddWithValue("@Today", Date.Today)
                sqlConn.Open()
                sqlcmd.ExecuteScalar()
                sqlcmd.CommandText = sqlQuery
                xPublicID = sqlcmd.ExecuteScalar()
            End Using
            ' A fresh reservation is unsaved, so closing the form would release it.
            xSaveOK = False

            ' The refill loads the new row, which ReleaseReservedBatch needs to find.
            Me.TblBatchSummaryTableAdapter2.Fill(Me.dsbatch1.tblBatchSummary)
            Me.TextBox3.Text = String.Empty
            ' The refill blanks the bound Start No and Batch Type. Mono's combo box keeps its old
            ' item selected under the blank text, and then neither choosing that item nor setting
            ' it shows it, so the selection is cleared before "Man" is set again.
            Me.TextBox2.Text = "1"
            Me.ComboBox1.SelectedIndex = -1
            Me.ComboBox1.SelectedItem = "Man"
        Catch ex As Exception
            ' On failure xPublicID is reset, so saving is blocked until a number is reserved.
            xPublicID = 0
            MsgBox("Could not save the batch - Might cause duplications")
        End Try
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs)
        ' Re-runs the selected option's handler; only the claims handler reserves a number by
        ' itself.
        If Me.RadioButton1.Checked Then
            RadioButton1_CheckedChanged(sender, e)
        Else
            RadioButton2_CheckedChanged(sender, e)
        End If
    End Sub

    Private Sub ts_Add_Click(sender As Object, e As EventArgs) Handles ts_Add.Click
        If Me.RadioButton1.Checked Then
            RadioButton1_CheckedChanged(sender, e)
        Else
            RadioButton2_CheckedChanged(sender, e)
        End If
    End Sub

    Private Sub ReleaseReservedBatch()
        ' Nothing is deleted after a successful save, or when xPublicID matches no loaded row,
        ' such as 0 after a failed reservation.
        If xSaveOK = False Then
            Dim iRow As DataRow = Me.dsbatch1.tblBatchSummary.FindByid(xPublicID)
            If Not iRow Is Nothing Then
                iRow.Delete()
                ' Pushes the deletion to the database at once.
                Me.TblBatchSummaryTableAdapter2.Update(Me.dsbatch1.tblBatchSummary)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Every text change removes the unsaved reservation, then reserves a further number from
    ''' the per-type maximum and replaces xPublicID.
    ''' </summary>
    Private Sub ComboBox2_TextChanged(sender As Object, e As EventArgs) Handles ComboBox2.TextChanged
        Dim xNewBatch As Integer
        Dim sFilter As String

        ' The previous unsaved reservation is removed before a new number is taken.
        ReleaseReservedBatch()

        If sender.Text = "Ortho" Then
            ' Each type has its own maximum, e.g. the highest "O" batch is 9 gives 10.
            ' xPublicBatchNo is set before the reservation, which reads ComboBox2.Text to pick the
            ' same letter.
            xNewBatch = CInt(TblBatchSummaryTableAdapter2.GetMaxBatchNo_Auth("O"))
            xNewBatch = xNewBatch + 1
            tb_ClaimNoInt.Text = xNewBatch
            tb_BatchYear.Text = Date.Now.Year.ToString
            xPublicBatchNo = xNewBatch
            QuickSaveBatchNo(xNewBatch, CInt(tb_BatchYear.Text))
            tb_ClainUse.Text = "O"
            TextBox1.Text = Date.Now.Year.ToString + "/" + xNewBatch.ToString + "-" + tb_ClainUse.Text

        Else
            xNewBatch = CInt(TblBatchSummaryTableAdapter2.GetMaxBatchNo_Auth("A"))
            xNewBatch = xNewBatch + 1
            tb_ClaimNoInt.Text = xNewBatch
            tb_BatchYear.Text = Date.Now.Year.ToString
            xPublicBatchNo = xNewBatch
            QuickSaveBatchNo(xNewBatch, CInt(tb_BatchYear.Text))
            tb_ClainUse.Text = "A"
            TextBox1.Text = Date.Now.Year.ToString + "/" + xNewBatch.ToString + "-" + tb_ClainUse.Text
        End If


        ' Re-filters the grid to the newly labelled batch, which has no stored rows yet.
        sFilter = "tbatchNo = '" + TextBox1.Text + "'"
        TblBatchDetailsBindingSource.Filter = sFilter

    End Sub

#End Region

End Class
