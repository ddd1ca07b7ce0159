''' <summary>
''' Form class whose body here declares no fields, handlers or methods.
''' </summary>
Public Class frm_WingDiagram

End Class
