' Converts a long path to its Windows short form through kernel32 GetShortPathName, called once to
' size the buffer and again to fill it.
Imports System.Runtime.InteropServices
Imports System.Text

Module Module1
    <DllImport("kernel32", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Private Function GetShortPathName(<MarshalAs(UnmanagedType.VBByRefStr)> ByRef lpszLongPath As String, lpszShortPath As StringBuilder, cchBuffer As Integer) As Integer
    End Function

    Public Function GetShortPath(longPath As String) As String
        Dim length As Integer, shortPath As StringBuilder
        ' A null, zero-size buffer makes the call return the needed length including the
        ' terminating null, or zero on failure, which yields an empty result.
        length = GetShortPathName(longPath, Nothing, 0)
        shortPath = New StringBuilder(length)
        GetShortPathName(longPath, shortPath, shortPath.Capacity)
        Return shortPath.ToString()
    End Function
End Module
