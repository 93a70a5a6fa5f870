''' <summary>
''' The main form. The Startup handler ends the program before it is shown.
''' </summary>
Public Class SimpleTest
    Inherits System.Windows.Forms.Form
End Class
