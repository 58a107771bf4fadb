Imports System.Text

Namespace Passwordstate

    ''' <summary>
    ''' The XOR encoding the page uses to carry a value in an element id or attribute.
    ''' </summary>
    Public Class Crypto

        ''' <summary>
        ''' XORs the value's UTF-8 bytes with the key's in turn and writes the result as
        ''' hexadecimal. XORing the decoded bytes with the key again gives the value back.
        ''' </summary>
        Public Shared Function XOREncryption(key As String, value As String) As String
            Dim keyBytes As Byte() = Encoding.UTF8.GetBytes(key)
            Dim result As New StringBuilder()
            Dim index As Integer = 0
            For Each valueByte As Byte In Encoding.UTF8.GetBytes(value)
                result.Append((valueByte Xor keyBytes(index Mod keyBytes.Length)).ToString("x2"))
                index += 1
            Next
            Return result.ToString()
        End Function

    End Class

End Namespace
