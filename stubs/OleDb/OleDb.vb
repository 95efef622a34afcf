' Stand-in for System.Data.OleDb and Access's database engine (the ACE OLE DB provider), which
' can't be had under Mono: the OleDb classes and members that the program calls, compiled into the
' program itself, handing the work on to SQLite through Mono.Data.Sqlite. The file that the
' connection string's Data Source names is an SQLite database, made from src/belsalix.sql.
' It does with the program's SQL what Access does: ? placeholders bind by position, #M/d/yyyy#
' date literals are dates, and text bound to a date column of an INSERT is stored as that date.
Imports System.Data.Common
Imports System.Collections
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb
    Public Class OleDbConnection
        Friend Sqlite As SqliteConnection

        Public Property ConnectionString As String

        Public ReadOnly Property State As ConnectionState
            Get
                Return If(Sqlite Is Nothing, ConnectionState.Closed, Sqlite.State)
            End Get
        End Property

        ''' <summary>Opens the database file that Data Source names; a missing file is an error, as in Access.</summary>
        Public Sub Open()
            Dim settings As New DbConnectionStringBuilder With {.ConnectionString = ConnectionString}
            Dim sqliteSettings As New SqliteConnectionStringBuilder With {
                .DataSource = CStr(settings("Data Source")), .FailIfMissing = True}
            Sqlite = New SqliteConnection(sqliteSettings.ConnectionString)
            Sqlite.Open()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Values As New List(Of Object)

        ''' <summary>The name is ignored: values bind to the ? marks in the order they are added.</summary>
        Public Sub AddWithValue(parameterName As String, value As Object)
            Values.Add(value)
        End Sub

        Public Sub Clear()
            Values.Clear()
        End Sub
    End Class

    Public Class OleDbCommand
        Private Shared ReadOnly AccessDate As New Regex("#(\d{1,2}/\d{1,2}/\d{4})#")
        Private Shared ReadOnly InsertValues As New Regex("^\s*insert\s+into\s+(\w+)\s+values", RegexOptions.IgnoreCase)

        ''' <summary>
        ''' Prepare never reads CommandType, so every command runs as SQL text; a real OleDbCommand
        ''' set to StoredProcedure would call the procedure that the text names.
        ''' </summary>
        Public Property CommandType As CommandType = CommandType.Text
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Function ExecuteNonQuery() As Integer
            Using command = Prepare()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Dim table As New DataTable
            ' Every row is read into the DataTable before the reader is returned, unlike a real
            ' OleDbDataReader, which reads rows from the open connection as it is advanced.
            Using command = Prepare(), adapter As New SqliteDataAdapter(command)
                adapter.Fill(table)
            End Using
            Return New OleDbDataReader(table)
        End Function

        Private Function Prepare() As SqliteCommand
            ' Connection.Sqlite is set only by Open, so a command on a connection never opened
            ' fails here with a NullReferenceException, where a real OleDbCommand throws an
            ' InvalidOperationException.
            Dim command = Connection.Sqlite.CreateCommand()
            command.CommandText = AccessDate.Replace(CommandText, AddressOf ToSqliteDate)
            Dim dateColumns = InsertDateColumns()
            For i = 0 To Parameters.Values.Count - 1
                Dim value = Parameters.Values(i)
                If TypeOf value Is String AndAlso dateColumns.Contains(i) Then
                    value = Date.Parse(CStr(value), CultureInfo.CurrentCulture)
                End If
                command.Parameters.Add(New SqliteParameter With {.Value = value})
            Next
            Return command
        End Function

        ''' <summary>Dates are stored as 'yyyy-MM-dd HH:mm:ss' text, as Mono.Data.Sqlite binds them.</summary>
        Private Shared Function ToSqliteDate(literal As Match) As String
            Dim day = Date.ParseExact(literal.Groups(1).Value, "M/d/yyyy", CultureInfo.InvariantCulture)
            Return "'" & day.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) & "' "
        End Function

        ''' <summary>For "INSERT INTO table VALUES (...)", the positions of the table's date columns.</summary>
        Private Function InsertDateColumns() As List(Of Integer)
            Dim positions As New List(Of Integer)
            Dim insert = InsertValues.Match(CommandText)
            If insert.Success Then
                Using columns = Connection.Sqlite.CreateCommand()
                    columns.CommandText = "SELECT cid FROM pragma_table_info(?) WHERE upper(type) LIKE '%DATE%'"
                    columns.Parameters.Add(New SqliteParameter With {.Value = insert.Groups(1).Value})
                    Using reader = columns.ExecuteReader()
                        While reader.Read()
                            positions.Add(Convert.ToInt32(reader(0)))
                        End While
                    End Using
                End Using
            End If
            Return positions
        End Function
    End Class

    ''' <summary>Reads the rows that the query returned, which it holds in a DataTable.</summary>
    Public Class OleDbDataReader
        Inherits DbDataReader

        Private ReadOnly rows As DataTableReader

        Friend Sub New(table As DataTable)
            rows = table.CreateDataReader()
        End Sub

        Public Overrides Sub Close()
            rows.Close()
        End Sub

        Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
            Return rows.GetBoolean(ordinal)
        End Function

        Public Overrides Function GetByte(ordinal As Integer) As Byte
            Return rows.GetByte(ordinal)
        End Function

        Public Overrides Function GetBytes(ordinal As Integer, dataOffset As Long, buffer As Byte(), bufferOffset As Integer, length As Integer) As Long
            Return rows.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ordinal As Integer) As Char
            Return rows.GetChar(ordinal)
        End Function

        Public Overrides Function GetChars(ordinal As Integer, dataOffset As Long, buffer As Char(), bufferOffset As Integer, length As Integer) As Long
            Return rows.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetDataTypeName(ordinal As Integer) As String
            Return rows.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function GetDateTime(ordinal As Integer) As Date
            Return rows.GetDateTime(ordinal)
        End Function

        Public Overrides Function GetDecimal(ordinal As Integer) As Decimal
            Return rows.GetDecimal(ordinal)
        End Function

        Public Overrides Function GetDouble(ordinal As Integer) As Double
            Return rows.GetDouble(ordinal)
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return rows.GetEnumerator()
        End Function

        Public Overrides Function GetFieldType(ordinal As Integer) As Type
            Return rows.GetFieldType(ordinal)
        End Function

        Public Overrides Function GetFloat(ordinal As Integer) As Single
            Return rows.GetFloat(ordinal)
        End Function

        Public Overrides Function GetGuid(ordinal As Integer) As Guid
            Return rows.GetGuid(ordinal)
        End Function

        Public Overrides Function GetInt16(ordinal As Integer) As Short
            Return rows.GetInt16(ordinal)
        End Function

        Public Overrides Function GetInt32(ordinal As Integer) As Integer
            Return rows.GetInt32(ordinal)
        End Function

        Public Overrides Function GetInt64(ordinal As Integer) As Long
            Return rows.GetInt64(ordinal)
        End Function

        Public Overrides Function GetName(ordinal As Integer) As String
            Return rows.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(name As String) As Integer
            Return rows.GetOrdinal(name)
        End Function

        Public Overrides Function GetSchemaTable() As DataTable
            Return rows.GetSchemaTable()
        End Function

        Public Overrides Function GetString(ordinal As Integer) As String
            Return rows.GetString(ordinal)
        End Function

        Public Overrides Function GetValue(ordinal As Integer) As Object
            Return rows.GetValue(ordinal)
        End Function

        Public Overrides Function GetValues(values As Object()) As Integer
            Return rows.GetValues(values)
        End Function

        Public Overrides Function IsDBNull(ordinal As Integer) As Boolean
            Return rows.IsDBNull(ordinal)
        End Function

        Public Overrides Function NextResult() As Boolean
            Return rows.NextResult()
        End Function

        Public Overrides Function Read() As Boolean
            Return rows.Read()
        End Function

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return rows.Depth
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return rows.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return rows.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return rows.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return rows.RecordsAffected
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return rows(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return rows(name)
            End Get
        End Property
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly selectCommand As OleDbCommand

        Public Sub New(selectCommand As OleDbCommand)
            Me.selectCommand = selectCommand
        End Sub

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            Me.New(New OleDbCommand With {.CommandText = selectCommandText, .Connection = selectConnection})
        End Sub

        ''' <summary>
        ''' This Fill needs the command's connection to be open already, while a real
        ''' OleDbDataAdapter opens a closed connection for the fill and closes it again afterwards.
        ''' </summary>
        Public Function Fill(dataTable As DataTable) As Integer
            dataTable.Load(selectCommand.ExecuteReader())
            Return dataTable.Rows.Count
        End Function

        Public Function Fill(dataSet As DataSet) As Integer
            ' A second Fill into the same DataSet throws here, because a table named Table already
            ' exists; a real adapter would fill that existing table again.
            Return Fill(dataSet.Tables.Add("Table"))
        End Function
    End Class
End Namespace
