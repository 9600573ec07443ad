' Designer-generated partial Windows Forms form for claims, whose constructor builds the designer
' components and then attaches row validation to the claim detail grid. Dispose releases those
' components before the base form, and the fields hold per-form state such as line, error and
' member tracking.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmClaim
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
        ' Runs only after InitializeComponent, so the grid and binding source passed here already
        ' exist when validation is attached.
        GridRowValidation(TblClaimDetailBindingSource, TblClaimDetailDataGridView)
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose(True) and only if the
        ' designer created the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed whatever the value of disposing.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Const q As String = "'"
    Public xLineErr As Integer = 0
    Public xErrField As String
    Public xCopyLines As Integer = 0
    Public xChecker As Integer
    Public xChecker1 As Integer
    Dim ClaimThread1 As System.Threading.Thread
    Dim ClaimThread2 As System.Threading.Thread
    Dim xLastClaim As Integer
    Dim xTariffAmt As Decimal
    Dim xUnits As Double
    Dim xFTooth As String = "N"
    Dim xFUnits As String = "N"
    Dim xCharge As String = "T"
    Dim xLineNo As Integer = 0
    Dim xICDset As Boolean
    Dim xClaimID As Integer
    Dim xID As Integer
    ''' <summary>
    ''' Starts False, so cell validation is not skipped until code sets this.
    ''' </summary>
    Dim xSkipCellValidation As Boolean = False
    Dim xMemberSchemeID As Integer
    Dim XMemberDetailsID As Integer
    Dim xMemberChanged As Boolean = False

End Class
