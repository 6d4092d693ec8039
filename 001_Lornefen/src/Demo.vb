''' <summary>
''' Declares no members, fields or methods of its own.
''' </summary>
Class Demo
    Inherits FConsA
End Class
