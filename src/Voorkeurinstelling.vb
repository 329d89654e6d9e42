Public Class Voorkeurinstelling
    Inherits System.Windows.Forms.Form
End Class
