''' <summary>
''' Generate returns passwordLength (8) characters, each picked from the 62 letters and digits set
''' in the constructor. Each pick reads four bytes from a new cryptographic random generator as an
''' unsigned 32-bit number and takes it modulo 62 as the index, so 130 gives 130 mod 62 = 6, the
''' letter g.
''' </summary>
Public Class PasswordGenerator
    ' Fields  
    Private characterArray As Char()
    Private passwordLength As Integer = 8
    ' Constructor  
    Public Sub New()
        characterArray = "abcdefghijklmnopqrstuvwxyzABCDEFGHIJKLMNOPQRSTUVWXYZ0123456789".ToCharArray()
    End Sub
    ' Private methods  
    Private Function GetRandomCharacter() As Char
        Dim buffer(3) As Byte
        Using rng As New Security.Cryptography.RNGCryptoServiceProvider()
            rng.GetBytes(buffer)
        End Using
        Dim index As Integer = CInt(BitConverter.ToUInt32(buffer, 0) Mod CUInt(characterArray.Length))
        Return characterArray(index)
    End Function

    ' Public methods  
    Public Function Generate() As String
        Dim sb As New Text.StringBuilder()
        ' Sets the capacity that is specified by passwordLength  
        sb.Capacity = passwordLength
        Dim i As Integer
        For i = 0 To passwordLength - 1
            sb.Append(GetRandomCharacter())
        Next
        If (Not sb Is Nothing) Then
            Return sb.ToString()
        Else
            Return String.Empty
        End If
    End Function
End Class
