''' <summary>
''' The window that every slot of Form1, Form3 to Form1000, holds and shows.
''' </summary>
Public Class Form2
    Inherits Form

End Class
