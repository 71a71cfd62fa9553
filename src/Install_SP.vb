''' <summary>
''' The install page started when the language dialog's index is 5.
''' </summary>
Public Class Install_SP

End Class
