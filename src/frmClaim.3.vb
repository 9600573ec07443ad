' Loads the batch and scheme pick lists and fills the claim header once a batch is chosen.
' Fill_Batch and Fill_Scheme bind each combo box to a typed dataset table, but only when that
' table has rows. Choosing a batch records it, reloads the batch list for that batch only, and
' gets a claim number. PopulateHeader then uses the batch and claim numbers in the text boxes to
' load the member, practice and scheme.
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports galbeRio.DictionaryItems
Imports galbeRio.CaptionAndDataItems
Imports galbeRio.MasterLists
Imports System.Deployment.Application

Partial Public Class frmClaim
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any exception from the adapter or the binding is shown in full in a message box rather than
    ''' passed to the caller.
    ''' </summary>
    Private Sub Fill_Batch()
        Try
            Dim conn As SqlConnection
            Dim DB_PATH As String = My.Settings.conEMED
            Dim user As String = My.User.Name
            Dim lstBatchNoWithLastClaimTable As DataTable

            LstBatchNoWithLastClaimTableAdapter1.FillByCombo(DsClaims.lstBatchNoWithLastClaim)
            lstBatchNoWithLastClaimTable = DsClaims.lstBatchNoWithLastClaim

            ' When no rows come back, the combo keeps whatever data source it had before.
            If lstBatchNoWithLastClaimTable.Rows.Count > 0 Then
                cb_BatchNo.DataSource = lstBatchNoWithLastClaimTable
                cb_BatchNo.ValueMember = "tBatchNo"
                cb_BatchNo.DisplayMember = "tPickList"
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)

        End Try
    End Sub

    Private Sub Fill_Scheme()
        Dim tblSchemeTable As DataTable

        ' Unlike Fill_Batch, there is no Try here, so adapter errors reach the caller.
        TblSchemeTableTableAdapter1.FillByScheme(DsClaims.tblSchemeTable)
        tblSchemeTable = DsClaims.tblSchemeTable

        If tblSchemeTable.Rows.Count > 0 Then
            cb_Scheme.DataSource = tblSchemeTable
            cb_Scheme.ValueMember = "id"
            cb_Scheme.DisplayMember = "tPickList"
        End If

    End Sub


    ''' <summary>
    ''' The text box must be set first, because both the batch refill and GetClaimNo read their
    ''' batch number from it.
    ''' </summary>
    Private Sub cb_BatchNo_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cb_BatchNo.SelectionChangeCommitted
        TBatchNoTextBox.Text = cb_BatchNo.SelectedValue

        varBatchNo = cb_BatchNo.SelectedValue 'set global variable

        Me.LstBatchNoWithLastClaimTableAdapter1.FillBytBatchNo(Me.DsClaims.lstBatchNoWithLastClaim, TBatchNoTextBox.Text)
        ClaimNoTextBox.Text = GetClaimNo(TBatchNoTextBox.Text)
        ' A claim number of 0 leaves the header and the focus unchanged.
        If ClaimNoTextBox.Text <> 0 Then
            PopulateHeader()
            cb_Scheme.Focus()
        Else
        End If

    End Sub
    Private Sub TMemberNoTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TMemberNoTextBox.Leave
        Dim errr As String

        Me.Validate()

        errr = ErrMain.GetError(sender)
        If errr = "" Then

        End If
    End Sub
    Private Sub PopulateHeader()
        Dim batchDetailCount As Integer
        Dim btch As String, clm As String, memno As String


        ' Both filters come from text boxes, so the batch and claim numbers must already be set,
        ' as the batch selection handler does.
        Me.TblBatchDetailsTableAdapter1.FillByBATCHandClaim(Me.DsClaims.tblBatchDetails, TBatchNoTextBox.Text, ClaimNoTextBox.Text)


        batchDetailCount = DsClaims.tblBatchDetails.Count
        If batchDetailCount > 0 Then ' NOT NEW
            Try
                ' The first detail row is taken as the header, and the member number is set before
                ' FillByMemberNo because that call filters on it.
                TMemberNoTextBox.Text = DsClaims.tblBatchDetails.Item(0).tMemberNo

                FillPractice(DsClaims.tblBatchDetails.Item(0).nPracNo)

                Me.TblMemSchemeTableAdapter1.FillByMemberNo(Me.DsClaims.tblMemScheme, TMemberNoTextBox.Text)
                ' If the member has no scheme rows, Rows(0) throws; the error is shown, and
                ' validation and display still run.
                cb_Scheme.SelectedValue = DsClaims.tblMemScheme.Rows(0).Item("FK_Schemeid")

            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try

            Validate() ' validate picks up errors via changing eventhandler

            DisplayLabels()
            DisplayBatchStatus()
        Else
            tsl_BatchStatus.Text = "No Batch Selected"
        End If

    End Sub
    Private Sub PopulateHeaderWithNextClaim()
        'assumes last batch is current and just has an additional claim added
        Dim lastBatchNo As String
        ' Setting SelectedValue in code does not raise SelectionChangeCommitted, so the handler is
        ' called directly with Nothing as its event args.
        lastBatchNo = DsClaims.lstBatchNoWithLastClaim.Rows(0).Item("tBatchNo")
        cb_BatchNo.SelectedValue = lastBatchNo
        cb_BatchNo_SelectionChangeCommitted(cb_BatchNo, Nothing)
        DisplayBatchStatus() ' also called from PopulateHeader
        xICDset = False

    End Sub
End Class
