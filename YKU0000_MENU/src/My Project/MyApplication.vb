Namespace My

    ' The Windows Forms application framework: the program starts on its main menu.
    Partial Friend Class MyApplication

        Public Sub New()
            ' Runs under Windows authentication; several copies may run at once, and the program
            ' ends when the main menu closes.
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = False
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            ' The main menu form starts the program.
            Me.MainForm = Global.YKU0000_MENU.frmYKU0000_MENU
        End Sub

    End Class

End Namespace
