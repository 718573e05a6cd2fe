Imports Tao.OpenGl
Imports Tao.DevIl
Imports Tao.FreeGlut
Imports Tao.Platform.Windows

Partial Public Class MainWin
  Inherits System.Windows.Forms.Form

End Class
