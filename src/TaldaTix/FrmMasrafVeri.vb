' Declares the public class FrmMasrafVeri, which holds no members, in TaldaTix.
Namespace TaldaTix
Public Class FrmMasrafVeri

End Class
End Namespace
