Imports System.Threading
Imports MySql.Data.MySqlClient
Imports App = BarangaySystem.My.MyProject

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helper: runs the program's forms on one STA thread with a message loop, answers its
''' message boxes as a user would, and resets the database between tests.
''' </summary>
Friend Module Ui
    Private ReadOnly ready As New ManualResetEvent(False)
    Private host As Control
    Private ReadOnly answers As New Queue(Of String)
    Private ReadOnly errors As New List(Of Exception)
    ''' <summary>Caption and text of every message box shown, in order.</summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>The program's own connection string, on the port in BARANGAY_DB_PORT when that is set.</summary>
    Public ReadOnly Property Connection As String
        Get
            Dim port As String = Environment.GetEnvironmentVariable("BARANGAY_DB_PORT")
            Return BarangaySystem.My.MySettings.Default.ConnectionString.Replace("port=3306", "port=" & If(String.IsNullOrEmpty(port), "3306", port))
        End Get
    End Property


    Private loopFailure As Exception
    ''' <summary>How long one act of a test may take before the test fails instead of waiting on.</summary>
    Private ReadOnly Limit As TimeSpan = TimeSpan.FromMinutes(3)

    Private Sub MessageLoop()
        Try
            PrepareLoop()
        Catch failure As Exception
            ' No display, say: every Run reports it instead of waiting forever.
            loopFailure = failure
        End Try
        ready.Set()
        If loopFailure Is Nothing Then Application.Run()
    End Sub

    Private Sub PrepareLoop()
        ' The program starts loading.exe and reads Images\ from Application.StartupPath, which in
        ' a test run is the test host's folder: the files are put there as a setup would.
        If Not IO.File.Exists(IO.Path.Combine(Application.StartupPath, "loading.exe")) Then
            IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "loading.exe"), IO.Path.Combine(Application.StartupPath, "loading.exe"))
        End If
        IO.Directory.CreateDirectory(IO.Path.Combine(Application.StartupPath, "Images"))
        For Each image As String In IO.Directory.GetFiles(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Images"))
            If Not IO.File.Exists(IO.Path.Combine(Application.StartupPath, "Images", IO.Path.GetFileName(image))) Then
                IO.File.Copy(image, IO.Path.Combine(Application.StartupPath, "Images", IO.Path.GetFileName(image)))
            End If
        Next
        AddHandler Application.ThreadException, Sub(sender, e) errors.Add(e.Exception)
        Dim created As New Control()
        Dim handle As IntPtr = created.Handle
        Dim timer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, AddressOf AnswerDialogs
        timer.Start()
        host = created
    End Sub

    ''' <summary>Queues the buttons (Yes, No, OK) or the text typed into an InputBox, for the next dialogs in turn.</summary>
    Public Sub Answer(ParamArray replies As String())
        SyncLock answers
            For Each reply As String In replies
                answers.Enqueue(reply)
            Next
        End SyncLock
    End Sub

    Private Sub AnswerDialogs(sender As Object, e As EventArgs)
        For Each dialog As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            Dim kind As String = dialog.GetType().Name
            ' Under Mono an InputBox is a plain Form.
            If Not dialog.Visible OrElse Not (kind = "MessageBoxForm" OrElse dialog.GetType() Is GetType(Form)) Then Continue For
            Dim reply As String = "OK"
            SyncLock answers
                If answers.Count > 0 Then reply = answers.Dequeue()
            End SyncLock
            Dim field = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Messages.Add(dialog.Text & ": " & If(field Is Nothing, "", CStr(field.GetValue(dialog))))
            Dim buttons As List(Of Control) = AllControls(dialog)
            Dim input = buttons.OfType(Of TextBox)().FirstOrDefault()
            If input IsNot Nothing AndAlso buttons.OfType(Of Button)().All(Function(b) b.Text <> reply) Then
                input.Text = reply
                reply = "OK"
            End If
            Dim target = buttons.OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = reply)
            If target Is Nothing Then target = buttons.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "No" OrElse b.Text.Replace("&", "") = "Cancel")
            target.PerformClick()
        Next
    End Sub

    Private Function AllControls(parent As Control) As List(Of Control)
        Dim found As New List(Of Control)
        For Each child As Control In parent.Controls
            found.Add(child)
            found.AddRange(AllControls(child))
        Next
        Return found
    End Function

    ''' <summary>Runs the action on the forms' thread and waits for it, dialogs included.</summary>
    Public Sub Run(action As Action)
        If host Is Nothing AndAlso loopFailure Is Nothing Then
            Dim thread As New Thread(AddressOf MessageLoop)
            thread.SetApartmentState(ApartmentState.STA)
            thread.IsBackground = True
            thread.Start()
            If Not ready.WaitOne(Limit) Then loopFailure = New TimeoutException("The forms' thread did not start.")
        End If
        If loopFailure IsNot Nothing Then Throw New InvalidOperationException("The forms' thread is not usable: " & loopFailure.Message, loopFailure)
        errors.Clear()
        Dim pending As IAsyncResult = host.BeginInvoke(action)
        If Not pending.AsyncWaitHandle.WaitOne(Limit) Then
            Dim hung As New TimeoutException("The program did not answer within " & Limit.TotalMinutes & " minutes; open windows: " &
                String.Join(", ", Application.OpenForms.Cast(Of Form)().Select(Function(open) open.GetType().Name & " """ & open.Text & """")))
            ' A window left waiting (a dialog no test answers) is closed, so the next tests can run;
            ' if the forms' thread stays busy all the same, they fail at once.
            host.BeginInvoke(New Action(AddressOf CloseWindows))
            If Not pending.AsyncWaitHandle.WaitOne(Limit) Then loopFailure = hung
            Throw hung
        End If
        Try
            host.EndInvoke(pending)
        Catch wrapped As Reflection.TargetInvocationException When wrapped.InnerException IsNot Nothing
            Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(wrapped.InnerException).Throw()
        End Try
        If errors.Count > 0 Then Throw New InvalidOperationException("The program failed: " & errors(0).ToString(), errors(0))
    End Sub

    Friend ReadOnly Property Forms As App.MyForms
        Get
            Return App.Forms
        End Get
    End Property

    ''' <summary>Starts the program as its own start does: the main window is shown.</summary>
    Public Sub Start()
        Messages.Clear()
        SyncLock answers
            answers.Clear()
        End SyncLock
        BarangaySystem.My.MySettings.Default("ConnectionString") = Connection
        Run(Sub() Forms.frmBody.Show())
    End Sub

    ''' <summary>Closes every window the test opened, so the next test starts fresh.</summary>
    Public Sub [Stop]()
        Run(Sub()
                CloseWindows()
                BarangaySystem.Database.dataCnn.Close()
                BarangaySystem.Database.dataCnn2.Close()
            End Sub)
    End Sub

    Private Sub CloseWindows()
        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            open.Close()
        Next
    End Sub

    ''' <summary>Logs in through the File menu and frmLogin, as a user does.</summary>
    Public Sub LogIn(userName As String, password As String)
        Run(Sub()
                Forms.frmBody.LogInToolStripMenuItem.PerformClick()
                Forms.frmLogin.txtUserName.Text = userName
                Forms.frmLogin.txtPassword.Text = password
                Forms.frmLogin.btnLogin.PerformClick()
            End Sub)
    End Sub

    ''' <summary>
    ''' Raises an event of a control as a user's act would, through its protected On... method:
    ''' Raise(box, "OnKeyPress", New KeyPressEventArgs(ChrW(13))), Raise(link, "OnLinkClicked", ...).
    ''' Raise(grid, "OnCellClick", New DataGridViewCellEventArgs(column, row)) presses and releases
    ''' the mouse on the cell, so the grid selects and raises CellClick as Mono does for a real
    ''' click. Call it inside Run.
    ''' </summary>
    Public Sub Raise(target As Control, method As String, args As EventArgs)
        If method = "OnCellClick" Then
            Dim cell = DirectCast(args, DataGridViewCellEventArgs)
            Dim area = DirectCast(target, DataGridView).GetCellDisplayRectangle(cell.ColumnIndex, cell.RowIndex, False)
            Dim press As New MouseEventArgs(MouseButtons.Left, 1, area.X + area.Width \ 2, area.Y + area.Height \ 2, 0)
            Raise(target, "OnMouseDown", press)
            Raise(target, "OnMouseUp", press)
            Return
        End If
        Dim found = target.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {args.GetType()}, Nothing)
        found.Invoke(target, {args})
    End Sub

    ''' <summary>Runs SQL with @p0, @p1 ... bound to the values and returns the first column of the first row.</summary>
    Public Function Sql(text As String, ParamArray values As Object()) As Object
        Using connection As New MySqlConnection(Ui.Connection), command As New MySqlCommand(text, connection)
            For i As Integer = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, values(i))
            Next
            ' The program's connection string waits without end (default command timeout=0); a test does not.
            command.CommandTimeout = 120
            connection.Open()
            Return command.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Runs the act while the table is renamed away, so each query on it fails as on a database that has lost it.</summary>
    Public Sub WithoutTable(table As String, act As Action)
        Sql("RENAME TABLE `" & table & "` TO `" & table & "_away`")
        Try
            act()
        Finally
            Sql("RENAME TABLE `" & table & "_away` TO `" & table & "`")
        End Try
    End Sub

    ''' <summary>Empties every table; with a barangay, adds its settings row (Entry 1) and an administrator ADMIN / secret.</summary>
    Public Sub ResetDatabase(Optional withBarangay As Boolean = True)
        Dim tables As New List(Of String)
        Using connection As New MySqlConnection(Ui.Connection), command As New MySqlCommand("SELECT CONVERT(TABLE_NAME USING utf8mb4) FROM information_schema.TABLES WHERE TABLE_SCHEMA = DATABASE()", connection)
            connection.Open()
            Using reader = command.ExecuteReader()
                While reader.Read()
                    tables.Add(reader.GetString(0))
                End While
            End Using
        End Using
        For Each table As String In tables
            Sql("TRUNCATE TABLE `" & table & "`")
        Next
        If withBarangay Then
            Sql("INSERT INTO barangaysettup (Entry, BarangayName, Province, MUNICIPALITY, Globe, Smart, Landline, BarangayContact) VALUES (1, 'SAN ROQUE', 'LAGUNA', 'CALAMBA', '09170000000', '09180000000', '5550000', '09170000000')")
            Sql("INSERT INTO Users (Name, Username, password, Active, Role) VALUES ('ADA ADMIN', 'ADMIN', @p0, 'YES', 'Administrator')", HashPassword("secret"))
        End If
    End Sub
End Module
