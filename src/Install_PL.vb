''' <summary>
''' The install page started when the language dialog's index is 4.
''' </summary>
Public Class Install_PL

End Class
