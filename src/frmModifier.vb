Imports System.Data.SqlClient
Imports iToothSharedCode

''' <summary>
''' Lists the modifiers of the line's tariff and scheme (tblModifier), lets the user pick one and
''' enter the claimed amount, and on OK hands the result back through the opener's variables.
''' Three openers, none passing arguments: frmClaim (Tag Nothing; ClaimEntryVariables),
''' frmClaimViewer (Tag "z"; reads ClaimViewerVariables, answers in ClaimEntryVariables) and
''' frmPreAuth (no Tag; PAEntryVariables). frmPreAuth is told from frmClaim by the opener itself:
''' when the form is created, the calling method's class is on the call stack.
''' </summary>
Public Class frmModifier
    ''' <summary>
    ''' Set once in the constructor; Load checks Tag "z" before it, but OK_Button_Click looks only
    ''' at this flag, so the viewer's answer goes to ClaimEntryVariables.
    ''' </summary>
    Private mPreAuth As Boolean
    Private mTariff As String
    Private mScheme As String
    Private mDicipline As String
    Private mPracType As String
    Private mNetwork As String
    Private mServDate As Date
    ''' <summary>
    ''' Per-unit tariff amount from CalcTariffAmt (-99 when none is found). OK passes it to
    ''' doModifiercalc as the base the modifier is applied to.
    ''' </summary>
    Private mTariffAmt As Double

    Public Sub New()
        InitializeComponent()
        ' frmPreAuth creates this form inside its grid's CellValidating handler.
        For Each xFrame As StackFrame In New StackTrace().GetFrames()
            ' GetMethod can return Nothing for a frame. A frame from any frmPreAuth method on the
            ' stack counts, not only the grid handler.
            Dim xMethod As Reflection.MethodBase = xFrame.GetMethod()
            If xMethod IsNot Nothing AndAlso xMethod.DeclaringType Is GetType(frmPreAuth) Then
                mPreAuth = True
                Exit For
            End If
        Next
    End Sub

    Private Sub frmModifier_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim xClaimed As Decimal = 0
        If MNS(Me.Tag) = "z" Then
            mTariff = ClaimViewerVariables.zTariff
            mServDate = ClaimViewerVariables.zServiceDT
            mScheme = ClaimViewerVariables.zSchemeCode
            ' Only this branch looks up the practice's network; the other two use the scheme code
            ' as the network. The discipline is whatever ClaimEntryVariables.xDicipline last held.
            mDicipline = ClaimEntryVariables.xDicipline
            mPracType = ClaimViewerVariables.zModPracType
            mNetwork = TariffCalcs.CheckNetworkPractice(My.Settings.conEMED, ClaimEntryVariables.xTreatPracNo, mServDate, mScheme)
            xClaimed = ClaimViewerVariables.zClaimAmt
        ElseIf mPreAuth Then
            mTariff = PAEntryVariables.paTariff
            mServDate = PAEntryVariables.paServiceDT
            mScheme = PAEntryVariables.paSchemeCode
            mDicipline = PAEntryVariables.paDicipline
            ' The pre-auth discipline also serves as the practice type that orders the modifier
            ' rows.
            mPracType = PAEntryVariables.paDicipline
            mNetwork = mScheme
        Else
            mTariff = ClaimEntryVariables.xTariff
            mServDate = ClaimEntryVariables.xServiceDT
            mScheme = ClaimEntryVariables.xSchemeCode
            mDicipline = ClaimEntryVariables.xDicipline
            mPracType = ClaimViewerVariables.zModPracType
            mNetwork = mScheme
        End If

        ' xClaimed is the claim amount, so a tariff whose fCharge is not "T" returns it. From the
        ' viewer with zClaimAmt 350, mTariffAmt becomes 350; from frmClaim or frmPreAuth xClaimed
        ' is 0, so such a tariff gives 0.
        mTariffAmt = TariffCalcs.CalcTariffAmt(My.Settings.conEMED, mTariff, mServDate, mDicipline, xClaimed, 1, mNetwork, True)
        ' With no claimed amount, a found tariff of 120.5 fills the box with "120.50". A -99 or 0
        ' tariff leaves "0.00".
        If xClaimed = 0 And mTariffAmt > 0 Then xClaimed = CDec(mTariffAmt)
        TextBox1.Text = xClaimed.ToString("0.00")

        Dim xTariffText As String = "not found"
        If mTariffAmt <> -99 Then xTariffText = mTariffAmt.ToString("0.00")
        Label1.Text = "Tariff " & mTariff & "   Scheme " & mScheme & "   Service date " & mServDate.ToString("dd-MMM-yyyy") & "   Tariff amount " & xTariffText

        Dim xModifiers As New DataTable
        Try
            Using xCon As New SqlConnection(My.Settings.conEMED)
                ' Every row for the tariff and scheme is listed, with no date filter. Within each
                ' code the latest dActiveDate comes first.
                Dim xAdapter As New SqlDataAdapter("SELECT id, tModifierCode, fValueInd, fPercentageInd, nPercentage, nNHRPLamt, dActiveDate, dInactiveDate FROM tblModifier WHERE tTariffCode = @Tariff AND tSchemeCode = @Scheme ORDER BY tModifierCode, dActiveDate DESC", xCon)
                xAdapter.SelectCommand.Parameters.AddWithValue("@Tariff", If(mTariff, String.Empty))
                xAdapter.SelectCommand.Parameters.AddWithValue("@Scheme", If(mScheme, String.Empty))
                xAdapter.Fill(xModifiers)
            End Using
        Catch ex As Exception
            MsgBox("The modifiers could not be read - " & ex.Message)
        End Try
        DataGridView1.AutoGenerateColumns = False
        DataGridView1.DataSource = xModifiers
        ' A failed read leaves the table empty too, so only Cancel can close the dialog.
        If xModifiers.Rows.Count = 0 Then
            Label3.Text = "No modifiers for this tariff and scheme"
            OK_Button.Enabled = False
        End If
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If DataGridView1.CurrentRow Is Nothing Then
            Label3.Text = "Select a modifier"
            Exit Sub
        End If
        If Not IsNumeric(TextBox1.Text) Then
            Label3.Text = "Enter the claimed amount"
            Exit Sub
        End If
        Dim xClaimed As Decimal = CDec(TextBox1.Text)
        Dim xRow As DataRow = CType(DataGridView1.CurrentRow.DataBoundItem, DataRowView).Row
        Dim xModId As Integer = CInt(xRow.Item("id"))
        Dim xModCode As String = MNS(xRow.Item("tModifierCode"))
        Dim xModType As String = MNS(xRow.Item("fValueInd"))

        ' Because xModId is non-zero, doModifiercalc fetches the chosen row by id and overwrites
        ' xAmount. With a tariff of 200: "Add" at 10% gives 220, "Minus" with nNHRPLamt 50 gives
        ' 150, and "Ortho" gives the typed amount.
        Dim xAmount As Double = mTariffAmt
        TariffCalcs.doModifiercalc(My.Settings.conEMED, xModCode, mTariff, mNetwork, mPracType, xAmount, xClaimed, mServDate, xModId)
        ' A zero means no row was found, an error occurred, or the result was clamped at 0 (e.g.
        ' "Minus" 250 on 200). All three are refused here.
        If xAmount = 0 Then
            Label3.Text = "A value for the modifier could not be determined"
            Exit Sub
        End If

        ' Pre-auth gets no modifier id. Both modules receive the typed amount as both the claimed
        ' and the modifier-claimed value.
        If mPreAuth Then
            PAEntryVariables.paModType = xModType
            PAEntryVariables.paModCode = xModCode
            PAEntryVariables.paAdjAmt = CDec(xAmount)
            PAEntryVariables.paClaimAmt = xClaimed
            PAEntryVariables.paModClaimamt = xClaimed
        Else
            ClaimEntryVariables.xModType = xModType
            ClaimEntryVariables.xModCode = xModCode
            ClaimEntryVariables.xModId = xModId
            ClaimEntryVariables.xAdjAmt = CDec(xAmount)
            ClaimEntryVariables.xClaimAmt = xClaimed
            ClaimEntryVariables.xModClaimamt = xClaimed
        End If
        ' Openers see OK only after the variables are written; Cancel leaves them unchanged.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
