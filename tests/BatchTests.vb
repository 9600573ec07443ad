''' <summary>Jobs 2 (Add New Batch, frmBatchAdd) and 3 (View Open Batches, frmBatchControl), and the rules
''' they rest on: the next batch number per type, the header checks and the batch-register row checks.</summary>
<Collection("db")>
Public Class BatchTests
    Implements IDisposable
    Private ReadOnly menu As galbeRio.Form1

    Public Sub New()
        Seed.Fresh()
        Ui.Reset()
        ' A second scheme with its own member, for the check that every row belongs to the batch's scheme;
        ' an inactive practice and a group whose number is no practice's own.
        Dim other = Seed.Insert("INSERT INTO tblSchemeTable (tSchemeCode, tSchemeName, tOption) VALUES ('20', 'OtherCare', 'STD')")
        Dim m = Seed.Insert("INSERT INTO tblMemScheme (tMemNumber, tMM_Surname, tMM_Name, FK_SchemeID, tFund, tStatus) VALUES ('2001', 'Other', 'Olga', @p0, 'OtherCare', 'Cur')", other)
        Seed.Insert("INSERT INTO tblMemDetails (fk_MemberID, nDepID, tSurname, tNames, dDOB) VALUES (@p0, 0, 'Other', 'Olga', '1990-01-01')", m)
        Seed.Insert("INSERT INTO tblMHCP (nGrpPracNo, nPracNo, fk_Values_Dicipline, tPracticeName, tStatus) VALUES ('7000002', '7000002', '54', 'Closed Dental', 'D')")
        Seed.Insert("INSERT INTO tblMHCP (nGrpPracNo, nPracNo, fk_Values_Dicipline, tPracticeName, tStatus) VALUES ('7100000', '7100001', '54', 'Group Dental', 'A')")
        menu = New galbeRio.Form1
        menu.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
    End Sub

    ''' <summary>Types a value into a grid cell and ends the edit.</summary>
    Private Shared Sub Type(grid As DataGridView, row As Integer, column As String, value As Object)
        grid.CurrentCell = grid.Rows(row).Cells(column)
        grid.CurrentCell.Value = value
        grid.EndEdit()
        Ui.Pump(30)
    End Sub

    ''' <summary>Fills one batch-register row (member, dependant, practice) and leaves the row.</summary>
    Private Shared Sub FillRow(grid As DataGridView, row As Integer, member As String, dep As String, prac As Object)
        Type(grid, row, "dg_MemberNo", member)
        Type(grid, row, "dg_DepNo", dep)
        Type(grid, row, "dg_PracNo", prac)
        grid.CurrentCell = grid.Rows(If(row = 0, 1, 0)).Cells("dg_MemberNo")
        Ui.Pump(30)
    End Sub

    ''' <summary>Claim batch, End Claim No, received date; leaving the header builds the register rows.</summary>
    Private Shared Sub StartClaimBatch(f As galbeRio.frmBatchAdd, endClaim As String)
        f.RadioButton1.Checked = True
        Ui.Pump(50)
        f.TextBox3.Focus()
        f.TextBox3.Text = endClaim
        f.DateTimePicker1.Value = New Date(2026, 3, 2)
        f.DataGridView1.Focus()
        Ui.Pump(100)
    End Sub

    <Fact>
    Public Sub AddNewBatch_ReservesNumber_SavesHeaderAndTwoRegisterRows()
        Dim f = Ui.Open(Of galbeRio.frmBatchAdd)(menu.AddNewBatchToolStripMenuItem)
        StartClaimBatch(f, "2")
        Dim batchNo = Date.Now.Year & "/1-C"
        Assert.Equal(batchNo, f.TextBox1.Text)
        Assert.Equal("Reserved", Db.Scalar("SELECT tStatus FROM tblBatchSummary WHERE nBatchNo = 1"))
        Assert.Equal({"1", "2"}, f.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("tClaimNo").Value)))

        FillRow(f.DataGridView1, 0, "1001", "1", "7000001")
        ' The last row typed with Tab, and Save Batch Data clicked at once, its practice still being edited.
        Ui.ClickCell(f.DataGridView1, 1, "dg_MemberNo")
        Ui.TabThrough(f.DataGridView1, "1002", "0", "7000001")
        Ui.ClickItem(f.ts_Save)
        Ui.Pump(100)

        Assert.Equal({"Batch Summary Records Saved"}, Ui.Messages)
        Dim s = Db.Rows("SELECT id, tBatchNo, tBatchUse, tStartClaim, tEndClaim, dBatchReceive, tBatchType, tStatus FROM tblBatchSummary").Rows.Cast(Of DataRow).Single()
        Assert.Equal({batchNo, "C", "1", "2", "Man", "Open"}, {s("tBatchNo"), s("tBatchUse"), s("tStartClaim"), s("tEndClaim"), s("tBatchType"), s("tStatus")})
        Assert.Equal(New Date(2026, 3, 2), CDate(s("dBatchReceive")).Date)
        Dim d = Db.Rows("SELECT FK_tblBatchSummary, tBatchNo, tClaimNo, tMemberNo, nDepID, nPracNo FROM tblBatchDetails ORDER BY tClaimNo")
        Assert.Equal({s("id").ToString & " " & batchNo & " 1 1001 1 7000001", s("id").ToString & " " & batchNo & " 2 1002 0 7000001"},
                     d.Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray)))
        Assert.False(f.Visible)
    End Sub

    ''' <summary>GetMaxBatchNo (claims) and GetMaxBatchNo_Auth (pre-auth "A", ortho "O") as the form
    ''' uses them: each type counts on from its own highest number; closing unsaved drops the reservation.</summary>
    <Fact>
    Public Sub NextBatchNumber_PerType_AndClosingUnsavedDropsTheReservation()
        For Each b In {"C|41", "A|7", "O|3"}
            Db.Exec("INSERT INTO tblBatchSummary (tBatchNo, tBatchUse, nBatchYear, nBatchNo, tStatus) VALUES ('old', @p0, 2020, @p1, 'Closed')", b.Split("|"c)(0), CInt(b.Split("|"c)(1)))
        Next
        Dim claim = Ui.Open(Of galbeRio.frmBatchAdd)(menu.AddNewBatchToolStripMenuItem)
        claim.RadioButton1.Checked = True
        Ui.Pump(50)
        Dim ortho = Ui.Open(Of galbeRio.frmBatchAdd)(menu.AddNewBatchToolStripMenuItem)
        ortho.RadioButton2.Checked = True
        ortho.ComboBox2.SelectedItem = "Ortho"
        Ui.Pump(50)
        Dim preAuth = Ui.Open(Of galbeRio.frmBatchAdd)(menu.AddNewBatchToolStripMenuItem)
        preAuth.RadioButton2.Checked = True
        preAuth.ComboBox2.SelectedItem = "Pre Auth"
        Ui.Pump(50)

        Dim y = Date.Now.Year
        Assert.Equal({y & "/42-C", y & "/4-O", y & "/8-A"}, {claim.TextBox1.Text, ortho.TextBox1.Text, preAuth.TextBox1.Text})
        Assert.Equal({"A 8", "C 42", "O 4"}, Db.Rows("SELECT tBatchUse, nBatchNo FROM tblBatchSummary WHERE tStatus = 'Reserved' ORDER BY tBatchUse").Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1)))
        ' Another Authority Type picked: the number reserved for the first one is given back.
        preAuth.ComboBox2.SelectedItem = "Ortho"
        Ui.Pump(50)
        Assert.Equal({"C 42", "O 4", "O 5"}, Db.Rows("SELECT tBatchUse, nBatchNo FROM tblBatchSummary WHERE tStatus = 'Reserved' ORDER BY tBatchUse, nBatchNo").Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1)))

        claim.Close()
        ortho.Close()
        preAuth.Close()
        Ui.Pump(50)
        Assert.Equal(0, CInt(Db.Scalar("SELECT COUNT(*) FROM tblBatchSummary WHERE tStatus = 'Reserved'")))
        Assert.Empty(Ui.Messages)
    End Sub

    ''' <summary>Header check (End Claim No 1..50) and the register-row checks with their row errors:
    ''' unknown member, member of another scheme, unknown dependant, unknown practice, a group number that is
    ''' no practice, an inactive practice (message only); a row with an error is not saved.</summary>
    <Fact>
    Public Sub AddNewBatch_Checks_ShowTheirMessagesAndRowErrors()
        Dim f = Ui.Open(Of galbeRio.frmBatchAdd)(menu.AddNewBatchToolStripMenuItem)
        StartClaimBatch(f, "60")
        Assert.Equal("Value must be between 1 and 50", f.Err_frmBatchAdd.GetError(f.TextBox3))
        Assert.Equal({"The form contains input errors.  The record can not be saved"}, Ui.Messages)
        Assert.Equal(0, f.DataGridView1.RowCount)
        ' A Start Claim No out of range keeps its error when a valid End Claim No follows.
        f.TextBox2.Focus()
        f.TextBox2.Text = "60"
        f.TextBox3.Focus()
        f.TextBox3.Text = "2"
        f.DataGridView1.Focus()
        Ui.Pump(100)
        Assert.Equal("Value must be between 1 and 50", f.Err_frmBatchAdd.GetError(f.TextBox2))
        Assert.Equal(0, f.DataGridView1.RowCount)
        f.TextBox2.Focus()
        f.TextBox2.Text = "1"
        f.DataGridView1.Focus()
        Ui.Pump(100)
        Dim grid = f.DataGridView1
        FillRow(grid, 0, "1001", "0", "7000001")
        Assert.Equal("", grid.Rows(0).ErrorText)
        Dim rowError = Function(member As String, dep As String, prac As Object)
                           FillRow(grid, 1, member, dep, prac)
                           Return grid.Rows(1).ErrorText
                       End Function
        Assert.Equal("Member is not a valid member", rowError("9999", "0", "7000001"))
        Assert.Equal("This batch is for DentalCare but this member is not a current member of that scheme", rowError("2001", "0", "7000001"))
        Assert.Equal("Dependant is not a valid for Member", rowError("1002", "5", "7000001"))
        Assert.Equal("Not a valid practice number", rowError("1002", "0", "1234567"))
        Assert.Equal("Not a valid Treating practice number", rowError("1002", "0", "7100000"))
        Assert.Equal("Could not determine validity of Practice", rowError("1002", "0", DBNull.Value))
        Ui.Messages.Clear()
        Assert.Equal("", rowError("1002", "0", "7000002"))
        Assert.Contains("The practice is not active, please correct", Ui.Messages)

        rowError("1002", "0", "1234567")
        f.ts_Save.PerformClick()
        Ui.Pump(50)
        Assert.Equal("Reserved", Db.Scalar("SELECT tStatus FROM tblBatchSummary"))
        Assert.Equal(0, CInt(Db.Scalar("SELECT COUNT(*) FROM tblBatchDetails")))
        f.Close()
    End Sub

    Private Shared Function Batch(no As Integer, type As String, status As String) As Long
        Dim id = Seed.Insert("INSERT INTO tblBatchSummary (tBatchNo, tBatchUse, nBatchYear, nBatchNo, tStartClaim, tEndClaim, dBatchReceive, dProcessed, dBatchRegistered, tBatchType, tStatus, tLogUser, tLogDate) VALUES (@p0, 'C', 2026, @p1, '1', '2', '2026-03-02 00:00:00', '2026-03-03 00:00:00', '2026-03-03 00:00:00', @p2, @p3, 'clerk', '2026-03-03 00:00:00')", "2026/" & no & "-C", no, type, status)
        For Each c In {"1|1001", "2|1002"}
            Seed.Insert("INSERT INTO tblBatchDetails (FK_tblBatchSummary, tBatchNo, tClaimNo, tMemberNo, nDepID, nPracNo) VALUES (@p0, @p1, @p2, @p3, 0, '7000001')", id, "2026/" & no & "-C", c.Split("|"c)(0), c.Split("|"c)(1))
        Next
        Return id
    End Function

    ''' <summary>Batches added after an earlier one, whose type the form shows first: the refill on
    ''' reserving the number blanks the bound Batch Type, while Mono's combo box keeps "Man" selected under it.
    ''' A pre-auth batch takes "Man" picked from the list after its Authority Type; a claim batch keeps the "Man"
    ''' the code sets; View Open Batches lists both.</summary>
    <Fact>
    Public Sub AddNewBatch_BatchTypeSetOrPicked_IsSavedAndListed()
        Batch(5, "Man", "Posted")
        Dim preAuth = Ui.Open(Of galbeRio.frmBatchAdd)(menu.AddNewBatchToolStripMenuItem)
        preAuth.RadioButton2.Checked = True
        Ui.Pump(50)
        Ui.Pick(preAuth.ComboBox2, 0)
        Ui.Pick(preAuth.ComboBox1, 1)
        preAuth.TextBox3.Focus()
        preAuth.TextBox3.Text = "2"
        preAuth.DataGridView1.Focus()
        Ui.Pump(100)
        FillRow(preAuth.DataGridView1, 0, "1001", "0", "7000001")
        FillRow(preAuth.DataGridView1, 1, "1002", "0", "7000001")
        preAuth.ts_Save.PerformClick()
        Ui.Pump(100)
        Batch(6, "Man", "Posted")
        Dim claim = Ui.Open(Of galbeRio.frmBatchAdd)(menu.AddNewBatchToolStripMenuItem)
        StartClaimBatch(claim, "2")
        FillRow(claim.DataGridView1, 0, "1001", "0", "7000001")
        FillRow(claim.DataGridView1, 1, "1002", "0", "7000001")
        claim.ts_Save.PerformClick()
        Ui.Pump(100)

        Assert.Equal({"A 1 Man", "C 1 Man"}, Db.Rows("SELECT tBatchUse, tStartClaim, tBatchType FROM tblBatchSummary WHERE tStatus = 'Open' ORDER BY id").Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray)))
        Dim f = Ui.Open(Of galbeRio.frmBatchControl)(menu.ViewOpenBatchesToolStripMenuItem)
        Assert.Equal(2, f.DataGridView1.RowCount)
        f.Close()
    End Sub

    <Fact>
    Public Sub ViewOpenBatches_ListsOpenManualBatches_EditSavesRegisterRows_AddOpensAddNewBatch()
        Dim id = Batch(5, "Man", "Open")
        Batch(6, "EDI", "Open")
        Batch(7, "Man", "Posted")
        Dim f = Ui.Open(Of galbeRio.frmBatchControl)(menu.ViewOpenBatchesToolStripMenuItem)
        Assert.Equal(1, f.DataGridView1.RowCount)
        Assert.Equal({"5", "1", "2", "clerk", "Open", "Man"}, {f.TextBox4.Text, f.TextBox5.Text, f.TextBox6.Text, f.TextBox10.Text, f.TextBox12.Text, f.TextBox13.Text})
        f.ts_Add.PerformClick()
        Ui.Pump(200)
        Assert.Single(Application.OpenForms.OfType(Of galbeRio.frmBatchAdd))

        f.ts_Edit.PerformClick()
        Ui.Pump(100)
        Assert.True(f.DataGridView2.Visible)
        Assert.Equal({"1001", "1002"}, f.DataGridView2.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("dg_MemberNo").Value)))
        FillRow(f.DataGridView2, 0, "1001", "1", "7000001")
        FillRow(f.DataGridView2, 1, "1001", "0", "7000001")
        f.ts_Save.PerformClick()
        Ui.Pump(100)
        Assert.Empty(Ui.Messages)
        Assert.Equal({"1 1001 1", "2 1001 0"}, Db.Rows("SELECT tClaimNo, tMemberNo, nDepID FROM tblBatchDetails WHERE FK_tblBatchSummary = @p0 ORDER BY tClaimNo", id).Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray)))
        ' Edit again: the rows show as saved, with no error message.
        Ui.ClickItem(f.ts_Edit)
        Assert.Empty(Ui.Messages)
        Assert.True(f.DataGridView2.Visible)

        f.Close()
    End Sub
    ''' <summary>Save record or Cancel clicked while a detail cell is still being typed: the value
    ''' typed is saved, or refused with the row checks' message, or dropped; the next Edit shows the rows.</summary>
    <Fact>
    Public Sub ViewOpenBatches_SaveOrCancelClickedWhileACellIsTyped_SavesChecksOrDropsIt()
        Dim id = Batch(5, "Man", "Open")
        Dim f = Ui.Open(Of galbeRio.frmBatchControl)(menu.ViewOpenBatchesToolStripMenuItem)
        Dim Edit = Sub()
                       Ui.ClickItem(f.ts_Edit)
                       Assert.Equal({"1001", "1002"}, f.DataGridView2.Rows.Cast(Of DataGridViewRow).Where(Function(r) r.Displayed).Select(Function(r) CStr(r.Cells("dg_MemberNo").Value)))
                       Assert.Null(f.DataGridView2.EditingControl)
                   End Sub
        Dim TypeAndClick = Sub(dep As String, button As ToolStripItem)
                               Ui.ClickCell(f.DataGridView2, 0, "dg_DepNo")
                               Ui.TabThrough(f.DataGridView2, dep)
                               Ui.ClickItem(button)
                           End Sub
        Dim Saved = Function() CInt(Db.Scalar("SELECT nDepID FROM tblBatchDetails WHERE FK_tblBatchSummary = @p0 AND tClaimNo = '1'", id))
        Edit()
        TypeAndClick("1", f.ts_Save)
        Assert.Empty(Ui.Messages)
        Assert.Equal(1, Saved())
        Edit()
        TypeAndClick("7", f.ts_Save)
        Assert.Equal({"At least one row of the datagrid has errors"}, Ui.Messages)
        Assert.Equal(1, Saved())
        Ui.ClickItem(f.ts_Cancel)
        Edit()
        TypeAndClick("0", f.ts_Cancel)
        Edit()
        Assert.Equal(1, CInt(f.DataGridView2.Rows(0).Cells("dg_DepNo").Value))
        f.Close()
    End Sub
    ''' <summary>The same row checks when editing an open batch: an empty practice and an unknown member
    ''' show their row errors, and Save refuses while a row has one.</summary>
    <Fact>
    Public Sub ViewOpenBatches_EditChecks_BlockSave()
        Dim id = Batch(5, "Man", "Open")
        Dim f = Ui.Open(Of galbeRio.frmBatchControl)(menu.ViewOpenBatchesToolStripMenuItem)
        f.ts_Edit.PerformClick()
        Ui.Pump(100)
        FillRow(f.DataGridView2, 0, "1001", "0", "7000001")
        FillRow(f.DataGridView2, 1, "1002", "0", DBNull.Value)
        Assert.Equal("Could not determine validity of Practice", f.DataGridView2.Rows(1).ErrorText)
        FillRow(f.DataGridView2, 1, "9999", "0", "7000001")
        Assert.Equal("Member is not a valid member", f.DataGridView2.Rows(1).ErrorText)
        f.ts_Save.PerformClick()
        Ui.Pump(100)
        Assert.Equal({"At least one row of the datagrid has errors"}, Ui.Messages)
        Assert.Equal("1002", Db.Scalar("SELECT tMemberNo FROM tblBatchDetails WHERE FK_tblBatchSummary = @p0 AND tClaimNo = '2'", id))
        f.Close()
    End Sub
End Class
