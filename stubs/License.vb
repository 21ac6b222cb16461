' Stand-in for ToolDcatBase.License, the maker's licence library, which cannot be had.
' It keeps the program's name and version, stores the settings file encrypted, and writes licence
' files; its licence check always refuses, whatever file is there.
Imports System.IO
Imports System.Security.Cryptography

Namespace ToolDcatBase

    Public Class License
        Inherits ToolJaltalorBase.EncryFile

        Private Const LicensePassphrase As String = "ToolTimer licence file"

        Public SoftWareName As String
        Public Ver As String
        Public CopyLight As String
        Public Trialcount As Short
        Public Authentication As Boolean
        Public isTrial As Boolean

        Public Sub saveConf_Encry(path As String, text As String, password As String)
            WriteEncrypted(path, text, password)
        End Sub

        ''' <summary>Leaves the text as it is when the file is missing or cannot be read.</summary>
        Public Sub loadConf_Encry(path As String, ByRef text As String, password As String)
            Try
                text = ReadEncrypted(path, password)
            Catch ex As IOException
            Catch ex As CryptographicException
            End Try
        End Sub

        ''' <summary>The licence check of this stand-in: it always refuses.</summary>
        Public Function loadLicenseFile(path As String, password As String) As Boolean
            Return False
        End Function

        Public Sub MakeLicenseFile(path As String, key As String, trial As Boolean, trialCount As Short)
            WriteEncrypted(path, String.Join(",", key, trial, trialCount), LicensePassphrase)
        End Sub

    End Class

End Namespace
