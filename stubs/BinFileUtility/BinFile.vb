' Stand-in for the outside library that encrypts and decrypts the game's system.bin. It is not
' the game's own cipher: each byte is XORed with a key byte that depends only on its position,
' so decryptFile(encryptFile(x)) = x and no encrypted byte equals its plain byte.
Public Class BinFile

    Public Shared Function encryptFile(data As Byte()) As Byte()
        Return Crypt(data)
    End Function

    Public Shared Function decryptFile(data As Byte()) As Byte()
        Return Crypt(data)
    End Function

    Private Shared Function Crypt(data As Byte()) As Byte()
        Dim result(data.Length - 1) As Byte
        For i As Integer = 0 To data.Length - 1
            result(i) = data(i) Xor CByte((i * 31 + 90) Mod 255 + 1)
        Next
        Return result
    End Function
End Class
