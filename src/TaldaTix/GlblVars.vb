Imports App.Support

Namespace TaldaTix
''' <summary>
''' The program's shared windows and constants. The message types are the two that
''' MiscHelpers.ShowMessage shows.
''' </summary>
Module GlblVars
    Private _frmTaldaTix As FrmMain
    Private _frmGenelGoster As FrmListe

    Public ReadOnly lnsTitBslk As String = EncodedStrings.ReadString(2286)
    Public ReadOnly LOG_HATA As String = EncodedStrings.ReadString(2286)
    Public ReadOnly MsjBaslik As String = EncodedStrings.ReadString(2620)
    Public Const MutbkLogRegUnityMgr As String = "Software\UnityObjects"
    Public Const MutbkLogRegStrUnityMgr As String = "InstallDir"
    Public Const CURRENT_USER As String = "me"
    Public Const CSTR_GZIP As String = "gzip"
    Public Const FRSTRSQL As String = "000"
    Public Const FT22 As String = "00"

    ''' <summary>
    ''' The main window, made anew once the last one is closed.
    ''' </summary>
    Public ReadOnly Property frmTaldaTix As FrmMain
        Get
            If _frmTaldaTix Is Nothing OrElse _frmTaldaTix.IsDisposed Then _frmTaldaTix = New FrmMain
            Return _frmTaldaTix
        End Get
    End Property

    ''' <summary>
    ''' The list dialog that MiscHelpers fills and shows.
    ''' </summary>
    Public ReadOnly Property frmGenelGoster As FrmListe
        Get
            If _frmGenelGoster Is Nothing OrElse _frmGenelGoster.IsDisposed Then _frmGenelGoster = New FrmListe
            Return _frmGenelGoster
        End Get
    End Property
End Module

Public Class clsLog
    Public Class LogStat
        Public Shared ToplamIslemSayisi As Integer
    End Class
End Class

Public Class clsSistem
    Public Const MaxPb As Integer = 100
End Class
End Namespace
