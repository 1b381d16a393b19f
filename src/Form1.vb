' The plain main window: the program's own forms are not in this repository.
Public Class Form1
    Inherits System.Windows.Forms.Form
End Class
