''' <summary>
''' Declares a class with no members, holding no state or behavior.
''' </summary>
Public Class Rec7bitPCM

End Class
