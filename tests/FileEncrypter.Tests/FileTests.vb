Imports System.IO

Module FileTests
    Private ReadOnly Log As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "FileEncrypter.log")

    'The form past the Register panel, with the file and the passwords set as Browse and the user would.
    Private Function ReadyForm(ByVal decrypt As Boolean, ByVal source As String, ByVal destination As String, ByVal password As String) As New_File_Encrypter.FileEncrypter
        NewTrial()
        Dim form = OpenForm()
        form.btnContinue.PerformClick()
        If decrypt Then form.rdoDecrypt.Checked = True
        form.txtSource.Text = source
        form.txtDestination.Text = destination
        form.txtPassword.Text = password
        form.txtRPassword.Text = password
        Return form
    End Function

    Private Function LogLines() As Integer
        Return If(File.Exists(Log), File.ReadAllLines(Log).Length, 0)
    End Function

    Public Sub EncryptThenDecryptGivesTheFileBack()
        Dim folder As String = NewFolder()
        Dim plain As String = Path.Combine(folder, "report.txt")
        Dim encrypted As String = Path.Combine(folder, "report_txt.encrypted")
        Dim original(9999) As Byte
        Call New Random(7).NextBytes(original)
        File.WriteAllBytes(plain, original)
        Dim logged As Integer = LogLines()

        Dim form = ReadyForm(False, plain, encrypted, "secret")
        Try
            Check(Answer(AddressOf form.btnAction.PerformClick) Is Nothing, "no message")
            Check(File.Exists(encrypted) And Not File.Exists(plain), "source replaced by the .encrypted file")
            Check(form.gbMessage.Visible, "the result panel")
            Check(form.lblFileName.Text = "report.txt", "the file name alone: " & form.lblFileName.Text)
            Check(form.lblProcessedbytes.Text = "10000", "bytes processed: " & form.lblProcessedbytes.Text)
            form.btnOk.PerformClick()
            Check(Not form.gbMessage.Visible, "OK closes the result panel")
        Finally
            form.Dispose()
        End Try

        form = ReadyForm(True, encrypted, plain, "secret")
        Try
            Check(Answer(AddressOf form.btnAction.PerformClick) Is Nothing, "no message")
            Check(Not File.Exists(encrypted), "encrypted file removed")
            Check(form.lblMessage.Text = "File Decrypted Successfully!", form.lblMessage.Text)
        Finally
            form.Dispose()
        End Try
        Check(File.ReadAllBytes(plain).SequenceEqual(original), "the original bytes")
        Check(LogLines() = logged + 2, "one log line each")
    End Sub
End Module
