''' <summary>
''' Declares an empty public class that has no fields, methods or behavior.
''' </summary>
Public Class Combat

End Class
