Imports System.IO
Imports System.Text
Imports System.Security.Cryptography
Imports Microsoft.Win32

Namespace SeldetecValvavex
    Public Class FileEncrypter

        'The icon that the system associates with the file, for the result panel.
        Public Function AddIconImages(ByVal strFile As String) As Image
            Return Icon.ExtractAssociatedIcon(strFile).ToBitmap()
        End Function

        'Appends one line (file, action, time) to FileEncrypter.log beside the program.
        Public Sub LogFile(ByVal strFile As String, ByVal strAction As String, ByVal strTime As String)
            File.AppendAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "FileEncrypter.log"), strFile & strAction & strTime & Environment.NewLine)
        End Sub

        'The trial start date as it is kept in the registry.
        Public Function DateEncryption(ByVal strDate As String) As String
            Return Convert.ToBase64String(Encoding.UTF8.GetBytes(strDate))
        End Function

        'Reads back a date kept by DateEncryption; anything else throws.
        Public Function DateDecryption(ByVal strValue As String) As Date
            Return CDate(Encoding.UTF8.GetString(Convert.FromBase64String(strValue)))
        End Function

        'The registration key of the computer name shown in the label.
        Public Function Registration(ByVal lblComputer As Label) As String
            Dim bytHash As Byte() = New SHA1Managed().ComputeHash(Encoding.UTF8.GetBytes(lblComputer.Text.ToUpper))
            Return BitConverter.ToString(bytHash).Replace("-", "").Substring(0, 15)
        End Function

        'Marks the copy as registered, as CheckRegistration of the form reads it.
        Public Sub RegisterApplication()
            Dim key As RegistryKey = Registry.LocalMachine.CreateSubKey("SOFTWARE\ZalreNix")
            key.SetValue("StartDate", DateEncryption("12/31/2025 12:00:00 AM"))
            key.SetValue("Installation", 12)
            key.SetValue("Register", 0)
            key.Close()
        End Sub
    End Class
End Namespace
