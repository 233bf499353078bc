' Stand-in for the Crystal Reports runtime (a Windows-only report engine), with only the members
' the program calls. A report file here lists the names of the report's tables, one a line.
' MS SQL Server is replaced by MariaDB, reached through MySqlConnector: TestConnectivity logs on
' with the applied logon and looks the table up in that database.
Imports MySqlConnector

Namespace CrystalDecisions.Shared
    Public Class ConnectionInfo
        Public Property ServerName As String
        Public Property UserID As String
        Public Property Password As String
        Public Property DatabaseName As String
    End Class

    Public Class TableLogOnInfo
        Public Property ConnectionInfo As New ConnectionInfo
    End Class
End Namespace

Namespace CrystalDecisions.CrystalReports.Engine
    Public Class ReportDocument
        Public ReadOnly Property Database As New Database

        Public Sub Load(ByVal filename As String)
            Database.Tables.Clear()
            For Each line As String In System.IO.File.ReadAllLines(filename)
                If line.Trim() <> "" Then Database.Tables.Add(New Table(line.Trim()))
            Next
        End Sub

        ' Releases what Load read.
        Public Sub Close()
            Database.Tables.Clear()
        End Sub
    End Class

    Public Class Database
        Public ReadOnly Property Tables As New Tables
    End Class

    Public Class Tables
        Inherits System.Collections.Generic.List(Of Table)
    End Class

    Public Class Table
        Private applied As New CrystalDecisions.Shared.TableLogOnInfo

        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        Public ReadOnly Property Name As String

        ' A new logon each time: what is set on it counts only once it is applied.
        Public ReadOnly Property LogOnInfo As CrystalDecisions.Shared.TableLogOnInfo
            Get
                Return New CrystalDecisions.Shared.TableLogOnInfo
            End Get
        End Property

        Public Sub ApplyLogOnInfo(ByVal logOnInfo As CrystalDecisions.Shared.TableLogOnInfo)
            applied = logOnInfo
        End Sub

        ' True when the database has this table; a refused logon or an unreachable server raises
        ' the driver's error.
        Public Function TestConnectivity() As Boolean
            Dim info As CrystalDecisions.Shared.ConnectionInfo = applied.ConnectionInfo
            Dim settings As New MySqlConnectionStringBuilder()
            settings.Server = info.ServerName
            settings.UserID = info.UserID
            settings.Password = info.Password
            settings.Database = info.DatabaseName
            Using connection As New MySqlConnection(settings.ConnectionString)
                connection.Open()
                Using cmd As New MySqlCommand("SELECT COUNT(*) FROM information_schema.tables WHERE table_schema = DATABASE() AND table_name = @name", connection)
                    cmd.Parameters.AddWithValue("@name", Name)
                    Return CLng(cmd.ExecuteScalar()) > 0
                End Using
            End Using
        End Function
    End Class
End Namespace
