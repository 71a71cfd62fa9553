''' <summary>
''' The install page started when the language dialog's index is 3.
''' </summary>
Public Class Install_DK

End Class
