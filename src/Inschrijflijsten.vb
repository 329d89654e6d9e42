Public Class Inschrijflijsten
    Inherits System.Windows.Forms.Form
End Class
