Imports galbeRio.MySundryCodeClass
Imports iToothSharedCode

''' <summary>The rules the claim jobs rest on, through the program's own code against the stand-in:
''' ICD codes and quick lookups, tariff amounts, modifiers, the clinical run and the batch
''' report.</summary>
<Collection("db")>
Public Class RuleTests
    ''' <summary>
    ''' Each test starts from the rows Seed.Fresh puts in and from empty message, answer and dialog
    ''' lists, so every code and amount expected below comes from those seeded rows.
    ''' </summary>
    Public Sub New()
        Seed.Fresh()
        Ui.Reset()
    End Sub

    <Fact>
    Public Sub CheckIcdNeedsEveryCodeOnceAndKnown()
        ' A space after the comma is accepted; the two false cases are a code that is not among
        ' the seeded ICD codes (K02.1, K04.7) and a code given twice.
        Assert.True(CheckICD("K02.1, K04.7"))
        Assert.False(CheckICD("K02.1,Z99.9"))
        Assert.False(CheckICD("K02.1,K02.1"))
    End Sub

    <Fact>
    Public Sub BdQuickFindJoinsTheFieldsOfItsPattern()
        Dim con = Db.ConStr
        ' As the calls show, the result is the search field's value, then the filter field's value
        ' when one is given, then each extra field named, joined by "|"; an empty or Nothing name
        ' adds nothing, and no match gives "" (id -5).
        Assert.Equal("10", bdQuickFind(con, "tSchemeCode", "10", "tblSchemeTable", "", ""))
        Assert.Equal(Seed.SchemeID & "|10", bdQuickFind(con, "id", CStr(Seed.SchemeID), "tblSchemeTable", "", "", "tSchemeCode", Nothing))
        Assert.Equal("8101|10", bdQuickFind(con, "tTariffCode", "8101", "tblModifier", "tSchemeCode", "10"))
        Assert.Equal("8101|54|Y", bdQuickFind(con, "ttariffcode", "8101", "tblTariff", "FK_ID_Dicipline", "54", "fMOD", Nothing))
        ' Replace drops a ".00" that the decimal percentage may carry, so 50 compares as "50".
        Assert.Equal("8101|10|8008|50", bdQuickFind(con, "tTariffCode", "8101", "tblModifier", "tSchemeCode", "10", "tModifierCode", "nPercentage").Replace(".00", ""))
        Assert.Equal("7000001|54|Provider", bdQuickFind(con, "nPracNo", "7000001", "tblMHCP", "", "", "fk_Values_Dicipline", "tPayStatus"))
        Assert.Equal("", bdQuickFind(con, "id", "-5", "tblSchemeTable", "", "", "tSchemeCode", Nothing))
    End Sub

    <Fact>
    Public Sub TariffAmountForTheDateDisciplineAndNetwork()
        ' 250 is the seeded amount of tariff 8101 for scheme 10 and discipline 54; passing the
        ' network name DentNet instead of the scheme gives the same 250.
        Assert.Equal(250.0, TariffCalcs.CalcTariffAmt(Db.ConStr, "8101", "15-Jun-2011", "54", 100000, 1, "10", True))
        Assert.Equal(250.0, TariffCalcs.CalcTariffAmt(Db.ConStr, "8101", "15-Jun-2011", "54", 100000, 1, "DentNet", True))
        ' Practice 7000001 is seeded as Active in network DentNet from 2000-01-01, so a 2011 date
        ' returns the network's name.
        Assert.Equal("DentNet", TariffCalcs.CheckNetworkPractice(Db.ConStr, "7000001", #6/15/2011#, "10"))
        ' -99 means no amount: 1999 falls before the tariff's active date of 2000-01-01, and 7777
        ' has no tariff row.
        Assert.Equal(-99.0, TariffCalcs.CalcTariffAmt(Db.ConStr, "8101", "15-Jun-1999", "54", 100000, 1, "10", True))
        Assert.Equal(-99.0, TariffCalcs.CalcTariffAmt(Db.ConStr, "7777", "15-Jun-2011", "54", 100000, 1, "10", True))
    End Sub

    ''' <summary>frmModifier as frmClaim opens it (no Tag): the line's tariff 8101 (250) with modifier
    ''' 8008 (Add 50 %) gives 375, handed back through ClaimEntryVariables.</summary>
    <Fact>
    Public Sub ModifierChosenInFrmModifierIsApplied()
        ' frmModifier reads these shared fields when it is created and writes its result back into
        ' ClaimEntryVariables, so they must be set first; xModCode is cleared so that the
        ' assertion can only pass on a value the dialog wrote.
        ClaimEntryVariables.xTariff = "8101"
        ClaimEntryVariables.xServiceDT = #6/15/2011#
        ClaimEntryVariables.xSchemeCode = "10"
        ClaimEntryVariables.xDicipline = "54"
        ClaimViewerVariables.zModPracType = "54"
        ClaimEntryVariables.xModCode = Nothing
        ' Ui's timer runs this once the modal form is visible: the first row is picked through the
        ' first visible column, 400 is entered as the claim amount and OK is pressed.
        Ui.OnDialog("frmModifier", Sub(d)
                                       Dim m = CType(d, galbeRio.frmModifier)
                                       m.DataGridView1.CurrentCell = m.DataGridView1.Rows(0).Cells(m.DataGridView1.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.Visible).Index)
                                       m.TextBox1.Text = "400"
                                       m.OK_Button.PerformClick()
                                   End Sub)
        Dim dialog As New galbeRio.frmModifier
        Assert.Equal(DialogResult.OK, dialog.ShowDialog())
        ' Traced: 8101's 250 plus modifier 8008's Add 50 % (250 × 0.5 = 125) gives 375, and the
        ' 400 typed comes back as xModClaimamt.
        Assert.Equal({"8008", "Add", "375", "400"}, {ClaimEntryVariables.xModCode, ClaimEntryVariables.xModType, ClaimEntryVariables.xAdjAmt.ToString("0"), ClaimEntryVariables.xModClaimamt.ToString("0")})
        Assert.Equal(CInt(Db.Scalar("SELECT id FROM tblModifier WHERE tModifierCode = '8008'")), ClaimEntryVariables.xModId)
        ' amount starts at -99, the not-found value of CalcTariffAmt, so 375 afterwards shows that
        ' doModifiercalc computed and set it.
        Dim amount As Double = -99
        Dim modId As Integer = 0
        TariffCalcs.doModifiercalc(Db.ConStr, "8008", "8101", "10", "54", amount, 400, #6/15/2011#, modId)
        Assert.Equal(375.0, amount)
    End Sub

    ''' <summary>A posted batch with a line for a bad tooth and a good line: the clinical run writes one
    ''' 510 error for the bad line only, and the batch report lists both lines from the database.</summary>
    <Fact>
    Public Sub ClinicalRunAndBatchReportReadTheBatch()
        Dim claim = Seed.Insert("INSERT INTO tblClaimHeader (tBatchNo, tClaimNo, tMemberNo, tPracticeNo, tTreatingPracNo, tRefNo, nTotAmt, FK_SchemeID, tStatus) VALUES ('2011/300-C', '1', '1001', '7000001', '7000001', 'ACC-9', 800, @p0, 'Added')", Seed.SchemeID)
        Dim bad = Seed.Insert("INSERT INTO tblClaimDetail (FK_HeaderID, nLineNo, tDepNo, tDepName, dServIn, tTariffCode, tToothNo, nUnits, tLineAmt, nLineAmt_Benefit, nLineAmt_Member) VALUES (@p0, 1, 0, 'John, Smith', '2011-06-15 00:00:00', '8201', '99', 1, 400, 400, 0)", claim)
        Dim good = Seed.Insert("INSERT INTO tblClaimDetail (FK_HeaderID, nLineNo, tDepNo, tDepName, dServIn, tTariffCode, tToothNo, nUnits, tLineAmt, nLineAmt_Benefit, nLineAmt_Member, tICD) VALUES (@p0, 2, 0, 'John, Smith', '2011-06-15 00:00:00', '8201', '11', 1, 400, 400, 0, 'K04.7')", claim)
        Db.Exec("INSERT INTO tblBatchSummary (tBatchNo, tBatchUse, tStartClaim, tEndClaim, dBatchReceive, tBatchType, tStatus) VALUES ('2011/300-C', 'C', '1', '1', '2011-06-20 00:00:00', 'Man', 'Posted')")

        ' Exactly one tblClaimErr row must follow, tied to the bad line's id and carrying code
        ' 510, which is seeded as the invalid tooth number error.
        RunClinicalRuleValidation.ClinValidation.RunClinValidation(Db.ConStr, "2011/300-C", 0, True, 0, Nothing, Nothing, Nothing)
        Dim errs = Db.Rows("SELECT FK_CLaimDetailID, tErrCode FROM tblClaimErr WHERE FK_ClaimHeaderID = @p0", claim).Rows
        Assert.Equal(1, errs.Count)
        Assert.Equal({bad.ToString, "510"}, {errs(0)(0).ToString, errs(0)(1).ToString})
        Assert.NotEqual(good, CLng(errs(0)(0)))

        ' The report file is named from the batch number with "/" turned into "_" and is written
        ' under Reports in the working directory; the member number, reference and total (800.00)
        ' show that the header was read from the database.
        ITooth_Reports.rptClass.ExportBatchReport("2011/300-C", False)
        Dim report = IO.File.ReadAllText(IO.Path.Combine(IO.Directory.GetCurrentDirectory(), "Reports", "2011_300-C.txt"))
        Assert.Contains("1001", report)
        Assert.Contains("ACC-9", report)
        Assert.Contains("800.00", report)
    End Sub
End Class
