' Stand-in for the batch report export: instead of a report renderer, the posted batch's
' report is written as a plain text file to the folder "Reports" under the current directory,
' named after the batch number with "/" replaced by "_" (batch 2011/223-C -> Reports\2011_223-C.txt).
Imports System.Data.SqlClient

' Imported and called by its bare name (ITooth_Reports.rptClass…), so the namespace sits in the
' global namespace, not under the root namespace galbeRio.
Namespace Global.ITooth_Reports

    Public Class rptClass

        ''' <summary>
        ''' Writes the batch's claims (tblClaimHeader/tblClaimDetail; for a pre-auth batch
        ''' tblPAHeader/tblPADetail) with their lines, claim totals and the batch total. Both callers
        ''' pass False for xPreview: the report is only written, never shown.
        ''' </summary>
        Public Shared Sub ExportBatchReport(ByVal xBatchNo As String, ByVal xPreview As Boolean)
            ' The batch summary fills xBatch, the claim or pre-auth headers fill xHeaders and
            ' their lines fill xLines. All querying ends before any text is built, so the report
            ' is formed from these three tables alone.
            Dim xHeaders As New DataTable
            Dim xLines As New DataTable
            Dim xBatch As New DataTable
            ' One connection serves all the queries. Each Fill opens and closes it when it is
            ' closed, and the Using block disposes it before the report is written.
            Using xCon As New SqlConnection(galbeRio.My.Settings.conEMED)
                Dim xAdapter As New SqlDataAdapter("SELECT tBatchNo, tStatus, dBatchReceive, dProcessed, tStartClaim, tEndClaim FROM tblBatchSummary WHERE tBatchNo = @BatchNo", xCon)
                ' A Nothing batch number is sent as an empty string, so the parameter always
                ' carries a value. Every query here uses the same guard.
                xAdapter.SelectCommand.Parameters.AddWithValue("@BatchNo", If(xBatchNo, String.Empty))
                xAdapter.Fill(xBatch)

                ' The key is aliased HeaderID here and in the pre-auth query, so the line filter
                ' further down works for both kinds of batch.
                xAdapter = New SqlDataAdapter("SELECT id AS HeaderID, tClaimNo, tMemberNo, tPracticeNo, tTreatingPracNo, tRefNo, nTotAmt FROM tblClaimHeader WHERE tBatchNo = @BatchNo", xCon)
                xAdapter.SelectCommand.Parameters.AddWithValue("@BatchNo", If(xBatchNo, String.Empty))
                xAdapter.Fill(xHeaders)
                ' Only the statement text is prepared here. It runs after the branch below, which
                ' may replace it with the pre-auth version.
                Dim xLineSql As String = "SELECT d.FK_HeaderID AS HeaderID, d.nLineNo, d.tDepNo, d.tDepName, d.dServIn, d.tTariffCode, d.tModifier, d.tToothNo, d.nUnits, d.tLineAmt, d.nLineAmt_Benefit, d.nLineAmt_Member" &
                    " FROM tblClaimDetail d INNER JOIN tblClaimHeader h ON h.id = d.FK_HeaderID WHERE h.tBatchNo = @BatchNo ORDER BY d.FK_HeaderID, d.nLineNo"
                ' The choice rests only on whether any claim header has this batch number. If the
                ' pre-auth tables have none either, the file is still written, with its heading
                ' and "Batch total: 0 claims" and zero amounts.
                If xHeaders.Rows.Count = 0 Then
                    ' A pre-auth batch: its pre-authorisations stand in the tblPA tables.
                    xHeaders = New DataTable
                    ' A new DataTable is filled so its columns come from this query alone, not
                    ' merged with those the first Fill created.
                    xAdapter = New SqlDataAdapter("SELECT PA_Number AS HeaderID, tClaimNo, tMemberNo, tPracticeNo, tTreatingPracNo, tRefNo, nTotAmt FROM tblPAHeader WHERE tBatchNo = @BatchNo", xCon)
                    xAdapter.SelectCommand.Parameters.AddWithValue("@BatchNo", If(xBatchNo, String.Empty))
                    xAdapter.Fill(xHeaders)
                    xLineSql = "SELECT d.PA_Number AS HeaderID, d.nLineNo, d.tDepNo, d.tDepName, d.dServIn, d.tTariffCode, d.tModifier, d.tToothNo, d.nUnits, d.tLineAmt, d.nLineAmt_Benefit, d.nLineAmt_Member" &
                        " FROM tblPADetail d INNER JOIN tblPAHeader h ON h.PA_Number = d.PA_Number WHERE h.tBatchNo = @BatchNo ORDER BY d.PA_Number, d.nLineNo"
                End If
                xAdapter = New SqlDataAdapter(xLineSql, xCon)
                xAdapter.SelectCommand.Parameters.AddWithValue("@BatchNo", If(xBatchNo, String.Empty))
                xAdapter.Fill(xLines)
            End Using

            ' Claims in claim-number order (numeric where the numbers are).
            Dim xClaims As List(Of DataRow) = xHeaders.Rows.Cast(Of DataRow).OrderBy(Function(r) Val(TextOf(r.Item("tClaimNo")))).ToList

            Dim xOut As New Text.StringBuilder
            xOut.AppendLine("Batch report - batch " & xBatchNo)
            ' The status line is written only when tblBatchSummary has the batch; otherwise the
            ' heading carries just the batch number and the print time.
            If xBatch.Rows.Count > 0 Then
                xOut.AppendLine("Status: " & TextOf(xBatch.Rows(0).Item("tStatus")) &
                                "   Received: " & DateText(xBatch.Rows(0).Item("dBatchReceive")) &
                                "   Processed: " & DateText(xBatch.Rows(0).Item("dProcessed")) &
                                "   Claims " & TextOf(xBatch.Rows(0).Item("tStartClaim")) & " to " & TextOf(xBatch.Rows(0).Item("tEndClaim")))
            End If
            xOut.AppendLine("Printed: " & Now.ToString("dd-MMM-yyyy HH:mm"))
            xOut.AppendLine()

            Dim xBatchClaimed, xBatchBenefit, xBatchMember As Decimal
            ' Claims come in the order built above. Val reads leading digits, so "12" and "12A"
            ' both sort as 12, and a claim number starting with a letter sorts as 0, ahead of the
            ' numeric ones.
            For Each xClaim As DataRow In xClaims
                xOut.AppendLine(String.Format("Claim {0}   Member {1}   Practice {2}   Treating {3}   Account {4}   Control total {5}",
                    TextOf(xClaim.Item("tClaimNo")), TextOf(xClaim.Item("tMemberNo")), TextOf(xClaim.Item("tPracticeNo")),
                    TextOf(xClaim.Item("tTreatingPracNo")), TextOf(xClaim.Item("tRefNo")), Amount(xClaim.Item("nTotAmt")).ToString("0.00")))
                xOut.AppendLine(String.Format("  {0,-4} {1,-24} {2,-11} {3,-8} {4,-8} {5,-10} {6,6} {7,10} {8,10} {9,10}",
                    "Line", "Dependant", "Service", "Tariff", "Modifier", "Tooth", "Units", "Claimed", "Benefit", "Member"))
                Dim xClaimed As Decimal = 0, xBenefit As Decimal = 0, xMember As Decimal = 0
                ' DataTable.Select picks this claim's lines by HeaderID and sorts them by nLineNo.
                ' A header without lines still prints its heading row and a zero claim total.
                For Each xLine As DataRow In xLines.Select("HeaderID = " & xClaim.Item("HeaderID").ToString, "nLineNo")
                    ' The dependant (number and name) is cut to 24 characters and the tooth to 10;
                    ' the other fields are padded to their width but never cut.
                    xOut.AppendLine(String.Format("  {0,-4} {1,-24} {2,-11} {3,-8} {4,-8} {5,-10} {6,6} {7,10} {8,10} {9,10}",
                        TextOf(xLine.Item("nLineNo")), Left(TextOf(xLine.Item("tDepNo")) & " " & TextOf(xLine.Item("tDepName")), 24),
                        DateText(xLine.Item("dServIn")), TextOf(xLine.Item("tTariffCode")), TextOf(xLine.Item("tModifier")),
                        Left(TextOf(xLine.Item("tToothNo")), 10), TextOf(xLine.Item("nUnits")),
                        Amount(xLine.Item("tLineAmt")).ToString("0.00"), Amount(xLine.Item("nLineAmt_Benefit")).ToString("0.00"),
                        Amount(xLine.Item("nLineAmt_Member")).ToString("0.00")))
                    ' Claim totals are summed from the printed line amounts, not taken from
                    ' nTotAmt, which appears beside the claim as a control total. A null or
                    ' non-numeric amount adds 0, because Amount returns 0 for it.
                    xClaimed += Amount(xLine.Item("tLineAmt"))
                    xBenefit += Amount(xLine.Item("nLineAmt_Benefit"))
                    xMember += Amount(xLine.Item("nLineAmt_Member"))
                Next
                xOut.AppendLine(String.Format("  {0,-79} {1,10} {2,10} {3,10}", "Claim total",
                    xClaimed.ToString("0.00"), xBenefit.ToString("0.00"), xMember.ToString("0.00")))
                xOut.AppendLine()
                ' Batch totals are sums of the claim totals, so they rest only on line amounts.
                ' The claim count written below counts every header, with or without lines.
                xBatchClaimed += xClaimed
                xBatchBenefit += xBenefit
                xBatchMember += xMember
            Next
            xOut.AppendLine(String.Format("Batch total: {0} claims   Claimed {1}   Benefit {2}   Member {3}",
                xClaims.Count, xBatchClaimed.ToString("0.00"), xBatchBenefit.ToString("0.00"), xBatchMember.ToString("0.00")))

            ' The folder hangs off the process's current directory, which may differ from the
            ' program's folder. CreateDirectory does nothing when the folder already exists, and
            ' WriteAllText replaces any earlier report for the same batch.
            Dim xFolder As String = IO.Path.Combine(IO.Directory.GetCurrentDirectory(), "Reports")
            IO.Directory.CreateDirectory(xFolder)
            IO.File.WriteAllText(IO.Path.Combine(xFolder, If(xBatchNo, String.Empty).Replace("/", "_") & ".txt"), xOut.ToString)
        End Sub

        Private Shared Function TextOf(ByVal xValue As Object) As String
            Return galbeRio.MySundryCodeClass.MNS(xValue)
        End Function

        ''' <summary>
        ''' A null or unparseable value gives an empty cell. A date prints like 05-Mar-2011, with
        ''' month names from the current culture.
        ''' </summary>
        Private Shared Function DateText(ByVal xValue As Object) As String
            If IsDBNull(xValue) OrElse Not IsDate(xValue) Then Return String.Empty
            Return CDate(xValue).ToString("dd-MMM-yyyy")
        End Function

        ''' <summary>
        ''' Returns 0 for null or non-numeric input, so the sums never fail: "12.50" gives 12.50 and
        ''' "abc" gives 0. CDec and IsNumeric read strings with the current culture.
        ''' </summary>
        Private Shared Function Amount(ByVal xValue As Object) As Decimal
            If IsDBNull(xValue) OrElse Not IsNumeric(xValue) Then Return 0
            Return CDec(xValue)
        End Function

    End Class

End Namespace
