Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test in a working folder of its own that holds the language files, as the program runs
''' from its output folder. The user profile is the test run's own HOME (see the README).
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Private ReadOnly startFolder As String = Environment.CurrentDirectory
    Protected ReadOnly SitesFolder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile),
                                                            "AppData", "LocalLow", "Sun", "Java", "Deployment", "security")

    Protected Sub New()
        Assert.StartsWith(Path.GetTempPath(), SitesFolder)
        Dim work As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        For Each name As String In {"tr-TR.xml", "en-US.xml"}
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name), Path.Combine(work, name))
        Next
        Environment.CurrentDirectory = work
        If Directory.Exists(SitesFolder) Then Directory.Delete(SitesFolder, True)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        JAVA_Security.My.Forms.lisans = Nothing
        JAVA_Security.My.Forms.Form1 = Nothing
        Environment.CurrentDirectory = startFolder
    End Sub

    ''' <summary>The main window as the program builds it, on screen; a failure of its Load fails the test.</summary>
    Protected Shared Function StartForm1() As JAVA_Security.Form1
        Dim failure As Exception = Nothing
        Dim onFailure As New Threading.ThreadExceptionEventHandler(Sub(sender, e) failure = e.Exception)
        AddHandler Application.ThreadException, onFailure
        Dim form As JAVA_Security.Form1 = JAVA_Security.My.Forms.Form1
        form.Show()
        RemoveHandler Application.ThreadException, onFailure
        Assert.Null(failure)
        Return form
    End Function

    ''' <summary>Runs the action, closes the message box that it shows and returns its text: Nothing when none shows.</summary>
    Protected Shared Function MessageShownBy(ByVal action As Action) As String
        Dim text As String = Nothing
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each open As Form In Application.OpenForms
                        If open.GetType().Name = "MessageBoxForm" Then
                            text = CStr(open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(open))
                            open.Close()
                            Exit For
                        End If
                    Next
                End Sub
            timer.Start()
            action()
        End Using
        Return text
    End Function
End Class
