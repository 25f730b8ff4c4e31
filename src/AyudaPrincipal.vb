''' <summary>
''' The class body declares no members, fields or behavior here.
''' </summary>
Public Class AyudaPrincipal

End Class
