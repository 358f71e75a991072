''' <summary>
''' The hardware query behind the machine hash
''' </summary>
Public Class HardWareQuery

    ''' <summary>
    ''' A hash of this machine's name and processor count, the same on every run
    ''' </summary>
    Public Shared Function Value() As String
        Dim hdname As String = Environment.MachineName & "|" & Environment.ProcessorCount
        Dim mhash As New Security.Cryptography.MD5CryptoServiceProvider
        Dim ahash() As Byte = mhash.ComputeHash(Text.Encoding.UTF8.GetBytes(hdname))
        Dim text1 As New Text.StringBuilder
        For Each btmp As Byte In ahash
            text1.Append(btmp.ToString("x2"))
        Next
        Return text1.ToString.ToUpper
    End Function

End Class
