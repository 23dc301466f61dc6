Imports System.IO
Imports System.Security.Cryptography
Imports FileEncrypterLib.SeldetecValvavex
Imports Microsoft.Win32

''' <summary>
''' Drives a Windows Forms tool that encrypts or decrypts one file at a time, using a password, and
''' also runs a trial and registration gate. The radio buttons set EncOrDecFlag, and Browse and
''' Change fill the source and destination boxes. btnAction then derives the key and IV from the
''' password and hands them to EncryptFile or DecryptFile. Each of those streams the source through
''' a Rijndael CryptoStream, deletes the source on success, and leaves fsInput and fsOutput set to
''' Nothing. On load, the registry is prepared by AddRegistryValues and CheckValidRegistryValue
''' before CheckRegistration computes the trial days that decide whether the register panel is
''' shown.
''' </summary>
Public Class FileEncrypter
    Private strFileToEncrypt As String
    Private strFileToDecrypt As String
    Private strOutputEncrypt As String
    Private strOutputDecrypt As String
    ''' <summary>
    ''' Shared by EncryptFile and DecryptFile; both set these to Nothing on exit, so their Catch
    ''' blocks close only the streams opened during the current call.
    ''' </summary>
    Private fsInput As System.IO.FileStream
    Private fsOutput As System.IO.FileStream
    ''' <summary>
    ''' True selects the encrypt path in btnAction_Click; set only by the two radio-button handlers.
    ''' </summary>
    Private EncOrDecFlag As Boolean
    Private _fName As String
    Private _selectedFile As String
    ''' <summary>
    ''' Helper object used for logging, icons, date encoding of the stored start date, and the
    ''' registration key check.
    ''' </summary>
    Private encrypterLib As New FileEncrypterLib.SeldetecValvavex.FileEncrypter

    ''' <summary>
    ''' Opens the file picker with a filter matching the mode, rejects a file whose .encrypted
    ''' suffix is wrong for that mode, and derives a default destination so the user need not type
    ''' one.
    ''' </summary>
    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        If rdoEncrypt.Checked Then
            OpenFileDialog1.Filter = "All Files | *.*"
        Else
            OpenFileDialog1.Filter = "Encrypted Files | *.encrypted"
        End If

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If rdoEncrypt.Checked Then
                If OpenFileDialog1.FileName.EndsWith(".encrypted") Then
                    MessageBox.Show("Selected File already Encrypted", "File Encrypter")
                    Exit Sub
                End If
            Else
                If Not OpenFileDialog1.FileName.EndsWith(".encrypted") Then
                    MessageBox.Show("Selected File is Not Encrypted", "File Encrypter")
                    Exit Sub
                End If
            End If
            Me.txtSource.Text = OpenFileDialog1.FileName
            If rdoEncrypt.Checked Then
                ' Folds the original extension into the name, e.g. C:\docs\report.txt becomes
                ' C:\docs\report_txt.encrypted, so decryption can restore it.
                Me.txtDestination.Text = Path.ChangeExtension(txtSource.Text, Nothing) & Path.GetExtension(txtSource.Text).Replace(".", "_") & ".encrypted"
            Else
                Dim strName As String = Path.GetFileNameWithoutExtension(txtSource.Text)
                ' Reverses the encrypt naming: report_txt.encrypted gives report_txt, and the last
                ' underscore becomes a dot, giving report.txt in the same folder; a name with no
                ' underscore is kept as is.
                If strName.Contains("_") Then strName = strName.Substring(0, strName.LastIndexOf("_")) & "." & strName.Substring(strName.LastIndexOf("_") + 1)
                Me.txtDestination.Text = Path.Combine(Path.GetDirectoryName(txtSource.Text), strName)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Moves the destination into another folder and keeps its file name, so it needs a destination
    ''' already derived by Browse.
    ''' </summary>
    Private Sub btnChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChange.Click
        If Trim(txtSource.Text) = "" Or txtSource.Text = "Click Browse to Load File..." Then
            MessageBox.Show("Please first select Source file", "Change")
        Else
            If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Dim strOldDestination As String = txtDestination.Text
                txtDestination.Text = FolderBrowserDialog1.SelectedPath
                ' A selected path ending in a separator, such as a drive root D:\, gets the bare
                ' name appended; otherwise the name is taken with its leading separator, e.g.
                ' D:\out plus \report_txt.encrypted.
                If txtDestination.Text.EndsWith(Path.DirectorySeparatorChar) Then
                    txtDestination.Text = txtDestination.Text & strOldDestination.Substring(strOldDestination.LastIndexOf(Path.DirectorySeparatorChar) + 1)
                Else
                    txtDestination.Text = txtDestination.Text & strOldDestination.Substring(strOldDestination.LastIndexOf(Path.DirectorySeparatorChar))
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Validates the source and the two password entries, then runs one encrypt or decrypt pass;
    ''' every path through the work calls Reset, which re-enables the buttons disabled here.
    ''' </summary>
    Private Sub btnAction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAction.Click
        If Trim(txtSource.Text) = "" Or txtSource.Text = "Click Browse to Load File..." Then
            MessageBox.Show("Please Select File to Perform Action", "Source File")
            btnBrowse.Focus()
            Exit Sub
        End If
        If Trim(txtPassword.Text) = "" Then
            MessageBox.Show("Please Enter the Password", "Password")
            txtPassword.Focus()
            Exit Sub
        End If
        If Trim(txtRPassword.Text) = "" Then
            MessageBox.Show("Please Re-Enter the Password", "Password")
            txtRPassword.Focus()
            Exit Sub
        End If
        If txtPassword.Text <> txtRPassword.Text Then
            MessageBox.Show("Entered Password does not Match", "Password")
            txtPassword.Clear()
            txtRPassword.Clear()
            txtPassword.Focus()
            Exit Sub
        End If

        ' Blocks further clicks while the file is processed, since the copy loop runs on the UI
        ' thread.
        Me.btnAction.Enabled = False
        Me.btnChange.Enabled = False
        Me.btnBrowse.Enabled = False

        Dim bytKey As Byte()
        Dim bytIV As Byte()

        ' Key and IV depend only on the password, so decryption rebuilds the same pair from the
        ' same password; no salt or IV is stored in the file.
        If EncOrDecFlag = True Then
            bytKey = CreateKey(txtPassword.Text)
            bytIV = CreateIV(txtPassword.Text)
            PictureBox1.Image = encrypterLib.AddIconImages(txtSource.Text)
            If Not Me.EncryptFile(txtSource.Text, txtDestination.Text, bytKey, bytIV) Then
                Reset()
                Exit Sub
            End If
            encrypterLib.LogFile(txtSource.Text, " Encrypted ", TimeOfDay.TimeOfDay.ToString)
            lblMessage.Text = "File Encrypted Successfully!"
            ' The labels read txtSource before Reset clears it; moving Reset above these lines
            ' would leave them empty.
            lblFileName.Text = txtSource.Text.Substring(txtSource.Text.LastIndexOf(Path.DirectorySeparatorChar) + 1)
            lblFilePath.Text = txtSource.Text
            lblDate.Text = DateTime.Today
            Reset()

        Else
            bytKey = CreateKey(txtPassword.Text)
            bytIV = CreateIV(txtPassword.Text)
            PictureBox1.Image = encrypterLib.AddIconImages(txtSource.Text)
            If Not Me.DecryptFile(txtSource.Text, txtDestination.Text, bytKey, bytIV) Then
                Reset()
                Exit Sub
            End If
            encrypterLib.LogFile(txtSource.Text, " Decrypted ", TimeOfDay.TimeOfDay.ToString)
            lblMessage.Text = "File Decrypted Successfully!"
            lblFileName.Text = txtSource.Text.Substring(txtSource.Text.LastIndexOf(Path.DirectorySeparatorChar) + 1)
            lblFilePath.Text = txtSource.Text
            ' Reads the written file's timestamp while txtDestination still holds its path, before
            ' Reset clears it.
            lblDate.Text = File.GetLastWriteTime(txtDestination.Text)
            Reset()
        End If
    End Sub

    ''' <summary>
    ''' Turns each password character into one byte with Asc, hashes the bytes with SHA-512, and
    ''' keeps the first 32 of the 64 digest bytes as a 256-bit Rijndael key.
    ''' </summary>
    Private Function CreateKey(ByVal strPassword As String) As Byte()
        Dim chrData() As Char = strPassword.ToCharArray
        Dim bytDataToHash(chrData.GetUpperBound(0)) As Byte

        For i As Integer = 0 To chrData.GetUpperBound(0)
            bytDataToHash(i) = Asc(chrData(i))
        Next
        Dim SHA512 As New SHA512Managed
        Dim bytResult As Byte() = SHA512.ComputeHash(bytDataToHash)

        Dim bytKey(31) As Byte

        For i As Integer = 0 To 31
            bytKey(i) = bytResult(i)
        Next

        Return bytKey
    End Function

    ''' <summary>
    ''' Hashes the password the same way as CreateKey but takes digest bytes 32 to 47, so the
    ''' 16-byte IV matches Rijndael's default 128-bit block and does not overlap the key bytes.
    ''' </summary>
    Private Function CreateIV(ByVal strPassword As String) As Byte()
        Dim chrIV() As Char = strPassword.ToCharArray
        Dim bytDataToHash(chrIV.GetUpperBound(0)) As Byte

        For i As Integer = 0 To chrIV.GetUpperBound(0)
            bytDataToHash(i) = Asc(chrIV(i))
        Next
        Dim SHA512Iv As New SHA512Managed
        Dim bytResult As Byte() = SHA512Iv.ComputeHash(bytDataToHash)

        Dim bytIV(15) As Byte

        For i As Integer = 32 To 47
            bytIV(i - 32) = bytResult(i)
        Next

        Return bytIV
    End Function
    ''' <summary>
    ''' Returns the form to its idle state after each attempt, whether it succeeded or failed, and
    ''' clears the password boxes.
    ''' </summary>
    Public Sub Reset()
        txtSource.Clear()
        txtDestination.Clear()
        txtPassword.Clear()
        txtRPassword.Clear()
        ProgressBar1.Value = 0
        btnAction.Enabled = True
        btnBrowse.Enabled = True
        btnChange.Enabled = True
    End Sub

    ''' <summary>
    ''' Returns 100 when the stored values match a fixed marker (the start-date marker, Installation
    ''' 12 and Register 0); otherwise returns the whole days since the stored start date. A negative
    ''' difference becomes 11, which Form1_Load treats as expired.
    ''' </summary>
    Private Function CheckRegistration()
        Try
            Dim StartDate1 As Date = encrypterLib.DateDecryption(CStr(My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\ZalreNix", True).GetValue("StartDate")))
            Dim tempInstallMonth As Integer = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\ZalreNix", True).GetValue("Installation")
            Dim tempInstallYear As Integer = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\ZalreNix", True).GetValue("Register")
            If StartDate1 = "12/31/2025 12:00:00 AM" And tempInstallMonth = 12 And tempInstallYear = 0 Then
                Return 100
            Else
                Dim n As Integer = DateDiff(DateInterval.Day, StartDate1, DateTime.Now)
                If n < 0 Then n = 0 + 11
                Return n
            End If
        Catch ex As Exception
            ' Any failure to read or convert the values, such as a missing key, recreates the key
            ' and stamps the current time as the start date; Installation gets the day and
            ' Register gets the month.
            My.Computer.Registry.LocalMachine.CreateSubKey("SOFTWARE\ZalreNix")
            My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\ZalreNix", "StartDate", encrypterLib.DateEncryption(CStr(Date.Now)))
            My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\ZalreNix", "ApplicationPath", My.Application.Info.DirectoryPath)
            My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\ZalreNix", "Version", My.Application.Info.Version)
            My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\ZalreNix", "Installation", DateTime.Now.Day)
            My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\ZalreNix", "Register", DateTime.Now.Month)
        End Try
    End Function

    ''' <summary>
    ''' Checks that the stored start date still agrees with the separately stored Register and
    ''' Installation numbers, and rebuilds the start date from them if it does not.
    ''' </summary>
    Private Sub CheckValidRegistryValue()
        Dim tempInstallMonth As Integer
        Dim tempInstallYear As Integer
        Try
            tempInstallMonth = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\ZalreNix", True).GetValue("Installation")
            tempInstallYear = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\ZalreNix", True).GetValue("Register")

            Dim StartDate1 As Date = encrypterLib.DateDecryption(CStr(My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\ZalreNix", True).GetValue("StartDate")))

            ' Compares the first slash-separated field of the date string with Register and the
            ' second with Installation; e.g. a string beginning 3/14/ matches only Register 3 and
            ' Installation 14. The marker date always passes.
            If (tempInstallYear = StartDate1.ToString.Substring(0, StartDate1.ToString.IndexOf("/")) And tempInstallMonth = StartDate1.ToString.Substring(StartDate1.ToString.IndexOf("/") + 1).Substring(0, StartDate1.ToString.Substring(StartDate1.ToString.IndexOf("/") + 1).ToString.IndexOf("/"))) Or StartDate1 = "12/31/2025 12:00:00 AM" Then
            Else
                ' The rebuilt date keeps the stored month and day but uses the current year and
                ' midnight.
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\ZalreNix", "StartDate", encrypterLib.DateEncryption(CStr(tempInstallYear & "/" & tempInstallMonth & "/" & DateTime.Now.Year & " 12:00:00 AM")))
            End If
        Catch ex As Exception
            ' A read failure takes the same rebuild path; the two numbers stay 0 if they could not
            ' be read.
            My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\ZalreNix", "StartDate", encrypterLib.DateEncryption(CStr(tempInstallYear & "/" & tempInstallMonth & "/" & DateTime.Now.Year & " 12:00:00 AM")))
        End Try

    End Sub
    ''' <summary>
    ''' Streams the whole input through a Rijndael encryptor into the output, updates progress as it
    ''' goes, and returns True only when every step succeeds; an exception leaves the default False.
    ''' </summary>
    Private Function EncryptFile(ByVal strInputFile As String, _
                                ByVal strOutputFile As String, _
                                ByVal bytKey() As Byte, _
                                    ByVal bytIV() As Byte) As Boolean

        Try
            fsInput = New System.IO.FileStream(strInputFile, _
                System.IO.FileMode.Open, System.IO.FileAccess.Read)

            ' OpenOrCreate keeps an existing file's bytes, so the output is truncated below;
            ' otherwise a shorter result would keep the old file's tail.
            fsOutput = New System.IO.FileStream(strOutputFile, _
                System.IO.FileMode.OpenOrCreate, System.IO.FileAccess.Write)

            'This code is for when the same file 
            'has to be used repetitively. 
            fsOutput.SetLength(0)

            'Declare variables for encrypt/decrypt process. 
            Dim bytBuffer(4096) As Byte
            Dim lngBytesProcessed As Long = 0
            ' An empty input skips the loop, so the output holds only the padding block written
            ' when the stream closes.
            Dim lngFileLength As Long = fsInput.Length
            Dim intBytesInCurrentBlock As Integer

            'The symmetric object which does the actual 
            'encryption. 
            Dim csMyEncryptor As CryptoStream

            'Use the Rijndael.
            Dim rjnAlgorithm As New RijndaelManaged

            'Create the object for encrypting. 
            csMyEncryptor = New CryptoStream(fsOutput, _
                rjnAlgorithm.CreateEncryptor(bytKey, bytIV), CryptoStreamMode.Write)

            'Loop through the infile, reading each block, 
            'encrypting, and writing to the outfile. 
            While lngBytesProcessed < lngFileLength
                intBytesInCurrentBlock = fsInput.Read(bytBuffer, 0, 4096)
                csMyEncryptor.Write(bytBuffer, 0, intBytesInCurrentBlock)
                lngBytesProcessed = lngBytesProcessed + intBytesInCurrentBlock
                ' The / operator gives a Double that is rounded into the bar, e.g. 1000 of 3000
                ' bytes gives 33.
                ProgressBar1.Value = (lngBytesProcessed / lngFileLength) * 100
                lblProcessedbytes.Text = lngBytesProcessed.ToString
            End While

            'Close the CryptoStream and files 
            'when that process is complete. 
            csMyEncryptor.Close()
            ' The CryptoStream is closed first so its final padded block reaches fsOutput before
            ' that file is closed.
            fsInput.Close()
            fsOutput.Close()
            ' Deletes the box's path, which is the same path btnAction passed in, so a successful
            ' run leaves only the encrypted copy.
            File.Delete(txtSource.Text)
            gbMessage.Visible = True
            btnOk.Focus()
            EncryptFile = True
        Catch ex As Exception
            ' A failed run removes the partial output file, so no half-written destination
            ' remains.
            If fsInput IsNot Nothing Then fsInput.Close()
            If fsOutput IsNot Nothing Then
                fsOutput.Close()
                File.Delete(txtDestination.Text)
            End If
            MessageBox.Show("Access Denied!Protected File")
        End Try
        ' Clearing the shared fields makes the next call's Catch test IsNot Nothing against its
        ' own streams only.
        fsInput = Nothing
        fsOutput = Nothing

    End Function

    ''' <summary>
    ''' Mirrors EncryptFile with a decryptor; a wrong password is reported separately from other
    ''' failures and clears the password boxes.
    ''' </summary>
    Private Function DecryptFile(ByVal strInputFile As String, _
        ByVal strOutputFile As String, _
        ByVal bytKey() As Byte, _
        ByVal bytIV() As Byte) As Boolean

        Try
            fsInput = New System.IO.FileStream(strInputFile, _
             System.IO.FileMode.Open, System.IO.FileAccess.Read)

            fsOutput = New System.IO.FileStream(strOutputFile, _
             System.IO.FileMode.OpenOrCreate, System.IO.FileAccess.Write)

            ' Truncation matters here too, because a decrypted file is usually shorter than an
            ' older file at the same path.
            fsOutput.SetLength(0)

            Dim bytBuffer(4096) As Byte
            Dim lngBytesProcessed As Long = 0
            Dim lngFileLength As Long = fsInput.Length
            Dim intBytesInCurrentBlock As Integer

            Dim csMyDecryptor As CryptoStream
            Dim rjnAlgorithm As New RijndaelManaged

            'Create the object for decryption. 
            csMyDecryptor = New CryptoStream(fsOutput, _
                rjnAlgorithm.CreateDecryptor(bytKey, bytIV), CryptoStreamMode.Write)

            While lngBytesProcessed < lngFileLength
                intBytesInCurrentBlock = fsInput.Read(bytBuffer, 0, 4096)
                csMyDecryptor.Write(bytBuffer, 0, intBytesInCurrentBlock)
                lngBytesProcessed = lngBytesProcessed + intBytesInCurrentBlock
                ProgressBar1.Value = (lngBytesProcessed / lngFileLength) * 100
                lblProcessedbytes.Text = lngBytesProcessed.ToString
            End While

            'Close the CryptoStream and files 
            'when that process is complete. 
            csMyDecryptor.Close()
            ' The final-block and padding check runs when the CryptoStream closes, so a bad key
            ' typically throws just before this line.
            fsInput.Close()
            fsOutput.Close()

            File.Delete(txtSource.Text)
            gbMessage.Visible = True
            btnOk.Focus()
            DecryptFile = True
        Catch ex As Exception
            If fsInput IsNot Nothing Then fsInput.Close()
            If fsOutput IsNot Nothing Then
                fsOutput.Close()
                File.Delete(txtDestination.Text)
            End If
            txtPassword.Clear()
            txtRPassword.Clear()
            ' A CryptographicException, usually from the padding check under a wrong key, is shown
            ' as a wrong password; any other error is shown as an access problem.
            If TypeOf ex Is CryptographicException Then
                MessageBox.Show("You Entered Wrong Password", "Password")
            Else
                MessageBox.Show("Access Denied!Protected File")
            End If
        End Try
        fsInput = Nothing
        fsOutput = Nothing
    End Function

    ''' <summary>
    ''' The registered name shows only when the title is exactly File Encrypter, which
    ''' btnContinue_Click sets after a successful registration.
    ''' </summary>
    Private Sub Form1_HelpButtonClicked(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        If Me.Text = "File Encrypter" Then
            lblRegName.Text = My.Computer.Name
        Else
            lblRegName.Text = "Not Register"
        End If

        gbHelp.Visible = True
        Button2.Focus()
    End Sub

    ''' <summary>
    ''' The file association is written and the stored start date normalized before
    ''' CheckRegistration reads it, so the trial days come from the checked value.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        AddRegistryValues()
        CheckValidRegistryValue()
        ' Each call to CheckRegistration reads the registry again; a result of 100 means
        ' registered and hides the register panel.
        If CheckRegistration() = 100 Then
            Me.Text = Me.Text
            gbRegister.Visible = False
        Else
            Me.Text = Me.Text & " (Evaluation Copy)"
            ' The trial lasts 10 days; after day 10, Continue is disabled and only registering or
            ' buying remains.
            If CheckRegistration() > 10 Then
                lblRegitration.Text = "Your                                   Trial Version Period is expired." & vbNewLine & "To use this application Please Register your product."
                btnContinue.Enabled = False
                btnBuy.Focus()
            Else
                ' Shows the days left, e.g. 3 days elapsed gives 7.
                lblRegitration.Text = "Your                                   Trial Version Period is " & (10 - CheckRegistration()) & " Days." & vbNewLine & "To use this application Please Register your product."
            End If
            gbRegister.Visible = True
            btnContinue.Focus()
        End If

        lblDate.Text = System.DateTime.Now.Date

        gbMessage.Visible = False
        gbAbout.Visible = False
        gbHelp.Visible = False
        lblComputer.Text = My.Computer.Name

        ' Builds the installation number from fixed pieces and today's day, month and year, e.g.
        ' day 5 and month 7 give 285-027-91 followed by the year.
        lblInstallmentNo.Text = "28" & DateTime.Today.Day & "-02" & DateTime.Today.Month & "-91" & DateTime.Today.Year
        txtSource.Text = "Click Browse to Load File..."
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        gbMessage.Visible = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        gbAbout.Visible = False
    End Sub

    Private Sub btnInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInfo.Click
        gbAbout.Visible = True
        Button1.Focus()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        gbHelp.Visible = False
    End Sub

    ''' <summary>
    ''' Sets the flag on every change event, but updates the button and label only when this button
    ''' becomes checked; the inputs are cleared so a path picked for the other mode is not reused.
    ''' </summary>
    Private Sub rdoEncrypt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoEncrypt.CheckedChanged
        EncOrDecFlag = True
        If rdoEncrypt.Checked = True Then
            btnAction.Text = "Encrypt"
            btnAction.ImageIndex = 1
            Label1.Text = "File to Encrypt :"
        End If
        txtSource.Clear()
        txtDestination.Clear()
        txtPassword.Clear()
        txtRPassword.Clear()
        txtSource.Text = "Click Browse to Load File..."
    End Sub

    Private Sub rdoDecrypt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoDecrypt.CheckedChanged
        EncOrDecFlag = False
        If rdoDecrypt.Checked = True Then
            btnAction.Text = "Decrypt"
            btnAction.ImageIndex = 0
            Label1.Text = "File to Decrypt :"
        End If
        txtSource.Clear()
        txtDestination.Clear()
        txtPassword.Clear()
        txtRPassword.Clear()
        txtSource.Text = "Click Browse to Load File..."
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only if wired elsewhere.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        gbRegister.Visible = False
    End Sub

    ''' <summary>
    ''' Shows a tick or cross image and enables Continue only while the typed key equals the value
    ''' encrypterLib.Registration gives for lblComputer, which Form1_Load fills with the machine
    ''' name.
    ''' </summary>
    Private Sub txtRegistration_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRegistration.TextChanged
        If txtRegistration.Text = encrypterLib.Registration(lblComputer) Then
            picReg.Image = ImageList1.Images(2)
            btnContinue.Enabled = True
        Else
            picReg.Image = ImageList1.Images(3)
            btnContinue.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The button's caption selects its role: as Continue it just closes the panels; once btnBuy
    ''' has renamed it Buy, it checks the key again and registers.
    ''' </summary>
    Private Sub btnContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinue.Click
        If btnContinue.Text = "&Continue" Then
            gbHelp.Visible = False
            gbRegister.Visible = False
        Else
            If txtRegistration.Text = encrypterLib.Registration(lblComputer) Then
                encrypterLib.RegisterApplication()
                gbRegister.Visible = False
                Me.Text = "File Encrypter"
                MessageBox.Show("Congratulation! Registered Successfully", "Registration")
            Else
                MessageBox.Show("Invalid Registration Key", "Registration")
            End If
        End If
    End Sub

    ''' <summary>
    ''' The first click switches the panel into key-entry mode; the second click, now labelled
    ''' Cancel, ends the application with End.
    ''' </summary>
    Private Sub btnBuy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuy.Click
        If btnBuy.Text = "&Buy Now" Then
            pnlBuyNow.Visible = False
            btnBuy.Text = "Cancel"
            btnContinue.Text = "Buy"
            btnContinue.Enabled = False
            txtRegistration.Focus()
        Else
            End
        End If
    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        ' Opens the default mail handler with a support address.
        System.Diagnostics.Process.Start("mailto:support@fileencrypter.example")
    End Sub

    Private Sub Label13_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label13.MouseHover
        Label13.ForeColor = Color.Red
    End Sub

    Private Sub Label13_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label13.MouseLeave
        Label13.ForeColor = Color.DodgerBlue
    End Sub


    ''' <summary>
    ''' Associates the .encrypted extension with a FileEncrypter class whose default icon is the
    ''' running executable's first icon; writing to HKEY_CLASSES_ROOT needs administrator rights,
    ''' and a failure only shows a message, so loading continues.
    ''' </summary>
    Private Sub AddRegistryValues()
        Try
            My.Computer.Registry.ClassesRoot.CreateSubKey(".encrypted")
            My.Computer.Registry.ClassesRoot.CreateSubKey("FileEncrypter")
            My.Computer.Registry.ClassesRoot.CreateSubKey("FileEncrypter\DefaultIcon")
            My.Computer.Registry.ClassesRoot.CreateSubKey("FileEncrypter\shell")
            My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\.encrypted", "", "FileEncrypter")
            My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\FileEncrypter", "", "Encrypted File")
            My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\FileEncrypter\DefaultIcon", "", Application.ExecutablePath & ",0")
            My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\FileEncrypter", "BrowserFlags", 8)
            My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\FileEncrypter", "EditFlags", 0)
        Catch ex As Exception
            MessageBox.Show("Unble to Create RegKeys!Access Denied")
        End Try
    End Sub


    Private Sub lblEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblEmail.Click
        ' Builds a mailto link whose body carries the computer name and installation number needed
        ' for activation.
        System.Diagnostics.Process.Start("mailto:support@fileencrypter.example" & "?subject=FileEncrypter Activation" & " &body=File Encrypter Version 1.0 " & "File Encrypter Version 1.0 Copyright © 2011 By Alex Jordan Morgan " & "Computer Name : '" & My.Computer.Name & "' Installation Number : " & "'" & lblInstallmentNo.Text & "'")
    End Sub

    Private Sub lblEmail_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblEmail.MouseHover
        lblEmail.ForeColor = Color.Red
    End Sub

    Private Sub lblEmail_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblEmail.MouseLeave
        lblEmail.ForeColor = Color.DodgerBlue
    End Sub
End Class
