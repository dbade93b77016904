''' <summary>
''' Drives the main window through ProgramTest. Each test starts in a fresh working folder that
''' holds both language files but no Java security folder, so setting.ini and Exception.sites exist
''' only when a test writes them. MessageShownBy runs a button click, closes the message box it
''' raises and returns that box's text, which lets each test check both the message and its effect
''' on the boxes or the file.
''' </summary>
Public Class Form1Tests
    Inherits ProgramTest

    Private ReadOnly Property SitesFile As String
        Get
            Return Path.Combine(SitesFolder, "Exception.sites")
        End Get
    End Property

    ' The lines that setting.ini gets from the Türkçe and İngilizce items, which then restart the program,
    ' and a language that has no file here.
    <Theory>
    <InlineData(Nothing, "JAVA Security Exception Toplu Site Ekleme v1", "OKU", "İngilizce")>
    <InlineData("language.tr-TR", "JAVA Security Exception Toplu Site Ekleme v1", "OKU", "İngilizce")>
    <InlineData("language=en-US", "JAVA Security Exception Bulk Site Adder v1", "READ", "English")>
    <InlineData("language=de-DE", "JAVA Security Exception Toplu Site Ekleme v1", "OKU", "İngilizce")>
    Public Sub StartShowsTheLanguageThatSettingIniNames(setting As String, title As String, oku As String, english As String)
        ' Nothing leaves setting.ini absent. The rows expect the Turkish texts for a line without
        ' "=" and for de-DE, which has no xml file here, just as for no file at all.
        If setting IsNot Nothing Then File.WriteAllText("setting.ini", setting)
        Dim form = StartForm1()
        Assert.Equal({title, oku, english}, {form.Text, form.oku.Text, form.İngilizceTo.Text})
    End Sub

    <Fact>
    Public Sub OkuLoadsTheExceptionSiteList()
        Directory.CreateDirectory(SitesFolder)
        File.WriteAllText(SitesFile, "https://a.example" & vbCrLf & "https://b.example")
        Dim form = StartForm1()
        ' Nothing here means oku raised no message box while loading the list.
        Assert.Null(MessageShownBy(AddressOf form.oku.PerformClick))
        Assert.Equal("https://a.example" & vbCrLf & "https://b.example", form.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub OkuWithoutTheFileShowsNotFound()
        Dim form = StartForm1()
        form.TextBox1.Text = "old"
        ' A failed read leaves the upper box's earlier text untouched.
        Assert.Equal("Kayıtlı site bulunamadı", MessageShownBy(AddressOf form.oku.PerformClick))
        Assert.Equal("old", form.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub KaydetWritesTheLowerBoxLines()
        Directory.CreateDirectory(SitesFolder)
        File.WriteAllText(SitesFile, "https://old.example")
        Dim form = StartForm1()
        form.TextBox2.Text = "https://c.example" & vbCrLf & "https://d.example"
        ' The write replaces the whole file, so the old site is gone and each line of the lower
        ' box becomes one line.
        Assert.Equal("Java Exception Site List Güncellendi", MessageShownBy(AddressOf form.yaz.PerformClick))
        Assert.Equal({"https://c.example", "https://d.example"}, File.ReadAllLines(SitesFile))
    End Sub

    <Fact>
    Public Sub KaydetIntoAMissingFolderShowsTheRefusal()
        Dim form = StartForm1()
        form.TextBox2.Text = "https://c.example"
        Assert.Equal("Sisteminiz Engel Oluyor Yönetici olduğunuzdan Emin Olun", MessageShownBy(AddressOf form.yaz.PerformClick))
        ' ProgramTest deleted the folder before the test, and yaz does not create it, so the write
        ' fails into the refusal message.
        Assert.False(Directory.Exists(SitesFolder))
    End Sub
End Class
