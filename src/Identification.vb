''' <summary>
''' start_Load hides the button that opens this dialog; the form only has to exist for the build.
''' </summary>
Public Class Identification
    Inherits System.Windows.Forms.Form

    Public _sender As start
End Class
