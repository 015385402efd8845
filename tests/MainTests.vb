Imports System.IO

''' <summary>The Patients window (Main): jobs 1 to 8.</summary>
<TestFixture>
Public Class MainTests
    Private Main As Global.RaldeTra.Main
    Private Grid As DataGridView

    ''' <summary>
    ''' Runs before each test on the single Main window shown at fixture setup, so each test starts
    ''' from the three patients of Db.Reset, no search filter and no queued dialog answers.
    ''' </summary>
    <SetUp>
    Public Sub Reload()
        Db.Reset()
        Main = Forms.Main
        Grid = Main.PatientsDataGridView
        Main.RemoveFilterToolStripMenuItem.PerformClick()
        Press(Main, Keys.F5)
        ' With no arguments this clears Seen, Failures and unused answers, so any dialog the test
        ' does not answer is just closed.
        Dialogs.Answer()
    End Sub

    <TearDown>
    Public Sub CloseWindows()
        CloseOthers()
    End Sub

    ''' <summary>
    ''' The column is chosen before the text is set; no Enter is pressed, and the tests read the
    ''' filtered list right after this returns.
    ''' </summary>
    Private Sub Search(ByVal by As String, ByVal text As String)
        Main.PatientToolStripSearchBy.SelectedItem = by
        Main.PatientToolStripSearchWith.Text = text
    End Sub

    Private Function Names() As String
        Return String.Join(";", Column(Grid, "PatientNameColumn"))
    End Function

    <Test>
    Public Sub StartListsThePatientsAndClosingMainEndsTheProgram()
        Dim output As String = ChildProgram.Run("close")
        Assert.That(output, [Is].Not.Null, "the program did not end")
        ' Equality with the names alone also shows that "still running" was never printed, so
        ' closing Main ended the process before the program's entry point returned.
        Assert.That(output.Trim(), [Is].EqualTo("Ali Hassan;Mona O'Brien;Sara Ali"))
    End Sub

    <Test>
    Public Sub ExitEndsTheProgram()
        ' No "still running" in the output means Exit ended the process before the entry point
        ' returned.
        Assert.That(ChildProgram.Run("exit"), [Is].Not.Null.And.Not.Contains("still running"))
    End Sub

    <Test>
    Public Sub AboutShowsTheNameAndVersion()
        Dim shown As String = Nothing
        ' About is modal, so the click below returns only after the ticker has run this action and
        ' OK has closed the window.
        Dialogs.Answer(Sub(f)
                           shown = CType(f, Global.RaldeTra.About).InfoLabel.Text
                           CType(f, Global.RaldeTra.About).OKButton.PerformClick()
                       End Sub)
        Main.AboutToolStripMenuItem.PerformClick()
        Assert.That(shown, [Is].EqualTo("RaldeTra" & vbNewLine & "Version 1.0.0.0"))
        Assert.That(Application.OpenForms.OfType(Of Global.RaldeTra.About)(), [Is].Empty)
    End Sub

    <Test>
    Public Sub SaveWritesAddedChangedAndDeletedPatients()
        Main.BindingNavigatorAddNewItem.PerformClick()
        Grid.CurrentCell = Grid.Rows(3).Cells("PatientCodeColumn")
        Dim added As DataRowView = CType(Main.PatientsBindingSource.Current, DataRowView)
        added("Code") = 4
        added("Name") = "Omar"
        Main.PatientsBindingSource.EndEdit()
        ' Position 1 is Mona (code 2), which is why code 2 is missing from the expected rows.
        Main.PatientsBindingSource.Position = 1
        Main.BindingNavigatorDeleteItem.PerformClick()
        ' A name still being typed in its cell when Ctrl+S comes is saved too.
        Grid.CurrentCell = Grid.Rows(0).Cells("PatientNameColumn")
        Grid.BeginEdit(True)
        Grid.EditingControl.Text = "Ali H."
        ' Ctrl+S reaches the editing control while "Ali H." is still uncommitted in the cell.
        Press(Grid.EditingControl, Keys.Control Or Keys.S)
        Dim rows As DataTable = Db.Query("SELECT Code, Name FROM Patients ORDER BY Code")
        Assert.That(rows.Rows.Cast(Of DataRow)().Select(Function(r) r("Code") & " " & r("Name")), [Is].EqualTo({"1 Ali H.", "3 Sara Ali", "4 Omar"}))
        Assert.That(Dialogs.Seen, [Is].Empty)
        ' The grid is checked only once BackgroundWorker1 is idle; DoEvents lets its completion
        ' run on this thread.
        Do While Main.BackgroundWorker1.IsBusy
            Application.DoEvents()
        Loop
        Assert.That(Names(), [Is].EqualTo("Ali H.;Sara Ali;Omar"), "the grid lists the saved patients once each")
    End Sub

    <Test>
    Public Sub DuplicatedCodeInTheGridShowsTheDuplicatedCodeMessage()
        ' Queued first, since the message opens when the current cell moves off the typed code and
        ' its OK must be clicked.
        Dialogs.Answer("OK")
        Main.BindingNavigatorAddNewItem.PerformClick()
        Grid.CurrentCell = Grid.Rows(3).Cells("PatientCodeColumn")
        Grid.BeginEdit(True)
        Grid.EditingControl.Text = "2"
        Grid.CurrentCell = Grid.Rows(0).Cells("PatientNameColumn")
        Application.DoEvents()
        Assert.That(Dialogs.Seen, [Is].EqualTo({"Duplicated Code: Duplicated Code is not allowed"}))
        Assert.That(Grid.Rows(3).Cells("PatientCodeColumn").ErrorText, [Is].EqualTo("The value is wrong"))
        ' Both edits are cancelled so the duplicate never reaches the table, leaving Mona's row
        ' alone with code 2.
        Grid.CancelEdit()
        Main.PatientsBindingSource.CancelEdit()
        Assert.That(Main.RaldeTraDataDataSet.Patients.Select("Code = 2").Length, [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub RefreshReloadsAndMovesToTheLastPatient()
        ' Patient 10 goes straight into the database after the grid was loaded, so only a reload
        ' can show it.
        Db.AddPatient(10, "Omar", "0133", "Nurse", "Single", 41)
        Dim unsaved As DataRowView = CType(Main.PatientsBindingSource(0), DataRowView)
        unsaved("Name") = "unsaved"
        unsaved.EndEdit()
        Grid.CurrentCell = Grid.Rows(0).Cells("PatientNameColumn")
        Grid.BeginEdit(True)
        Grid.EditingControl.Text = "typed"
        ' The expected names show that F5 dropped the unsaved change and the typed text and added
        ' Omar last, at position 3.
        Press(Grid.EditingControl, Keys.F5)
        Assert.That(Names(), [Is].EqualTo("Ali Hassan;Mona O'Brien;Sara Ali;Omar"))
        Assert.That(Main.PatientsBindingSource.Position, [Is].EqualTo(3))
    End Sub

    <Test>
    Public Sub SearchFiltersByCodeNameAndMobileNumber()
        Assert.That(Main.PatientToolStripSearchWith.Width, [Is].EqualTo(100), "the search box keeps its width")
        Dim enter As New KeyEventArgs(Keys.Enter)
        Raise(Main.PatientToolStripSearchBy, "OnKeyDown", enter)
        Assert.That(enter.SuppressKeyPress, "Enter's character would unselect the By item under Mono")
        Search("Code", "2")
        Assert.That(Names(), [Is].EqualTo("Mona O'Brien"))
        Search("Code", "2x")
        Assert.That(Names(), [Is].EqualTo("Mona O'Brien"), "non-numeric text keeps the previous filter")
        ' "ALI" matches both "Ali Hassan" and "Sara Ali", so case is ignored and the text may sit
        ' anywhere in the name.
        Search("Name", "ALI")
        Assert.That(Names(), [Is].EqualTo("Ali Hassan;Sara Ali"))
        Search("Name", "O'B")
        Assert.That(Names(), [Is].EqualTo("Mona O'Brien"))
        Search("Mobile Number", "012")
        Assert.That(Names(), [Is].EqualTo("Sara Ali"))
        Search("Mobile Number", "")
        Assert.That(Names(), [Is].EqualTo("Ali Hassan;Mona O'Brien;Sara Ali"))
        Search("Name", "Hassan")
        Press(Main, Keys.Escape)
        Assert.That(Names(), [Is].EqualTo("Ali Hassan;Mona O'Brien;Sara Ali"))
        Search("Name", "Hassan")
        Main.RemoveFilterToolStripMenuItem.PerformClick()
        Assert.That(Names(), [Is].EqualTo("Ali Hassan;Mona O'Brien;Sara Ali"))
    End Sub

    <Test>
    Public Sub TypeThisSearchesForOneCellAndMiddleClickHidesAColumn()
        Main.PatientToolStripSearchBy.SelectedItem = "Name"
        ' Row 2 is Sara; Type This copies the one selected cell's text into the search box, which
        ' then filters by Name.
        SelectCell(Grid, 2, "PatientNameColumn")
        Main.SellContextTypeThisButton.PerformClick()
        Assert.That(Main.PatientToolStripSearchWith.Text, [Is].EqualTo("Sara Ali"))
        Assert.That(Names(), [Is].EqualTo("Sara Ali"))
        Main.RemoveFilterToolStripMenuItem.PerformClick()
        ' With row 0's mobile cell selected too, the button refuses, and the queued OK closes its
        ' message.
        Grid.Rows(0).Cells("PatientMobileNumColumn").Selected = True
        Dialogs.Answer("OK")
        Main.SellContextTypeThisButton.PerformClick()
        Assert.That(Dialogs.Seen, [Is].EqualTo({"RaldeTra: Please choose one cell !"}))
        MiddleClickHeader(Grid, Main.PatientJobColumn.Index)
        Assert.That(Main.PatientJobColumn.Visible, [Is].False)
        Assert.That(Names(), [Is].EqualTo("Ali Hassan;Mona O'Brien;Sara Ali"), "a middle click does not sort")
        ' Reload does not restore columns on the shared Main, so the hidden column is shown again
        ' here.
        Main.PatientJobColumn.Visible = True
    End Sub

    <Test>
    Public Sub PrintShowsThePatientsThatTheSearchLeaves()
        Search("Name", "ali")
        ' Ctrl+P comes while "ali" filters the list, so the report gets those two rows; Male and
        ' Cairo are what Db.AddPatient always writes.
        Press(Main, Keys.Control Or Keys.P)
        Assert.That(Forms.Reports.ReportViewer1.LocalReport.ReportEmbeddedResource, [Is].EqualTo("RaldeTra.PatientsList.rdlc"))
        Assert.That(ReportRows(), [Is].EqualTo({"1 | Ali Hassan | Male | 0100 | Engineer | Married | 30 | Cairo", "3 | Sara Ali | Male | 0122 | Doctor | Widowed | 60 | Cairo"}))
    End Sub

    <Test>
    Public Sub VisitsOfTheCurrentPatientOfAllAndOfToday()
        ' Patient 1 gets a visit today and one yesterday, patient 2 one today, so each view below
        ' picks a different set.
        Db.AddVisit(1, Date.Now.AddSeconds(-2), "Type", "زيارة", "TotalPrice", 100D)
        Db.AddVisit(1, Date.Today.AddDays(-1), "Type", "مراجعة", "TotalPrice", 250.5D)
        Db.AddVisit(2, Date.Now.AddSeconds(-1), "Type", "زيارة", "TotalPrice", 40D)
        Dim details As Global.RaldeTra.DetailsForm = OpenVisits(1)
        Assert.That(Column(details.SelectDetailsDataGridView, "DetailsNameColumn"), [Is].EqualTo({"Ali Hassan", "Ali Hassan"}))
        Assert.That(details.TotalPriceLabel.Text, [Is].EqualTo("Total Price: 350.50"))
        ' F2 on Main lists every patient's visits, and that view disables DetailsForm's Add
        ' button.
        Press(Main, Keys.F2)
        Assert.That(Column(details.SelectDetailsDataGridView, "DetailsNameColumn"), [Is].EqualTo({"Ali Hassan", "Ali Hassan", "Mona O'Brien"}))
        Assert.That(details.BindingNavigatorAddNewItem.Enabled, [Is].False)
        Main.CurrentDayReportToolStripMenuItem.PerformClick()
        ' The day report keeps only today's visits, 100 + 40 = 140.00; the cell values carry four
        ' decimals while the label shows two.
        Assert.That(Column(details.SelectDetailsDataGridView, "DetailsTotalPriceColumn"), [Is].EqualTo({"100.0000", "40.0000"}))
        Assert.That(details.TotalPriceLabel.Text, [Is].EqualTo("Total Price: 140.00"))
    End Sub

    <Test>
    Public Sub ServerErrorIsShownAndLoggedWithAScreenshot()
        Dim folder As String = Application.StartupPath
        Dim started As Date = Date.Now.AddSeconds(-1)
        ' Code 9 is added behind the grid's back, so only the database rejects the new row given
        ' code 9 on save.
        Db.AddPatient(9, "Hidden", "0199", "Nurse", "Single", 20)
        ' The window reaches past the screen, as a maximized one does under a window manager.
        Main.WindowState = FormWindowState.Normal
        Main.Bounds = Rectangle.Inflate(Screen.PrimaryScreen.Bounds, 8, 8)
        Main.BindingNavigatorAddNewItem.PerformClick()
        Grid.CurrentCell = Grid.Rows(3).Cells("PatientCodeColumn")
        CType(Main.PatientsBindingSource.Current, DataRowView)("Code") = 9
        Main.PatientsBindingSource.EndEdit()
        Dialogs.Answer("OK")
        Main.PatientsBindingNavigatorSaveItem.PerformClick()
        Assert.That(Dialogs.Seen.Single(), Does.Contain("There was an error occured").And.Contain("UNIQUE constraint failed: Patients.Code"))
        Assert.That(File.ReadAllText(folder & "/Errors.txt"), Does.Contain(" : Abort due to constraint violation"))
        Dim shots As String() = Directory.GetFiles(folder & "/Errors", "*.jpeg").Where(Function(f) File.GetLastWriteTime(f) >= started).ToArray()
        ' Restored before the assertion so a failure cannot leave the shared Main in the inflated
        ' bounds.
        Main.WindowState = FormWindowState.Maximized
        Assert.That(shots, [Is].Not.Empty)
        For Each shot As String In shots
            File.Delete(shot)
        Next
    End Sub
End Class
