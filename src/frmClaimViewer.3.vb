Option Strict Off

Imports iTooth
Imports System.Data.SqlClient

Imports ITooth_Reports.Benefits
Imports ITooth_Reports.Shared
Imports iTooth.frm_SearchList
Imports System.Math

#Disable Warning BC42105 ' Function doesn't return a value on all code paths
#Disable Warning BC42105 ' Function doesn't return a value on all code paths
#Disable Warning BC42105 ' Function doesn't return a value on all code paths
#Disable Warning BC42105 ' Function doesn't return a value on all code paths
#Disable Warning BC42105 ' Function doesn't return a value on all code paths
#Disable Warning BC42105 ' Function doesn't return a value on all code paths
#Disable Warning BC42105 ' Function doesn't return a value on all code paths
#Disable Warning BC42105 ' Function doesn't return a value on all code paths
#Disable Warning BC42105 ' Function doesn't return a value on all code paths
#Disable Warning BC42105 ' Function doesn't return a value on all code paths
Partial Public Class frmClaimViewer
    Inherits System.Windows.Forms.Form

    Private Sub frmClaim_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' FormClosing fires however the form is closed, so this save runs each time the viewer is
        ' shut.
        SaveData(0)

    End Sub

    Public Overrides Function ValidateChildren() As Boolean
        ' Mono's Close validates every control, also those of the hidden tabs; .NET validates the active one.
        Return Me.Validate()
    End Function

    Private Sub frmClaim_GotFocus(sender As Object, e As System.EventArgs) Handles Me.GotFocus


    End Sub

    Private Sub frmClaim_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With no Tag, the form loads the batch and scheme lists for browsing. Tag "1" opens it on
        ' a given batch and claim. Any other Tag loads nothing.
        AddHandler DsClaims.tblClaimDetail.TableClearing, AddressOf tblClaimDetail_TableClearing
        If Me.Tag = Nothing Then
            Fill_Batch()
            Fill_Scheme()
        ElseIf Me.Tag = "1" Then

            DsClaims.tblClaimDetail.Clear()

            Fill_Scheme()

            ' The remembered batch and header values are only replaced when the caller supplied
            ' non-empty ones. Otherwise the values from the previous opening stay in use.
            If Len(zBatchNo) > 0 Then
                xMem_BatchNo = zBatchNo
            End If

            If Len(zMemberNo) > 0 Then
                xMem_HeaderID = zMemberNo
            End If

            Try
                cb_BatchSelect.SelectedText = xMem_BatchNo
                ' Constraints are switched off so that the header fill does not throw a
                ' ConstraintException on rows that break the typed DataSet's keys or relations.
                ' The detail table was cleared just above.
                DsClaims.EnforceConstraints = False
                TblClaimHeaderTableAdapter.FillByBatch(DsClaims.tblClaimHeader, xMem_BatchNo)
                Me.Button1.Enabled = True
            Catch ex As Exception
                ' Every exception in the Try is reported as a connection failure, together with
                ' the database and data source names taken from the adapter's connection.
                Dim DB As String = "Database: " + Me.TblClaimHeaderTableAdapter.Connection.Database + " Datasource: " + Me.TblClaimHeaderTableAdapter.Connection.DataSource

                MsgBox("The connection to " + DB + " failed" + vbCrLf + ex.Message + vbCrLf + ex.StackTrace)
            End Try
            ' When a member number was passed in, xMem_HeaderID holds that value and is matched
            ' against tClaimNo. Otherwise it is matched against the header ID.
            If Len(zMemberNo) > 0 Then
                Me.TblClaimHeaderBindingSource.Position() = Me.TblClaimHeaderBindingSource.Find("tClaimNo", xMem_HeaderID)
            Else
                Me.TblClaimHeaderBindingSource.Position() = Me.TblClaimHeaderBindingSource.Find("ID", xMem_HeaderID)
            End If

        End If
    End Sub

    Private Sub tblClaimDetail_TableClearing(ByVal sender As Object, ByVal e As DataTableClearEventArgs)
        ' Mono keeps a grid's current cell once its rows are gone; emptied, DataGridView2 (on a tab
        ' not yet shown) then throws on the next move and stops taking the lines. It lets go first,
        ' after dropping its edit: an edit Mono cannot commit (the Override Flag check box, entered
        ' by Tab from the ICD code) would keep the cell.
        DataGridView2.CancelEdit()
        DataGridView2.CurrentCell = Nothing
    End Sub

    ''' <summary>
    ''' Sums the dgvLineAmt cell of every grid row and returns the total as a boxed Double. DBNull
    ''' cells are skipped, and a grid with no rows gives 0. For example, 150.5, DBNull and 49.5
    ''' total 200.
    ''' </summary>
    Private Function sumLines()
        'Calculate Line Total

        Dim dblLineTotal As Double
        Dim i As Integer

        dblLineTotal = 0.0
        i = 0
        For i = 0 To TblClaimDetailDataGridView.Rows.Count - 1
            If IsDBNull(TblClaimDetailDataGridView.Rows(i).Cells("dgvLineAmt").Value) = False Then
                dblLineTotal = dblLineTotal + Convert.ToDouble(TblClaimDetailDataGridView.Rows(i).Cells("dgvLineAmt").Value)
            End If
        Next

        Return dblLineTotal

    End Function

    Private Sub TRefPracNoTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TblMHCPTableAdapter1.FillByPracticeNo(DsClaims.tblMHCP, TRefPracNoTextBox.Text)

        If DsClaims.tblMHCP.Count > 0 Then
            Me.Label3.Text = DsClaims.tblMHCP(0).tTitle + " " + DsClaims.tblMHCP(0).tInitials + " " + DsClaims.tblMHCP(0).tSurname
            Me.Label20.Text = MySundryCodeClass.GetNetworkLabel(TPracticeNoTextBox.Text, TRefPracNoTextBox.Text)

        Else
            Me.Label3.Text = "Unknown Practicioner"
        End If
        If TRefPracNoTextBox.Text = "" Then
            Me.Label3.Visible = False
        Else
            Me.Label3.Visible = True
        End If

    End Sub
    Private Sub frmClaimViewer_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' The batch grid and the tabs are drawn wider than the form; they follow the window.
        If Me.WindowState = FormWindowState.Minimized Then Exit Sub
        dgBatchHeader.Width = Me.ClientSize.Width - dgBatchHeader.Left * 2
        TabControl1.Width = Me.ClientSize.Width - TabControl1.Left
        TabControl1.Height = Me.ClientSize.Height - TabControl1.Top - StatusStrip1.Height
    End Sub

    Private Sub TblClaimDetailDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TblClaimDetailDataGridView.DataError
        ' A value the grid cannot show fails on every repaint, so only other data errors are shown.
        If (e.Context And DataGridViewDataErrorContexts.Display) = 0 Then MsgBox(e.Exception.Message, MsgBoxStyle.Information, "Data Input Error" & e.ColumnIndex)
    End Sub
    Private Sub TabPage3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3.Enter
        Try
            Dim zHdr As Integer
            ' Under Option Strict Off, the text is converted to Integer implicitly. Empty or
            ' non-numeric text throws, and the Catch below empties lstErrors so no rows of
            ' another claim remain.
            zHdr = Me.IDTextBox.Text
            ' Constraints are turned off so that error rows whose related rows are not loaded can
            ' still be filled.
            DsClaims.EnforceConstraints = False
            Me.LstErrorsTableAdapter1.FillByHeaderID(Me.DsClaims.lstErrors, zHdr)

        Catch ex As Exception
            Me.DsClaims.lstErrors.Clear()
        End Try

    End Sub
    Private Sub DisplayLabels()
        ' Code to display titles for User Info
        DsClaims.EnforceConstraints = False

        ' With no member number the table is emptied instead of refilled, so the label below
        ' shows an unknown member.
        If Me.TMemberNoTextBox.Text <> "" Then
            Me.TblMemSchemeTableAdapter1.FillByMemberandScheme(Me.DsClaims.tblMemScheme, Me.TMemberNoTextBox.Text, Me.tb_SchemeID.Text)
        Else
            Me.DsClaims.tblMemScheme.Clear()
        End If
        If Me.DsClaims.tblMemScheme.Count > 0 Then
            Me.Label1.Text = Me.DsClaims.tblMemScheme(0).tMM_Title + " " +
            Me.DsClaims.tblMemScheme(0).tMM_Initials + " " +
            Me.DsClaims.tblMemScheme(0).tMM_Surname
        Else
            Label1.Text = "Unknown Member"
        End If

        Me.TblMHCPTableAdapter1.FillByGroupPractice(Me.DsClaims.tblMHCP, Me.TPracticeNoTextBox.Text)

        If Me.DsClaims.tblMHCP.Count > 0 Then
            ' The label shows title, initials and surname, followed by the discipline in brackets.
            Me.Label8.Text = Me.DsClaims.tblMHCP(0).tTitle + " " +
            Me.DsClaims.tblMHCP(0).tInitials + " " +
            Me.DsClaims.tblMHCP(0).tSurname + " (" &
             Me.DsClaims.tblMHCP(0).fk_Values_Dicipline & ")"
            Me.Label4.Text = Me.DsClaims.tblMHCP(0).fk_Values_Dicipline
        Else
            Me.Label8.Text = "Unknown Practicioner"
            Me.Label4.Text = ""
        End If
        ' The referring fill reuses tblMHCP, so Label8 and Label4 must be set from the
        ' group-practice rows before this line replaces them.
        Me.TblMHCPTableAdapter1.FillByPracticeNo(Me.DsClaims.tblMHCP, Me.TRefPracNoTextBox.Text)

        If Me.DsClaims.tblMHCP.Count > 0 Then
            Me.Label3.Text = Me.DsClaims.tblMHCP(0).tTitle + " " +
            Me.DsClaims.tblMHCP(0).tInitials + " " +
            Me.DsClaims.tblMHCP(0).tSurname + " (" &
             Me.DsClaims.tblMHCP(0).fk_Values_Dicipline & ")"
            ' The network label depends on both the referring and the treating practice numbers,
            ' and it is only set when the referring practitioner is found.
            Me.Label20.Text = MySundryCodeClass.GetNetworkLabel(TPracticeNoTextBox.Text, TRefPracNoTextBox.Text)

        Else
            Me.Label3.Text = "Unknown Practicioner"
        End If

        ' The referring label is hidden when no referring number is entered, so "Unknown
        ' Practicioner" is not shown for claims without a referral.
        If (IsDBNull(TRefPracNoTextBox.Text) = True) Or (TRefPracNoTextBox.Text = "") Then
            Me.Label3.Visible = False
        Else
            Me.Label3.Visible = True
        End If


    End Sub

End Class
