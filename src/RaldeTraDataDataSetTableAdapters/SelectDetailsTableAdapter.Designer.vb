Namespace RaldeTraDataDataSetTableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve the visits joined with their patient,
    '''and to save the grid's edited and deleted visits back to Details.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True)> _
    Public Class SelectDetailsTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        Friend ReadOnly Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            ' A NULL code gives every patient's visits; the order of entry puts the last visit entered last.
            Me._adapter.SelectCommand = New Global.System.Data.SqlClient.SqlCommand("SELECT Details.Id AS id, Details.Code, Patients.Name, Details.ExDate AS Exdate, Details.Type, Patients.Job, Patients.Marital, Patients.Age, " & _
                "Details.Complain, Details.prev_med, Details.Weight, Details.Height, Details.Examination, Details.LabResult, Details.ImageResult, Details.Diagnostics, " & _
                "Details.Treatment, Details.History, Details.Addreason, Details.Price, Details.AddPrice, Details.Discount, Details.TotalPrice, Details.HeartPrice, " & _
                "Details.UltrasonicPrice, Details.ertprice" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "FROM Details INNER JOIN Patients ON Details.Code = Patients.Code" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "WHERE (@Code IS NULL OR Details.Code = @Code) ORDER BY Details.Id", Me.Connection)
            Me._adapter.SelectCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Code", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "Code", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand("DELETE FROM Details WHERE (Id = @Original_id)", Me.Connection)
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_id", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "id", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' As in DetailsTableAdapter.Update, the database recomputes the total from the four prices.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand("UPDATE Details SET ExDate = @Exdate, Type = @Type, Complain = @Complain, Weight = @Weight, Height = @Height, Diagnostics = @Diagnostics, " & _
                "LabResult = @LabResult, ImageResult = @ImageResult, Treatment = @Treatment, Price = @Price, Addreason = @Addreason, " & _
                "TotalPrice = @Price + @HeartPrice + @UltrasonicPrice + @ertprice, History = @History, Examination = @Examination, prev_med = @prev_med, " & _
                "HeartPrice = @HeartPrice, UltrasonicPrice = @UltrasonicPrice, ertprice = @ertprice" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "WHERE (Id = @Original_id)", Me.Connection)
            For Each column As String In New String() {"Type", "Complain", "Diagnostics", "LabResult", "ImageResult", "Treatment", "Addreason", "History", "Examination", "prev_med"}
                Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@" & column, Global.System.Data.SqlDbType.NVarChar, 2147483647, Global.System.Data.ParameterDirection.Input, 0, 0, column, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Next
            For Each column As String In New String() {"Price", "HeartPrice", "UltrasonicPrice", "ertprice"}
                Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@" & column, Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, column, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Next
            For Each column As String In New String() {"Weight", "Height"}
                Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@" & column, Global.System.Data.SqlDbType.[Decimal], 5, Global.System.Data.ParameterDirection.Input, 5, 2, column, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Next
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Exdate", Global.System.Data.SqlDbType.[DateTime], 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Exdate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_id", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "id", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        End Sub

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.RaldeTra.My.MySettings.Default.RaldeTraDataConnectionString
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As RaldeTraDataDataSet.SelectDetailsDataTable, ByVal Code As Global.System.Nullable(Of Integer)) As Integer
            ' 0, the code of the all-patients list (DetailsForm.code), gives every patient's visits as Nothing does.
            If (Code.GetValueOrDefault() <> 0) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Code.Value, Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class

End Namespace
