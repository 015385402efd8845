Imports System.IO

Imports Microsoft.Reporting.WinForms

Public Class Main

    ' True when Mono runs the program: the grids' handlers answer its Windows Forms differences.
    Friend Shared ReadOnly OnMono As Boolean = Type.GetType("Mono.Runtime") IsNot Nothing

    Sub Errormsg(ByVal ex As Exception)
        MsgBox("There was an error occured" & vbNewLine & ex.Message, MsgBoxStyle.Critical)
        ' MsgBox is modal, so the screenshot is taken only after the user closes the message.
        errorcapture()
        IO.File.AppendAllText(Application.StartupPath & "\Errors.txt", Date.Now.ToString("dd-MM-yyyy hh;mm;ss") & " : " & ex.Message & vbNewLine)
    End Sub

    Sub errorcapture()

        Try
            ' Create a bitmap of the form in memory
            Dim ar As Rectangle = Screen.PrimaryScreen.Bounds
            ' Only the part of the form that lies on the screen can be copied from it.
            ar.Intersect(Me.Bounds)
            Dim bitmap As New Bitmap(Me.Width, Me.Height, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
            Dim g As Graphics = Graphics.FromImage(bitmap)
            ' This copies screen pixels at the form's position, so any window lying over the form
            ' is captured too.
            g.CopyFromScreen(ar.X, ar.Y, 0, 0, ar.Size, CopyPixelOperation.SourceCopy)
            ' Save the bitmap to the desired path & file
            If My.Computer.FileSystem.DirectoryExists(Application.StartupPath & "\Errors\") = False Then
                Directory.CreateDirectory(Application.StartupPath & "\Errors\")
            End If

            ' The semicolons stand in for colons, which Windows file names cannot hold.
            bitmap.Save(Application.StartupPath & "/Errors/" & Date.Now.ToString("dd-MM-yyyy hh;mm;ss") & ".jpeg", System.Drawing.Imaging.ImageFormat.Jpeg)
            g.Dispose()
            bitmap.Dispose()
        Catch ex As Exception
            ' A failed capture is only logged here. Errormsg still goes on to write its own line.
            IO.File.AppendAllText(Application.StartupPath & "\Errors.txt", Date.Now.ToString("dd-MM-yyyy hh;mm;ss") & " : " & ex.Message & vbNewLine)
        End Try

    End Sub

    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PatientsTableAdapter.Fill(Me.RaldeTraDataDataSet.Patients)

    End Sub

    Private Sub PatientsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PatientsBindingNavigatorSaveItem.Click
        Try
            ' Validate commits the grid's open cell edit and EndEdit pushes the current row into
            ' the DataSet. Without both, the row being edited is not saved. Mono does not implement
            ' Validate, so the grid's own EndEdit commits the cell there.
            Me.Validate()
            Me.PatientsDataGridView.EndEdit()
            Me.PatientsBindingSource.EndEdit()
            ' Rebinds the grid once this is done: under Mono it shows a committed new row twice.
            BackgroundWorker1.RunWorkerAsync()
            Me.TableAdapterManager.UpdateAll(Me.RaldeTraDataDataSet)
        Catch ex As Exception
            Errormsg(ex)
        End Try


    End Sub

    Private Sub RefreshButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshButton.Click
        Try
            ' ClearBeforeFill is True, so this reload discards unsaved edits. The open cell's edit
            ' goes first, or Mono's grid writes it into another row.
            PatientsDataGridView.CancelEdit()
            Me.PatientsTableAdapter.Fill(Me.RaldeTraDataDataSet.Patients)
            Me.PatientsBindingSource.MoveLast()


        Catch ex As Exception
            Errormsg(ex)

        End Try


    End Sub

    Private Sub PatientsDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles PatientsDataGridView.DataError

        ' This stops the grid from throwing, marks the cell and reopens the edit so the user can
        ' correct it.
        e.ThrowException = False
        Dim s As DataGridView = CType(sender, DataGridView)
        s.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "The value is wrong"
        s.BeginEdit(False)
        MsgBox("Duplicated Code is not allowed", MsgBoxStyle.Critical, "Duplicated Code")

    End Sub

    Private Sub CurrentPatientToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CurrentPatientToolStripMenuItem.Click
        Try

            If PatientsDataGridView.SelectedRows.Count > 0 Or PatientsDataGridView.SelectedCells.Count > 0 Then
                DetailsForm.Show()
                ' A row with no code makes CInt throw, and the Catch reports it.
                DetailsForm.filltable(CInt(PatientsDataGridView.CurrentRow.Cells("PatientCodeColumn").Value), True)
                ' This clears a today-only filter left on the details view by a previous Current
                ' Day Report.
                DetailsForm.SelectDetailsBindingSource.RemoveFilter()
            End If
        Catch ex As Exception
            Errormsg(ex)
        End Try


    End Sub

    Private Sub AllPatientToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AllPatientToolStripMenuItem.Click
        Try
            If PatientsDataGridView.SelectedRows.Count > 0 Or PatientsDataGridView.SelectedCells.Count > 0 Then
                DetailsForm.Show()
                DetailsForm.filltable(CInt(PatientsDataGridView.CurrentRow.Cells("PatientCodeColumn").Value), False)
                DetailsForm.SelectDetailsBindingSource.RemoveFilter()
            End If
        Catch ex As Exception
            Errormsg(ex)

        End Try

    End Sub

    Private Sub PatientToolStripSearchBy_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PatientToolStripSearchWith.TextChanged, PatientToolStripSearchBy.SelectedIndexChanged
        Try
            ' Both the field and the text must be set. Clearing either one removes the filter. The
            ' handler runs on every keystroke and on every field change.
            If PatientToolStripSearchBy.Text <> "" And PatientToolStripSearchWith.Text <> "" Then
                Dim Searchkey As String
                ' Single quotes are doubled so a value with an apostrophe stays inside the quoted
                ' filter literal, and brackets, * and % are bracketed so like reads them as text.
                Searchkey = Replace(PatientToolStripSearchWith.Text, "'", "''")
                Searchkey = Regex.Replace(Searchkey, "[\[\]*%]", "[$0]")
                If PatientToolStripSearchBy.Text = "Code" Then
                    ' Non-numeric text for Code leaves the previous filter in place.
                    If IsNumeric(PatientToolStripSearchWith.Text) Then
                        PatientsBindingSource.Filter = "Code = '" & Searchkey & "'"
                    End If

                ElseIf PatientToolStripSearchBy.Text = "Name" Then
                    PatientsBindingSource.Filter = "Name like '%" & Searchkey & "%'"
                ElseIf PatientToolStripSearchBy.Text = "Gender" Then
                    PatientsBindingSource.Filter = "Gender like '%" & Searchkey & "%'"
                ElseIf PatientToolStripSearchBy.Text = "Mobile Number" Then
                    PatientsBindingSource.Filter = "MobileNum like '%" & Searchkey & "%'"
                ElseIf PatientToolStripSearchBy.Text = "Job" Then
                    PatientsBindingSource.Filter = "Job like '%" & Searchkey & "%'"
                ElseIf PatientToolStripSearchBy.Text = "Marital" Then
                    PatientsBindingSource.Filter = "Marital like '%" & Searchkey & "%'"
                ElseIf PatientToolStripSearchBy.Text = "Address" Then
                    PatientsBindingSource.Filter = "Address like '%" & Searchkey & "%'"
                ElseIf PatientToolStripSearchBy.Text = "History" Then
                    PatientsBindingSource.Filter = "History like '%" & Searchkey & "%'"
                ElseIf PatientToolStripSearchBy.Text = "Notes" Then
                    PatientsBindingSource.Filter = "Notes like '%" & Searchkey & "%'"
                End If
            Else
                PatientsBindingSource.RemoveFilter()
            End If
        Catch

        End Try

    End Sub

    Private Sub PatientToolStripSearchBy_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PatientToolStripSearchBy.KeyDown
        ' Enter's character unselects the list's item under Mono, and the next arrow key only finds it again.
        If e.KeyCode = Keys.Enter Then e.SuppressKeyPress = True
    End Sub

    Private Sub BindingNavigatorDeleteItem_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.EnabledChanged
        ' BindingNavigator disables Delete when there is no current row. This item follows it, and
        ' F1 checks it.
        CurrentPatientToolStripMenuItem.Enabled = BindingNavigatorDeleteItem.Enabled
    End Sub


    ''' <summary>
    ''' KeyPreview is True, so these shortcuts fire whichever control has focus.
    ''' </summary>
    Private Sub Main_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown


        If e.KeyCode = Keys.F5 Then
            RefreshButton.PerformClick()
        End If


        If e.KeyCode = Keys.F1 Then
            If CurrentPatientToolStripMenuItem.Enabled Then
                CurrentPatientToolStripMenuItem.PerformClick()
            End If
        End If
        If e.KeyCode = Keys.F2 Then
            AllPatientToolStripMenuItem.PerformClick()
        End If

        If e.KeyCode = Keys.Escape Then
            PatientsBindingSource.RemoveFilter()
        End If
        ' Modifiers must equal Control exactly, so Ctrl+Shift+S does not match.
        If e.Modifiers = Keys.Control And e.KeyCode = Keys.S Then
            PatientsBindingNavigatorSaveItem.PerformClick()

        End If


        If e.Modifiers = Keys.Control And e.KeyCode = Keys.H Then
            PatientsDataGridView.Focus()

        End If
        If e.Modifiers = Keys.Control And e.KeyCode = Keys.P Then
            PrintButton.PerformClick()

        End If


    End Sub


    ''' <summary>
    ''' End stops the whole process at once, including the details and report windows.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Under Mono, closing this window ends the program through Main_FormClosed.
        If OnMono Then Close()
        End
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        About.ShowDialog()
    End Sub

    Private Sub RemoveFilterToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RemoveFilterToolStripMenuItem.Click
        PatientsBindingSource.RemoveFilter()
    End Sub

    ''' <summary>
    ''' Closing this form ends the application even when other forms are open.
    ''' </summary>
    Private Sub Main_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Under Mono, End leaves the windows undisposed, and at the end of the process the
        ' finalizers of their tool strip boxes lay out tool strips whose fonts are already
        ' finalized, which ends the program with an exception. Disposed windows leave nothing to
        ' finalize. This window has left OpenForms by now.
        If OnMono Then
            For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray : f.Dispose() : Next
            Dispose()
        End If
        End
    End Sub

    Private Sub SellContextTypeThisButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SellContextTypeThisButton.Click

        Try
            ' Exactly one cell must be selected. Setting the text triggers the search handler
            ' through TextChanged.
            If PatientsDataGridView.SelectedCells.Count = 1 Then
                PatientToolStripSearchWith.Text = PatientsDataGridView.CurrentCell.Value.ToString

            Else
                MsgBox("Please choose one cell !", MsgBoxStyle.Critical)

            End If
        Catch ex As Exception
            Errormsg(ex)

        End Try

    End Sub

    Private Sub MainContextMenu_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MainContextMenu.Opening
        Try
            If PatientsDataGridView.SelectedCells.Count = 1 Then
                SellContextTypeThisButton.Enabled = True

            Else
                SellContextTypeThisButton.Enabled = False

            End If
        Catch
        End Try
    End Sub

    Private Sub PrintButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintButton.Click


        Try
            Reports.Show()
            ' Sources are cleared first so that repeated prints do not stack duplicate
            ' "RaldeTraReports" sources.
            Reports.ReportViewer1.LocalReport.DataSources.Clear()
            Dim RDS As New Microsoft.Reporting.WinForms.ReportDataSource
            ' This name must match the dataset name inside PatientsList.rdlc.
            RDS.Name = "RaldeTraReports"
            ' The binding source supplies its filtered view, so the report lists only rows
            ' matching the current search.
            RDS.Value = PatientsBindingSource
            Reports.ReportViewer1.LocalReport.DataSources.Add(RDS)
            Reports.ReportViewer1.LocalReport.ReportEmbeddedResource = "RaldeTra.PatientsList.rdlc"
            Reports.ReportViewer1.ResetPageSettings()
            Reports.ReportViewer1.RefreshReport()
            Reports.ReportViewer1.ZoomMode = ZoomMode.FullPage


        Catch ex As Exception
            Errormsg(ex)
        End Try
    End Sub


    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        PatientsDataGridView.DataSource = Nothing
        PatientsBindingSource.ResetBindings(False)
        PatientsDataGridView.DataSource = PatientsBindingSource
    End Sub

    ''' <summary>
    ''' Mono's grid starts editing where .NET's does not: on a mouse press on the current cell and
    ''' on a Ctrl shortcut's letter, pressed or released. A list reset while it edits breaks its rows.
    ''' </summary>
    Private Sub PatientsDataGridView_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles PatientsDataGridView.CellBeginEdit
        e.Cancel = (MouseButtons <> MouseButtons.None Or ModifierKeys.HasFlag(Keys.Control)) And OnMono
    End Sub

    Private Sub Main_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        e.Handled = PatientsDataGridView.Focused And OnMono
    End Sub

    Private Sub PatientsDataGridView_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles PatientsDataGridView.EditingControlShowing
        ' Mono's grid keeps the keys typed in a cell from KeyPreview; each new cell editor hands them on.
        If OnMono Then AddHandler e.Control.KeyDown, AddressOf Main_KeyDown
    End Sub

    Private Sub PatientsDataGridView_ControlRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.ControlEventArgs) Handles PatientsDataGridView.ControlRemoved
        ' Mono's grid drops its cell editor when Escape cancels an edit, and the focus with it.
        If e.Control.Focused Then PatientsDataGridView.Focus()
    End Sub

    ' Mono's grid sorts on a header click of any button, .NET's on the left one only: a middle
    ' click puts back the sort that was there before it.
    Dim headersort As String

    Private Sub PatientsDataGridView_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PatientsDataGridView.MouseDown
        headersort = PatientsBindingSource.Sort
    End Sub

    Private Sub PatientsDataGridView_ColumnHeaderMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles PatientsDataGridView.ColumnHeaderMouseClick
        If e.Button = System.Windows.Forms.MouseButtons.Middle Then
            Try
                PatientsDataGridView.Columns(e.ColumnIndex).Visible = False
                If OnMono Then PatientsBindingSource.Sort = headersort

            Catch
            End Try
        End If
    End Sub

    Private Sub CurrentDayReportToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CurrentDayReportToolStripMenuItem.Click
        Try

            If PatientsDataGridView.SelectedRows.Count > 0 Or PatientsDataGridView.SelectedCells.Count > 0 Then
                DetailsForm.Show()
                DetailsForm.filltable(CInt(PatientsDataGridView.CurrentRow.Cells("PatientCodeColumn").Value), False)
                ' Shows only today's visits, from midnight up to this moment. Invariant-culture
                ' yyyy/MM/dd is used so the #date# literal parses on any locale. At 14:30 the
                ' range is today 00:00:00 to 14:30:00, so a visit stamped later today is left out.
                DetailsForm.SelectDetailsBindingSource.Filter = "Exdate >= #" & Date.Today.ToString("yyyy/MM/dd", Globalization.CultureInfo.InvariantCulture) & " 00:00:00 # AND Exdate <= #" & Date.Now.ToString("yyyy/MM/dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture) & "#"
            End If
        Catch ex As Exception
            Errormsg(ex)
        End Try
    End Sub
End Class
