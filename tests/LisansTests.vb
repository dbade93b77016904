Imports System.Reflection

''' <summary>
''' Tests the licence screen and IniFiless. OpenLisans writes a stored key into the licence file and
''' opens the screen from the main window, so the screen's tests start with that key present. The
''' IniFiless tests trace Yaz through replacing, inserting and appending, and check GetString
''' against the rewritten file.
''' </summary>
Public Class LisansTests
    Inherits ProgramTest

    ' Mono maps no drive letter: this path stays in the working folder, as C:/ProgramData/lisans.ini.
    Private Const LicenceFile As String = "C:\ProgramData\lisans.ini"
    ''' <summary>
    ''' The file's text is compared to this exactly, including its trailing line break, to prove
    ''' that a refused key writes nothing.
    ''' </summary>
    Private Const StoredKey As String = "[javalisans]" & vbCrLf & "serial=0123456789abcdef" & vbCrLf

    ''' <summary>The licence screen as Hakkında opens it.</summary>
    Private Shared Function OpenLisans() As JAVA_Security.lisans
        ' Mono reads this Windows-style path as a folder name relative to the test's working
        ' folder.
        Directory.CreateDirectory("C:/ProgramData")
        File.WriteAllText(LicenceFile, StoredKey)
        StartForm1().hakkindaBt.PerformClick()
        Return JAVA_Security.My.Forms.lisans
    End Function

    <Fact>
    Public Sub HakkindaOpensTheScreenWithTheProcessorIdAndStoredKeyUnlicensed()
        Dim screen = OpenLisans()
        Assert.True(screen.Visible)
        ' Sixteen hexadecimal digits, the form of the ProcessorId that the Wmi module builds from
        ' /proc/cpuinfo.
        Assert.Matches("^[0-9A-F]{16}$", screen.ln.Text)
        Assert.Equal(screen.TextBox3.Text, screen.ln.Text)
        Assert.Equal("0123456789abcdef", screen.la.Text)
        Assert.Equal("Program Lisanssız", screen.ls.Text)
    End Sub

    <Fact>
    Public Sub TamamRefusesAWrongKeyAndStoresNothing()
        Dim screen = OpenLisans()
        screen.TextBox2.Text = "wrong"
        Assert.Equal("Lisans Geçersiz.Lütfen geçerli bir lisans Anahtarı girin.", MessageShownBy(AddressOf screen.tamambt.PerformClick))
        Assert.Equal(StoredKey, File.ReadAllText(LicenceFile))
        Assert.True(screen.Visible)
    End Sub

    <Fact>
    Public Sub KeyLabelDoubleClickShowsTheKeyAndXCloses()
        Dim screen = OpenLisans()
        ' OnMouseDoubleClick is protected and has no Perform method, so reflection raises the
        ' double click.
        Dim onDoubleClick = GetType(Control).GetMethod("OnMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance)
        Assert.Equal("0123456789abcdef", MessageShownBy(Sub() onDoubleClick.Invoke(screen.la, {New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)})))
        screen.Guna2CircleButton1.PerformClick()
        Assert.True(screen.IsDisposed)
    End Sub

    <Fact>
    Public Sub IniFilessYazReplacesOrAddsOneKeyAndKeepsTheRest()
        File.WriteAllLines("test.ini", {"[a]", "x=1", "", "[javalisans]", "serial=old", "[b]", "y=2"})
        Dim ini As New JAVA_Security.IniFiless("test.ini")
        ' serial is replaced in place. w=3 goes after x=1, the last non-blank line of [a], ahead
        ' of the blank line. [c] is missing, so it is appended at the end.
        ini.Yaz("javalisans", "serial", "new")
        ini.Yaz("a", "w", "3")
        ini.Yaz("c", "v", "4")
        Assert.Equal({"[a]", "x=1", "w=3", "", "[javalisans]", "serial=new", "[b]", "y=2", "[c]", "v=4"}, File.ReadAllLines("test.ini"))
        Assert.Equal("new", ini.GetString("javalisans", "serial", ""))
        ' x exists only in [a], so the lookup in [b] misses and returns the default.
        Assert.Equal("default", ini.GetString("b", "x", "default"))
    End Sub

    <Fact>
    Public Sub IniFilessYazCreatesAMissingFile()
        Dim ini As New JAVA_Security.IniFiless("new.ini")
        ' A missing file reads as no lines, so the default comes back before Yaz creates the file.
        Assert.Equal("default", ini.GetString("javalisans", "serial", "default"))
        ini.Yaz("javalisans", "serial", "k")
        Assert.Equal({"[javalisans]", "serial=k"}, File.ReadAllLines("new.ini"))
    End Sub
End Class
