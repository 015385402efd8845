''' <summary>The visits window (DetailsForm) and the advanced search: jobs 9 to 14.</summary>
<TestFixture>
Public Class DetailsFormTests
    Private Details As Global.RaldeTra.DetailsForm
    Private Grid As DataGridView

    ''' <summary>Ali (1) has a visit on 1 December and one on 10 December; Mona (2) one on 5 December.</summary>
    <SetUp>
    Public Sub AddVisits()
        Db.Reset()
        Db.AddVisit(1, New Date(2026, 12, 1, 10, 0, 0), "Type", "زيارة", "Complain", "headache", "Weight", 70.5D, "Height", 175D, "Diagnostics", "flu", _
                    "LabResult", "cbc ok", "ImageResult", "xray clear", "Treatment", "rest", "Price", 150D, "AddPrice", 20D, "Addreason", "gauze", "Discount", 5D, _
                    "TotalPrice", 200D, "HeartPrice", 50D, "UltrasonicPrice", 0D, "ertprice", 0D, "History", "none", "Examination", "bp normal", "prev_med", "aspirin")
        Db.AddVisit(1, New Date(2026, 12, 10, 9, 0, 0), "Type", "مراجعة", "Complain", "cough", "Weight", 72D, "Height", 176D, "Diagnostics", "cold", _
                    "Treatment", "syrup", "Price", 0D, "AddPrice", 0D, "Discount", 0D, "TotalPrice", 30D, "HeartPrice", 0D, "UltrasonicPrice", 30D, "ertprice", 0D, _
                    "History", "flu before", "Examination", "chest clear", "prev_med", "none")
        Db.AddVisit(2, New Date(2026, 12, 5, 12, 0, 0), "Type", "زيارة", "Complain", "back pain", "Weight", 60D, "Height", 160D, "Price", 150D, "AddPrice", 0D, _
                    "Discount", 0D, "TotalPrice", 150D, "HeartPrice", 0D, "UltrasonicPrice", 0D, "ertprice", 0D)
        Dialogs.Answer()
        Details = OpenVisits(1)
        Grid = Details.SelectDetailsDataGridView
    End Sub

    <TearDown>
    Public Sub CloseWindows()
        CloseOthers()
    End Sub

    Private Function Complains() As String()
        Return Column(Grid, "DetailsComplainColumn")
    End Function

    Private Sub SelectVisit(ByVal complain As String)
        SelectCell(Grid, RowOf(Grid, "DetailsComplainColumn", complain), "DetailsComplainColumn")
    End Sub

    <Test>
    Public Sub AddNewVisitIsInsertedWithItsTotalPrice()
        Dim mode As String = Nothing
        Dialogs.Answer(Sub(f As Global.RaldeTra.DetailsAdd)
                           mode = f.AddButton.Text
                           f.TypeText.Text = "زيارة"
                           f.EGCText.Text = "50"
                           f.ComplainText.Text = "fever"
                           f.TreatmentText.Text = "don't drive"
                           f.AddButton.PerformClick()
                       End Sub, "Yes", "OK")
        Press(Details, Keys.F1)
        Assert.That(mode, [Is].EqualTo("Add"))
        Dim added As DataRow = Db.Query("SELECT Type, Complain, Treatment, Price, HeartPrice, TotalPrice FROM Details WHERE Code = 1 ORDER BY Id").Rows(2)
        Assert.That(added.ItemArray, [Is].EqualTo(New Object() {"زيارة", "fever", "don't drive", 150D, 50D, 200D}))
        Assert.That(Complains(), [Is].EqualTo({"headache", "cough", "fever"}))
        Dialogs.Check()
    End Sub

    <Test>
    Public Sub AddIsRefusedWithoutATypeOrWithoutAPatient()
        Dialogs.Answer(Sub(f As Global.RaldeTra.DetailsAdd)
                           f.TypeText.Text = ""
                           f.AddButton.PerformClick()
                           f.Close()
                       End Sub, "OK")
        Press(Details, Keys.F1)
        Assert.That(Dialogs.Seen.Last(), [Is].EqualTo("RaldeTra: Please, Specify the type first"))
        Assert.That(Db.Scalar("SELECT COUNT(*) FROM Details"), [Is].EqualTo(3))
        Details.Close()
        Dialogs.Answer("OK")
        Forms.DetailsForm.Show()
        Forms.DetailsForm.BindingNavigatorAddNewItem.PerformClick()
        Assert.That(Dialogs.Seen, [Is].EqualTo({"Unknown Patient: Please, Specify a patient to add details to"}))
    End Sub

    <Test>
    Public Sub EditLoadsTheVisitAndSavesItWithTheTotalRecomputed()
        Dim loaded As String = Nothing
        SelectVisit("headache")
        Dialogs.Answer(Sub(f As Global.RaldeTra.DetailsAdd)
                           loaded = String.Join("|", f.Text, f.TypeText.Text, f.ComplainText.Text, f.WeightText.Text, f.PriceText.Text, f.EGCText.Text, f.UDHText.Text)
                           f.PriceText.Text = "100"
                           f.HistoryText.Text = "mother's asthma"
                           f.AddButton.PerformClick()
                       End Sub, "Yes", "OK")
        Press(Details, Keys.F2)
        Assert.That(loaded, [Is].EqualTo("Edit|زيارة|headache|70.50|150.0000|50.0000|aspirin"))
        Assert.That(Db.Query("SELECT Price, TotalPrice, History FROM Details WHERE Complain = 'headache'").Rows(0).ItemArray, [Is].EqualTo(New Object() {100D, 150D, "mother's asthma"}))
        Assert.That(Column(Grid, "DetailsTotalPriceColumn"), [Is].EqualTo({"150.0000", "30.0000"}))
        ' From the all-patients list the visit keeps its patient, and the list stays whole.
        Press(Forms.Main, Keys.F2)
        SelectVisit("back pain")
        Dialogs.Answer(Sub(f As Global.RaldeTra.DetailsAdd)
                           f.PriceText.Text = "100"
                           f.AddButton.PerformClick()
                       End Sub, "Yes", "OK")
        Press(Details, Keys.F2)
        Assert.That(Db.Query("SELECT Code, TotalPrice FROM Details WHERE Complain = 'back pain'").Rows(0).ItemArray, [Is].EqualTo(New Object() {2, 100D}))
        Assert.That(Complains(), [Is].EqualTo({"headache", "cough", "back pain"}))
    End Sub

    <Test>
    Public Sub SaveWritesGridEditsAndDeletions()
        SelectVisit("headache")
        Dim visit As DataRowView = CType(Details.SelectDetailsBindingSource.Current, DataRowView)
        visit("Price") = 120D
        visit.EndEdit()
        SelectVisit("cough")
        Details.BindingNavigatorDeleteItem.PerformClick()
        SelectVisit("headache")
        Grid.BeginEdit(True)
        Grid.EditingControl.Text = "migraine"
        Press(Grid.EditingControl, Keys.Control Or Keys.S)
        Assert.That(Db.Query("SELECT Complain, TotalPrice FROM Details WHERE Code = 1").Rows.Cast(Of DataRow)().Select(Function(r) r.ItemArray), [Is].EqualTo({New Object() {"migraine", 170D}}))
        Assert.That(Complains(), [Is].EqualTo({"migraine"}))
        Assert.That(Details.RaldeTraDataDataSet.Details.Rows.Count, [Is].EqualTo(2))
    End Sub

    <Test>
    Public Sub SearchByEachFieldLeavesTheMatchingVisits()
        Press(Forms.Main, Keys.F2)
        Dim expected As New Dictionary(Of String, String()) From {
            {"Name|mona", {"back pain"}}, {"Type|مراجعة", {"cough"}}, {"Age|25", {"back pain"}}, {"Job|engin", {"headache", "cough"}},
            {"Marital|single", {"back pain"}}, {"Complain|cough", {"cough"}}, {"Examination|bp", {"headache"}}, {"Weight|70.5", {"headache"}},
            {"Height|176", {"cough"}}, {"Diagnostics|flu", {"headache"}}, {"Lab Results|cbc", {"headache"}}, {"Image Results|xray", {"headache"}},
            {"Treatment|syrup", {"cough"}}, {"Price|0", {"cough"}}, {"Additional|20", {"headache"}}, {"Supplies|gauze", {"headache"}},
            {"Discount|5", {"headache"}}, {"Total Price|30", {"cough"}}, {"Name|O'B", {"back pain"}}}
        For Each search As KeyValuePair(Of String, String()) In expected
            Details.SelectDetailsToolStripSearchBy.SelectedItem = search.Key.Split("|"c)(0)
            Details.SelectDetailsToolStripSearchWith.Text = search.Key.Split("|"c)(1)
            Assert.That(Complains(), [Is].EqualTo(search.Value), search.Key)
        Next
        Details.SelectDetailsToolStripSearchBy.SelectedItem = "Weight"
        Details.SelectDetailsToolStripSearchWith.Text = "72"
        Details.SelectDetailsToolStripSearchWith.Text = "72kg"
        Assert.That(Complains(), [Is].EqualTo({"cough"}), "non-numeric text keeps the previous filter")
        Details.SelectDetailsToolStripSearchWith.Text = ""
        Assert.That(Complains(), [Is].EqualTo({"headache", "cough", "back pain"}))
    End Sub

    <Test>
    Public Sub ViewOptionsHideColumnsTypeThisAndRefresh()
        Details.ShowTimeInBillDateToolStripMenuItem.PerformClick()
        Assert.That(Details.DetailsDateColumn.DefaultCellStyle.Format, [Is].EqualTo("dd/MM/yyyy HH:mm:ss"))
        Details.ShowTimeInBillDateToolStripMenuItem.PerformClick()
        Assert.That(Details.DetailsDateColumn.DefaultCellStyle.Format, [Is].EqualTo("dd/MM/yyyy"))
        Details.LabResultsToolStripMenuItem.PerformClick()
        Raise(Details.HideToolStripMenuItem, "OnDropDownShow", EventArgs.Empty)
        Assert.That(Details.DetailsLabResultsColumn.Visible, [Is].False)
        Assert.That(Details.LabResultsToolStripMenuItem.Checked And Not Details.TypeToolStripMenuItem.Checked, [Is].True)
        Details.LabResultsToolStripMenuItem.PerformClick()
        Assert.That(Details.DetailsLabResultsColumn.Visible, [Is].True)
        MiddleClickHeader(Grid, Details.DetailsComplainColumn.Index)
        Assert.That(Details.DetailsComplainColumn.Visible, [Is].False)
        Details.DetailsComplainColumn.Visible = True
        Assert.That(Complains(), [Is].EqualTo({"headache", "cough"}), "a middle click does not sort")
        Details.SelectDetailsToolStripSearchBy.SelectedItem = "Complain"
        SelectVisit("cough")
        Details.SellContextTypeThisButton.PerformClick()
        Assert.That(Complains(), [Is].EqualTo({"cough"}))
        Details.RemoveFilterToolStripMenuItem.PerformClick()
        Db.AddVisit(1, New Date(2026, 12, 12), "Type", "مراجعة", "Complain", "fever")
        Details.RefreshButton.PerformClick()
        Assert.That(Complains(), [Is].EqualTo({"headache", "cough", "fever"}))
        Press(Forms.Main, Keys.F2)
        Db.AddVisit(2, New Date(2026, 12, 13), "Type", "مراجعة", "Complain", "flu")
        Press(Details, Keys.F5)
        Assert.That(Complains(), [Is].EquivalentTo({"headache", "cough", "back pain", "fever", "flu"}), "F5 in the all-patients list")
    End Sub

    <Test>
    Public Sub AdvancedSearchFiltersByAnyMixOfFieldsAndClears()
        Press(Forms.Main, Keys.F2)
        Press(Details, Keys.Control Or Keys.F)
        Dim search As Global.RaldeTra.DetailsSearch = Forms.DetailsSearch
        search.AName.Text = "has%ali"
        search.ADateCheck.Checked = True
        search.ADateF.Value = New Date(2026, 12, 9)
        search.ADateT.Value = New Date(2026, 12, 11)
        search.ABillSearchButton.PerformClick()
        Assert.That(Complains(), [Is].EqualTo({"cough"}))
        search.APriceF.Text = "100"
        search.ABillSearchButton.PerformClick()
        Assert.That(Complains(), [Is].EqualTo({"cough"}), "a range needs both boxes")
        search.APriceT.Text = "200"
        search.ABillSearchButton.PerformClick()
        Assert.That(Complains(), [Is].Empty)
        search.ABillClearButton.PerformClick()
        Assert.That(Complains(), [Is].EqualTo({"headache", "cough", "back pain"}))
        Assert.That(search.APriceF.Text & "|" & search.APriceT.Text & "|" & search.AName.Text & "|" & search.ADateCheck.Checked, [Is].EqualTo("0|||False"))
        search.AType.Text = "زيارة"
        search.AAgeF.Text = "20"
        search.AAgeT.Text = "26"
        search.ABillSearchButton.PerformClick()
        Assert.That(Complains(), [Is].EqualTo({"back pain"}))
    End Sub

    <Test>
    Public Sub AdvancedSearchDateShortcuts()
        Press(Details, Keys.Control Or Keys.F)
        Dim search As Global.RaldeTra.DetailsSearch = Forms.DetailsSearch
        Dim lastSecond As Date = Date.Today.AddDays(1).AddSeconds(-1)
        search.CurrentDateAndTimeToolStripMenuItem.PerformClick()
        Assert.That({search.ADateF.Value, search.ADateT.Value}, [Is].EqualTo({Date.Today, lastSecond}))
        search.LastWeekToolStripMenuItem.PerformClick()
        Assert.That({search.ADateF.Value, search.ADateT.Value}, [Is].EqualTo({Date.Today.AddDays(-7), lastSecond}))
        search.LastMonthToolStripMenuItem.PerformClick()
        Assert.That({search.ADateF.Value, search.ADateT.Value}, [Is].EqualTo({Date.Today.AddMonths(-1), lastSecond}))
    End Sub

    <Test>
    Public Sub PrintShowsTheListedVisitsAndThePrescriptionOfOneVisit()
        Details.PersonDetailsToolStripMenuItem.PerformClick()
        Dim report As Microsoft.Reporting.WinForms.LocalReport = Forms.Reports.ReportViewer1.LocalReport
        Assert.That(report.ReportEmbeddedResource, [Is].EqualTo("RaldeTra.DetailsSingle.rdlc"))
        Assert.That(ReportRows().Length, [Is].EqualTo(2))
        Details.SelectDetailsToolStripSearchBy.SelectedItem = "Complain"
        Details.SelectDetailsToolStripSearchWith.Text = "cough"
        Details.AllDetailsToolStripMenuItem.PerformClick()
        Assert.That(report.ReportEmbeddedResource, [Is].EqualTo("RaldeTra.DetailsAll.rdlc"))
        Assert.That(ReportRows(), Has.Length.EqualTo(1).And.All.Contains(" | cough | "))
        Details.SelectDetailsToolStripSearchWith.Text = ""
        SelectVisit("headache")
        Dialogs.Answer("No")
        Press(Details, Keys.F12)
        Assert.That(report.ReportEmbeddedResource, [Is].EqualTo("RaldeTra.Prescription.rdlc"))
        Assert.That(ReportRows(), Has.Length.EqualTo(1).And.All.Contains(" | headache | "))
        Assert.That(Complains(), [Is].EqualTo({"headache", "cough"}), "the filter is cleared afterwards")
        ' The last visit entered, whatever the grid's sort.
        Grid.Sort(Grid.Columns("DetailsComplainColumn"), System.ComponentModel.ListSortDirection.Ascending)
        Dialogs.Answer("Yes")
        Press(Details, Keys.F12)
        Assert.That(ReportRows(), Has.Length.EqualTo(1).And.All.Contains(" | cough | "))
        Assert.That(Dialogs.Seen.Single(), Does.StartWith("Prescription: Do you want to print the last treatment entered?"))
    End Sub
End Class
