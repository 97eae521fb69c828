Namespace TaldaTix
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

End Class
End Namespace
