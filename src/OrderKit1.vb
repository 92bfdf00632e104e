''' <summary>
''' Handles WebBrowser1's DocumentCompleted event with an empty handler, so loads trigger nothing.
''' </summary>
Public NotInheritable Class OrderKit1
    ''' <summary>
    ''' Raised once per loaded document, so pages with frames raise it repeatedly.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

    End Sub
End Class
