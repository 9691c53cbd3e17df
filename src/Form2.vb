''' <summary>
''' The window of level 2. Form3 closes it when it closes.
''' </summary>
Public Class Form2
    Inherits System.Windows.Forms.Form
End Class
