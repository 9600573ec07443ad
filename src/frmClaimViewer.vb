' Windows Forms designer partial class of the claim viewer form. It declares the grid columns, a
' tab page, a label, a grid, a BindingSource and a typed table adapter for lstPADetails rows. It
' also declares the working state that the rest of the form's code shares: batch, member and claim
' identifiers, tariff amount and unit values, thread references, spare tab page slots and a user
' name. Because the class is Partial, every field here is visible to each other part of
' frmClaimViewer.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmClaimViewer
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets Handles clauses elsewhere in the partial class subscribe to these
    ''' controls' events. Assigning a new instance to the field moves those handlers from the old
    ''' object to the new one.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tUser As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dUpdateDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvAddLines As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tFlagModifier As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvDepBirthDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvDepAge As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvnLineAmt_Member As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvnLineAmt_Benefit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tICD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_tModifier As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_ModifierID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Typed TableAdapter for the lstPADetails table of the dsClaims dataset. Adapters of this
    ''' generated kind load rows into that table through their Fill or GetData methods.
    ''' </summary>
    Friend WithEvents LstPADetailsTableAdapter1 As galbeRio.dsClaimsTableAdapters.lstPADetailsTableAdapter
    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView
    Friend WithEvents LstPADetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TMemberNoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TDepNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TBatchNoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PANumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TPracticeNoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TTariffCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DServInDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TErrReasonDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TErrMsgDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TErrCodeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TLineAmtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NLineAmtBenefitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NLineAmtMemberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TSchemeNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TOtionNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TDepNameDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TRefNoDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TErrTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TClaimNoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TICDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TToothNoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BErrDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NUnitsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DLastUpdateDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TErrDescDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TSchemeCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A check box column shows its cell value as a tick box rather than as text.
    ''' </summary>
    Friend WithEvents InHospitalDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Label21 As System.Windows.Forms.Label

    ''' <summary>
    ''' Public fields can be read and written by any code holding a reference to this form, not only
    ''' by the form itself.
    ''' </summary>
    Public zErrField As String
    Public zChecker As Integer
    Public zChecker1 As Integer
    ''' <summary>
    ''' Class-level Dim fields are Private. These hold Thread references, which are Nothing until a
    ''' thread is assigned.
    ''' </summary>
    Dim ClaimThread3 As System.Threading.Thread
    Dim ClaimThread4 As System.Threading.Thread
    ''' <summary>
    ''' An Integer field starts at 0 until code assigns it.
    ''' </summary>
    Dim zLastClaim As Integer

    'tariff fields
    Dim zTariffAmt As Decimal
    ''' <summary>
    ''' VB widens a Decimal times a Double to Double. For example, 12.5D * 2.0 yields the Double 25,
    ''' so the result needs CDec to stay Decimal.
    ''' </summary>
    Dim zUnits As Double


    Public zBatchNo As String
    Public zMemberNo As String

    Public xMem_BatchNo As String
    Public xMem_HeaderID As Integer
    Public xCurrentClaimID As Integer


    ''' <summary>
    ''' A TabPage field holds a page object whether or not that page is currently in a TabControl's
    ''' TabPages collection.
    ''' </summary>
    Dim tmpTab4 As TabPage
    Dim tmpTab5 As TabPage
    Dim tmpTab6 As TabPage
    Dim tmpTab7 As TabPage

    ''' <summary>
    ''' These have the same Decimal and Double types as the tariff pair above, so the same widening
    ''' rule applies. Both start at 0.
    ''' </summary>
    Dim xTariffAmt As Decimal
    Dim xUnits As Double

    ''' <summary>
    ''' A Boolean field starts as False.
    ''' </summary>
    Dim xICDset As Boolean

    ''' <summary>
    ''' A String field is Nothing until assigned. Calling a member such as Length on it before then
    ''' throws a NullReferenceException.
    ''' </summary>
    Public xLogUser As String
End Class
