''' <summary>Job 6, View Claims: a posted batch of two claims, as claim entry and the validation leave them.</summary>
<Collection("db")>
Public Class ViewerTests
    Implements IDisposable
    ''' <summary>
    ''' The batch number ties the seeded rows together: the batch summary row and both claim headers
    ''' carry it in tBatchNo, and Open picks it in the viewer's batch list to load them.
    ''' </summary>
    Public Const BatchNo As String = "2011/223-C"
    ''' <summary>
    ''' These hold the database ids that Seed.Insert returns in the constructor. Tests use them in
    ''' WHERE clauses to read back what the viewer wrote, and Claim1 is also passed to Line to add
    ''' extra lines.
    ''' </summary>
    Private Claim1, Claim2, Line1, Line2, Line3 As Long

    ''' <summary>
    ''' xUnit builds a new instance for each Fact, so this seeding runs once per test, and each test
    ''' sees the two claims as the constructor leaves them.
    ''' </summary>
    Public Sub New()
        ' Fresh and Reset run before any insert, so every row below is added after them.
        Seed.Fresh()
        Ui.Reset()
        ' A second doctor of the group practice, in the network with it; claim 2 is his.
        Seed.Insert("INSERT INTO tblMHCP (nGrpPracNo, nPracNo, fk_Values_Dicipline, tTitle, tPracticeName, tSurname, tInitials, tStatus, tPayStatus) VALUES ('7000001', '7000002', '54', 'Dr', '', 'Green', 'G', 'A', 'Provider')")
        ' TOP 1 ties doctor 7000002 to the first network row under group 7000001.
        ' NetworkLabelOfATreatingDoctorInAGroup relies on this row when claim 2 is selected.
        Seed.Insert("INSERT INTO tblNetworkDR (FK_NetworkID, nGrpPracNo, nPracNo, NetworkStatus, dActiveDate) VALUES ((SELECT TOP 1 id FROM tblNetwork), '7000001', '7000002', 'Active', '2000-01-01')")
        ' The status 'Posted' is what the first test expects in tsl_BatchStatus. @p0 is bound to
        ' BatchNo, and the batch covers claims '1' to '2'.
        Seed.Insert("INSERT INTO tblBatchSummary (tBatchNo, tBatchUse, nBatchYear, nBatchNo, tStartClaim, tEndClaim, dBatchReceive, dProcessed, dBatchRegistered, tBatchType, tStatus, tLogUser, tLogDate) VALUES (@p0, 'C', 2011, 223, '1', '2', '2011-05-10 00:00:00', '2011-05-12 00:00:00', '2011-05-10 00:00:00', 'Man', 'Posted', 'clerk', '2011-05-12 00:00:00')", BatchNo)
        ' Claim 1's total, 650, is its two lines, 250 + 400. Its treating practice is the group
        ' number itself. Claim 2 is for 300, its single line, and is treated by 7000002.
        Claim1 = Header("1", "1001", Seed.MemberID, "REF1", 650, "7000001")
        Claim2 = Header("2", "1002", Seed.Member2ID, "REF2", 300, "7000002")
        Line1 = Line(Claim1, 1, 0, "Smith, John", "8101", "", 250, 250, 0)
        Line2 = Line(Claim1, 2, 1, "Smith, Anna", "8201", "11", 400, 400, 0)
        Line3 = Line(Claim2, 1, 0, "Jones, Mary", "8101", "", 300, 250, 50)
        ' Each claim gets one error row tied to one of its lines. The first test expects code 510
        ' on the errors tab while claim 1 is selected, and not claim 2's 555.
        Seed.Insert("INSERT INTO tblClaimErr (FK_ClaimHeaderID, FK_CLaimDetailID, FK_ErrorID, tErrCode, nCount, tErrReason, tErrMsg, dLogDate, tLogUser, tLogMachine, tErrType) VALUES (@p0, @p1, 0, '510', 1, 'Invalid tooth number', 'CR - Tooth', '2011-05-12 00:00:00', 'clerk', 'pc1', 'CR')", Claim1, Line2)
        Seed.Insert("INSERT INTO tblClaimErr (FK_ClaimHeaderID, FK_CLaimDetailID, FK_ErrorID, tErrCode, nCount, tErrReason, tErrMsg, dLogDate, tLogUser, tLogMachine, tErrType) VALUES (@p0, @p1, 0, '555', 1, 'Amount above the scheme tariff', 'SL - Over tariff', '2011-05-12 00:00:00', 'clerk', 'pc1', 'SL')", Claim2, Line3)
    End Sub

    ''' <summary>
    ''' Forms still open when a test ends, including one that failed before CloseAll, are closed
    ''' here. ToList takes a snapshot first, because closing a form removes it from
    ''' Application.OpenForms during the loop. The forms are closed in reverse of that collection's
    ''' order.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form).Reverse().ToList()
            f.Close()
        Next
    End Sub

    Private Function Header(claimNo As String, member As String, memberID As Long, refNo As String, amount As Decimal, treating As String) As Long
        Return Seed.Insert("INSERT INTO tblClaimHeader (tBatchNo, tClaimNo, tMemberNo, tPracticeNo, tTreatingPracNo, dServIn, tRefNo, nTotAmt, nLineAmtTot, tInBalance, tLastUser, dLastUpdate, tPayInd, tStatus, FK_SchemeID, FK_MemberID) VALUES (@p0, @p1, @p2, '7000001', @p7, '2011-05-02 00:00:00', @p3, @p4, @p4, 'Y', 'clerk', '2011-05-11 00:00:00', 'Y', 'Added', @p5, @p6)",
                           BatchNo, claimNo, member, refNo, amount, Seed.SchemeID, memberID, treating)
    End Function

    Private Function Line(header As Long, lineNo As Integer, dep As Integer, depName As String, tariff As String, tooth As String, amount As Decimal, benefit As Decimal, member As Decimal) As Long
        Return Seed.Insert("INSERT INTO tblClaimDetail (FK_HeaderID, nLineNo, tDepNo, tDepName, dServIn, dServOut, tTariffCode, nUnits, tOperator, tFlagModifier, tToothNo, tLineAmt, tStatus, tUser, dUpdateDate, nLineAmt_Member, nLineAmt_Benefit, tICD) VALUES (@p0, @p1, @p2, @p3, '2011-05-02 00:00:00', '2011-05-02 00:00:00', @p4, 1, '0', 'N', @p5, @p6, 'Added', 'clerk', '2011-05-11 00:00:00', @p8, @p7, 'K02.1')",
                           header, lineNo, dep, depName, tariff, tooth, amount, benefit, member)
    End Function

    ''' <summary>The viewer as Form1's View Claims opens it, with the batch picked from its list.</summary>
    Private Function Open() As galbeRio.frmClaimViewer
        ' The viewer is reached through the menu form's View Claims item. The pump lets it show
        ' before Single, which fails the test unless exactly one viewer is open.
        Dim menu As New galbeRio.Form1
        menu.Show()
        menu.ViewClaimsToolStripMenuItem.PerformClick()
        Ui.Pump(100)
        Dim viewer = Application.OpenForms.OfType(Of galbeRio.frmClaimViewer).Single()
        ' Setting SelectedValue in code does not raise SelectionChangeCommitted, so Raise calls
        ' the combo's protected handler to make the viewer load the batch as a user's pick would.
        viewer.cb_BatchSelect.SelectedValue = BatchNo
        Raise(viewer.cb_BatchSelect, "OnSelectionChangeCommitted")
        Ui.Pump(100)
        Return viewer
    End Function

    ''' <summary>What a mouse pick or click does: the control's protected On… method.</summary>
    Private Shared Sub Raise(target As Control, method As String)
        ' The method is looked up by name on the control's runtime type. Only On… methods taking a
        ' plain EventArgs fit the argument list, and a name that is not found leaves GetMethod
        ' returning Nothing, so Invoke then fails.
        target.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    ''' <summary>Types into a box and moves the focus on, so its Validating runs.</summary>
    Private Shared Sub Type(box As Control, text As String, nextBox As Control)
        ' Focus goes to the box before the text is set and then moves on, so leaving the box
        ' raises its Validating on the new text. The caret is put at the end as after typing; a
        ' ComboBox skips that step.
        box.Select()
        box.Text = text
        If TypeOf box Is TextBox Then CType(box, TextBox).SelectionStart = text.Length
        nextBox.Select()
        Ui.Pump(50)
    End Sub

    ''' <summary>Types into a cell of a grid and leaves it, so its CellValidating runs on the typed value.</summary>
    Private Shared Sub EditCell(grid As DataGridView, row As Integer, column As String, text As String)
        ' BeginEdit(True) opens the cell's editing control, with its text selected. If the cell
        ' cannot be edited, EditingControl stays Nothing and the next line fails. EndEdit commits,
        ' which raises CellValidating with the typed text.
        grid.CurrentCell = grid.Rows(row).Cells(column)
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
        grid.EndEdit()
        Ui.Pump(50)
    End Sub

    Private Shared Sub SelectClaim(viewer As galbeRio.frmClaimViewer, row As Integer)
        ' Moving the current cell of the header grid changes the selected claim. That move is what
        ' makes the viewer save, or prompt for, an edited claim. Row 1 is claim 2.
        viewer.dgBatchHeader.CurrentCell = viewer.dgBatchHeader.Rows(row).Cells(2)
        Ui.Pump(100)
    End Sub

    ''' <summary>A mouse click on a cell, as the grid gets it from the window system (WM_LBUTTONDOWN/UP).</summary>
    Private Shared Sub Click(grid As DataGridView, row As Integer, column As Integer)
        ' The click goes to the centre of the cell as it is drawn. A cell not on screen gives an
        ' empty rectangle, which puts the click at the grid's corner.
        Dim cell = grid.GetCellDisplayRectangle(column, row, False)
        Ui.Click(grid, New Drawing.Point(cell.Left + cell.Width \ 2, cell.Top + cell.Height \ 2))
        Ui.Pump(100)
    End Sub

    ''' <summary>The Tab key as the focused control passes it on (its ProcessDialogKey, up to the grid or the form).</summary>
    Private Shared Sub PressTab(target As Control, Optional times As Integer = 1)
        For i = 1 To times
            ' The method is found on Control, but reflection calls it virtually, so the target's
            ' own override runs, for example DataGridView's, which moves between cells.
            GetType(Control).GetMethod("ProcessDialogKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {Keys.Tab})
            Ui.Pump(30)
        Next
    End Sub

    ''' <summary>
    ''' The viewer is closed before the menu form, so any closing prompt it raises is answered from
    ''' the queue the test set up. ToList snapshots the open menu forms before closing them.
    ''' </summary>
    Private Shared Sub CloseAll(viewer As Form)
        viewer.Close()
        For Each f In Application.OpenForms.OfType(Of galbeRio.Form1).ToList()
            f.Close()
        Next
    End Sub

    <Fact>
    Public Sub ViewClaimsShowsTheBatchAndSavesAnEditedHeader()
        Dim viewer = Open()
        ' Two header rows are the two claims. Two detail rows are claim 1's lines, so the first
        ' claim is the one shown after loading.
        Assert.Equal(2, viewer.dgBatchHeader.Rows.Count)
        Assert.Equal(2, viewer.TblClaimDetailDataGridView.Rows.Count)
        Assert.Equal("Mr J Smith", viewer.Label1.Text)
        Assert.Equal("DentNet", viewer.Label20.Text)
        Assert.Equal("Not Transmitted", viewer.ListBox1.Items(0))
        Assert.Equal("Batch Status: Posted", viewer.tsl_BatchStatus.Text)
        viewer.TabControl1.SelectedTab = viewer.TabPage3
        Ui.Pump(50)
        ' Error code 510 is the error row seeded for claim 1's second line.
        Assert.Equal("510", viewer.DataGridView1.Rows(0).Cells("TErrCodeDataGridViewTextBoxColumn").Value)
        ' No message box has been shown while loading and browsing the tabs.
        Assert.Empty(Ui.Messages)

        ' The reference of claim 1 edited, then claim 2 chosen: the change is saved and re-validation offered.
        viewer.TabControl1.SelectedTab = viewer.TabPage4
        Ui.Pump(50)
        ' This edits the reference number of claim 1 and leaves the box. Nothing is written until
        ' another claim is selected.
        Type(viewer.TextBox6, "REF1B", viewer.TextBox9)
        ' Answers are used in order: OK to the save prompt, then Yes to the re-validation prompt
        ' raised by the following SelectClaim.
        Ui.Answer("OK", "Yes")
        SelectClaim(viewer, 1)
        Assert.Equal({"Changes has been made - Select Cancel if you do not want to save the changes",
                      "You probably need to recalulate the clinical rejections and scheme limitations, Click Yes to recalcuate now"}, Ui.Messages)
        ' The saved row shows both the new reference and tStatus changed from the seeded 'Added'
        ' to 'Changed'.
        Dim saved = Db.Rows("SELECT tRefNo, tStatus FROM tblClaimHeader WHERE id = @p0", Claim1).Rows(0)
        Assert.Equal({"REF1B", "Changed"}, {saved(0), saved(1)})
        ' After the switch the detail binding holds claim 2's single line, and its amount is shown
        ' formatted as 300.00.
        Assert.Equal(1, viewer.TblClaimDetailBindingSource.Count)
        Assert.Equal("300.00", viewer.TblClaimDetailDataGridView.Rows(0).Cells("dgvLineAmt").FormattedValue)
        Assert.Equal("Mrs M Jones", viewer.Label1.Text)
        CloseAll(viewer)
    End Sub

    <Fact>
    Public Sub NetworkLabelOfATreatingDoctorInAGroup()
        Dim viewer = Open()
        ' Claim 2's treating practitioner is 7000002. The network label comes through that
        ' doctor's tblNetworkDR row under group 7000001.
        SelectClaim(viewer, 1)
        Assert.Equal("7000002", viewer.TRefPracNoTextBox.Text)
        Assert.Equal("DentNet", viewer.Label20.Text)
        CloseAll(viewer)
    End Sub
    <Fact>
    Public Sub ReverseLinesWritesTheTickedLineAndCancelDropsTheTick()
        Dim viewer = Open()
        Dim grid = viewer.TblClaimDetailDataGridView
        ' Button1 toggles: the first click shows the reversal tick column and relabels itself
        ' "Submit Reversal", and the second submits.
        viewer.Button1.PerformClick()
        Assert.True(grid.Columns("blnReverseRequestCol").Visible)
        Assert.Equal("Submit Reversal", viewer.Button1.Text)
        ' Row 0 is Line1. After the OK and No answers, only that line's blnReverseRequest is
        ' written; Line2's stays DBNull.
        grid.Rows(0).Cells("blnReverseRequestCol").Value = True
        Ui.Answer("OK", "No")
        viewer.Button1.PerformClick()
        Assert.Equal("Reverse Lines", viewer.Button1.Text)
        Assert.False(grid.Columns("blnReverseRequestCol").Visible)
        Assert.True(CBool(Db.Scalar("SELECT blnReverseRequest FROM tblClaimDetail WHERE id = @p0", Line1)))
        Assert.True(IsDBNull(Db.Scalar("SELECT blnReverseRequest FROM tblClaimDetail WHERE id = @p0", Line2)))

        ' Cancel: the tick taken off line 1 is dropped, and closing has nothing to save.
        viewer.Button1.PerformClick()
        ' Button2 cancels: it hides itself and the tick column, and Line1 keeps its saved True, as
        ' the final asserts confirm.
        grid.Rows(0).Cells("blnReverseRequestCol").Value = False
        viewer.Button2.PerformClick()
        Assert.False(viewer.Button2.Visible)
        Assert.False(grid.Columns("blnReverseRequestCol").Visible)

        ' Cancel at the save prompt: the tick put on line 2 is neither saved nor offered again on closing.
        viewer.Button1.PerformClick()
        grid.Rows(1).Cells("blnReverseRequestCol").Value = True
        ' Only one answer is queued here. The three messages are the two from the first submit
        ' plus this Cancel, so closing the viewer raised no further prompt.
        Ui.Answer("Cancel")
        viewer.Button1.PerformClick()
        CloseAll(viewer)
        Assert.Equal(3, Ui.Messages.Count)
        Assert.True(CBool(Db.Scalar("SELECT blnReverseRequest FROM tblClaimDetail WHERE id = @p0", Line1)))
        Assert.True(IsDBNull(Db.Scalar("SELECT blnReverseRequest FROM tblClaimDetail WHERE id = @p0", Line2)))
    End Sub

    <Fact>
    Public Sub UnknownTreatingPractitionerIsShownAndBlocksTheSave()
        Dim viewer = Open()
        viewer.TabControl1.SelectedTab = viewer.TabPage4
        Ui.Pump(50)
        ' 7000009 has no tblMHCP row under group 7000001. The same text appears on the error
        ' provider and, split over two lines, in Label18.
        Type(viewer.tbTreatingNo, "7000009", viewer.TextBox9)
        Assert.Equal("Unknown Treating Practicioner or Treating Dr not part of the Group Practice", viewer.ErrMain.GetError(viewer.tbTreatingNo))
        Assert.Equal("Unknown Treating Practicioner or " & vbCrLf & "Treating Dr not part of the Group Practice", viewer.Label18.Text)
        ' Leaving the claim while the error stands shows one message and writes nothing, so the
        ' treating number stays 7000001.
        SelectClaim(viewer, 1)
        Assert.Equal({"Ooops there are errors, the data changes has not been saved"}, Ui.Messages)
        Assert.Equal("7000001", Db.Scalar("SELECT tTreatingPracNo FROM tblClaimHeader WHERE id = @p0", Claim1))
        CloseAll(viewer)
    End Sub

    <Fact>
    Public Sub UnknownMemberNumberIsShownAsUnknown()
        Dim viewer = Open()
        ' Member 9999 is not seeded, so the name label reads Unknown Member. Cancel is queued for
        ' a closing prompt, but this test does not check whether one appears.
        Type(viewer.TMemberNoTextBox, "9999", viewer.TPracticeNoTextBox)
        Assert.Equal("Unknown Member", viewer.Label1.Text)
        Ui.Answer("Cancel")
        CloseAll(viewer)
    End Sub

    ''' <summary>Edit Claim Details: a service date edited takes the birth date and age (in birthdays) of
    ''' the line's own dependant, and one of a dependant without a record is marked.</summary>
    <Fact>
    Public Sub EditedServiceDateTakesTheLinesOwnDependantsAge()
        ' Both changes are made before Open, so the grid loads a third line for dependant 7, which
        ' has no record, and Line2 with NULL units.
        Line(Claim1, 3, 7, "Nobody", "8101", "", 100, 100, 0)
        Db.Exec("UPDATE tblClaimDetail SET nUnits = NULL WHERE id = @p0", Line2)
        Dim viewer = Open()
        Dim g = viewer.DataGridView2
        viewer.TabControl1.SelectedTab = viewer.TabPage5
        Ui.Pump(50)
        ' The rows are edited in the order 1, 0, 2, so each row's age has to come from its own
        ' dependant and not from the row edited before it.
        For Each r In {1, 0, 2}
            EditCell(g, r, "DServInDataGridViewTextBoxColumn1", "2011-02-15")
        Next
        ' Only the first two rows are read; row 2 has no dependant record and carries the error
        ' text instead. Age counts birthdays: a birth in May 1970 gives 40, not 41, at a service
        ' date in February 2011.
        Dim ages = g.Rows.Cast(Of DataGridViewRow).Take(2).Select(Function(x) CDate(x.Cells("DDepBirthdateDataGridViewTextBoxColumn").Value).ToString("yyyy-MM-dd") & " " & x.Cells("NDepAgeDataGridViewTextBoxColumn").Value.ToString)
        Assert.Equal({"1970-05-01 40", "2005-03-01 5"}, ages)
        Assert.Equal("The patient's age could not be calculated", g.Rows(2).Cells("DServInDataGridViewTextBoxColumn1").ErrorText)
        Assert.Empty(Ui.Messages)
        CloseAll(viewer)
    End Sub

    <Fact>
    Public Sub PayIndicatorMustBeYOrN()
        Dim viewer = Open()
        viewer.TabControl1.SelectedTab = viewer.TabPage4
        Ui.Pump(50)
        ' The pay indicator X is rejected, and N clears the error. The OK and No answers cover the
        ' save prompts when the claim is left, and N is what gets saved.
        Type(viewer.TextBox9, "X", viewer.TextBox6)
        Assert.Equal("Values must be Y or N", viewer.ErrMain.GetError(viewer.TextBox9))
        Type(viewer.TextBox9, "N", viewer.TextBox6)
        Assert.Equal("", viewer.ErrMain.GetError(viewer.TextBox9))
        Ui.Answer("OK", "No")
        SelectClaim(viewer, 1)
        Assert.Equal("N", Db.Scalar("SELECT tPayInd FROM tblClaimHeader WHERE id = @p0", Claim1))
        CloseAll(viewer)
    End Sub

    <Fact>
    Public Sub SchemeMustBeChosenFromTheList()
        Dim viewer = Open()
        viewer.TabControl1.SelectedTab = viewer.TabPage4
        Ui.Pump(50)
        ' Setting the combo's text to an entry that is not in its list and then moving focus away
        ' runs its validation. The error then blocks the save on closing, so the reference stays
        ' REF1.
        Type(viewer.TextBox6, "REF1B", viewer.ComboBox1)
        viewer.ComboBox1.Text = "99 - None"
        viewer.TextBox6.Select()
        Assert.Equal("A Scheme must be selected", viewer.ErrMain.GetError(viewer.ComboBox1))
        CloseAll(viewer)
        Assert.Equal({"Ooops there are errors, the data changes has not been saved"}, Ui.Messages)
        Assert.Equal("REF1", Db.Scalar("SELECT tRefNo FROM tblClaimHeader WHERE id = @p0", Claim1))
    End Sub

    <Fact>
    Public Sub TheSchemeListShowsTheClaimsSchemeAndSavesTheOnePicked()
        ' Mono's lists matched the scheme id as text or Integer against the ids (Long) by Equals and selected nothing,
        ' and its EndCurrentEdit pulls no binding, so the scheme set in the disabled Scheme ID box was never saved.
        ' The list is tabbed into, moved up a scheme with the keys, and left.
        Dim basic = Seed.Insert("INSERT INTO tblSchemeTable (tSchemeCode, tSchemeName, tOption, tPickList) VALUES ('05', 'BasicCare', 'STD', '05 - BasicCare')")
        ' BasicCare is inserted before Open so that the scheme lists load it.
        Dim viewer = Open()
        Assert.Equal("10 - DentalCare", viewer.cb_Scheme.Text)
        viewer.TabControl1.SelectedTab = viewer.TabPage4
        Ui.Pump(50)
        Assert.Equal("10 - DentalCare", viewer.ComboBox1.Text)
        ' Leaving the group practice blanks the treating number of a group of two; it is typed again.
        Dim typed As New Dictionary(Of Control, String) From {{viewer.tbTreatingNo, "7000001"}, {viewer.TextBox9, "N"}}
        ' Each box must be the active control when it is reached, so this order is the tab order
        ' the form must keep. The Up key moves the list one entry up from DentalCare, and the
        ' asserts expect BasicCare there.
        For Each box As Control In {viewer.TextBox4, viewer.ComboBox1, viewer.TextBox6, viewer.tbPracticeNo, viewer.tbTreatingNo, viewer.TextBox9}
            Assert.Same(box, viewer.ActiveControl)
            If typed.ContainsKey(box) Then box.Text = typed(box)
            If box Is viewer.ComboBox1 Then
                Ui.Key(box, Keys.Up)
            End If
            PressTab(box)
        Next
        Assert.Equal("05 - BasicCare", viewer.ComboBox1.Text)
        Assert.Equal("", viewer.ErrMain.GetError(viewer.ComboBox1))
        Ui.Answer("OK", "No")
        ' The claim is changed by a real mouse click on the header grid. Only the first of the two
        ' prompts is checked.
        Click(viewer.dgBatchHeader, 1, 2)
        Assert.Equal("Changes has been made - Select Cancel if you do not want to save the changes", Ui.Messages(0))
        ' The values are compared as text, so FK_SchemeID must equal the id of the BasicCare row
        ' inserted above.
        Assert.Equal({"N", basic.ToString}, Db.Rows("SELECT tPayInd, FK_SchemeID FROM tblClaimHeader WHERE id = @p0", Claim1).Rows(0).ItemArray.Select(Function(v) v.ToString))
        CloseAll(viewer)
    End Sub

    <Fact>
    Public Sub PracticeFinderSetsGroupAndTreatingPractice()
        Dim viewer = Open()
        viewer.TabControl1.SelectedTab = viewer.TabPage4
        Ui.Pump(50)
        ' The handler runs when the finder dialog opens. It picks practitioner 7000002 by clicking
        ' its row header, then clicks OK.
        Ui.OnDialog("diaFindHCP", Sub(f)
                                      Dim finder = CType(f, galbeRio.diaFindHCP)
                                      ' The practice is picked by its row header (Mono's grid leaves the current row where it was).
                                      Dim row = finder.DataGridView1.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells("NPracNoDataGridViewTextBoxColumn").Value) = "7000002")
                                      ' Column -1 is the row header, so the click selects the
                                      ' whole row.
                                      Dim header = finder.DataGridView1.GetCellDisplayRectangle(-1, row.Index, False)
                                      Ui.Click(finder.DataGridView1, New Drawing.Point(header.X + header.Width \ 2, header.Y + header.Height \ 2))
                                      Ui.Click(finder.OK_Button, New Drawing.Point(5, 5))
                                  End Sub)
        ' The Pay To box is clicked, then the finder's icon; neither box found is left.
        viewer.TextBox9.Select()
        ' Clicking the icon opens the finder, and the pump lets it close. Label18 then combines
        ' the seeded doctor's title, initials and surname, and below them his fk_Values_Dicipline
        ' value.
        Ui.Click(viewer.PictureBox2, New Drawing.Point(5, 5))
        Ui.Pump(100)
        Assert.Equal("7000001", viewer.tbPracticeNo.Text)
        Assert.Equal("7000002", viewer.tbTreatingNo.Text)
        Assert.Equal("Dr G Green" & vbCrLf & "54", viewer.Label18.Text)
        Ui.Answer("OK", "No")
        Click(viewer.dgBatchHeader, 1, 2)
        Assert.Equal("7000002", Db.Scalar("SELECT tTreatingPracNo FROM tblClaimHeader WHERE id = @p0", Claim1))
        CloseAll(viewer)
    End Sub

    <Fact>
    Public Sub LineErrorCountStartsAfreshOnTheNextLine()
        Dim viewer = Open()
        viewer.TabControl1.SelectedTab = viewer.TabPage5
        Ui.Pump(100)
        Dim grid = viewer.DataGridView2
        ' Tooth 99 is invalid. Row 1 still shows 1 error, not 2, so the count from row 0 is not
        ' carried over. Tooth 12 then clears it.
        EditCell(grid, 0, "TToothNoDataGridViewTextBoxColumn", "99")
        Assert.Equal("The line has 1 errors.", grid.Rows(0).ErrorText)
        EditCell(grid, 1, "TToothNoDataGridViewTextBoxColumn", "99")
        Assert.Equal("The line has 1 errors.", grid.Rows(1).ErrorText)
        EditCell(grid, 1, "TToothNoDataGridViewTextBoxColumn", "12")
        Assert.Equal("", grid.Rows(1).ErrorText)
        CloseAll(viewer)
    End Sub

    <Fact>
    Public Sub TabThroughALineKeepsItsTariffFlagsAndErrorCount()
        ' Mono raises RowLeave/RowEnter at every cell move: the line's flags and error count were reset at each cell.
        Dim viewer = Open()
        viewer.TabControl1.SelectedTab = viewer.TabPage5
        Ui.Pump(100)
        Dim grid = viewer.DataGridView2
        ' The click puts the current cell on the tariff. Each value is typed into the cell reached
        ' by the previous Tab, and an empty string leaves that cell untouched.
        Click(grid, 0, grid.Columns("dgv2Tariff").Index)
        ' 8201 needs no units; the tooth 99 and the ICD code K99 are errors.
        For Each typed In {"8201", "", "99", "0", "", "", "K99"}
            If typed <> "" Then grid.EditingControl.Text = typed
            PressTab(grid)
        Next
        ' The 0 units raise no error because 8201 needs none, so only the tooth and the ICD code
        ' count.
        Assert.Equal("", grid.Rows(0).Cells("dgv2Units").ErrorText)
        Assert.Equal("The line has 2 errors.", grid.Rows(0).ErrorText)
        CloseAll(viewer)
    End Sub

    <Fact>
    Public Sub DependantLookupNamesTheLinesPatient()
        Dim viewer = Open()
        viewer.TabControl1.SelectedTab = viewer.TabPage5
        Ui.Pump(100)
        Dim grid = viewer.DataGridView2
        ' Dependant 7 is rejected. Dependant 1 fills in the name from its record, and the name is
        ' saved to Line1 when the claim is left.
        EditCell(grid, 0, "dgv2Dep", "7")
        Assert.Equal("Dependant does not exist for this Main Member", grid.Rows(0).Cells("dgv2Dep").ErrorText)
        EditCell(grid, 0, "dgv2Dep", "1")
        Assert.Equal("Anna, Smith", grid.Rows(0).Cells("TDepNameDataGridViewTextBoxColumn").Value)
        Ui.Answer("OK", "No")
        SelectClaim(viewer, 1)
        Dim saved = Db.Rows("SELECT tDepNo, tDepName FROM tblClaimDetail WHERE id = @p0", Line1).Rows(0)
        Assert.Equal({"1", "Anna, Smith"}, {saved(0).ToString, saved(1).ToString})
        CloseAll(viewer)
    End Sub

    <Fact>
    Public Sub ClaimsBrowseBackAndForthAfterASavedLineEdit()
        Dim viewer = Open()
        viewer.TabControl1.SelectedTab = viewer.TabPage5
        Ui.Pump(100)
        Dim grid = viewer.DataGridView2
        Ui.TypeIntoCell(grid, 0, "TICDDataGridViewTextBoxColumn", "K04.7")
        ' Tab moves on to the Override Flag check box, an edit Mono's grid cannot commit.
        GetType(DataGridView).GetMethod("ProcessDialogKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {Keys.Tab})
        Ui.Answer("OK", "Yes")
        Click(viewer.dgBatchHeader, 1, 2)
        ' Going back to claim 1 reloads its two lines, and the first line shows the saved ICD
        ' code.
        Assert.Equal("K04.7", Db.Scalar("SELECT tICD FROM tblClaimDetail WHERE id = @p0", Line1))
        Assert.Equal(1, viewer.TblClaimDetailDataGridView.Rows.Count)
        Click(viewer.dgBatchHeader, 0, 2)
        Assert.Equal(2, viewer.TblClaimDetailDataGridView.Rows.Count)
        Assert.Equal("K04.7", viewer.TblClaimDetailDataGridView.Rows(0).Cells("tICD").Value)
        CloseAll(viewer)
    End Sub

    <Fact>
    Public Sub TabGoesThroughTheCheckBoxesAndTheAmountOfALine()
        ' Mono's check box cell gave "N"/DBNull for Y/N flags; the line's checks threw and its cells could not be left.
        Db.Exec("UPDATE tblClaimDetail SET tFlagModifier = NULL, tFlagMed = 'Y' WHERE id = @p0", Line2)
        Dim viewer = Open()
        viewer.TabControl1.SelectedTab = viewer.TabPage5
        Ui.Pump(100)
        Dim grid = viewer.DataGridView2
        Click(grid, 0, grid.Columns("dgv2Tariff").Index)
        ' Four tabs lead from the tariff to the amount. With Line1's benefit of 250, an amount of
        ' 300 gives a member share of 50.
        PressTab(grid, 4)
        Assert.Equal("dgv2Amount", grid.CurrentCell.OwningColumn.Name)
        grid.EditingControl.Text = "300"
        PressTab(grid, 3)
        Assert.Equal(50D, grid.Rows(0).Cells("dgv2MemberAmount").Value)
        Click(grid, 0, grid.Columns("blnFlagMed").Index)
        PressTab(grid)
        Assert.False(grid.Rows(0).Cells("dgv2TariffAmount").ReadOnly)
        ' Line 2: Tab goes through its empty Modifier flag; its ticked Override Flag is unticked.
        Click(grid, 1, grid.Columns("dgv2Tariff").Index)
        PressTab(grid, 7)
        Assert.Equal("blnFlagMed", grid.CurrentCell.OwningColumn.Name)
        Click(grid, 1, grid.Columns("blnFlagMed").Index)
        PressTab(grid)
        Ui.Answer("OK", "No")
        Click(viewer.dgBatchHeader, 1, 2)
        Dim saved = Db.Rows("SELECT tLineAmt, nLineAmt_Member, tFlagMed, tFlagModifier FROM tblClaimDetail WHERE id IN (@p0, @p1) ORDER BY id", Line1, Line2)
        Assert.Equal({"300.00", "50.00", "Y", "N", "400.00", "0.00", "N", ""}, saved.Rows.Cast(Of DataRow).SelectMany(Function(r) r.ItemArray).Select(Function(v) v.ToString))
        CloseAll(viewer)
    End Sub

    <Fact>
    Public Sub LeavingAnUneditedClaimAsksNothing()
        ' Edit Header Info puts the focus in the member number; line cells are clicked, one empty, nothing typed.
        Dim viewer = Open()
        ' Visiting the header tab before the lines tab puts focus in the member number box. The
        ' clicks on line cells change nothing, so leaving the claim keeps the status 'Added' and
        ' shows no prompt.
        viewer.TabControl1.SelectedTab = viewer.TabPage4
        Ui.Pump(50)
        viewer.TabControl1.SelectedTab = viewer.TabPage5
        Ui.Pump(100)
        Dim grid = viewer.DataGridView2
        Click(grid, 0, grid.Columns("TAuthCodeDataGridViewTextBoxColumn").Index)
        Click(grid, 1, grid.Columns("TICDDataGridViewTextBoxColumn").Index)
        Click(viewer.dgBatchHeader, 1, 2)
        Assert.Empty(Ui.Messages)
        Assert.Equal("Added", Db.Scalar("SELECT tStatus FROM tblClaimHeader WHERE id = @p0", Claim1))
        Assert.Equal(1, viewer.TblClaimDetailDataGridView.Rows.Count)
        CloseAll(viewer)
    End Sub
End Class
