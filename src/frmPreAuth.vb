Imports System.Data.OleDb
Imports iTooth = galbeRio

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPreAuth
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Dispose the container only on an explicit Dispose call. During finalization the
        ' components it holds may already have been finalized. The IsNot Nothing check covers a
        ' form whose container was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call must run whether or not disposing is True, because it releases the form's
        ' window handle and raises Disposed.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private Const q As String = "'"
    Public xLineErr As Integer = 0
    Public xErrField As String
    Public xCopyLines As Integer = 0
    Public xChecker As Integer
    Public xChecker1 As Integer
    ''' <summary>
    ''' Controls on this form belong to the thread that created them. Code running on these threads
    ''' has to go through Invoke or BeginInvoke to read or change them.
    ''' </summary>
    Private ClaimThread1 As Threading.Thread
    Private ClaimThread2 As Threading.Thread
    Private xLastClaim As Integer
    ''' <summary>
    ''' Amounts are kept as Decimal so cent values stay exact. xUnits is a Double, so combining it
    ''' with xTariffAmt needs a conversion to one of the two types.
    ''' </summary>
    Private xTariffAmt As Decimal
    Private xUnits As Double
    Private xFTooth As String = "N"
    Private xFUnits As String = "N"
    Private xCharge As String = "T"
    Private xLineNo As Integer = 0
    Private xICDset As Boolean
    Private xClaimID As Integer
    Private xID As Integer
    Private xSkipCellValidation As Boolean = False
    Private xSaving As Boolean
    Private xMemberSchemeID As Integer
    Private XMemberDetailsID As Integer
    Private xMemberChanged As Boolean = False

    ''' <summary>
    ''' Every control and adapter field is Nothing until InitializeComponent returns. Any set-up
    ''' added to this constructor has to come after that call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        GridRowValidation(TblPADetailBindingSource, TblClaimDetailDataGridView)
        ' Mono's grid validates no line when the focus leaves it; .NET's does, and RowValidated offers the save.
        ' A message box shown then takes the release of the click that moved the focus, and Mono's clicked
        ' control takes the mouse only after the move, so it lets go once the click is done.
        AddHandler TblClaimDetailDataGridView.Validating, Sub()
                                                             If Not xSaving Then GridValidate(TblPADetailBindingSource, TblClaimDetailDataGridView, False)
                                                             BeginInvoke(New MethodInvoker(Sub() If MouseButtons = MouseButtons.None AndAlso ActiveControl IsNot Nothing Then ActiveControl.Capture = False))
                                                         End Sub
    End Sub
End Class
