''' <summary>
''' The form holds no code, only read-only text loaded from resources.
''' </summary>
Public Class Whatnew

End Class
