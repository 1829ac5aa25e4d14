''' <summary>
''' Loads the local help page from the Help folder under the application path into the embedded
''' browser when the form opens.
''' </summary>
Public Class HelpForm

    Private Sub HelpAboutForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Apppath = GetAppPath()


        Me.Text = "Midnite Classic Help    "
        Try


            WebBrowser1.Navigate("file:\" & Apppath & "\Help\help.html")


            ' Pumps UI messages until the page has finished loading.
            While WebBrowser1.ReadyState <> WebBrowserReadyState.Complete
                Application.DoEvents()
            End While

        Catch ex As Exception
            MsgBox(ex)
        End Try

    End Sub
End Class
