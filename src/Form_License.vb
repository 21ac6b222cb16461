''' <summary>
''' Writes a license file named tmt.lic into the current working directory through Form1's
''' LicenseInfo when clicked.
''' </summary>
Public Class Form_License


    'License
    Private Sub btnMakeLicenseFile_Click_1(sender As Object, e As EventArgs) Handles btnMakeLicenseFile.Click

        Dim lic_file As String = System.IO.Directory.GetCurrentDirectory + "\" + "tmt.lic"

        Form1.LicenseInfo.MakeLicenseFile(lic_file, "it3uhnj3r1", Not cbxLicenseAuth.Checked, CType(nudLicenseTrial.Value, Int16))

    End Sub


End Class
