' Builds a row filter for the binding source on DetailsForm from the search boxes on this form, so
' that form's grid shows only matching records. The search handler clears the old filter and then
' appends one condition per filled-in box, joining them with AND. The clear handler resets the
' boxes and removes the filter. The load handler and the menu shortcuts set the two date pickers
' to whole-day ranges. Those pickers are only used when the date check box is ticked.
Imports System
Imports System.Linq

Public Class DetailsSearch

#Region "Form Events"

    ''' <summary>
    ''' Releases the form's resources as soon as it is closed.
    ''' </summary>
    Private Sub DetailsSearch_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    'clear button click events
    Private Sub ABillClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ABillClearButton.Click

        'clearing the data search for normal bills
        For Each ctrltext As TextBox In Me.Controls.OfType(Of TextBox)()
            ' Each text box placed directly on the form is reset to its Tag, so Tag holds that
            ' box's default text. Boxes nested inside other containers are not reached by
            ' Me.Controls.
            ctrltext.Text = ctrltext.Tag
        Next
        Me.AType.Text = ""
        Me.ADateCheck.Checked = False
        ' Dropping the filter makes DetailsForm list every row again.
        DetailsForm.SelectDetailsBindingSource.RemoveFilter()

    End Sub

    'search button event
    Private Sub ABillSearchButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ABillSearchButton.Click
        Try
            ' CTxt is the joiner placed before each condition. It is empty until the first
            ' condition is written and " AND " after that, so the expression never starts with
            ' AND.
            Dim CTxt As String = ""
            ' Clearing first means each search replaces the previous filter instead of adding to
            ' it.
            DetailsForm.SelectDetailsBindingSource.RemoveFilter()
            If AName.Text <> "" Then
                ' The name box may hold several fragments separated by %, and every fragment must
                ' match. For example, "ab%cd" gives "Name like '%ab%' AND Name like '%cd%'", and
                ' empty pieces such as those from "%%" are skipped.
                Dim CNText() As String = Split(AName.Text, "%")
                For K = 0 To CNText.Count - 1
                    If CNText(K) <> "" Then
                        ' Doubling single quotes keeps a name like O'Neil inside the quoted filter
                        ' literal.
                        DetailsForm.SelectDetailsBindingSource.Filter &= CTxt & "Name like '%" & Replace(CNText(K), "'", "''") & "%'"
                        CTxt = " AND "
                    End If
                Next
            End If
            If Me.ADateCheck.Checked = True Then
                ' The range includes both ends and carries the pickers' times, so the defaults of
                ' 00:00:00 and 23:59:59 cover whole days.
                DetailsForm.SelectDetailsBindingSource.Filter &= CTxt & "Exdate >= #" & Me.ADateF.Value.ToString("yyyy/MM/dd") & " " & Me.ADateF.Value.ToString("HH:mm:ss") & "# AND Exdate <= #" & Me.ADateT.Value.ToString("yyyy/MM/dd") & " " & Me.ADateT.Value.ToString("HH:mm:ss") & "#"
                CTxt = " AND "
            End If
            If Me.AType.Text <> "" Then
                DetailsForm.SelectDetailsBindingSource.Filter &= CTxt & "Type like '%" & Replace(Me.AType.Text, "'", "''") & "%'"
                CTxt = " AND "
            End If
            If Me.AComplain.Text <> "" Then
                DetailsForm.SelectDetailsBindingSource.Filter &= CTxt & "Complain like '%" & Replace(Me.AComplain.Text, "'", "''") & "%'"
                CTxt = " AND "
            End If
            ' A numeric range is added only when both its lower and upper boxes are filled. A
            ' single bound is ignored.
            If Me.AWeightF.Text <> "" And Me.AWeightT.Text <> "" Then
                ' Val reads the leading number and gives 0 for text with none. For example, "12kg"
                ' becomes 12 and "abc" becomes 0.
                DetailsForm.SelectDetailsBindingSource.Filter &= CTxt & "Weight >= '" & Val(Replace(Me.AWeightF.Text, "'", "''")) & "' AND Weight <= '" & Val(Replace(Me.AWeightT.Text, "'", "''")) & "'"
                CTxt = " AND "
            End If

            If Me.AHeightF.Text <> "" And Me.AHeightT.Text <> "" Then
                DetailsForm.SelectDetailsBindingSource.Filter &= CTxt & "Height >= '" & Val(Replace(Me.AHeightF.Text, "'", "''")) & "' AND Height <= '" & Val(Replace(Me.AHeightT.Text, "'", "''")) & "'"
                CTxt = " AND "
            End If

            If Me.ADiagnostics.Text <> "" Then
                DetailsForm.SelectDetailsBindingSource.Filter &= CTxt & "Diagnostics like '%" & Replace(Me.ADiagnostics.Text, "'", "''") & "%'"
                CTxt = " AND "
            End If

            If Me.ALabResults.Text <> "" Then
                DetailsForm.SelectDetailsBindingSource.Filter &= CTxt & "LabResult like '%" & Replace(Me.ALabResults.Text, "'", "''") & "%'"
                CTxt = " AND "
            End If

            If Me.AImageResults.Text <> "" Then
                DetailsForm.SelectDetailsBindingSource.Filter &= CTxt & "ImageResult like '%" & Replace(Me.AImageResults.Text, "'", "''") & "%'"
                CTxt = " AND "
            End If

            If Me.ATreatment.Text <> "" Then
                DetailsForm.SelectDetailsBindingSource.Filter &= CTxt & "Treatment like '%" & Replace(Me.ATreatment.Text, "'", "''") & "%'"
                CTxt = " AND "
            End If

            If Me.APriceF.Text <> "" And Me.APriceT.Text <> "" Then
                DetailsForm.SelectDetailsBindingSource.Filter &= CTxt & "Price >= '" & Val(Replace(Me.APriceF.Text, "'", "''")) & "' AND Price <= '" & Val(Replace(Me.APriceT.Text, "'", "''")) & "'"
                CTxt = " AND "
            End If

            If Me.AAdditionalF.Text <> "" And Me.AAdditionalT.Text <> "" Then
                DetailsForm.SelectDetailsBindingSource.Filter &= CTxt & "AddPrice >= '" & Val(Replace(Me.AAdditionalF.Text, "'", "''")) & "' AND AddPrice <= '" & Val(Replace(Me.AAdditionalT.Text, "'", "''")) & "'"
                CTxt = " AND "
            End If

            If Me.ASupplies.Text <> "" Then
                DetailsForm.SelectDetailsBindingSource.Filter &= CTxt & "Addreason like '%" & Replace(Me.ASupplies.Text, "'", "''") & "%'"
                CTxt = " AND "
            End If

            If Me.ADiscountF.Text <> "" And Me.ADiscountT.Text <> "" Then
                DetailsForm.SelectDetailsBindingSource.Filter &= CTxt & "Discount >= '" & Val(Replace(Me.ADiscountF.Text, "'", "''")) & "' AND Discount <= '" & Val(Replace(Me.ADiscountT.Text, "'", "''")) & "'"
                CTxt = " AND "
            End If

            If Me.ATPF.Text <> "" And Me.ATPT.Text <> "" Then
                DetailsForm.SelectDetailsBindingSource.Filter &= CTxt & "TotalPrice >= '" & Val(Replace(Me.ATPF.Text, "'", "''")) & "' AND totalprice <= '" & Val(Replace(Me.ATPT.Text, "'", "''")) & "'"
                CTxt = " AND "
            End If

            If Me.AExam.Text <> "" Then
                DetailsForm.SelectDetailsBindingSource.Filter &= CTxt & "Examination like '%" & Replace(Me.AExam.Text, "'", "''") & "%'"
                CTxt = " AND "
            End If

            If Me.AAgeF.Text <> "" And Me.AAgeT.Text <> "" Then
                DetailsForm.SelectDetailsBindingSource.Filter &= CTxt & "Age >= '" & Val(Replace(Me.AAgeF.Text, "'", "''")) & "' AND Age <= '" & Val(Replace(Me.AAgeT.Text, "'", "''")) & "'"
                CTxt = " AND "
            End If

        Catch ex As Exception
            ' On any failure the error is passed to Main.Errormsg, and the partly built filter is
            ' removed so the grid is not left half filtered.
            Main.Errormsg(ex)
            DetailsForm.SelectDetailsBindingSource.RemoveFilter()
        End Try
    End Sub
#End Region

    Private Sub DetailsSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sets the start picker to midnight and the end picker to 23:59:59 of the dates they
        ' already show, so a search covers whole days.
        Me.ADateF.Value = New DateTime(Me.ADateF.Value.Year, Me.ADateF.Value.Month, Me.ADateF.Value.Day, 0, 0, 0)
        Me.ADateT.Value = New DateTime(Me.ADateT.Value.Year, Me.ADateT.Value.Month, Me.ADateT.Value.Day, 23, 59, 59)
    End Sub

    Private Sub CurrentDateAndTimeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentDateAndTimeToolStripMenuItem.Click
        ' Sets the range to today only, from midnight through 23:59:59.
        Me.ADateF.Value = New DateTime(DateTime.Now.Year, DateTime.Now.Month, DateTime.Now.Day, 0, 0, 0)
        Me.ADateT.Value = New DateTime(DateTime.Now.Year, DateTime.Now.Month, DateTime.Now.Day, 23, 59, 59)

    End Sub

    Private Sub LastWeekToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LastWeekToolStripMenuItem.Click
        ' Runs from midnight seven days ago through the end of today, which spans eight calendar
        ' days in total.
        Me.ADateF.Value = New DateTime(DateTime.Now.AddDays(-7).Year, DateTime.Now.AddDays(-7).Month, DateTime.Now.AddDays(-7).Day, 0, 0, 0)
        Me.ADateT.Value = New DateTime(DateTime.Now.Year, DateTime.Now.Month, DateTime.Now.Day, 23, 59, 59)
    End Sub

    Private Sub LastMonthToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LastMonthToolStripMenuItem.Click
        ' AddMonths clamps to the shorter month's last day. For example, from March 31 the range
        ' starts on the last day of February.
        Me.ADateF.Value = New DateTime(DateTime.Now.AddMonths(-1).Year, DateTime.Now.AddMonths(-1).Month, DateTime.Now.AddMonths(-1).Day, 0, 0, 0)
        Me.ADateT.Value = New DateTime(DateTime.Now.Year, DateTime.Now.Month, DateTime.Now.Day, 23, 59, 59)
    End Sub
End Class
