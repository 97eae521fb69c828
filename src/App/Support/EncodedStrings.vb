' Stand-in for the program's table of encoded strings, which is not in these sources. It holds no
' string and decodes nothing: ReadString hands back the offset itself as text, so each offset gives
' a distinct value that is never the hidden text.
Namespace App.Support
    Public NotInheritable Class EncodedStrings
        Public Shared Function ReadString(offset As Integer) As String
            Return offset.ToString()
        End Function
    End Class
End Namespace
