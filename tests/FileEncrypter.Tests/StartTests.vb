Imports Microsoft.Win32

Module StartTests
    Public Sub StartShowsTheTrialAndRegistersTheFileType()
        ' With the key removed, opening the form must start a trial, showing ten days left and
        ' writing a start date in the registry.
        NewTrial()
        Dim form = OpenForm()
        Try
            Check(form.gbRegister.Visible, "the Register panel")
            Check(form.lblRegitration.Text.Contains("Trial Version Period is 10 Days"), "10 days left: " & form.lblRegitration.Text)
            Check(form.Text.EndsWith("(Evaluation Copy)"), "evaluation title: " & form.Text)
            Dim started As Date = New FileEncrypterLib.SeldetecValvavex.FileEncrypter().DateDecryption(StoredStartDate())
            ' Only the date part is compared, because the stored value also carries the time at
            ' which the form was opened.
            Check(started.Date = Date.Today, "the trial start recorded: " & started)
            Check(Registry.ClassesRoot.OpenSubKey(".encrypted").GetValue("") = "FileEncrypter", "HKCR\.encrypted")
        Finally
            form.Dispose()
        End Try
    End Sub
End Module
