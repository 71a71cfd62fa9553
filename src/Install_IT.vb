''' <summary>
''' The install page started when the language dialog's index is 2.
''' </summary>
Public Class Install_IT

End Class
