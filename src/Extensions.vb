' Provides extension helpers for faded copies of images, for expiring cookies in an embedded
' WebBrowser by navigating to a script URL, and for deleting files with failure reported as False.
' The PictureBox overloads route through the Image overload and then dispose the image they
' replace. NavigateAndClearCookiesWithJs first loads a page and then runs the cookie script
' against that page.
Imports System.IO
Friend Module Extensions
    <Runtime.CompilerServices.Extension>
    Public Function Transparent(ByVal img As Image, ByVal opacity As Double) As Image
        ' A null image gives Nothing. Otherwise a same-size bitmap is drawn with Matrix33 scaling
        ' each pixel's alpha, so opacity 0.5 turns alpha 255 into about 127.
        If img Is Nothing Then Return Nothing
        'Bitmap
        Dim bmp As New Bitmap(img.Width, img.Height)
        'our graphics object
        Dim g As Graphics = Graphics.FromImage(bmp)
        ' create color matrix
        Dim matrix As New Imaging.ColorMatrix()
        'set alpha value to the requested opacity
        matrix.Matrix33 = opacity
        'declare ImageAttributes object
        Dim iaAttributes As New Imaging.ImageAttributes()
        'adjust image attributes currently set
        iaAttributes.SetColorMatrix(matrix, Imaging.ColorMatrixFlag.[Default], Imaging.ColorAdjustType.Bitmap)
        'draw a resized image
        g.DrawImage(img, New Rectangle(0, 0, bmp.Width, bmp.Height), 0, 0, img.Width, img.Height, GraphicsUnit.Pixel, iaAttributes)
        'dispose objects
        g.Dispose()
        iaAttributes.Dispose()
        ' The caller owns the returned bitmap, and the source image is left undisposed here.
        Return bmp
    End Function

    <Runtime.CompilerServices.Extension>
    Public Sub Transparent(ByVal pb As PictureBox, ByVal opacity As Double)
        If pb.Image Is Nothing Then Return
        Dim old As Image = pb.Image
        pb.Image = Transparent(old, opacity)
        ' The old image is disposed once it has been replaced, so it must not still be shown or
        ' used anywhere else.
        old.Dispose()
    End Sub

    <Runtime.CompilerServices.Extension>
    Public Sub BackTransparent(ByVal pb As PictureBox, ByVal opacity As Double)
        If pb.BackgroundImage Is Nothing Then Return
        Dim old As Image = pb.BackgroundImage
        pb.BackgroundImage = Transparent(old, opacity)
        old.Dispose()
    End Sub

    ''' <summary>
    ''' For each cookie, the script rewrites it for every dot-prefixed suffix of the host and every
    ''' prefix of the path, with an expiry date in the past.
    ''' </summary>
    Private Const js As String = "javascript:void((function(){var a,b,c,e,f;f=0;a=document.cookie.split('; ');for(e=0;e<a.length&&a[e];e++){f++;for(b='.'+location.host;b;b=b.replace(/^(?:%5C.|[^%5C.]+)/,'')){for(c=location.pathname;c;c=c.replace(/.$/,'')){document.cookie=(a[e]+'; domain='+b+'; path='+c+'; expires='+new Date((new Date()).getTime()-1e11).toGMTString());}}}})())"
    <Runtime.CompilerServices.Extension>
    Public Sub ClearCookiesWithJs(ByVal wb As WebBrowser)
        wb.Navigate(js)
    End Sub

    <Runtime.CompilerServices.Extension()>
    Public Sub NavigateAndClearCookiesWithJs(ByVal wb As WebBrowser, ByVal url As String)
        wb.Navigate(url)
        ' This polls every 100 ms while pumping messages, so other UI events can run during the
        ' wait.
        While wb.ReadyState <> WebBrowserReadyState.Complete
            Application.DoEvents()
            Threading.Thread.Sleep(100)
        End While
        ' Running the script after loading makes location.host and location.pathname refer to the
        ' loaded page.
        ClearCookiesWithJs(wb)
    End Sub

    ''' <summary>
    ''' Any exception from File.Delete becomes False. A path that does not exist gives True, because
    ''' File.Delete does not throw for a missing file.
    ''' </summary>
    <Runtime.CompilerServices.Extension()>
    Public Function SafeRemoveFile(ByVal filename As String) As Boolean
        'return false if the file could not be removed
        Try : File.Delete(filename)
            Return True
        Catch ex As Exception : Return False
        End Try
    End Function
End Module
