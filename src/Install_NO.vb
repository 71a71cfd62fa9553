''' <summary>
''' The install page started when the language dialog's index is 7.
''' </summary>
Public Class Install_NO

End Class
