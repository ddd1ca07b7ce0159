Partial Public Class Aero_1
    Inherits System.Windows.Forms.Form

End Class
