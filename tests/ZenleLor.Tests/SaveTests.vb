Imports System.IO
Imports System.Windows.Forms
Imports Mono.Data.Sqlite
Imports Xunit
Imports ZenleLor.Tests.FormTests

' OK writes the settings files and rewrites the Report row of C:\Temp\report.mdb, which the
' ADODB stand-in finds below ZENLELOR_DRIVES.
Public Class SaveTests
    Private Shared ReadOnly Drives As String = Path.Combine(Path.GetTempPath(), "zenlelor-drives")
    ''' <summary>
    ''' Using the drive mapping, C:\Temp\report.mdb resolves to this path,
    ''' &lt;temp&gt;/zenlelor-drives/Temp/report.mdb.
    ''' </summary>
    Private Shared ReadOnly Database As String = Path.Combine(Drives, "Temp", "report.mdb")

    ''' <summary>
    ''' xunit builds a new instance for each test, so each one starts with a fresh Config folder and
    ''' a database rebuilt from Database/report.sql next to Config.
    ''' </summary>
    Public Sub New()
        ResetConfig()
        Environment.SetEnvironmentVariable("ZENLELOR_DRIVES", Drives)
        ' The folder is created first because File.Delete throws when the directory is missing,
        ' although a missing file on its own is allowed.
        Directory.CreateDirectory(Path.GetDirectoryName(Database))
        File.Delete(Database)
        Execute(File.ReadAllText(Path.Combine(Path.GetDirectoryName(Config), "Database", "report.sql")))
    End Sub

    Private Shared Sub Execute(ByVal sql As String)
        ' Each call opens and disposes its own connection, so no connection stays open between the
        ' form's save and the assertions.
        Using connection = New SqliteConnection("Data Source=" & Database), cmd = connection.CreateCommand()
            connection.Open()
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Function Rows() As List(Of String())
        Dim result As New List(Of String())
        Using connection = New SqliteConnection("Data Source=" & Database), cmd = connection.CreateCommand()
            connection.Open()
            cmd.CommandText = "SELECT * FROM Report"
            Using reader = cmd.ExecuteReader()
                While reader.Read()
                    ' Every column is read as text, in column order, so a row can be compared
                    ' directly with an array of 32 captions.
                    result.Add(Enumerable.Range(0, reader.FieldCount).Select(Function(i) reader.GetString(i)).ToArray())
                End While
            End Using
        End Using
        Return result
    End Function

    Private Shared Function Read(ByVal name As String) As String
        Return File.ReadAllText(Path.Combine(Config, name))
    End Function

    Private Shared Sub PressOK(ByVal form As Form)
        ' A successful save is expected to close the form, which is what IsDisposed checks.
        CType(Find(form, "Save"), Button).PerformClick()
        Application.DoEvents()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub OkSavesTheTypedCaptionsForTheChosenLanguage()
        Dim captions = Enumerable.Range(2, 32).Select(Function(id) "Wort" & id).ToArray()
        ' Index 9 is id 11; the apostrophe must reach both the database row and the files
        ' unchanged.
        captions(9) = "O'Neil"
        Dim form = OpenForm()
        Choose(form, "German")
        For id = 2 To 33
            Find(form, "_TextPN_" & id).Text = captions(id - 2)
        Next
        CType(Find(form, "SqlSel"), RadioButton).Checked = True
        ' Values are padded with spaces, and the expected sqlsetting line shows them trimmed, with
        ' 0 marking SQL Server (Access gives 1, as the next test checks).
        Find(form, "TextBox1").Text = " dbhost "
        Find(form, "TextBox2").Text = " sa "
        Find(form, "TextBox3").Text = " secret "
        Find(form, "TextBox4").Text = " PrintSaver "
        ' The captions are read before OK, because the form is disposed afterwards.
        Dim labels = FormTests.Labels(form)
        PressOK(form)

        Assert.Equal("0|dbhost|sa|secret|PrintSaver|SQL Server Authentication" & vbCrLf, Read("sqlsetting"))
        Assert.Equal(String.Join("|", captions) & vbCrLf, Read("German"))
        ' Each of ids 2 to 33 gets one line of id|label caption|typed caption.
        Assert.Equal(String.Concat(Enumerable.Range(2, 32).Select(Function(id) id & "|" & labels(id - 2) & "|" & captions(id - 2) & vbCrLf)), Read("treport"))
        Assert.Equal("German|" & vbCrLf, Read("language"))
        Assert.Equal(captions, Assert.Single(Rows()))
    End Sub

    <Fact>
    Public Sub EnglishStoresTheLabelCaptionsAndASecondSaveReplacesTheRow()
        ' The first save, in French, already leaves a row behind, so the single row asserted later
        ' proves that the second save replaces it.
        Dim first = OpenForm()
        Choose(first, "French")
        Find(first, "_TextPN_2").Text = "Date"
        PressOK(first)

        Dim form = OpenForm()
        Choose(form, "English")
        Find(form, "_TextPN_2").Text = "Printed on"
        CType(Find(form, "AccessSel"), RadioButton).Checked = True
        Dim labels = FormTests.Labels(form)
        PressOK(form)

        Assert.Equal(labels, Assert.Single(Rows()))
        ' For English the row holds the label captions rather than the typed Printed on, and no
        ' English file is written.
        Assert.False(File.Exists(Path.Combine(Config, "English")))
        Assert.StartsWith("1|", Read("sqlsetting"))
        Assert.Equal("English|" & vbCrLf, Read("language"))
    End Sub

    <Fact>
    Public Sub AllBoxesBlankStoresTheLabelCaptionsAndEmptiesTheLanguageFiles()
        File.WriteAllText(Path.Combine(Config, "language"), "German|")
        File.WriteAllText(Path.Combine(Config, "treport"), "2|Printed Date|Druckdatum")
        Dim form = OpenForm()
        ' Whitespace-only text counts as blank, so every box is blank even though treport put
        ' Druckdatum into box 2.
        Find(form, "_TextPN_2").Text = "   "
        Dim labels = FormTests.Labels(form)
        PressOK(form)

        Assert.Equal(labels, Assert.Single(Rows()))
        Assert.Equal("", Read("treport"))
        Assert.Equal("", Read("language"))
        Assert.False(File.Exists(Path.Combine(Config, "German")))
    End Sub

    ' OK on a failing save: the message box it shows is read and closed, and the form stays open.
    Private Shared Function PressOKAndReadTheError(ByVal form As Form) As String
        ' Stays Nothing if no other form opens before the click returns.
        Dim shown As String = Nothing
        ' A Windows Forms timer ticks on the UI thread inside the message box's modal loop, while
        ' PerformClick is blocked until the box closes.
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       ' ToArray copies the list first, because closing a dialog
                                       ' changes OpenForms during the loop.
                                       For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot form).ToArray()
                                           ' Reads the shown text from the dialog's private
                                           ' msgbox_text field by reflection.
                                           shown = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(dialog)
                                           dialog.Close()
                                       Next
                                   End Sub
            timer.Start()
            CType(Find(form, "Save"), Button).PerformClick()
        End Using
        Assert.False(form.IsDisposed)
        Return shown
    End Function

    <Fact>
    Public Sub AFailedDatabaseStepIsShownAndKeepsTheFormAndTheSavedRow()
        ' A Report table of an earlier schema, without Customized, holding a saved row: the insert
        ' fails after the delete.
        Execute("ALTER TABLE Report DROP COLUMN Customized; INSERT INTO Report VALUES ('Druckdatum'" & String.Concat(Enumerable.Repeat(", ''", 30)) & ")")
        Using form = OpenForm()
            Choose(form, "French")
            Find(form, "_TextPN_2").Text = "Date d'impression"
            Assert.StartsWith("Save Failed: ", PressOKAndReadTheError(form))
            ' The earlier row remaining as the only row means the delete does not stand once the
            ' insert fails.
            Assert.Equal("Druckdatum", Assert.Single(Rows())(0))

            ' Without the database the settings files are still written, with the captions as typed,
            ' and no database is made.
            File.Delete(Database)
            Assert.StartsWith("Save Failed: Could not find file", PressOKAndReadTheError(form))
        End Using
        Assert.Equal("French|" & vbCrLf, Read("language"))
        ' The French file starts with the caption as typed, even though both database steps
        ' failed.
        Assert.StartsWith("Date d'impression|", Read("French"))
        Assert.False(File.Exists(Database))
    End Sub
End Class
