' Main menu form: most handlers create and show another form, and the claim and pre-auth entry
' forms get Tag set to "2" first. One handler runs a batch job against the database named by the
' conEMED setting. The job takes member numbers that occur once in tblMemScheme, writes that
' member's id onto its claim headers, and links each claim detail line to a dependant row in
' tblMemDetails, then writes the detail rows back with a generated update command. It reuses one
' DataSet throughout, so each filled table is cleared before the next fill of the same name. A
' private routine loads the member numbers that occur more than once and loops over them without
' acting on any row.
Imports System.Data.SqlClient
Imports ITooth_Reports
Public Class Form1
    Private Sub AddNewBatchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewBatchToolStripMenuItem.Click
        Dim Batchform As New frmBatchAdd
        Batchform.Show()
    End Sub


    Private Sub EnterClaimsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnterClaimsToolStripMenuItem.Click
        Dim claimform As New frmClaim
        ' Tag is set before Show, so it is already in place when the form loads.
        claimform.Tag = "2"
        claimform.Show()
    End Sub

    Private Sub EnterPreAuthsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnterPreAuthsToolStripMenuItem.Click
        Dim preauthform As New frmPreAuth
        preauthform.Tag = "2"
        preauthform.Show()
    End Sub

    Private Sub ViewOpenBatchesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewOpenBatchesToolStripMenuItem.Click
        Dim batchcontform As New frmBatchControl
        batchcontform.Show()
    End Sub

    Private Sub ViewClaimsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewClaimsToolStripMenuItem.Click
        Dim claimviewform As New frmClaimViewer
        claimviewform.Show()
    End Sub

    Private Sub EditClaimsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditClaimsToolStripMenuItem.Click
        Dim claimeditform As New frmClaimEdit
        claimeditform.Show()
    End Sub

    Private Sub PrintLetterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintLetterToolStripMenuItem.Click
        ' Passes one fixed argument to ProvLetterDriver, so this menu item always produces the
        ' letter for that value.
        Call ProvLetterDriver("2011/223-C")
    End Sub

    ''' <summary>
    ''' Batch linking job; it runs on the UI thread, so the form only repaints where Label1 is
    ''' refreshed explicitly.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Dim dsCopyMember As New DataSet
        Dim intMemNo As Integer
        Dim CmdStatement As String
        ' The subquery keeps only member numbers that occur exactly once, so each loaded row is
        ' the only scheme row for its number.
        CmdStatement = "Select * from tblMemScheme Where tMemNumber In (Select tMemNumber from tblMemScheme Group by tMemNumber Having Count(tMemNumber)=1) Order by tMemNumber "

        Dim conEMED As New SqlConnection(My.Settings.conEMED)
        Dim adpCopyMember As New SqlDataAdapter(CmdStatement, conEMED)
        ' Shared command for the header update; its text and parameters are replaced before each
        ' use.
        Dim cmdCopyMember As New SqlCommand(CmdStatement, conEMED)
        adpCopyMember.Fill(dsCopyMember, "tblMemScheme")

        Dim lentblMemScheme As Integer = dsCopyMember.Tables(0).Rows.Count
        Dim MemberNo As String
        Dim MemberID As Integer

        For intMemNo = 0 To lentblMemScheme - 1
            ' Shows a zero-based index against the last index; with ten rows it counts 0 of 9 up
            ' to 9 of 9.
            Label1.Text = intMemNo & " of " & lentblMemScheme - 1
            Label1.Refresh()
            MemberNo = dsCopyMember.Tables(0).Rows(intMemNo).Item("tMemNumber")
            MemberID = dsCopyMember.Tables(0).Rows(intMemNo).Item("id")
            Dim copyMemExpression As String = "tMemNumber = '" & MemberNo & "'"
            Dim Copies
            ' Counts the loaded rows with this number; given the query's filter the result is
            ' expected to be 1, which gates all the work below.
            Copies = dsCopyMember.Tables("tblMemScheme").Compute("Count(tMemNumber)", copyMemExpression)

            If Copies = 1 Then
                'Add in ID to tblClaimHeader
                CmdStatement = "Select * from tblClaimHeader where tMemberNo = @MemberNo and tBatchNo Like '2012%' and FK_MemberID is null"
                ' The member adapter is reused for several queries by swapping its command text
                ' and parameters, and Fill adds rows to the named table, which is why the tables
                ' are cleared later.
                adpCopyMember.SelectCommand.CommandText = CmdStatement
                adpCopyMember.SelectCommand.Parameters.Clear()
                adpCopyMember.SelectCommand.Parameters.AddWithValue("@MemberNo", MemberNo)
                adpCopyMember.Fill(dsCopyMember, "tblClaimHeader")
                Dim tblClaimHeaderCount As Integer
                Dim lenClaimHeader As Integer
                tblClaimHeaderCount = dsCopyMember.Tables("tblClaimHeader").Rows.Count
                Dim HeaderID As Integer
                Dim ClaimCount As Integer
                For lenClaimHeader = 0 To tblClaimHeaderCount - 1
                    HeaderID = dsCopyMember.Tables("tblClaimHeader").Rows(lenClaimHeader).Item("id")

                    ' Ordering by dependant number keeps each dependant's rows adjacent, which the
                    ' While loop below relies on.
                    CmdStatement = "Select * from tblClaimDetail where FK_HeaderID = " & HeaderID & " Order by tDepNo"
                    ' A separate adapter keeps this select as its command, so the command builder
                    ' can derive the update from it.
                    Dim adpClaimDetail As New SqlDataAdapter(CmdStatement, conEMED)
                    adpClaimDetail.Fill(dsCopyMember, "tblClaimDetail")
                    Dim tblClaimDetailCount As Integer
                    Dim lenClaimDetail As Integer
                    tblClaimDetailCount = dsCopyMember.Tables("tblClaimDetail").Rows.Count
                    Dim lenTotalClaims As Integer
                    Dim DepNo As String
                    Dim ServiveDate As Date
                    For lenClaimDetail = 0 To tblClaimDetailCount - 1
                        ServiveDate = dsCopyMember.Tables("tblClaimDetail").Rows(lenClaimDetail).Item("dServIn")

                        If Copies = 1 Then
                            'Change copy member of claim
                            CmdStatement = "Update tblClaimHeader Set FK_MemberID = " & MemberID & " Where tMemberNo = @MemberNo"
                            cmdCopyMember.CommandText = CmdStatement
                            cmdCopyMember.Parameters.Clear()
                            cmdCopyMember.Parameters.AddWithValue("@MemberNo", MemberNo)
                            conEMED.Open()
                            cmdCopyMember.ExecuteNonQuery()
                            conEMED.Close()
                            'Determine DepnNo
                            DepNo = dsCopyMember.Tables("tblClaimDetail").Rows(lenClaimDetail).Item("tDepNo")
                            'Find MemberDetail Relation
                            CmdStatement = "Select id from tblMemDetails where fk_MemberID = " & MemberID & " and nDepID = @DepNo"
                            adpCopyMember.SelectCommand.CommandText = CmdStatement
                            adpCopyMember.SelectCommand.Parameters.Clear()
                            adpCopyMember.SelectCommand.Parameters.AddWithValue("@DepNo", DepNo)
                            adpCopyMember.Fill(dsCopyMember, "tblMemDetails")

                            Dim lenMemDetails As Integer
                            Dim intMemDetail As Integer
                            lenMemDetails = dsCopyMember.Tables("tblMemDetails").Rows.Count

                            If lenMemDetails > 1 Then
                                intMemDetail = 0
                            End If

                            ' Gives each consecutive row with the same tDepNo one id: the last
                            ' matching tblMemDetails row's id, or 0 when none match. With tDepNo
                            ' 00,00,01, rows 0 and 1 are set, lenTotalClaims becomes 2, and the
                            ' loop stops at row 2. After the step back, Next resumes at row 2,
                            ' which is set and pushes lenTotalClaims to 3, past the last index 2,
                            ' so the loop exits.
                            While dsCopyMember.Tables("tblClaimDetail").Rows(lenClaimDetail).Item("tDepNo") = DepNo
                                If dsCopyMember.Tables("tblMemDetails").Rows.Count = 0 Then
                                    dsCopyMember.Tables("tblClaimDetail").Rows(lenClaimDetail).Item("FK_MemberDetailID") = 0
                                Else
                                    dsCopyMember.Tables("tblClaimDetail").Rows(lenClaimDetail).Item("FK_MemberDetailID") = dsCopyMember.Tables("tblMemDetails").Rows(lenMemDetails - 1).Item("id")
                                End If

                                lenTotalClaims = lenTotalClaims + 1
                                lenClaimDetail = lenClaimDetail + 1
                                ' lenTotalClaims counts rows handled across all groups. Once it
                                ' passes the last index, every row has been visited, so the
                                ' counter resets and the loop ends.
                                If lenTotalClaims > dsCopyMember.Tables("tblClaimDetail").Rows.Count - 1 Then
                                    lenTotalClaims = 0
                                    Exit While
                                End If

                            End While
                            ' Back to the last row handled, so Next lands on the next dependant's first row.
                            lenClaimDetail = lenClaimDetail - 1

                        End If
                        ' Cleared so the next dependant lookup starts from an empty table.
                        dsCopyMember.Tables("tblMemDetails").Clear()
                    Next
                    ' SqlCommandBuilder builds the update command from the adapter's select, and
                    ' Update then sends the rows whose FK_MemberDetailID was changed above.
                    Dim cbClaimDetail As New SqlCommandBuilder(adpClaimDetail)
                    cbClaimDetail.GetUpdateCommand()
                    adpClaimDetail.UpdateCommand = cbClaimDetail.GetUpdateCommand()
                    adpClaimDetail.Update(dsCopyMember, "tblClaimDetail")
                    ' Cleared so the next header's details are not mixed with these.
                    dsCopyMember.Tables("tblClaimDetail").Clear()
                Next
            End If

            ' Cleared so the next member's header fill starts with an empty table.
            dsCopyMember.Tables("tblClaimHeader").Clear()
        Next
    End Sub

    Private Sub ManageModifiersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManageModifiersToolStripMenuItem.Click
        Dim modifierform As New frmAddModifier
        modifierform.Show()
    End Sub

    Private Sub DoMultipleMemberEntries()
        Dim dsCopyMember As New DataSet
        Dim intMemNo As Integer
        Dim CmdStatement As String
        ' Having Count<>1 keeps member numbers shared by two or more scheme rows, the opposite of
        ' the set the menu job handles.
        CmdStatement = "Select * from tblMemScheme Where tMemNumber In (Select tMemNumber from tblMemScheme Group by tMemNumber Having Count(tMemNumber)<>1) Order by tMemNumber "

        Dim conEMED As New SqlConnection(My.Settings.conEMED)
        Dim adpCopyMember As New SqlDataAdapter(CmdStatement, conEMED)
        Dim cmdCopyMember As New SqlCommand(CmdStatement, conEMED)
        adpCopyMember.Fill(dsCopyMember, "tblMemScheme")

        Dim lentblMemScheme As Integer = dsCopyMember.Tables(0).Rows.Count
        For intMemNo = 0 To lentblMemScheme - 1
        Next

    End Sub


End Class
