Imports System.Globalization

''' <summary>Jobs 7-10: Edit Claims, Print Letter, Update Member ID, Manage Modifiers, all started from Form1.</summary>
<Collection("db")>
Public Class AdminTests
    Implements IDisposable

    ''' <summary>
    ''' Read when the fields are initialised, which happens before the constructor body switches the
    ''' thread to en-GB, so Dispose can put back the culture the test runner had.
    ''' </summary>
    Private ReadOnly culture As CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
    ''' <summary>
    ''' A main menu is shown for each test, and every screen under test is opened from one of its
    ''' menu items.
    ''' </summary>
    Private ReadOnly menu As galbeRio.Form1
    ''' <summary>
    ''' The current year, as text, goes into batch numbers and service dates so the seeded batches
    ''' fall in the year Edit Claims lists on opening; the 2011 test finds nothing there until it
    ''' changes the year box.
    ''' </summary>
    Private ReadOnly thisYear As String = Year(Now).ToString

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts on a freshly seeded
    ''' database, a reset Ui recorder, an en-GB thread and its own shown Form1.
    ''' </summary>
    Public Sub New()
        Seed.Fresh()
        Ui.Reset()
        ' The program works in day-first dates (frmClaim warns when the short date is not dd/MM/yyyy).
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("en-GB")
        menu = New galbeRio.Form1
        menu.Show()
    End Sub

    ''' <summary>
    ''' Disposes every open form, including Form1 and any dialog a test left open, then restores the
    ''' culture captured in the field, including after a test that switched to en-US.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the open forms first, because disposing a form takes it out of
        ' Application.OpenForms while the loop would still be walking it.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        Threading.Thread.CurrentThread.CurrentCulture = culture
    End Sub

    ''' <summary>Types into a grid cell as a user would: the cell becomes current and is edited.</summary>
    Private Shared Sub TypeCell(g As DataGridView, row As Integer, col As Integer, text As String)
        g.Focus()
        g.CurrentCell = g(col, row)
        ' BeginEdit(True) selects the cell's whole content, so the text set on the editing control
        ' replaces it; the cell stays in edit mode until MoveTo leaves it.
        g.BeginEdit(True)
        g.EditingControl.Text = text
    End Sub

    ''' <summary>Leaves the current cell for another one of the row; the grid commits and validates.</summary>
    Private Shared Sub MoveTo(g As DataGridView, col As Integer)
        ' Changing the current cell makes the grid end the edit and run the old cell's validation
        ' and end-edit handlers; the pump gives those handlers, and any message box they raise,
        ' time to finish before the test reads the grid or database.
        g.CurrentCell = g(col, g.CurrentCell.RowIndex)
        Ui.Pump(200)
    End Sub

    ''' <summary>A key as the keyboard sends it: to the control holding the focus (none: the key is lost),
    ''' through its key preprocessing (ProcessCmdKey, ProcessDialogKey), then its window procedure.</summary>
    Private Shared Sub PressKey(f As Form, key As Keys, Optional ch As Char = Nothing)
        ' &H100, &H101 and &H102 are the Win32 key-down, key-up and character messages; a call
        ' without a character sends down then up (Tab, Delete), and with one sends down,
        ' character, up, as for PressKey(f, Keys.N, "N"c).
        For Each msg In If(ch = Nothing, {&H100, &H101}, {&H100, &H102, &H101})
            ' The focused control is looked up again for each message, because a key-down such as
            ' Tab can move the focus, and the character and key-up then go to the new control as
            ' real keystrokes do.
            Dim c = FocusedIn(f)
            ' With nothing focused the remaining messages are dropped and the sub returns before
            ' the final pump.
            If c Is Nothing Then Return
            ' The key code is the parameter for key-down and key-up, the character code for the
            ' character message; the second parameter stays zero.
            Dim m = Message.Create(c.Handle, msg, New IntPtr(If(msg = &H102, AscW(ch), key)), IntPtr.Zero)
            ' Preprocessing runs the control's command-key and dialog-key handling first; when
            ' that reports the message processed (a Tab that moved the focus, for instance), the
            ' window procedure is skipped, otherwise the message goes on to it.
            If c.PreProcessControlMessage(m) <> PreProcessControlState.MessageProcessed Then WndProc(c, m)
        Next
        Ui.Pump(200)
    End Sub

    ''' <summary>Types digits as the keyboard sends them (key down, character, key up).</summary>
    Private Shared Sub TypeKeys(f As Form, text As String)
        For Each ch In text
            ' The key is offset from Keys.D0 by the digit, so "8" becomes Keys.D8 sent together
            ' with the character '8'.
            PressKey(f, Keys.D0 + AscW(ch) - AscW("0"c), ch)
        Next
    End Sub

    ''' <summary>Manage Modifiers' new-row line: its Modifier Code cell clicked, a code typed, Tab.</summary>
    Private Shared Sub TypeOnNewRowLine(f As galbeRio.frmAddModifier, code As String)
        Dim g = f.DataGridView1
        ' A click 5 pixels inside the Modifier Code cell (column 1) of the new-row line focuses
        ' the grid and makes that cell current, so the digits typed next start an edit there and
        ' the Tab commits it.
        Ui.Click(g, g.GetCellDisplayRectangle(1, g.NewRowIndex, False).Location + New Drawing.Size(5, 5))
        TypeKeys(f, code)
        PressKey(f, Keys.Tab)
    End Sub

    ''' <summary>
    ''' Searches depth-first and returns the first control whose Focused is set, or Nothing; Select
    ''' is lazy, so FirstOrDefault stops at the first hit.
    ''' </summary>
    Private Shared Function FocusedIn(c As Control) As Control
        If c.Focused Then Return c
        Return c.Controls.Cast(Of Control).Select(Function(x) FocusedIn(x)).FirstOrDefault(Function(x) x IsNot Nothing)
    End Function

    Private Shared Sub WndProc(c As Control, m As Message)
        ' Control.WndProc is protected, so reflection reaches it; Invoke dispatches virtually, so
        ' a derived control's own override handles the message.
        GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {m})
    End Sub

    ''' <summary>
    ''' Pre-order search through every level of the tree; it returns the first node whose text
    ''' matches exactly, or Nothing when none does.
    ''' </summary>
    Private Shared Function FindNode(nodes As TreeNodeCollection, text As String) As TreeNode
        For Each n As TreeNode In nodes
            If n.Text = text Then Return n
            Dim inner = FindNode(n.Nodes, text)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    Private Shared Sub SelectNode(f As galbeRio.frmClaimEdit, text As String)
        ' Every branch is expanded before the node is selected, so a claim node several levels
        ' down is shown when it becomes selected.
        f.Tree1.ExpandAll()
        f.Tree1.SelectedNode = FindNode(f.Tree1.Nodes, text)
        Ui.Pump(100)
    End Sub

    ''' <summary>Edit Claims: the claim's node picked under Open, then Edit Errors: its errors in the grid.</summary>
    Private Function OpenErrors(header As Long) As galbeRio.frmClaimEdit
        Dim f = Ui.Open(Of galbeRio.frmClaimEdit)(menu.EditClaimsToolStripMenuItem)
        f.ComboBox1.SelectedItem = "Open"
        Ui.Pump(200)
        SelectNode(f, "1 - (" & header & ")")
        f.Button2.PerformClick()
        Ui.Pump(200)
        Return f
    End Function

    ''' <summary>A batch with its claims: one line per amount (tariff 8101, member 1001 dependant 0).</summary>
    Private Function Claim(batchID As Long, batchNo As String, claimNo As String, ParamArray amounts() As Decimal) As Long
        Dim header = Seed.Insert("INSERT INTO tblClaimHeader (tBatchNo, tClaimNo, tMemberNo, tPracticeNo, tTreatingPracNo, FK_SchemeID, FK_MemberID, nTotAmt) VALUES (@p0, @p1, '1001', '7000001', '7000001', @p2, @p3, @p4)",
                                 batchNo, claimNo, Seed.SchemeID, Seed.MemberID, amounts.Sum())
        For i = 0 To amounts.Length - 1
            Seed.Insert("INSERT INTO tblClaimDetail (FK_HeaderID, nLineNo, tDepNo, tDepName, dServIn, tTariffCode, tFlagModifier, tLineAmt, nLineAmt_Benefit, nLineAmt_Member, tICD, FK_MemberDetailID) VALUES (@p0, @p1, 0, 'John', @p2, '8101', 'N', @p3, @p3, 0, 'K02.1', @p4)",
                        header, i + 1, thisYear & "-02-01 00:00:00", amounts(i), Seed.MemberDetailID)
        Next
        Return header
    End Function

    Private Function Batch(batchNo As String, status As String) As Long
        ' Year and receive date come from the batch number's first four characters: "2011/223-C"
        ' gives year 2011 and receive date 2011-02-03, the "Claim received: 03-Feb-2011" the
        ' letter test expects.
        Return Seed.Insert("INSERT INTO tblBatchSummary (tBatchNo, tBatchUse, nBatchYear, nBatchNo, tStartClaim, tEndClaim, dBatchReceive, tBatchType, tStatus) VALUES (@p0, 'C', @p1, 1, '1', '2', @p2, 'MAN', @p3)",
                           batchNo, CInt(batchNo.Substring(0, 4)), batchNo.Substring(0, 4) & "-02-03 00:00:00", status)
    End Function

    <Fact>
    Public Sub EditClaims_EditErrorsAddsAnErrorToAClaimAndResetsTheLine()
        ' Error 520 exists only through this value-list row; the test expects its reason and the
        ' "CR" type taken from it on the new error.
        Seed.Insert("INSERT INTO tblValueList (tDescriptor, tValue, tDes1, tDes2) VALUES ('CR - Clinical rule', 'Tooth already extracted', '520', 'Msg')")
        Dim batchNo = thisYear & "/1-C"
        Batch(batchNo, "Open")
        Dim header = Claim(1, batchNo, "1", 300)
        Dim f = Ui.Open(Of galbeRio.frmClaimEdit)(menu.EditClaimsToolStripMenuItem)
        f.ComboBox1.SelectedItem = "Open"
        Ui.Pump(200)
        SelectNode(f, "1 - (" & header & ")")
        ' The claim node sits three levels below the status node, whose text is the status picked
        ' in ComboBox1.
        Assert.Equal("Open", f.Tree1.SelectedNode.Parent.Parent.Parent.Text)
        f.Button2.PerformClick()
        Ui.Pump(200)
        Dim g = f.DataGridView1
        TypeCell(g, 0, 0, "1")
        ' Leaving the line-number cell fills column 1 with that line's tariff, checked on the next
        ' line; leaving the code cell afterwards stores the error.
        MoveTo(g, 6)
        Assert.Equal("8101", g(1, 0).Value)
        TypeCell(g, 0, 6, "520")
        MoveTo(g, 8)

        ' Joined to the detail table so the stored error can be checked against the line number
        ' typed.
        Dim err = Db.Rows("SELECT e.FK_ClaimHeaderID, e.tErrCode, e.tErrReason, e.tErrType, d.nLineNo FROM tblClaimErr e JOIN tblClaimDetail d ON d.id = e.FK_CLaimDetailID")
        Assert.Equal(1, err.Rows.Count)
        Assert.Equal(header & "|520|Tooth already extracted|CR|1", String.Join("|", err.Rows(0).ItemArray))
        Dim line = Db.Rows("SELECT nLineAmt_Benefit, nLineAmt_Member FROM tblClaimDetail WHERE FK_HeaderID = @p0", header).Rows(0)
        ' Adding the error moves the whole line amount from benefit to member: 300 paid becomes 0
        ' benefit and 300 member.
        Assert.Equal({0D, 300D}, {CDec(line(0)), CDec(line(1))})
        Assert.Empty(Ui.Messages)
    End Sub

    <Fact>
    Public Sub EditClaims_ALineNumberNotOnTheClaimIsRefused()
        Dim batchNo = thisYear & "/1-C"
        Batch(batchNo, "Open")
        Dim header = Claim(1, batchNo, "1", 300)
        Dim f = OpenErrors(header)
        TypeCell(f.DataGridView1, 0, 0, "9")
        MoveTo(f.DataGridView1, 6)
        Assert.Equal({"The line number entered is not valid for this claim"}, Ui.Messages)
        Ui.Pump(100)
        Assert.Equal(0, f.DataGridView1.Rows.Count)
        Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM tblClaimErr")))
    End Sub

    <Fact>
    Public Sub EditClaims_DeletingAnErrorRecomputesTheBenefitAndAddsTheOverpriceError()
        Dim batchNo = thisYear & "/1-C"
        Batch(batchNo, "Open")
        Dim header = Claim(1, batchNo, "1", 300)
        Dim detail = CLng(Db.Scalar("SELECT id FROM tblClaimDetail WHERE FK_HeaderID = @p0", header))
        ' Seeds the line as an errored line already unpaid, the state Edit Errors leaves it in.
        Db.Exec("UPDATE tblClaimDetail SET nLineAmt_Benefit = 0, nLineAmt_Member = 300 WHERE id = @p0", detail)
        For Each e In {"510|Invalid tooth number", "520|Tooth already extracted"}
            Seed.Insert("INSERT INTO tblClaimErr (FK_ClaimHeaderID, FK_CLaimDetailID, FK_ErrorID, tErrCode, nCount, tErrReason, tErrMsg, tErrType) VALUES (@p0, @p1, 0, @p2, 0, @p3, @p3, 'CR')", header, detail, e.Split("|"c)(0), e.Split("|"c)(1))
        Next
        Dim f = OpenErrors(header)
        Dim g = f.DataGridView1
        ' Each error in turn: its row header clicked, then the Delete key (the second after the first's message).
        For i = 1 To 2
            ' x = 10 lands in the row header, selecting the whole row so Delete removes it; it is
            ' row 0 both times because the first deletion moves the second error up.
            Ui.Click(g, New Drawing.Point(10, g.GetRowDisplayRectangle(0, False).Top + 5))
            PressKey(f, Keys.Delete)
        Next

        ' The line's other error keeps it unpaid; once the last goes, tariff 8101 pays 250 of the 300
        ' claimed and the scheme's overprice code 555 goes on the line.
        Assert.Equal({"Row deleted - No update required", "Row deleted and accepted tariff amount updated to R250"}, Ui.Messages)
        Dim line = Db.Rows("SELECT nLineAmt_Benefit, nLineAmt_Member FROM tblClaimDetail WHERE id = @p0", detail).Rows(0)
        ' Tariff 8101 pays 250, so the 300 claimed splits into 250 benefit and 300 - 250 = 50 for
        ' the member.
        Assert.Equal({250D, 50D}, {CDec(line(0)), CDec(line(1))})
        Dim errs = Db.Rows("SELECT tErrCode, tErrType FROM tblClaimErr WHERE FK_CLaimDetailID = @p0", detail)
        Assert.Equal({"555|SL"}, errs.Rows.Cast(Of DataRow).Select(Function(r) r(0) & "|" & r(1)))
        Assert.Equal(1, g.Rows.Count)
    End Sub

    ''' <summary>A scheme without an overprice code: the last error of an overcharged line deleted is
    ''' deleted in the database too. A modifier line whose modifier gives no value keeps its error.</summary>
    <Fact>
    Public Sub EditClaims_DeletingAnErrorWithoutOverpriceCodeOrModifierValue()
        Dim batchNo = thisYear & "/1-C"
        Batch(batchNo, "Open")
        ' Every scheme loses its overprice code, so no overprice error can replace the deleted
        ' one.
        Db.Exec("UPDATE tblSchemeTable SET tOverPriceCode = NULL")
        Dim header = Claim(1, batchNo, "1", 300, 300)
        Dim details = Db.Rows("SELECT id FROM tblClaimDetail ORDER BY nLineNo").Rows.Cast(Of DataRow).Select(Function(r) CLng(r(0))).ToArray()
        Db.Exec("UPDATE tblClaimDetail SET tFlagModifier = 'Y', tModifier = '9999' WHERE id = @p0", details(0))
        For Each d In details
            Seed.Insert("INSERT INTO tblClaimErr (FK_ClaimHeaderID, FK_CLaimDetailID, FK_ErrorID, tErrCode, nCount, tErrReason, tErrMsg, tErrType) VALUES (@p0, @p1, 0, '510', 0, 'Invalid tooth number', 'Invalid tooth number', 'CR')", header, d)
        Next
        Dim f = OpenErrors(header)
        Dim g = f.DataGridView1
        ' The first deletion is aborted, leaving row 0 in place, so the second click targets row
        ' 1, the plain line's error.
        For Each row In {0, 1}
            Ui.Click(g, New Drawing.Point(10, g.GetRowDisplayRectangle(row, False).Top + 5))
            PressKey(f, Keys.Delete)
        Next

        Assert.Equal({"A value for the modifier could not be determined.  The requested delete action has been aborted", "Row deleted and accepted tariff amount updated to R250"}, Ui.Messages)
        Assert.Equal({details(0)}, Db.Rows("SELECT FK_CLaimDetailID FROM tblClaimErr").Rows.Cast(Of DataRow).Select(Function(r) CLng(r(0))))
        Assert.Equal(1, g.Rows.Count)
    End Sub

    <Fact>
    Public Sub EditClaims_ViewDeleteClaimMoveToPostedAndDeleteBatch()
        Dim openNo = thisYear & "/1-C", postedNo = thisYear & "/2-C"
        Batch(openNo, "Open")
        Batch(postedNo, "Posted")
        Dim first = Claim(1, openNo, "1", 250)
        ' Claim 2 has two lines, which matches the "2 claim lines" message after its deletion.
        Dim second = Claim(1, openNo, "2", 250, 100)
        Dim posted = Claim(2, postedNo, "1", 250)
        Dim f = Ui.Open(Of galbeRio.frmClaimEdit)(menu.EditClaimsToolStripMenuItem)
        f.ComboBox1.SelectedItem = "Open"
        Ui.Pump(200)

        ' View/Edit Claim opens the viewer on that batch and claim.
        SelectNode(f, "2 - (" & second & ")")
        f.Button1.PerformClick()
        Ui.Pump(300)
        Dim viewer = Application.OpenForms.OfType(Of galbeRio.frmClaimViewer).Single()
        Assert.Equal({openNo, "2", "1"}, {viewer.zBatchNo, viewer.zMemberNo, CStr(viewer.Tag)})
        viewer.Dispose()

        SelectNode(f, "2 - (" & second & ")")
        ' The confirmation answer is queued before the button that raises the question.
        Ui.Answer("Yes")
        f.Button3.PerformClick()
        Ui.Pump(200)
        Assert.Equal("2 claim lines was deleted and Batch " & openNo & " opened", Ui.Messages.Last())
        Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM tblClaimDetail WHERE FK_HeaderID = @p0", second)))

        ' With the batch node selected, Button5 is shown; answered Yes, it turns the batch's
        ' status from Open to Posted.
        SelectNode(f, openNo)
        Assert.True(f.Button5.Visible)
        Ui.Answer("Yes")
        f.Button5.PerformClick()
        Ui.Pump(200)
        Assert.Equal("Posted", Db.Scalar("SELECT tStatus FROM tblBatchSummary WHERE tBatchNo = @p0", openNo))

        f.ComboBox1.SelectedItem = "Posted"
        Ui.Pump(200)
        ' Deleting from a batch node removes its claims, lines and the batch summary row, leaving
        ' only the open batch and its claim 1.
        SelectNode(f, postedNo)
        Ui.Answer("Yes")
        f.Button3.PerformClick()
        Ui.Pump(200)
        Assert.Equal("1 Claims deleted", Ui.Messages.Last())
        ' Claim 2's header is gone too, not only its lines.
        Assert.Equal({openNo & "|1"}, Db.Rows("SELECT tBatchNo, tClaimNo FROM tblClaimHeader").Rows.Cast(Of DataRow).Select(Function(r) r(0) & "|" & r(1)))
        Assert.Equal(1L, CLng(Db.Scalar("SELECT COUNT(*) FROM tblBatchSummary")))
        Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM tblClaimDetail WHERE FK_HeaderID = @p0", posted)))
    End Sub

    <Fact>
    Public Sub EditClaims_OpensWhenThisYearHasNoBatchesAndShowsAnotherYear()
        ' The only batch is a closed one from 2011, so the year Edit Claims shows first has none.
        Dim id = Batch("2011/223-C", "Closed")
        Dim header = Claim(id, "2011/223-C", "1", 250)
        Dim f = Ui.Open(Of galbeRio.frmClaimEdit)(menu.EditClaimsToolStripMenuItem)
        Assert.False(f.IsDisposed)
        ' The form stays open with an empty first branch instead of closing.
        Assert.Equal(0, f.Tree1.Nodes(0).Nodes.Count)
        ' The year is typed with the focus in its box, then the focus moves to the tree; the test
        ' counts on that focus change to reload the tree, and the status box then switches to
        ' Closed, where the 2011 batch is.
        f.tbYear.Focus()
        f.tbYear.Text = "2011"
        f.Tree1.Focus()
        Ui.Pump(200)
        Assert.Equal("Closed", CStr(f.ComboBox1.SelectedItem))
        Assert.NotNull(FindNode(f.Tree1.Nodes, "1 - (" & header & ")"))
    End Sub

    <Fact>
    Public Sub PrintLetter_OneLetterPerClaimWithItsOwnPracticeMemberAndLines()
        Dim address = Seed.Insert("INSERT INTO tblAddress (tPosAd1, tPosAd2, tPosCode) VALUES ('12 Long Street', 'Cape Town', '8001')")
        ' A second practice with its own address, for claim 2's letter.
        Seed.Insert("INSERT INTO tblMHCP (nGrpPracNo, nPracNo, fk_Values_Dicipline, tTitle, tPracticeName, tStatus, FK_AddressID) VALUES ('7000002', '7000002', '54', 'Dr', 'Cape Teeth', 'A', @p0)", address)
        Batch("2011/223-C", "Closed")
        Dim h1 = Seed.Insert("INSERT INTO tblClaimHeader (tBatchNo, tClaimNo, tMemberNo, tPracticeNo, tTreatingPracNo, FK_SchemeID) VALUES ('2011/223-C', '1', '1001', '7000001', '7000001', @p0)", Seed.SchemeID)
        Dim h2 = Seed.Insert("INSERT INTO tblClaimHeader (tBatchNo, tClaimNo, tMemberNo, tPracticeNo, tTreatingPracNo, FK_SchemeID) VALUES ('2011/223-C', '2', '1002', '7000002', '7000002', @p0)", Seed.SchemeID)
        ' Claim 1 (member 1001) has John's clean line and Anna's line with error 510; claim 2
        ' (member 1002) has Mary's line with error 511.
        For Each l In {New Object() {h1, 1, 0, "John", "8101", 250, Nothing}, New Object() {h1, 2, 1, "Anna", "8201", 400, "510|Invalid tooth number"},
                       New Object() {h2, 1, 0, "Mary", "8201", 400, "511|Invalid ICD code"}}
            Dim d = Seed.Insert("INSERT INTO tblClaimDetail (FK_HeaderID, nLineNo, tDepNo, tDepName, dServIn, tTariffCode, tLineAmt, tICD) VALUES (@p0, @p1, @p2, @p3, '2011-08-01 00:00:00', @p4, @p5, 'K02.1')", l(0), l(1), l(2), l(3), l(4), l(5))
            If l(6) IsNot Nothing Then
                Dim e = CStr(l(6)).Split("|"c)
                Seed.Insert("INSERT INTO tblClaimErr (FK_ClaimHeaderID, FK_CLaimDetailID, tErrCode, tErrReason, tErrMsg, tErrType) VALUES (@p0, @p1, @p2, @p3, @p3, 'CR')", l(0), d, e(0), e(1))
            End If
        Next
        ' Letters are written into a Letters folder under the current directory, so a unique temp
        ' folder is made current and restored in the Finally even if printing fails.
        Dim dir = IO.Path.Combine(IO.Path.GetTempPath(), "galbeRio-letters-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(dir)
        Dim before = IO.Directory.GetCurrentDirectory()
        IO.Directory.SetCurrentDirectory(dir)
        Try
            menu.PrintLetterToolStripMenuItem.PerformClick()
        Finally
            IO.Directory.SetCurrentDirectory(before)
        End Try

        ' Sorted by path, the first file is expected to be claim 1's letter and the second claim
        ' 2's.
        Dim letters = IO.Directory.GetFiles(IO.Path.Combine(dir, "Letters")).OrderBy(Function(p) p).Select(Function(p) IO.File.ReadAllText(p)).ToList()
        Assert.Equal(2, letters.Count)
        Dim john = letters(0), mary = letters(1)
        ' Each error appears twice, once as "code   reason" and once as "code - reason".
        For Each s In {"Smile Dental", "PO Box 12", "Member number:  1001", "Claim received: 03-Feb-2011", "0 - John", "1 - Anna", "510   Invalid tooth number", "510 - Invalid tooth number"}
            Assert.Contains(s, john)
        Next
        For Each s In {"Cape Teeth", "12 Long Street", "Member number:  1002", "0 - Mary", "511   Invalid ICD code", "511 - Invalid ICD code"}
            Assert.Contains(s, mary)
        Next
        ' Nothing from claim 1's practice, member, dependants or error appears in claim 2's
        ' letter.
        For Each s In {"Smile Dental", "1001", "John", "Anna", "510"}
            Assert.DoesNotContain(s, mary)
        Next
        IO.Directory.Delete(dir, True)
    End Sub

    <Fact>
    Public Sub UpdateMemberID_LinksHeadersAndEachLineToItsOwnDependant()
        ' Anna is dependant 1 of the first member and Mary the only detail row of the second
        ' member; headers and lines start without member links.
        Dim anna = CLng(Db.Scalar("SELECT id FROM tblMemDetails WHERE fk_MemberID = @p0 AND nDepID = 1", Seed.MemberID))
        Dim mary = CLng(Db.Scalar("SELECT id FROM tblMemDetails WHERE fk_MemberID = @p0", Seed.Member2ID))
        Dim h1 = Seed.Insert("INSERT INTO tblClaimHeader (tBatchNo, tClaimNo, tMemberNo) VALUES ('2012/5-C', '1', '1001')")
        Dim h2 = Seed.Insert("INSERT INTO tblClaimHeader (tBatchNo, tClaimNo, tMemberNo) VALUES ('2012/5-C', '2', '1002')")
        For Each l In {New Object() {h1, 1, 1}, New Object() {h1, 2, 0}, New Object() {h1, 3, 1}, New Object() {h2, 1, 0}}
            Seed.Insert("INSERT INTO tblClaimDetail (FK_HeaderID, nLineNo, tDepNo, dServIn, tTariffCode) VALUES (@p0, @p1, @p2, '2012-02-01 00:00:00', '8101')", l(0), l(1), l(2))
        Next
        ' ToolStripMenuItem2 runs the Update Member ID job, which links each header to its member
        ' and each line, by its tDepNo, to that dependant's detail row.
        menu.ToolStripMenuItem2.PerformClick()

        Assert.Equal("1 of 1", menu.Label1.Text)
        Assert.Equal({Seed.MemberID, Seed.Member2ID}, Db.Rows("SELECT FK_MemberID FROM tblClaimHeader ORDER BY id").Rows.Cast(Of DataRow).Select(Function(r) CLng(r(0))))
        Dim lines = Db.Rows("SELECT FK_MemberDetailID FROM tblClaimDetail ORDER BY FK_HeaderID, nLineNo").Rows.Cast(Of DataRow).Select(Function(r) CLng(r(0)))
        ' Lines with dependant 1 go to Anna and dependant 0 to the main member's detail row, so
        ' claim 1 reads Anna, main member, Anna, and claim 2 reads Mary.
        Assert.Equal({anna, Seed.MemberDetailID, anna, mary}, lines)
    End Sub

    ''' <summary>The flag, typed in lower case, lets its percentage pass and the edit is saved.</summary>
    <Fact>
    Public Sub ManageModifiers_ListsTheTariffsModifiersAndSavesAnEdit()
        ' A second modifier on tariff 8201 must stay out of the list, which opens on tariff 8101,
        ' scheme 10 and practice type 54.
        Seed.Insert("INSERT INTO tblModifier (tModifierCode, tTariffCode, dActiveDate, dInactiveDate, fValueInd, fPercentageInd, nPercentage, tSchemeCode, tPracType) VALUES ('8009', '8201', '2000-01-01', '2099-12-31', 'Add', 'Y', 20, '10', '54')")
        Dim f = Ui.Open(Of galbeRio.frmAddModifier)(menu.ManageModifiersToolStripMenuItem)
        Assert.Equal({"8101", "10", "54"}, {CStr(f.ComboBox1.SelectedValue), CStr(f.ComboBox2.SelectedValue), CStr(f.ComboBox3.SelectedValue)})
        Dim g = f.DataGridView1
        Assert.Equal({"8008"}, g.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(1).Value)))
        ' Column 6 is the flag and column 7 the percentage; "y" in lower case passes validation.
        TypeCell(g, 0, 6, "y")
        MoveTo(g, 7)
        TypeCell(g, 0, 7, "60")
        MoveTo(g, 8)
        f.btnSave.PerformClick()
        Ui.Pump(200)

        Assert.True(f.IsDisposed)
        Dim m = Db.Rows("SELECT nPercentage, tLogActivity FROM tblModifier WHERE tModifierCode = '8008'").Rows(0)
        Assert.Equal({60D, CObj("Changed")}, {CDec(m(0)), m(1)})
        ' Two rows remain, 8008 and 8009: the save updated 8008 and inserted nothing.
        Assert.Equal(2L, CLng(Db.Scalar("SELECT COUNT(*) FROM tblModifier")))
        Assert.Empty(Ui.Messages)
    End Sub

    ''' <summary>An invalid flag keeps its row error when another cell of the row passes, so the save is refused;
    ''' an edit made after a modifier was added on the new-row line is stamped Changed.</summary>
    <Fact>
    Public Sub ManageModifiers_AnInvalidCellBlocksTheSaveAndAnEditAfterAnAddIsStamped()
        Dim f = Ui.Open(Of galbeRio.frmAddModifier)(menu.ManageModifiersToolStripMenuItem)
        Dim g = f.DataGridView1
        ' 8010 is added first; row 0 is then the listed 8008, which gets the invalid flag "X" and
        ' then a valid tariff in column 2.
        TypeOnNewRowLine(f, "8010")
        TypeCell(g, 0, 6, "X")
        MoveTo(g, 2)
        TypeCell(g, 0, 2, "8101")
        MoveTo(g, 3)
        f.btnSave.PerformClick()
        Assert.Equal({"Errors exist in the datagrid.  Correct these and try to save again"}, Ui.Messages)
        TypeCell(g, 0, 6, "Y")
        MoveTo(g, 7)
        TypeCell(g, 0, 7, "60")
        MoveTo(g, 8)
        f.btnSave.PerformClick()
        Ui.Pump(200)

        Assert.True(f.IsDisposed)
        Dim rows = Db.Rows("SELECT tModifierCode, fPercentageInd, nPercentage, tLogActivity FROM tblModifier ORDER BY tModifierCode")
        ' 8010, added with nothing filled in, keeps an empty flag and percentage and is stamped
        ' Add.
        Assert.Equal({"8008|Y|60.00|Changed", "8010|||Add"}, rows.Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)))
    End Sub

    <Fact>
    Public Sub ManageModifiers_ATariffCodeWithLettersListsItsModifiers()
        Seed.Insert("INSERT INTO tblTariff (tTariffCode, tSchemeCode, FK_ID_Dicipline, dActiveDate, dInActiveDate, nTariffNHRPLAmt, fCharge, fUnits, fTooth, fMOD) VALUES ('A810', '10', '54', '2000-01-01', '2099-12-31', 100, 'T', 'N', 'N', 'Y')")
        Seed.Insert("INSERT INTO tblModifier (tModifierCode, tTariffCode, dActiveDate, dInactiveDate, tSchemeCode, tPracType) VALUES ('8020', 'A810', '2000-01-01', '2099-12-31', '10', '54')")
        Dim f = Ui.Open(Of galbeRio.frmAddModifier)(menu.ManageModifiersToolStripMenuItem)
        ' The tariff is picked by its position among the combo's rows, found through the row's
        ' tTariffCode.
        Ui.Pick(f.ComboBox1, f.ComboBox1.Items.Cast(Of DataRowView).ToList().FindIndex(Function(r) CStr(r("tTariffCode")) = "A810"))
        Assert.Equal({"8020"}, f.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(1).Value)))
    End Sub

    ''' <summary>Under a month-first culture the new-row line still gets the year's first and last days.</summary>
    <Fact>
    Public Sub ManageModifiers_TheNewRowLineTakesTheYearsLastDayUnderAMonthFirstCulture()
        ' Overrides the constructor's en-GB for this test only; Dispose restores the original
        ' culture.
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        Dim f = Ui.Open(Of galbeRio.frmAddModifier)(menu.ManageModifiersToolStripMenuItem)
        TypeOnNewRowLine(f, "8010")
        f.btnSave.PerformClick()
        Ui.Pump(200)
        Dim r = Db.Rows("SELECT dActiveDate, dInactiveDate FROM tblModifier WHERE tModifierCode = '8010'").Rows(0)
        Assert.Equal({New Date(Now.Year, 1, 1), New Date(Now.Year, 12, 31)}, {CDate(r(0)), CDate(r(1))})
    End Sub

    <Fact>
    Public Sub ManageModifiers_PickingTariffsBackAndForthListsEachTariffsModifiersAndKeepsOneAdded()
        Dim f = Ui.Open(Of galbeRio.frmAddModifier)(menu.ManageModifiersToolStripMenuItem)
        Dim g = f.DataGridView1
        ' Counts only real rows with a non-blank modifier code, so the new-row line and empty rows
        ' do not show up.
        Dim listed = Function() String.Join(",", g.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow AndAlso Convert.ToString(r.Cells(1).Value) <> "").Select(Function(r) CStr(r.Cells(1).Value)))
        ' 8010 typed on the new-row line first, not yet saved. Tariff 8201 has no modifier on the scheme.
        TypeOnNewRowLine(f, "8010")
        ' Index 0 is the opening tariff 8101 and index 1 is 8201; switching back and forth must
        ' keep the unsaved 8010 under 8101 and show nothing under 8201.
        For Each t In {1, 0, 1, 0}
            Ui.Pick(f.ComboBox1, t)
            Assert.Equal(If(t = 0, "8008,8010", ""), listed())
        Next
        Assert.NotEqual("Form opened but with errors", f.ToolStripStatusLabel1.Text)
        f.btnSave.PerformClick()
        Ui.Pump(200)
        ' Repeated switches leave exactly one 8010 row for tariff 8101.
        Assert.Equal(1L, CLng(Db.Scalar("SELECT COUNT(*) FROM tblModifier WHERE tModifierCode = '8010' AND tTariffCode = '8101'")))
    End Sub

    <Fact>
    Public Sub ManageModifiers_ACopyMadeAfterAnAddIsSaved()
        Dim f = Ui.Open(Of galbeRio.frmAddModifier)(menu.ManageModifiersToolStripMenuItem)
        Dim g = f.DataGridView1
        TypeOnNewRowLine(f, "8010")
        ' Then 8008 clicked and Copy Current Row; the copy gets its own code.
        Ui.Click(g, g.GetCellDisplayRectangle(1, 0, False).Location + New Drawing.Size(5, 5))
        Ui.Click(f.btnCopy, New Drawing.Point(10, 10))
        TypeKeys(f, "8011")
        PressKey(f, Keys.Tab)
        f.btnSave.PerformClick()
        Ui.Pump(200)

        Dim rows = Db.Rows("SELECT tModifierCode, nPercentage, tLogActivity FROM tblModifier ORDER BY tModifierCode")
        ' The copy takes 8008's percentage of 50 and is stamped Add; the untouched 8008 has no log
        ' activity.
        Assert.Equal({"8008|50.00|", "8010||Add", "8011|50.00|Add"}, rows.Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)))
        Assert.Empty(Ui.Messages)
    End Sub

    <Fact>
    Public Sub ManageModifiers_CopyingAnUntouchedRowLeavesItUnchanged()
        Dim f = Ui.Open(Of galbeRio.frmAddModifier)(menu.ManageModifiersToolStripMenuItem)
        Dim g = f.DataGridView1
        ' 8008 clicked twice (the second click edits it, changing nothing), then Copy Current Row.
        For i = 1 To 2
            Ui.Click(g, g.GetCellDisplayRectangle(1, 0, False).Location + New Drawing.Size(5, 5))
        Next
        Ui.Click(f.btnCopy, New Drawing.Point(10, 10))
        f.btnSave.PerformClick()
        Ui.Pump(200)

        Dim rows = Db.Rows("SELECT tModifierCode, tLogActivity, dLogDate FROM tblModifier ORDER BY id")
        ' The copy, left with code 8008, is saved as a second row stamped Add with today's date,
        ' while the original keeps no log entry.
        Assert.Equal({"8008||", "8008|Add|" & Date.Today.ToString("yyyy-MM-dd")}, rows.Rows.Cast(Of DataRow).Select(Function(r) r(0) & "|" & r(1) & "|" & If(IsDBNull(r(2)), "", CDate(r(2)).ToString("yyyy-MM-dd"))))
    End Sub

    <Fact>
    Public Sub ManageModifiers_TheDeleteKeyOnASelectedRowDeletesTheModifier()
        Dim f = Ui.Open(Of galbeRio.frmAddModifier)(menu.ManageModifiersToolStripMenuItem)
        Dim g = f.DataGridView1
        ' A click in the row header selects 8008's whole row, so the Delete key removes it, and
        ' the save deletes the database's only modifier.
        Ui.Click(g, New Drawing.Point(10, g.GetRowDisplayRectangle(0, False).Top + 5))
        PressKey(f, Keys.Delete)
        f.btnSave.PerformClick()
        Ui.Pump(200)

        Assert.True(f.IsDisposed)
        Assert.Equal(0L, CLng(Db.Scalar("SELECT COUNT(*) FROM tblModifier")))
    End Sub

    <Theory>
    <InlineData(0)>
    <InlineData(2)>
    Public Sub ManageModifiers_ModifiersTypedOnTheNewRowLineRightAfterOpeningAreSavedWithTheirDefaults(listed As Integer)
        ' An empty list, or two modifiers listed (the grid's current row then lies above the line before it).
        If listed = 0 Then Db.Exec("DELETE FROM tblModifier") Else Seed.Insert("INSERT INTO tblModifier (tModifierCode, tTariffCode, dActiveDate, dInactiveDate, tSchemeCode, tPracType) VALUES ('8009', '8101', '2000-01-01', '2099-12-31', '10', '54')")
        ' With 0 the list is empty; with 2 the seeded 8008 and the added 8009 are shown.
        Dim f = Ui.Open(Of galbeRio.frmAddModifier)(menu.ManageModifiersToolStripMenuItem)
        ' A code typed on the new-row line, Tab on to the flag; then a second modifier on the new-row
        ' line after it.
        For Each code In {"8010", "8011"}
            TypeOnNewRowLine(f, code)
            ' Counting the Tab in TypeOnNewRowLine, five Tabs go from column 1 to column 6, the
            ' flag column that the other tests edit.
            For i = 1 To 4
                PressKey(f, Keys.Tab)
            Next
            PressKey(f, Keys.N, "N"c)
            PressKey(f, Keys.Tab)
        Next
        f.btnSave.PerformClick()
        Ui.Pump(200)

        Assert.True(f.IsDisposed)
        Dim rows = Db.Rows("SELECT tModifierCode, tTariffCode, tSchemeCode, tPracType, fPercentageInd, tLogActivity, dActiveDate FROM tblModifier WHERE tModifierCode IN ('8010', '8011') ORDER BY tModifierCode")
        ' 0 listed gives 2 rows in all, 2 listed gives 4: both typed modifiers are inserted and
        ' nothing else is lost.
        Assert.Equal(listed + 2L, CLng(Db.Scalar("SELECT COUNT(*) FROM tblModifier")))
        For Each r As DataRow In rows.Rows
            Assert.Equal({"8101", "10", "54", "N", "Add"}, r.ItemArray.Skip(1).Take(5))
            ' New rows default to 1 January of the current year as their active date.
            Assert.Equal(New Date(Now.Year, 1, 1), CDate(r(6)))
        Next
        Assert.Equal({"8010", "8011"}, rows.Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
        Assert.Empty(Ui.Messages)
    End Sub
End Class
