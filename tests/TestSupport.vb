Imports System.Data.SqlClient

''' <summary>The database of the tests: the SQL Server stand-in (stubs/SqlServer) with the project's schema.</summary>
Public Module Db
    Public ReadOnly Property ConStr As String
        Get
            Return galbeRio.My.MySettings.Default.conEMED
        End Get
    End Property

    ''' <summary>Mono's settings provider reads the test host's configuration, not the tests' own
    ''' (App.config of src/): the program's settings take the tests' connection strings.</summary>
    Sub New()
        For Each name In {"conEMED", "conEDI"}
            galbeRio.My.MySettings.Default(name) = Configuration.ConfigurationManager.ConnectionStrings("galbeRio.My.MySettings." & name).ConnectionString
        Next
    End Sub

    Private started As Process

    ''' <summary>The stand-in's port, from the connection string (Data Source=127.0.0.1,port).</summary>
    Private ReadOnly Property Port As Integer
        Get
            Return CInt(New SqlConnectionStringBuilder(ConStr).DataSource.Split(","c)(1))
        End Get
    End Property

    ''' <summary>Starts the stand-in on its port unless one already listens (.ci/run starts it).</summary>
    Public Sub EnsureServer()
        If Listening() Then Return
        Dim root = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", ".."))
        Dim dbFile = IO.Path.Combine(IO.Path.GetTempPath(), "galbeRio-tests-" & Process.GetCurrentProcess().Id & ".db")
        started = Process.Start(New ProcessStartInfo("mono", String.Format("""{0}"" {3} ""{1}"" ""{2}""",
            IO.Path.Combine(root, "stubs", "SqlServer", "bin", "Debug", "net48", "SqlServer.exe"), dbFile,
            IO.Path.Combine(root, "src", "Database", "schema.sql"), Port)) With {.UseShellExecute = False})
        AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() If Not started.HasExited Then started.Kill()
        For i = 1 To 100
            If Listening() Then Return
            Threading.Thread.Sleep(100)
        Next
        Throw New Exception("the SQL Server stand-in did not start")
    End Sub

    Private Function Listening() As Boolean
        Try
            Using c As New Net.Sockets.TcpClient("127.0.0.1", Port)
                Return True
            End Using
        Catch ex As Net.Sockets.SocketException
            Return False
        End Try
    End Function

    Public Function Exec(sql As String, ParamArray args() As Object) As Integer
        Using con As New SqlConnection(ConStr), cmd = Command(sql, con, args)
            con.Open()
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    Public Function Scalar(sql As String, ParamArray args() As Object) As Object
        Using con As New SqlConnection(ConStr), cmd = Command(sql, con, args)
            con.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Public Function Rows(sql As String, ParamArray args() As Object) As DataTable
        Dim t As New DataTable
        Using con As New SqlConnection(ConStr), cmd = Command(sql, con, args)
            Call New SqlDataAdapter(cmd).Fill(t)
        End Using
        Return t
    End Function

    ''' <summary>The values are @p0, @p1, … in the SQL.</summary>
    Private Function Command(sql As String, con As SqlConnection, args() As Object) As SqlCommand
        Dim cmd As New SqlCommand(sql, con)
        For i = 0 To args.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, If(args(i), DBNull.Value))
        Next
        Return cmd
    End Function
End Module

