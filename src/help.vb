''' <summary>
''' The class body is empty, declaring no fields, methods or handlers here.
''' </summary>
Public Class help

End Class
