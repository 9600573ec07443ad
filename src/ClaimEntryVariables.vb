''' <summary>
''' Values shared between the claim screens and their dialogs (frmClaim, frmClaimViewer,
''' frmClaimEdit, frmPreAuth, diaFindHCP, frmModifier). The forms use them qualified or, inside
''' frmClaim, unqualified.
''' </summary>
Public Module ClaimEntryVariables
    ' The claim line being validated: service date, tariff code, scheme code and the discipline
    ' the tariffs are searched with.
    Public xServiceDT As Date
    Public xTariff As String
    Public xSchemeCode As String
    Public xDicipline As String
    ' Discipline (practice type) of the treating practitioner found by frmClaim.
    Public xPracType As String
    ' Treating practice number the viewer's network lookup uses.
    Public xTreatPracNo As String

    ' What frmModifier hands back: the modifier's value indicator ("Ortho" or other), its code
    ' and tblModifier id, the adjusted (allowed) amount, and the claimed amount.
    Public xModType As String
    Public xModCode As String
    Public xModId As Integer
    Public xAdjAmt As Decimal
    Public xClaimAmt As Decimal
    Public xModClaimamt As Decimal

    ' Group and treating practice picked in diaFindHCP.
    Public xGrpPracNo As String
    Public xPracNo As String

    ' Batch chosen in frmClaim / frmPreAuth.
    Public varBatchNo As String
End Module
