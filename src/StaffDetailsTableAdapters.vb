' The TableAdapters that the forms declare: each fills its typed table with the columns of that
' table, read from the database table of the same name through My.Settings' connection string.
Public MustInherit Class StaffDetailsTableAdapter
    Inherits System.ComponentModel.Component

    Public Property ClearBeforeFill As Boolean = True

    Protected Function FillTable(ByVal dataTable As DataTable) As Integer
        If ClearBeforeFill Then dataTable.Clear()
        Dim columns As New List(Of String)
        For Each column As DataColumn In dataTable.Columns
            columns.Add("[" & column.ColumnName & "]")
        Next
        Dim connection As New System.Data.OleDb.OleDbConnection(My.Settings.StaffDetailsConnectionString)
        Dim adapter As New System.Data.OleDb.OleDbDataAdapter("select " & String.Join(", ", columns) & " from [" & dataTable.TableName & "]", connection)
        Return adapter.Fill(dataTable)
    End Function
End Class

Namespace StaffDetailsDataSet3TableAdapters
    Public Class ServiceTableAdapter
        Inherits StaffDetailsTableAdapter

        Public Function Fill(ByVal dataTable As StaffDetailsDataSet3.ServiceDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class
End Namespace

Namespace StaffDetailsDataSet4TableAdapters
    Public Class PersonalTableAdapter
        Inherits StaffDetailsTableAdapter

        Public Function Fill(ByVal dataTable As StaffDetailsDataSet4.PersonalDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class
End Namespace

Namespace StaffDetailsDataSet5TableAdapters
    Public Class PersonalTableAdapter
        Inherits StaffDetailsTableAdapter

        Public Function Fill(ByVal dataTable As StaffDetailsDataSet5.PersonalDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class
End Namespace

Namespace StaffDetailsDataSet6TableAdapters
    Public Class FamilyTableAdapter
        Inherits StaffDetailsTableAdapter

        Public Function Fill(ByVal dataTable As StaffDetailsDataSet6.FamilyDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class
End Namespace

Namespace StaffDetailsDataSet7TableAdapters
    Public Class OfficialTableAdapter
        Inherits StaffDetailsTableAdapter

        Public Function Fill(ByVal dataTable As StaffDetailsDataSet7.OfficialDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class
End Namespace

Namespace StaffDetailsDataSet10TableAdapters
    Public Class DeductionsTableAdapter
        Inherits StaffDetailsTableAdapter

        Public Function Fill(ByVal dataTable As StaffDetailsDataSet10.DeductionsDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class
End Namespace

Namespace StaffDetailsDataSet12TableAdapters
    Public Class DeductionsTableAdapter
        Inherits StaffDetailsTableAdapter

        Public Function Fill(ByVal dataTable As StaffDetailsDataSet12.DeductionsDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class
End Namespace

Namespace StaffDetailsDataSet13TableAdapters
    Public Class DeductionsTableAdapter
        Inherits StaffDetailsTableAdapter

        Public Function Fill(ByVal dataTable As StaffDetailsDataSet13.DeductionsDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class
End Namespace

Namespace StaffDetailsDataSet14TableAdapters
    Public Class DaRatesTableAdapter
        Inherits StaffDetailsTableAdapter

        Public Function Fill(ByVal dataTable As StaffDetailsDataSet14.DaRatesDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class
End Namespace

Namespace StaffDetailsDataSet23TableAdapters
    Public Class BillDetailsTableAdapter
        Inherits StaffDetailsTableAdapter

        Public Function Fill(ByVal dataTable As StaffDetailsDataSet23.BillDetailsDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class
End Namespace

Namespace StaffDetailsDataSet24TableAdapters
    Public Class BillDetailsTableAdapter
        Inherits StaffDetailsTableAdapter

        Public Function Fill(ByVal dataTable As StaffDetailsDataSet24.BillDetailsDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class
End Namespace

Namespace StaffDetailsDataSet2TableAdapters
    Public Class NewStaffTableAdapter
        Inherits StaffDetailsTableAdapter

        ' This typed table names the key column SlNo; the database and the forms' own queries
        ' name it Id.
        Public Function Fill(ByVal dataTable As StaffDetailsDataSet2.NewStaffDataTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            Dim adapter As New System.Data.OleDb.OleDbDataAdapter("select [Id] as [SlNo], [Name], [Designation] from [NewStaff]", New System.Data.OleDb.OleDbConnection(My.Settings.StaffDetailsConnectionString))
            Return adapter.Fill(dataTable)
        End Function
    End Class

    Public Class PersonalTableAdapter
        Inherits StaffDetailsTableAdapter

        Public Function Fill(ByVal dataTable As StaffDetailsDataSet2.PersonalDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class

    Public Class ScalesTableAdapter
        Inherits StaffDetailsTableAdapter

        Public Function Fill(ByVal dataTable As StaffDetailsDataSet2.ScalesDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class
End Namespace
