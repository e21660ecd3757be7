''' <summary>
''' Captures the window the user is working in, as it stands on the screen, for printing.
''' </summary>
Public Class ScreenCapture

    Public Shared Function GrabActiveWindow() As Image
        Dim win As Form = Form.ActiveForm
        ' Without a window manager no form is active; the last one opened is then the one in use.
        If win Is Nothing Then win = Application.OpenForms(Application.OpenForms.Count - 1)
        ' Lets the window repaint what a dialog closed just now left over it.
        Application.DoEvents()
        Dim bmp As New Bitmap(win.Width, win.Height)
        Using g As Graphics = Graphics.FromImage(bmp)
            g.CopyFromScreen(win.Location, Point.Empty, win.Size)
        End Using
        Return bmp
    End Function

End Class
