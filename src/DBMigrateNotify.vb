''' <summary>
''' Holds no members; it declares an empty public class.
''' </summary>
Public Class DBMigrateNotify
End Class
