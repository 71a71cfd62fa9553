''' <summary>
''' The install page started when the language dialog's index is 6.
''' </summary>
Public Class Install_FR

End Class
