'''<summary>
'''The typed DataSet of the RaldeTra database: Patients, Details (the visits), SelectDetails (each
'''visit joined with its patient) and Medicines, with the columns that the forms and adapters name.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True)> _
Partial Public Class RaldeTraDataDataSet
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "RaldeTraDataDataSet"
        Me.Tables.Add(New PatientsDataTable())
        Me.Tables.Add(New DetailsDataTable())
        Me.Tables.Add(New SelectDetailsDataTable())
        Me.Tables.Add(New MedicinesDataTable())
    End Sub

    Public ReadOnly Property Patients() As PatientsDataTable
        Get
            Return CType(Me.Tables("Patients"), PatientsDataTable)
        End Get
    End Property

    Public ReadOnly Property Details() As DetailsDataTable
        Get
            Return CType(Me.Tables("Details"), DetailsDataTable)
        End Get
    End Property

    Public ReadOnly Property SelectDetails() As SelectDetailsDataTable
        Get
            Return CType(Me.Tables("SelectDetails"), SelectDetailsDataTable)
        End Get
    End Property

    Public ReadOnly Property Medicines() As MedicinesDataTable
        Get
            Return CType(Me.Tables("Medicines"), MedicinesDataTable)
        End Get
    End Property

    '''<summary>Adds the columns given as pairs of name and type.</summary>
    Private Shared Sub AddColumns(ByVal table As Global.System.Data.DataTable, ByVal ParamArray columns() As Object)
        For i As Integer = 0 To columns.Length - 1 Step 2
            table.Columns.Add(CStr(columns(i)), CType(columns(i + 1), Global.System.Type))
        Next
    End Sub

    Public Class PatientsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Patients")
            AddColumns(Me, "Code", GetType(Integer), "Name", GetType(String), "Gender", GetType(String), "MobileNum", GetType(String), _
                       "Job", GetType(String), "Marital", GetType(String), "Age", GetType(Integer), "Address", GetType(String))
            Me.Columns("Code").Unique = True
        End Sub

        '''<summary>
        '''Refuses a code that another patient holds as soon as it is entered, so that the grid reports
        '''it through its DataError while it commits the cell.
        '''</summary>
        Protected Overrides Sub OnColumnChanging(ByVal e As Global.System.Data.DataColumnChangeEventArgs)
            If e.Column.ColumnName = "Code" AndAlso Me.Rows.Cast(Of Global.System.Data.DataRow)().Any(Function(r) r IsNot e.Row AndAlso _
                    r.RowState <> Global.System.Data.DataRowState.Deleted AndAlso Convert.ToString(r("Code")) = Convert.ToString(e.ProposedValue)) Then
                Throw New Global.System.Data.ConstraintException("Column 'Code' is constrained to be unique.  Value '" & Convert.ToString(e.ProposedValue) & "' is already present.")
            End If
            MyBase.OnColumnChanging(e)
        End Sub
    End Class

    Public Class DetailsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Details")
            AddColumns(Me, "Id", GetType(Integer), "Code", GetType(Integer), "ExDate", GetType(Date), "Type", GetType(String), _
                       "Complain", GetType(String), "Weight", GetType(Decimal), "Height", GetType(Decimal), "Diagnostics", GetType(String), _
                       "LabResult", GetType(String), "ImageResult", GetType(String), "Treatment", GetType(String), "Price", GetType(Decimal), _
                       "Addreason", GetType(String), "TotalPrice", GetType(Decimal), "History", GetType(String), "Examination", GetType(String), _
                       "prev_med", GetType(String), "HeartPrice", GetType(Decimal), "UltrasonicPrice", GetType(Decimal), "ertprice", GetType(Decimal))
        End Sub
    End Class

    Public Class SelectDetailsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("SelectDetails")
            AddColumns(Me, "id", GetType(Integer), "Code", GetType(Integer), "Name", GetType(String), "Exdate", GetType(Date), _
                       "Type", GetType(String), "Job", GetType(String), "Marital", GetType(String), "Age", GetType(Integer), _
                       "Complain", GetType(String), "prev_med", GetType(String), "Weight", GetType(Decimal), "Height", GetType(Decimal), _
                       "Examination", GetType(String), "LabResult", GetType(String), "ImageResult", GetType(String), "Diagnostics", GetType(String), _
                       "Treatment", GetType(String), "History", GetType(String), "Addreason", GetType(String), "Price", GetType(Decimal), _
                       "AddPrice", GetType(Decimal), "Discount", GetType(Decimal), "TotalPrice", GetType(Decimal), "HeartPrice", GetType(Decimal), _
                       "UltrasonicPrice", GetType(Decimal), "ertprice", GetType(Decimal))
        End Sub
    End Class

    Public Class MedicinesDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Medicines")
            AddColumns(Me, "Id", GetType(Integer), "Name", GetType(String), "Ingredients", GetType(String))
        End Sub
    End Class
End Class
