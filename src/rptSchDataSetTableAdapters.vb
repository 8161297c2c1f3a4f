Option Strict On
Option Explicit On

Namespace rptSchDataSetTableAdapters

    '''<summary>
    '''Fills a table of rptSchDataSet from the table of the same name in the rptSch database, which
    '''My.Settings.rptSchConnectionString names (an SQLite file).
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public MustInherit Class rptSchTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' ClearBeforeFill is True by default, so each Fill empties the table first and leaves only
        ''' the rows just read. When False, the new rows join the old ones, and a row whose key is
        ''' already present is overwritten rather than added twice.
        ''' </summary>
        Private _clearBeforeFill As Boolean = true

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        '''<summary>
        '''Selects every column of the table and loads the rows into it; a row whose primary key is
        '''already there replaces it. Returns the number of rows read.
        '''</summary>
        Protected Function FillTable(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Dim columns As New Global.System.Collections.Generic.List(Of String)
            For Each column As Global.System.Data.DataColumn In dataTable.Columns
                ' Each name is quoted as an SQLite identifier, so a keyword or a name with spaces
                ' still works. Only the DataTable's own columns are selected, in its column order,
                ' so each reader value lines up by position with the column it loads into.
                columns.Add("""" & column.ColumnName & """")
            Next
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim count As Integer = 0
            Using connection As New Global.Microsoft.Data.Sqlite.SqliteConnection(Global.ObviRa.My.MySettings.Default.rptSchConnectionString)
                connection.Open
                Using command As Global.Microsoft.Data.Sqlite.SqliteCommand = connection.CreateCommand
                    command.CommandText = "SELECT " & String.Join(", ", columns) & " FROM """ & dataTable.TableName & """"
                    Using reader As Global.Microsoft.Data.Sqlite.SqliteDataReader = command.ExecuteReader
                        ' One buffer, sized from the reader's column count, is reused for every
                        ' row.
                        Dim values(reader.FieldCount - 1) As Object
                        ' BeginLoadData suspends notifications, index upkeep and constraint
                        ' checks. EndLoadData restores them and checks the constraints, so a
                        ' violation is raised there, after the last row.
                        dataTable.BeginLoadData
                        Do While reader.Read
                            reader.GetValues(values)
                            ' Passing True accepts the changes, so loaded rows are Unchanged
                            ' rather than Added.
                            dataTable.LoadDataRow(values, true)
                            count = (count + 1)
                        Loop
                        dataTable.EndLoadData
                    End Using
                End Using
            End Using
            ' This counts rows read, not rows added: rows whose keys were already present replace
            ' existing rows instead of adding new ones.
            Return count
        End Function
    End Class

    Partial Public Class PIndividualTableAdapter
        Inherits rptSchTableAdapter

        Public Overridable Function Fill(ByVal dataTable As rptSchDataSet.PIndividualDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class

    Partial Public Class PTitleTableAdapter
        Inherits rptSchTableAdapter

        Public Overridable Function Fill(ByVal dataTable As rptSchDataSet.PTitleDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function
    End Class
End Namespace
