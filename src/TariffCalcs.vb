Imports System.Data.SqlClient

' The forms import this namespace by its bare name (Imports iToothSharedCode), which VB resolves
' from the global namespace, not under the root namespace galbeRio.
Namespace Global.iToothSharedCode

    ''' <summary>
    ''' Tariff and modifier amounts of a claim line. Dates come in as a Date or as text
    ''' ("dd-MMM-yyyy" or "yyyy-MM-dd"), as the callers pass them.
    ''' </summary>
    Public Class TariffCalcs

        ''' <summary>
        ''' The network the treating practice belongs to (lstNetworkDR, active on the date, for the
        ''' scheme). With no such network the scheme code itself is returned, so the tariff lookup
        ''' then uses the scheme's own tariffs.
        ''' </summary>
        Public Shared Function CheckNetworkPractice(ByVal xConStr As String, ByVal xPracNo As String, ByVal xDate As Object, ByVal xSchemeCode As String) As String
            Dim xNetwork As String = xSchemeCode
            Try
                Dim xServDate As Date = ToDate(xDate)
                Dim xSql As String = "SELECT txtNetworkName FROM lstNetworkDR WHERE nPracNo = @PracNo AND tSchemeCode = @SchemeCode AND NetworkStatus = 'Active' AND dActiveDate <= @ServDate AND (dInactiveDate IS NULL OR dInactiveDate >= @ServDate)"
                Using xCon As New SqlConnection(xConStr)
                    Dim xCom As New SqlCommand(xSql, xCon)
                    xCom.Parameters.AddWithValue("@PracNo", If(xPracNo, String.Empty))
                    xCom.Parameters.AddWithValue("@SchemeCode", If(xSchemeCode, String.Empty))
                    xCom.Parameters.AddWithValue("@ServDate", xServDate)
                    xCon.Open()
                    Dim xRes As Object = xCom.ExecuteScalar()
                    If xRes IsNot Nothing AndAlso Not IsDBNull(xRes) Then
                        xNetwork = xRes.ToString
                    End If
                End Using
            Catch ex As Exception
                xNetwork = xSchemeCode
            End Try
            Return xNetwork
        End Function

        ''' <summary>
        ''' The tariff amount (nTariffNHRPLAmt) of a tariff code on the date for the discipline and
        ''' the network (or scheme code) from tblTariff. Tariffs of the network itself come first,
        ''' then those of the network's scheme. A tariff whose fCharge is not "T" is paid as claimed,
        ''' so the claim amount is returned. -99 when no tariff is found or on any error.
        ''' xPerUnit True (all callers) gives the amount of one unit; False multiplies by xUnits.
        ''' </summary>
        Public Shared Function CalcTariffAmt(ByVal xConStr As String, ByVal xTariff As String, ByVal xDate As Object, ByVal xDicipline As String, ByVal xClaimAmt As Object, ByVal xUnits As Object, ByVal xNetwork As String, ByVal xPerUnit As Boolean) As Double
            Try
                Dim xServDate As Date = ToDate(xDate)
                Dim xSql As String = "SELECT nTariffNHRPLAmt, fCharge FROM tblTariff WHERE tTariffCode = @Tariff AND FK_ID_Dicipline = @Dicipline" &
                    " AND dActiveDate <= @ServDate AND dInActiveDate >= @ServDate" &
                    " AND (tSchemeCode = @Network OR tSchemeCode IN (SELECT tSchemeCode FROM lstNetworkDR WHERE txtNetworkName = @Network))" &
                    " ORDER BY CASE WHEN tSchemeCode = @Network THEN 0 ELSE 1 END"
                Dim xTable As New DataTable
                Using xCon As New SqlConnection(xConStr)
                    Dim xAdapter As New SqlDataAdapter(xSql, xCon)
                    xAdapter.SelectCommand.Parameters.AddWithValue("@Tariff", If(xTariff, String.Empty))
                    xAdapter.SelectCommand.Parameters.AddWithValue("@Dicipline", If(xDicipline, String.Empty))
                    xAdapter.SelectCommand.Parameters.AddWithValue("@ServDate", xServDate)
                    xAdapter.SelectCommand.Parameters.AddWithValue("@Network", If(xNetwork, String.Empty))
                    xAdapter.Fill(xTable)
                End Using
                If xTable.Rows.Count = 0 Then Return -99

                Dim xAmount As Double
                If galbeRio.MySundryCodeClass.MNS(xTable.Rows(0).Item("fCharge")) = "T" Then
                    If IsDBNull(xTable.Rows(0).Item("nTariffNHRPLAmt")) Then Return -99
                    xAmount = CDbl(xTable.Rows(0).Item("nTariffNHRPLAmt"))
                    If Not xPerUnit Then
                        Dim xU As Double = ToNumber(xUnits)
                        If xU > 0 Then xAmount = xAmount * xU
                    End If
                Else
                    xAmount = ToNumber(xClaimAmt)
                End If
                Return xAmount
            Catch ex As Exception
                Return -99
            End Try
        End Function

        ''' <summary>
        ''' Applies a tblModifier row to the tariff amount xTariffAmt and returns the result in it
        ''' (and as the function value); 0 when no modifier row is found or on an error.
        ''' The row is the one with id xModId, or, when xModId is 0, the row of the modifier code
        ''' and tariff active on the date (the network's/scheme's and the discipline's row first);
        ''' xModId then returns its id.
        ''' The modifier's value is nPercentage % of the tariff amount when fPercentageInd is "Y",
        ''' else its NHRPL amount nNHRPLamt. fValueInd: Add = tariff + value, Minus = tariff - value,
        ''' None = the value itself, Ortho = the claimed amount. A tariff amount that is not
        ''' positive (-99 = no tariff) is replaced by the row's nNHRPLamt first.
        ''' </summary>
        Public Shared Function doModifiercalc(ByVal xConStr As String, ByVal xModCode As String, ByVal xTariff As String, ByVal xNetwork As String, ByVal xDicipline As String, ByRef xTariffAmt As Double, ByVal xClaimAmt As Object, ByVal xDate As Object, ByRef xModId As Integer) As Double
            Dim xResult As Double = 0
            Try
                Dim xTable As New DataTable
                Using xCon As New SqlConnection(xConStr)
                    Dim xAdapter As SqlDataAdapter
                    If xModId > 0 Then
                        xAdapter = New SqlDataAdapter("SELECT * FROM tblModifier WHERE id = @id", xCon)
                        xAdapter.SelectCommand.Parameters.AddWithValue("@id", xModId)
                    Else
                        xAdapter = New SqlDataAdapter("SELECT * FROM tblModifier WHERE tModifierCode = @ModCode AND tTariffCode = @Tariff" &
                            " AND dActiveDate <= @ServDate AND dInactiveDate >= @ServDate" &
                            " ORDER BY CASE WHEN tSchemeCode = @Network THEN 0 ELSE 1 END, CASE WHEN tPracType = @Dicipline THEN 0 ELSE 1 END, id DESC", xCon)
                        xAdapter.SelectCommand.Parameters.AddWithValue("@ModCode", If(xModCode, String.Empty))
                        xAdapter.SelectCommand.Parameters.AddWithValue("@Tariff", If(xTariff, String.Empty))
                        xAdapter.SelectCommand.Parameters.AddWithValue("@ServDate", ToDate(xDate))
                        xAdapter.SelectCommand.Parameters.AddWithValue("@Network", If(xNetwork, String.Empty))
                        xAdapter.SelectCommand.Parameters.AddWithValue("@Dicipline", If(xDicipline, String.Empty))
                    End If
                    xAdapter.Fill(xTable)
                End Using

                If xTable.Rows.Count > 0 Then
                    Dim xRow As DataRow = xTable.Rows(0)
                    Dim xBase As Double = xTariffAmt
                    Dim xNHRPL As Double = ToNumber(xRow.Item("nNHRPLamt"))
                    If xBase <= 0 Then xBase = xNHRPL

                    Dim xValue As Double
                    If galbeRio.MySundryCodeClass.MNS(xRow.Item("fPercentageInd")).ToUpper = "Y" Then
                        xValue = xBase * ToNumber(xRow.Item("nPercentage")) / 100
                    Else
                        xValue = xNHRPL
                    End If

                    Select Case galbeRio.MySundryCodeClass.MNS(xRow.Item("fValueInd"))
                        Case "Add"
                            xResult = xBase + xValue
                        Case "Minus"
                            xResult = xBase - xValue
                        Case "Ortho"
                            xResult = ToNumber(xClaimAmt)
                        Case Else
                            xResult = xValue
                    End Select
                    If xResult < 0 Then xResult = 0
                    xResult = Math.Round(xResult, 2)
                    xModId = CInt(xRow.Item("id"))
                End If
            Catch ex As Exception
                xResult = 0
            End Try
            xTariffAmt = xResult
            Return xResult
        End Function

        ' A Date stays as it is; text is read as "dd-MMM-yyyy" or "yyyy-MM-dd", else as the
        ' current culture reads it.
        Private Shared Function ToDate(ByVal xDate As Object) As Date
            If TypeOf xDate Is Date Then Return CDate(xDate)
            Dim xText As String = CStr(xDate)
            Dim xResult As Date
            If Date.TryParseExact(xText, New String() {"dd-MMM-yyyy", "yyyy-MM-dd"}, Globalization.CultureInfo.CurrentCulture, Globalization.DateTimeStyles.None, xResult) Then Return xResult
            If Date.TryParseExact(xText, New String() {"dd-MMM-yyyy", "yyyy-MM-dd"}, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, xResult) Then Return xResult
            Return CDate(xText)
        End Function

        ' Amounts and units arrive as numbers, text or DBNull; anything not numeric counts as 0.
        Private Shared Function ToNumber(ByVal xValue As Object) As Double
            If xValue Is Nothing OrElse IsDBNull(xValue) OrElse Not IsNumeric(xValue) Then Return 0
            Return CDbl(xValue)
        End Function

    End Class

End Namespace
