Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Threading

<Assembly: Apartment(ApartmentState.STA)>

''' <summary>
''' Starts the SQL Server stand-in on a fresh database made from the schema script, points the
''' program's connection setting at it and shows the Patients window, as the program does at start.
''' </summary>
<SetUpFixture>
Public Class Setup
    Private Shared Server As Process
    Private Shared DatabaseFile As String
    Friend Shared ConnectionString As String

    <OneTimeSetUp>
    Public Sub StartServer()
        Dim folder As String = Path.GetDirectoryName(GetType(Setup).Assembly.Location)
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port As Integer = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        DatabaseFile = Path.Combine(Path.GetTempPath(), "raldetra-tests-" & port & ".db")
        File.Delete(DatabaseFile)
        Server = Process.Start(New ProcessStartInfo("mono", String.Format("""{0}"" {1} ""{2}"" ""{3}""", Path.Combine(folder, "SqlServer.exe"), port, DatabaseFile, Path.Combine(folder, "RaldeTraData.sql"))) With {.UseShellExecute = False})
        ConnectionString = "Data Source=localhost," & port & ";Initial Catalog=RaldeTraData;User ID=sa;Password=test"
        Global.RaldeTra.My.MySettings.Default("RaldeTraDataConnectionString") = ConnectionString
        Dim deadline As Date = Date.Now.AddSeconds(30)
        Do
            Try
                Using client As New TcpClient("localhost", port)
                End Using
                Exit Do
            Catch ex As SocketException When Date.Now < deadline
                Thread.Sleep(200)
            End Try
        Loop
        Dialogs.Start()
        Forms.Main.Show()
    End Sub

    <OneTimeTearDown>
    Public Sub StopServer()
        Server.Kill()
        Server.WaitForExit()
        File.Delete(DatabaseFile)
    End Sub
End Class

