Public Class frmVideo

    Private Sub frmVideo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' lblPeula was titled by the button that opened this window.
        wbrInternet.Navigate(VideoNativ)
        Peilut = Peilut & "צפה בהדרכה: " & lblPeula.Text & vbCrLf
    End Sub

End Class
