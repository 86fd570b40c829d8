Option Strict On
Option Explicit On


Namespace My

    'Starts the program with set_pass as its main form; it ends when all its forms have closed.
    Partial Friend Class MyApplication

        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterAllFormsClose
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = New Global.Folder_Protector.set_pass
        End Sub
    End Class
End Namespace
