''' <summary>
''' Declares an empty class that defines no fields, methods or behaviour.
''' </summary>
Class Form1

End Class
