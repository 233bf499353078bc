Imports System.IO
Imports System.Windows.Forms
Imports Xunit

' The tests share the Config folder beside the program, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class FormTests
    ''' <summary>
    ''' Resolves to the Config folder directly under the test output folder, which is where the
    ''' program is expected to read its settings files.
    ''' </summary>
    Public Shared ReadOnly Config As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Config")

    ' xunit names the test folder without the trailing separator that a started program's folder
    ' has and App_Path relies on; Mono keeps that name in the domain's setup.
    Shared Sub New()
        ' Fetches the current domain's setup object through a private instance property by
        ' reflection, so that its ApplicationBase can be changed.
        Dim setup As AppDomainSetup = GetType(AppDomain).GetProperty("SetupInformationNoCopy", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(AppDomain.CurrentDomain)
        ' Appends the separator to Config's parent, so for example a base of /x/bin/ gives Config
        ' /x/bin/Config, whose parent /x/bin becomes /x/bin/ again.
        setup.ApplicationBase = Path.GetDirectoryName(Config) & Path.DirectorySeparatorChar
    End Sub

    ' Empty language and treport files, as shipped, and nothing else in Config.
    Public Shared Sub ResetConfig()
        ' Deleting the whole folder first removes any caption or database files an earlier test
        ' left behind.
        If Directory.Exists(Config) Then Directory.Delete(Config, True)
        Directory.CreateDirectory(Config)
        File.WriteAllText(Path.Combine(Config, "language"), "")
        File.WriteAllText(Path.Combine(Config, "treport"), "")
    End Sub

    Public Shared Function OpenForm() As ZenleLor.Translation
        Dim form As New ZenleLor.Translation()
        ' Show and DoEvents let the form's load handling run and fill its controls before a test
        ' reads them.
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Public Shared Function Find(ByVal form As Form, ByVal name As String) As Control
        ' Searches nested containers as well, and takes the first control with that name; an
        ' unknown name makes the index throw.
        Return form.Controls.Find(name, True)(0)
    End Function

    Public Shared Function Box(ByVal form As Form, ByVal id As Integer) As String
        Return Find(form, "_TextPN_" & id).Text
    End Function

    Public Shared Function Labels(ByVal form As Form) As String()
        ' Range(2, 32) yields the ids 2 through 33, so index 0 holds _LabelPS_2 and index 31 holds
        ' _LabelPS_33.
        Return Enumerable.Range(2, 32).Select(Function(id) Find(form, "_LabelPS_" & id).Text).ToArray()
    End Function

    Public Shared Sub Choose(ByVal form As Form, ByVal language As String)
        CType(Find(form, "GroupList"), ComboBox).SelectedItem = language
    End Sub

    Private Shared Function Line(ParamArray first As String()) As String
        ' Pads the given captions to 32 fields with "T" plus the id, so Line("Old") gives
        ' Old|T3|…|T33, because Range(3, 31) runs from 3 to 33.
        Return String.Join("|", first.Concat(Enumerable.Range(first.Length + 2, 32 - first.Length).Select(Function(id) "T" & id)))
    End Function

    <Fact>
    Public Sub StartRestoresLanguageAndSavedCaptions()
        ResetConfig()
        ' Three languages are listed, yet the assertions expect GroupList to show German, with
        ' boxes 2 and 3 filled from the German file.
        File.WriteAllText(Path.Combine(Config, "language"), "French|" & vbCrLf & "German|" & vbCrLf & "English|" & vbCrLf)
        File.WriteAllText(Path.Combine(Config, "German"), Line("Druckdatum", "Geändert") & vbCrLf)
        ' The assertions expect the Summe entry for id 5 to win over T5 from the German file, and
        ' the rows for ids 34 and 1 to leave every caption and box untouched.
        File.WriteAllText(Path.Combine(Config, "treport"), "5|Total|Summe" & vbCrLf & "34|x|Nein" & vbCrLf & "1|x|Nein" & vbCrLf)
        Using form = OpenForm()
            Dim captions = Labels(form)
            Assert.Equal("Printed Date", captions(0))
            Assert.Equal("Customized", captions(31))
            Assert.True(captions.All(Function(text) text <> ""))
            Assert.NotEqual("", Find(form, "LabelPopup").Text)
            Assert.Equal("German", Find(form, "GroupList").Text)
            Assert.Equal("Druckdatum", Box(form, 2))
            Assert.Equal("Geändert", Box(form, 3))
            Assert.Equal("Summe", Box(form, 5))
            Assert.Equal("T33", Box(form, 33))
        End Using
    End Sub

    <Fact>
    Public Sub PickingALanguageFillsTheBoxesFromItsFile()
        ResetConfig()
        ' Only the last of the two lines is expected in the boxes.
        File.WriteAllText(Path.Combine(Config, "French"), Line("Old") & vbCrLf & Line("Date d'impression") & vbCrLf)
        Directory.CreateDirectory(Path.Combine(Config, "Report"))
        File.WriteAllText(Path.Combine(Config, "Report", "Spanish.txt"), Line("Fecha") & vbCrLf)
        Using form = OpenForm()
            Choose(form, "French")
            Assert.Equal("Date d'impression", Box(form, 2))
            Assert.Equal("T3", Box(form, 3))
            Assert.Equal("T33", Box(form, 33))
            ' Without Config\Spanish, Config\Report\Spanish.txt is read.
            Choose(form, "Spanish")
            Assert.Equal("Fecha", Box(form, 2))
            ' Neither file: the boxes are cleared.
            Choose(form, "Italian")
            ' All 32 boxes, ids 2 to 33, must be empty.
            Assert.True(Enumerable.Range(2, 32).All(Function(id) Box(form, id) = ""))
        End Using
    End Sub

    <Fact>
    Public Sub MsAccessDisablesTheServerBoxesAndSqlServerEnablesThem()
        ResetConfig()
        Using form = OpenForm()
            Dim boxes = {"TextBox1", "TextBox2", "TextBox3", "TextBox4", "btnConnect"}.Select(Function(name) Find(form, name)).ToArray()
            ' Text typed before the boxes are disabled has to survive being disabled and enabled
            ' again.
            boxes(0).Text = "dbhost"
            CType(Find(form, "AccessSel"), RadioButton).Checked = True
            Assert.True(boxes.All(Function(c) Not c.Enabled))
            CType(Find(form, "SqlSel"), RadioButton).Checked = True
            Assert.True(boxes.All(Function(c) c.Enabled))
            Assert.Equal("dbhost", boxes(0).Text)
        End Using
    End Sub

    <Fact>
    Public Sub CancelClosesWithoutWritingAnyFile()
        ResetConfig()
        ' No Using is needed, because Cancel disposes the form, and DoEvents lets the close finish
        ' before IsDisposed is checked.
        Dim form = OpenForm()
        Find(form, "_TextPN_2").Text = "Druckdatum"
        Choose(form, "German")
        CType(Find(form, "Cancel"), Button).PerformClick()
        Application.DoEvents()
        Assert.True(form.IsDisposed)
        ' The entries are sorted by name so that the comparison does not depend on the order the
        ' file system lists them in.
        Assert.Equal({"language", "treport"}, Directory.GetFileSystemEntries(Config).Select(Function(p) Path.GetFileName(p)).OrderBy(Function(n) n).ToArray())
        Assert.Equal("", File.ReadAllText(Path.Combine(Config, "language")))
        Assert.Equal("", File.ReadAllText(Path.Combine(Config, "treport")))
    End Sub
End Class
