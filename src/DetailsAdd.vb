''' <summary>
''' Lets the user enter a new Details record for the patient whose code DetailsForm holds, or edit
''' the record selected in DetailsForm's grid, and writes it through DetailsForm's
''' DetailsTableAdapter1. On load, when the grid has a selection and DetailsEditButton's Tag is "T",
''' the form looks the selected record up in SelectDetails, fills every field from it and sets
''' AddButton's caption to "Edit". If the grid has a selection and the Tag is not "T", the caption
''' is set to "Add". AddButton_Click reads that caption to choose between Insert and Update. The
''' four price boxes keep TotalPriceText as their running sum, and Enter moves focus through the
''' fields in a fixed order that ends by clicking AddButton.
''' </summary>
Public Class DetailsAdd
    ''' <summary>
    ''' Holds the rows from the latest lookup. DetailsAdd_Load fills it from SelectDetails and
    ''' GetLastDataToolStripMenuItem_Click fills it from Details, and only row 0 is ever read.
    ''' </summary>
    Dim detailsrow As DataRow()
    Public id As Integer
    Private Sub DetailsAdd_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Because the form is disposed on close, the next use of My.Forms.DetailsAdd builds a
        ' fresh instance, so no field values or mode caption carry over from one opening to the
        ' next.
        Me.Dispose()
    End Sub
    Private Sub CurrentDateAndTimeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CurrentDateAndTimeToolStripMenuItem.Click
        ' Sets the visit date to the current local time, including the clock part.
        AddDate.Value = DateTime.Now
    End Sub
    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        ' Only controls placed directly on the form are reached, so boxes inside panels or group
        ' boxes keep their text. Rich text boxes are emptied, and plain text boxes get "0" so the
        ' later parse calls have a number to read.
        For Each ctrl As RichTextBox In Me.Controls.OfType(Of RichTextBox)()
            ctrl.Text = ""
        Next
        For Each ctrltext As TextBox In Me.Controls.OfType(Of TextBox)()
            ' Setting a price box to "0" fires its TextChanged handler, which recomputes
            ' TotalPriceText.
            ctrltext.Text = "0"
        Next
    End Sub
    'price must be in numbers
    Private Sub WeightText_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WeightText.KeyPress, HeightText.KeyPress, PriceText.KeyPress, EGCText.KeyPress, USText.KeyPress, ERTPrice.KeyPress
        ' Blocks every character outside codes 48 to 57, which are the digits 0 to 9. The next
        ' line lets Backspace (8) and the period (46) through again, so a value can be corrected
        ' and a decimal typed.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        If Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then e.Handled = False
    End Sub
    Private Sub GetLastDataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetLastDataToolStripMenuItem.Click
        Try
            ' Reloads Details from the database before the lookup, so rows saved since the last
            ' fill, including those added from this form, are included.
            My.Forms.DetailsForm.DetailsTableAdapter1.Fill(My.Forms.DetailsForm.RaldeTraDataDataSet.Details)
            ' Selects every Details row with the current patient's code, newest ExDate first, so
            ' row 0 is the latest visit. Example: with two visits whose ExDate values are d1 < d2,
            ' the d2 row is at index 0.
            detailsrow = My.Forms.DetailsForm.RaldeTraDataDataSet.Details.Select("Code = '" & My.Forms.DetailsForm.code & "'", "ExDate DESC")
            ' When the patient has no earlier visit, nothing is copied and the fields keep their
            ' current text.
            If detailsrow.Count > 0 Then
                ' SourceControl is the control that was right-clicked. If the menu was opened on
                ' the form itself, every field is copied from the last visit. If it was opened on
                ' one box, only that box's column is copied. The visit date is not copied in
                ' either case.
                If GetLastDataContext.SourceControl Is Me Then
                    ' Type is set before Price, so the price TypeText_TextChanged puts in is then
                    ' replaced by the stored one.
                    TypeText.Text = detailsrow(0).Item("Type").ToString
                    ComplainText.Text = detailsrow(0).Item("Complain").ToString
                    WeightText.Text = detailsrow(0).Item("Weight").ToString
                    HeightText.Text = detailsrow(0).Item("Height").ToString
                    DiagnosticsText.Text = detailsrow(0).Item("Diagnostics").ToString
                    LabText.Text = detailsrow(0).Item("LabResult").ToString
                    ImageText.Text = detailsrow(0).Item("ImageResult").ToString
                    TreatmentText.Text = detailsrow(0).Item("Treatment").ToString
                    PriceText.Text = detailsrow(0).Item("Price").ToString
                    ' The price boxes take HeartPrice, UltrasonicPrice and ertprice, and each
                    ' assignment fires that box's TextChanged, which recomputes the total as the
                    ' fields fill.
                    EGCText.Text = detailsrow(0).Item("HeartPrice").ToString
                    SuppliesText.Text = detailsrow(0).Item("Addreason").ToString
                    HistoryText.Text = detailsrow(0).Item("History").ToString
                    UDHText.Text = detailsrow(0).Item("prev_med").ToString
                    USText.Text = detailsrow(0).Item("UltrasonicPrice").ToString
                    ERTPrice.Text = detailsrow(0).Item("ertprice").ToString
                    ExaminationText.Text = detailsrow(0).Item("Examination").ToString
                ElseIf GetLastDataContext.SourceControl Is TypeText Then
                    ' Copying only Type also fires TypeText_TextChanged, which overwrites
                    ' PriceText with its fixed value.
                    TypeText.Text = detailsrow(0).Item("Type").ToString
                ElseIf GetLastDataContext.SourceControl Is ComplainText Then
                    ComplainText.Text = detailsrow(0).Item("Complain").ToString
                ElseIf GetLastDataContext.SourceControl Is WeightText Then
                    WeightText.Text = detailsrow(0).Item("Weight").ToString
                ElseIf GetLastDataContext.SourceControl Is HeightText Then
                    HeightText.Text = detailsrow(0).Item("Height").ToString
                ElseIf GetLastDataContext.SourceControl Is DiagnosticsText Then
                    DiagnosticsText.Text = detailsrow(0).Item("Diagnostics").ToString
                ElseIf GetLastDataContext.SourceControl Is LabText Then
                    LabText.Text = detailsrow(0).Item("LabResult").ToString
                ElseIf GetLastDataContext.SourceControl Is ImageText Then
                    ImageText.Text = detailsrow(0).Item("ImageResult").ToString
                ElseIf GetLastDataContext.SourceControl Is TreatmentText Then
                    TreatmentText.Text = detailsrow(0).Item("Treatment").ToString
                ElseIf GetLastDataContext.SourceControl Is PriceText Then
                    PriceText.Text = detailsrow(0).Item("Price").ToString
                ElseIf GetLastDataContext.SourceControl Is EGCText Then
                    EGCText.Text = detailsrow(0).Item("HeartPrice").ToString
                ElseIf GetLastDataContext.SourceControl Is USText Then
                    USText.Text = detailsrow(0).Item("UltrasonicPrice").ToString
                ElseIf GetLastDataContext.SourceControl Is ERTPrice Then
                    ERTPrice.Text = detailsrow(0).Item("ertprice").ToString
                ElseIf GetLastDataContext.SourceControl Is SuppliesText Then
                    SuppliesText.Text = detailsrow(0).Item("Addreason").ToString
                ElseIf GetLastDataContext.SourceControl Is HistoryText Then
                    HistoryText.Text = detailsrow(0).Item("History").ToString
                ElseIf GetLastDataContext.SourceControl Is ExaminationText Then
                    ExaminationText.Text = detailsrow(0).Item("Examination").ToString
                ElseIf GetLastDataContext.SourceControl Is UDHText Then
                    UDHText.Text = detailsrow(0).Item("prev_med").ToString
                End If
            End If
        Catch ex As Exception
            ' A failure during the fill or the select is reported through Main.Errormsg instead of
            ' being thrown, and fields already copied keep their new text.
            My.Forms.Main.Errormsg(ex)
        End Try
    End Sub
    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        Try
            ' The caption set in DetailsAdd_Load picks the path: "Add" inserts a new record, and
            ' any other caption updates the grid's current record.
            If AddButton.Text = "Add" Then
                ' Type is required. The handler returns before any box is changed or any database
                ' call is made.
                If TypeText.Text = "" Then MsgBox("Please, Specify the type first") : Exit Sub
                ' Empty plain text boxes become "0" so the Decimal.Parse and Val calls below have
                ' a number to read. The zeros stay in the boxes even if the user then answers No.
                For Each ctrl As TextBox In Me.Controls.OfType(Of TextBox)()
                    If ctrl.Text = "" Then ctrl.Text = "0"
                Next
                ' The total is the sum of the four price boxes. Example: Price 120, EGC 50, US 100
                ' and ERT 0 give 270, which is passed as the argument after Addreason.
                Dim totalprice As Decimal = (Decimal.Parse(PriceText.Text) + Decimal.Parse(EGCText.Text) + Decimal.Parse(USText.Text) + Decimal.Parse(ERTPrice.Text))
                Try
                    ' The trimmed treatment text is written back into the box, so the user sees
                    ' the same text that is stored.
                    TreatmentText.Text = Trim(TreatmentText.Text)
                Catch
                End Try
                ' Nothing is written unless the user answers Yes. On No, the form stays open with
                ' its values.
                If MessageBox.Show("You are about To add these details" & vbNewLine & _
                                   "Are you sure you want To proceed?", "Details", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then
                    ' Insert runs directly against the database through the adapter. The local
                    ' Details table is refilled only before the insert, so it does not yet hold
                    ' the new row afterwards.
                    My.Forms.DetailsForm.DetailsTableAdapter1.Fill(My.Forms.DetailsForm.RaldeTraDataDataSet.Details)
                    ' The argument order must match the adapter's Insert parameters. Here the
                    ' total sits between Addreason and History and the three extra prices come
                    ' last, which is not the order Update uses. Weight and height go through Val,
                    ' which reads the leading number and gives 0 when the text has none.
                    My.Forms.DetailsForm.DetailsTableAdapter1.Insert(My.Forms.DetailsForm.code, AddDate.Value _
                                                                  , Trim(TypeText.Text) _
                                                                  , Trim(ComplainText.Text) _
                                                                  , Val(WeightText.Text) _
                                                                  , Val(HeightText.Text) _
                                                                  , Trim(DiagnosticsText.Text) _
                                                                  , Trim(LabText.Text) _
                                                                  , Trim(ImageText.Text) _
                                                                  , Trim(TreatmentText.Text) _
                                                                  , Decimal.Parse(PriceText.Text) _
                                                                  , Trim(SuppliesText.Text) _
                                                                  , totalprice _
                                                                  , Trim(HistoryText.Text) _
                                                                  , Trim(ExaminationText.Text) _
                                                                  , Trim(UDHText.Text) _
                                                                  , Decimal.Parse(EGCText.Text) _
                                                                  , Decimal.Parse(USText.Text) _
                                                                  , Decimal.Parse(ERTPrice.Text))
                    MsgBox("Details were added successfully!", MsgBoxStyle.Information, "Details")
                    ' Closing fires FormClosed, which disposes this instance.
                    Me.Close()
                End If
            Else
                ' The edit path repeats the Type check and the zero-filling but computes no total,
                ' because Update takes no total argument.
                If TypeText.Text = "" Then MsgBox("Please, Specify the type first") : Exit Sub
                For Each ctrl As TextBox In Me.Controls.OfType(Of TextBox)()
                    If ctrl.Text = "" Then ctrl.Text = "0"
                Next
                If MessageBox.Show("You are about To edit these details" & vbNewLine & _
                                   "Are you sure you want To proceed?", "Details", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then
                    ' The first argument keeps the visit's own Code (code is 0 in the all-patients
                    ' list). The last argument is the DetailsIDColumn value of the grid's current row,
                    ' and it selects the record to change. The grid's current row must still be
                    ' the visit loaded in DetailsAdd_Load.
                    My.Forms.DetailsForm.DetailsTableAdapter1.Update(My.Forms.DetailsForm.SelectDetailsDataGridView.CurrentRow.Cells("DetailsCodeColumn").Value, AddDate.Value _
                                                                  , Trim(TypeText.Text) _
                                                                  , Trim(ComplainText.Text) _
                                                                  , Val(WeightText.Text) _
                                                                  , Val(HeightText.Text) _
                                                                  , Trim(DiagnosticsText.Text) _
                                                                  , Trim(LabText.Text) _
                                                                  , Trim(ImageText.Text) _
                                                                  , Trim(TreatmentText.Text) _
                                                                  , Decimal.Parse(PriceText.Text) _
                                                                  , Trim(SuppliesText.Text) _
                                                                  , Decimal.Parse(EGCText.Text) _
                                                                  , Decimal.Parse(USText.Text) _
                                                                  , Decimal.Parse(ERTPrice.Text) _
                                                                  , Trim(HistoryText.Text) _
                                                                  , Trim(ExaminationText.Text) _
                                                                  , Trim(UDHText.Text) _
                                                                  , My.Forms.DetailsForm.SelectDetailsDataGridView.CurrentRow.Cells("DetailsIDColumn").Value)
                    ' After a Yes, the message is shown and the form closes and is disposed, as on
                    ' the add path.
                    MsgBox("Details were Edited successfully!", MsgBoxStyle.Information, "Details")
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            My.Forms.Main.Errormsg(ex)
        End Try
    End Sub
    Private Sub TypeText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TypeText.TextChanged
        ' When Type equals this fixed text, Price is set to 150; any other text sets it to 0.
        ' Either way a price typed earlier is overwritten, and PriceText_TextChanged refreshes the
        ' total.
        If TypeText.Text = "زيارة" Then
            PriceText.Text = "150"
        Else
            PriceText.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Each of the four price handlers follows the same rule: when its own box is not empty, it
    ''' fills the other three with "0" if they are empty and sets TotalPriceText to the sum. Filling
    ''' a box fires that box's handler too. The chain ends because only empty boxes are written, and
    ''' every step computes the same sum.
    ''' </summary>
    Private Sub PriceText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PriceText.TextChanged
        Try
            ' An emptied box is skipped, so clearing Price leaves the previous total on screen
            ' until another price box changes.
            If PriceText.Text <> "" Then
                If EGCText.Text = "" Then EGCText.Text = "0"
                If USText.Text = "" Then USText.Text = "0"
                If ERTPrice.Text = "" Then ERTPrice.Text = "0"
                ' A value that does not parse, such as a lone period, raises an exception that is
                ' reported through Main.Errormsg, and the total keeps its old text.
                TotalPriceText.Text = (Decimal.Parse(PriceText.Text) + Decimal.Parse(EGCText.Text) + Decimal.Parse(USText.Text) + Decimal.Parse(ERTPrice.Text))
            End If
        Catch ex As Exception
            My.Forms.Main.Errormsg(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same rule as PriceText_TextChanged, with EGCText as the changed box.
    ''' </summary>
    Private Sub EGCText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EGCText.TextChanged
        Try
            If EGCText.Text <> "" Then
                If PriceText.Text = "" Then PriceText.Text = "0"
                If USText.Text = "" Then USText.Text = "0"
                If ERTPrice.Text = "" Then ERTPrice.Text = "0"
                TotalPriceText.Text = (Decimal.Parse(PriceText.Text) + Decimal.Parse(EGCText.Text) + Decimal.Parse(USText.Text) + Decimal.Parse(ERTPrice.Text))
            End If
        Catch ex As Exception
            My.Forms.Main.Errormsg(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Same rule as PriceText_TextChanged, with USText as the changed box.
    ''' </summary>
    Private Sub USText_TextChanged(sender As Object, e As EventArgs) Handles USText.TextChanged
        Try
            If USText.Text <> "" Then
                If PriceText.Text = "" Then PriceText.Text = "0"
                If EGCText.Text = "" Then EGCText.Text = "0"
                If ERTPrice.Text = "" Then ERTPrice.Text = "0"
                TotalPriceText.Text = (Decimal.Parse(PriceText.Text) + Decimal.Parse(EGCText.Text) + Decimal.Parse(USText.Text) + Decimal.Parse(ERTPrice.Text))
            End If
        Catch ex As Exception
            My.Forms.Main.Errormsg(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Same rule as PriceText_TextChanged, with ERTPrice as the changed box.
    ''' </summary>
    Private Sub ERTPrice_TextChanged(sender As Object, e As EventArgs) Handles ERTPrice.TextChanged
        Try
            If ERTPrice.Text <> "" Then
                If PriceText.Text = "" Then PriceText.Text = "0"
                If EGCText.Text = "" Then EGCText.Text = "0"
                If USText.Text = "" Then USText.Text = "0"
                TotalPriceText.Text = (Decimal.Parse(PriceText.Text) + Decimal.Parse(EGCText.Text) + Decimal.Parse(USText.Text) + Decimal.Parse(ERTPrice.Text))
            End If
        Catch ex As Exception
            My.Forms.Main.Errormsg(ex)
        End Try
    End Sub
    'Keydown and enter events
    Private Sub AddDate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles AddDate.KeyDown
        ' Enter moves focus in this order: AddDate, TypeText, ComplainText, HistoryText, UDHText,
        ' WeightText, HeightText, ExaminationText, LabText, ImageText, DiagnosticsText,
        ' TreatmentText, PriceText, EGCText, USText, SuppliesText and ERTPrice. Enter in ERTPrice
        ' clicks AddButton.
        If e.KeyCode = Keys.Enter Then
            TypeText.Focus()
        End If
    End Sub
    Private Sub TypeText_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TypeText.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Focus stays in TypeText while it is empty, which matches the check in
            ' AddButton_Click.
            If TypeText.Text <> "" Then ComplainText.Focus() Else MsgBox("Please, Specify the type!", MsgBoxStyle.Critical, "Type missing")
        End If
    End Sub
    Private Sub ComplainText_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComplainText.KeyDown
        ' Ctrl+Enter returns without handling, so the key goes on to the box itself. Plain Enter
        ' moves focus to the next field and its key press is suppressed, so it leaves no new line.
        ' The other multi-line boxes follow the same rule.
        If e.Modifiers = Keys.Control And e.KeyCode = Keys.Enter Then
            Exit Sub
        ElseIf e.KeyCode = Keys.Enter Then
            HistoryText.Focus()
            e.SuppressKeyPress = True
        End If
    End Sub
    Private Sub HistoryText_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles HistoryText.KeyDown
        If e.Modifiers = Keys.Control And e.KeyCode = Keys.Enter Then
            Exit Sub
        ElseIf e.KeyCode = Keys.Enter Then
            UDHText.Focus()
            e.SuppressKeyPress = True
        End If
    End Sub
    Private Sub UDHText_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles UDHText.KeyDown
        If e.Modifiers = Keys.Control And e.KeyCode = Keys.Enter Then
            Exit Sub
        ElseIf e.KeyCode = Keys.Enter Then
            WeightText.Focus()
            e.SuppressKeyPress = True
        End If
    End Sub
    Private Sub WeightText_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles WeightText.KeyDown
        ' In single-line boxes Enter only moves focus. The key press is not suppressed here,
        ' unlike in the multi-line boxes.
        If e.KeyCode = Keys.Enter Then
            HeightText.Focus()
        End If
    End Sub
    Private Sub HeightText_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles HeightText.KeyDown
        If e.KeyCode = Keys.Enter Then
            ExaminationText.Focus()
        End If
    End Sub
    Private Sub ExaminationText_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ExaminationText.KeyDown
        If e.Modifiers = Keys.Control And e.KeyCode = Keys.Enter Then
            Exit Sub
        ElseIf e.KeyCode = Keys.Enter Then
            LabText.Focus()
            e.SuppressKeyPress = True
        End If
    End Sub
    Private Sub LabText_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles LabText.KeyDown
        If e.Modifiers = Keys.Control And e.KeyCode = Keys.Enter Then
            Exit Sub
        ElseIf e.KeyCode = Keys.Enter Then
            ImageText.Focus()
            e.SuppressKeyPress = True
        End If
    End Sub
    Private Sub ImageText_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ImageText.KeyDown
        If e.Modifiers = Keys.Control And e.KeyCode = Keys.Enter Then
            Exit Sub
        ElseIf e.KeyCode = Keys.Enter Then
            DiagnosticsText.Focus()
            e.SuppressKeyPress = True
        End If
    End Sub
    Private Sub DiagnosticsText_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DiagnosticsText.KeyDown
        If e.Modifiers = Keys.Control And e.KeyCode = Keys.Enter Then
            Exit Sub
        ElseIf e.KeyCode = Keys.Enter Then
            TreatmentText.Focus()
            e.SuppressKeyPress = True
        End If
    End Sub
    Private Sub TreatmentText_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TreatmentText.KeyDown
        If e.Modifiers = Keys.Control And e.KeyCode = Keys.Enter Then
            Exit Sub
        ElseIf e.KeyCode = Keys.Enter Then
            PriceText.Focus()
            e.SuppressKeyPress = True
        End If
    End Sub
    Private Sub PriceText_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PriceText.KeyDown
        If e.KeyCode = Keys.Enter Then
            EGCText.Focus()
        End If
    End Sub
    Private Sub EGCText_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles EGCText.KeyDown
        If e.KeyCode = Keys.Enter Then
            USText.Focus()
        End If
    End Sub
    Private Sub USText_KeyDown(sender As Object, e As KeyEventArgs) Handles USText.KeyDown
        If e.KeyCode = Keys.Enter Then
            SuppliesText.Focus()
        End If
    End Sub
    Private Sub SuppliesText_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SuppliesText.KeyDown
        If e.Modifiers = Keys.Control And e.KeyCode = Keys.Enter Then
            Exit Sub
        ElseIf e.KeyCode = Keys.Enter Then
            ERTPrice.Focus()
            e.SuppressKeyPress = True
        End If
    End Sub
    Private Sub ERTPrice_KeyDown(sender As Object, e As KeyEventArgs) Handles ERTPrice.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter in the last field submits through AddButton, so the caption decides whether
            ' the record is added or edited.
            AddButton.PerformClick()
        End If
    End Sub
    Private Sub DetailsAdd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            ' The user is asked before the form closes. Closing disposes the form, so entries that
            ' were not saved are lost.
            If MessageBox.Show("Are you sure you want to close add form?", "Exit", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then Me.Close()
        End If
        If e.KeyCode = Keys.F1 Then
            ' F1 opens MedForm through MedButton and hands it the current treatment text.
            MedButton.PerformClick()
        End If
    End Sub


    Private Sub DetailsAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's TextBox shows its own edit menu while its ContextMenu is unset, and
        ' GetLastDataContext only once it is set to Nothing. On .NET it is Nothing already.
        For Each ctrltext As TextBox In Me.Controls.OfType(Of TextBox)()
            ctrltext.ContextMenu = Nothing
        Next
        ' The grid state decides the mode. With a selection and DetailsEditButton.Tag equal to
        ' "T", the form enters edit mode. With a selection and any other Tag, it enters add mode.
        ' With nothing selected, neither caption is set here.
        If My.Forms.DetailsForm.SelectDetailsDataGridView.SelectedRows.Count > 0 Or My.Forms.DetailsForm.SelectDetailsDataGridView.SelectedCells.Count > 0 Then
            If My.Forms.DetailsForm.DetailsEditButton.Tag = "T" Then
                ' Looks the current grid row up by its id in SelectDetails, which must already
                ' hold that record. If no row is found, the form shows a message and closes.
                detailsrow = My.Forms.DetailsForm.RaldeTraDataDataSet.SelectDetails.Select("id = '" & My.Forms.DetailsForm.SelectDetailsDataGridView.CurrentRow.Cells("DetailsIDColumn").Value & "'")
                If detailsrow.Count > 0 Then
                    Me.Text = "Edit"
                    AddButton.Text = "Edit"
                    ' ToString and the implicit conversion from String to Date both use the
                    ' current culture, so the stored date comes back as a Date.
                    AddDate.Value = detailsrow(0).Item("Exdate").ToString
                    TypeText.Text = detailsrow(0).Item("Type").ToString
                    ComplainText.Text = detailsrow(0).Item("Complain").ToString
                    WeightText.Text = detailsrow(0).Item("Weight").ToString
                    HeightText.Text = detailsrow(0).Item("Height").ToString
                    DiagnosticsText.Text = detailsrow(0).Item("Diagnostics").ToString
                    LabText.Text = detailsrow(0).Item("LabResult").ToString
                    ImageText.Text = detailsrow(0).Item("ImageResult").ToString
                    TreatmentText.Text = detailsrow(0).Item("Treatment").ToString
                    ' Price is set after TypeText, so the stored price replaces the one that
                    ' TypeText_TextChanged wrote.
                    PriceText.Text = detailsrow(0).Item("Price").ToString
                    EGCText.Text = detailsrow(0).Item("AddPrice").ToString
                    SuppliesText.Text = detailsrow(0).Item("Addreason").ToString
                    HistoryText.Text = detailsrow(0).Item("History").ToString
                    UDHText.Text = detailsrow(0).Item("prev_med").ToString
                    EGCText.Text = detailsrow(0).Item("HeartPrice").ToString
                    USText.Text = detailsrow(0).Item("UltrasonicPrice").ToString
                    ERTPrice.Text = detailsrow(0).Item("ertprice").ToString
                    ExaminationText.Text = detailsrow(0).Item("Examination").ToString
                Else : MsgBox("Please, make sure you saved before editing!") : Me.Close() : Exit Sub
                End If
            Else : Me.Text = "Add" : AddButton.Text = "Add"
            End If
        End If
    End Sub

    Private Sub MedButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MedButton.Click
        ' Shows the default MedForm instance and copies the treatment text into it. The copy goes
        ' one way only, from this form to MedForm.
        My.Forms.MedForm.Show()
        My.Forms.MedForm.TreatmentText.Text = TreatmentText.Text
    End Sub
End Class
