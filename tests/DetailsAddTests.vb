''' <summary>The add and edit dialog (DetailsAdd): jobs 15 and 16.</summary>
<TestFixture>
Public Class DetailsAddTests
    Private Details As Global.RaldeTra.DetailsForm

    <SetUp>
    Public Sub OpenVisitsOfAli()
        Db.Reset()
        Db.AddVisit(1, New Date(2026, 12, 1), "Type", "زيارة", "Complain", "headache", "Diagnostics", "flu", "Price", 150D, "HeartPrice", 50D, _
                    "UltrasonicPrice", 0D, "History", "none", "prev_med", "aspirin")
        Db.AddVisit(1, New Date(2026, 12, 10), "Type", "مراجعة", "Complain", "cough", "Diagnostics", "cold", "Price", 0D, "HeartPrice", 0D, _
                    "UltrasonicPrice", 30D, "History", "flu before", "prev_med", "none")
        Dialogs.Answer()
        Details = OpenVisits(1)
    End Sub

    <TearDown>
    Public Sub CloseWindows()
        CloseOthers()
    End Sub

    ''' <summary>Opens DetailsAdd in Add mode (F1) and runs the steps on it, then closes it.</summary>
    Private Sub OnAddDialog(ByVal steps As Action(Of Global.RaldeTra.DetailsAdd), ByVal ParamArray answers() As Object)
        Dim all As New List(Of Object) From {New Action(Of Form)(Sub(f)
                                                                      steps(CType(f, Global.RaldeTra.DetailsAdd))
                                                                      If Not f.IsDisposed Then f.Close()
                                                                  End Sub)}
        all.AddRange(answers)
        Dialogs.Answer(all.ToArray())
        Press(Details, Keys.F1)
        Dialogs.Check()
    End Sub

    <Test>
    Public Sub TypeSetsTheExaminationPriceAndTheTotalFollowsThePriceBoxes()
        Dim seen As New List(Of String)
        OnAddDialog(Sub(add)
                        add.TypeText.Text = "زيارة"
                        seen.Add(add.PriceText.Text & "=" & add.TotalPriceText.Text)
                        add.EGCText.Text = "50"
                        seen.Add(add.TotalPriceText.Text)
                        add.USText.Text = ""
                        seen.Add(add.TotalPriceText.Text)
                        add.ERTPrice.Text = "10"
                        seen.Add(add.USText.Text & "/" & add.TotalPriceText.Text)
                        add.TypeText.Text = "مراجعة"
                        seen.Add(add.PriceText.Text & "=" & add.TotalPriceText.Text)
                    End Sub)
        Assert.That(seen, [Is].EqualTo({"150=150", "200", "200", "0/210", "0=60"}))
    End Sub

    <Test>
    Public Sub PriceBoxesTakeDigitsOnly()
        Dim handled As New List(Of Boolean)
        OnAddDialog(Sub(add)
                        For Each key As Char In "5a-." & ChrW(8)
                            Dim e As New KeyPressEventArgs(key)
                            Raise(add.PriceText, "OnKeyPress", e)
                            handled.Add(e.Handled)
                        Next
                    End Sub)
        Assert.That(handled, [Is].EqualTo({False, True, True, False, False}))
    End Sub

    <Test>
    Public Sub ClearEnterEscapeAndCurrentDate()
        Dim seen As New List(Of String)
        OnAddDialog(Sub(add)
                        add.TypeText.Text = "زيارة"
                        add.ComplainText.Text = "x"
                        add.WeightText.Text = "70"
                        add.ClearButton.PerformClick()
                        seen.Add(add.TypeText.Text & "|" & add.ComplainText.Text & "|" & add.WeightText.Text & "|" & add.TotalPriceText.Text)
                        add.AddDate.Focus()
                        Press(add.AddDate, Keys.Enter)
                        seen.Add(add.ActiveControl.Name)
                        Press(add.TypeText, Keys.Enter)
                        seen.Add(add.ActiveControl.Name)
                        add.TypeText.Text = ""
                        Press(add.TypeText, Keys.Enter)
                        Dim enter As New KeyEventArgs(Keys.Enter), controlEnter As New KeyEventArgs(Keys.Control Or Keys.Enter)
                        Raise(add.ComplainText, "OnKeyDown", enter)
                        Raise(add.HistoryText, "OnKeyDown", controlEnter)
                        seen.Add(enter.SuppressKeyPress & "/" & controlEnter.SuppressKeyPress)
                        add.AddDate.Value = New Date(2020, 1, 1)
                        add.CurrentDateAndTimeToolStripMenuItem.PerformClick()
                        seen.Add(CStr(Math.Abs((add.AddDate.Value - Date.Now).TotalSeconds) < 5))
                        Press(add, Keys.Escape)
                        seen.Add(CStr(add.IsDisposed))
                        Press(add, Keys.Escape)
                        seen.Add(CStr(add.IsDisposed))
                    End Sub, "OK", "No", "Yes")
        Assert.That(seen, [Is].EqualTo({"زيارة||0|0", "TypeText", "ComplainText", "True/False", "True", "False", "True"}))
        Assert.That(Dialogs.Seen.Skip(1), [Is].EqualTo({"Type missing: Please, Specify the type!", "Exit: Are you sure you want to close add form?", "Exit: Are you sure you want to close add form?"}))
    End Sub

    <Test>
    Public Sub GetLastDataCopiesTheLatestVisitIntoAllFieldsOrOne()
        Dim seen As New List(Of String)
        OnAddDialog(Sub(add)
                        OpenContextMenu(add)
                        add.GetLastDataToolStripMenuItem.PerformClick()
                        add.GetLastDataContext.Close()
                        seen.Add(String.Join("|", add.TypeText.Text, add.ComplainText.Text, add.DiagnosticsText.Text, add.PriceText.Text, add.USText.Text, add.HistoryText.Text, add.UDHText.Text))
                        add.ComplainText.Text = ""
                        add.DiagnosticsText.Text = "kept"
                        OpenContextMenu(add.ComplainText)
                        add.GetLastDataToolStripMenuItem.PerformClick()
                        add.GetLastDataContext.Close()
                        seen.Add(add.ComplainText.Text & "|" & add.DiagnosticsText.Text)
                        add.USText.Text = "0"
                        OpenContextMenu(add.USText)
                        add.GetLastDataToolStripMenuItem.PerformClick()
                        add.GetLastDataContext.Close()
                        seen.Add(add.USText.Text & "|" & add.DiagnosticsText.Text)
                    End Sub)
        Assert.That(seen, [Is].EqualTo({"مراجعة|cough|cold|0.0000|30.0000|flu before|none", "cough|kept", "30.0000|kept"}))
    End Sub
End Class
