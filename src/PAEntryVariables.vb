''' <summary>
''' Values of the pre-authorisation line being validated in frmPreAuth, and what frmModifier
''' hands back to it.
''' </summary>
Public Module PAEntryVariables
    Public paServiceDT As Date
    Public paTariff As String
    Public paSchemeCode As String
    Public paDicipline As String

    ' Set by frmModifier on OK: value indicator ("Ortho" or other), modifier code, adjusted
    ' (allowed) amount and the claimed amount.
    Public paModType As String
    Public paModCode As String
    Public paAdjAmt As Decimal
    Public paClaimAmt As Decimal
    Public paModClaimamt As Decimal
End Module
