Namespace RaldeTraDataDataSetTableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save the patients.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True)> _
    Public Class PatientsTableAdapter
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
            Me._adapter.SelectCommand = New Global.System.Data.SqlClient.SqlCommand("SELECT Code, Name, Gender, MobileNum, Job, Marital, Age, Address FROM Patients ORDER BY Code", Me.Connection)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand("DELETE FROM Patients WHERE (Code = @Original_Code)", Me.Connection)
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Code", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "Code", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand("INSERT INTO Patients (Code, Name, Gender, MobileNum, Job, Marital, Age, Address)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "VALUES (@Code, @Name, @Gender, @MobileNum, @Job, @Marital, @Age, @Address)", Me.Connection)
            Me.AddRowParameters(Me._adapter.InsertCommand)
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand("UPDATE Patients SET Code = @Code, Name = @Name, Gender = @Gender, MobileNum = @MobileNum, Job = @Job, Marital = @Marital, Age = @Age, Address = @Address" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "WHERE (Code = @Original_Code)", Me.Connection)
            Me.AddRowParameters(Me._adapter.UpdateCommand)
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Code", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "Code", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        End Sub

        '''<summary>Adds the parameters that carry the current values of a patient row.</summary>
        Private Sub AddRowParameters(ByVal command As Global.System.Data.SqlClient.SqlCommand)
            For Each column As String In New String() {"Code", "Name", "Gender", "MobileNum", "Job", "Marital", "Age", "Address"}
                If column = "Code" Or column = "Age" Then
                    command.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@" & column, Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, column, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
                Else
                    command.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@" & column, Global.System.Data.SqlDbType.NVarChar, 2147483647, Global.System.Data.ParameterDirection.Input, 0, 0, column, Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
                End If
            Next
        End Sub

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.RaldeTra.My.MySettings.Default.RaldeTraDataConnectionString
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As RaldeTraDataDataSet.PatientsDataTable) As Integer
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
