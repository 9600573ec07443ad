''' <summary>Job 4, Enter Claims (frmClaim opened from Form1 with Tag "2"), and the checks it rests on.</summary>
<Collection("db")>
Public Class ClaimEntryTests
    Public Const BatchNo As String = "2011/223-C"
    Private ReadOnly BatchID As Long

    ''' <summary>A claim batch of two, as Add New Batch leaves it: 'Open', Man, with its register.</summary>
    Public Sub New()
        For Each screen In Application.OpenForms.OfType(Of galbeRio.frmClaim).ToList()
            screen.Dispose()
        Next
        Seed.Fresh()
        Ui.Reset()
        ' The form checks that the regional short date is dd/MM/yyyy.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
        BatchID = Seed.Insert("INSERT INTO tblBatchSummary (tBatchNo, tBatchUse, nBatchYear, nBatchNo, tStartClaim, tEndClaim, dBatchReceive, dBatchRegistered, tBatchType, tStatus, tLogUser, tLogDate) VALUES (@p0, 'C', 2011, 223, '1', '2', '2011-06-20 00:00:00', '2011-06-20 00:00:00', 'Man', 'Open', 'clerk', '2011-06-20 00:00:00')", BatchNo)
        For Each reg In {"1|1001", "2|1002"}
            Seed.Insert("INSERT INTO tblBatchDetails (FK_tblBatchSummary, tBatchNo, tClaimNo, tMemberNo, nDepID, nPracNo) VALUES (@p0, @p1, @p2, @p3, 0, '7000001')", BatchID, BatchNo, reg.Split("|"c)(0), reg.Split("|"c)(1))
        Next
    End Sub

    ''' <summary>Form1 > Enter Claims, then the batch picked from its list as a user picks it.</summary>
    Private Function OpenWithBatch() As galbeRio.frmClaim
        Dim menu As New galbeRio.Form1
        menu.Show()
        menu.EnterClaimsToolStripMenuItem.PerformClick()
        Ui.Pump(200)
        Dim f = Application.OpenForms.OfType(Of galbeRio.frmClaim).Single()
        f.cb_BatchNo.Focus()
        f.cb_BatchNo.SelectedIndex = 0
        Ui.Raise(f.cb_BatchNo, GetType(ComboBox), "OnSelectionChangeCommitted", EventArgs.Empty)
        Ui.Pump(100)
        Return f
    End Function

    ''' <summary>Account number and control total typed in, then into the lines.</summary>
    Private Sub Header(f As galbeRio.frmClaim, total As String)
        f.TRefNoTextBox.Focus()
        f.TRefNoTextBox.Text = "ACC-77"
        f.NTotAmtTextBox.Focus()
        Ui.Pump(20)
        f.NTotAmtTextBox.Text = total
        f.TblClaimDetailDataGridView.Focus()
        Ui.Pump(50)
    End Sub

    Private Sub Type(f As galbeRio.frmClaim, row As Integer, col As String, text As String)
        Ui.TypeIntoCell(f.TblClaimDetailDataGridView, row, col, text)
    End Sub

    ''' <summary>Goes on to the next line (the grid's new-row line), as a user does after a line.</summary>
    Private Sub NextLine(f As galbeRio.frmClaim, row As Integer)
        Dim g = f.TblClaimDetailDataGridView
        g.EndEdit()
        g.CurrentCell = g.Rows(row + 1).Cells("dgvDepNo")
        Ui.Pump(50)
    End Sub

    ''' <summary>One line: dependant, service date, tariff, tooth, units, amount, ICD codes.</summary>
    Private Sub Line(f As galbeRio.frmClaim, row As Integer, dep As String, tariff As String, tooth As String, amount As String, icd As String)
        Type(f, row, "dgvDepNo", dep)
        Type(f, row, "dgvServiceDate", "15/06/2011")
        Type(f, row, "dgvTariffCode", tariff)
        If tooth <> "" Then Type(f, row, "DataGridViewTextBoxColumn17", tooth)
        Type(f, row, "dgvUnits", "1")
        Type(f, row, "dgvLineAmt", amount)
        Type(f, row, "dgvICD", icd)
    End Sub

    <Fact>
    Public Sub EnterClaimsSavesEachClaimAndPostsTheBatch()
        Dim f = OpenWithBatch()
        Assert.Equal({"1", "1001", "7000001", "7000001", "Mr J Smith", "54"}, {f.ClaimNoTextBox.Text, f.TMemberNoTextBox.Text, f.TPracticeNoTextBox.Text, f.tTreatPracNo.Text, f.Label1.Text, f.Label3.Text})
        Assert.Equal("Processing Claim No 1 of 2 claims. (0 actual processed)", f.tsl_BatchStatus.Text)

        Header(f, "700")
        Line(f, 0, "1", "8101", "", "300", "K02.1")
        NextLine(f, 0)
        Assert.Equal({"300", "N"}, {CDec(f.NLineAmtTotTextBox.Text).ToString("0"), f.TInBalanceTextBox.Text})
        Line(f, 1, "0", "8201", "11", "400", "K04.7")
        NextLine(f, 1)
        Assert.Equal({"700", "Y"}, {CDec(f.NLineAmtTotTextBox.Text).ToString("0"), f.TInBalanceTextBox.Text})
        f.TblClaimHeaderBindingNavigatorSaveItem.PerformClick()
        Ui.Pump(100)
        Assert.Equal({"2", "1002", "Mrs M Jones"}, {f.ClaimNoTextBox.Text, f.TMemberNoTextBox.Text, f.Label1.Text})

        Header(f, "400")
        Line(f, 0, "0", "8201", "11", "400", "K04.7")
        NextLine(f, 0)
        f.TblClaimHeaderBindingNavigatorSaveItem.PerformClick()
        Ui.Pump(100)

        Assert.Equal({"Batch Completed", "Clinical and Scheme limitation validation Completed"}, Ui.Messages)
        Dim lines = Db.Rows("SELECT h.tClaimNo, h.tMemberNo, h.tPracticeNo, h.tRefNo, h.nTotAmt, h.tInBalance, h.tStatus, h.FK_MemberID, d.nLineNo, d.tDepNo, d.tDepName, d.tTariffCode, d.tToothNo, d.tLineAmt, d.nLineAmt_Benefit, d.nLineAmt_Member, d.tICD FROM tblClaimHeader h INNER JOIN tblClaimDetail d ON d.FK_HeaderID = h.id WHERE h.tBatchNo = @p0 ORDER BY h.tClaimNo, d.nLineNo", BatchNo).Rows
        Assert.Equal(3, lines.Count)
        Assert.Equal({"1", "1001", "7000001", "ACC-77", "700", "Y", "Added", "1", "1", "Anna, Smith", "8101", "300", "250", "50", "K02.1"},
                     {lines(0)("tClaimNo"), lines(0)("tMemberNo"), lines(0)("tPracticeNo"), lines(0)("tRefNo"), CDec(lines(0)("nTotAmt")).ToString("0"), lines(0)("tInBalance"), lines(0)("tStatus"), lines(0)("nLineNo").ToString, lines(0)("tDepNo").ToString, lines(0)("tDepName"), lines(0)("tTariffCode"), CDec(lines(0)("tLineAmt")).ToString("0"), CDec(lines(0)("nLineAmt_Benefit")).ToString("0"), CDec(lines(0)("nLineAmt_Member")).ToString("0"), lines(0)("tICD")})
        Assert.Equal({"1", "2", "John, Smith", "8201", "11", "400", "K04.7"}, {lines(1)("tClaimNo"), lines(1)("nLineNo").ToString, lines(1)("tDepName"), lines(1)("tTariffCode"), lines(1)("tToothNo"), CDec(lines(1)("tLineAmt")).ToString("0"), lines(1)("tICD")})
        Assert.Equal({"2", "1002", "Mary, Jones", "8201", "11", "400", "K04.7"}, {lines(2)("tClaimNo"), lines(2)("tMemberNo"), lines(2)("tDepName"), lines(2)("tTariffCode"), lines(2)("tToothNo"), CDec(lines(2)("tLineAmt")).ToString("0"), lines(2)("tICD")})
        Assert.Equal(Seed.MemberID, CLng(lines(0)("FK_MemberID")))
        Assert.Equal("Posted", Db.Scalar("SELECT tStatus FROM tblBatchSummary WHERE id = @p0", BatchID))
        Dim report = IO.File.ReadAllText(IO.Path.Combine(IO.Directory.GetCurrentDirectory(), "Reports", "2011_223-C.txt"))
        Assert.Contains("Member 1002", report)
        ' Each claim's total is its own, and the batch total their sum.
        Assert.Equal({"700.00", "400.00"}, report.Split({vbCrLf, vbLf}, StringSplitOptions.None).Where(Function(l) l.Contains("Claim total")).Select(Function(l) l.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)(2)))
        Assert.Contains("Batch total: 2 claims   Claimed 1100.00", report)
        f.Close()
    End Sub

    ''' <summary>Types a line from its dependant cell with Tab, as a user does (a blank value only tabs
    ''' past its cell); the ICD code is left in its cell, still being edited.</summary>
    Private Sub TabLine(f As galbeRio.frmClaim, dep As String, tariff As String, tooth As String, amount As String, icd As String)
        Ui.TabThrough(f.TblClaimDetailDataGridView, dep, "", "15/06/2011", tariff, "", tooth, "1", amount, "", "", "", "", "", icd)
    End Sub

    ''' <summary>Claim 1 saved while the control total has the focus; claim 2's member
    ''' is looked up, so its dependant is accepted.</summary>
    <Fact>
    Public Sub NextClaimsMemberIsLookedUpAfterTheSave()
        Dim f = OpenWithBatch()
        Header(f, "300")
        Ui.ClickCell(f.TblClaimDetailDataGridView, 0, "dgvDepNo")
        TabLine(f, "1", "8101", "", "300", "K02.1")
        Ui.ClickCell(f.TblClaimDetailDataGridView, 1, "dgvDepNo")
        Ui.Click(f.NTotAmtTextBox, New Drawing.Point(5, 5))
        f.NTotAmtTextBox.Text = "300"
        f.TblClaimHeaderBindingNavigatorSaveItem.PerformClick()
        Ui.Pump(100)
        Header(f, "400")
        Ui.ClickCell(f.TblClaimDetailDataGridView, 0, "dgvDepNo")
        TabLine(f, "0", "8201", "11", "400", "K04.7")
        Assert.Equal({"", "Mary, Jones"}, {f.TblClaimDetailDataGridView.Rows(0).Cells("dgvDepNo").ErrorText, f.TblClaimDetailDataGridView.Rows(0).Cells("dgvDepName").Value.ToString})
        f.Close()
    End Sub

    ''' <summary>Save takes the line still being typed (claim 1) and a line left
    ''' for the new-row line (claim 2), as .NET's Validate does; the batch posts.</summary>
    <Fact>
    Public Sub SaveTakesTheLineBeingTypedOrLeft()
        Dim f = OpenWithBatch()
        Header(f, "300")
        Ui.ClickCell(f.TblClaimDetailDataGridView, 0, "dgvDepNo")
        TabLine(f, "1", "8101", "", "300", "K02.1")
        f.TblClaimHeaderBindingNavigatorSaveItem.PerformClick()
        Ui.Pump(100)
        Header(f, "400")
        Ui.ClickCell(f.TblClaimDetailDataGridView, 0, "dgvDepNo")
        TabLine(f, "0", "8201", "11", "400", "K04.7")
        Ui.ClickCell(f.TblClaimDetailDataGridView, 1, "dgvDepNo")
        f.TblClaimHeaderBindingNavigatorSaveItem.PerformClick()
        Ui.Pump(100)
        Assert.Equal({"Batch Completed", "Clinical and Scheme limitation validation Completed"}, Ui.Messages)
        Dim lines = Db.Rows("SELECT h.tClaimNo, h.nLineAmtTot, h.tInBalance, d.tTariffCode, d.tICD FROM tblClaimHeader h INNER JOIN tblClaimDetail d ON d.FK_HeaderID = h.id ORDER BY h.tClaimNo").Rows
        Assert.Equal(2, lines.Count)
        Assert.Equal({"1", "300", "Y", "8101", "K02.1"}, {lines(0)(0), CDec(lines(0)(1)).ToString("0"), lines(0)(2), lines(0)(3), lines(0)(4)})
        Assert.Equal({"2", "400", "Y", "8201", "K04.7"}, {lines(1)(0), CDec(lines(1)(1)).ToString("0"), lines(1)(2), lines(1)(3), lines(1)(4)})
        f.Close()
    End Sub

    ''' <summary>A third line goes in through the new-row line, clicked as a user does; each
    ''' line keeps its own row, and the lines balance the claim.</summary>
    <Fact>
    Public Sub ThirdLineGoesInThroughTheNewRowLine()
        Dim f = OpenWithBatch()
        Header(f, "1100")
        Ui.ClickCell(f.TblClaimDetailDataGridView, 0, "dgvDepNo")
        TabLine(f, "1", "8101", "", "300", "K02.1")
        Ui.ClickCell(f.TblClaimDetailDataGridView, 1, "dgvDepNo")
        TabLine(f, "0", "8201", "36", "400", "K04.7")
        Ui.ClickCell(f.TblClaimDetailDataGridView, 2, "dgvDepNo")
        TabLine(f, "0", "8201", "19", "400", "K04.7")
        Ui.ClickCell(f.TblClaimDetailDataGridView, 3, "dgvDepNo")
        Assert.Empty(Ui.Messages)
        Assert.Equal({"", "36", "19", ""}, f.TblClaimDetailBindingSource.Cast(Of DataRowView).Select(Function(r) r("tToothNo").ToString))
        Assert.Equal({"1100", "Y", "5"}, {CDec(f.NLineAmtTotTextBox.Text).ToString("0"), f.TInBalanceTextBox.Text, f.TblClaimDetailDataGridView.Rows.Count.ToString})
        ' The next claim's lines, after the save, go in the same way.
        f.TblClaimHeaderBindingNavigatorSaveItem.PerformClick()
        Ui.Pump(100)
        Header(f, "700")
        Ui.ClickCell(f.TblClaimDetailDataGridView, 0, "dgvDepNo")
        TabLine(f, "0", "8201", "11", "400", "K04.7")
        Ui.ClickCell(f.TblClaimDetailDataGridView, 1, "dgvDepNo")
        TabLine(f, "0", "8101", "", "300", "K02.1")
        Ui.ClickCell(f.TblClaimDetailDataGridView, 2, "dgvDepNo")
        Assert.Empty(Ui.Messages)
        Assert.Equal({"11", "", ""}, f.TblClaimDetailBindingSource.Cast(Of DataRowView).Select(Function(r) r("tToothNo").ToString))
        Assert.Equal({"700", "Y"}, {CDec(f.NLineAmtTotTextBox.Text).ToString("0"), f.TInBalanceTextBox.Text})
        f.Close()
    End Sub

    ''' <summary>The Paid box shows its choice under Mono, and Y is picked with the keys.</summary>
    <Fact>
    Public Sub PaidBoxShowsItsChoiceAndTakesY()
        Dim f = OpenWithBatch()
        Dim paid = f.TPayIndListBox
        Assert.True(paid.ClientSize.Height >= paid.ItemHeight, "Paid box " & paid.ClientSize.Height & " px high")
        Ui.Click(paid, New Drawing.Point(5, paid.ClientSize.Height \ 2))
        Ui.Key(paid, Keys.Down)
        Assert.Equal("Y", paid.SelectedItem)
        f.Close()
    End Sub

    ''' <summary>In the member finder, the member picked by its row header is handed back.</summary>
    <Fact>
    Public Sub FindMemberHandsBackTheRowPickedByItsHeader()
        Dim f = OpenWithBatch()
        Ui.OnDialog("diaFindMember", Sub(d)
                                         Dim finder = CType(d, galbeRio.diaFindMember)
                                         Dim r = finder.DataGridView1.GetCellDisplayRectangle(-1, 1, False)
                                         Ui.Click(finder.DataGridView1, New Drawing.Point(r.X + r.Width \ 2, r.Y + r.Height \ 2))
                                         Ui.Click(finder.OK_Button, New Drawing.Point(5, 5))
                                     End Sub)
        Ui.Click(f.PictureBox1, New Drawing.Point(5, 5))
        Assert.Equal({"1001", "Mr J Smith"}, {f.TMemberNoTextBox.Text, f.Label1.Text})
        f.Close()
    End Sub

    ''' <summary>A first line left without an amount is dropped on Save with the code's
    ''' message, and the line after it is saved as line 1.</summary>
    <Fact>
    Public Sub SaveDropsAFirstLineWithoutAmount()
        Dim f = OpenWithBatch()
        Header(f, "400")
        Type(f, 0, "dgvDepNo", "1")
        Type(f, 0, "dgvServiceDate", "15/06/2011")
        Type(f, 0, "dgvTariffCode", "8101")
        NextLine(f, 0)
        Line(f, 1, "0", "8201", "11", "400", "K04.7")
        NextLine(f, 1)
        f.TblClaimHeaderBindingNavigatorSaveItem.PerformClick()
        Ui.Pump(100)
        Assert.Contains("The Claim has errors", Ui.Messages)
        Dim lines = Db.Rows("SELECT d.nLineNo, d.tTariffCode FROM tblClaimDetail d INNER JOIN tblClaimHeader h ON h.id = d.FK_HeaderID WHERE h.tClaimNo = '1'").Rows
        Assert.Equal(1, lines.Count)
        Assert.Equal({"1", "8201"}, {lines(0)("nLineNo").ToString, lines(0)("tTariffCode")})
        f.Close()
    End Sub

    ''' <summary>The header checks: an empty account number and an unknown member show the code's
    ''' own messages; an unknown tariff marks its cell.</summary>
    <Fact>
    Public Sub HeaderAndTariffMistakesShowTheirMessages()
        Dim f = OpenWithBatch()
        Header(f, "300")
        Type(f, 0, "dgvDepNo", "0")
        Type(f, 0, "dgvServiceDate", "15/06/2011")
        Type(f, 0, "dgvTariffCode", "7777")
        Type(f, 0, "dgvUnits", "1")
        Assert.Empty(Ui.Messages)
        Assert.Equal("The tariff code does not exist", f.TblClaimDetailDataGridView.Rows(0).Cells("dgvTariffCode").ErrorText)
        f.TMemberNoTextBox.Focus()
        f.TMemberNoTextBox.Text = "9999"
        f.TRefNoTextBox.Focus()
        Ui.Pump(20)
        Assert.Equal("The Member Number is invalid - Please correct", ErrorOf(f, f.TMemberNoTextBox))
        f.TRefNoTextBox.Text = ""
        f.NTotAmtTextBox.Focus()
        Ui.Pump(20)
        Assert.Equal("The Account number field is mandatory", ErrorOf(f, f.TRefNoTextBox))
        f.Close()
    End Sub

    Private Function ErrorOf(f As galbeRio.frmClaim, c As Control) As String
        Dim p = GetType(galbeRio.frmClaim).GetProperty("ErrMain", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return CType(p.GetValue(f), ErrorProvider).GetError(c)
    End Function

    ''' <summary>A dependant that does not exist, then its service date: the message and the
    ''' cancel, no IndexOutOfRangeException from the empty member/dependant table.</summary>
    <Fact>
    Public Sub UnknownDependantShowsItsMessageOnTheServiceDate()
        Dim f = OpenWithBatch()
        Header(f, "300")
        Type(f, 0, "dgvDepNo", "5")
        Type(f, 0, "dgvServiceDate", "15/06/2011")
        Assert.Equal("Dependant does not exist for this Main Member", f.TblClaimDetailDataGridView.Rows(0).Cells("dgvDepNo").ErrorText)
        Type(f, 0, "dgvTariffCode", "8101")
        Assert.Equal({"Member / Dependant Combiniation not found"}, Ui.Messages)
        Assert.Equal("dgvServiceDate", f.TblClaimDetailDataGridView.CurrentCell.OwningColumn.Name)
        f.Close()
    End Sub

    ''' <summary>A tooth tariff with its tooth left empty is marked, and the age counts birthdays.</summary>
    <Fact>
    Public Sub EmptyToothIsMarkedAndTheAgeCountsBirthdays()
        Dim f = OpenWithBatch()
        Header(f, "400")
        Type(f, 0, "dgvDepNo", "1")
        Type(f, 0, "dgvServiceDate", "15/02/2011")
        Type(f, 0, "dgvTariffCode", "8201")
        Type(f, 0, "DataGridViewTextBoxColumn17", "")
        Type(f, 0, "dgvUnits", "1")
        Dim row = f.TblClaimDetailDataGridView.Rows(0)
        Assert.Equal("This tariff code demands tooth numbers to be entered", row.Cells("DataGridViewTextBoxColumn17").ErrorText)
        Assert.Equal(5, CInt(row.Cells("dgvDepAge").Value))
        f.Close()
    End Sub

    ''' <summary>The duplicate check gets the line's tooth number, so the same line already
    ''' claimed for that tooth is found (severity 9) and marked.</summary>
    <Fact>
    Public Sub SameLineForTheSameToothIsMarkedAsDuplicate()
        Dim claimId = Seed.Insert("INSERT INTO tblClaimHeader (tBatchNo, tClaimNo, tMemberNo, tPracticeNo, tStatus) VALUES ('2011/200-C', '1', '1001', '7000001', 'Added')")
        Seed.Insert("INSERT INTO tblClaimDetail (FK_HeaderID, nLineNo, tDepNo, dServIn, tTariffCode, tToothNo, nUnits, tLineAmt) VALUES (@p0, 1, 0, '2011-06-15 00:00:00', '8201', '11', 1, 400)", claimId)
        Dim f = OpenWithBatch()
        Header(f, "400")
        Type(f, 0, "dgvDepNo", "0")
        Type(f, 0, "dgvServiceDate", "15/06/2011")
        Type(f, 0, "dgvTariffCode", "8201")
        Type(f, 0, "DataGridViewTextBoxColumn17", "11")
        Type(f, 0, "dgvUnits", "1")
        Type(f, 0, "dgvLineAmt", "400")
        Type(f, 0, "dgvICD", "K04.7")
        Assert.Equal({"Duplication with severity of 9 was found.  The record is marked as such"}, Ui.Messages)
        Assert.Equal("9", f.TblClaimDetailDataGridView.Rows(0).Cells("bErr").Value.ToString)
        f.Close()
    End Sub

    ''' <summary>An invalid ICD code puts its message on the ICD cell (not on Add Lines)
    ''' and keeps the user there.</summary>
    <Fact>
    Public Sub InvalidIcdIsMarkedOnTheIcdCell()
        Dim f = OpenWithBatch()
        Header(f, "300")
        Type(f, 0, "dgvDepNo", "0")
        Type(f, 0, "dgvServiceDate", "15/06/2011")
        Type(f, 0, "dgvTariffCode", "8101")
        Type(f, 0, "dgvUnits", "1")
        Type(f, 0, "dgvLineAmt", "300")
        Type(f, 0, "dgvICD", "K02.1,Z99.9")
        Type(f, 0, "dgvDepNo", "0")
        Dim row = f.TblClaimDetailDataGridView.Rows(0)
        Assert.Equal({"An invalid ICD code was entered, please correct before proceeding", ""}, {row.Cells("dgvICD").ErrorText, row.Cells("dgvAddLines").ErrorText})
        Assert.Equal("dgvICD", f.TblClaimDetailDataGridView.CurrentCell.OwningColumn.Name)
        f.Close()
    End Sub

    ''' <summary>The modifier box of a line ticked: frmModifier opens on the line's tariff, and the chosen
    ''' modifier's code and amounts come back into the line.</summary>
    <Fact>
    Public Sub TickedModifierTakesTheChosenModifier()
        Dim f = OpenWithBatch()
        Header(f, "400")
        Type(f, 0, "dgvDepNo", "0")
        Type(f, 0, "dgvServiceDate", "15/06/2011")
        Type(f, 0, "dgvTariffCode", "8101")
        Dim g = f.TblClaimDetailDataGridView
        Ui.TickModifier(g)
        Type(f, 0, "dgvUnits", "1")
        Dim row = g.Rows(0)
        Assert.Empty(Ui.Messages)
        Assert.Equal({"8008", "Y", "400", "375", "25"}, {row.Cells("tModifier").Value.ToString, row.Cells("tFlagModifier").Value.ToString, CDec(row.Cells("dgvLineAmt").Value).ToString("0"), CDec(row.Cells("TariffAmount").Value).ToString("0"), CDec(row.Cells("TariffDiff").Value).ToString("0")})
        f.Close()
    End Sub
End Class

