''' <summary>
''' Enter and Esc both trigger buttonOK, the only visible close control.
''' </summary>
Public Class ErrorForm

    ''' <summary>
    ''' Prints the dialog as it stands on screen to the default printer.
    ''' </summary>
    Private Sub printButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles printButton.Click
        Dim image As New Bitmap(Width, Height)
        Graphics.FromImage(image).CopyFromScreen(Location, Point.Empty, Size)
        Dim document As New System.Drawing.Printing.PrintDocument()
        AddHandler document.PrintPage, Sub(s, page) page.Graphics.DrawImage(image, 0, 0)
        document.Print()
    End Sub
End Class
