Public Class frmBatchControl
    ' NOte we are using 2 tableadapters one ffor batch summary and another for details
    Private Sub frmBatchControl_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        TblBatchDetailsTableAdapter.Fill(DsBatch1.tblBatchDetails)
        ' Constraints stay off for the rest of the form's life, including the edit and save paths.
        DsBatch1.EnforceConstraints = False

        TblBatchSummaryTableAdapter2.Fill(Me.DsBatch1.tblBatchSummary)
        ' Only open manual batches appear in the grid and drive the view panel.
        TblBatchSummaryBindingSource.Filter = "tStatus = 'Open' AND tBatchType = 'MAN'"

        Me.GroupBox_AddNew.Visible = False

        GroupBox_View.Location = New Point(12, 28)

        Me.DataGridView1.Visible = True

    End Sub

    Private Sub ts_Add_Click(sender As System.Object, e As System.EventArgs) Handles ts_Add.Click
        Dim xForm As New frmBatchAdd
        xForm.Show()

    End Sub

    Private Sub TblBatchSummaryBindingSource_CurrentItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblBatchSummaryBindingSource.CurrentItemChanged
        '/// called when the grid is changed. It then ensures the machanisms changed
        Dim DataRowView1 As System.Data.DataRowView = CType(Me.TblBatchSummaryBindingSource.Current, System.Data.DataRowView)
        If DataRowView1 Is Nothing Then
            Exit Sub
        End If
        Dim dRow As dsBatch.tblBatchSummaryRow = CType(DataRowView1.Row, dsBatch.tblBatchSummaryRow)
        TextBox4.Text = dRow.nBatchNo
        TextBox5.Text = dRow.tStartClaim
        TextBox6.Text = dRow.tEndClaim
        If IsDBNull(dRow.dBatchReceive) Then
            TextBox7.Text = ""
        Else
            TextBox7.Text = CStr(dRow.dBatchReceive)
        End If
        If IsDBNull(dRow.dProcessed) Then
            TextBox8.Text = ""
        Else
            TextBox8.Text = CStr(dRow.dProcessed)
        End If
        If IsDBNull(dRow.dBatchRegistered) Then
            TextBox9.Text = ""
        Else
            TextBox9.Text = CStr(dRow.dBatchRegistered)
        End If


        TextBox10.Text = dRow.tLogUser
        TextBox11.Text = CStr(dRow.tLogDate)
        TextBox12.Text = dRow.tStatus
        TextBox13.Text = dRow.tBatchType

        MySundryCodeClass.SetAllReadOnly(GroupBox_View)

    End Sub

    Private Sub ts_Edit_Click(sender As System.Object, e As System.EventArgs) Handles ts_Edit.Click
        ' We need to load the details
        Dim xBatch As Integer

        ' xErrorOn holds the result of the last row validation. It is cleared here, so a second
        ' click goes through.
        If xErrorOn Then
            xErrorOn = False
            MsgBox("Could not save the records beacuse we have errors in the details")
            Me.DataGridView2.Focus()
            Exit Sub

        End If
        If GroupBox_View.Visible = True Then
            MySundryCodeClass.SetAllforEdit(GroupBox_View)
            Me.ts_Add.Visible = False
            ts_Save.Visible = True
            ' Cells(0) is the hidden id column because it comes first in the designer column list.
            ' Changing that list changes what is read here.
            xBatch = CInt(Me.DataGridView1.CurrentRow.Cells(0).Value) ' this is for the details
            ' This replaces all loaded details with only this batch's lines.
            TblBatchDetailsTableAdapter.FillByBatch(DsBatch1.tblBatchDetails, xBatch)
            DataGridView2.Visible = True
            DataGridView1.Visible = False
            ts_Cancel.Visible = True

        Else
            MsgBox("Edit not available in this mode")
        End If

    End Sub
    Public Sub RefreshDG()
        DsBatch1.Clear()

        ' first reset the dataview
        Me.DataGridView1.DataSource = ""
        ' Binding straight to the table bypasses TblBatchSummaryBindingSource and its Open/MAN
        ' filter, so the grid then lists every batch.
        Me.DataGridView1.DataSource = DsBatch1.tblBatchSummary

        TblBatchSummaryTableAdapter2.Fill(DsBatch1.tblBatchSummary)

        DataGridView1.Refresh()
        DataGridView1.Parent.Refresh()
    End Sub

    Private Sub ts_Save_Click(sender As System.Object, e As System.EventArgs) Handles ts_Save.Click
        ' Here we proceed to save both the nadetails and the header 
        ' firstly we validate that all rows have passed validation
        ' Secondly are we not yet time to exit
        ' Thirdly Proceed to upadte the details

        Dim xErr As String = String.Empty
        MySundryCodeClass.GridValidate(TblBatchDetailsBindingSource, DataGridView2)

        For Each dr As DataGridViewRow In Me.DataGridView2.Rows
            ' ErrorText: Mono's DataGridViewRow.GetErrorText always gives an empty string.
            xErr = dr.ErrorText
            If Not String.IsNullOrEmpty(xErr) Then
                xErr = "At least one row of the datagrid has errors"
                MsgBox(xErr)
                DataGridView2.Focus()
                Exit Sub
            End If

        Next
        ' Push pending grid edits into the rows first, or the row still being edited is not saved.
        Me.TblBatchSummaryBindingSource.EndEdit()
        Me.TblBatchDetailsBindingSource.EndEdit()

        ' The header is written before its lines, which carry FK_tblBatchSummary.
        Me.TblBatchSummaryTableAdapter2.Update(TblBatchSummaryBindingSource.DataSource)

        TblBatchDetailsTableAdapter.Update(TblBatchDetailsBindingSource.DataSource)
        Me.GroupBox_AddNew.Visible = False
        Me.GroupBox_View.Location = New Point(12, 28)
        DataGridView1.Visible = True
        Me.DataGridView2.Visible = False
        TblBatchDetailsTableAdapter.Fill(DsBatch1.tblBatchDetails)

        MySundryCodeClass.SetAllReadOnly(GroupBox_View)

    End Sub

    Private Sub ToolStripButton1_Click(sender As System.Object, e As System.EventArgs) Handles ts_Cancel.Click
        DataGridView2.CancelEdit()
        Me.GroupBox_AddNew.Visible = False
        GroupBox_View.Location = New Point(12, 28)
        DataGridView1.Visible = True
        Me.DataGridView2.Visible = False
        ' This reloads all details and drops any unsaved line edits.
        TblBatchDetailsTableAdapter.Fill(DsBatch1.tblBatchDetails)

        MySundryCodeClass.SetAllReadOnly(GroupBox_View)

    End Sub
    Dim xErrorOn As Boolean = False
    Dim xCurrentScheme As String
    Private Sub DataGridView2_RowValidating(sender As Object, e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DataGridView2.RowValidating
        '/// This will ensure validity on rows about to be Valiiidated. And if not
        ' validdated we place a note on the row and prevent exit. Each pass checksn we used to detects exit done in another event.

        ' If we do not pass here then we nullify the save 
        ' and release so that other editing can occcur
        Dim xNewFund As String = String.Empty
        Dim xNewMemNo As String = String.Empty
        Dim xNewDepNo As String = String.Empty
        Dim xNewPracNo As String = String.Empty
        Dim sc
        Dim xCurrentRow As Integer

        sc = Me.DataGridView2.CurrentCell
        xCurrentRow = Me.DataGridView2.CurrentRow.Index
        ' First test that we have a valid member. We will need to get a screen to update a batch to a new fund
        Me.DsBatch1.EnforceConstraints = False ' turn off constraints in preparation for re-allocation between funds
        ' First grab and test validity of member
        ' START with the InScheme test
        If Not IsDBNull(Me.DataGridView2.CurrentRow.Cells("dg_MemberNo").Value) Then
            xNewMemNo = CStr(Me.DataGridView2.CurrentRow.Cells("dg_MemberNo").Value)
            Me.LstMemberDependantTableAdapter1.findMember(Me.DsBatch1.lstMemberDependant, xNewMemNo)
            ' With ClearBeforeFill on, Count reflects only this lookup. FindDependant below
            ' refills the same table, so the member rows are gone after that.
            If Me.DsBatch1.lstMemberDependant.Count > 0 Then
                Me.DataGridView2.CurrentRow.ErrorText = ""
                ' Here we check that the scheme offered is current active scheme and accept.For the moment we just put a stop
                Dim xNewScheme As String
                xNewScheme = MySundryCodeClass.bdQuickFind(My.Settings.conEMED, "tMemNumber", xNewMemNo, "tblMemScheme", "tStatus", "Cur", "FK_SchemeID", Nothing)

                ' The lookup comes back as a '|' separated string. The third piece is passed on as
                ' the tblSchemeTable id, and the second piece of that next lookup is used as the
                ' scheme name.
                Dim xresult() As String = xNewScheme.Split(CChar("|"))

                xNewScheme = MySundryCodeClass.bdQuickFind(My.Settings.conEMED, "id", xresult(2), "tblSchemeTable", "", "", "tSchemeName", Nothing)

                Dim xres() As String = xNewScheme.Split(CChar("|"))
                ' The first row fixes the batch scheme in xCurrentScheme and every later row is
                ' checked against it. Row 0 must therefore be validated before any other row in
                ' the session.
                If xCurrentRow = 0 Then
                    ' we dont worry

                    xCurrentScheme = xres(1)
                Else
                    ' we ask if we have change of funf or any issue
                    xNewFund = MySundryCodeClass.bdQuickFind(My.Settings.conEMED, "tMemNumber", xNewMemNo, "tblMemScheme", "tFund", xCurrentScheme, "FK_SchemeID", Nothing)
                    Dim xre() As String = xNewFund.Split(CChar("|"))
                    ' Three pieces means the member has a row in the current scheme. Anything else
                    ' becomes "0","0", so the compare below fails and the row is flagged.
                    If xre.Length = 3 Then
                        xNewScheme = MySundryCodeClass.bdQuickFind(My.Settings.conEMED, "id", xre(2), "tblSchemeTable", "", "", "tSchemeName", Nothing)

                        Dim xres2() As String = xNewScheme.Split(CChar("|"))
                        xres = xres2

                    Else
                        ReDim xres(1)
                        xres(0) = CStr(0)
                        xres(1) = CStr(0)
                    End If
                    If xCurrentScheme = xres(1) Then
                        Me.DataGridView2.CurrentRow.ErrorText = ""
                        xErrorOn = False
                    Else
                        Me.DataGridView2.CurrentRow.ErrorText = "This batch is for " & xCurrentScheme & " but this member is not a current member of that scheme"
                        xErrorOn = True

                    End If
                End If

            Else
                Me.DataGridView2.CurrentRow.ErrorText = "Member is not a valid member"
                xErrorOn = True
                Exit Sub
            End If

        Else
            Me.DataGridView2.CurrentRow.ErrorText = "Could not determine validity of Member"
            xErrorOn = True
        End If
        ' Only the member checks set xErrorOn. Dependant and practice failures set ErrorText
        ' alone, which is what ts_Save_Click looks at.
        If xErrorOn Then
            Exit Sub
        End If
        If Not IsDBNull(Me.DataGridView2.CurrentRow.Cells("dg_DepNo").Value) Then
            xNewDepNo = CStr(Me.DataGridView2.CurrentRow.Cells("dg_DepNo").Value)
            Me.LstMemberDependantTableAdapter1.FindDependant(Me.DsBatch1.lstMemberDependant, xNewMemNo, CLng(xNewDepNo))
            ' Dependant 99 is accepted even when no dependant row matches.
            If Me.DsBatch1.lstMemberDependant.Count > 0 Or xNewDepNo = "99" Then
                Me.DataGridView2.CurrentRow.ErrorText = ""
            Else
                Me.DataGridView2.CurrentRow.ErrorText = "Dependant is not a valid for Member"
                Exit Sub
            End If
        Else
            Me.DataGridView2.CurrentRow.ErrorText = "Could not determine validity of Dependant"
        End If
        If Not IsDBNull(Me.DataGridView2.CurrentRow.Cells("dg_PracNo").Value) Or Len(MNS(Me.DataGridView2.CurrentRow.Cells("dg_PracNo").Value)) > 7 Then
            xNewPracNo = CStr(Me.DataGridView2.CurrentRow.Cells("dg_PracNo").Value)
            Me.LstLookupHCPTableAdapter1.FindHCP(Me.DsBatch1.lstLookupHCP, xNewPracNo)
            If Me.DsBatch1.lstLookupHCP.Count > 0 Then
                Me.DataGridView2.CurrentRow.ErrorText = ""
                ' Here we need to pick up whether practice is current fro the effective start date.
                'This can be done through popilatingthe table or doing a query here
                Dim HCPView As New DataView(DsBatch1.Tables("lstLookupHCP"))

                HCPView.RowFilter = "nPracNo = '" & DataGridView2.CurrentRow.Cells("dg_PracNo").Value & "'"
                HCPView.Sort = "tStatus"
                If HCPView.Count = 0 Then
                    'No matching records
                    Me.DataGridView2.CurrentRow.ErrorText = "Not a valid Treating practice number"
                    Exit Sub
                Else
                    ' A "D" status only warns. The row keeps no error text and can still be saved.
                    If HCPView.Item(0)("tStatus").ToString = "D" Then MsgBox("The practice is not active, please correct")
                End If

            Else
                Me.DataGridView2.CurrentRow.ErrorText = "Not a valid practice number"
            End If
        Else
            DataGridView2.CurrentRow.ErrorText = "Could not determine validity of Practice"
        End If


    End Sub

    ''' <summary>
    ''' Mono's DataGridView raises no RowValidating; it raises RowLeave while the row left is still
    ''' current, so the row checks run from here. It raises RowLeave too when the hidden grid's list
    ''' is refilled (Save, Cancel, Edit), where .NET validates nothing.
    ''' </summary>
    Private Sub DataGridView2_RowLeave(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.RowLeave
        If DataGridView2.Visible Then DataGridView2_RowValidating(sender, New DataGridViewCellCancelEventArgs(e.ColumnIndex, e.RowIndex))
    End Sub
End Class
