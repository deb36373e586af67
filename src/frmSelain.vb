''' <summary>
''' Shows the help page Ohje.html from the program's own folder in the embedded browser.
''' </summary>
Public Class frmSelain

    Private Sub frmSelain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Ohjelman mukana tuleva ohjesivu:
        WebBrowser1.Navigate(New Uri(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Ohje.html")))
    End Sub

End Class
