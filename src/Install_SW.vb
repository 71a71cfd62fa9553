''' <summary>
''' The install page started when the language dialog's index is 8.
''' </summary>
Public Class Install_SW

End Class
