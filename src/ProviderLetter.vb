' Stand-in for the printer: CreateProviderLetter writes each provider letter as a plain text file
' to the folder "Letters" under the current directory instead of printing it.

Partial Public Class MySundryCodeClass

    ''' <summary>
    ''' Composes one provider letter from the four lists ProvLetterDriver builds and writes it to
    ''' Letters\Letter_&lt;member&gt;_&lt;n&gt;.txt. xProvider: title, practice name and the address
    ''' lines present (DBNull already left out). xClaim: batch received date, member number,
    ''' patient. xLines: eight items per claim line (label, service date, "dep - name", tariff,
    ''' ICD, amount, error code, error reason). xErrCodes: "code|description" per error occurrence.
    ''' </summary>
    Public Shared Sub CreateProviderLetter(ByVal xProvider As ArrayList, ByVal xClaim As ArrayList, ByVal xLines As ArrayList, ByVal xErrCodes As ArrayList)
        Dim xOut As New Text.StringBuilder
        Dim xMemberNo As String = String.Empty

        ' Address block, one item a line (empty fields are already left out of the list).
        For Each xItem As Object In xProvider
            xOut.AppendLine(MNS(xItem))
        Next
        xOut.AppendLine()
        xOut.AppendLine(Now.ToString("dd MMMM yyyy"))
        xOut.AppendLine()

        If xClaim.Count > 2 Then
            xMemberNo = MNS(xClaim(1))
            xOut.AppendLine("Claim received: " & ProvLetterDate(xClaim(0)))
            xOut.AppendLine("Member number:  " & xMemberNo)
            xOut.AppendLine("Patient:        " & MNS(xClaim(2)))
        End If
        xOut.AppendLine()
        xOut.AppendLine("Dear Doctor")
        xOut.AppendLine()
        xOut.AppendLine("The claim above could not be paid in full. The lines of the claim and the errors found on them are:")
        xOut.AppendLine()
        xOut.AppendLine(String.Format("{0,-11} {1,-26} {2,-8} {3,-12} {4,10}  {5,-5} {6}", "Service", "Patient", "Tariff", "ICD", "Amount", "Error", "Reason"))
        For i As Integer = 0 To xLines.Count - 8 Step 8
            Dim xAmount As String = String.Empty
            If IsNumeric(xLines(i + 5)) Then xAmount = CDec(xLines(i + 5)).ToString("0.00")
            xOut.AppendLine(String.Format("{0,-11} {1,-26} {2,-8} {3,-12} {4,10}  {5,-5} {6}",
                ProvLetterDate(xLines(i + 1)), MNS(xLines(i + 2)), MNS(xLines(i + 3)), MNS(xLines(i + 4)),
                xAmount, MNS(xLines(i + 6)), MNS(xLines(i + 7))))
        Next
        xOut.AppendLine()

        ' What each error code means, once per code.
        Dim xExplained As New List(Of String)
        If xErrCodes.Count > 0 Then
            xOut.AppendLine("Error codes:")
            For Each xCodeMsg As Object In xErrCodes
                Dim xParts() As String = MNS(xCodeMsg).Split("|"c)
                If xExplained.Contains(xParts(0)) Then Continue For
                xExplained.Add(xParts(0))
                If xParts.Length > 1 Then
                    xOut.AppendLine(xParts(0) & " - " & xParts(1))
                Else
                    xOut.AppendLine(xParts(0))
                End If
            Next
            xOut.AppendLine()
        End If
        xOut.AppendLine("Please correct the claim and submit it again.")
        xOut.AppendLine()
        xOut.AppendLine("Yours faithfully")
        xOut.AppendLine("Claims Department")

        Dim xFolder As String = IO.Path.Combine(IO.Directory.GetCurrentDirectory(), "Letters")
        IO.Directory.CreateDirectory(xFolder)
        Dim xName As String = "Letter_" & String.Join("_", xMemberNo.Split(IO.Path.GetInvalidFileNameChars()))
        Dim xFile As String = IO.Path.Combine(xFolder, xName & ".txt")
        Dim n As Integer = 1
        While IO.File.Exists(xFile)
            n += 1
            xFile = IO.Path.Combine(xFolder, xName & "_" & n.ToString & ".txt")
        End While
        IO.File.WriteAllText(xFile, xOut.ToString)
    End Sub

    ' Dates in the lists are Date values or text ("0" when the batch has no received date).
    Private Shared Function ProvLetterDate(ByVal xValue As Object) As String
        If xValue Is Nothing OrElse IsDBNull(xValue) OrElse Not IsDate(xValue) Then Return MNS(xValue)
        Return CDate(xValue).ToString("dd-MMM-yyyy")
    End Function

End Class

''' <summary>
''' Makes a ComboBox read-only without disabling it (SetAllReadOnly): DropDownList style (no
''' typing) in grey, and any change the user picks is put back. SetAllforEdit undoes the look
''' (DropDown style, white back, black text), and from then on this provider lets changes through.
''' </summary>
Public Class ReadOnlyComboProvider
    Private WithEvents mCombo As ComboBox
    Private mIndex As Integer = -1

    Public Sub New()
    End Sub

    Public Sub SetReadOnly(ByVal xCombo As ComboBox, ByVal xReadOnly As Boolean)
        mCombo = xCombo
        If xReadOnly Then
            mIndex = xCombo.SelectedIndex
            xCombo.DropDownStyle = ComboBoxStyle.DropDownList
            xCombo.BackColor = SystemColors.Control
            xCombo.ForeColor = SystemColors.GrayText
        Else
            xCombo.DropDownStyle = ComboBoxStyle.DropDown
            xCombo.BackColor = Color.White
            xCombo.ForeColor = Color.Black
            mCombo = Nothing
        End If
    End Sub

    ' Read-only as long as the combo keeps the look SetReadOnly gave it.
    Private Function IsLocked() As Boolean
        Return mCombo IsNot Nothing AndAlso mCombo.DropDownStyle = ComboBoxStyle.DropDownList AndAlso mCombo.BackColor = SystemColors.Control
    End Function

    Private Sub mCombo_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles mCombo.Enter, mCombo.DropDown
        If IsLocked() Then mIndex = mCombo.SelectedIndex
    End Sub

    Private Sub mCombo_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles mCombo.KeyDown
        If IsLocked() AndAlso e.KeyCode <> Keys.Tab Then
            e.Handled = True
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub mCombo_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles mCombo.SelectionChangeCommitted
        If IsLocked() AndAlso mCombo.SelectedIndex <> mIndex Then mCombo.SelectedIndex = mIndex
    End Sub
End Class
