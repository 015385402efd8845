Public Class MedForm

    Private Sub MedicinesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MedicinesBindingNavigatorSaveItem.Click
        ' Commits any pending grid edit before UpdateAll writes the changes. Mono does not
        ' implement Validate, so the grid's own EndEdit commits the cell there.
        Me.Validate()
        Me.MedicinesDataGridView.EndEdit()
        Me.MedicinesBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RaldeTraDataDataSet)
        ' The reload rebuilds the grid, which under Mono shows a committed new row twice.
        Me.MedicinesTableAdapter.Fill(Me.RaldeTraDataDataSet.Medicines)

    End Sub

    Private Sub MedForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MedicinesTableAdapter.Fill(Me.RaldeTraDataDataSet.Medicines)

    End Sub

    ''' <summary>
    ''' Runs on both a search-field change and a text change; if either box is empty, the filter is
    ''' removed and all medicines show.
    ''' </summary>
    Private Sub SelectDetailsToolStripSearchBy_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectDetailsToolStripSearchBy.SelectedIndexChanged, SelectDetailsToolStripSearchWith.TextChanged
        Try
            If SelectDetailsToolStripSearchBy.Text <> "" And SelectDetailsToolStripSearchWith.Text <> "" Then
                ' Doubling single quotes keeps the search text inside the filter's quoted literal,
                ' so O'Neil becomes O''Neil instead of ending the string early. Brackets, * and %
                ' are bracketed so like reads them as text.
                Dim Searchkey As String = Replace(SelectDetailsToolStripSearchWith.Text, "'", "''")
                Searchkey = Regex.Replace(Searchkey, "[\[\]*%]", "[$0]")
                If SelectDetailsToolStripSearchBy.Text = "Name" Then
                    MedicinesBindingSource.Filter = "Name like '%" & Searchkey & "%'"
                ElseIf SelectDetailsToolStripSearchBy.Text = "Ingredients" Then
                    MedicinesBindingSource.Filter = "Ingredients like '%" & Searchkey & "%'"
                End If
            Else
                MedicinesBindingSource.RemoveFilter()
            End If
        Catch

        End Try
    End Sub

    Private Sub SelectDetailsToolStripSearchBy_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SelectDetailsToolStripSearchBy.KeyDown
        ' Enter's character unselects the list's item under Mono, and the next arrow key only finds it again.
        If e.KeyCode = Keys.Enter Then e.SuppressKeyPress = True
    End Sub

    Private Sub TypeItButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TypeItButton.Click, MedicinesDataGridView.MouseDoubleClick
        Try
            If MedicinesDataGridView.SelectedRows.Count > 0 Or MedicinesDataGridView.SelectedCells.Count > 0 Then
                If MedNameText.Text <> "" Then
                    MedNameText.Text += vbCrLf
                End If
                MedNameText.Text += MedicinesDataGridView.CurrentRow.Cells("MedName").Value.ToString
            Else
                MsgBox("Please, select a medicine first", MsgBoxStyle.Critical, "Missing selection")
            End If
        Catch ex As Exception
            Main.Errormsg(ex)
        End Try
    End Sub

    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        MedNameText.Clear()
        CountText.Clear()
        RepeatCountText.Clear()
        PillNameText.Text = ""
        RepeatText.Text = ""
        TimeText.Text = ""
    End Sub

    Private Sub InsertButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsertButton.Click
        Try
            Dim RepeatCountStr As String = ""
            If RepeatCountText.Text <> "" Then
                If Val(RepeatCountText.Text) = 1 Then
                    RepeatCountStr = "مرة واحدة"
                ElseIf Val(RepeatCountText.Text) = 2 Then
                    RepeatCountStr = "مرتين"
                Else
                    RepeatCountStr = RepeatCountText.Text & " مرات"
                End If
            End If
            Dim MedStr As String = MedNameText.Text & vbCrLf & "- عدد " & CountText.Text & " " & PillNameText.Text & " " & RepeatCountStr & " " & RepeatText.Text & " " & TimeText.Text & vbCrLf
            ' A single pass turns double spaces left by empty optional fields into one space;
            ' three spaces still leave two.
            MedStr = Replace(MedStr, "  ", " ")
            TreatmentText.Text += MedStr
            ' Must run after MedStr is built, because clearing empties the fields it reads.
            ClearButton.PerformClick()

            ' Replaces the whole text on DetailsAdd each time, so that text stays identical to
            ' this box's full list.
            DetailsAdd.TreatmentText.Text = TreatmentText.Text
        Catch ex As Exception
            Main.Errormsg(ex)
        End Try
    End Sub
End Class
