' Stand-in for ToolJaltalorBase.EncryFile, the maker's file-encryption library, which cannot be had.
' It writes text to a file encrypted with AES (key derived from a passphrase) and reads it back.
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

Namespace ToolJaltalorBase

    Public Class EncryFile

        Private Const DataPassphrase As String = "ToolTimer schedule data"
        Private Shared ReadOnly Salt As Byte() = Encoding.UTF8.GetBytes("ToolTimer.EncryFile")

        ''' <summary>Writes the text encrypted to the file.</summary>
        Public Sub saveData(path As String, text As String)
            WriteEncrypted(path, text, DataPassphrase)
        End Sub

        ''' <summary>Reads the text back; throws when the file is missing or cannot be decrypted.</summary>
        Public Sub loadData(path As String, ByRef text As String)
            text = ReadEncrypted(path, DataPassphrase)
        End Sub

        Protected Shared Sub WriteEncrypted(path As String, text As String, passphrase As String)
            Using aes As Aes = CreateAes(passphrase)
                aes.GenerateIV()
                Dim plain As Byte() = Encoding.UTF8.GetBytes(text)
                Using encryptor As ICryptoTransform = aes.CreateEncryptor()
                    Dim cipher As Byte() = encryptor.TransformFinalBlock(plain, 0, plain.Length)
                    Using output As New FileStream(path, FileMode.Create, FileAccess.Write)
                        output.Write(aes.IV, 0, aes.IV.Length)
                        output.Write(cipher, 0, cipher.Length)
                    End Using
                End Using
            End Using
        End Sub

        Protected Shared Function ReadEncrypted(path As String, passphrase As String) As String
            Dim data As Byte() = File.ReadAllBytes(path)
            Using aes As Aes = CreateAes(passphrase)
                Dim iv(aes.BlockSize \ 8 - 1) As Byte
                If data.Length < iv.Length Then Throw New CryptographicException("The file is too short.")
                Array.Copy(data, iv, iv.Length)
                aes.IV = iv
                Using decryptor As ICryptoTransform = aes.CreateDecryptor()
                    Return Encoding.UTF8.GetString(decryptor.TransformFinalBlock(data, iv.Length, data.Length - iv.Length))
                End Using
            End Using
        End Function

        Private Shared Function CreateAes(passphrase As String) As Aes
            Dim aes As Aes = Aes.Create()
            Using derive As New Rfc2898DeriveBytes(passphrase, Salt, 10000)
                aes.Key = derive.GetBytes(32)
            End Using
            Return aes
        End Function

    End Class

End Namespace
