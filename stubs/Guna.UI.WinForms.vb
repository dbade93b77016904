' Stand-in for the Guna.UI.WinForms control library, which no registry here serves: its label is
' the Windows Forms Label.
Namespace Global.Guna.UI.WinForms
    Public Class GunaLabel
        Inherits Label
    End Class
End Namespace
