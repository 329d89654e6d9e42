Public Class Kaartjes
    Inherits System.Windows.Forms.Form
End Class
