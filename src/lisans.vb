Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Checks a license key bound to this machine's processor IDs: it reads each ProcessorId through
''' WMI, wraps the joined IDs in a fixed string on both sides, and compares the lowercase-hex MD5 of
''' that text with the serial. On load, a serial saved in the INI file is checked and a match
''' shrinks the form. The confirm button checks the typed key and, on a match, saves it and enables
''' Form1's features.
''' </summary>
Public Class lisans
    Dim path As String
    Dim save As StreamWriter
    Private Function CpuId() As String
        Dim computer As String = "."
        Dim wmi As Object = GetObject("winmgmts:{impersonationLevel=impersonate}!\\" & _
                                        computer & "\root\cimv2")
        Dim processors As Object = wmi.ExecQuery("Select * from " & _
                                                 "Win32_Processor")

        Dim cpuInfo As String = ""
        ' Each ID is appended after ", " and the first two characters are then dropped, so CPUs
        ' "A" and "B" give "A, B" and no CPUs give an empty string.
        For Each cpu In processors
            cpuInfo = cpuInfo & ", " & cpu.ProcessorId
        Next

        If cpuInfo.Length > 0 Then cpuInfo = cpuInfo.Substring(2)

        Return cpuInfo
    End Function
    Public Function MD5_Donustur(ByVal strToHash As String) As String
        Dim md5Obj As New MD5CryptoServiceProvider()
        Dim bytesToHash() As Byte = System.Text.Encoding.ASCII.GetBytes(strToHash)
        bytesToHash = md5Obj.ComputeHash(bytesToHash)
        Dim strResult As String = ""
        For Each b As Byte In bytesToHash
            ' "x2" yields two lowercase hex digits per byte, so the result is 32 characters and
            ' the serial must match in lowercase.
            strResult += b.ToString("x2")
        Next
        Return strResult
    End Function
    Private Sub tamambt_Click(sender As Object, e As EventArgs) Handles tamambt.Click
        Dim efl As New IniFiless("C:\ProgramData\lisans.ini")
        If TextBox2.Text = MD5_Donustur("Ø¶½ß¾¾Ø¶½ß¾¾/*-+" + CpuId() + "Ø¶½ß¾¾Ø¶½ß¾¾/*-+") Then
            MsgBox("Enterprise Lisans Geçerli", MsgBoxStyle.Information)
            ' Saving the serial lets lisans_Load accept it on the next start.
            efl.Yaz("javalisans", "serial", TextBox2.Text)
            Form1.t1lisans.Text = "Enterprise Edition"
            Form1.yaz.Enabled = True
            Me.Close()
        Else
            MsgBox("Lisans Geçersiz.Lütfen geçerli bir lisans Anahtarı girin.", MsgBoxStyle.OkOnly)
        End If
    End Sub
    Private Sub lisans_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim efl As New IniFiless("C:\ProgramData\lisans.ini")
        TextBox3.Text = CpuId()
        ' The empty default makes a missing entry fail the comparison and show the unlicensed
        ' layout.
        TextBox2.Text = efl.GetString("javalisans", "serial", "")

        If (TextBox2.Text = MD5_Donustur("Ø¶½ß¾¾Ø¶½ß¾¾/*-+" + CpuId() + "Ø¶½ß¾¾Ø¶½ß¾¾/*-+")) Then
            ls.Text = "Süresiz"
            lt.Text = "Enterprise"
            la.Text = TextBox2.Text
            ln.Text = "*******"
            Label2.Visible = False
            Me.Height = 177
            TextBox2.Visible = False
            tamambt.Visible = False
        Else
            Me.Height = 235
            ls.Text = "Program Lisanssız"
            lt.Text = "Program Lisanssız"
            la.Text = TextBox2.Text
            ln.Text = TextBox3.Text

        End If
    End Sub

    Private Sub Guna2CircleButton1_Click(sender As Object, e As EventArgs) Handles Guna2CircleButton1.Click
        Me.Close()
    End Sub

    Private Sub la_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles la.MouseDoubleClick
        MsgBox(la.Text, MsgBoxStyle.OkOnly)

    End Sub
End Class
