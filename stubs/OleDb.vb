' Replacement for the Access (Jet OLE DB) data classes that the screens call. Jet can't be had
' here, so these types, declared under System.Data.OleDb, take the place of System.Data's and hand
' the work on to SQLite through Mono.Data.Sqlite. The file that Data Source names (paie.mdb) is a
' SQLite database; when it is missing, Open makes it from paie.sql beside it. As OLE DB does, the
' parameters bind by position: each ? or @name in the SQL takes the next value added, whatever its
' name. The password in the connection string is not checked.
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Sqlite As SqliteConnection
        Private ReadOnly dataFile As String

        Public Sub New(ByVal connectionString As String)
            ' The code builds Data Source with backslashes; SQLite opens the file itself, so they
            ' are mapped here.
            Dim source As String = Regex.Match(connectionString, "Data Source\s*=\s*([^;]+)", RegexOptions.IgnoreCase).Groups(1).Value
            dataFile = source.Trim().Replace("\"c, Path.DirectorySeparatorChar)
            Sqlite = New SqliteConnection("Data Source=" & dataFile)
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return Sqlite.State
            End Get
        End Property

        Public Sub Open()
            Dim isNew As Boolean = Not File.Exists(dataFile)
            Sqlite.Open()
            If isNew Then
                Using script As New SqliteCommand(File.ReadAllText(Path.Combine(Path.GetDirectoryName(dataFile), "paie.sql")), Sqlite)
                    script.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

    ''' <summary>A parameter; its name is only a label, as the value binds by position.</summary>
    Public Class OleDbParameter
        Public Property Value As Object
    End Class

    Public Class OleDbParameterCollection
        Inherits ObjectModel.Collection(Of OleDbParameter)

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Dim parameter As New OleDbParameter With {.Value = value}
            Add(parameter)
            Return parameter
        End Function
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        ' A placeholder is ? or @name outside a quoted string.
        Private Shared ReadOnly placeholder As New Regex("'[^']*'|\?|@\w+")

        Public Property Connection As OleDbConnection
        Public Property CommandText As String
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        ''' <summary>
        ''' The SQLite command with each placeholder renamed @p0, @p1, ... in order of appearance
        ''' and bound to the parameter at that position.
        ''' </summary>
        Friend Function ToSqlite() As SqliteCommand
            Dim position As Integer = 0
            Dim command As New SqliteCommand(Connection.Sqlite)
            command.CommandText = placeholder.Replace(CommandText,
                Function(m As Match)
                    If m.Value.StartsWith("'") Then Return m.Value
                    Dim name As String = "@p" & position
                    command.Parameters.AddWithValue(name, Parameters(position).Value)
                    position += 1
                    Return name
                End Function)
            Return command
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Dim command As SqliteCommand = ToSqlite()
            Return New OleDbDataReader(command, command.ExecuteReader())
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class OleDbDataReader
        Private ReadOnly command As SqliteCommand
        Private ReadOnly reader As SqliteDataReader

        Friend Sub New(ByVal command As SqliteCommand, ByVal reader As SqliteDataReader)
            Me.command = command
            Me.reader = reader
        End Sub

        Public Function Read() As Boolean
            Return reader.Read()
        End Function

        Public Sub Close()
            reader.Close()
            command.Dispose()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand
        Public Property InsertCommand As OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        ''' <summary>
        ''' Fills the table from the select command; a closed connection is opened for the fill
        ''' and closed again.
        ''' </summary>
        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Dim closed As Boolean = SelectCommand.Connection.State = ConnectionState.Closed
            If closed Then SelectCommand.Connection.Open()
            Try
                Using adapter As New SqliteDataAdapter(SelectCommand.ToSqlite())
                    Return adapter.Fill(dataSet, srcTable)
                End Using
            Finally
                If closed Then SelectCommand.Connection.Close()
            End Try
        End Function
    End Class

End Namespace
