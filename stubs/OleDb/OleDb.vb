' Stand-in for the Access database engine, which the program reaches through System.Data.OleDb with
' Provider=Microsoft.ACE.OLEDB.12.0 (AlbeTor.accdb). Mono's OleDb throws in its constructor and Linux has no
' Access engine, so these classes hand the program's SQL and parameters on to SQLite (Mono.Data.Sqlite) on the
' file the connection string's Data Source names. A database file not there yet is made new with the schema in
' the .sql file of the same name beside it. Errors come back as the Access engine reports them, in German.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Public Property ConnectionString As String = ""
        Friend Sqlite As Mono.Data.Sqlite.SqliteConnection

        Public Sub Open()
            Dim Teile As New Global.System.Data.Common.DbConnectionStringBuilder With {.ConnectionString = ConnectionString}
            ' |DataDirectory| is the program's folder; the Windows path separators are taken as this system's.
            Dim Datei As String = Replace(CStr(Teile("Data Source")), "|DataDirectory|", Global.System.Windows.Forms.Application.StartupPath)
            Datei = Datei.Replace("\"c, Global.System.IO.Path.DirectorySeparatorChar)
            Dim Schema As String = Nothing
            If Not Global.System.IO.File.Exists(Datei) Then
                ' Access keeps a text field to its size, TEXT(n); SQLite is told to do the same.
                Schema = Global.System.IO.File.ReadAllText(Global.System.IO.Path.ChangeExtension(Datei, ".sql"))
                Schema = Global.System.Text.RegularExpressions.Regex.Replace(Schema, "(\w+)\s+TEXT\((\d+)\)", "$1 TEXT($2) CHECK (length($1) <= $2)")
            End If
            Sqlite = New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Datei)
            Sqlite.Open()
            If Schema IsNot Nothing Then
                Using Befehl As New Mono.Data.Sqlite.SqliteCommand(Schema, Sqlite)
                    Befehl.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String = ""
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection
        Public Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both

        Public Function ExecuteNonQuery() As Integer
            Try
                Using Befehl = SqliteBefehl()
                    Return Befehl.ExecuteNonQuery()
                End Using
            Catch ex As Mono.Data.Sqlite.SqliteException
                Throw New OleDbException(ex)
            End Try
        End Function

        Public Function ExecuteScalar() As Object
            Using Befehl = SqliteBefehl()
                Return Befehl.ExecuteScalar()
            End Using
        End Function

        ' The ? placeholders take the parameters by position, whatever their names.
        Friend Function SqliteBefehl() As Mono.Data.Sqlite.SqliteCommand
            Dim Befehl As New Mono.Data.Sqlite.SqliteCommand(CommandText, Connection.Sqlite)
            For Each Parameter As OleDbParameter In Parameters
                Befehl.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter With {.Value = If(Parameter.Value, DBNull.Value)})
            Next
            Return Befehl
        End Function
    End Class

    Public Enum OleDbType
        LongVarWChar
    End Enum

    Public Class OleDbParameter
        Public Property Value As Object
    End Class

    Public Class OleDbParameterCollection
        Inherits Global.System.Collections.ObjectModel.Collection(Of OleDbParameter)

        Public Function AddWithValue(parameterName As String, value As Object) As OleDbParameter
            Dim Parameter As New OleDbParameter With {.Value = value}
            Add(Parameter)
            Return Parameter
        End Function

        Public Overloads Function Add(parameterName As String, oleDbType As OleDbType) As OleDbParameter
            Return AddWithValue(parameterName, Nothing)
        End Function
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        ' A closed connection is opened for the reading and closed again.
        Public Function Fill(dataTable As DataTable) As Integer
            Dim Verbindung As OleDbConnection = SelectCommand.Connection
            Dim WarZu As Boolean = Verbindung.Sqlite Is Nothing OrElse Verbindung.Sqlite.State <> ConnectionState.Open
            If WarZu Then Verbindung.Open()
            Try
                Using Befehl = SelectCommand.SqliteBefehl()
                    Return New Mono.Data.Sqlite.SqliteDataAdapter(Befehl).Fill(dataTable)
                End Using
            Catch ex As Mono.Data.Sqlite.SqliteException
                Throw New OleDbException(ex)
            Finally
                If WarZu Then Verbindung.Close()
            End Try
        End Function
    End Class

    ''' <summary>
    ''' SQLite's error in the words of the Access engine: a key or unique index that would hold a value twice
    ''' names the Primärschlüssel, a text longer than its field says the field is too small.
    ''' </summary>
    Public Class OleDbException
        Inherits Global.System.Data.Common.DbException

        Friend Sub New(Fehler As Mono.Data.Sqlite.SqliteException)
            MyBase.New(If(Fehler.Message.Contains("UNIQUE constraint failed"),
                          "Die an der Tabelle angeforderten Änderungen waren nicht erfolgreich, da sie doppelte Werte im Index, Primärschlüssel oder in der Beziehung erstellen würden.",
                          If(Fehler.Message.Contains("CHECK constraint failed"),
                             "Das Feld ist zu klein für die Datenmenge, die Sie hinzufügen wollten.",
                             Fehler.Message)), Fehler)
        End Sub
    End Class

End Namespace
