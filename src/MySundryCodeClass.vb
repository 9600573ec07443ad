' Shared helpers for a Windows Forms program over a SQL Server database: they scale a form's
' controls for another screen resolution, switch input controls between read-only and editable,
' work around Mono's DataGridView when rows are added and validated, and run small lookups. Each
' database helper builds its own connection from the conEMED setting or a given string, runs one
' query and returns a single value, a joined string or a flag, usually falling back to 0 or an
' empty string on failure. ProvLetterDriver chains several of these lookups for each claim header,
' including GetBatchDateReceive and bdQuickFind, into the lists it hands to CreateProviderLetter.
' The grid helpers share the reflected field xNewRowEditing. GridRowValidation is called once per
' grid to hook its events, and both its row-move handler and GridValidate finish in GridCommitRow,
' which raises the grid's protected validation methods through GridRaise.
Imports System.Data.SqlClient


Partial Public Class MySundryCodeClass
    Const q As String = "'"

    ''' <summary>
    ''' Scales every direct child of a container by sin_SFX horizontally and sin_SFY vertically, and
    ''' recurses into Panel and GroupBox children. A TabPage derives from Panel, so it also takes
    ''' that branch and has its own controls scaled. ComboBoxes keep their height, and no fonts
    ''' change here. For example, with sin_SFX 1.25 a child at Left 80 and Width 120 moves to 100
    ''' and widens to 150. CInt rounds halves to even, so a product of 62.5 becomes 62. Any
    ''' exception is swallowed, which leaves the children already handled scaled and the rest
    ''' unchanged.
    ''' </summary>
    Public Shared Sub Resize_Encapsulations(ByVal cc_Controls As Control, ByVal sin_SFX As Single, ByVal sin_SFY As Single)
        Dim in_Control As Integer
        Try
            With cc_Controls
                ' Children are reached by index. Setting their bounds does not reorder the
                ' collection, so each child is visited exactly once.
                For in_Control = 0 To cc_Controls.Controls.Count - 1
                    If TypeOf (.Controls.Item(in_Control)) Is ComboBox Then
                        .Controls.Item(in_Control).Left = CInt(.Controls.Item(in_Control).Left * sin_SFX)
                        .Controls.Item(in_Control).Top = CInt(.Controls.Item(in_Control).Top * sin_SFY)
                        .Controls.Item(in_Control).Width = CInt(.Controls.Item(in_Control).Width * sin_SFX)
                    ElseIf TypeOf (.Controls.Item(in_Control)) Is Panel Then
                        .Controls.Item(in_Control).Left = CInt(.Controls.Item(in_Control).Left * sin_SFX)
                        .Controls.Item(in_Control).Top = CInt(.Controls.Item(in_Control).Top * sin_SFY)
                        .Controls.Item(in_Control).Width = CInt(.Controls.Item(in_Control).Width * sin_SFX)
                        .Controls.Item(in_Control).Height = CInt(.Controls.Item(in_Control).Height * sin_SFY)
                        ' A child's coordinates are relative to its container, so scaling the
                        ' container's children by the same factors keeps them in the same
                        ' proportional place inside the resized container.
                        Resize_Encapsulations(.Controls.Item(in_Control), sin_SFX, sin_SFY)
                    ElseIf TypeOf (.Controls.Item(in_Control)) Is GroupBox Then
                        .Controls.Item(in_Control).Left = CInt(.Controls.Item(in_Control).Left * sin_SFX)
                        .Controls.Item(in_Control).Top = CInt(.Controls.Item(in_Control).Top * sin_SFY)
                        .Controls.Item(in_Control).Width = CInt(.Controls.Item(in_Control).Width * sin_SFX)
                        .Controls.Item(in_Control).Height = CInt(.Controls.Item(in_Control).Height * sin_SFY)
                        Resize_Encapsulations(.Controls.Item(in_Control), sin_SFX, sin_SFY)
                    Else
                        ' Every other control type lands here, including a TabControl or
                        ' DataGridView nested in a container. Such a control is resized, but the
                        ' loop does not recurse into its children.
                        .Controls.Item(in_Control).Left = CInt(.Controls.Item(in_Control).Left * sin_SFX)
                        .Controls.Item(in_Control).Top = CInt(.Controls.Item(in_Control).Top * sin_SFY)
                        .Controls.Item(in_Control).Width = CInt(.Controls.Item(in_Control).Width * sin_SFX)
                        .Controls.Item(in_Control).Height = CInt(.Controls.Item(in_Control).Height * sin_SFY)
                    End If
                Next
            End With
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Scales the form's top-level controls as Resize_Encapsulations does, then passes Panel,
    ''' GroupBox and TabControl children to Resize_Encapsulations so their contents scale too. A
    ''' TabControl's children are TabPages, which match the Panel branch there, so the controls on
    ''' every page are reached. Only top-level controls get a new font, scaled by the average of the
    ''' two factors. Errors are swallowed, so the form is left partly scaled if a step throws.
    ''' </summary>
    Public Shared Sub Resize_For_Resolution(ByVal sin_SFX As Single, ByVal sin_SFY As Single, ByVal def_MyForm As System.Windows.Forms.Form)
        Dim in_Control As Integer
        Dim sin_SF As Single
        Try
            ' The two axes may differ, so text is scaled by their mean. For example, factors 1.25
            ' and 1.0 give 1.125, and an 8.25-point font becomes about 9.28 points.
            sin_SF = (sin_SFX + sin_SFY) / 2
            With def_MyForm
                For in_Control = 0 To .Controls.Count - 1
                    If TypeOf (.Controls.Item(in_Control)) Is ComboBox Then
                        .Controls.Item(in_Control).Left = CInt(.Controls.Item(in_Control).Left * sin_SFX)
                        .Controls.Item(in_Control).Top = CInt(.Controls.Item(in_Control).Top * sin_SFY)
                        .Controls.Item(in_Control).Width = CInt(.Controls.Item(in_Control).Width * sin_SFX)
                    ElseIf TypeOf (.Controls.Item(in_Control)) Is Panel Then
                        .Controls.Item(in_Control).Left = CInt(.Controls.Item(in_Control).Left * sin_SFX)
                        .Controls.Item(in_Control).Top = CInt(.Controls.Item(in_Control).Top * sin_SFY)
                        .Controls.Item(in_Control).Width = CInt(.Controls.Item(in_Control).Width * sin_SFX)
                        .Controls.Item(in_Control).Height = CInt(.Controls.Item(in_Control).Height * sin_SFY)
                        Resize_Encapsulations(.Controls.Item(in_Control), sin_SFX, sin_SFY)
                    ElseIf TypeOf (.Controls.Item(in_Control)) Is GroupBox Then
                        .Controls.Item(in_Control).Left = CInt(.Controls.Item(in_Control).Left * sin_SFX)
                        .Controls.Item(in_Control).Top = CInt(.Controls.Item(in_Control).Top * sin_SFY)
                        .Controls.Item(in_Control).Width = CInt(.Controls.Item(in_Control).Width * sin_SFX)
                        .Controls.Item(in_Control).Height = CInt(.Controls.Item(in_Control).Height * sin_SFY)
                        Resize_Encapsulations(.Controls.Item(in_Control), sin_SFX, sin_SFY)
                    ElseIf TypeOf (.Controls.Item(in_Control)) Is DataGridView Then
                        .Controls.Item(in_Control).Left = CInt(.Controls.Item(in_Control).Left * sin_SFX)
                        .Controls.Item(in_Control).Top = CInt(.Controls.Item(in_Control).Top * sin_SFY)
                        .Controls.Item(in_Control).Width = CInt(.Controls.Item(in_Control).Width * sin_SFX)
                        .Controls.Item(in_Control).Height = CInt(.Controls.Item(in_Control).Height * sin_SFY)
                    ElseIf TypeOf (.Controls.Item(in_Control)) Is TabControl Then
                        .Controls.Item(in_Control).Left = CInt(.Controls.Item(in_Control).Left * sin_SFX)
                        .Controls.Item(in_Control).Top = CInt(.Controls.Item(in_Control).Top * sin_SFY)
                        .Controls.Item(in_Control).Width = CInt(.Controls.Item(in_Control).Width * sin_SFX)
                        .Controls.Item(in_Control).Height = CInt(.Controls.Item(in_Control).Height * sin_SFY)
                        Resize_Encapsulations(.Controls.Item(in_Control), sin_SFX, sin_SFY)
                    Else
                        .Controls.Item(in_Control).Left = CInt(.Controls.Item(in_Control).Left * sin_SFX)
                        .Controls.Item(in_Control).Top = CInt(.Controls.Item(in_Control).Top * sin_SFY)
                        .Controls.Item(in_Control).Width = CInt(.Controls.Item(in_Control).Width * sin_SFX)
                        .Controls.Item(in_Control).Height = CInt(.Controls.Item(in_Control).Height * sin_SFY)

                    End If
                    ' The new Font is built from the name and size alone, so it takes the regular
                    ' style and the default point unit. Nested controls whose Font is not set
                    ' explicitly inherit the new font from their container, because Font is an
                    ' ambient property in Windows Forms.
                    .Controls.Item(in_Control).Font = New Font(.Controls.Item(in_Control).Font.Name, .Controls.Item(in_Control).Font.Size * sin_SF)
                Next
            End With
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Adds a new row through the grid's BindingSource. Mono's DataGridView throws when its list
    ''' gets a new row while the grid shows its own new-row line, so that line is hidden meanwhile.
    ''' </summary>
    Public Shared Function GridAddNew(ByVal xSource As BindingSource, ByVal xGrid As DataGridView) As Object
        ' The grid's setting is saved here and written back once AddNew has returned, so callers
        ' see the same AllowUserToAddRows value as before.
        Dim xAllowAdd As Boolean = xGrid.AllowUserToAddRows
        xGrid.AllowUserToAddRows = False
        ' Mono's grid keeps, through a Clear of its list, a last row it took for its new-row line; a
        ' reset of the emptied list drops such rows, else the new row is shown past them and binds to
        ' nothing (on a list with items a reset loses the row added next: Manage Modifiers' copy).
        If xSource.Count = 0 AndAlso xGrid.Rows.Count > 0 Then xSource.ResetBindings(False)
        ' The return value is the item that BindingSource.AddNew created, for example a
        ' DataRowView when the source is bound to a DataTable or DataView.
        GridAddNew = xSource.AddNew()
        xGrid.AllowUserToAddRows = xAllowAdd
    End Function
    ''' <summary>Mono's DataGridView's own mark of a line it added and has not yet committed.</summary>
    Friend Shared ReadOnly xNewRowEditing As Reflection.FieldInfo = GetType(DataGridView).GetField("new_row_editing", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
    ''' <summary>
    ''' Mono's DataGridView raises neither RowValidating nor RowValidated, and on entering its new-row
    ''' line it adds a row through the binding source, which cancels a line still being added. Under
    ''' Mono, a move to another row (RowLeave, then RowEnter of another row) therefore validates the
    ''' row left and commits it, as .NET's grid does before it moves.
    ''' </summary>
    Public Shared Sub GridRowValidation(ByVal xSource As BindingSource, ByVal xGrid As DataGridView)
        ' The type Mono.Runtime resolves only under Mono. On .NET no handlers are attached, and
        ' the grid validates rows itself.
        If Type.GetType("Mono.Runtime") Is Nothing Then Exit Sub
        ' The lambdas below capture these locals, so each hooked grid keeps its own pair. xLeft
        ' holds the index of the row just left, or -1 when no leave is pending. xUnreported tells
        ' whether list reports are being held back for that row.
        Dim xLeft As Integer = -1
        Dim xUnreported As Boolean
        ' RowLeave fires before RowEnter of the target row. It records which row is being left so
        ' the later RowEnter can validate and commit it.
        AddHandler xGrid.RowLeave, Sub(sender, e)
                                       xLeft = e.RowIndex
                                       ' Mono's grid adds a row for the list's report of a committed line. A line the
                                       ' grid itself added has no editing row under it for that row to stand in for, so
                                       ' a move off it (which may commit it) goes unreported (else a row binds to nothing).
                                       xUnreported = e.RowIndex = xSource.Position AndAlso xNewRowEditing.GetValue(xGrid)
                                       ' List reports stay off from here until CurrentCellChanged
                                       ' or RowEnter turns them back on. The commit that the move
                                       ' triggers therefore reaches the grid without its
                                       ' ListChanged report.
                                       xSource.RaiseListChangedEvents = Not xUnreported
                                   End Sub
        ' Once the current cell has moved, the list reports are turned back on, so they are held
        ' back only during the move itself.
        AddHandler xGrid.CurrentCellChanged, Sub(sender, e) xSource.RaiseListChangedEvents = True
        ' Such a line dropped from the list (CancelEdit) is no longer being added either.
        AddHandler xSource.ListChanged, Sub(sender, e) If e.ListChangedType = System.ComponentModel.ListChangedType.ItemDeleted Then xNewRowEditing.SetValue(xGrid, False)
        AddHandler xGrid.RowEnter, Sub(sender, e)
                                       ' The pending leave is read and cleared at once, so a
                                       ' RowEnter that no RowLeave preceded never commits a row.
                                       Dim xRow As Integer = xLeft
                                       xLeft = -1
                                       xSource.RaiseListChangedEvents = True
                                       ' A line the move itself committed (going back to an earlier line) is no longer new.
                                       If xUnreported AndAlso xRow <> xSource.Position Then xNewRowEditing.SetValue(xGrid, False)
                                       ' The handlers read the binding source's current row, which is still the row
                                       ' left when the move goes on to the new-row line.
                                       If xRow < 0 OrElse xRow = e.RowIndex OrElse xRow <> xSource.Position Then Exit Sub
                                       ' The flag captured on RowLeave is passed on, so the
                                       ' EndEdit in GridCommitRow stays unreported for a line the
                                       ' grid added itself.
                                       GridCommitRow(xSource, xGrid, e.ColumnIndex, xRow, xUnreported)
                                   End Sub
    End Sub
    ''' <summary>
    ''' Mono's ContainerControl.Validate does nothing. .NET's validates the control holding the focus, and
    ''' a grid so validated ends its cell edit and validates and commits its current line (a new line left
    ''' empty is dropped). Under Mono this does so for the binding source's current line. Without xCommit (the
    ''' focus leaving the grid) only a line the grid itself added is committed, unreported as on a move; a new
    ''' line the code added is validated but left uncommitted, as Mono's grid takes its commit only with a
    ''' move (the list's report of it stands in for the editing row the move drops).
    ''' </summary>
    Public Shared Sub GridValidate(ByVal xSource As BindingSource, ByVal xGrid As DataGridView, Optional ByVal xCommit As Boolean = True)
        ' Off Mono, or when the binding source has no current item (Position -1), there is nothing
        ' to validate.
        If Type.GetType("Mono.Runtime") Is Nothing OrElse xSource.Position < 0 Then Exit Sub
        ' EndEdit pushes any open cell edit into the row first, so the emptiness check and the
        ' handlers see the typed value.
        xGrid.EndEdit()
        ' A new row counts as empty when every visible cell is Nothing or DBNull. Hidden columns,
        ' such as keys with defaults, are ignored. The cast requires a source bound to DataRowView
        ' items, such as a DataTable or DataView.
        If CType(xSource.Current, DataRowView).IsNew AndAlso Not xGrid.Rows(xSource.Position).Cells.Cast(Of DataGridViewCell).Any(Function(c) c.OwningColumn.Visible AndAlso Not IsDBNull(c.Value) AndAlso c.Value IsNot Nothing) Then
            ' The grid's mark is cleared and its current cell released before CancelEdit removes
            ' the new row, so the grid no longer takes that row for a line it is adding.
            xNewRowEditing.SetValue(xGrid, False)
            xGrid.CurrentCell = Nothing
            xSource.CancelEdit()
            ' Cancelling the only row leaves the list empty and Position at -1, so nothing is left
            ' to validate.
            If xSource.Position < 0 Then Exit Sub
        End If
        ' When the grid's current cell is on another row, it is moved to the first visible column
        ' of the binding source's current row, so the handlers see that row as current. First
        ' throws if no column is visible.
        If xGrid.CurrentCellAddress.Y <> xSource.Position Then xGrid.CurrentCell = xGrid.Rows(xSource.Position).Cells(xGrid.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.Visible).Index)
        ' With xCommit True the row is validated and committed with reports on. With xCommit False
        ' reports are held back, and the row is committed only if the grid's own new-row mark is
        ' set. For example, a line the code added through GridAddNew has the mark clear and is
        ' validated only.
        GridCommitRow(xSource, xGrid, xGrid.CurrentCellAddress.X, xSource.Position, Not xCommit, xCommit OrElse xNewRowEditing.GetValue(xGrid))
    End Sub
    ''' <summary>
    ''' Raises the grid's RowValidating with the given cell and stops if a handler cancels.
    ''' Otherwise it ends the binding source's edit, possibly with list reports held back, clears
    ''' the new-row mark, and raises RowValidated. RowValidated is raised even when xCommit is False
    ''' and nothing was committed.
    ''' </summary>
    Private Shared Sub GridCommitRow(ByVal xSource As BindingSource, ByVal xGrid As DataGridView, ByVal xColumn As Integer, ByVal xRow As Integer, ByVal xUnreported As Boolean, Optional ByVal xCommit As Boolean = True)
        Dim xArgs As New DataGridViewCellCancelEventArgs(xColumn, xRow)
        GridRaise(xGrid, "OnRowValidating", xArgs)
        If xArgs.Cancel Then Exit Sub
        ' Reports are switched off only around EndEdit and are always switched back on. An
        ' unreported commit therefore does not make the Mono grid add a row for the list's report.
        xSource.RaiseListChangedEvents = Not xUnreported
        If xCommit Then xSource.EndEdit()
        xSource.RaiseListChangedEvents = True
        ' A line the grid itself added is now committed; Mono's grid would otherwise go
        ' on taking it for its uncommitted new row and cancel it at the next AddNew.
        If xCommit Then xNewRowEditing.SetValue(xGrid, False)
        GridRaise(xGrid, "OnRowValidated", New DataGridViewCellEventArgs(xColumn, xRow))
        ' A message box shown by the handlers takes the mouse button's release, which
        ' would leave the grid holding the mouse.
        xGrid.Capture = False
    End Sub
    ''' <summary>
    ''' Invokes a non-public instance method of DataGridView by name with one argument. The name
    ''' must match a protected method exactly, such as OnRowValidating, and the argument must be of
    ''' the type that method takes. The call runs the grid's own handlers for that event.
    ''' </summary>
    Private Shared Sub GridRaise(ByVal xGrid As DataGridView, ByVal xMethod As String, ByVal e As EventArgs)
        GetType(DataGridView).GetMethod(xMethod, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(xGrid, New Object() {e})
    End Sub
    ''' <summary>
    ''' Turns a DBNull field value into an empty string and converts any other value with CStr.
    ''' </summary>
    Public Shared Function MNS(ByVal s As Object) As String
        If IsDBNull(s) Then
            Return String.Empty
        Else
            Return CStr(s)
        End If
    End Function
    Public Shared Function MND(ByVal o As Object) As Decimal
        If IsDBNull(0) Then
            Return 0
        Else
            ' CDec converts numbers and numeric strings. For example, "12.5" gives 12.5. A
            ' non-numeric string or DBNull raises InvalidCastException and gives 0 here. Other
            ' exceptions, such as an overflow, propagate.
            Try
                Return CDec(o)
            Catch ex As InvalidCastException
                Return 0
            End Try
        End If

    End Function
    ''' <summary>
    ''' Walks the whole control tree and makes text and masked boxes read-only. Each ComboBox is
    ''' passed to a new ReadOnlyComboProvider. The type test is exact, so subclasses such as
    ''' RichTextBox or derived combo boxes are left alone. SetAllforEdit reverses this.
    ''' </summary>
    Public Shared Sub SetAllReadOnly(ByVal parent As Control)
        For Each ctl As Control In parent.Controls
            If ctl.GetType() Is GetType(TextBox) Then
                CType(ctl, TextBox).ReadOnly = True
            End If
            If ctl.GetType() Is GetType(MaskedTextBox) Then
                CType(ctl, MaskedTextBox).ReadOnly = True
            End If
            If ctl.GetType() Is GetType(ComboBox) Then
                Dim provider As ReadOnlyComboProvider
                provider = New ReadOnlyComboProvider()
                provider.SetReadOnly(CType(ctl, ComboBox), True)
            End If
            If ctl.HasChildren Then
                SetAllReadOnly(ctl)
            End If
        Next

    End Sub
    ''' <summary>
    ''' Walks the control tree like SetAllReadOnly and makes text and masked boxes editable again.
    ''' Combo boxes are given the DropDown style with black text on white, with no provider
    ''' involved.
    ''' </summary>
    Public Shared Sub SetAllforEdit(ByVal parent As Control)
        For Each ctl As Control In parent.Controls
            If ctl.GetType() Is GetType(TextBox) Then
                CType(ctl, TextBox).ReadOnly = False
            End If
            If ctl.GetType() Is GetType(MaskedTextBox) Then
                CType(ctl, MaskedTextBox).ReadOnly = False
            End If
            If ctl.GetType() Is GetType(ComboBox) Then
                CType(ctl, ComboBox).DropDownStyle = ComboBoxStyle.DropDown
                CType(ctl, ComboBox).BackColor = Color.White
                CType(ctl, ComboBox).ForeColor = Color.Black
            End If
            If ctl.HasChildren Then
                SetAllforEdit(ctl)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Picks one of six SELECT shapes from which optional field names are filled in and returns the
    ''' first matching row's selected fields joined with "|". It returns an empty string when no row
    ''' matches. The tests run in order, and a later match overrides an earlier one. A string
    ''' compared with Nothing equals an empty string, so "" and Nothing are interchangeable here.
    ''' </summary>
    Public Shared Function bdQuickFind(ByVal xConStr As String, ByVal xField As String, ByVal xValue As String, ByVal xTable As String, ByVal xField1 As String, ByVal xValue1 As String, Optional ByVal yField As String = Nothing, Optional ByVal yField1 As String = Nothing) As String
        Dim xIfxt As String

        Dim xIf As String = Nothing
        Dim xBef As String = Nothing

        Dim con As New System.Data.SqlClient.SqlConnection(xConStr)
        Dim comQuick As SqlCommand
        Dim xResQuick As SqlDataReader
        Try
            con.Open()
            comQuick = New SqlCommand
            If Len(xField) > 1 And xField1 = Nothing And yField = Nothing And yField1 = Nothing Then
                ' Only the values are parameters. Field and table names are joined into the SQL
                ' text, so they must be column and table names of the database.
                comQuick = New SqlCommand("Select " + xField + " from " + xTable + " Where " + xField + " = @xValue", con)
                ' xIf holds the shape number as text, and the Select Case below converts it back
                ' to compare with the numeric cases.
                xIf = 1
            End If

            'fields xField and yField
            If Len(xField) > 1 And xField1 = Nothing And Len(yField) > 0 And yField1 = Nothing Then
                ' ProvLetterDriver reaches this shape: xField "tErrCode", xField1 "", yField
                ' "tErrDesc" and yField1 Nothing. That runs "Select tErrCode, tErrDesc from
                ' tblErrCodeAdditional Where tErrCode = @xValue" and returns, for example,
                ' "E01|description".
                comQuick = New SqlCommand("Select " + xField + ", " + yField + " from " + xTable + " Where " + xField + " = @xValue", con)
                xIf = 2
            End If

            'fields xField and xField1
            If Len(xField) > 1 And Len(xField1) > 1 And yField1 = Nothing And yField = Nothing Then
                comQuick = New SqlCommand("Select " + xField + ", " + xField1 + " from " + xTable + " Where(" + xField + " = @xValue And " + xField1 + " = @xValue1)", con)
                xIf = 3
            End If

            'fields xField, xField1 and field yField
            If Len(xField) > 1 And Len(xField1) > 1 And yField1 = Nothing And Len(yField) > 0 Then
                comQuick = New SqlCommand("Select id, " + xField + ", " + xField1 + ", " + yField + " from " + xTable + " Where(" + xField + " = @xValue And " + xField1 + " = @xValue1)", con)
                xIf = 4
            End If
            'fields xField, xField1.  yField and yField1
            If Len(xField) > 1 And Len(xField1) > 1 And Len(yField1) > 0 And Len(yField) > 0 Then
                comQuick = New SqlCommand("Select " + xField + ", " + xField1 + ", " + yField + ", " + yField1 + " from " + xTable + " Where(" + xField + " = @xValue And " + xField1 + " = @xValue1)", con)
                xIf = 5
            End If

            If Len(xField) > 1 And Len(xField1) < 1 And Len(yField1) > 0 And Len(yField) > 0 Then
                comQuick = New SqlCommand("Select " + xField + ", " + yField + ", " + yField1 + " from " + xTable + " Where(" + xField + " = @xValue)", con)
                xIf = 6
            End If

            ' Both parameters are always added, whichever shape was chosen. A Nothing value is
            ' sent as an empty string.
            comQuick.Parameters.AddWithValue("@xValue", If(xValue, String.Empty))
            comQuick.Parameters.AddWithValue("@xValue1", If(xValue1, String.Empty))

            xResQuick = comQuick.ExecuteReader
            If xResQuick.HasRows = True Then
                While xResQuick.Read
                    xIfxt = xIf
                    Select Case xIfxt
                        Case 1
                            xBef = xResQuick.Item(xField)
                        Case 2
                            xBef = xResQuick.Item(xField) & "|" & xResQuick.Item(yField)
                        Case 3
                            xBef = xResQuick.Item(xField) & "|" & xResQuick.Item(xField1)
                        Case 4
                            xBef = xResQuick.Item(xField) & "|" & xResQuick.Item(xField1) & "|" & xResQuick.Item(yField)
                        Case 5
                            xBef = xResQuick.Item(xField) & "|" & xResQuick.Item(xField1) & "|" & xResQuick.Item(yField) & "|" & xResQuick.Item(yField1)
                        Case 6
                            xBef = xResQuick.Item(xField) & "|" & xResQuick.Item(yField) & "|" & xResQuick.Item(yField1)
                    End Select
                    ' The Return inside the loop means only the first row read contributes, even
                    ' when several rows match.
                    Return xBef
                End While

            Else
                Return String.Empty
            End If

            xResQuick.Close()
            con.Close()

        Catch ex As Exception
            ' After the message box the function ends without a Return, so the caller receives
            ' Nothing. In ProvLetterDriver, Len of that is 0, so no message is added.
            MsgBox("Problem finding - " + xField + " - " + ex.ToString)
        Finally
            ' Finally runs on every path, including the early Returns above, so the connection is
            ' closed each time.
            con.Close()

        End Try

    End Function
    Public Shared Function CheckICD(ByVal ICDString As String) As Boolean
        Dim sNumOfCodes As Integer
        ' Microsoft.VisualBasic.Split returns a one-element array holding an empty string for
        ' empty input, so there is always at least one parameter.
        Dim xSplString = Split(ICDString, ",")
        sNumOfCodes = xSplString.length

        Dim xSelStr As String = ""
        For xCodes As Integer = 0 To sNumOfCodes - 1
            If xSelStr = "" Then
                xSelStr = " Where ICD_Code = @ICD" + xCodes.ToString
            Else
                xSelStr = xSelStr + " or ICD_Code = @ICD" + xCodes.ToString
            End If
        Next

        Dim xSQL As String = "Select ICD_Code From tblICDCodes " + xSelStr
        Dim xConx As New SqlConnection(My.Settings.conEMED)
        Dim xDtSet As New DataSet
        Dim xAdapter As New SqlDataAdapter(xSQL, xConx)
        For xCodes As Integer = 0 To sNumOfCodes - 1
            Dim xCoCode As String = xSplString(xCodes)
            xAdapter.SelectCommand.Parameters.AddWithValue("@ICD" + xCodes.ToString, Trim(xCoCode))
        Next
        Dim xcb As New SqlCommandBuilder(xAdapter)
        ' Fill opens and closes the connection itself, which is why the connection is never opened
        ' explicitly here.
        xAdapter.Fill(xDtSet, "ICD")

        Dim xICDCount As Integer = xDtSet.Tables(0).Rows.Count
        If xICDCount > 0 And xICDCount = sNumOfCodes Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Checks each comma-separated tooth number against the Tooth entries in tblValueList. It
    ''' returns an empty string when all are found and otherwise a message naming a missing one.
    ''' Input of one character or less skips the check and counts as valid.
    ''' </summary>
    Public Shared Function CheckValidTeeth(ByVal xTeethString As String)
        Dim iRes As Integer
        Dim xTeethStr As String = xTeethString
        Dim xRetErr As String = Nothing
        If Len(xTeethStr) > 1 Then
            Dim SqlString As String = "Select tValue from tblValueList where tDescriptor = 'Tooth'"
            Dim xResDataSet As New DataSet
            Dim xAdapter As New SqlDataAdapter(SqlString, My.Settings.conEMED)
            Dim xcb As New SqlCommandBuilder(xAdapter)
            xAdapter.Fill(xResDataSet)
            Dim tView As New DataView(xResDataSet.Tables(0))
            ' DataView.Find searches the sort key, so the Sort must be set before any Find.
            tView.Sort = "tValue"
            Dim xTeethSplit = Split(xTeethStr, ",")
            Dim xNumOfTeeth As Integer = xTeethSplit.length
            Dim xteethCount As Integer = 0

            For xteethCount = 0 To xNumOfTeeth - 1
                iRes = tView.Find(Trim(xTeethSplit(xteethCount)).ToString)
                If iRes = -1 Then
                    iRes = 0
                    ' Each invalid tooth overwrites the message, so only the last invalid one in
                    ' the list is reported.
                    xRetErr = "Invalid tooth no." + Trim(xTeethSplit(xteethCount)).ToString
                End If
            Next
        End If
        If xRetErr Is Nothing Then
            Return ""
        Else
            Return xRetErr
        End If
    End Function
    ''' <summary>
    ''' Looks up the tariff amount for a code, scheme and discipline whose active period covers
    ''' xDate. When the row's fCharge is "T" it returns that amount, otherwise the claimed amount.
    ''' It returns -99 on any error.
    ''' </summary>
    Public Shared Function GetTariffAmt(ByVal xTar As String, ByVal xClaimAmt As Decimal, ByVal xDate As Date, ByVal xType As String, ByVal xScheme As String)
        Dim valoo As Decimal
        Dim XConx As New SqlConnection(My.Settings.conEMED)
        Dim XRes As SqlDataReader
        Dim XCommx As SqlCommand
        Dim xConsider As String
        Try
            XConx.Open()
            ' Style 103 converts the date text as day/month/year. The parameter is CStr(xDate),
            ' which uses the current culture's short date format, so that format must be
            ' day/month/year.
            XCommx = New SqlCommand("Select nTariffNHRPLAmt, fCharge from tblTariff where tTariffCode = @xTar AND tSchemeCode = @xScheme And (dActiveDate <= convert(datetime,@xDate,103)) AND (dInActiveDate >= Convert(DateTime,@xDate,103)) And fk_id_dicipline = @xType", XConx)
            XCommx.Parameters.AddWithValue("@xTar", If(xTar, String.Empty))
            XCommx.Parameters.AddWithValue("@xScheme", If(xScheme, String.Empty))
            XCommx.Parameters.AddWithValue("@xDate", CStr(xDate))
            XCommx.Parameters.AddWithValue("@xType", If(xType, String.Empty))
            ' These defaults decide the no-match case: with no tariff row, xConsider stays "T" and
            ' the result is 0, not the claim amount.
            valoo = 0
            xConsider = "T"
            XRes = XCommx.ExecuteReader

            If XRes.HasRows = True Then
                ' If several rows match, the last one read sets both the amount and the flag.
                While XRes.Read()
                    valoo = XRes.Item("nTariffNHRPLAmt")
                    xConsider = XRes.Item("fCharge")
                End While
            End If
            ' For example, a row with amount 350 and fCharge "T" returns 350. With fCharge "F" the
            ' caller's xClaimAmt, say 420, comes back unchanged.
            If xConsider = "T" Then
                Return valoo
            Else
                Return xClaimAmt
            End If
        Catch ex As Exception
            Return -99
        Finally
            XConx.Close()
        End Try
    End Function

    ''' <summary>
    ''' Returns the largest tClaimNo among batches whose number ends in "A", or 0 on error. An
    ''' aggregate query without GROUP BY always yields one row, so with no such batch the result is
    ''' DBNull rather than 0.
    ''' </summary>
    Public Shared Function GetLastAuth()
        Dim XconX As New SqlConnection(My.Settings.conEMED)
        Try
            Dim xXResDataSet As New DataSet
            Dim xadapterx As SqlDataAdapter
            XconX.Open()
            Dim xcommX As New SqlCommand("Select Max(tClaimNo) as MaxNo from tblClaimHeader where tBatchNo like '%A'", XconX)
            xadapterx = New SqlDataAdapter(xcommX)
            xadapterx.Fill(xXResDataSet, "AuthNo")
            If xXResDataSet.Tables("AuthNo").Rows.Count > 0 Then
                Return xXResDataSet.Tables("AuthNo").Rows(0).Item("MaxNo")
            Else
                Return 0
            End If
        Catch ex As Exception
            Return 0
        Finally
            XconX.Close()
        End Try

    End Function

    ''' <summary>
    ''' Returns the receive date of the first batch matching xBatchNo, or 0 when none matches or on
    ''' error. The batch number is used as a LIKE pattern, so any % or _ in it acts as a wildcard.
    ''' </summary>
    Public Shared Function GetBatchDateReceive(ByVal xBatchNo As String)
        Dim XconX As New SqlConnection(My.Settings.conEMED)
        Try
            Dim xXResDataSet As New DataSet
            Dim xadapterx As SqlDataAdapter
            XconX.Open()
            Dim xcommX As New SqlCommand("Select dBatchReceive from tblBatchSummary where tBatchNo like @xBatchNo", XconX)
            xcommX.Parameters.AddWithValue("@xBatchNo", If(xBatchNo, String.Empty))
            xadapterx = New SqlDataAdapter(xcommX)
            xadapterx.Fill(xXResDataSet, "Batches")
            If xXResDataSet.Tables("Batches").Rows.Count > 0 Then
                Return xXResDataSet.Tables("Batches").Rows(0).Item(0)
            Else
                Return 0
            End If
        Catch ex As Exception
            Return 0
        Finally
            XconX.Close()
        End Try
    End Function

    ''' <summary>
    ''' For each claim header with errors in the batch, gathers the provider's address, the main
    ''' claim details, every claim line with its errors, and the descriptions of those errors, then
    ''' passes the four lists to CreateProviderLetter. One DataSet serves every header. Its tables
    ''' are created by the first Fill of each name and emptied at the end of each pass.
    ''' </summary>
    Public Shared Sub ProvLetterDriver(ByVal xBatchNo As String)
        Dim xRowNo As Integer
        Dim xProviderAccountLines As New ArrayList
        '1 - Getting the distinct claim headers in the batch with errors
        Dim xSQLHead As String = "Select Distinct FK_HeaderID from lstClinErrors where tBatchNo = @xBatchNo"
        Dim xConxHead As New SqlConnection(My.Settings.conEMED)
        Dim xCoHead As New SqlCommand(xSQLHead, xConxHead)
        xCoHead.Parameters.AddWithValue("@xBatchNo", If(xBatchNo, String.Empty))
        Dim xAdapterHead As New SqlDataAdapter(xCoHead)
        Dim xDtSHead As New DataSet
        xAdapterHead.Fill(xDtSHead, "HeaderInfo")
        Dim nHdCount As Integer = xDtSHead.Tables("HeaderInfo").Rows.Count
        '2 - Loop through each claim header and get the claim lines with errors
        For nRows As Integer = 0 To nHdCount - 1
            Dim nHeaderID As Integer = xDtSHead.Tables("HeaderInfo").Rows(nRows).Item("FK_HeaderID")
            Dim xSQlLines As String = "Select * from lstClinErrors where FK_HeaderID = " + nHeaderID.ToString
            Dim xConxLines As New SqlConnection(My.Settings.conEMED)
            Dim xComLines As New SqlCommand(xSQlLines, xConxLines)
            Dim xAdapLines As New SqlDataAdapter(xComLines)
            ' ClaimInfo holds only this header's error lines, because the table is cleared at the
            ' end of the previous pass. Rows(0) below is always present, since the header ID was
            ' taken from the same table.
            xAdapLines.Fill(xDtSHead, "ClaimInfo")
            '3 - Declare attributes for provider
            Dim xProvNo As String = xDtSHead.Tables("ClaimInfo").Rows(0).Item("tPracticeNo")
            Dim xSQlProv As String = "Select tTitle, NameofPractice, tPosAd1, tPosAd2, tPosAd3, tPosAd4, tPosCode FROM lstHCPAddress where npracno = @xProvNo"
            Dim xComProv As New SqlCommand(xSQlProv, xConxLines)
            xComProv.Parameters.AddWithValue("@xProvNo", If(xProvNo, String.Empty))
            Dim xAdapProv As New SqlDataAdapter(xComProv)
            ' Only the first address row is used, so extra rows for the same practice number are
            ' ignored.
            xAdapProv.Fill(xDtSHead, "ProvInfo")
            Dim nHeadID As String = xDtSHead.Tables("ClaimInfo").Rows(0).Item("FK_HeaderID")
            '4 - Get the details of each claim line
            xSQlLines = "SELECT dServIn, tblClaimDetail.tDepNo, tDepname, dbo.tblClaimDetail.tTariffCode, dbo.tblClaimDetail.tICD, dbo.tblClaimDetail.tLineAmt, dbo.tblClaimErr.tErrCode, dbo.tblClaimErr.tErrReason, dbo.tblClaimErr.tErrMsg FROM dbo.tblClaimDetail LEFT OUTER JOIN dbo.tblClaimErr ON dbo.tblClaimDetail.id = dbo.tblClaimErr.FK_CLaimDetailID WHERE(dbo.tblClaimDetail.FK_HeaderID = " + nHeadID + ") ORder by nLineNo"
            Dim xComLine As New SqlCommand(xSQlLines, xConxLines)
            Dim xAdapLine As New SqlDataAdapter(xComLine)
            xAdapLine.Fill(xDtSHead, "DetInfo")

            '5- Put the provider attributes to the arraylist
            Dim xProviderAttr As New ArrayList
            If xDtSHead.Tables("ProvInfo").Rows.Count > 0 Then
                For nProvCount As Integer = 0 To xDtSHead.Tables("ProvInfo").Columns.Count - 1
                    ' Null address parts are skipped rather than stored, so the list's length and
                    ' positions vary with the data.
                    If Not IsDBNull(xDtSHead.Tables("ProvInfo").Rows(0).Item(nProvCount)) Then
                        xProviderAttr.Add(xDtSHead.Tables("ProvInfo").Rows(0).Item(nProvCount))
                    End If
                Next
            End If
            '6- Put the main claim attributes in the arraylist
            Dim xClaimAttr As New ArrayList
            ' The first claim line's batch number supplies the receive date. A result of 0 from
            ' the lookup becomes the text "0".
            Dim xStrtDt As String = GetBatchDateReceive(xDtSHead.Tables("ClaimInfo").Rows(0).Item("tBatchNo"))
            xClaimAttr.Add(xStrtDt)
            xClaimAttr.Add(xDtSHead.Tables("ClaimInfo").Rows(0).Item("tMemberNo"))
            xClaimAttr.Add(xDtSHead.Tables("ClaimInfo").Rows(0).Item("tDepName"))
            '7 - Put the claim lines' attributes in the arraylist
            Dim nClCount As Integer = xDtSHead.Tables("DetInfo").Rows.Count
            Dim xClLinesAttribs As New ArrayList
            Dim xErrorCodes As New ArrayList
            ' Each claim line adds eight entries in a fixed order: a zero-based "ClaimLine n"
            ' label, the service date, "dependant number - name", the tariff, the ICD codes, the
            ' amount, the error code and the reason. For example, two lines give sixteen entries.
            For nLineCount As Integer = 0 To nClCount - 1
                xClLinesAttribs.Add("ClaimLine " + nLineCount.ToString)
                xClLinesAttribs.Add(xDtSHead.Tables("DetInfo").Rows(nLineCount).Item("dServIn"))
                xClLinesAttribs.Add(xDtSHead.Tables("DetInfo").Rows(nLineCount).Item("tDepNo") & " - " & xDtSHead.Tables("DetInfo").Rows(nLineCount).Item("tDepName"))
                xClLinesAttribs.Add(xDtSHead.Tables("DetInfo").Rows(nLineCount).Item("tTariffCode"))
                xClLinesAttribs.Add(xDtSHead.Tables("DetInfo").Rows(nLineCount).Item("tICD"))
                xClLinesAttribs.Add(xDtSHead.Tables("DetInfo").Rows(nLineCount).Item("tLineAmt"))
                xClLinesAttribs.Add(xDtSHead.Tables("DetInfo").Rows(nLineCount).Item("tErrCode"))
                ' Only non-null error codes are collected. Duplicates are kept, so a code that
                ' appears twice has its description looked up and added twice.
                If Not IsDBNull(xDtSHead.Tables("DetInfo").Rows(nLineCount).Item("tErrCode")) Then
                    xErrorCodes.Add(xDtSHead.Tables("DetInfo").Rows(nLineCount).Item("tErrCode"))
                End If
                xClLinesAttribs.Add(xDtSHead.Tables("DetInfo").Rows(nLineCount).Item("tErrReason"))
            Next
            Dim xErrCodeMsg As New ArrayList
            For Each ErrCode As Object In xErrorCodes
                ' Each lookup returns "code|description". Codes with no description row return an
                ' empty string and are left out.
                Dim xErrMsg As String = bdQuickFind(My.Settings.conEMED, "tErrCode", Trim(ErrCode), "tblErrCodeAdditional", "", "", "tErrDesc", Nothing)
                If Len(xErrMsg) > 0 Then
                    xErrCodeMsg.Add(xErrMsg)
                End If
                xRowNo += 1
            Next
            xConxLines.Close()
            CreateProviderLetter(xProviderAttr, xClaimAttr, xClLinesAttribs, xErrCodeMsg)
            ' Fill appends, so the tables are emptied for the next claim's letter.
            xDtSHead.Tables("ClaimInfo").Clear()
            xDtSHead.Tables("ProvInfo").Clear()
            xDtSHead.Tables("DetInfo").Clear()

        Next
    End Sub

    ''' <summary>
    ''' Joins the names of every active network linking the treating practice to the group practice
    ''' with ", ". It returns "None" when there is none. For example, rows "Alpha" and "Beta" give
    ''' "Alpha, Beta".
    ''' </summary>
    Public Shared Function GetNetworkLabel(ByVal xGrpPrac As String, ByVal xTreatPrac As String) As String
        Dim xNetwrk As String = "None"
        Try
            Dim xQStr As String = "Select txtNetworkName from lstNetworkDR where NetworkStatus = 'Active' and nPracNo = @xTreatPrac and nGrpPracNo = @xGrpPrac"
            Dim xConx As New SqlConnection(My.Settings.conEMED)
            Dim DSet As New DataSet
            Dim DAdapter As New SqlDataAdapter(xQStr, xConx)
            DAdapter.SelectCommand.Parameters.AddWithValue("@xTreatPrac", If(xTreatPrac, String.Empty))
            DAdapter.SelectCommand.Parameters.AddWithValue("@xGrpPrac", If(xGrpPrac, String.Empty))
            DAdapter.Fill(DSet, "lstNetworkDr")
            If DSet.Tables("lstNetworkDr").Rows.Count > 0 Then
                ' The label is emptied so the first name goes in without a leading separator.
                xNetwrk = String.Empty
                For Each xItem As Object In DSet.Tables("lstNetworkDr").Rows
                    If Len(xNetwrk) = 0 Then
                        xNetwrk = xItem(0)
                    Else
                        xNetwrk = xNetwrk + ", " & xItem(0)
                    End If
                Next
            Else
                xNetwrk = "None"
            End If
            xConx.Close()
        Catch ex As Exception
            ' On error, the label is returned as far as it was built: "None" if the query failed,
            ' or the names joined so far if the loop failed.
            Return xNetwrk

        End Try
        Return xNetwrk
    End Function

    ''' <summary>
    ''' Returns the scheme name for a table id, or an empty string when no row matches or on error.
    ''' The id is an Integer, so only digits are joined into the SQL.
    ''' </summary>
    Public Shared Function GetSchemeName(ByVal xSchemeID As Integer)
        Dim XconX As New SqlConnection(My.Settings.conEMED)
        Try
            Dim xXResDataSet As New DataSet
            Dim xadapterx As SqlDataAdapter
            XconX.Open()
            Dim xcommX As New SqlCommand("Select tSchemeName from tblSchemeTable where id = " + xSchemeID.ToString, XconX)
            xadapterx = New SqlDataAdapter(xcommX)
            xadapterx.Fill(xXResDataSet, "Scheme")
            If xXResDataSet.Tables("Scheme").Rows.Count > 0 Then
                Return xXResDataSet.Tables("Scheme").Rows(0).Item(0)
            Else
                Return String.Empty
            End If
        Catch ex As Exception
            Return String.Empty
        Finally
            XconX.Close()
        End Try
    End Function
    ''' <summary>
    ''' Same lookup as GetSchemeName, but it returns tSchemeCode, again with an empty string for no
    ''' match or an error.
    ''' </summary>
    Public Shared Function GetSchemeCode(ByVal xSchemeID As Integer)
        Dim XconX As New SqlConnection(My.Settings.conEMED)
        Try
            Dim xXResDataSet As New DataSet
            Dim xadapterx As SqlDataAdapter
            XconX.Open()
            Dim xcommX As New SqlCommand("Select tSchemeCode from tblSchemeTable where id = " + xSchemeID.ToString, XconX)
            xadapterx = New SqlDataAdapter(xcommX)
            xadapterx.Fill(xXResDataSet, "Scheme")
            If xXResDataSet.Tables("Scheme").Rows.Count > 0 Then
                Return xXResDataSet.Tables("Scheme").Rows(0).Item(0)
            Else
                Return String.Empty
            End If
        Catch ex As Exception
            Return String.Empty
        Finally
            XconX.Close()
        End Try
    End Function

End Class
