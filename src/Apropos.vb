''' <summary>
''' Declares the class Apropos; its body here adds no members or behaviour.
''' </summary>
Public Class Apropos

End Class
