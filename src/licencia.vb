Imports System.Security.Cryptography
Imports System.Text

Module licencia
    ''' <summary>
    ''' One provider is shared by both functions, and each call sets its key and mode again before
    ''' creating a transform.
    ''' </summary>
    Private des As New TripleDESCryptoServiceProvider
    Private hashmd5 As New MD5CryptoServiceProvider
    Private hasSha1 As New SHA1CryptoServiceProvider
    Private myKey As String = "YOUR_LICENSE_KEY"


    Public Function Encriptar(ByVal texto As String) As String
        ' Blank or whitespace-only input returns an empty string without encrypting.
        If Trim(texto) = "" Then Return "" : Exit Function
        ' The key is the UTF-16 bytes of myKey hashed with SHA-1, then that 20-byte digest hashed
        ' with MD5 into the 16 bytes Triple DES takes, so it is the same on every call.
        des.Key = hashmd5.ComputeHash(hasSha1.ComputeHash((New UnicodeEncoding).GetBytes(myKey)))
        des.Mode = CipherMode.ECB
        Dim desencrypta As ICryptoTransform = des.CreateEncryptor()
        ' ASCII encoding turns any non-ASCII character into "?", so such text does not come back
        ' unchanged.
        Dim buffeer As Byte() = ASCIIEncoding.ASCII.GetBytes(texto)
        Return Convert.ToBase64String(desencrypta.TransformFinalBlock(buffeer, 0, buffeer.Length))
    End Function
    Public Function Desencriptar(ByVal texto As String) As String
        Try
            If Trim(texto) = "" Then Return "" : Exit Function
            des.Key = hashmd5.ComputeHash(hasSha1.ComputeHash((New UnicodeEncoding).GetBytes(myKey)))
            des.Mode = CipherMode.ECB
            Dim desencrypta As ICryptoTransform = des.CreateDecryptor()
            ' Text that is not valid Base64 throws here, which shows a message box and returns an
            ' empty string.
            Dim buffeer() As Byte = Convert.FromBase64String(texto)
            Return ASCIIEncoding.ASCII.GetString(desencrypta.TransformFinalBlock(buffeer, 0, buffeer.Length))
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return ""
        End Try
    End Function
End Module