''' <summary>Drives the screens as a user would: answers message boxes and dialogs, lets events run.</summary>
Public Module Ui
    ''' <summary>The texts of the message boxes shown since the last Reset.</summary>
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly answers As New Queue(Of String)
    Private ReadOnly dialogActions As New Dictionary(Of String, Action(Of Form))
    Private WithEvents timer As Timer

    ''' <summary>The buttons to press, in order, on the next message boxes ("OK", "Cancel", "Yes", "No"); then OK.</summary>
    Public Sub Answer(ParamArray buttons() As String)
        For Each b In buttons
            answers.Enqueue(b)
        Next
    End Sub

    ''' <summary>What to do when a modal form of this type name opens (fill it in, then close it).</summary>
    Public Sub OnDialog(typeName As String, act As Action(Of Form))
        dialogActions(typeName) = act
    End Sub

    Public Sub Reset()
        Messages.Clear()
        answers.Clear()
        dialogActions.Clear()
        If timer Is Nothing Then
            timer = New Timer With {.Interval = 30}
            timer.Start()
        End If
    End Sub

    Private Sub timer_Tick(sender As Object, e As EventArgs) Handles timer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Dim fi = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Messages.Add(CStr(fi.GetValue(f)))
                Dim wanted = If(answers.Count > 0, answers.Dequeue(), "OK")
                Dim btn = f.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text = wanted)
                If btn Is Nothing Then btn = f.Controls.OfType(Of Button).First()
                btn.PerformClick()
                Return
            End If
            Dim act As Action(Of Form) = Nothing
            If f.Modal AndAlso f.Visible AndAlso dialogActions.TryGetValue(f.GetType().Name, act) Then
                dialogActions.Remove(f.GetType().Name)
                act(f)
                Return
            End If
        Next
    End Sub

    ''' <summary>Goes to a grid cell and types into it; the cell left is validated as it is left.</summary>
    Public Sub TypeIntoCell(grid As DataGridView, row As Integer, column As String, text As String)
        grid.CurrentCell = grid.Rows(row).Cells(column)
        Pump(20)
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
    End Sub

    ''' <summary>A left click at a point of a control, through its window procedure as the mouse's
    ''' messages arrive (WM_MOUSEMOVE, WM_LBUTTONDOWN, WM_LBUTTONUP; without release, the move and the press
    ''' alone, as when a message box shown meanwhile takes the release).</summary>
    Public Sub Click(c As Control, p As Drawing.Point, Optional release As Boolean = True)
        For Each msg In If(release, {&H200, &H201, &H202}, {&H200, &H201})
            Dim m = Message.Create(c.Handle, msg, New IntPtr(If(msg = &H201, 1, 0)), New IntPtr((p.Y << 16) Or p.X))
            GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {m})
        Next
        Pump(20)
    End Sub

    ''' <summary>Clicks the middle of a grid's cell, as the mouse does.</summary>
    Public Sub ClickCell(g As DataGridView, row As Integer, col As String)
        Dim r = g.GetCellDisplayRectangle(g.Columns(col).Index, row, False)
        Click(g, New Drawing.Point(r.X + r.Width \ 2, r.Y + r.Height \ 2))
    End Sub

    ''' <summary>Clicks a tool strip's button, as the mouse does.</summary>
    Public Sub ClickItem(item As ToolStripItem)
        Click(item.Owner, item.Bounds.Location + New Drawing.Size(5, 5))
    End Sub

    ''' <summary>The modifier box (dgvMod) of a grid's first line ticked; frmModifier, when it opens, gets its
    ''' first modifier picked for a claim of 400 and OK.</summary>
    Public Sub TickModifier(g As DataGridView)
        OnDialog("frmModifier", Sub(d)
                                    Dim m = CType(d, galbeRio.frmModifier)
                                    m.DataGridView1.CurrentCell = m.DataGridView1.Rows(0).Cells("colModifierCode")
                                    m.TextBox1.Text = "400"
                                    m.OK_Button.PerformClick()
                                End Sub)
        g.CurrentCell = g.Rows(0).Cells("dgvMod")
        g.BeginEdit(False)
        CType(g.CurrentCell, IDataGridViewEditingCell).EditingCellFormattedValue = True
        g.NotifyCurrentCellDirty(True)
    End Sub

    ''' <summary>Types values into a line from its current cell, with Tab after each, as a user does (a blank
    ''' value only tabs past its cell); the last value is left in its cell, still being edited.</summary>
    Public Sub TabThrough(g As DataGridView, ParamArray values() As String)
        For i = 0 To values.Length - 1
            If values(i) <> "" Then
                g.BeginEdit(True)
                g.EditingControl.Text = values(i)
            End If
            If i < values.Length - 1 Then Key(If(g.EditingControl, CType(g, Control)), Keys.Tab)
        Next
    End Sub

    ''' <summary>Picks an item of a drop-down list with the mouse: the arrow clicked, then the item.</summary>
    Public Sub Pick(c As ComboBox, index As Integer)
        Click(c, New Drawing.Point(c.Width - 8, c.Height \ 2))
        Dim list = CType(GetType(ComboBox).GetField("listbox_ctrl", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(c), Control)
        Click(list, New Drawing.Point(5, index * c.ItemHeight + c.ItemHeight \ 2))
    End Sub

    ''' <summary>A key pressed in a control: its WM_KEYDOWN goes through the key pre-processing of the
    ''' control and its parents (ProcessCmdKey, ProcessDialogKey), as the message loop does.</summary>
    Public Sub Key(c As Control, k As Keys)
        Dim m = Message.Create(c.Handle, &H100, New IntPtr(k), IntPtr.Zero)
        If Not c.PreProcessMessage(m) Then GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {m})
        Pump(20)
    End Sub

    ''' <summary>Opens a screen through its Form1 menu item, as a user does.</summary>
    Public Function Open(Of T As Form)(item As ToolStripMenuItem) As T
        item.PerformClick()
        Pump(200)
        Return Application.OpenForms.OfType(Of T).Last()
    End Function

    ''' <summary>Raises a control's event through its protected On… method, as Windows Forms does.</summary>
    Public Sub Raise(control As Control, type As System.Type, method As String, e As EventArgs)
        type.GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {e})
    End Sub

    ''' <summary>Lets the message loop run for a while (events, validation, timers).</summary>
    Public Sub Pump(Optional ms As Integer = 100)
        Dim until = DateTime.Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop While DateTime.Now < until
    End Sub
