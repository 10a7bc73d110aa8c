Namespace My
    ' Starts the program: the compiler's My.Application (MyType WindowsForms) opens Form1.
    Partial Friend Class MyApplication
        Inherits Global.Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.IP_Info.Form1
        End Sub
    End Class
End Namespace
