''' <summary>
''' The program's changes, newest first. Opened from the Changelog buttons on the Welcome and About
''' tabs.
''' </summary>
Public Class changelog

End Class