''' <summary>The test database, reached directly through SqlClient.</summary>
Friend Module Db

    ''' <summary>Runs SQL whose values are @p0, @p1, ... and returns its rows.</summary>
    Friend Function Query(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Using connection As New SqlConnection(Setup.ConnectionString)
            Dim command As New SqlCommand(sql, connection)
            For i As Integer = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Dim table As New DataTable()
            Call New SqlDataAdapter(command).Fill(table)
            Return table
        End Using
    End Function

    Friend Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Return Query(sql, values).Rows(0)(0)
    End Function

    ''' <summary>Empties the database and adds the patients Ali (1), Mona (2) and Sara (3).</summary>
    Friend Sub Reset()
        Query("DELETE FROM Details; DELETE FROM Patients; DELETE FROM Medicines")
        AddPatient(1, "Ali Hassan", "0100", "Engineer", "Married", 30)
        AddPatient(2, "Mona O'Brien", "0111", "Teacher", "Single", 25)
        AddPatient(3, "Sara Ali", "0122", "Doctor", "Widowed", 60)
    End Sub

    Friend Sub AddPatient(ByVal code As Integer, ByVal name As String, ByVal mobile As String, ByVal job As String, ByVal marital As String, ByVal age As Integer)
        Query("INSERT INTO Patients (Code, Name, Gender, MobileNum, Job, Marital, Age, Address) VALUES (@p0, @p1, 'Male', @p2, @p3, @p4, @p5, 'Cairo')", code, name, mobile, job, marital, age)
    End Sub

    ''' <summary>Adds a visit; the values are given as pairs of column name and value.</summary>
    Friend Function AddVisit(ByVal code As Integer, ByVal exDate As Date, ByVal ParamArray columns() As Object) As Integer
        Dim names As String = "Code, ExDate"
        Dim values As New List(Of Object) From {code, exDate}
        For i As Integer = 0 To columns.Length - 1 Step 2
            names &= ", " & CStr(columns(i))
            values.Add(columns(i + 1))
        Next
        Dim marks As String = String.Join(", ", Enumerable.Range(0, values.Count).Select(Function(i) "@p" & i))
        Return CInt(Scalar("INSERT INTO Details (" & names & ") VALUES (" & marks & "); SELECT Id FROM Details WHERE Id = SCOPE_IDENTITY()", values.ToArray()))
    End Function
End Module

''' <summary>
''' Answers the modal dialogs that the program opens: each one met is noted in Seen as
''' "caption: text" and gets the next queued answer, or is closed when none is queued.
''' </summary>
Friend Module Dialogs
    Friend ReadOnly Seen As New List(Of String)
    Private ReadOnly Answers As New Queue(Of Action(Of Form))
    Private ReadOnly Handled As New HashSet(Of Form)
    Private WithEvents Ticker As System.Windows.Forms.Timer

    Friend Sub Start()
        Ticker = New System.Windows.Forms.Timer With {.Interval = 50}
        Ticker.Start()
    End Sub

    ''' <summary>Queues answers: a button's text to click, or an action on the dialog.</summary>
    Friend Sub Answer(ByVal ParamArray answers() As Object)
        Seen.Clear()
        Failures.Clear()
        Handled.RemoveWhere(Function(f) f.IsDisposed)
        Dialogs.Answers.Clear()
        For Each item As Object In answers
            If TypeOf item Is String Then
                Dim text As String = CStr(item)
                Dialogs.Answers.Enqueue(Sub(f) f.Controls.OfType(Of Button)().First(Function(b) b.Text = text).PerformClick())
            Else
                Dim action As [Delegate] = CType(item, [Delegate])
                Dialogs.Answers.Enqueue(Sub(f)
                                            Try
                                                action.DynamicInvoke(f)
                                            Catch ex As Exception
                                                Failures.Add(If(ex.InnerException, ex))
                                                f.Close()
                                            End Try
                                        End Sub)
            End If
        Next
    End Sub

    ''' <summary>Exceptions that the actions queued as answers threw.</summary>
    Friend ReadOnly Failures As New List(Of Exception)

    ''' <summary>Fails the test when a queued answer was not used or one of them threw.</summary>
    Friend Sub Check()
        Assert.That(Failures, [Is].Empty)
        Assert.That(Answers.Count, [Is].EqualTo(0), "every expected dialog came")
    End Sub

    Private Sub Ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Ticker.Tick
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If form.Modal AndAlso form.Visible AndAlso Handled.Add(form) Then
                Dim field As FieldInfo = form.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Seen.Add(form.Text & ": " & If(field Is Nothing, "", CStr(field.GetValue(form))))
                Dim reply As Action(Of Form) = If(Answers.Count > 0, Answers.Dequeue(), Sub(f) f.Close())
                form.BeginInvoke(reply, form)
            End If
        Next
    End Sub
End Module

''' <summary>Drives the program's windows as a user does.</summary>
Friend Module Ui
    Friend ReadOnly Property Forms As Global.RaldeTra.My.MyProject.MyForms
        Get
            Return Global.RaldeTra.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Raises a protected event method such as OnKeyDown with its arguments.</summary>
    Friend Sub Raise(ByVal target As Object, ByVal method As String, ByVal args As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New Type() {args.GetType()}, Nothing).Invoke(target, New Object() {args})
        ' A dialog that the event closed must end its own loop first, or Mono's loop misses its end.
        If Not (TypeOf target Is Control AndAlso CType(target, Control).IsDisposed) Then Application.DoEvents()
    End Sub

    Friend Sub Press(ByVal target As Control, ByVal keys As Keys)
        Raise(target, "OnKeyDown", New KeyEventArgs(keys))
    End Sub

    ''' <summary>Opens a control's context menu as the context menu key does.</summary>
    Friend Sub OpenContextMenu(ByVal target As Control)
        Dim message As Message = Message.Create(target.Handle, &H7B, target.Handle, New IntPtr(-1))
        target.GetType().GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, New Object() {message})
        Application.DoEvents()
    End Sub

    Friend Sub MiddleClickHeader(ByVal grid As DataGridView, ByVal column As Integer)
        Dim header As Rectangle = grid.GetCellDisplayRectangle(column, -1, False)
        Raise(grid, "OnMouseDown", New MouseEventArgs(MouseButtons.Middle, 1, header.X + 5, header.Y + 5, 0))
        Raise(grid, "OnColumnHeaderMouseClick", New DataGridViewCellMouseEventArgs(column, -1, 5, 5, New MouseEventArgs(MouseButtons.Middle, 1, 5, 5, 0)))
    End Sub

    ''' <summary>The values that a grid column shows, row by row.</summary>
    Friend Function Column(ByVal grid As DataGridView, ByVal name As String) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) Convert.ToString(r.Cells(name).Value)).ToArray()
    End Function

    ''' <summary>Makes one cell the grid's current and only selected cell.</summary>
    Friend Sub SelectCell(ByVal grid As DataGridView, ByVal row As Integer, ByVal column As String)
        grid.ClearSelection()
        grid.CurrentCell = grid.Rows(row).Cells(column)
        grid.CurrentCell.Selected = True
    End Sub

    Friend Function RowOf(ByVal grid As DataGridView, ByVal column As String, ByVal value As String) As Integer
        Return Array.IndexOf(Ui.Column(grid, column), value)
    End Function

    ''' <summary>The report rows that the Reports window shows, without the field header.</summary>
    Friend Function ReportRows() As String()
        Return Forms.Reports.ReportViewer1.Text.Split(New String() {vbCrLf}, StringSplitOptions.RemoveEmptyEntries).Skip(1).ToArray()
    End Function

    ''' <summary>Closes every window but Main, whose closing would end the program.</summary>
    Friend Sub CloseOthers()
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not TypeOf form Is Global.RaldeTra.Main Then form.Close()
        Next
        Application.DoEvents()
    End Sub

    ''' <summary>Reloads the patients and opens the visits of patient 1 as Main's F1 does.</summary>
    Friend Function OpenVisits(ByVal code As Integer) As Global.RaldeTra.DetailsForm
        Press(Forms.Main, Keys.F5)
        SelectCell(Forms.Main.PatientsDataGridView, RowOf(Forms.Main.PatientsDataGridView, "PatientCodeColumn", CStr(code)), "PatientNameColumn")
        Press(Forms.Main, Keys.F1)
        Return Forms.DetailsForm
    End Function
