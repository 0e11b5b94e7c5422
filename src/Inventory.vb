''' <summary>
''' Declares an empty class that has no fields, methods or state.
''' </summary>
Public Class Inventory

End Class
