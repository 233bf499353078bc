Imports System.Windows.Forms
Imports Xunit
Imports ZenleLor.Tests.FormTests

' Test Connection against the MariaDB server that .ci/run starts on this machine, with the login
' and the PrintSaver database (holding PrintJobs) that it creates.
Public Class ConnectionTests
    <Theory>
    <InlineData("printsaver", "PrintSaver", "Connection OK")>
    <InlineData("wrong", "PrintSaver", "Connection Failed: MySqlConnector.MySqlException (0x80004005): Access denied")>
    <InlineData("printsaver", "information_schema", "Connection Failed")>
    Public Sub TestConnectionReportsWhetherTheLoginReachesPrintJobs(ByVal password As String, ByVal database As String, ByVal status As String)
        ResetConfig()
        Using form = OpenForm()
            CType(Find(form, "SqlSel"), RadioButton).Checked = True
            Find(form, "TextBox1").Text = "localhost"
            Find(form, "TextBox2").Text = "printsaver"
            Find(form, "TextBox3").Text = password
            Find(form, "TextBox4").Text = database
            CType(Find(form, "btnConnect"), Button).PerformClick()
            Dim shown = Find(form, "TextBox6").Text
            Assert.StartsWith(status, shown)
            If status = "Connection Failed" Then Assert.Equal(status, shown)
        End Using
    End Sub
End Class
