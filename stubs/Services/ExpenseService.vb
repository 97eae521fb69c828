' Stand-in for the expense web service. It works from its data file (keys, users, reports with
' their expenses, tags): each call must carry a known key in x-api-key, ApiKey or Authorization,
' and posted tags are added to the file, so that the next project list has them.
Imports System.IO
Imports System.Net
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Namespace Services
    Public Class ExpenseService
        Inherits HttpStub

        Private ReadOnly _dataFile As String
        Private ReadOnly _data As JObject

        Public Sub New(address As String, dataFile As String)
            MyBase.New(address)
            _dataFile = dataFile
            _data = JObject.Parse(File.ReadAllText(dataFile))
        End Sub

        Public ReadOnly Property Tags As JArray
            Get
                Return CType(_data("tags"), JArray)
            End Get
        End Property

        Protected Overrides Function Answer(request As HttpListenerRequest, body As String, ByRef status As Integer, ByRef contentType As String) As String
            SyncLock _data
                Dim key = If(request.Headers("x-api-key"), If(request.Headers("ApiKey"), request.Headers("Authorization")))
                Dim owner = _data("keys").FirstOrDefault(Function(k) CStr(k("key")) = key)
                If owner Is Nothing Then
                    status = 401
                    Return "{""message"":""Unknown key""}"
                End If
                Dim parts = request.Url.AbsolutePath.Trim("/"c).Split("/"c)
                Dim reports = _data("reports")
                If request.HttpMethod = "POST" AndAlso parts(0) = "tags" Then
                    For Each tag As JObject In JArray.Parse(body)
                        Tags.Add(New JObject From {{"Name", tag.GetValue("Name", StringComparison.OrdinalIgnoreCase)},
                                                   {"Description", tag.GetValue("Description", StringComparison.OrdinalIgnoreCase)}})
                    Next
                    File.WriteAllText(_dataFile, _data.ToString)
                    Return "{""success"":true}"
                ElseIf parts.Length = 2 AndAlso parts(0) = "kullanici" AndAlso parts(1) = "liste" Then
                    Return List("users", _data("users"))
                ElseIf parts.Length = 2 AndAlso parts(0) = "Eb" AndAlso parts(1) = "AcikProjeler" Then
                    Return List("tags", Tags)
                ElseIf parts.Length = 2 AndAlso parts(0) = "me" AndAlso parts(1) = "reports" Then
                    Return List("reports", reports.Where(Function(r) CInt(r("userId")) = CInt(owner("userId"))).Select(Function(r) r("id")))
                ElseIf parts.Length = 4 AndAlso parts(1) = "documents" AndAlso parts(2) = "reports" Then
                    Dim report = reports.FirstOrDefault(Function(r) CStr(r("id")) = parts(3))
                    If report IsNot Nothing Then Return New JObject From {{"id", report("id")}, {"name", report("name")}, {"expenseList", report("expenseList")}}.ToString
                ElseIf parts.Length = 1 AndAlso parts(0) <> "" Then
                    Return List("reports", reports.Where(Function(r) CStr(r("subcompanyId")) = parts(0)).Select(Function(r) r("id")))
                End If
                status = 404
                Return "{""message"":""Not found""}"
            End SyncLock
        End Function

        Private Shared Function List(name As String, items As IEnumerable(Of JToken)) As String
            Dim array As New JArray(items.ToArray())
            Return New JObject From {{name, array}, {"count", array.Count}}.ToString
        End Function
    End Class
End Namespace
