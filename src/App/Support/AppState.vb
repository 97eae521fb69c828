' Holds the process-wide state shared by the helpers in MiscHelpers and the forms: one
' SqlConnection, one SqlCommand and the last SqlDataReader, reused by ExecuteReader and
' ExecuteCommand, plus firm, period, user and display flags. The connection is opened on first use
' by either helper, which then sets IsConnectionOpen so later calls reuse it. Two JSON setting
' sets are kept: one gives indented output that keeps nulls, and the other has an error handler
' that reports each failure and lets deserialization carry on.
Imports System.Data.SqlClient
Imports System.Text
Imports Newtonsoft.Json


Namespace App.Support
Module AppState

    Public ConnectionString As String
    ''' <summary>
    ''' The reader most recently handed out for ShowListDialog; ExecuteReader's error path closes it
    ''' if it is still open.
    ''' </summary>
    Public Reader As SqlDataReader
    Public FirmNumber As String
    Public PeriodNumber As String
    ''' <summary>
    ''' Set by both dialog helpers from their comma-separated argument, and set to Nothing when that
    ''' argument is empty.
    ''' </summary>
    Public HiddenColumns() As String
    Public Fields() As String
    Public IsTestMode As Boolean = False
    Public BaseDirectory As String = AppDomain.CurrentDomain.BaseDirectory
    Public IsSqlMode As Boolean = False
    Public ExportFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & EncodedStrings.ReadString(29320)
    Public Settings As TaldaTix.Ayarlar = New TaldaTix.Ayarlar
    Public Connection As SqlConnection = New SqlConnection
    ''' <summary>
    ''' Set True once the shared connection has been opened; the helpers only open it while this is
    ''' False.
    ''' </summary>
    Public IsConnectionOpen As Boolean = False
    Public QueryBuilder As StringBuilder = New StringBuilder("")
    ''' <summary>
    ''' Any parameters on this command are removed by ExecuteReader and ExecuteCommand after each
    ''' run, whether it succeeds or fails, so they apply to one query only.
    ''' </summary>
    Public Command As SqlCommand = New SqlCommand
    Public DatabaseName As String = ""
    Public IsUpdating As Boolean = False
    Public IsModified As Boolean = False
    ''' <summary>
    ''' Set False by ShowListDialog when its query returns no rows.
    ''' </summary>
    Public RowPicked As Boolean = False
    ''' <summary>
    ''' Set on every ShowDataTableDialog call; ShowListDialog leaves it unchanged.
    ''' </summary>
    Public ShowFirstColumn As Boolean = False
    Public UserName As String = ""
    ''' <summary>
    ''' Appended to the connection string built by the query helpers; it is the assembly name with
    ''' one substring replaced, after a fixed prefix.
    ''' </summary>
    Public AppConnectionTag As String = EncodedStrings.ReadString(29345) & My.Application.Info.AssemblyName.ToString.Replace(EncodedStrings.ReadString(11718), EncodedStrings.ReadString(29358))
    Public SerializerSettings As JsonSerializerSettings = New JsonSerializerSettings With {.CheckAdditionalContent = True,
                                                                                   .NullValueHandling = NullValueHandling.Include,
                                                                                   .Formatting = Formatting.Indented}
    ''' <summary>
    ''' The handler marks each error Handled, so Json.NET skips the failing member and keeps going
    ''' instead of throwing, and the user sees one message box per error.
    ''' </summary>
    Public ErrorSerializerSettings As JsonSerializerSettings = New JsonSerializerSettings With {.NullValueHandling = NullValueHandling.Ignore,
                                                                                   .Error = Sub(cSourceSender As Object, cError As Serialization.ErrorEventArgs)
                                                                                                Dim cMessage As New StringBuilder("")
                                                                                                cMessage.Clear()
                                                                                                cMessage.AppendLine(EncodedStrings.ReadString(37028) & cError.ErrorContext.Error.Message)
                                                                                                cMessage.AppendLine(EncodedStrings.ReadString(37041) & cError.ErrorContext.Path)
                                                                                                ' An error at the root has no member, so the name is empty there.
                                                                                                Dim cMember As String = Convert.ToString(cError.ErrorContext.Member)
                                                                                                cMessage.AppendLine(EncodedStrings.ReadString(37056) & cMember)
                                                                                                ' Uses SerializerSettings, which keeps null members,
                                                                                                ' so the whole original object appears in the
                                                                                                ' message.
                                                                                                Dim cObject As String = JsonConvert.SerializeObject(cError.ErrorContext.OriginalObject, SerializerSettings)
                                                                                                ' When a member name is known, every occurrence of
                                                                                                ' that name in the serialized text, including inside
                                                                                                ' values, is wrapped between two marker strings so
                                                                                                ' it stands out.
                                                                                                cMessage.AppendLine(EncodedStrings.ReadString(37069) & If(cMember = "", cObject, cObject.Replace(cMember, EncodedStrings.ReadString(37082) & cMember & EncodedStrings.ReadString(37153))))
                                                                                                ShowMessage(cMessage.ToString, EncodedStrings.ReadString(2286))
                                                                                                cError.ErrorContext.Handled = True
                                                                                            End Sub}
End Module

End Namespace
