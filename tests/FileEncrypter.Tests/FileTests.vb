Imports System.Reflection
Imports System.IO

Module FileTests
    ''' <summary>
    ''' The same path that FileEncrypter.LogFile appends to, so counting its lines before and after
    ''' an action shows how many entries that action logged.
    ''' </summary>
    Private ReadOnly Log As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "FileEncrypter.log")

    'The form past the Register panel, with the file and the passwords set as Browse and the user would.
    Private Function ReadyForm(ByVal decrypt As Boolean, ByVal source As String, ByVal destination As String, ByVal password As String) As New_File_Encrypter.FileEncrypter
        ' Clearing the trial key first opens the form on a fresh trial, so Continue is usable
        ' whatever state earlier tests left in the registry.
        NewTrial()
        Dim form = OpenForm()
        form.btnContinue.PerformClick()
        ' Only Decrypt needs the radio button; leaving it alone runs Encrypt, which the encryption
        ' tests rely on.
        If decrypt Then form.rdoDecrypt.Checked = True
        ' The boxes are filled directly, which skips Browse and its file-type checks; the
        ' confirmation gets the same password so the match check passes.
        form.txtSource.Text = source
        form.txtDestination.Text = destination
        form.txtPassword.Text = password
        form.txtRPassword.Text = password
        Return form
    End Function

    Private Function LogLines() As Integer
        ' A log that doesn't exist yet counts as zero lines, so the first test in a fresh
        ' directory can still compare counts.
        Return If(File.Exists(Log), File.ReadAllLines(Log).Length, 0)
    End Function

    Public Sub EncryptThenDecryptGivesTheFileBack()
        Dim folder As String = NewFolder()
        Dim plain As String = Path.Combine(folder, "report.txt")
        Dim encrypted As String = Path.Combine(folder, "report_txt.encrypted")
        ' The bound is 9999, so the array holds 10000 bytes, which is the count the
        ' processed-bytes label is expected to show.
        Dim original(9999) As Byte
        ' A fixed seed gives the same content on every run, so a failure can be reproduced.
        Call New Random(7).NextBytes(original)
        File.WriteAllBytes(plain, original)
        Dim logged As Integer = LogLines()

        Dim form = ReadyForm(False, plain, encrypted, "secret")
        Try
            ' Answer returns Nothing when no message box appeared, so a successful run must finish
            ' without any message.
            Check(Answer(AddressOf form.btnAction.PerformClick) Is Nothing, "no message")
            Check(File.Exists(encrypted) And Not File.Exists(plain), "source replaced by the .encrypted file")
            Check(form.gbMessage.Visible And form.PictureBox1.Image IsNot Nothing, "the result panel with the file's icon")
            Check(form.lblFileName.Text = "report.txt", "the file name alone: " & form.lblFileName.Text)
            Check(form.lblProcessedbytes.Text = "10000", "bytes processed: " & form.lblProcessedbytes.Text)
            form.btnOk.PerformClick()
            Check(Not form.gbMessage.Visible, "OK closes the result panel")
        Finally
            ' Disposing in Finally means a failed Check doesn't leave this form open while later
            ' tests run.
            form.Dispose()
        End Try

        ' Decrypting back to the plain path works only because encryption removed the source, so
        ' the restored file lands where the original was.
        form = ReadyForm(True, encrypted, plain, "secret")
        Try
            Check(Answer(AddressOf form.btnAction.PerformClick) Is Nothing, "no message")
            Check(Not File.Exists(encrypted), "encrypted file removed")
            Check(form.lblMessage.Text = "File Decrypted Successfully!", form.lblMessage.Text)
        Finally
            form.Dispose()
        End Try
        Check(File.ReadAllBytes(plain).SequenceEqual(original), "the original bytes")
        ' The encryption and the decryption are each expected to add one line, giving two in all.
        Check(LogLines() = logged + 2, "one log line each")
    End Sub

    Public Sub WrongPasswordLeavesTheEncryptedFile()
        Dim folder As String = NewFolder()
        Dim plain As String = Path.Combine(folder, "notes.txt")
        Dim encrypted As String = Path.Combine(folder, "notes_txt.encrypted")
        File.WriteAllText(plain, "meeting at noon")
        Dim form = ReadyForm(False, plain, encrypted, "right")
        ' This run only prepares the encrypted file, so its message is not checked.
        Answer(AddressOf form.btnAction.PerformClick)
        form.Dispose()

        form = ReadyForm(True, encrypted, plain, "wrong")
        Try
            Check(Answer(AddressOf form.btnAction.PerformClick) = "You Entered Wrong Password", "the wrong password message")
            Check(Not File.Exists(plain), "no output file")
            Check(File.Exists(encrypted), "the encrypted file kept")
        Finally
            form.Dispose()
        End Try

        ' The "gone" folder is never created, so the destination can't be written even with the
        ' right password.
        form = ReadyForm(True, encrypted, Path.Combine(folder, "gone", "notes.txt"), "right")
        Try
            Check(Answer(AddressOf form.btnAction.PerformClick) = "Access Denied!Protected File", "a destination that can't be written is told")
            ' After the failure the encrypted file must still exist and the Action button must be
            ' enabled again.
            Check(File.Exists(encrypted) And form.btnAction.Enabled, "the encrypted file kept, the screen usable")
        Finally
            form.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Each step supplies one more missing input, so the checks follow the expected order: source,
    ''' password, confirmation, match.
    ''' </summary>
    Public Sub ActionRefusesMissingOrMismatchedInput()
        Dim folder As String = NewFolder()
        Dim plain As String = Path.Combine(folder, "data.txt")
        File.WriteAllText(plain, "data")
        ' This is the placeholder text the source box shows before a file is chosen, and it must
        ' count as no source.
        Dim form = ReadyForm(False, "Click Browse to Load File...", "", "")
        Try
            Check(Answer(AddressOf form.btnAction.PerformClick) = "Please Select File to Perform Action", "no source")
            form.txtSource.Text = plain
            form.txtDestination.Text = Path.Combine(folder, "data_txt.encrypted")
            Check(Answer(AddressOf form.btnAction.PerformClick) = "Please Enter the Password", "empty password")
            form.txtPassword.Text = "one"
            Check(Answer(AddressOf form.btnAction.PerformClick) = "Please Re-Enter the Password", "empty confirmation")
            form.txtRPassword.Text = "two"
            Check(Answer(AddressOf form.btnAction.PerformClick) = "Entered Password does not Match", "mismatch")
            Check(form.txtPassword.Text = "" And form.txtRPassword.Text = "", "both passwords cleared")
            ' Only the plain file is in the folder, so none of the refused clicks wrote anything.
            Check(Directory.GetFiles(folder).Length = 1 And File.Exists(plain), "nothing written")
        Finally
            form.Dispose()
        End Try
    End Sub

    Public Sub ChangeMovesTheOutputToAnotherFolder()
        Dim folder As String = NewFolder()
        Dim other As String = NewFolder()
        Dim plain As String = Path.Combine(folder, "photo.png")
        File.WriteAllText(plain, "pixels")
        Dim form = ReadyForm(False, plain, Path.Combine(folder, "photo_png.encrypted"), "secret")
        Try
            ' The handler picks the other folder on the form's dialog, then sets DialogResult,
            ' which ends the modal window as if OK had been clicked.
            Answer(AddressOf form.btnChange.PerformClick, Sub(dialog)
                                                                form.FolderBrowserDialog1.SelectedPath = other
                                                                dialog.DialogResult = DialogResult.OK
                                                            End Sub)
            ' The file name stays the same and only its folder changes.
            Check(form.txtDestination.Text = Path.Combine(other, "photo_png.encrypted"), "the other folder: " & form.txtDestination.Text)
            Check(Answer(AddressOf form.btnAction.PerformClick) Is Nothing, "no message")
            Check(File.Exists(Path.Combine(other, "photo_png.encrypted")), "written there")
        Finally
            form.Dispose()
        End Try
    End Sub

    Public Sub BrowseRefusesTheWrongKindOfFile()
        ' The folder name deliberately contains a dot and an underscore, so the name mapping must
        ' act on the file name alone: plan_b.txt becomes plan_b_txt.encrypted and back.
        Dim folder As String = Path.Combine(NewFolder(), "old_plans.2024")
        Directory.CreateDirectory(folder)
        Dim plain As String = Path.Combine(folder, "plan_b.txt")
        Dim encrypted As String = Path.Combine(folder, "plan_b_txt.encrypted")
        File.WriteAllText(plain, "plan")
        File.WriteAllText(encrypted, "cipher")
        NewTrial()
        ' OpenForm is used instead of ReadyForm, because Browse itself has to fill the source and
        ' destination.
        Dim form = OpenForm()
        Try
            form.btnContinue.PerformClick()
            Check(Browse(form, encrypted) = "Selected File already Encrypted", "a .encrypted file refused for Encrypt")
            ' After the refusal the source box keeps its placeholder.
            Check(form.txtSource.Text = "Click Browse to Load File...", "no source taken")
            Check(Browse(form, plain) Is Nothing, "a plain file taken for Encrypt")
            Check(form.txtDestination.Text = encrypted, "the .encrypted file beside it: " & form.txtDestination.Text)
            form.rdoDecrypt.Checked = True
            Check(Browse(form, plain) = "Selected File is Not Encrypted", "a plain file refused for Decrypt")
            Check(Browse(form, encrypted) Is Nothing, "a .encrypted file taken for Decrypt")
            ' The reverse mapping must turn only the last underscore back into a dot, keeping the
            ' one inside plan_b.
            Check(form.txtDestination.Text = plain, "the destination beside it: " & form.txtDestination.Text)
        Finally
            form.Dispose()
        End Try
    End Sub

    'Browse, with the file name typed into the file dialog and Open clicked; returns the message that follows, if any.
    Private Function Browse(ByVal form As New_File_Encrypter.FileEncrypter, ByVal fileName As String) As String
        ' The handler reads FileDialog's non-public fields by name, types the file name and clicks
        ' Open, so the form handles the result as it would for a user; if a field is missing,
        ' GetField returns Nothing and the call throws.
        Return Answer(AddressOf form.btnBrowse.PerformClick, Sub(dialog)
                                                                 Dim flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
                                                                 Dim fileBox As ComboBox = GetType(FileDialog).GetField("fileNameComboBox", flags).GetValue(form.OpenFileDialog1)
                                                                 fileBox.Text = fileName
                                                                 CType(GetType(FileDialog).GetField("openSaveButton", flags).GetValue(form.OpenFileDialog1), Button).PerformClick()
                                                             End Sub)
    End Function
End Module
