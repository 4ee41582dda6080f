' On load, the EntrySet runtime license is set and the timer starts; the first tick shows the main
' form and closes the splash screen.
Imports System.Windows.Forms
Imports System

Public Class SplashScreen
    Private Sub splash_screen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PureComponents.EntrySet.Licensing.RunTimeLicenseKey = "ENTRYSET-RUNTIME-LICENSE-KEY"
        Timer1.Enabled = True
     End Sub
    Private Sub OnTimer(sender As Object, e As EventArgs) Handles Timer1.Tick

        MainForm.Show()
        Close()
    End Sub
End Class
