''' <summary>
''' The window of level 1. Form3 closes it when it closes.
''' </summary>
Public Class Form1
    Inherits System.Windows.Forms.Form
End Class
