''' <summary>
''' A plain, empty form that Settings_Dialog shows hidden, so that the program lives on while
''' Home_Form is closed and opened again.
''' </summary>
Public Class Invisible
    Inherits System.Windows.Forms.Form
End Class