End Module

''' <summary>
''' Run as a child process by the start and exit tests: it starts the program through its own entry
''' point, prints the names that the Patients window lists, then closes that window (argument
''' "close", with the visits window open) or clicks Exit ("exit").
''' </summary>
Public Module ChildProgram
    <STAThread>
    Public Sub Main(ByVal args As String())
        Global.RaldeTra.My.MySettings.Default("RaldeTraDataConnectionString") = args(0)
        Dim ticker As New System.Windows.Forms.Timer With {.Interval = 300}
        AddHandler ticker.Tick, Sub()
                                    Dim main As Global.RaldeTra.Main = Application.OpenForms.OfType(Of Global.RaldeTra.Main)().FirstOrDefault()
                                    If main Is Nothing OrElse Not main.Visible Then Return
                                    ticker.Stop()
                                    Console.WriteLine(String.Join(";", Column(main.PatientsDataGridView, "PatientNameColumn")))
                                    If args(1) = "exit" Then
                                        main.ExitToolStripMenuItem.PerformClick()
                                    Else
                                        main.AllPatientToolStripMenuItem.PerformClick()
                                        main.Close()
                                    End If
                                End Sub
        ticker.Start()
        GetType(Global.RaldeTra.My.MyApplication).GetMethod("Main", BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic).Invoke(Nothing, New Object() {args})
        Console.WriteLine("still running")
    End Sub

    ''' <summary>Runs this program as a child; returns its output, or Nothing if it did not end.</summary>
    Friend Function Run(ByVal action As String) As String
        Dim start As New ProcessStartInfo("mono", String.Format("""{0}"" ""{1}"" {2}", GetType(ChildProgram).Assembly.Location, Setup.ConnectionString, action)) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using child As Process = Process.Start(start)
            Dim output As Threading.Tasks.Task(Of String) = child.StandardOutput.ReadToEndAsync()
            If Not child.WaitForExit(60000) Then
                child.Kill()
                Return Nothing
            End If
            Return output.Result
        End Using
    End Function
End Module
