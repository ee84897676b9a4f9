' Stand-in for the build's hidden string store, which is not part of this source and is not decoded.
' GetString(N) returns the key N as text; fZh1ZVmdD2(N) is the same call under its other name.
Namespace Global.ResourceStrings
    Public Class ResourceStrings
        Public Shared Function GetString(ByVal key As Integer) As String
            Return key.ToString()
        End Function

        Public Shared Function fZh1ZVmdD2(ByVal key As Integer) As String
            Return GetString(key)
        End Function
    End Class
End Namespace
