''' <summary>
''' Declares an empty class that contains no fields, methods or event handlers.
''' </summary>
Public Class IRC

End Class
