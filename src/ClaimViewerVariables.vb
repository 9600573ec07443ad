''' <summary>
''' Values of the claim line being edited in frmClaimViewer, read by frmModifier when the viewer
''' opens it (Tag "z"). zModPracType is also set by frmClaim before it opens frmModifier.
''' </summary>
Public Module ClaimViewerVariables
    Public zSchemeCode As String
    Public zServiceDT As Date
    Public zTariff As String
    ' The line's claimed amount and tariff amount before the modifier dialog opens.
    Public zClaimAmt As Decimal
    Public zAdjAmt As Decimal
    ' Practice type (discipline) of the practitioner, for the modifier dialog.
    Public zModPracType As String
End Module
