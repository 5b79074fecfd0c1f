' The first bitmap makes libgdiplus open an X connection and close it at once, to read the screen's
' DPI; Xvfb was seen to drop now and then the connection that WinForms opens right after that. The
' tests call Settle before their first form, so that the two connections lie apart.
Friend Module Display

    Sub New()
        Dim dpi = New System.Drawing.Bitmap(1, 1).HorizontalResolution
        System.Threading.Thread.Sleep(200)
    End Sub

    Sub Settle()
    End Sub

End Module
