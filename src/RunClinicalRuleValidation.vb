Imports System.Data.SqlClient
Imports iToothSharedCode

' Imported and called by its bare name (RunClinicalRuleValidation.ClinValidation…), so the
' namespace sits in the global namespace, not under the root namespace galbeRio.
Namespace Global.RunClinicalRuleValidation

    ''' <summary>
    ''' The claims a run covers and the tblClaimErr rows it writes; shared by both rule runs.
    ''' </summary>
    Friend Class ClaimErrors

        ' The lines of the batch's claims (xClaimID = 0) or of one claim, with what the checks need.
        Friend Shared Function GetLines(ByVal xConStr As String, ByVal xBatchNo As String, ByVal xClaimID As Integer) As DataTable
            Dim xSql As String = "SELECT d.id, d.FK_HeaderID, d.dServIn, d.tTariffCode, d.tToothNo, d.tICD, d.nUnits, d.tLineAmt," &
                " d.tFlagModifier, d.tModifier, d.FK_tblModifierID, h.tTreatingPracNo, s.tSchemeCode, s.tOverPriceCode" &
                " FROM tblClaimDetail d INNER JOIN tblClaimHeader h ON h.id = d.FK_HeaderID" &
                " LEFT OUTER JOIN tblSchemeTable s ON s.id = h.FK_SchemeID" &
                " WHERE " & ClaimFilter("h.id", "h.tBatchNo", xClaimID) & " ORDER BY d.FK_HeaderID, d.nLineNo"
            Dim xTable As New DataTable
            Using xCon As New SqlConnection(xConStr)
                Dim xAdapter As New SqlDataAdapter(xSql, xCon)
                AddClaimParameters(xAdapter.SelectCommand, xBatchNo, xClaimID)
                xAdapter.Fill(xTable)
            End Using
            Return xTable
        End Function

        ' Removes the rows of the given error type that an earlier run wrote for these claims.
        Friend Shared Sub DeleteErrors(ByVal xConStr As String, ByVal xBatchNo As String, ByVal xClaimID As Integer, ByVal xErrType As String)
            Dim xSql As String = "DELETE FROM tblClaimErr WHERE tErrType = @ErrType AND FK_ClaimHeaderID IN (SELECT id FROM tblClaimHeader h WHERE " &
                ClaimFilter("h.id", "h.tBatchNo", xClaimID) & ")"
            Using xCon As New SqlConnection(xConStr)
                Dim xCom As New SqlCommand(xSql, xCon)
                xCom.Parameters.AddWithValue("@ErrType", xErrType)
                AddClaimParameters(xCom, xBatchNo, xClaimID)
                xCon.Open()
                xCom.ExecuteNonQuery()
            End Using
        End Sub

        ''' <summary>
        ''' Writes one tblClaimErr row (columns in the order frmClaimEdit's inserts use). The error
        ''' code's tblValueList row (tDes1 = code) gives FK_ErrorID and the reason (tValue); without
        ''' one, FK_ErrorID is 0 and the message stands as the reason.
        ''' </summary>
        Friend Shared Sub InsertError(ByVal xConStr As String, ByVal xHeaderID As Object, ByVal xDetailID As Object, ByVal xErrCode As String, ByVal xErrMsg As String, ByVal xLogUser As String, ByVal xErrType As String)
            Dim xErrorID As Long = 0
            Dim xReason As String = xErrMsg
            Using xCon As New SqlConnection(xConStr)
                xCon.Open()
                Dim xFind As New SqlCommand("SELECT id, tValue FROM tblValueList WHERE tDes1 = @ErrCode ORDER BY CASE WHEN tDes2 = 'Msg' THEN 0 ELSE 1 END", xCon)
                xFind.Parameters.AddWithValue("@ErrCode", xErrCode)
                Using xRes As SqlDataReader = xFind.ExecuteReader()
                    If xRes.Read() Then
                        xErrorID = CLng(xRes.Item("id"))
                        If Not IsDBNull(xRes.Item("tValue")) Then xReason = xRes.Item("tValue").ToString
                    End If
                End Using

                Dim xSql As String = "INSERT INTO tblClaimErr (FK_ClaimHeaderID, FK_CLaimDetailID, FK_ErrorID, tErrCode, nCount, tErrReason, tErrMsg, dLogDate, tLogUser, tLogMachine, tErrType)" &
                    " VALUES (@HeaderID, @DetailID, @ErrorID, @ErrCode, 0, @ErrReason, @ErrMsg, @LogDate, @LogUser, @Machine, @ErrType)"
                Dim xCom As New SqlCommand(xSql, xCon)
                xCom.Parameters.AddWithValue("@HeaderID", xHeaderID)
                xCom.Parameters.AddWithValue("@DetailID", xDetailID)
                xCom.Parameters.AddWithValue("@ErrorID", xErrorID)
                xCom.Parameters.AddWithValue("@ErrCode", xErrCode)
                xCom.Parameters.AddWithValue("@ErrReason", xReason)
                xCom.Parameters.AddWithValue("@ErrMsg", Left(xErrMsg, 50))
                xCom.Parameters.AddWithValue("@LogDate", Now)
                xCom.Parameters.AddWithValue("@LogUser", xLogUser)
                xCom.Parameters.AddWithValue("@Machine", Environment.MachineName)
                xCom.Parameters.AddWithValue("@ErrType", xErrType)
                xCom.ExecuteNonQuery()
            End Using
        End Sub

        ' Discipline of the treating practitioner (tblMHCP), the tariff search key.
        Friend Shared Function GetDicipline(ByVal xConStr As String, ByVal xPracNo As Object) As String
            Using xCon As New SqlConnection(xConStr)
                Dim xCom As New SqlCommand("SELECT fk_Values_Dicipline FROM tblMHCP WHERE nPracNo = @PracNo", xCon)
                xCom.Parameters.AddWithValue("@PracNo", galbeRio.MySundryCodeClass.MNS(xPracNo))
                xCon.Open()
                Return galbeRio.MySundryCodeClass.MNS(xCom.ExecuteScalar())
            End Using
        End Function

        ' A claim id other than 0 picks that claim, else the claims of the batch.
        Private Shared Function ClaimFilter(ByVal xIdColumn As String, ByVal xBatchColumn As String, ByVal xClaimID As Integer) As String
            If xClaimID <> 0 Then Return xIdColumn & " = @ClaimID"
            Return xBatchColumn & " = @BatchNo"
        End Function

        Private Shared Sub AddClaimParameters(ByVal xCom As SqlCommand, ByVal xBatchNo As String, ByVal xClaimID As Integer)
            If xClaimID <> 0 Then
                xCom.Parameters.AddWithValue("@ClaimID", xClaimID)
            Else
                xCom.Parameters.AddWithValue("@BatchNo", If(xBatchNo, String.Empty))
            End If
        End Sub

    End Class

    ''' <summary>
    ''' Clinical rules over the lines of a batch's claims (claim id 0) or of one claim: tooth
    ''' numbers (CheckValidTeeth), ICD codes (CheckICD) and a tariff valid on the service date
    ''' (TariffCalcs.CalcTariffAmt). Each failure becomes a tblClaimErr row of type 'CR'; the
    ''' claims' earlier 'CR' rows are removed first.
    ''' </summary>
    Public Class ClinValidation

        ' Error codes of the rules (tblValueList.tDes1 / tblClaimErr.tErrCode). 545 is the code the
        ' program already writes for a tariff missing from the scheme's list (frmClaimEdit).
        Public Const ErrTooth As String = "510"
        Public Const ErrICD As String = "511"
        Public Const ErrTariff As String = "545"

        ''' <summary>
        ''' xClearOld True (both callers) removes the claims' earlier 'CR' rows before the run.
        ''' The remaining arguments are passed as 0 and Nothing by both callers and are not used.
        ''' </summary>
        Public Shared Sub RunClinValidation(ByVal xConStr As String, ByVal xBatchNo As String, ByVal xClaimID As Integer, ByVal xClearOld As Boolean, ByVal xOption As Integer, ByVal xArg1 As Object, ByVal xArg2 As Object, ByVal xArg3 As Object)
            If xClearOld Then ClaimErrors.DeleteErrors(xConStr, xBatchNo, xClaimID, "CR")

            Dim xLines As DataTable = ClaimErrors.GetLines(xConStr, xBatchNo, xClaimID)
            For Each xLine As DataRow In xLines.Rows
                Dim xHeaderID As Object = xLine.Item("FK_HeaderID")
                Dim xDetailID As Object = xLine.Item("id")

                Dim xTeeth As String = galbeRio.MySundryCodeClass.MNS(xLine.Item("tToothNo")).Trim
                If xTeeth.Length > 0 Then
                    Dim xToothErr As String = galbeRio.MySundryCodeClass.CheckValidTeeth(xTeeth)
                    If Len(xToothErr) > 0 Then
                        ClaimErrors.InsertError(xConStr, xHeaderID, xDetailID, ErrTooth, xToothErr, "ClinVal", "CR")
                    End If
                End If

                Dim xICD As String = galbeRio.MySundryCodeClass.MNS(xLine.Item("tICD")).Trim
                If xICD.Length > 0 Then
                    If galbeRio.MySundryCodeClass.CheckICD(xICD) = False Then
                        ClaimErrors.InsertError(xConStr, xHeaderID, xDetailID, ErrICD, "Invalid ICD code - " & xICD, "ClinVal", "CR")
                    End If
                End If

                ' "99999" is the program's bypass tariff code (frmClaim skips its checks).
                Dim xTariff As String = galbeRio.MySundryCodeClass.MNS(xLine.Item("tTariffCode")).Trim
                If xTariff <> "99999" And Not IsDBNull(xLine.Item("dServIn")) Then
                    Dim xServDate As Date = CDate(xLine.Item("dServIn"))
                    Dim xScheme As String = galbeRio.MySundryCodeClass.MNS(xLine.Item("tSchemeCode"))
                    Dim xNetwork As String = TariffCalcs.CheckNetworkPractice(xConStr, galbeRio.MySundryCodeClass.MNS(xLine.Item("tTreatingPracNo")), xServDate, xScheme)
                    Dim xDicipline As String = ClaimErrors.GetDicipline(xConStr, xLine.Item("tTreatingPracNo"))
                    If TariffCalcs.CalcTariffAmt(xConStr, xTariff, xServDate, xDicipline, xLine.Item("tLineAmt"), 1, xNetwork, True) = -99 Then
                        ClaimErrors.InsertError(xConStr, xHeaderID, xDetailID, ErrTariff, "Tariff not part of the agreed list for this option", "ClinVal", "CR")
                    End If
                End If
            Next
        End Sub

    End Class

    ''' <summary>
    ''' Scheme limitations: a line claimed above the scheme's allowed amount (tariff × units, or
    ''' the modifier's amount) gets an 'SL' error with the scheme's tOverPriceCode, as frmClaimEdit
    ''' does for an over-priced line: only for service dates after 1 Sept 2013 (agreed fees) or
    ''' scheme "12", and only when the scheme has an overprice code. The claims' earlier 'SL' rows
    ''' are removed first.
    ''' </summary>
    Public Class SchemeLimitations

        Public Shared Sub RunSchemeLimitiations(ByVal xConStr As String, ByVal xBatchNo As String, ByVal xClaimID As Integer)
            ClaimErrors.DeleteErrors(xConStr, xBatchNo, xClaimID, "SL")

            Dim xLines As DataTable = ClaimErrors.GetLines(xConStr, xBatchNo, xClaimID)
            For Each xLine As DataRow In xLines.Rows
                Dim xOverPriceCode As String = galbeRio.MySundryCodeClass.MNS(xLine.Item("tOverPriceCode")).Trim
                Dim xScheme As String = galbeRio.MySundryCodeClass.MNS(xLine.Item("tSchemeCode"))
                If xOverPriceCode.Length = 0 Or IsDBNull(xLine.Item("dServIn")) Or IsDBNull(xLine.Item("tLineAmt")) Then Continue For
                Dim xServDate As Date = CDate(xLine.Item("dServIn"))
                If Not (xServDate > #9/1/2013# Or xScheme = "12") Then Continue For

                Dim xTariff As String = galbeRio.MySundryCodeClass.MNS(xLine.Item("tTariffCode")).Trim
                Dim xLineAmt As Double = CDbl(xLine.Item("tLineAmt"))
                Dim xNetwork As String = TariffCalcs.CheckNetworkPractice(xConStr, galbeRio.MySundryCodeClass.MNS(xLine.Item("tTreatingPracNo")), xServDate, xScheme)
                Dim xDicipline As String = ClaimErrors.GetDicipline(xConStr, xLine.Item("tTreatingPracNo"))
                Dim xAllowed As Double = TariffCalcs.CalcTariffAmt(xConStr, xTariff, xServDate, xDicipline, xLineAmt, 1, xNetwork, True)

                If galbeRio.MySundryCodeClass.MNS(xLine.Item("tFlagModifier")) = "Y" Then
                    Dim xModId As Integer = 0
                    If Not IsDBNull(xLine.Item("FK_tblModifierID")) Then xModId = CInt(xLine.Item("FK_tblModifierID"))
                    TariffCalcs.doModifiercalc(xConStr, galbeRio.MySundryCodeClass.MNS(xLine.Item("tModifier")), xTariff, xNetwork, xDicipline, xAllowed, xLineAmt, xServDate, xModId)
                    If xAllowed = 0 Then Continue For
                Else
                    ' No tariff (-99) is the clinical run's error, not a limitation.
                    If xAllowed = -99 Then Continue For
                    Dim xUnits As Double = 1
                    If Not IsDBNull(xLine.Item("nUnits")) AndAlso CDbl(xLine.Item("nUnits")) > 0 Then xUnits = CDbl(xLine.Item("nUnits"))
                    xAllowed = xAllowed * xUnits
                End If

                If xLineAmt > xAllowed Then
                    ClaimErrors.InsertError(xConStr, xLine.Item("FK_HeaderID"), xLine.Item("id"), xOverPriceCode, "SL - Claim overcharged - Agreed rates allowed", "SchLimit", "SL")
                End If
            Next
        End Sub

    End Class

End Namespace
