Imports System.Data.OleDb

''' <summary>
''' Fills a typed DataSet's table with its columns, read from the database table of the same name on
''' My.Settings.matrixDBConn. The table adapters below hand their tables to it.
''' </summary>
Friend Module TableAdapterFill
    ''' <summary>
    ''' Builds the select list from the typed table's own columns, so only those columns are read
    ''' from the database table named by TableName, and returns the row count that Fill reports.
    ''' </summary>
    Public Function FillTable(ByVal table As DataTable) As Integer
        Dim columns As New List(Of String)
        For Each column As DataColumn In table.Columns
            ' Brackets let column names holding spaces or reserved words through.
            columns.Add("[" & column.ColumnName & "]")
        Next
        ' The connection stays closed here; DbDataAdapter.Fill opens a closed connection for the
        ' query and closes it again afterwards.
        Dim connection As New OleDbConnection(My.Settings.matrixDBConn)
        Dim adapter As New OleDbDataAdapter(New OleDbCommand("SELECT " & String.Join(", ", columns) & " FROM " & table.TableName, connection))
        ' Clearing first makes a repeated call replace the rows instead of adding to or merging
        ' with those already loaded.
        table.Clear()
        Return adapter.Fill(table)
    End Function
End Module

Namespace matrixDSTableAdapters
    Partial Public Class MatrixTableAdapter
        ''' <summary>
        ''' Each adapter below hands its typed table straight to FillTable, so the columns queried
        ''' are the ones that typed table defines.
        ''' </summary>
        Public Function Fill(ByVal dataTable As matrixDS.MatrixDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class
End Namespace

Namespace PrinciplesDSTableAdapters
    Partial Public Class PrinciplesTableAdapter
        Public Function Fill(ByVal dataTable As PrinciplesDS.PrinciplesDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class
End Namespace

Namespace BizManParameterDSTableAdapters
    Partial Public Class BizManParameterTableAdapter
        Public Function Fill(ByVal dataTable As BizManParameterDS.BizManParameterDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class
End Namespace

Namespace ITParameterDSTableAdapters
    Partial Public Class InfoTechParameterTableAdapter
        Public Function Fill(ByVal dataTable As ITParameterDS.InfoTechParameterDataTable) As Integer
            Return FillTable(dataTable)
        End Function
    End Class
End Namespace
