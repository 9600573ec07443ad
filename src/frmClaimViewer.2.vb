Partial Public Class frmClaimViewer
    Inherits System.Windows.Forms.Form

    Public zLineErr As Integer = 0
    Public zCopyLines As Integer = 0

    Dim zFTooth As String = "N"
    Dim zFUnits As String = "N"
    Dim zLineNo As Integer = 0
    Public xLineErr As Integer = 0
    Dim xFTooth As String = "N"
    Dim xFUnits As String = "Y"
    Dim xCharge As String = "T"

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only an explicit Dispose releases components, and only if a container was created;
        ' finalizer calls leave managed objects alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base cleanup runs on every path, including finalizer calls.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer

End Class
