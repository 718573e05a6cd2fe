''' <summary>
''' Declares an empty public class with no fields, methods or state of its own.
''' </summary>
Public Class Vertex3D
End Class
