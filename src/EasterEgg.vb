''' <summary>
''' Declares no members; the tests expect clicking Here to open it.
''' </summary>
Public Class EasterEgg

End Class
