''' <summary>
''' The install page started when the language dialog's index is 1.
''' </summary>
Public Class Install_DE

End Class
