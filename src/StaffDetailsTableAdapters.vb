' The TableAdapters that the forms declare: each fills its typed table with the columns of that
' table, read from the database table of the same name through My.Settings' connection string.
Public MustInherit Class StaffDetailsTableAdapter
    Inherits System.ComponentModel.Component

    ''' <summary>
    ''' When True, each Fill empties the typed table first, so a repeated Fill replaces its rows;
    ''' when False, the rows read are added to those already held.
    ''' </summary>
    Public Property ClearBeforeFill As Boolean = True

    ' columnList, when given, is read in place of the typed table's own column names.
    Protected Function FillTable(ByVal dataTable As DataTable, Optional ByVal columnList As String = Nothing) As Integer
        ' Clearing happens before the query runs, so a Fill that then fails leaves the table empty
        ' rather than holding the earlier rows.
        If ClearBeforeFill Then dataTable.Clear()
        ' The column list is built from the typed table's own columns, so it holds exactly the
        ' columns the dataset expects.
        Dim columns As New List(Of String)
        For Each column As DataColumn In dataTable.Columns
            ' Brackets let column names that hold spaces or match SQL keywords still parse in the
            ' Jet query.
            columns.Add("[" & column.ColumnName & "]")
        Next
        ' For a table with columns Id and Name, the list becomes "[Id], [Name]". A given
        ' columnList replaces this list whole, so it must name every column itself.
        If columnList Is Nothing Then columnList = String.Join(", ", columns)
        ' The connection is not opened here; DataAdapter.Fill opens a closed connection and closes
        ' it again when done.
        Dim connection As New System.Data.OleDb.OleDbConnection(My.Settings.StaffDetailsConnectionString)
        ' The database table is found through the typed table's TableName, so that name must match
        ' a table in the database.
        Dim adapter As New System.Data.OleDb.OleDbDataAdapter("select " & columnList & " from [" & dataTable.TableName & "]", connection)
        ' The result is the count of rows that Fill added or refreshed.
        Return adapter.Fill(dataTable)
    End Function
End Class

Namespace StaffDetailsDataSet3TableAdapters
    ''' <summary>
    ''' Each adapter below only ties Fill to its own typed table; the query itself is built entirely
    ''' by FillTable.
    ''' </summary>
    Public Class ServiceTableAdapter
        Inherits StaffDetailsTableAdapter

        Public Function Fill(ByVal dataTable As StaffDetailsDataSet3.ServiceDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class
End Namespace

Namespace StaffDetailsDataSet4TableAdapters
    ''' <summary>
    ''' This adapter and the one for StaffDetailsDataSet5 both read the same Personal table, each
    ''' into its own dataset's typed table.
    ''' </summary>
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
    ''' <summary>
    ''' The three Deductions adapters that follow differ only in which dataset's typed table they
    ''' fill.
    ''' </summary>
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
    ''' <summary>
    ''' NewStaff is the only adapter shown that passes its own column list instead of using the
    ''' typed table's columns.
    ''' </summary>
    Public Class NewStaffTableAdapter
        Inherits StaffDetailsTableAdapter

        ' The typed table names NewStaff's Id column SlNo.
        Public Function Fill(ByVal dataTable As StaffDetailsDataSet2.NewStaffDataTable) As Integer
            ' The Id column is read under the alias SlNo, so it lands in the typed column of that
            ' name. Because this list replaces the built one, any column added to the typed table
            ' must also be added here.
            Return FillTable(dataTable, "[Id] as [SlNo], [Name], [Designation]")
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

Namespace StaffDetailsDataSet21TableAdapters
    Public Class UsernameTableAdapter
        Inherits StaffDetailsTableAdapter

        ''' <summary>
        ''' frmDelUser refills this dataset's Username table through this Fill after each delete, so
        ''' its grid drops the removed user.
        ''' </summary>
        Public Function Fill(ByVal dataTable As StaffDetailsDataSet21.UsernameDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class
End Namespace

Namespace StaffDetailsDataSet22TableAdapters
    Public Class UsernameTableAdapter
        Inherits StaffDetailsTableAdapter

        Public Function Fill(ByVal dataTable As StaffDetailsDataSet22.UsernameDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class
End Namespace
