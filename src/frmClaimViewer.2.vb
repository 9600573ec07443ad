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
    Dim xLineRow As DataGridViewRow

    Public Sub New()
        InitializeComponent()
        ' The Y/N flags of the lines: Mono's check box cell knows no TrueValue/FalseValue (YNCheckBoxCell).
        If Type.GetType("Mono.Runtime") IsNot Nothing Then
            For Each col As DataGridViewCheckBoxColumn In {dgv2MOD, blnFlagMed}
                col.CellTemplate = New YNCheckBoxCell With {.TrueValue = col.TrueValue, .FalseValue = col.FalseValue}
            Next
        End If
    End Sub

    ''' <summary>
    ''' Mono's check box cell knows only Booleans: it hands back a stored "Y", "N" or DBNull as its
    ''' formatted value, draws and starts an edit of "Y" unticked and writes True/False back, where
    ''' .NET maps TrueValue and FalseValue both ways. This cell maps them as .NET does.
    ''' </summary>
    Private Class YNCheckBoxCell
        Inherits DataGridViewCheckBoxCell
        Protected Overrides Function GetFormattedValue(value As Object, rowIndex As Integer, ByRef cellStyle As DataGridViewCellStyle, valueTypeConverter As System.ComponentModel.TypeConverter, formattedValueTypeConverter As System.ComponentModel.TypeConverter, context As DataGridViewDataErrorContexts) As Object
            Return Object.Equals(value, TrueValue)
        End Function
        Public Overrides Function ParseFormattedValue(formattedValue As Object, cellStyle As DataGridViewCellStyle, formattedValueTypeConverter As System.ComponentModel.TypeConverter, valueTypeConverter As System.ComponentModel.TypeConverter) As Object
            ' A box left as it was keeps its value (also DBNull): .NET commits no unchanged box.
            If formattedValue.Equals(Me.FormattedValue) Then Return Value
            Return If(CBool(formattedValue), TrueValue, FalseValue)
        End Function
        ' Mono draws and toggles the box from its editing value only while that is marked changed.
        Public Overrides Sub PrepareEditingCellForEdit(selectAll As Boolean)
            EditingCellFormattedValue = FormattedValue
            EditingCellValueChanged = True
        End Sub
        Protected Overrides Sub Paint(graphics As Graphics, clipBounds As Rectangle, cellBounds As Rectangle, rowIndex As Integer, elementState As DataGridViewElementStates, value As Object, formattedValue As Object, errorText As String, cellStyle As DataGridViewCellStyle, advancedBorderStyle As DataGridViewAdvancedBorderStyle, paintParts As DataGridViewPaintParts)
            If Not IsInEditMode Then PrepareEditingCellForEdit(False)
            MyBase.Paint(graphics, clipBounds, cellBounds, rowIndex, elementState, value, formattedValue, errorText, cellStyle, advancedBorderStyle, paintParts)
        End Sub
    End Class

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
