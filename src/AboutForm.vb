' Clicking the button makes the main form visible again, then closes this dialog.
Imports PureComponents.EntrySet.Controls

Public Class AboutForm
  
    Private Sub ButtonClick(sender As Object, e As EventArgs) Handles Button1.Click
        MainForm.Visible = True
        Close()
    End Sub

End Class
