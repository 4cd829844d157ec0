''' <summary>
''' Enter and Esc both trigger buttonOK, the only visible close control.
''' </summary>
Public Class ErrorForm

End Class
