''' <summary>
''' Declares an empty public class; it holds no members, data or behavior here.
''' </summary>
Public Class OBJUVs
End Class
