Imports System.Security.Cryptography
Imports System
Imports System.Text
Imports System.IO
Imports System.Reflection

''' <summary>
''' Encrypts strings with DES to uppercase hex and decrypts them back. The key is modified per
''' instance by an assembly name.
''' </summary>
Public Class Crypt
    ' Placeholder key and vector; replace with the deployment's values.
    Private TheKey As Byte() = {1, 35, 69, 103, 137, 171, 205, 239}
    Private Vector As Byte() = {254, 220, 186, 152, 118, 84, 50, 16}
    ''' <summary>
    ''' Eight bytes, the DES block size. It sizes the output buffer and the ciphertext length.
    ''' </summary>
    Private BlockSize As Integer = 8
    Public Sub New()
        Dim assname As String = Reflection.Assembly.GetExecutingAssembly.GetName.Name
        Dim assn() As Char = assname.ToCharArray
        ' ANDs the first five key bytes with the name's character codes, so the key depends on the
        ' assembly name. A name shorter than five characters throws IndexOutOfRangeException. A
        ' character above 255 throws OverflowException.
        For i As Integer = 0 To 4
            TheKey(i) = TheKey(i) And Convert.ToByte(assn(i))
        Next
    End Sub

    Public Sub New(ByVal AssemblyName As String)
        Dim assn() As Char = AssemblyName.ToCharArray
        For i As Integer = 0 To 4
            TheKey(i) = TheKey(i) And Convert.ToByte(assn(i))
        Next
    End Sub

    ''' <summary>
    ''' Encodes the text as UTF-8 and encrypts it with the provider's default CBC mode and PKCS7
    ''' padding into a buffer one block larger than the input. It then hex-encodes the ciphertext.
    ''' </summary>
    Public Function Encrypt(ByVal message As String) As String
        Dim des As New DESCryptoServiceProvider
        Dim sb As New Text.StringBuilder
        Dim mlen As Integer = message.Length
        If mlen = 0 Then Return ""
        Dim buf() As Byte = Text.Encoding.UTF8.GetBytes(message.ToCharArray())
        mlen = buf.Length
        Dim bufe((mlen - 1) + BlockSize) As Byte
        Dim ms As New MemoryStream(bufe, True)
        Dim cs As New CryptoStream(ms, des.CreateEncryptor(Me.TheKey, Me.Vector), CryptoStreamMode.Write)
        cs.Write(buf, 0, mlen)
        cs.Close()
        ' Padding always adds 1 to 8 bytes. So 5 input bytes give 8 ciphertext bytes (16 hex
        ' characters), and 8 input bytes give 16 bytes (32 hex characters).
        Dim z As Integer = ((mlen \ BlockSize) + 1) * BlockSize
        For i As Integer = 0 To z - 1
            sb.AppendFormat("{0:X2}", bufe(i))
        Next
        Return sb.ToString
    End Function

    Public Function Decrypt(ByVal message As String) As String
        Dim des As New DESCryptoServiceProvider
        Dim mlen As Integer = message.Length
        If mlen = 0 Then Return ""
        ' For an odd-length string, CInt rounds half to even, and the loop then reads past the
        ' last character. That IndexOutOfRangeException is caught and "" is returned, as for any
        ' invalid hex pair.
        Dim buf(CInt(mlen / 2) - 1) As Byte
        ' Decrypted output is never longer than the ciphertext, so an equal-sized buffer is
        ' enough.
        Dim bufe(CInt(mlen / 2) - 1) As Byte
        Try
            Dim ch() As Char = message.ToCharArray
            For i As Integer = 0 To mlen - 1 Step 2
                buf(i \ 2) = CByte("&h" & ch(i) & ch(i + 1))
            Next
        Catch e As Exception
            Return ""
        End Try
        Dim ms As New MemoryStream(bufe, True)
        Dim outLen As Integer = 0
        Try
            Dim cs As New CryptoStream(ms, des.CreateDecryptor(Me.TheKey, Me.Vector), CryptoStreamMode.Write)
            cs.Write(buf, 0, buf.Length)
            ' FlushFinalBlock strips the padding, and the stream position then gives the plaintext
            ' length. A padding error raises CryptographicException, and "" is returned.
            cs.FlushFinalBlock()
            outLen = CInt(ms.Position)
            cs.Close()
        Catch ex As CryptographicException
            Return ""
        End Try
        Dim ch2() As Char = System.Text.Encoding.UTF8.GetChars(bufe, 0, outLen)
        Dim s As String = New String(ch2)
        Return s
    End Function
End Class
