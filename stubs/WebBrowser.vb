' Stand-in for the WebBrowser control, whose engine Mono does not have here (its Navigate does
' nothing and its ReadyState never completes). It shows the address it was asked to load and
' reports Complete. It has no page, so Document is Nothing.
Namespace Global.System.Windows.Forms

    Public Class WebBrowser
        Inherits Control

        Private ReadOnly lblKtovet As New Label With {.Dock = DockStyle.Fill}

        Public Property AllowNavigation As Boolean = True
        Public Property ScriptErrorsSuppressed As Boolean
        Public ReadOnly Property ReadyState As WebBrowserReadyState = WebBrowserReadyState.Complete
        Public ReadOnly Property Document As HtmlDocument = Nothing
        Public ReadOnly Property Url As Uri

        Public Sub New()
            Controls.Add(lblKtovet)
        End Sub

        Public Sub Navigate(urlString As String)
            _Url = If(String.IsNullOrEmpty(urlString), New Uri("about:blank"), New Uri(urlString))
            lblKtovet.Text = _Url.ToString()
        End Sub

        Public Sub Navigate(url As Uri)
            Navigate(url.ToString())
        End Sub

        Public Sub Navigate(urlString As String, newWindow As Boolean)
            Navigate(urlString)
        End Sub
    End Class

End Namespace
