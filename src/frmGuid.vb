''' <summary>
''' Declares the guide form class, which adds no code of its own.
''' </summary>
Public Class frmGuid

End Class