End Module

''' <summary>Reference rows the jobs rest on, put in through SQL as a user of the stand-in would.</summary>
Public Module Seed
    Public SchemeID, MemberID, Member2ID, MemberDetailID As Long

    ''' <summary>Empties every table, then puts in one scheme, two members with dependants, a
    ''' practice, tariffs, a modifier, value lists, ICD codes, a network and error codes.</summary>
    Public Sub Fresh()
        EnsureServer()
        For Each t In {"tblBatchSummary", "tblBatchDetails", "tblClaimHeader", "tblClaimDetail", "tblClaimErr", "tblPAHeader",
                       "tblPADetail", "tblPAErr", "tblMemScheme", "tblMemDetails", "tblMemOrthodontics", "tblSchemeTable",
                       "tblMHCP", "tblAddress", "tblNetwork", "tblNetworkDR", "tblTariff", "tblModifier", "tblValueList",
                       "tblICDCodes", "tblErrCodeAdditional", "tblEDIOutputLog"}
            Exec("DELETE FROM " & t)
        Next
        SchemeID = Insert("INSERT INTO tblSchemeTable (tSchemeCode, tSchemeName, tOption, tPickList, tOverPriceCode) VALUES ('10', 'DentalCare', 'STD', '10 - DentalCare', '555')")
        MemberID = Insert("INSERT INTO tblMemScheme (tMemNumber, tMM_Surname, tMM_Name, tMM_Initials, tMM_Title, FK_SchemeID, tFund, tStatus) VALUES ('1001', 'Smith', 'John', 'J', 'Mr', @p0, 'DentalCare', 'Cur')", SchemeID)
        Member2ID = Insert("INSERT INTO tblMemScheme (tMemNumber, tMM_Surname, tMM_Name, tMM_Initials, tMM_Title, FK_SchemeID, tFund, tStatus) VALUES ('1002', 'Jones', 'Mary', 'M', 'Mrs', @p0, 'DentalCare', 'Cur')", SchemeID)
        MemberDetailID = Insert("INSERT INTO tblMemDetails (fk_MemberID, nDepID, tSurname, tNames, dDOB, dSchemeBen) VALUES (@p0, 0, 'Smith', 'John', '1970-05-01', '2000-01-01')", MemberID)
        Insert("INSERT INTO tblMemDetails (fk_MemberID, nDepID, tSurname, tNames, dDOB, dSchemeBen) VALUES (@p0, 1, 'Smith', 'Anna', '2005-03-01', '2005-03-01')", MemberID)
        Insert("INSERT INTO tblMemDetails (fk_MemberID, nDepID, tSurname, tNames, dDOB, dSchemeBen) VALUES (@p0, 0, 'Jones', 'Mary', '1980-02-02', '2001-01-01')", Member2ID)
        Dim address = Insert("INSERT INTO tblAddress (tPosAd1, tPosAd2, tPosCode) VALUES ('PO Box 12', 'Pretoria', '0001')")
        Insert("INSERT INTO tblMHCP (nGrpPracNo, nPracNo, fk_Values_Dicipline, tTitle, tPracticeName, tSurname, tInitials, tStatus, FK_AddressID, tPayStatus) VALUES ('7000001', '7000001', '54', 'Dr', 'Smile Dental', 'Brown', 'B', 'A', @p0, 'Provider')", address)
        Dim network = Insert("INSERT INTO tblNetwork (txtNetworkName, tSchemeCode) VALUES ('DentNet', '10')")
        Insert("INSERT INTO tblNetworkDR (FK_NetworkID, nGrpPracNo, nPracNo, NetworkStatus, dActiveDate) VALUES (@p0, '7000001', '7000001', 'Active', '2000-01-01')", network)
        Insert("INSERT INTO tblTariff (tTariffCode, tSchemeCode, FK_ID_Dicipline, dActiveDate, dInActiveDate, nTariffNHRPLAmt, fCharge, fUnits, fTooth, fMOD) VALUES ('8101', '10', '54', '2000-01-01', '2099-12-31', 250, 'T', 'N', 'N', 'Y')")
        Insert("INSERT INTO tblTariff (tTariffCode, tSchemeCode, FK_ID_Dicipline, dActiveDate, dInActiveDate, nTariffNHRPLAmt, fCharge, fUnits, fTooth, fMOD) VALUES ('8201', '10', '54', '2000-01-01', '2099-12-31', 400, 'T', 'N', 'Y', 'N')")
        Insert("INSERT INTO tblModifier (tModifierCode, tTariffCode, dActiveDate, dInactiveDate, fValueInd, fPercentageInd, nPercentage, nNHRPLamt, tSchemeCode, tPracType) VALUES ('8008', '8101', '2000-01-01', '2099-12-31', 'Add', 'Y', 50, 250, '10', '54')")
        For Each q In {11, 12, 13, 14, 15, 16, 17, 18, 21, 22, 23, 24, 25, 26, 27, 28, 31, 32, 33, 34, 35, 36, 37, 38, 41, 42, 43, 44, 45, 46, 47, 48}
            Insert("INSERT INTO tblValueList (tDescriptor, tValue) VALUES ('Tooth', @p0)", q.ToString)
        Next
        Insert("INSERT INTO tblValueList (tDescriptor, tValue, tDes1) VALUES ('Dicipline', 'Dental therapist', '54')")
        For Each c In {"510|Invalid tooth number", "511|Invalid ICD code", "545|Tariff not on the scheme's list", "555|Amount above the scheme tariff"}
            Dim part = c.Split("|"c)
            Insert("INSERT INTO tblValueList (tDescriptor, tValue, tDes1, tDes2) VALUES ('Error', @p1, @p0, 'Msg')", part(0), part(1))
            Insert("INSERT INTO tblErrCodeAdditional (tErrCode, tErrDesc) VALUES (@p0, @p1)", part(0), part(1))
        Next
        For Each icd In {"K02.1", "K04.7"}
            Insert("INSERT INTO tblICDCodes (ICD_Code) VALUES (@p0)", icd)
        Next
    End Sub

    ''' <summary>Runs an INSERT and gives the new row's id.</summary>
    Public Function Insert(sql As String, ParamArray args() As Object) As Long
        Return CLng(Scalar(sql & "; SELECT SCOPE_IDENTITY()", args))
    End Function
End Module
