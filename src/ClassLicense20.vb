Imports System
Imports System.Text
Imports System.IO
Imports System.Security.Cryptography

Public Class ClassLicense20

    ''' <summary>
    ''' Key passed to AE_Secure for both encryption and decryption, so a license file can be read
    ''' back only with the same key it was written with.
    ''' </summary>
    Dim UserSuperKey As String = "YOUR_LICENSE_ENCRYPTION_KEY"

    ''' <summary>
    ''' Filled by ReadLicense from the first and second lines of the decrypted file;
    ''' CheckLicenseFile compares them afterwards.
    ''' </summary>
    Public Lic_Value As String
    Public Lic_PC As String

    ''' <summary>
    ''' Passes only if the file exists, decrypts and yields two lines, the first line passes
    ''' CheckLicenseValue, and the second equals this machine's name; ReadLicense must run before
    ''' the field checks so they are set.
    ''' </summary>
    Public Function CheckLicenseFile() As Boolean

        If Not System.IO.File.Exists(Form1.FileSerialNo) Then
            Return False
        End If

        If Not ReadLicense() Then
            Return False
        End If

        If Not CheckLicenseValue(Lic_Value) Then
            Return False
        End If

        If Lic_PC <> Environment.MachineName Then
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Expects four hyphen-separated groups: the first is four characters starting with
    ''' Form1.FileSerialNoDigits, the digit sum of the second is a nonzero multiple of 7, and
    ''' characters 3 to 4 of the third, read as hex, equal that sum. Example: second group "1600"
    ''' sums to 7, so a third group like "AB07" matches.
    ''' </summary>
    Public Function CheckLicenseValue(ByVal myValue As String) As Boolean

        Try
            Dim MyArray() As String = myValue.Split("-")
            If MyArray.Length <> 4 Then
                Return False
            End If
            If MyArray(0).Length <> 4 Then
                Return False
            End If

            Dim PreFix As String = MyArray(0).Substring(0, 2)
            If PreFix <> Form1.FileSerialNoDigits Then
                Return False
            End If

            Dim CheckSum As Integer = Quersumme(MyArray(1))
            If CheckSum = 0 Then
                Return False
            End If

            If CheckSum Mod 7 <> 0 Then
                Return False
            End If

            Dim CheckSum2 As Integer = Convert.ToInt32(MyArray(2).Substring(2, 2), 16)
            If CheckSum <> CheckSum2 Then
                Return False
            End If

            Return True

        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Writes the value and the machine name as lines to a temp file, encrypts that into
    ''' Form1.FileSerialNo, then deletes the plain temp file.
    ''' </summary>
    Public Function WriteLicense(ByVal myData As String) As Boolean

        Dim myTempFile As String = IO.Path.GetTempPath & "\temp.lic"
        Dim MyContent(2) As String
        MyContent(0) = myData
        MyContent(1) = Environment.MachineName.ToString
        IO.File.WriteAllLines(myTempFile, MyContent)

        Dim Myfile As String = Form1.FileSerialNo
        Dim myResult As Boolean = AE_Secure.EncryptFile(myTempFile, Myfile, UserSuperKey, 4096)
        Try
            System.IO.File.Delete(myTempFile)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Return True

    End Function

    ''' <summary>
    ''' Decrypts Form1.FileSerialNo into the same temp path WriteLicense uses and loads its first
    ''' two lines into Lic_Value and Lic_PC.
    ''' </summary>
    Public Function ReadLicense() As Boolean

        Dim Myfile As String = Form1.FileSerialNo
        Dim myTempFile As String = IO.Path.GetTempPath & "\temp.lic"

        If Not System.IO.File.Exists(Myfile) Then
            Return False
        End If

        Dim myResult As Boolean = AE_Secure.DecryptFile(Myfile, myTempFile, UserSuperKey, 4096)
        If Not myResult Then
            Try
                MsgBox("Error while unpacking encrypted user file!")
                System.IO.File.Delete(myTempFile)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Return False
        End If

        Dim myContent() As String

        Try
            myContent = System.IO.File.ReadAllLines(myTempFile)
            Lic_Value = myContent(0)
            Lic_PC = myContent(1)
        Catch ex As Exception
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Adds up each character that converts to a number; other characters fail conversion and are
    ''' skipped, so "12a4" gives 7.
    ''' </summary>
    Private Function Quersumme(ByVal Zahl As String) As Integer

        Dim x As Integer = 0
        For Each ziffer As Char In Zahl.ToCharArray
            Try
                x += ziffer.ToString
            Catch ex As Exception

            End Try
        Next

        Return x

    End Function

    Public Function StringToByteArray(ByRef str As String) As Byte()
        Return System.Convert.FromBase64String(str)
    End Function

    Public Function ByteArrayToString(ByRef Barr As Byte()) As String
        Return System.Convert.ToBase64String(Barr)
    End Function

    ''' <summary>
    ''' Encoding.Default ties these conversions to the system's default encoding, so bytes should be
    ''' turned back with ByteArrayToTextString under the same setting.
    ''' </summary>
    Public Function TextStringToByteArray(ByRef str As String) As Byte()
        Dim encoding As System.Text.Encoding = System.Text.Encoding.Default
        Return encoding.GetBytes(str)
    End Function

    Public Function ByteArrayToTextString(ByRef Barr As Byte()) As String
        Dim encoding As System.Text.Encoding = System.Text.Encoding.Default
        Return encoding.GetString(Barr)
    End Function

End Class
