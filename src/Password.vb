Imports System.Security.Cryptography
Imports System.Text

Public Class Password
    ''' <summary>
    ''' Returns Length random characters, drawn from a cryptographic random source out of the chosen
    ''' sets, plus the characters of IncludeChars and less those of ExcludeChars.
    ''' </summary>
    Public Shared Function Generate(ByVal Length As Integer, ByVal LowerCase As Boolean, ByVal UpperCase As Boolean, ByVal Digits As Boolean, ByVal SpecialChars As Boolean, ByVal IncludeChars As String, ByVal ExcludeChars As String) As String
        Dim Pool As String = ""
        If LowerCase Then Pool &= "abcdefghijklmnopqrstuvwxyz"
        If UpperCase Then Pool &= "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
        If Digits Then Pool &= "0123456789"
        If SpecialChars Then Pool &= "!$%&/()=?*+#-_.,;:"
        Pool &= IncludeChars
        For Each C As Char In ExcludeChars
            Pool = Pool.Replace(C, "")
        Next

        Dim Result As New StringBuilder(Length)
        Dim Bytes(3) As Byte
        Using Rng As New RNGCryptoServiceProvider
            While Result.Length < Length
                Rng.GetBytes(Bytes)
                Result.Append(Pool(CInt(BitConverter.ToUInt32(Bytes, 0) Mod CUInt(Pool.Length))))
            End While
        End Using
        Return Result.ToString
    End Function
End Class
