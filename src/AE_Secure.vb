Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' File encryption with AES and the simple coding of the admin password in the .ini file.
''' </summary>
Module AE_Secure

    ' An encrypted file starts with the salt, a check value of the password and the IV; the
    ' AES-CBC cipher text follows.
    Private Const SaltSize As Integer = 16
    Private Const CheckSize As Integer = 16

    ''' <summary>
    ''' Derives the 256-bit key and the check value that tells a wrong password.
    ''' </summary>
    Private Sub DeriveKey(password As String, salt As Byte(), ByRef key As Byte(), ByRef check As Byte())
        Using derive As New Rfc2898DeriveBytes(password, salt, 10000)
            key = derive.GetBytes(32)
            check = derive.GetBytes(CheckSize)
        End Using
    End Sub

    Private Sub CopyBlocks(source As Stream, target As Stream, bufferSize As Integer)
        Dim buffer(bufferSize - 1) As Byte
        Dim count As Integer = source.Read(buffer, 0, bufferSize)
        While count > 0
            target.Write(buffer, 0, count)
            count = source.Read(buffer, 0, bufferSize)
        End While
    End Sub

    Public Function EncryptFile(sourceFile As String, targetFile As String, password As String, bufferSize As Integer) As Boolean
        Try
            Dim salt(SaltSize - 1) As Byte, key As Byte() = Nothing, check As Byte() = Nothing
            Using rng As New RNGCryptoServiceProvider
                rng.GetBytes(salt)
            End Using
            DeriveKey(password, salt, key, check)
            Using aes As Aes = Aes.Create(), source As New FileStream(sourceFile, FileMode.Open, FileAccess.Read), target As New FileStream(targetFile, FileMode.Create)
                aes.Key = key
                target.Write(salt, 0, SaltSize)
                target.Write(check, 0, CheckSize)
                target.Write(aes.IV, 0, aes.IV.Length)
                Using crypto As New CryptoStream(target, aes.CreateEncryptor(), CryptoStreamMode.Write)
                    CopyBlocks(source, crypto, bufferSize)
                End Using
            End Using
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns False, and writes nothing, when the password is wrong or the file was not written
    ''' by EncryptFile.
    ''' </summary>
    Public Function DecryptFile(sourceFile As String, targetFile As String, password As String, bufferSize As Integer) As Boolean
        Try
            Using aes As Aes = Aes.Create(), source As New FileStream(sourceFile, FileMode.Open, FileAccess.Read)
                Dim salt(SaltSize - 1) As Byte, stored(CheckSize - 1) As Byte, iv(aes.BlockSize \ 8 - 1) As Byte
                Dim key As Byte() = Nothing, check As Byte() = Nothing
                If source.Read(salt, 0, SaltSize) < SaltSize OrElse source.Read(stored, 0, CheckSize) < CheckSize OrElse source.Read(iv, 0, iv.Length) < iv.Length Then Return False
                DeriveKey(password, salt, key, check)
                If Not check.SequenceEqual(stored) Then Return False
                Try
                    Using crypto As New CryptoStream(source, aes.CreateDecryptor(key, iv), CryptoStreamMode.Read), target As New FileStream(targetFile, FileMode.Create)
                        CopyBlocks(crypto, target, bufferSize)
                    End Using
                Catch ex As CryptographicException
                    File.Delete(targetFile)
                    Return False
                End Try
            End Using
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ' The coded text is Base64, so it holds no ":" and no line break.
    Private Function Mask(data As Byte()) As Byte()
        For i As Integer = 0 To data.Length - 1
            data(i) = data(i) Xor CByte((i * 31 + 101) Mod 256)
        Next
        Return data
    End Function

    Public Function SimpleString2Code(text As String) As String
        Return Convert.ToBase64String(Mask(Encoding.UTF8.GetBytes(text)))
    End Function

    Public Function SimpleStringDecode(code As String) As String
        Return Encoding.UTF8.GetString(Mask(Convert.FromBase64String(code)))
    End Function

End Module
