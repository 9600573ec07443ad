Imports System.Data.SqlClient

''' <summary>The database of the tests: the SQL Server stand-in (stubs/SqlServer) with the project's schema.</summary>
Public Module Db
    Public ReadOnly Property ConStr As String
        Get
            Return galbeRio.My.MySettings.Default.conEMED
        End Get
    End Property

    Private started As Process

    ''' <summary>Starts the stand-in on its port unless one already listens (.ci/run starts it).</summary>
    Public Sub EnsureServer()
        If Listening() Then Return
        Dim root = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", ".."))
        Dim dbFile = IO.Path.Combine(IO.Path.GetTempPath(), "galbeRio-tests-" & Process.GetCurrentProcess().Id & ".db")
        started = Process.Start(New ProcessStartInfo("mono", String.Format("""{0}"" 14330 ""{1}"" ""{2}""",
            IO.Path.Combine(root, "stubs", "SqlServer", "bin", "Debug", "net48", "SqlServer.exe"), dbFile,
            IO.Path.Combine(root, "src", "Database", "schema.sql"))) With {.UseShellExecute = False})
        AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() If Not started.HasExited Then started.Kill()
        For i = 1 To 100
            If Listening() Then Return
            Threading.Thread.Sleep(100)
        Next
        Throw New Exception("the SQL Server stand-in did not start")
    End Sub

    Private Function Listening() As Boolean
        Try
            Using c As New Net.Sockets.TcpClient("127.0.0.1", 14330)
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

    ''' <summary>Lets the message loop run for a while (events, validation, timers).</summary>
    Public Sub Pump(Optional ms As Integer = 100)
        Dim until = DateTime.Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop While DateTime.Now < until
    End Sub
End Module
