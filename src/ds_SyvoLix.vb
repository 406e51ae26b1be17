Imports Mono.Data.Sqlite

''' <summary>
''' The projects index: one table, named as the form's binding source asks for it.
''' </summary>
Partial Public Class ds_SyvoLix
    Inherits DataSet

    Private ReadOnly tableProjects As DataTable

    Public Sub New()
        ' The table name is the quoted SQL table name that the adapter's SELECT reads, spaces and
        ' hyphen included, and the property below gives it an identifier-safe name.
        tableProjects = Me.Tables.Add("TORSAREL - Constructional Projects")
        ' Columns.Add returns the new column, which becomes the only primary key, so
        ' DataAdapter.Fill refreshes a row whose ID is already present instead of adding a second
        ' copy.
        tableProjects.PrimaryKey = New DataColumn() {tableProjects.Columns.Add("ID", GetType(Integer))}
        tableProjects.Columns.Add("Description", GetType(String))
        ' These names match the SELECT list exactly because the adapter maps result columns by
        ' name, and a mismatch would make Fill add extra columns.
        For part As Integer = 1 To 7
            tableProjects.Columns.Add("Part " & part, GetType(Date))
        Next
    End Sub

    Public ReadOnly Property _TORSAREL___Constructional_Projects() As DataTable
        Get
            Return tableProjects
        End Get
    End Property

End Class

Namespace ds_SyvoLixTableAdapters

    ''' <summary>
    ''' Fills the projects table from the SQLite database that My.Settings.SyvoLixConnectionString names.
    ''' </summary>
    Public Class TORSAREL___Constructional_ProjectsTableAdapter
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' Doubled quotes become SQL double quotes, which SQLite needs around names that contain
        ''' spaces or hyphens.
        ''' </summary>
        Private Const SelectProjects As String = "SELECT ID, Description, ""Part 1"", ""Part 2"", ""Part 3"", ""Part 4"", ""Part 5"", ""Part 6"", ""Part 7"" FROM ""TORSAREL - Constructional Projects"""

        Public Property ClearBeforeFill() As Boolean

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return FillFrom(dataTable, SelectProjects)
        End Function

        Public Function SearchByDescription(ByVal dataTable As DataTable, ByVal Description As String) As Integer
            ' The text is passed unchanged, so any % or _ wildcards must already be in it, and
            ' SQLite's LIKE ignores case for ASCII letters.
            Return FillFrom(dataTable, SelectProjects & " WHERE Description LIKE @Description", _
                            New SqliteParameter("@Description", Description))
        End Function

        Public Function SearchByDate(ByVal dataTable As DataTable, ByVal DateFrom As Date, ByVal DateTo As Date) As Integer
            ' A row qualifies when any one of its seven parts falls in the range, BETWEEN includes
            ' both ends, and a NULL part never matches.
            Return FillFrom(dataTable, SelectProjects & " WHERE ""Part 1"" BETWEEN @DateFrom AND @DateTo" & _
                            " OR ""Part 2"" BETWEEN @DateFrom AND @DateTo OR ""Part 3"" BETWEEN @DateFrom AND @DateTo" & _
                            " OR ""Part 4"" BETWEEN @DateFrom AND @DateTo OR ""Part 5"" BETWEEN @DateFrom AND @DateTo" & _
                            " OR ""Part 6"" BETWEEN @DateFrom AND @DateTo OR ""Part 7"" BETWEEN @DateFrom AND @DateTo", _
                            New SqliteParameter("@DateFrom", DateFrom), New SqliteParameter("@DateTo", DateTo))
        End Function

        Private Function FillFrom(ByVal dataTable As DataTable, ByVal sql As String, ByVal ParamArray parameters() As SqliteParameter) As Integer
            Using connection As New SqliteConnection(My.Settings.SyvoLixConnectionString), _
                  adapter As New SqliteDataAdapter(sql, connection)
                adapter.SelectCommand.Parameters.AddRange(parameters)
                ' Without clearing, rows from earlier fills stay in the table and only rows with a
                ' matching ID are refreshed.
                If Me.ClearBeforeFill Then
                    dataTable.Clear()
                End If
                ' Fill opens the closed connection itself and returns the number of rows it added
                ' or refreshed.
                Return adapter.Fill(dataTable)
            End Using
        End Function

    End Class

End Namespace
