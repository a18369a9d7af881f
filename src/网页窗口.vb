''' <summary>
''' On load, navigates the browser to the address held in settings.
''' </summary>
Public Class 网页窗口

    Private Sub 网页窗口_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        WebBrowser1.Navigate(My.Settings.网址)
    End Sub

End Class
