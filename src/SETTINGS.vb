''' <summary>
''' Holds the installer's branding; Form1_Load copies it onto the pages. Nothing shows this form.
''' </summary>
Public Class SETTINGS

End Class
