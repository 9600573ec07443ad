''' <summary>Job 5, Enter Pre-Auths (frmPreAuth opened from Form1 with Tag "2") and its rules.</summary>
<Collection("db")>
Public Class PreAuthTests
    Public Const BatchNo As String = "2026/1-A"
    Private ReadOnly BatchID As Long

    ''' <summary>A pre-auth batch of two, as Add New Batch leaves it: 'Open', use A, Man, with its register.</summary>
    Public Sub New()
        For Each screen In Application.OpenForms.OfType(Of galbeRio.frmPreAuth).ToList()
            screen.Dispose()
        Next
        Ui.Pump(50)
        Seed.Fresh()
        Ui.Reset()
        BatchID = Seed.Insert("INSERT INTO tblBatchSummary (tBatchNo, tBatchUse, nBatchYear, nBatchNo, tStartClaim, tEndClaim, dBatchReceive, dBatchRegistered, tBatchType, tStatus, tLogUser, tLogDate) VALUES (@p0, 'A', 2026, 1, '1', '2', '2026-01-10 00:00:00', '2026-01-10 00:00:00', 'Man', 'Open', 'clerk', '2026-01-10 00:00:00')", BatchNo)
        Register("1", "1001")
        Register("2", "1002")
    End Sub

    Private Sub Register(claim As String, member As String)
        Seed.Insert("INSERT INTO tblBatchDetails (FK_tblBatchSummary, tBatchNo, tClaimNo, tMemberNo, nDepID, nPracNo) VALUES (@p0, @p1, @p2, @p3, 0, '7000001')", BatchID, BatchNo, claim, member)
    End Sub

    ''' <summary>Form1 > Enter Pre-Auths, then the batch picked from the list as a user picks it.</summary>
    Private Function OpenWithBatch() As galbeRio.frmPreAuth
        Dim menu As New galbeRio.Form1
        menu.Show()
        menu.EnterPreAuthsToolStripMenuItem.PerformClick()
        Ui.Pump(200)
        Dim f = Application.OpenForms.OfType(Of galbeRio.frmPreAuth).Last()
        f.cb_BatchNo.Focus()
        f.cb_BatchNo.SelectedIndex = 0
        Ui.Raise(f.cb_BatchNo, GetType(ComboBox), "OnSelectionChangeCommitted", EventArgs.Empty)
        Ui.Pump(100)
        Return f
    End Function

    ''' <summary>Control total and account number typed in, then into the lines.</summary>
    Private Sub Header(f As galbeRio.frmPreAuth, total As String)
        f.NTotAmtTextBox.Focus()
        f.NTotAmtTextBox.Text = total
        f.TRefNoTextBox.Focus()
        f.TRefNoTextBox.Text = "ACC1"
        f.TblClaimDetailDataGridView.Focus()
        Ui.Pump(50)
    End Sub

    Private Sub Type(f As galbeRio.frmPreAuth, row As Integer, col As String, text As String)
        Ui.TypeIntoCell(f.TblClaimDetailDataGridView, row, col, text)
    End Sub

    ''' <summary>Goes on to the next line (the grid's new-row line), as a user does after a line.</summary>
    Private Sub NextLine(f As galbeRio.frmPreAuth, row As Integer)
        Dim g = f.TblClaimDetailDataGridView
        g.EndEdit()
        g.CurrentCell = g.Rows(row + 1).Cells("dgvDepNo")
        Ui.Pump(100)
    End Sub

    ''' <summary>One line: dependant, service date, tariff, tooth, units, amount.</summary>
    Private Sub Line(f As galbeRio.frmPreAuth, row As Integer, dep As String, tariff As String, tooth As String, amount As String)
        Type(f, row, "dgvDepNo", dep)
        Type(f, row, "dgvServiceDate", "2011-06-01")
        Type(f, row, "dgvTariffCode", tariff)
        Type(f, row, "dgvToothNo", tooth)
        Type(f, row, "dgvUnits", "1")
        Type(f, row, "dgvLineAmt", amount)
    End Sub

    <Fact>
    Public Sub EnterPreAuthsSavesEachAndPostsTheBatch()
        Dim f = OpenWithBatch()
        Assert.Equal({"1", "1001", "7000001", "7000001", "Mr J Smith"}, {f.ClaimNoTextBox.Text, f.TMemberNoTextBox.Text, f.TPracticeNoTextBox.Text, f.tTreatPracNo.Text, f.Label1.Text})
        Assert.Equal("Processing Claim No 1 of 2 claims. (0 actual processed)", f.tsl_BatchStatus.Text)

        Header(f, "650")
        Line(f, 0, "1", "8101", "", "250")
        NextLine(f, 0)
        Assert.Equal({"250", "N"}, {CDec(f.NLineAmtTotTextBox.Text).ToString("0"), f.TInBalanceTextBox.Text})
        Line(f, 1, "0", "8201", "11", "400")
        Ui.Answer("OK")
        NextLine(f, 1)
        Assert.Equal({"2", "1002"}, {f.ClaimNoTextBox.Text, f.TMemberNoTextBox.Text})

        Header(f, "400")
        Line(f, 0, "0", "8201", "11", "400")
        Ui.Answer("OK")
        NextLine(f, 0)

        Assert.Equal({"The pre-Auth is in balance  Do you want to save it", "The pre-Auth is in balance  Do you want to save it", "Batch Completed"}, Ui.Messages)
        Dim pas = Db.Rows("SELECT h.PA_Number, h.tClaimNo, h.tMemberNo, h.tPracticeNo, h.tRefNo, h.nTotAmt, h.tStatus, h.FK_MemberID, d.PA_Number AS LinePA, d.tDepName, d.tTariffCode, d.tToothNo, d.tLineAmt, d.nLineNo FROM tblPAHeader h INNER JOIN tblPADetail d ON d.PA_Number = h.PA_Number ORDER BY h.tClaimNo, d.nLineNo").Rows
        Assert.Equal(3, pas.Count)
        Assert.Equal({"1", "1001", "7000001", "ACC1", "Added", "1", "Anna, Smith", "8101", "250"}, {pas(0)("tClaimNo"), pas(0)("tMemberNo"), pas(0)("tPracticeNo"), pas(0)("tRefNo"), pas(0)("tStatus"), CStr(pas(0)("nLineNo")), pas(0)("tDepName"), pas(0)("tTariffCode"), CDec(pas(0)("tLineAmt")).ToString("0")})
        Assert.Equal({"1", "2", "John, Smith", "8201", "11", "400"}, {pas(1)("tClaimNo"), CStr(pas(1)("nLineNo")), pas(1)("tDepName"), pas(1)("tTariffCode"), pas(1)("tToothNo"), CDec(pas(1)("tLineAmt")).ToString("0")})
        Assert.Equal({"2", "1002", "Mary, Jones", "8201", "11", "400"}, {pas(2)("tClaimNo"), pas(2)("tMemberNo"), pas(2)("tDepName"), pas(2)("tTariffCode"), pas(2)("tToothNo"), CDec(pas(2)("tLineAmt")).ToString("0")})
        Assert.Equal(Seed.MemberID, CLng(pas(0)("FK_MemberID")))
        Assert.Equal("Posted", Db.Scalar("SELECT tStatus FROM tblBatchSummary WHERE id = @p0", BatchID))
        Dim report = IO.File.ReadAllText(IO.Path.Combine(IO.Directory.GetCurrentDirectory(), "Reports", "2026_1-A.txt"))
        Assert.Contains("Claim 2   Member 1002", report)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub BatchStatusCountsThePreAuthsAlreadyEntered()
        ' Batch of 3 with pre-auths 1 and 3 entered: the gap, 2, is next, and both count as processed.
        Db.Exec("UPDATE tblBatchSummary SET tEndClaim = '3' WHERE id = @p0", BatchID)
        Register("3", "1001")
        For Each claim In {"1", "3"}
            Seed.Insert("INSERT INTO tblPAHeader (tBatchNo, tClaimNo, tMemberNo, tStatus) VALUES (@p0, @p1, '1001', 'Added')", BatchNo, claim)
        Next
        Dim f = OpenWithBatch()
        Assert.Equal({"2", "1002", "Mrs M Jones"}, {f.ClaimNoTextBox.Text, f.TMemberNoTextBox.Text, f.Label1.Text})
        Assert.Equal("Processing Claim No 2 of 3 claims. (2 actual processed)", f.tsl_BatchStatus.Text)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub PracticeFromTheFinderReachesThePracticeBoxes()
        Seed.Insert("INSERT INTO tblMHCP (nGrpPracNo, nPracNo, fk_Values_Dicipline, tTitle, tPracticeName, tSurname, tInitials, tStatus, tPayStatus) VALUES ('7000002', '7000003', '54', 'Dr', 'Tooth Care', 'Green', 'G', 'A', 'Provider')")
        Dim f = OpenWithBatch()
        Ui.OnDialog("diaFindHCP", Sub(d)
                                      Dim finder = CType(d, galbeRio.diaFindHCP)
                                      finder.tbGrpPracNo.Text = "7000002"
                                      Ui.Raise(finder.tbGrpPracNo, GetType(Control), "OnValidating", New ComponentModel.CancelEventArgs)
                                      finder.DataGridView1.CurrentCell = finder.DataGridView1.Rows(0).Cells("NGrpPracNoDataGridViewTextBoxColumn")
                                      finder.DataGridView1.Rows(0).Selected = True
                                      finder.OK_Button.PerformClick()
                                  End Sub)
        Ui.Raise(f.PictureBox2, GetType(Control), "OnClick", EventArgs.Empty)
        Ui.Pump(100)
        Assert.Equal({"7000002", "7000003"}, {f.TPracticeNoTextBox.Text, f.tTreatPracNo.Text})
        f.Dispose()
    End Sub

    <Fact>
    Public Sub UnknownTariffIsMarkedAndEscapeClearsIt()
        Dim f = OpenWithBatch()
        Header(f, "250")
        Type(f, 0, "dgvDepNo", "0")
        Type(f, 0, "dgvServiceDate", "2011-06-01")
        Type(f, 0, "dgvTariffCode", "9999")
        Type(f, 0, "dgvUnits", "1")
        Dim g = f.TblClaimDetailDataGridView
        Dim tariff = g.Rows(0).Cells("dgvTariffCode")
        Assert.Equal("The tariff code does not exist", tariff.ErrorText)
        g.CurrentCell = tariff
        Ui.Raise(g, GetType(Control), "OnKeyDown", New KeyEventArgs(Keys.Escape))
        Assert.Equal("", tariff.ErrorText)
        Assert.True(IsDBNull(tariff.Value) OrElse tariff.Value Is Nothing)
        Assert.Equal("dgvDepNo", g.CurrentCell.OwningColumn.Name)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub UnknownDependantShowsTheMessageWithoutFailing()
        Dim f = OpenWithBatch()
        Header(f, "250")
        Type(f, 0, "dgvDepNo", "5")
        Type(f, 0, "dgvServiceDate", "2011-06-01")
        Type(f, 0, "dgvTariffCode", "8101")
        Assert.Equal("Dependant does not exist for this Main Member", f.TblClaimDetailDataGridView.Rows(0).Cells("dgvDepNo").ErrorText)
        Assert.Equal({"Member / Dependant Combiniation not found"}, Ui.Messages)
        f.Dispose()
    End Sub

    ''' <summary>The age counts birthdays, and the amount of a line whose tariff was changed after its
    ''' modifier was picked is taken.</summary>
    <Fact>
    Public Sub AgeCountsBirthdaysAndAModifierLinesChangedTariffTakesItsAmount()
        Dim f = OpenWithBatch()
        Header(f, "400")
        Dim g = f.TblClaimDetailDataGridView
        Type(f, 0, "dgvDepNo", "1")
        Type(f, 0, "dgvServiceDate", "2011-02-15")
        Type(f, 0, "dgvTariffCode", "8101")
        Assert.Equal(5, CInt(g.Rows(0).Cells("dgvDepAge").Value))
        Ui.TickModifier(g)
        Type(f, 0, "dgvTariffCode", "8201")
        Type(f, 0, "dgvToothNo", "11")
        Type(f, 0, "dgvUnits", "1")
        Type(f, 0, "dgvLineAmt", "400")
        Type(f, 0, "dgvAddLines", "")
        Assert.Equal({"8008", "400"}, {CStr(g.Rows(0).Cells("tModifier").Value), CDec(g.Rows(0).Cells("TariffAmount").Value).ToString("0")})
        Assert.Empty(Ui.Messages)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub DuplicateCheckComparesTheToothNumber()
        Dim claimHeader = Seed.Insert("INSERT INTO tblClaimHeader (tBatchNo, tClaimNo, tMemberNo, tPracticeNo) VALUES ('2011/223-C', '1', '1001', '7000001')")
        Seed.Insert("INSERT INTO tblClaimDetail (FK_HeaderID, nLineNo, tDepNo, dServIn, tTariffCode, nUnits, tLineAmt, tToothNo) VALUES (@p0, 1, 0, '2011-06-01 00:00:00', '8201', 1, 400, '11')", claimHeader)
        Dim f = OpenWithBatch()
        Header(f, "400")
        Line(f, 0, "0", "8201", "11", "400")
        Type(f, 0, "dgvAddLines", "")
        Assert.Equal({"Duplication with severity of 9 was found.  The record is marked as such"}, Ui.Messages)
        Assert.Equal("9", CStr(f.TblClaimDetailDataGridView.Rows(0).Cells("bErr").Value))
        f.Dispose()
    End Sub

    ''' <summary>Types a line from its dependant cell with Tab, as a user does (a blank value only tabs past
    ''' its cell); the amount is left in its cell, still being edited.</summary>
    Private Sub TabLine(f As galbeRio.frmPreAuth, dep As String, tariff As String, tooth As String, amount As String)
        Ui.TabThrough(f.TblClaimDetailDataGridView, dep, "", "2011-06-01", tariff, "", tooth, "1", amount)
    End Sub

    ''' <summary>In Enter Pre-Auths, the focus leaving the lines with the last line still typed
    ''' validates it, as .NET's grid does, so the balance offers the save. Cancelled, the line keeps its one row
    ''' and the box clicked does not hold the mouse (the message box took the button's release); on to the
    ''' new-row line, the save is offered again and takes the one line.</summary>
    <Fact>
    Public Sub LeavingTheLinesOffersTheSaveOfTheLineTyped()
        Dim f = OpenWithBatch()
        Header(f, "400")
        Ui.ClickCell(f.TblClaimDetailDataGridView, 0, "dgvDepNo")
        TabLine(f, "0", "8201", "11", "400")
        Ui.Answer("Cancel", "OK")
        Ui.Click(f.TRefNoTextBox, New Drawing.Point(5, 5), release:=False)
        Ui.Pump(50)
        Assert.Equal({"The pre-Auth is in balance  Do you want to save it"}, Ui.Messages)
        Assert.Equal(2, f.TblClaimDetailDataGridView.Rows.Count)
        Assert.False(f.TRefNoTextBox.Capture)
        Ui.ClickCell(f.TblClaimDetailDataGridView, 1, "dgvDepNo")
        Ui.Pump(100)
        Assert.Equal(2, Ui.Messages.Count)
        Dim lines = Db.Rows("SELECT d.nLineNo, d.tToothNo FROM tblPAHeader h INNER JOIN tblPADetail d ON d.PA_Number = h.PA_Number WHERE h.tClaimNo = '1'").Rows
        Assert.Equal(1, lines.Count)
        Assert.Equal({"1", "11"}, {lines(0)(0).ToString, lines(0)(1)})
        f.Dispose()
    End Sub

    ''' <summary>Pre-auth 1 saved as the focus leaves its second line; pre-auth 2 gets its line and new-row line,
    ''' and Tab from its control total and a click into its lines reach the lines (the save leaves the lines
    ''' total box closed again; Mono's binding held the focus in it, empty); its one line, left, is saved too.</summary>
    <Fact>
    Public Sub NextPreAuthsLinesTakeTheClickAfterTheTotal()
        Dim f = OpenWithBatch()
        Header(f, "650")
        Ui.ClickCell(f.TblClaimDetailDataGridView, 0, "dgvDepNo")
        TabLine(f, "0", "8201", "11", "400")
        Ui.ClickCell(f.TblClaimDetailDataGridView, 1, "dgvDepNo")
        TabLine(f, "0", "8101", "", "250")
        Ui.Answer("OK")
        Ui.Click(f.TRefNoTextBox, New Drawing.Point(5, 5))
        Ui.Pump(100)
        Assert.Equal(2, CInt(Db.Scalar("SELECT COUNT(*) FROM tblPADetail")))
        Assert.Equal(2, f.TblClaimDetailDataGridView.Rows.Count)
        Ui.Click(f.TRefNoTextBox, New Drawing.Point(5, 5))
        f.TRefNoTextBox.Text = "ACC2"
        Ui.Click(f.NTotAmtTextBox, New Drawing.Point(5, 5))
        f.NTotAmtTextBox.Text = "400"
        Ui.Key(f.NTotAmtTextBox, Keys.Tab)
        Ui.ClickCell(f.TblClaimDetailDataGridView, 0, "dgvDepNo")
        Assert.Equal("2", f.ClaimNoTextBox.Text)
        Assert.True(f.TblClaimDetailDataGridView.ContainsFocus)
        TabLine(f, "0", "8201", "11", "400")
        Ui.Answer("OK")
        Ui.Click(f.TRefNoTextBox, New Drawing.Point(5, 5))
        Ui.Pump(100)
        Assert.Equal(3, CInt(Db.Scalar("SELECT COUNT(*) FROM tblPADetail")))
        Assert.Contains("Batch Completed", Ui.Messages)
        f.Dispose()
    End Sub

    ''' <summary>ICD codes entered on the second line; the ICD box of the first line, ticked after, asks for its own.</summary>
    <Fact>
    Public Sub TheFirstLinesICDBoxTickedAfterTheSecondsAsksForItsCodes()
        Dim f = OpenWithBatch()
        Header(f, "900")
        Dim g = f.TblClaimDetailDataGridView
        Ui.ClickCell(g, 0, "dgvDepNo")
        TabLine(f, "0", "8101", "", "400")
        Ui.ClickCell(g, 1, "dgvDepNo")
        TabLine(f, "0", "8101", "", "400")
        Ui.ClickCell(g, 1, "checkICD")
        For Each code In {"K02.1", "K04.7"}
            Ui.OnDialog("frmInsertString", Sub(d)
                                                Dim s = CType(d, galbeRio.frmInsertString)
                                                s.TextBox1.Text = code
                                                s.ValidateChildren() ' as the focus leaving the box does
                                                s.OK_Button.PerformClick()
                                                s.Close()
                                            End Sub)
            Ui.ClickCell(g, 0, "checkICD")
            Ui.Pump(100)
        Next
        Ui.ClickCell(g, 0, "check_CPT")
        Ui.Pump(100)
        Assert.Equal({"K04.7", "K02.1"}, {CStr(g.Rows(0).Cells("dgvICD").Value), CStr(g.Rows(1).Cells("dgvICD").Value)})
        Assert.Empty(Ui.Messages)
        f.Dispose()
    End Sub

    ''' <summary>A line of 250 with Add Lines 1, left: the copy is the second line.</summary>
    Private Function LineWithCopy() As galbeRio.frmPreAuth
        Dim f = OpenWithBatch()
        Header(f, "500")
        Line(f, 0, "0", "8101", "", "250")
        Type(f, 0, "dgvAddLines", "1")
        NextLine(f, 0)
        Return f
    End Function

    <Fact>
    Public Sub AddLinesCopiesTheLineIntoThePreAuth()
        Dim f = LineWithCopy()
        ' The copy is made as the line is left, and the user goes on to the empty line after it;
        ' on leaving that, the lines balance.
        Assert.Equal({"8101", "250"}, {CStr(f.TblClaimDetailDataGridView.Rows(1).Cells("dgvTariffCode").Value), CDec(f.TblClaimDetailDataGridView.Rows(1).Cells("dgvLineAmt").Value).ToString("0")})
        Ui.Answer("OK")
        NextLine(f, 2)
        Assert.Contains("The pre-Auth is in balance  Do you want to save it", Ui.Messages)
        Dim lines = Db.Rows("SELECT d.nLineNo, d.tTariffCode, d.tLineAmt, d.tOperator, d.PA_Number, h.tClaimNo FROM tblPADetail d INNER JOIN tblPAHeader h ON h.PA_Number = d.PA_Number ORDER BY d.nLineNo").Rows
        Assert.Equal(2, lines.Count)
        Assert.Equal({"1", "8101", "250", "1"}, {CStr(lines(0)("nLineNo")), lines(0)("tTariffCode"), CDec(lines(0)("tLineAmt")).ToString("0"), lines(0)("tClaimNo")})
        Assert.Equal({"2", "8101", "250", "0"}, {CStr(lines(1)("nLineNo")), lines(1)("tTariffCode"), CDec(lines(1)("tLineAmt")).ToString("0"), lines(1)("tOperator")})
        f.Dispose()
    End Sub
End Class
