''' <summary>
''' Adds no members of its own to the Formulario class here.
''' </summary>
Public Class Formulario

End Class
