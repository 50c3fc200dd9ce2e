Imports System
Imports System.IO
Imports System.Security.Cryptography
Public Class encriptador
    ''' <summary>
    ''' These shared fields carry state between calls. The extension helpers set the input paths
    ''' that encriptaDesencriptaArchivo later deletes, so the helpers must run first, and
    ''' overlapping operations would overwrite each other's paths.
    ''' </summary>
    Private Shared strFileToEncrypt As String
    Private Shared strFileToDecrypt As String
    Private Shared strOutputEncrypt As String           'File name encrypt
    Private Shared strOutputDecrypt As String           'File name decrypt
    Private Shared fsInput As System.IO.FileStream
    Private Shared fsOutput As System.IO.FileStream

    Public Enum CryptoAction
        Encriptar = 1
        Desencriptar = 2
    End Enum

    ''' <summary>
    ''' Set from nuevaUbicacion by the public entry points; the output file is written here and
    ''' deleted again on failure.
    ''' </summary>
    Private Shared destinoFinal As String
    Private Shared claveEncriptada As String

    Private Shared Sub extensionEncriptada(ByVal source As String, ByVal extensionCrypt As String)

        strFileToEncrypt = source
        Dim lngPos As Integer = 0
        Dim i As Integer = 0

        ' Walks every backslash to find the last one, so lngPos ends as its 0-based index.
        While Not strFileToEncrypt.IndexOf("\"c, i) = -1
            lngPos = strFileToEncrypt.IndexOf("\"c, i)
            i = lngPos + 1
        End While

        strOutputEncrypt = strFileToEncrypt.Substring(lngPos + 1)
        Dim ruta As String = strFileToEncrypt.Substring(0, lngPos + 1)

        ' Example: C:\a\COSO3DB.db with extension .crypt becomes C:\a\COSO3DB_db.crypt, with dots
        ' in the file name turned into underscores.
        strOutputEncrypt = strOutputEncrypt.Replace(".", "_")
        strOutputEncrypt = ruta & strOutputEncrypt & extensionCrypt
    End Sub

    Private Shared Sub extensionDesencriptada(ByVal source As String)

        strFileToDecrypt = source
        Dim lngPos As Integer = 0
        Dim i As Integer = 0
        While Not strFileToDecrypt.IndexOf("\"c, i) = -1
            lngPos = strFileToDecrypt.IndexOf("\"c, i)
            i = lngPos + 1
        End While
        ' Drops the last six characters of the path, keeps the name after the last backslash and
        ' turns underscores back into dots. Example: C:\a\COSO3DB_db.crypt becomes
        ' C:\a\COSO3DB.db.
        strOutputDecrypt = strFileToDecrypt.Substring(0, strFileToDecrypt.Length - 6)
        Dim ruta As String = strFileToDecrypt.Substring(0, lngPos + 1)
        strOutputDecrypt = strOutputDecrypt.Substring(Math.Min(lngPos + 1, strOutputDecrypt.Length))
        strOutputDecrypt = ruta & strOutputDecrypt.Replace("_", ".")
    End Sub

    ''' <summary>
    ''' Each character's Asc code is narrowed to a byte, and a code outside 0 to 255 makes CType
    ''' throw. The bytes are hashed with SHA-512, and the key is the first 32 bytes of the 64-byte
    ''' digest, a 256-bit Rijndael key. The same password always yields the same key, which lets
    ''' decryption undo encryption.
    ''' </summary>
    Private Shared Function CreateKey(ByVal strPassword As String) As Byte()
        Dim chrData() As Char = strPassword.ToCharArray
        Dim intLength As Integer = chrData.GetUpperBound(0)
        Dim bytDataToHash(intLength) As Byte

        For i As Integer = 0 To chrData.GetUpperBound(0)
            bytDataToHash(i) = CType(Asc(chrData(i)), Byte)
        Next

        Dim SHA512 As New System.Security.Cryptography.SHA512Managed

        Dim bytResult As Byte() = SHA512.ComputeHash(bytDataToHash)

        Dim bytKey(31) As Byte

        For i As Integer = 0 To 31
            bytKey(i) = bytResult(i)
        Next

        Return bytKey
    End Function

    ''' <summary>
    ''' Hashes the password exactly as CreateKey does and takes digest bytes 32 to 47. This gives a
    ''' 16-byte IV that matches Rijndael's default 128-bit block, taken from a part of the digest
    ''' the key does not use.
    ''' </summary>
    Private Shared Function CreateIV(ByVal strPassword As String) As Byte()
        Dim chrData() As Char = strPassword.ToCharArray
        Dim intLength As Integer = chrData.GetUpperBound(0)
        Dim bytDataToHash(intLength) As Byte

        For i As Integer = 0 To chrData.GetUpperBound(0)
            bytDataToHash(i) = CType(Asc(chrData(i)), Byte)
        Next

        Dim SHA512 As New System.Security.Cryptography.SHA512Managed

        Dim bytResult As Byte() = SHA512.ComputeHash(bytDataToHash)

        Dim bytIV(15) As Byte

        For i As Integer = 32 To 47
            bytIV(i - 32) = bytResult(i)
        Next

        Return bytIV
    End Function

    Private Shared Sub encriptaDesencriptaArchivo(ByVal strInputFile As String, ByVal strOutputFile As String, ByVal bytKey() As Byte, ByVal bytIV() As Byte, ByVal Direction As CryptoAction, ByVal eliminarOriginal As Boolean)
        Try

            fsInput = New System.IO.FileStream(strInputFile, FileMode.Open, FileAccess.Read)
            ' OpenOrCreate followed by SetLength(0) truncates an existing output file, so leftover
            ' bytes from a longer earlier file cannot trail the new content.
            fsOutput = New System.IO.FileStream(strOutputFile, FileMode.OpenOrCreate, FileAccess.Write)
            fsOutput.SetLength(0)

            Dim bytBuffer(4096) As Byte
            Dim lngBytesProcessed As Long = 0
            Dim lngFileLength As Long = fsInput.Length
            Dim intBytesInCurrentBlock As Integer
            Dim csCryptoStream As CryptoStream
            Dim cspRijndaelProvider As New System.Security.Cryptography.RijndaelManaged()

            Select Case Direction
                Case CryptoAction.Encriptar
                    csCryptoStream = New CryptoStream(fsOutput, cspRijndaelProvider.CreateEncryptor(bytKey, bytIV), CryptoStreamMode.Write)
                Case CryptoAction.Desencriptar
                    csCryptoStream = New CryptoStream(fsOutput, cspRijndaelProvider.CreateDecryptor(bytKey, bytIV), CryptoStreamMode.Write)
                Case Else
                    csCryptoStream = New CryptoStream(fsOutput, cspRijndaelProvider.CreateDecryptor(bytKey, bytIV), CryptoStreamMode.Write)
            End Select

            ' Reads up to 4096 bytes at a time until the counted bytes reach the input length; a
            ' 10000-byte file takes reads of 4096, 4096 and 1808.
            While lngBytesProcessed < lngFileLength
                intBytesInCurrentBlock = fsInput.Read(bytBuffer, 0, 4096)
                csCryptoStream.Write(bytBuffer, 0, intBytesInCurrentBlock)
                lngBytesProcessed = lngBytesProcessed + intBytesInCurrentBlock
            End While

            ' Closing the CryptoStream flushes the final padded block and also closes fsOutput. On
            ' decryption, a wrong password typically surfaces here as a padding error, which the
            ' general Catch below handles.
            csCryptoStream.Close()
            fsInput.Close()
            fsOutput.Close()

            ' The input is deleted through the shared path fields rather than strInputFile, so
            ' this relies on the public entry point having set them.
            If Direction = CryptoAction.Encriptar And eliminarOriginal = True Then
                Dim myFile As New FileInfo(strFileToEncrypt)
                myFile.Delete()
            End If

            If Direction = CryptoAction.Desencriptar And eliminarOriginal = True Then
                Dim myFile As New FileInfo(strFileToDecrypt)
                myFile.Delete()
            End If

        Catch errException As Exception When Err.Number = 53
            MsgBox("Asegurese que el archivo seleccionado sea el correcto o si existe.", MsgBoxStyle.Exclamation, " Invalida Ruta o Archivo")
        Catch errException As Exception
            If fsInput IsNot Nothing Then fsInput.Close()
            If fsOutput IsNot Nothing Then fsOutput.Close()

            If Direction = CryptoAction.Desencriptar Then
                Dim myFile As New FileInfo(destinoFinal)
                myFile.Delete()
                MsgBox("Please check to make sure that you entered the correctpassword.", MsgBoxStyle.Exclamation, "Invalid Password")
            Else
                Dim myFile As New FileInfo(destinoFinal)
                myFile.Delete()
                MsgBox("El archivo no puede ser encriptado.", MsgBoxStyle.Exclamation, "Archivo invalido")
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Sets the shared destination and password, derives the key and IV from the password, then
    ''' encrypts strFileToEncrypt into nuevaUbicacion.
    ''' </summary>
    Shared Sub encriptarArchivo(ByVal archivo As String, ByVal eliminarOriginal As Boolean, ByVal claveMaestra As String, ByVal extEncryptada As String, ByVal nuevaUbicacion As String)

        destinoFinal = nuevaUbicacion
        claveEncriptada = claveMaestra
        extensionEncriptada(archivo, extEncryptada)

        Dim bytKey As Byte() = CreateKey(claveEncriptada)
        Dim bytIV As Byte() = CreateIV(claveEncriptada)

        encriptaDesencriptaArchivo(strFileToEncrypt, destinoFinal, bytKey, bytIV, CryptoAction.Encriptar, eliminarOriginal)
    End Sub

    ''' <summary>
    ''' Mirrors encriptarArchivo. The same password must be supplied because key and IV are rebuilt
    ''' from it, and errors escaping the core routine are shown in a message box.
    ''' </summary>
    Shared Sub desencriptarArchivo(ByVal archivo As String, ByVal eliminarOriginal As Boolean, ByVal claveMaestra As String, ByVal nuevaUbicacion As String)

        Try
            destinoFinal = nuevaUbicacion
            claveEncriptada = claveMaestra

            extensionDesencriptada(archivo)
            Dim bytKey As Byte() = CreateKey(claveEncriptada)
            Dim bytIV As Byte() = CreateIV(claveEncriptada)

            encriptaDesencriptaArchivo(strFileToDecrypt, destinoFinal, bytKey, bytIV, CryptoAction.Desencriptar, eliminarOriginal)
        Catch ex As Exception
            MsgBox("Error en Desencriptar " & ex.Message)
        End Try
    End Sub

End Class
