' Tests whether the database details typed into the form can be reached, using the PrintJobs table
' of a Crystal report as the probe. GetConnectionInfo turns TextBox1 to TextBox4 into a
' ConnectionInfo, and btnConnect_Click applies it to that table and writes the outcome to
' TextBox6. Checking SqlSel enables the four boxes and the test button, and checking AccessSel
' disables them. The wait cursor is set at the start of a test and reset, and the report closed,
' whether or not PrintJobs is found.
Partial Public Class Translation
    Inherits System.Windows.Forms.Form

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click

        Me.Close()
    End Sub
    Private Sub btnConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConnect.Click
        Dim myTable As CrystalDecisions.CrystalReports.Engine.Table
        Dim oCR As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim myDB As CrystalDecisions.CrystalReports.Engine.Database
        Dim myTables As CrystalDecisions.CrystalReports.Engine.Tables
        Dim myConnectionInfo As CrystalDecisions.Shared.ConnectionInfo
        Dim myTableLogonInfo As CrystalDecisions.Shared.TableLogOnInfo

        Me.Cursor = Cursors.WaitCursor
        TextBox6.Text = "Please wait..."

        ' The path is joined by plain concatenation, so App_Path must end with a separator for the
        ' file to be found.
        oCR.Load(App_Path() + "Report\s8.rpt")
        'set the connection information
        myConnectionInfo = GetConnectionInfo()
        'set the report's database to that information
        myDB = oCR.Database
        myTables = myDB.Tables
        ' Only the first table named PrintJobs is tested, because the loop exits right after it;
        ' if none matches, TextBox6 keeps "Please wait...".
        For Each myTable In myTables
            If myTable.Name = "PrintJobs" Then
                myTableLogonInfo = myTable.LogOnInfo
                myTableLogonInfo.ConnectionInfo = myConnectionInfo
                ' The log-on info must be applied before TestConnectivity so that the test uses
                ' the typed credentials.
                myTable.ApplyLogOnInfo(myTableLogonInfo)

                Try
                    If myTable.TestConnectivity Then
                        TextBox6.Text = "Connection OK"
                    Else
                        TextBox6.Text = "Connection Failed"
                    End If
                Catch ex As Exception
                    TextBox6.Text = "Connection Failed: " + ex.ToString
                End Try

                Me.Cursor = Cursors.Default
                oCR.Close()
                Exit Sub
            End If
        Next
        Me.Cursor = Cursors.Default
        oCR.Close()
    End Sub
    ''' <summary>
    ''' Builds a new object on each call, and empty boxes pass through as empty strings.
    ''' </summary>
    Private Function GetConnectionInfo() As CrystalDecisions.Shared.ConnectionInfo
        Dim myConnectionInfo As New CrystalDecisions.Shared.ConnectionInfo

        'set the connection information
        myConnectionInfo.ServerName = Me.TextBox1.Text
        myConnectionInfo.UserID = Me.TextBox2.Text
        myConnectionInfo.Password = Me.TextBox3.Text
        myConnectionInfo.DatabaseName = Me.TextBox4.Text

        'return information to the calling method
        Return myConnectionInfo
    End Function

    Private Sub SqlSel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SqlSel.CheckedChanged
        ' Unchecking does nothing here; the AccessSel handler does the disabling when that option
        ' is checked.
        If SqlSel.Checked = True Then
            btnConnect.Enabled = True
            TextBox1.Enabled = True
            TextBox2.Enabled = True
            TextBox3.Enabled = True
            TextBox4.Enabled = True
        End If
    End Sub

    Private Sub AccessSel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccessSel.CheckedChanged
        If AccessSel.Checked = True Then
            btnConnect.Enabled = False
            TextBox1.Enabled = False
            TextBox2.Enabled = False
            TextBox3.Enabled = False
            TextBox4.Enabled = False
        End If
    End Sub
End Class
