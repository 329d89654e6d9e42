Public Class Handmatig
    Inherits System.Windows.Forms.Form
End Class
