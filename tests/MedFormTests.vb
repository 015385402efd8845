''' <summary>The medicines window (MedForm), opened by F1 in DetailsAdd: jobs 17 and 18.</summary>
<TestFixture>
Public Class MedFormTests

    ''' <summary>
    ''' Each test starts with the three patients, the medicines Panadol then Brufen in Id order, and
    ''' DetailsForm open on patient 1's visits.
    ''' </summary>
    <SetUp>
    Public Sub AddMedicines()
        Db.Reset()
        Db.Query("INSERT INTO Medicines (Name, Ingredients) VALUES ('Panadol', 'paracetamol'); INSERT INTO Medicines (Name, Ingredients) VALUES ('Brufen', 'ibuprofen')")
        Dialogs.Answer()
        OpenVisits(1)
    End Sub

    <TearDown>
    Public Sub CloseWindows()
        CloseOthers()
    End Sub

    ''' <summary>Opens DetailsAdd, presses F1 there and runs the steps on both windows.</summary>
    Private Sub WithMedicines(ByVal steps As Action(Of Global.RaldeTra.DetailsAdd, Global.RaldeTra.MedForm))
        ' Queued before F1, since DetailsAdd opens modally and the press below returns only once
        ' this action has closed it.
        Dialogs.Answer(New Action(Of Form)(Sub(f)
                                               Dim add As Global.RaldeTra.DetailsAdd = CType(f, Global.RaldeTra.DetailsAdd)
                                               add.TreatmentText.Text = "rest"
                                               Press(add, Keys.F1)
                                               steps(add, Forms.MedForm)
                                               ' Closing DetailsAdd ends the modal loop that the F1
                                               ' press waits in.
                                               Forms.MedForm.Close()
                                               add.Close()
                                           End Sub))
        Press(Forms.DetailsForm, Keys.F1)
        ' Dialogs only stores what the steps throw, so this reports it; it also fails when
        ' DetailsAdd never opened and the answer stayed queued.
        Dialogs.Check()
    End Sub

    Private Shared Function Names(ByVal med As Global.RaldeTra.MedForm) As String
        Return String.Join(";", Column(med.MedicinesDataGridView, "MedName"))
    End Function

    <Test>
    Public Sub KeepsAndSearchesTheMedicines()
        Dim seen As New List(Of String)
        WithMedicines(Sub(add, med)
                          seen.Add(Names(med))
                          med.BindingNavigatorAddNewItem.PerformClick()
                          ' Row 2 follows Panadol and Brufen, so it is the new row.
                          med.MedicinesDataGridView.CurrentCell = med.MedicinesDataGridView.Rows(2).Cells("MedName")
                          Dim added As DataRowView = CType(med.MedicinesBindingSource.Current, DataRowView)
                          added("Name") = "Augmentin"
                          added("Ingredients") = "amoxicillin"
                          med.MedicinesBindingSource.EndEdit()
                          ' Row 1 is Brufen, which is deleted.
                          SelectCell(med.MedicinesDataGridView, 1, "MedName")
                          med.BindingNavigatorDeleteItem.PerformClick()
                          SelectCell(med.MedicinesDataGridView, 0, "MedIngredient")
                          ' The new ingredients are still uncommitted in the cell when Save is
                          ' clicked, yet the database check below shows them.
                          med.MedicinesDataGridView.BeginEdit(True)
                          med.MedicinesDataGridView.EditingControl.Text = "paracetamol 500"
                          med.MedicinesBindingNavigatorSaveItem.PerformClick()
                          seen.Add(Names(med))
                          med.SelectDetailsToolStripSearchBy.SelectedItem = "Ingredients"
                          ' "AMOX" finds Augmentin by its ingredients whatever the case.
                          med.SelectDetailsToolStripSearchWith.Text = "AMOX"
                          seen.Add(Names(med))
                          med.SelectDetailsToolStripSearchBy.SelectedItem = "Name"
                          med.SelectDetailsToolStripSearchWith.Text = "pana"
                          seen.Add(Names(med))
                          med.SelectDetailsToolStripSearchWith.Text = ""
                          seen.Add(Names(med))
                      End Sub)
        Assert.That(seen, [Is].EqualTo({"Panadol;Brufen", "Panadol;Augmentin", "Augmentin", "Panadol", "Panadol;Augmentin"}))
        Dim saved As DataTable = Db.Query("SELECT Name, Ingredients FROM Medicines ORDER BY Id")
        Assert.That(saved.Rows.Cast(Of DataRow)().Select(Function(r) r(0) & ":" & r(1)), [Is].EqualTo({"Panadol:paracetamol 500", "Augmentin:amoxicillin"}))
    End Sub

    <Test>
    Public Sub InsertAddsTheArabicLineToTheTreatmentOfBothWindows()
        Dim seen As New List(Of String)
        WithMedicines(Sub(add, med)
                          ' MedForm's treatment box starts with DetailsAdd's "rest".
                          seen.Add(med.TreatmentText.Text)
                          SelectCell(med.MedicinesDataGridView, 0, "MedName")
                          med.TypeItButton.PerformClick()
                          med.CountText.Text = "1"
                          med.PillNameText.Text = "قرص"
                          med.RepeatCountText.Text = "2"
                          med.RepeatText.Text = "يومياً"
                          med.TimeText.Text = "بعد الأكل"
                          med.InsertButton.PerformClick()
                          ' Carriage returns are removed so either line end compares the same.
                          seen.Add(med.TreatmentText.Text.Replace(vbCr, ""))
                          seen.Add(add.TreatmentText.Text.Replace(vbCr, ""))
                          ' Insert empties all five boxes.
                          seen.Add(med.MedNameText.Text & med.CountText.Text & med.RepeatCountText.Text & med.PillNameText.Text & med.TimeText.Text)
                      End Sub)
        ' The name line follows "rest" with no separator, the repeat count 2 is written as a word
        ' rather than a digit, and each line ends in a line feed.
        Dim line As String = "restPanadol" & vbLf & "- عدد 1 قرص مرتين يومياً بعد الأكل" & vbLf
        Assert.That(seen, [Is].EqualTo({"rest", line, line, ""}))
    End Sub

    <Test>
    Public Sub InsertWordsOneAndManyRepeatsAndLeavesOutEmptyFields()
        Dim seen As New List(Of String)
        WithMedicines(Sub(add, med)
                          med.TreatmentText.Text = ""
                          SelectCell(med.MedicinesDataGridView, 1, "MedName")
                          ' The double click adds Brufen's name as a line of its own, before Type
                          ' It copies it to the name box.
                          Raise(med.MedicinesDataGridView, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0))
                          med.TypeItButton.PerformClick()
                          ' With only the repeat count 1 filled in, the line has a double space
                          ' after the prefix and the repeat written as one word with no digit.
                          med.RepeatCountText.Text = "1"
                          med.InsertButton.PerformClick()
                          med.MedNameText.Text = "Panadol"
                          med.CountText.Text = "2"
                          ' A repeat count of 3 keeps its digit, followed by a word.
                          med.RepeatCountText.Text = "3"
                          med.InsertButton.PerformClick()
                          med.MedNameText.Text = "Zinc"
                          ' Insert emptied the other boxes, so Zinc's line is the prefix followed
                          ' by three spaces.
                          med.InsertButton.PerformClick()
                          ' The text ends in a line feed, so the split ends with an empty item.
                          seen.AddRange(med.TreatmentText.Text.Replace(vbCr, "").Split(ChrW(10)))
                          med.MedNameText.Text = "x"
                          med.ClearButton.PerformClick()
                          seen.Add(med.MedNameText.Text)
                      End Sub)
        Assert.That(seen, [Is].EqualTo({"Brufen", "Brufen", "- عدد  مرة واحدة ", "Panadol", "- عدد 2 3 مرات ", "Zinc", "- عدد   ", "", ""}))
    End Sub
End Class
