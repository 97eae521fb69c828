' Stand-in for the Logo ERP's objects (UnityObjects), a host program that can't be had here. It
' holds only the members that TaldaTix calls. Its user, password, database parts and serial number
' come from UnityObjects.xml beside the program, and every posted document is appended to
' UnityObjects.journal.txt there.
Imports System.IO
Imports System.Xml

Namespace UnityObjects
    Public Enum DataObjectType
        doSalesInvoice
        doPurchInvoice
    End Enum

    Public Class UnityApplication
        Private _settings As XmlElement
        Private _lastError As Integer
        Private _lastErrorString As String = ""

        Public Shared ReadOnly Property SettingsFile As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "UnityObjects.xml")
        Public Shared ReadOnly Property JournalFile As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "UnityObjects.journal.txt")

        Public ReadOnly Property Connected As Boolean
            Get
                Return _settings IsNot Nothing
            End Get
        End Property

        Public ReadOnly Property LoggedIn As Boolean

        Public Function Connect() As Boolean
            Try
                Dim doc As New XmlDocument
                doc.Load(SettingsFile)
                _settings = doc.DocumentElement
                Return True
            Catch ex As Exception
                Return Fail(1, "Cannot connect: " & ex.Message)
            End Try
        End Function

        Public Function UserLogin(user As String, password As String) As Boolean
            If Not Connected Then Return Fail(1, "Not connected")
            If user <> Setting("user") OrElse password <> Setting("password") Then Return Fail(2, "Wrong user name or password")
            _LoggedIn = True
            _lastError = 0
            _lastErrorString = ""
            Return True
        End Function

        Public Sub UserLogout()
            _LoggedIn = False
        End Sub

        Public Function GetLastError() As Integer
            Return _lastError
        End Function

        Public Function GetLastErrorString() As String
            Return _lastErrorString
        End Function

        Public Sub GetDBConnInfo(ByRef user As String, ByRef password As String, ByRef owner As String, ByRef server As String,
                                 ByRef database As String, ByRef port As Integer, ByRef extra1 As Integer, ByRef extra2 As String)
            user = Setting("dbUser")
            password = Setting("dbPassword")
            owner = Setting("dbOwner")
            server = Setting("dbServer")
            database = Setting("dbName")
            port = CInt(Val(Setting("dbPort")))
        End Sub

        Public ReadOnly Property SerialNo As String
            Get
                Return Setting("serial")
            End Get
        End Property

        Public Function NewDataObject(type As DataObjectType) As Data
            Return New Data(type)
        End Function

        Private Function Setting(name As String) As String
            Return If(_settings Is Nothing, "", _settings.GetAttribute(name))
        End Function

        Private Function Fail(code As Integer, text As String) As Boolean
            _lastError = code
            _lastErrorString = text
            Return False
        End Function
    End Class

    Public Class Field
        Public Property Value As Object
        Public ReadOnly Property Lines As New Lines
    End Class

    Public Class Fields
        Friend ReadOnly Items As New Dictionary(Of String, Field)

        Public Function FieldByName(name As String) As Field
            If Not Items.ContainsKey(name) Then Items(name) = New Field
            Return Items(name)
        End Function

        Friend Sub Write(writer As TextWriter, indent As String)
            For Each f In Items
                If f.Value.Lines.Count = 0 Then writer.WriteLine(indent & f.Key & "=" & Convert.ToString(f.Value.Value, Globalization.CultureInfo.InvariantCulture))
            Next
        End Sub
    End Class

    Public Class Lines
        Private ReadOnly _items As New List(Of Fields)

        Public Sub AppendLine()
            _items.Add(New Fields)
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As Fields
            Get
                Return _items(index)
            End Get
        End Property

        Public Sub Clear()
            _items.Clear()
        End Sub
    End Class

    Public Class ValidateError
        Public Property ID As Integer
        Public Property [Error] As String
        Public Property ErrorDetail As String
    End Class

    Public Class Data
        Private ReadOnly _type As DataObjectType
        Public Property DataFields As New Fields
        Public ReadOnly Property ValidateErrors As New List(Of ValidateError)
        Public ReadOnly Property ErrorCode As Integer
        Public ReadOnly Property ErrorDesc As String
        Public ReadOnly Property ErrorDescDetail As String

        Friend Sub New(type As DataObjectType)
            _type = type
        End Sub

        Public Sub [New]()
            DataFields = New Fields
            ValidateErrors.Clear()
        End Sub

        Public Function FillAccCodes() As Boolean
            Return True
        End Function

        ''' <summary>
        ''' A document with no lines is refused with a validation error; any other is appended to
        ''' the journal with its header fields and each line's fields.
        ''' </summary>
        Public Function Post() As Boolean
            ValidateErrors.Clear()
            If DataFields.Items.Values.Sum(Function(f) f.Lines.Count) = 0 Then
                ValidateErrors.Add(New ValidateError With {.ID = 1, .Error = "Document has no lines", .ErrorDetail = ""})
                Return False
            End If
            Using writer As New StreamWriter(UnityApplication.JournalFile, True)
                writer.WriteLine("DOC " & _type.ToString)
                DataFields.Write(writer, "  ")
                For Each f In DataFields.Items.Values
                    For i = 0 To f.Lines.Count - 1
                        writer.WriteLine("  LINE")
                        f.Lines(i).Write(writer, "    ")
                    Next
                Next
                writer.WriteLine("END")
            End Using
            Return True
        End Function
    End Class
End Namespace
