' Handles member lookup, practitioner lookup, duplicate checking and new-record setup for a
' pre-authorisation entry form. Member validation loads the member's scheme rows into
' DsClaims.tblMemScheme, shows the member's name and selects the matching scheme, then runs the
' scheme's own validation. The member and practitioner search dialogs write their picks into the
' form and re-run the related validators. They share state through xMemberChanged and
' xMemberSchemeID: the member dialog sets both, and member validation reads them to pick its path.
' CheckDup runs up to three narrowing SQL queries and returns a code for the first one that finds
' rows.
Imports iToothSharedCode

Imports System.Data
Imports System.Data.SqlClient

Partial Public Class frmPreAuth
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The e argument is never read, so Panel1_Validating and PictureBox1_Click can call this with
    ''' Nothing.
    ''' </summary>
    Private Sub TMemberNoTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TMemberNoTextBox.Validating
        '**************************************************************
        '* Make Sure that New value is not equal to the current schid 
        '* otherwise this event will loop
        '**************************************************************
        If Not xMemberChanged Then
            Dim xMsg As Integer
            Dim xResult() As String
            Dim M As String
            Dim xRow As Object
            '***********************************************************************
            '* Checks whether the Text Box is Null or Empty.
            '***********************************************************************

            If String.IsNullOrEmpty(TMemberNoTextBox.Text) Then
                ErrMain.SetError(sender, "The Member number field is mandatory")
                TMemberNoTextBox.Focus()
                xMsg = 1
            Else
                ErrMain.SetError(sender, "")
                TblClaimDetailDataGridView.Enabled = True
                xMsg = 0
            End If
            If xMsg = 0 Then

                ' Zero rows back from this member-number lookup means the number is unknown.
                TblMemSchemeTableAdapter1.FillByMemberNo(DsClaims.tblMemScheme, TMemberNoTextBox.Text)
                If DsClaims.tblMemScheme.Rows.Count = 0 Then
                    ErrMain.SetError(sender, "The Member Number is invalid - Please correct")
                    TMemberNoTextBox.Focus()
                    xMsg = 1
                Else
                    ErrMain.SetError(sender, "")
                    ErrMain.SetError(cb_Scheme, "")
                    ' A member number of exactly "8" does not take the first row. Instead it keeps
                    ' the row whose tfund matches the scheme already chosen in cb_Scheme.
                    If Not sender.text = "8" Then
                        Me.xMemberSchemeID = DsClaims.tblMemScheme.Rows(0).Item("id")
                        Me.Label1.Text = Me.DsClaims.tblMemScheme.Item(0).tMM_Title & " " & _
                                                    Me.DsClaims.tblMemScheme.Item(0).tMM_Initials & " " & _
                                                    Me.DsClaims.tblMemScheme.Item(0).tMM_Surname

                        cb_Scheme.SelectedValue = DsClaims.tblMemScheme.Rows(0).Item("FK_Schemeid")
                        ' Called directly after SelectedValue changes, so the scheme checks run on
                        ' the member's scheme without waiting for focus to leave the combo.
                        cb_Scheme_Validating(cb_Scheme, Nothing)
                        TblClaimDetailDataGridView.Enabled = True 'Added for Voucher Processing
                    Else
                        ' Looks up tSchemeName for the selected cb_Scheme id. The result is split
                        ' on "|", and its second field is compared with each row's tfund.
                        M = MySundryCodeClass.bdQuickFind(My.Settings.conEMED, "id", cb_Scheme.SelectedValue, "tblSchemeTable", "", "", "tSchemeName", Nothing)
                        xResult = M.Split("|")
                        ' Each matching row overwrites the ID, name and scheme, so with several
                        ' matches the last one wins. With none, the values already on the form
                        ' stay.
                        For Each xRow In DsClaims.tblMemScheme.Rows
                            If xRow.tfund = xResult(1) Then
                                Me.xMemberSchemeID = xRow.Item("id")
                                Me.Label1.Text = xRow.item("tMM_Title") & " " & _
                                 xRow.Item("tMM_Initials") & " " & _
                                 xRow.Item("tMM_Surname")
                                cb_Scheme.SelectedValue = xRow.Item("FK_Schemeid")
                                cb_Scheme_Validating(cb_Scheme, Nothing)
                                TblClaimDetailDataGridView.Enabled = True
                            End If
                        Next
                    End If


                    xMsg = 0
                End If
            End If
        Else
            ErrMain.SetError(cb_Scheme, "")
            ' Reached after the member dialog: the row is reloaded by the ID the dialog returned.
            ' Item(0) assumes that fill returned at least one row.
            TblMemSchemeTableAdapter1.FillByID(DsClaims.tblMemScheme, xMemberSchemeID)

            Me.Label1.Text = Me.DsClaims.tblMemScheme.Item(0).tMM_Title & " " & _
                                        Me.DsClaims.tblMemScheme.Item(0).tMM_Initials & " " & _
                                        Me.DsClaims.tblMemScheme.Item(0).tMM_Surname

            ' The member number is written back from the reloaded row, so the textbox matches the
            ' scheme membership picked in the dialog.
            Me.TMemberNoTextBox.Text = Me.DsClaims.tblMemScheme.Rows(0).Item("tMemNumber")

            cb_Scheme.SelectedValue = DsClaims.tblMemScheme.Rows(0).Item("FK_Schemeid")

        End If
    End Sub

    Private Sub Panel1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Panel1.Validating

        ' Leaving the panel re-runs the member check even if the member textbox itself never had
        ' focus.
        TMemberNoTextBox_Validating(TMemberNoTextBox, Nothing)

    End Sub

    ''' <summary>
    ''' Checks for an earlier claim line in three stages, each looser than the last. Because the
    ''' function returns String, callers receive "9", "8", "7" or "0".
    ''' </summary>
    Public Function CheckDup(ByVal xMember As String, _
                                  ByVal xPractice As String, _
                                  ByVal xDep As String, _
                                  ByVal paServiceDT As Date, _
                                  ByVal paTariff As String, _
                                  ByVal xqty As Decimal, _
                                  ByVal xAmt As Decimal, _
                Optional ByVal xToothNo As String = "") As String


        '**********************************************
        '* Check whether the service line was claimed before
        '**********************************************
        Dim xDs As DataSet 'Declare  Data Set
        Dim xDa As SqlDataAdapter 'Declare data adaptor
        Dim xCon As SqlConnection 'Declare Connection string
        Dim xSQL As String
        Dim xtmpString As String = ""
        Dim xCount As Integer
        Dim xstr As String
        Dim xstr1() As String
        ' An empty tooth number matches only lines with no tooth, null or blank. For example,
        ' xToothNo "" never matches a stored "18", while "18" matches only "18".
        If String.IsNullOrEmpty(xToothNo) Then xtmpString = " AND (tToothNo is Null or tToothNo = '')" Else xtmpString = " And tToothNo = @ToothNo"
        xstr1 = New String() {" Where dServIn = @ServiceDT", _
               " And tMemberNo = @Member", _
               " And tDepNo = @Dep", _
               " AND tPracticeNo = @Practice", _
               " AND tTariffCode = @Tariff", _
               " and nUnits = @Qty", _
               " and tLineAmt = @Amt", _
               xtmpString}
        xstr = String.Concat(xstr1)


        ' The first stage uses lstClaimHeaderDetails and requires date, member, dependant,
        ' practice, tariff, units and amount all to match.
        xSQL = "Select Headerid, tBatchNo, tClaimNo, tMemberNo, tPracticeNo from lstClaimHeaderDetails " & xstr
        xCon = New SqlConnection(My.Settings.conEMED)
        xDs = New DataSet
        xDa = New SqlDataAdapter(xSQL, xCon)
        With xDa.SelectCommand.Parameters
            .AddWithValue("@ServiceDT", paServiceDT)
            ' If(x, "") turns Nothing into an empty string, so each parameter carries a value.
            ' AddWithValue infers each SQL type from the .NET value.
            .AddWithValue("@Member", If(xMember, ""))
            .AddWithValue("@Dep", If(xDep, ""))
            .AddWithValue("@Practice", If(xPractice, ""))
            .AddWithValue("@Tariff", If(paTariff, ""))
            .AddWithValue("@Qty", xqty)
            .AddWithValue("@Amt", xAmt)
            ' @ToothNo is added only when the tooth clause built above refers to it.
            If Not String.IsNullOrEmpty(xToothNo) Then .AddWithValue("@ToothNo", xToothNo)
        End With
        ' Fill opens the closed connection itself and closes it again afterwards.
        xDa.Fill(xDs, "tblPAHeader")
        xCount = xDs.Tables(0).Rows.Count


        If xCount > 0 Then
            Return 9 'This is a Duplicate PA
        Else
            ' The second stage switches to tblClaimHeaderDetails and drops the practice condition.
            ' The same parameters are reused, so @Practice stays in the collection unused.
            xstr1 = New String() {" Where dServIn = @ServiceDT", _
               " And tMemberNo = @Member", _
               " And tDepNo = @Dep", _
               " AND tTariffCode = @Tariff", _
               " and nUnits = @Qty", _
               " and tLineAmt = @Amt", _
               xtmpString}
            xstr = String.Concat(xstr1)


            xSQL = "Select Headerid, tBatchNo, tClaimNo, tMemberNo, tPracticeNo from tblClaimHeaderDetails " & xstr
            xDa.SelectCommand.CommandText = xSQL
            ' Fill appends to the same tblPAHeader table. This stage is reached only when the
            ' earlier count was 0, so Tables(0) holds only this query's rows. For example, 0 then
            ' 2 rows gives 2, and the function returns 8.
            xDa.Fill(xDs, "tblPAHeader")
            xCount = xDs.Tables(0).Rows.Count
            If xCount > 0 Then
                Return 8 'Member was previously processed - check Voucher
            Else
                ' The third stage also drops units and amount. The same member, dependant, date,
                ' tariff and tooth returns 7 even when quantity or price differ.
                xstr1 = New String() {" Where dServIn = @ServiceDT", _
               " And tMemberNo = @Member", _
               " And tDepNo = @Dep", _
               " AND tTariffCode = @Tariff", _
               xtmpString}
                xstr = String.Concat(xstr1)

                xSQL = "Select Headerid, tBatchNo, tClaimNo, tMemberNo, tPracticeNo from tblClaimHeaderDetails " & xstr
                xDa.SelectCommand.CommandText = xSQL
                xDa.Fill(xDs, "tblPAHeader")
                xCount = xDs.Tables(0).Rows.Count
                If xCount > 0 Then
                    Return 7 'Member was previously processed - check Voucher
                Else
                    Return 0
                End If
            End If
        End If
    End Function


    Private Sub TblClaimDetailDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TblClaimDetailDataGridView.KeyDown
        If e.KeyCode = Keys.Escape Then
            '***************************************************
            '* Placing the escape test in the 'KeyDown' event instead of the 'CellKeyDown'
            '* event is critical. In the 'CellKeyDown' event it is not possible to
            '* reliably skip the cell validation code, because the ordering of
            '* the formatting, parsing and validation events varies depending on
            '* whether the call to DataGridView.CancelEdit happens before or
            '* after the validation event.
            '***************************************************
            Dim dataGridViewCell As DataGridViewCell = TblClaimDetailDataGridView.CurrentCell


            ' Only a cell showing error text is reset. Escape on a cell without an error does
            ' nothing here.
            If dataGridViewCell.ErrorText <> "" Then
                dataGridViewCell.Value = Nothing
                dataGridViewCell.ErrorText = ""
                ' The flag is set before the current cell moves, because moving it triggers
                ' validation of the cell just cleared.
                Me.xSkipCellValidation = True


                TblClaimDetailDataGridView.CurrentCell = TblClaimDetailDataGridView.Rows(dataGridViewCell.RowIndex).Cells("dgvDepNo")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles two controls, but the referring-practice box exits at once, so only the treating
    ''' practitioner is checked. The lookup pairs the group practice number with the treating
    ''' number, so it needs TPracticeNoTextBox filled.
    ''' </summary>
    Private Sub tTreatPracNo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TRefPracNoTextBox.Validating, tTreatPracNo.Validating

        If sender Is TRefPracNoTextBox Then Exit Sub
        Dim xvalidForm As String = sender.controls.owner.name
        'Test for the Treating Practicioner
        'This Field is Mandatory
        If Len(TPracticeNoTextBox.Text) > 0 Then

            ErrMain.SetError(sender, "")
            Label9.Visible = True
            Me.TblMHCPTableAdapter1.FillByTreatingDr(Me.DsClaims.tblMHCP, Me.TPracticeNoTextBox.Text, Me.tTreatPracNo.Text)
            If Me.DsClaims.tblMHCP.Count > 0 Then
                Me.Label3.Visible = True
                ' When the first MHCP row has a blank practice name, the practitioner's title,
                ' initials and surname are shown instead.
                If Len(MySundryCodeClass.MNS(Me.DsClaims.tblMHCP(0).tPracticeName)) = 0 Then
                    Me.Label9.Text = Me.DsClaims.tblMHCP(0).tTitle & " " & _
                                     Me.DsClaims.tblMHCP(0).tInitials & " " & _
                                     Me.DsClaims.tblMHCP(0).tSurname
                    Me.Label3.Text = Me.DsClaims.tblMHCP(0).fk_Values_Dicipline
                Else
                    Me.Label9.Text = Me.DsClaims.tblMHCP(0).tPracticeName
                    Me.Label3.Text = Me.DsClaims.tblMHCP(0).fk_Values_Dicipline

                End If

                ErrMain.SetError(sender, "")

            Else
                Me.Label3.Visible = False
                ErrMain.SetError(sender, "Mandatory field - Must be completed with a valid entry")
                Me.Label9.Text = "Unknown Treating Practicioner or " & vbCrLf & "Treating Dr not part of the Group Practice"
                Me.Label3.Text = String.Empty
                ' Cancelling keeps focus on the field until a known practitioner is entered
                ' (callers that pass e = Nothing get the message only).
                If e IsNot Nothing Then e.Cancel = True

            End If
        Else
            ErrMain.SetError(sender, "Mandatory field - Must be completed with a valid entry")
            Me.Label3.Text = String.Empty
            If e IsNot Nothing Then e.Cancel = True
        End If


    End Sub

    Private Sub TPayIndListBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TPayIndListBox.Validating
        ' Accepts Y or N in either case. Anything else, blank included, sets the error and
        ' cancels, so focus stays on the list box.
        If MySundryCodeClass.MNS(TPayIndListBox.Text).ToUpper = "Y" Or MySundryCodeClass.MNS(TPayIndListBox.Text).ToUpper = "N" Then
            ErrMain.SetError(sender, "")

        Else
            ErrMain.SetError(sender, "Values must be Y or N")
            e.Cancel = True
        End If
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Dim xForm As New diaFindHCP

        ' The dialog is given the current group practice number through its Tag.
        xForm.Tag = Me.TPracticeNoTextBox.Text
        xForm.ShowDialog()
        If xForm.DialogResult = Windows.Forms.DialogResult.OK Then
            ' After OK, the group and treating practice numbers come from the dialog's
            ' ClaimEntryVariables.xGrpPracNo and xPracNo.
            TPracticeNoTextBox.Text = ClaimEntryVariables.xGrpPracNo
            tTreatPracNo.Text = ClaimEntryVariables.xPracNo
            ' Panel1_Validating re-runs the member check, then the reference number is validated,
            ' and focus moves on to the total amount.
            Panel1_Validating(Panel1, Nothing)
            TRefNoTextBox_Validating(TRefNoTextBox, Nothing)
            NTotAmtTextBox.Focus()
        End If
        xForm.Dispose()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Dim xForm As New diaFindMember

        xForm.Tag = Me.TMemberNoTextBox.Text
        xForm.ShowDialog()
        If xForm.DialogResult = Windows.Forms.DialogResult.OK Then
            ' After OK, the dialog's Tag holds the chosen member-scheme ID. Setting xMemberChanged
            ' sends member validation down the reload-by-ID branch.
            xMemberSchemeID = xForm.Tag
            xMemberChanged = True
            TMemberNoTextBox_Validating(TMemberNoTextBox, Nothing)
        End If
        xForm.Dispose()
    End Sub

    Private Sub frmPreAuth_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '*************************************************
        '* Form Load Event
        '* The Form will either be called in 'Read Only Mode'
        '* with a tag of 1, in which case no AddNew will be
        '*  executed.
        '*************************************************
        Dim xOperation As String = Me.Tag.ToString

        ' The caller must set Tag before the form loads, because ToString on a Nothing Tag throws.
        Select Case xOperation
            ' "Add" only changes the colour. No header or detail row is added on this path.
            Case "Add"
                Me.BackColor = Color.Cyan
            Case "1"
                Exit Sub
            Case Else
                Dim xRow As System.Data.DataRow 'Dec
                Dim xNewUniqueNo As Integer

                ' AddNew makes the new header the current item. Its PA_Number is then read back
                ' and converted to Integer, and 0 is used when the binding source is empty.
                Me.TblPAHeaderBindingSource.AddNew()
                If Me.TblPAHeaderBindingSource.Count > 0 Then
                    xNewUniqueNo = Me.TblPAHeaderBindingSource.Current.item("PA_Number").ToString
                Else
                    xNewUniqueNo = 0
                End If

                Me.Label4.Text = ""
                Me.Label1.Text = ""
                Me.Label3.Text = ""
                Me.tStatusLabel1.Text = "AddNew"
                ' The total amount starts at 0 for a new record.
                If Not IsDBNull(Me.NTotAmtTextBox.Text) Then Me.NTotAmtTextBox.Text = 0



                ' Mono's grid commits a line still being added when one of its cells is left with an
                ' error; new lines carry the placeholder PA_Number that RowValidating gives (xID).
                Me.DsPreAuth.tblPADetail.PA_NumberColumn.DefaultValue = xID
                ' The header's binding is done before the detail line is added, so the new line
                ' receives the PA_Number default set just above.
                GridAddNew(Me.TblPADetailBindingSource, Me.TblClaimDetailDataGridView)
                Fill_Batch()
                Fill_Scheme()
                Try
                    ' The pay indicator defaults to its first entry, so TPayIndListBox_Validating
                    ' has a value to test.
                    Me.TPayIndListBox.SelectedIndex = 0
                Catch ex As Exception
                    MsgBox("")
                End Try


                xRow = Me.TblPADetailBindingSource.Current.row
        End Select


    End Sub


End Class
