Namespace RaldeTraDataDataSetTableAdapters

    '''<summary>
    '''Saves the added, changed and deleted rows of the DataSet through the table adapters it is given.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True)> _
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        '''<summary>The order in which UpdateAll saves the kinds of change.</summary>
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property UpdateOrder() As UpdateOrderOption

        Public Property DetailsTableAdapter() As DetailsTableAdapter

        Public Property MedicinesTableAdapter() As MedicinesTableAdapter

        Public Property PatientsTableAdapter() As PatientsTableAdapter

        Public Property SelectDetailsTableAdapter() As SelectDetailsTableAdapter

        Public Property BackupDataSetBeforeUpdate() As Boolean

        '''<summary>
        '''Saves each set adapter's added, changed and deleted rows, in UpdateOrder, and returns how
        '''many rows were saved.
        '''</summary>
        Public Overridable Function UpdateAll(ByVal dataSet As RaldeTraDataDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = False) Then
                Return 0
            End If
            Dim states As Global.System.Data.DataViewRowState() = {Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.ModifiedCurrent, Global.System.Data.DataViewRowState.Deleted}
            If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                states = {Global.System.Data.DataViewRowState.ModifiedCurrent, Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.Deleted}
            End If
            Dim result As Integer = 0
            For Each state As Global.System.Data.DataViewRowState In states
                Dim rows As Global.System.Data.DataRow() = dataSet.Patients.Select(Nothing, Nothing, state)
                If (Not (Me.PatientsTableAdapter) Is Nothing) AndAlso rows.Length > 0 Then
                    result += Me.PatientsTableAdapter.Update(rows)
                End If
                rows = dataSet.Details.Select(Nothing, Nothing, state)
                If (Not (Me.DetailsTableAdapter) Is Nothing) AndAlso rows.Length > 0 Then
                    result += Me.DetailsTableAdapter.Update(rows)
                End If
                rows = dataSet.SelectDetails.Select(Nothing, Nothing, state)
                If (Not (Me.SelectDetailsTableAdapter) Is Nothing) AndAlso rows.Length > 0 Then
                    result += Me.SelectDetailsTableAdapter.Update(rows)
                End If
                rows = dataSet.Medicines.Select(Nothing, Nothing, state)
                If (Not (Me.MedicinesTableAdapter) Is Nothing) AndAlso rows.Length > 0 Then
                    result += Me.MedicinesTableAdapter.Update(rows)
                End If
            Next
            Return result
        End Function
    End Class

End Namespace
