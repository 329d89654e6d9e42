Public Class WijzigNamen
    Inherits System.Windows.Forms.Form
End Class
