Public Class Maaklijsten
    Inherits System.Windows.Forms.Form
End Class
