' Stand-in for the Tao Framework's OpenGL control (Tao.Platform.Windows.SimpleOpenGlControl),
' which no package registry here serves: a plain UserControl that draws nothing.
Namespace Global.Tao.Platform.Windows
    Public Class SimpleOpenGlControl
        Inherits System.Windows.Forms.UserControl
    End Class
End Namespace
