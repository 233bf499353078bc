' Stand-in for ADO (ADODB, a COM library) with the Jet OLE DB provider, neither of which exists
' here. It has only the members the program calls. The Access file named by "Data Source" is an
' SQLite database opened through Mono.Data.Sqlite. A drive-letter path such as C:\Temp\report.mdb
' is looked up below the folder named by the ZENLELOR_DRIVES environment variable, as
' <ZENLELOR_DRIVES>/Temp/report.mdb (below / when it is not set).
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace ADODB
    Public Class Connection
        Public Property ConnectionString As String
        Friend Database As SqliteConnection
        Private Transaction As SqliteTransaction

        Public Sub Open()
            Dim path As String = Regex.Match(ConnectionString, "Data Source=([^;]*)", RegexOptions.IgnoreCase).Groups(1).Value.Trim()
            Dim drive As Match = Regex.Match(path, "^[A-Za-z]:[\\/](.*)$")
            If drive.Success Then
                path = System.IO.Path.Combine(If(Environment.GetEnvironmentVariable("ZENLELOR_DRIVES"), "/"), drive.Groups(1).Value.Replace("\", "/"))
            End If
            ' Like Jet, a missing file is an error rather than a new empty database.
            If Not System.IO.File.Exists(path) Then
                Throw New System.IO.FileNotFoundException("Could not find file '" & path & "'.", path)
            End If
            Database = New SqliteConnection("Data Source=" & path)
            Database.Open()
        End Sub

        Public Sub Close()
            Database.Close()
            Database = Nothing
        End Sub

        ' adStateOpen (1) while open, adStateClosed (0) otherwise.
        Public ReadOnly Property State As Integer
            Get
                Return If(Database Is Nothing, 0, 1)
            End Get
        End Property

        Public Sub BeginTrans()
            Transaction = Database.BeginTransaction()
        End Sub

        Public Sub CommitTrans()
            Transaction.Commit()
        End Sub

        Public Sub RollbackTrans()
            Transaction.Rollback()
        End Sub
    End Class

    Public Class Command
        Public Property CommandText As String
        Public Property ActiveConnection As Connection

        Public Sub Execute()
            ' Jet takes "DELETE * FROM"; SQLite takes the same statement without the star.
            Dim sql As String = Regex.Replace(CommandText, "^\s*DELETE\s+\*\s+FROM\b", "DELETE FROM", RegexOptions.IgnoreCase)
            Using cmd As New SqliteCommand(sql, ActiveConnection.Database)
                cmd.ExecuteNonQuery()
            End Using
        End Sub
    End Class
End Namespace
