''' <summary>
''' Declares a form class with no members or behavior of its own.
''' </summary>
Public Class frmZoom

End Class
