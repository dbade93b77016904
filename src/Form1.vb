' Views and rewrites the current user's Java deployment exception site list, and sets the form's
' captions from a language file at startup. The read button fills TextBox1 through FS, while the
' write button replaces the file with TextBox2's lines, so reading and editing use separate boxes.
' On load, a code taken from setting.ini picks the XML file whose nodes give each control its
' text. The language menu items rewrite setting.ini and restart the application so that load runs
' again.
Imports System.IO
Imports System.Xml

Public Class Form1
Private Const TR_LANGUAGE_FILE As String = "language.tr-TR.xml"
Private Const EN_LANGUAGE_FILE As String = "language.en-US.xml"
Private selectedLanguage As String = "language.en-US"
Private Sub yaz_Click(sender As Object, e As EventArgs) Handles yaz.Click
Try
        Dim Dizin As String = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile)

' This StreamWriter constructor overwrites the file or creates it. A missing security folder or
' denied access throws and reaches the single generic error message.
Using sw As StreamWriter = New StreamWriter(Dizin & "\AppData\LocalLow\Sun\Java\Deployment\security\Exception.sites")
For Each line As String In TextBox2.Lines
sw.WriteLine(line)
Next

' The message box is still inside Using, so buffered lines may not reach disk until the user
' closes it and the writer is disposed.
MsgBox("Java Exception Site List Güncellendi", MsgBoxStyle.Information)
End Using
Catch ex As Exception
MsgBox("Sisteminiz Engel Oluyor Yönetici olduğunuzdan Emin Olun", MsgBoxStyle.Critical)
End Try
End Sub

    Private Sub oku_Click(sender As Object, e As EventArgs) Handles oku.Click
        ' FS is called only to fill TextBox1; its return value is discarded.
        FS()
    End Sub

    Private Sub hakkindaBt_Click(sender As Object, e As EventArgs) Handles hakkindaBt.Click
        lisans.Show()
    End Sub
    Private Function FS() As FileStream
        Try
            Dim Dizin As String = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile)
            FS = New FileStream(Dizin & "\AppData\LocalLow\Sun\Java\Deployment\security\Exception.sites", FileMode.Open, FileAccess.Read)
            Dim br As StreamReader = New StreamReader(FS)
            br.BaseStream.Seek(0, SeekOrigin.Begin)
            ' ReadToEnd consumes the stream, so the loop body runs at most once. An empty file
            ' leaves TextBox1 unchanged.
            While br.Peek() > -1
                TextBox1.Text = ""
                TextBox1.Text += br.ReadToEnd
            End While
            br.Close()
        Catch ex As Exception
            ' Any failure, such as a missing file, leaves TextBox1 as it was.
            MsgBox("Kayıtlı site bulunamadı", MsgBoxStyle.OkOnly)
        End Try
    End Function


    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim settingsFile As String = "setting.ini"
        ' This local hides the class field of the same name.
        Dim selectedLanguage As String = ""
        If File.Exists(settingsFile) Then
            For Each line As String In File.ReadAllLines(settingsFile)
                If line.StartsWith("language=") Then
                    ' For example, "language=en-US" gives "en-US", so "en-US.xml" is loaded.
                    selectedLanguage = line.Replace("language=", "")
                    Exit For
                End If
            Next
        End If
        If String.IsNullOrEmpty(selectedLanguage) Then
            selectedLanguage = "tr-TR"
        End If
        Dim xmlDocument As New XmlDocument()
        xmlDocument.XmlResolver = Nothing
        ' Without the language file the designer's Turkish texts stay.
        If Not File.Exists(selectedLanguage & ".xml") Then Exit Sub
        xmlDocument.Load(selectedLanguage & ".xml")
        ' If a node is absent, SelectSingleNode returns Nothing and reading InnerText throws.
        Me.Text = xmlDocument.SelectSingleNode("/language/baslik").InnerText
        oku.Text = xmlDocument.SelectSingleNode("/language/oku").InnerText
        yaz.Text = xmlDocument.SelectSingleNode("/language/yaz").InnerText
        hakkindaBt.Text = xmlDocument.SelectSingleNode("/language/hakkindaBt").InnerText
        GBox1.Text = xmlDocument.SelectSingleNode("/language/gbox1").InnerText
        GBox2.Text = xmlDocument.SelectSingleNode("/language/gbox2").InnerText
        AyarlarTo.Text = xmlDocument.SelectSingleNode("/language/Ayarlar").InnerText
        DilDeğiştirTo.Text = xmlDocument.SelectSingleNode("/language/DilDeğiştir").InnerText
        TürkçeTo.Text = xmlDocument.SelectSingleNode("/language/Türkçe").InnerText
        İngilizceTo.Text = xmlDocument.SelectSingleNode("/language/İngilizce").InnerText
    End Sub

    Private Sub TürkçeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TürkçeTo.Click
        ' WriteAllText replaces the whole settings file, and the restart reruns Form1_Load.
        File.WriteAllText("setting.ini", "language.tr-TR")
        Application.Restart()
    End Sub

    Private Sub İngilizceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles İngilizceTo.Click
        File.WriteAllText("setting.ini", "language=en-US")
        Application.Restart()
    End Sub
End Class
