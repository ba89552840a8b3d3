''' <summary>
''' Handles two form events: clicking the link opens the downloads web page, and each completed page
''' load in the embedded browser stops script error dialogs from showing.
''' </summary>
Public Class UpdateManager

#Region "Updater"

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        System.Diagnostics.Process.Start("http://www.jotdownloads.example/downloads.htm")

    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

        ' This is set only after a page finishes loading, so the first page loads with the default
        ' setting.
        WebBrowser1.ScriptErrorsSuppressed = True

    End Sub

#End Region

End Class
