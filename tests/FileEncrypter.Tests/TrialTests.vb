Imports System.ComponentModel
Imports System.Reflection

Module TrialTests
    Private Const Expired As String = "Trial Version Period is expired."

    Public Sub TrialCountsDownAndContinueOpensTheEncryptScreen()
        ' A start three days ago leaves 10 − 3 = 7 days of the ten-day period.
        StartTrialOn(Date.Now.AddDays(-3))
        Dim form = OpenForm()
        Try
            Check(form.lblRegitration.Text.Contains("Trial Version Period is 7 Days"), "7 days left: " & form.lblRegitration.Text)
            form.btnContinue.PerformClick()
            Check(Not form.gbRegister.Visible And form.GroupBox1.Visible, "the encrypt screen")
        Finally
            form.Dispose()
        End Try
    End Sub

    Public Sub ExpiredOrSetBackTrialDisablesContinue()
        ' Twenty days back is past the ten-day period; five days ahead is a start in the future,
        ' as if the clock had been set back. Both must show the trial as expired.
        For Each startDate As Date In {Date.Now.AddDays(-20), Date.Now.AddDays(5)}
            StartTrialOn(startDate)
            Dim form = OpenForm()
            Try
                Check(form.lblRegitration.Text.Contains(Expired), "expired for a start on " & startDate)
                Check(Not form.btnContinue.Enabled, "Continue disabled for a start on " & startDate)
            Finally
                form.Dispose()
            End Try
        Next
    End Sub

    Public Sub TamperedStartDateIsRewrittenFromTheInstallation()
        Dim installedOn As Date = Date.Now.AddDays(-20)
        ' StartTrialOn keeps the day and month of installedOn, 20 days back, while StartDate says
        ' today. The form is expected to see the mismatch, rewrite StartDate from that day and
        ' month, and so count the trial as expired.
        StartTrialOn(Date.Now, installedOn)
        Dim written As String = StoredStartDate()
        Dim form = OpenForm()
        Try
            Dim kept As Date = New FileEncrypterLib.SeldetecValvavex.FileEncrypter().DateDecryption(StoredStartDate())
            Check(StoredStartDate() <> written, "a new start date")
            ' Only day and month are compared, since those are the only parts the registry keeps.
            Check(kept.Day = installedOn.Day And kept.Month = installedOn.Month, "the installation day: " & kept)
            Check(form.lblRegitration.Text.Contains(Expired) And Not form.btnContinue.Enabled, "the trial expired")
        Finally
            form.Dispose()
        End Try
    End Sub

    Public Sub WrongKeyShowsTheCrossAndKeepsBuyDisabled()
        NewTrial()
        Dim form = OpenForm()
        Try
            ' Buy swaps the button captions, turning Buy into Cancel and Continue into Buy.
            form.btnBuy.PerformClick()
            Check(form.btnBuy.Text = "Cancel" And form.btnContinue.Text = "Buy", "Cancel/Buy buttons")
            Check(Not form.pnlBuyNow.Visible, "the e-mail panel hidden")
            form.txtRegistration.Text = "NOT-A-KEY"
            ' A single sample pixel stands for each image; the next two checks only work if the
            ' tick and the cross differ at that point.
            Dim shown As Color = CType(form.picReg.Image, Bitmap).GetPixel(8, 8)
            Check(shown = CType(form.ImageList1.Images(3), Bitmap).GetPixel(8, 8), "the cross image")
            Check(shown <> CType(form.ImageList1.Images(2), Bitmap).GetPixel(8, 8), "not the tick image")
            Check(Not form.btnContinue.Enabled, "Buy disabled")
        Finally
            form.Dispose()
        End Try
    End Sub

    Public Sub AboutAndHelpOpenAndClose()
        NewTrial()
        Dim form = OpenForm()
        Try
            form.btnContinue.PerformClick()
            form.btnInfo.PerformClick()
            Check(form.gbAbout.Visible, "the About panel")
            form.Button1.PerformClick()
            Check(Not form.gbAbout.Visible, "OK closes About")
            ' The help button sits on the title bar, so the protected OnHelpButtonClicked is
            ' invoked through reflection to raise HelpButtonClicked as a click would.
            GetType(Form).GetMethod("OnHelpButtonClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, {New CancelEventArgs})
            Check(form.gbHelp.Visible, "the Help panel")
            ' On a fresh trial, no licensee name has been stored.
            Check(form.lblRegName.Text = "Not Register", "unregistered licensee: " & form.lblRegName.Text)
            form.Button2.PerformClick()
            Check(Not form.gbHelp.Visible, "OK closes Help")
        Finally
            form.Dispose()
        End Try
    End Sub
End Module
