Public Class Load

    Private Sub Loadbtn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loadbtn1.Click


        ' Every entry other than "NewModification" is taken as a saved modification name.
        If ListBox1.SelectedItem <> "NewModification" Then
            CurrentUser.User.Name = ListBox1.SelectedItem
            My.Forms.MortgageReduction2011.LoadOut()
            My.Forms.MortgageReduction2011.Opacity = 100
            My.Forms.MortgageReduction2011.LoadPageHandler()
        Else
            My.Forms.MortgageReduction2011.Enabled = True
            My.Forms.MortgageReduction2011.Opacity = 100
            My.Forms.MortgageReduction2011.AxWindowsMediaPlayer1.Visible = True
            My.Forms.MortgageReduction2011.AxWindowsMediaPlayer1.currentMedia = My.Forms.MortgageReduction2011.AxWindowsMediaPlayer1.newMedia(Application.StartupPath + "\WMA\1Begin.wmv")
            My.Forms.MortgageReduction2011.AxWindowsMediaPlayer1.stretchToFit = True
        End If
        ' Must be set before Me.Close(), because Load_FormClosing exits the application whenever
        ' this is still False.
        Instance.load = True
        Me.Close()
    End Sub

    Private Sub Load_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Any close that did not load a modification, including the title-bar close button, ends
        ' the application.
        ' Application.Exit closes this form too; calling it again from there never ends under Mono.
        If e.CloseReason <> CloseReason.ApplicationExitCall AndAlso Instance.load = False Then
            Application.Exit()

        End If

    End Sub


    Private Sub LoadCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadCancel.Click
        Application.Exit()

    End Sub
End Class
