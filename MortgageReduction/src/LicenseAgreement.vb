''' <summary>
''' Gates the main MortgageReduction2011 form behind a license checkbox. Run is enabled only while
''' Agreechk is checked. Pressing Run re-enables and shows the main form and loads the opening video
''' into its media player. It also creates a Crypt.txt marker holding "Empty" if none exists, then
''' closes. The closing handler uses MortgageReduction2011.Enabled as its signal: any other close
''' while the main form is still disabled exits the application.
''' </summary>
Public Class LicenseAgreement

    Private Sub Agreechk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Agreechk.CheckedChanged
        If Agreechk.Checked = True Then
            Runbtn.Enabled = True
        Else

            Runbtn.Enabled = False

        End If
    End Sub

    Private Sub Runbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Runbtn.Click

        ' Enabled is set before Me.Close so the closing handler treats the agreement as accepted.
        MortgageReduction2011.Enabled = True
        ' Form.Opacity takes a fraction from 0 to 1, so 100 is clamped to fully opaque.
        MortgageReduction2011.Opacity = 100
        MortgageReduction2011.AxWindowsMediaPlayer1.Visible = True
        Dim MedMedia2 As WMPLib.IWMPMedia

        MedMedia2 = MortgageReduction2011.AxWindowsMediaPlayer1.newMedia(Application.StartupPath + "\WMA\1Begin.wmv")

        MortgageReduction2011.AxWindowsMediaPlayer1.currentMedia = MedMedia2
        MortgageReduction2011.AxWindowsMediaPlayer1.stretchToFit = True

        My.Computer.FileSystem.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Mortgage Reduction Files\SaveFiles\LicenseAgreement")
        ' The existence check keeps an existing Crypt.txt from being overwritten; CreateDirectory
        ' above does nothing if the folder already exists.
        If Not My.Computer.FileSystem.FileExists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Mortgage Reduction Files\SaveFiles\LicenseAgreement\Crypt.txt") Then
            My.Computer.FileSystem.WriteAllText(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Mortgage Reduction Files\SaveFiles\LicenseAgreement\Crypt.txt", "Empty", False)
        End If
        Me.Close()

    End Sub

    Private Sub Cancelbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancelbtn.Click
        Application.Exit()
    End Sub

   
    Private Sub LicenseAgreement_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Application.Exit closes this form too; calling it again from there never ends under Mono.
        If e.CloseReason <> CloseReason.ApplicationExitCall AndAlso Not MortgageReduction2011.Enabled Then
            Application.Exit()
        End If
    End Sub
End Class
