' Shows the visit details of one patient, or of every patient, in a grid bound through
' SelectDetailsBindingSource to the SelectDetails table, which SelectDetailsTableAdapter1 fills
' for the patient code held in code. filltable sets that code and must run before adding works,
' because a code of zero makes the add handler refuse. Adding and editing open DetailsAdd modally
' and then reload both the Details and SelectDetails tables. Searches, column hiding and the three
' reports all act on the same binding source, so a report prints whatever the current filter and
' sort show. Several handlers change the grid's editing, keys and sorting only when Main.OnMono is
' True.
Imports System.ComponentModel
Imports Microsoft.Reporting.WinForms
Public Class DetailsForm

    ''' <summary>
    ''' Patient code that every refill passes to SelectDetailsTableAdapter1; filltable sets it, and
    ''' 0 means no single patient is chosen.
    ''' </summary>
    Public code As Integer

    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' An Integer in a condition is True when nonzero, so code 0, as left by filltable's
        ' all-patients branch, shows the message instead of opening the dialog.
        If code Then
            DetailsAdd.ShowDialog()
            ' The dialog may have written rows, so both tables are reloaded once it closes; the
            ' per-patient list is refilled for the same code.
            DetailsTableAdapter1.Fill(Me.RaldeTraDataDataSet.Details)
            SelectDetailsTableAdapter1.Fill(RaldeTraDataDataSet.SelectDetails, code)
            ' Main is raised first and this form second, so this form ends up on top.
            Main.BringToFront()
            BringToFront()
        Else
            MsgBox("Please, Specify a patient to add details to", MsgBoxStyle.Critical, "Unknown Patient")
        End If
    End Sub
    
    Private Sub PatientsBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PatientsBindingNavigatorSaveItem.Click
        Try
            ' Validate and the two EndEdit calls commit a cell still being typed into its row, so
            ' UpdateAll sees that row as changed.
            Me.Validate()
            ' Mono does not implement Validate, so the grid's own EndEdit commits the cell there.
            Me.SelectDetailsDataGridView.EndEdit()
            Me.SelectDetailsBindingSource.EndEdit()
            ' UpdateAll writes every changed table of the dataset; if it throws, the refills below
            ' are skipped and the error goes to Main.Errormsg.
            Me.TableAdapterManager1.UpdateAll(Me.RaldeTraDataDataSet)
            DetailsTableAdapter1.Fill(Me.RaldeTraDataDataSet.Details)
            SelectDetailsTableAdapter1.Fill(RaldeTraDataDataSet.SelectDetails, code)
            Main.BringToFront()
            BringToFront()
        Catch ex As Exception
            Main.Errormsg(ex)
        End Try
    End Sub

    Private Sub DetailsForm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Every shortcut goes through its button, and F1, F2 and F12 check Enabled first, so they
        ' do nothing while filltable has disabled adding or SelectionChanged has disabled editing
        ' and printing.
        If e.KeyCode = Keys.F5 Then
            RefreshButton.PerformClick()
        End If
        If e.KeyCode = Keys.F1 Then
            If BindingNavigatorAddNewItem.Enabled Then
                BindingNavigatorAddNewItem.PerformClick()
            End If
        End If
        If e.KeyCode = Keys.F2 Then
            If DetailsEditButton.Enabled Then
                DetailsEditButton.PerformClick()
            End If
        End If
        If e.KeyCode = Keys.F12 Then
            If PrescriptionToolStripMenuItem.Enabled Then
                PrescriptionToolStripMenuItem.PerformClick()
            End If
        End If
        ' Modifiers must equal Control exactly, so Ctrl+Shift+S does not save; this handler also
        ' receives keys from grid cell editors on Mono.
        If e.Modifiers = Keys.Control And e.KeyCode = Keys.S Then
            PatientsBindingNavigatorSaveItem.PerformClick()
        End If
        If e.Modifiers = Keys.Control And e.KeyCode = Keys.H Then
            SelectDetailsDataGridView.Focus()
        End If
        If e.Modifiers = Keys.Control And e.KeyCode = Keys.F Then
            SearchButton.PerformClick()
        End If
        If e.Modifiers = Keys.Control And e.KeyCode = Keys.P Then
            PrintDropDown.ShowDropDown()
        End If
    End Sub

    ''' <summary>
    ''' Runs after each fill, filter or row change, so the label sums only the rows the grid
    ''' currently shows.
    ''' </summary>
    Private Sub SelectDetailsBindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles SelectDetailsBindingSource.ListChanged
        Dim total As Decimal
        Try
            total = 0
            For i = 0 To SelectDetailsDataGridView.Rows.Count - 1
                ' Val reads a leading number with a dot decimal and stops at the first other
                ' character, so "12.50" adds 12.5 and an empty cell adds 0.
                total += Val(SelectDetailsDataGridView.Rows(i).Cells(DetailsTotalPriceColumn.Name).Value.ToString())
            Next
            ' N2 gives two decimals with group separators, for example 1234.5 becomes "1,234.50"
            ' under a culture that uses comma grouping.
            TotalPriceLabel.Text = "Total Price: " & total.ToString("N2")
        Catch
            ' Any exception, such as a cell whose Value is Nothing, shows 0 in place of a partial
            ' sum.
            TotalPriceLabel.Text = "Total Price: 0"
        End Try
    End Sub

    Private Sub DetailsForm_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' The search form's default instance is disposed with this form, so the next Show opens a
        ' fresh one.
        DetailsSearch.Dispose()
    End Sub

    Private Sub SearchButton_Click(sender As Object, e As EventArgs) Handles SearchButton.Click
        DetailsSearch.Show()
    End Sub

    Private Sub SelectDetailsToolStripSearchBy_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SelectDetailsToolStripSearchBy.SelectedIndexChanged, _
                                                                                                              SelectDetailsToolStripSearchWith.TextChanged
        Try
            ' Runs on each keystroke and each field change; the filter is rebuilt from both boxes,
            ' and when either box is empty it is removed so every row shows. Any error leaves the
            ' current filter unchanged without a message.
            If SelectDetailsToolStripSearchBy.Text <> "" And SelectDetailsToolStripSearchWith.Text <> "" Then
                ' Single quotes are doubled so the typed text stays one string literal in the
                ' filter expression, and brackets, * and % are bracketed so like reads them as text.
                Dim s As String = Replace(SelectDetailsToolStripSearchWith.Text, "'", "''")
                ' Worked example: typing O'Brien under Name gives Name like '%O''Brien%', and 50%
                ' gives '%50[%]%'.
                s = Regex.Replace(s, "[\[\]*%]", "[$0]")
                If SelectDetailsToolStripSearchBy.Text = "Code" Then
                    ' Numeric fields get an equality filter only when the text is numeric;
                    ' otherwise the previous filter stays in place.
                    If IsNumeric(SelectDetailsToolStripSearchWith.Text) Then
                        SelectDetailsBindingSource.Filter = "Code = '" & s & "'"
                    End If
                ElseIf SelectDetailsToolStripSearchBy.Text = "Name" Then
                    SelectDetailsBindingSource.Filter = "Name like '%" & s & "%'"
                ElseIf SelectDetailsToolStripSearchBy.Text = "Type" Then
                    SelectDetailsBindingSource.Filter = "Type like '%" & s & "%'"
                ElseIf SelectDetailsToolStripSearchBy.Text = "Complain" Then
                    SelectDetailsBindingSource.Filter = "Complain like '%" & s & "%'"
                ElseIf SelectDetailsToolStripSearchBy.Text = "Diagnostics" Then
                    SelectDetailsBindingSource.Filter = "Diagnostics like '%" & s & "%'"
                ElseIf SelectDetailsToolStripSearchBy.Text = "Lab Results" Then
                    ' Menu labels do not always match column names: Lab Results filters LabResult,
                    ' Supplies filters Addreason and Additional filters AddPrice.
                    SelectDetailsBindingSource.Filter = "LabResult like '%" & s & "%'"
                ElseIf SelectDetailsToolStripSearchBy.Text = "Image Results" Then
                    SelectDetailsBindingSource.Filter = "ImageResult like '%" & s & "%'"
                ElseIf SelectDetailsToolStripSearchBy.Text = "Treatment" Then
                    SelectDetailsBindingSource.Filter = "Treatment like '%" & s & "%'"
                ElseIf SelectDetailsToolStripSearchBy.Text = "Marital" Then
                    SelectDetailsBindingSource.Filter = "Marital like '%" & s & "%'"
                ElseIf SelectDetailsToolStripSearchBy.Text = "Examination" Then
                    SelectDetailsBindingSource.Filter = "Examination like '%" & s & "%'"
                ElseIf SelectDetailsToolStripSearchBy.Text = "Job" Then
                    SelectDetailsBindingSource.Filter = "Job like '%" & s & "%'"
                ElseIf SelectDetailsToolStripSearchBy.Text = "Supplies" Then
                    SelectDetailsBindingSource.Filter = "Addreason like '%" & s & "%'"
                ElseIf SelectDetailsToolStripSearchBy.Text = "Weight" Then
                    If IsNumeric(SelectDetailsToolStripSearchWith.Text) Then
                        SelectDetailsBindingSource.Filter = "Weight = '" & s & "'"
                    End If
                ElseIf SelectDetailsToolStripSearchBy.Text = "Height" Then
                    If IsNumeric(SelectDetailsToolStripSearchWith.Text) Then
                        SelectDetailsBindingSource.Filter = "Height = '" & s & "'"
                    End If
                ElseIf SelectDetailsToolStripSearchBy.Text = "Age" Then
                    If IsNumeric(SelectDetailsToolStripSearchWith.Text) Then
                        SelectDetailsBindingSource.Filter = "Age = '" & s & "'"
                    End If
                ElseIf SelectDetailsToolStripSearchBy.Text = "Price" Then
                    If IsNumeric(SelectDetailsToolStripSearchWith.Text) Then
                        SelectDetailsBindingSource.Filter = "Price = '" & s & "'"
                    End If
                ElseIf SelectDetailsToolStripSearchBy.Text = "Additional" Then
                    If IsNumeric(SelectDetailsToolStripSearchWith.Text) Then
                        SelectDetailsBindingSource.Filter = "AddPrice = '" & s & "'"
                    End If
                ElseIf SelectDetailsToolStripSearchBy.Text = "Discount" Then
                    If IsNumeric(SelectDetailsToolStripSearchWith.Text) Then
                        SelectDetailsBindingSource.Filter = "Discount = '" & s & "'"
                    End If
                ElseIf SelectDetailsToolStripSearchBy.Text = "Total Price" Then
                    If IsNumeric(SelectDetailsToolStripSearchWith.Text) Then
                        SelectDetailsBindingSource.Filter = "TotalPrice = '" & s & "'"
                    End If
                End If
            Else
                SelectDetailsBindingSource.RemoveFilter()
            End If
        Catch

        End Try

    End Sub

    Private Sub SelectDetailsToolStripSearchBy_KeyDown(sender As Object, e As KeyEventArgs) Handles SelectDetailsToolStripSearchBy.KeyDown
        ' Enter's character unselects the list's item under Mono, and the next arrow key only finds it again.
        If e.KeyCode = Keys.Enter Then e.SuppressKeyPress = True
    End Sub

    Private Sub RemoveFilterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RemoveFilterToolStripMenuItem.Click
        SelectDetailsBindingSource.RemoveFilter()
    End Sub

    Private Sub ShowTimeInBillDateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShowTimeInBillDateToolStripMenuItem.Click
        ' Toggles on the exact format string: date-only becomes date and time with the column
        ' widened from 90 to 150, and any other format goes back to date-only.
        If DetailsDateColumn.DefaultCellStyle.Format = "dd/MM/yyyy" Then
            DetailsDateColumn.DefaultCellStyle.Format = "dd/MM/yyyy HH:mm:ss"
            DetailsDateColumn.Width = 150
        Else
            DetailsDateColumn.DefaultCellStyle.Format = "dd/MM/yyyy"
            DetailsDateColumn.Width = 90
        End If
    End Sub

    Private Sub SellContextTypeThisButton_Click(sender As Object, e As EventArgs) Handles SellContextTypeThisButton.Click
        Try
            If SelectDetailsDataGridView.SelectedCells.Count = 1 Then
                ' Setting the search text raises TextChanged, so the grid is filtered at once by
                ' this value under the chosen field; a cell with no value throws and is reported.
                SelectDetailsToolStripSearchWith.Text = SelectDetailsDataGridView.CurrentCell.Value.ToString
            Else
                MsgBox("Please choose one cell !", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            Main.Errormsg(ex)
        End Try
    End Sub

    Private Sub SelectDetailsContextMenu_Opening(sender As Object, e As CancelEventArgs) Handles SelectDetailsContextMenu.Opening
        Try
            ' Enables copying only for exactly one selected cell, the same test the click handler
            ' applies.
            If SelectDetailsDataGridView.SelectedCells.Count() = 1 Then
                SellContextTypeThisButton.Enabled = True
            Else
                SellContextTypeThisButton.Enabled = False
            End If
        Catch

        End Try
    End Sub

    Private Sub HideToolStripMenuItem_DropDownOpening(sender As Object, e As EventArgs) Handles HideToolStripMenuItem.DropDownOpening
        ' Each item's text, with spaces removed, names a column; for example "Lab Results" looks
        ' up DetailsLabResultsColumn, and the item is checked while that column is hidden.
        For Each item As ToolStripMenuItem In HideToolStripMenuItem.DropDownItems
            If Not SelectDetailsDataGridView.Columns("Details" & Replace(item.Text, " ", "") & "Column").Visible Then
                item.Checked = True
            Else
                item.Checked = False
            End If
        Next

    End Sub

    Private Sub HideToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CodeToolStripMenuItem.Click, NameToolStripMenuItem.Click, DateToolStripMenuItem.Click, _
                                                                                      TypeToolStripMenuItem.Click, JobToolStripMenuItem.Click, MaritalToolStripMenuItem.Click, AgeToolStripMenuItem.Click, _
                                                                                      ComplainToolStripMenuItem.Click, UDHToolStripMenuItem.Click, WeightToolStripMenuItem.Click, HeightToolStripMenuItem.Click, _
                                                                                      ExaminationToolStripMenuItem.Click, LabResultsToolStripMenuItem.Click, ImageResultsToolStripMenuItem.Click, DiagnosticsToolStripMenuItem.Click, _
                                                                                      TreatmentToolStripMenuItem.Click, HistoryToolStripMenuItem.Click, ERTToolStripMenuItem.Click, EGCToolStripMenuItem.Click, _
                                                                                      USToolStripMenuItem.Click, PriceToolStripMenuItem.Click, TotalPriceToolStripMenuItem.Click
        Try
            ' sender.ToString gives the clicked item's text, mapped the same way, so "Total Price"
            ' toggles DetailsTotalPriceColumn between shown and hidden.
            SelectDetailsDataGridView.Columns("Details" & Replace(sender.ToString, " ", "") & "Column").Visible = Not (SelectDetailsDataGridView.Columns("Details" & Replace(sender.ToString, " ", "") & "Column").Visible)
        Catch ex As Exception
            Main.Errormsg(ex)
        End Try
    End Sub

    Private Sub RefreshButton_Click(sender As Object, e As EventArgs) Handles RefreshButton.Click
        ' The reload drops an open cell edit, which Mono's grid would write into another row.
        SelectDetailsDataGridView.CancelEdit()
        ' Reloads only the list for the current code; the Details table is not refilled here.
        SelectDetailsTableAdapter1.Fill(RaldeTraDataDataSet.SelectDetails, code)
    End Sub

    Private Sub PersonDetailsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PersonDetailsToolStripMenuItem.Click
        Try
            ' Reports is reused by every report, so earlier data sources are cleared before this
            ' one is added.
            Reports.Show()
            Reports.ReportViewer1.LocalReport.DataSources.Clear()
            Dim r As New ReportDataSource
            ' The data source name has to match the dataset name inside the report definition, or
            ' the report finds no data.
            r.Name = "RaldeTraReports"
            ' The binding source, not the table, is given, so the report follows the grid's
            ' current filter and sort.
            r.Value = SelectDetailsBindingSource
            Reports.ReportViewer1.LocalReport.DataSources.Add(r)
            ' Only this embedded report definition differs from the all-details report below.
            Reports.ReportViewer1.LocalReport.ReportEmbeddedResource = "RaldeTra.DetailsSingle.rdlc"
            ' Page settings are reset before rendering so the new report's own page setup is used.
            Reports.ReportViewer1.ResetPageSettings()
            Reports.ReportViewer1.RefreshReport()
            Reports.ReportViewer1.ZoomMode = ZoomMode.Percent
        Catch ex As Exception
            Main.Errormsg(ex)
        End Try
    End Sub

    Private Sub AllDetailsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AllDetailsToolStripMenuItem.Click
        Try
            Reports.Show()
            Reports.ReportViewer1.LocalReport.DataSources.Clear()
            Dim r As New ReportDataSource
            r.Name = "RaldeTraReports"
            r.Value = SelectDetailsBindingSource
            Reports.ReportViewer1.LocalReport.DataSources.Add(r)
            ' The same steps as the single-patient report, with the report definition that lists
            ' all details.
            Reports.ReportViewer1.LocalReport.ReportEmbeddedResource = "RaldeTra.DetailsAll.rdlc"
            Reports.ReportViewer1.ResetPageSettings()
            Reports.ReportViewer1.RefreshReport()
            Reports.ReportViewer1.ZoomMode = ZoomMode.Percent
        Catch ex As Exception
            Main.Errormsg(ex)
        End Try
    End Sub

    Private Sub DetailsEditButton_Click(sender As Object, e As EventArgs) Handles DetailsEditButton.Click
        ' Unlike adding, editing needs only a selection and no patient code, so it also works in
        ' all-patients mode.
        If SelectDetailsDataGridView.SelectedRows.Count > 0 Or _
           SelectDetailsDataGridView.SelectedCells.Count > 0 Then
            ' Tag holds "T" exactly while DetailsAdd is open from here and is set back to ""
            ' afterwards, so a flag read during the dialog tells an edit from an add.
            DetailsEditButton.Tag = "T"
            DetailsAdd.ShowDialog()
            DetailsEditButton.Tag = ""
            DetailsTableAdapter1.Fill(Me.RaldeTraDataDataSet.Details)
            SelectDetailsTableAdapter1.Fill(RaldeTraDataDataSet.SelectDetails, code)
            Main.BringToFront()
            BringToFront()
        Else
            MsgBox("Please, Specify a patient to edit details", MsgBoxStyle.Critical, "Unknown Patient")
        End If
    End Sub

    Private Sub SelectDetailsDataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectDetailsDataGridView.SelectionChanged
        ' These Enabled flags also gate the F2 and F12 shortcuts in DetailsForm_KeyDown.
        If SelectDetailsDataGridView.SelectedRows.Count > 0 Or _
           SelectDetailsDataGridView.SelectedCells.Count > 0 Then
            DetailsEditButton.Enabled = True
            PrescriptionToolStripMenuItem.Enabled = True
        Else
            DetailsEditButton.Enabled = False
            PrescriptionToolStripMenuItem.Enabled = False
        End If
    End Sub

    Private Sub PrescriptionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrescriptionToolStripMenuItem.Click
        Try
            Dim id As String
            If SelectDetailsDataGridView.SelectedRows.Count > 0 Or _
                SelectDetailsDataGridView.SelectedCells.Count > 0 Then
                ' Yes prints the last visit entered, No prints the current row's visit.
                If MessageBox.Show("Do you want to print the last treatment entered?" & vbNewLine & _
                                   "Click no if you want to print your current selected treatment", "Prescription", MessageBoxButtons.YesNo, _
                                   MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.No Then
                    ' With no current row this throws, and the error goes to Main.Errormsg.
                    id = SelectDetailsDataGridView.CurrentRow.Cells("DetailsIDColumn").Value.ToString
                Else
                    ' Yes takes the listed visit with the highest Id, the last one entered,
                    ' whatever the grid's sort.
                    id = RaldeTraDataDataSet.SelectDetails.Compute("Max(Id)", SelectDetailsBindingSource.Filter).ToString
                End If
            Else
                MsgBox("No selection has been found!", MsgBoxStyle.Critical, "Missing Selection")
                Return
            End If
            ' The filter narrows the binding source to one visit before it is handed to the
            ' report, so the prescription shows that row alone.
            Me.SelectDetailsBindingSource.Filter = "id = '" & id & "'"
            Reports.Show()
            Reports.ReportViewer1.LocalReport.DataSources.Clear()
            Dim r As New ReportDataSource
            r.Name = "RaldeTraReports"
            r.Value = SelectDetailsBindingSource
            Reports.ReportViewer1.LocalReport.DataSources.Add(r)
            Reports.ReportViewer1.LocalReport.ReportEmbeddedResource = "RaldeTra.Prescription.rdlc"
            Reports.ReportViewer1.ResetPageSettings()
            Reports.ReportViewer1.RefreshReport()
            Reports.ReportViewer1.ZoomMode = ZoomMode.Percent
            ' Clearing the filter also drops any search filter that was set before printing,
            ' leaving the grid unfiltered.
            Me.SelectDetailsBindingSource.RemoveFilter()
        Catch ex As Exception
            Main.Errormsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Mono's grid starts editing where .NET's does not: on a mouse press on the current cell and
    ''' on a Ctrl shortcut's letter, pressed or released. A list reset while it edits breaks its rows.
    ''' </summary>
    Private Sub SelectDetailsDataGridView_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles SelectDetailsDataGridView.CellBeginEdit
        ' On .NET OnMono is False, so the whole expression is False and editing always starts; on
        ' Mono it is cancelled only while a mouse button is down or Ctrl is held, so typing and F2
        ' still edit.
        e.Cancel = (MouseButtons <> MouseButtons.None Or ModifierKeys.HasFlag(Keys.Control)) And Main.OnMono
    End Sub

    Private Sub DetailsForm_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        ' On Mono every key release is marked handled while the grid has focus, so the release of
        ' a shortcut letter does not start an edit.
        e.Handled = SelectDetailsDataGridView.Focused And Main.OnMono
    End Sub

    Private Sub SelectDetailsDataGridView_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles SelectDetailsDataGridView.EditingControlShowing
        ' Mono's grid keeps the keys typed in a cell from KeyPreview; each new cell editor hands them on.
        If Main.OnMono Then AddHandler e.Control.KeyDown, AddressOf DetailsForm_KeyDown
    End Sub

    Private Sub SelectDetailsDataGridView_ControlRemoved(sender As Object, e As ControlEventArgs) Handles SelectDetailsDataGridView.ControlRemoved
        ' Mono's grid drops its cell editor when Escape cancels an edit, and the focus with it.
        If e.Control.Focused Then SelectDetailsDataGridView.Focus()
    End Sub

    ' Mono's grid sorts on a header click of any button, .NET's on the left one only: a middle
    ' click puts back the sort that was there before it.
    Dim headersort As String

    Private Sub SelectDetailsDataGridView_MouseDown(sender As Object, e As MouseEventArgs) Handles SelectDetailsDataGridView.MouseDown
        ' MouseDown fires before the header click is processed, so the sort saved here is the one
        ' in place before any sort the click may cause.
        headersort = SelectDetailsBindingSource.Sort
    End Sub

    Private Sub SelectDetailsDataGridView_ColumnHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles SelectDetailsDataGridView.ColumnHeaderMouseClick
        ' A middle click on a header hides that column, and the Hide menu can show it again; on
        ' Mono the saved sort is put back, and any error is ignored.
        If e.Button = System.Windows.Forms.MouseButtons.Middle Then
            Try
                SelectDetailsDataGridView.Columns(e.ColumnIndex).Visible = False
                If Main.OnMono Then SelectDetailsBindingSource.Sort = headersort
            Catch

            End Try
        End If
    End Sub

    ''' <summary>
    ''' With onepatient True the list loads patient patientcode and adding is allowed. With
    ''' onepatient False the list is filled for Nothing, code becomes 0 and Add new is disabled.
    ''' </summary>
    Public Sub filltable(ByVal patientcode As Integer, ByVal onepatient As Boolean)
        If onepatient Then
            ' code is set before the fill, because the fill and every later refill read it.
            code = patientcode
            SelectDetailsTableAdapter1.Fill(RaldeTraDataDataSet.SelectDetails, code)
            BindingNavigatorAddNewItem.Enabled = True
        Else
            SelectDetailsTableAdapter1.Fill(RaldeTraDataDataSet.SelectDetails, Nothing)
            ' Nothing assigns 0 to an Integer, which makes the add handler refuse, and disabling
            ' the button also blocks the F1 shortcut.
            code = Nothing
            BindingNavigatorAddNewItem.Enabled = False
        End If
    End Sub

End Class
