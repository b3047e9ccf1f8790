''' <summary>
''' Lets the user pick between two paths and hands the choice to the rest of the program through
''' Instance.JourneyCheck. Continue stays disabled until a radio button changes. The first choice
''' reads a marker file and either exits when it says "Running" or opens FormStartup. The second
''' choice just records "Mortgage". Each choice sets JourneyCheck before closing the form, because
''' the closing handler ends the application whenever JourneyCheck is still empty.
''' </summary>
Public Class Journey

    
    ''' <summary>
    ''' Continue starts disabled; either choice enables it.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ContinueBtn.Enabled = True
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ContinueBtn.Enabled = True
    End Sub

    
    Private Sub Exitbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Exitbtn.Click

        ' Exiting is set before Close so it is already true while the closing handler runs.
        Instance.Exiting = True

        Me.Close()

        Application.Exit()

    End Sub

    Private Sub ContinueBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContinueBtn.Click
        If RadioButton1.Checked = True Then
            'read file if = running - fails

            Dim fileReader As String = My.Computer.FileSystem.ReadAllText(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Mortgage Reduction Files\JourneyComplete\JourneyRunning.txt")
            ' Only the exact text "Running" counts; any other content, even with a trailing
            ' newline, falls through to opening FormStartup.
            If fileReader = "Running" Then

                Instance.Exiting = True
                MsgBox("This application occurs to already be running.", , "Already Running!")
                Application.Exit()

            Else
                Dim Journey As New MortgageReduction2012.FormStartup
                Journey.Show()
                Instance.JourneyCheck = "Journey"
                Me.Close()
                Instance.Exiting = True
            End If

        Else
            Instance.JourneyCheck = "Mortgage"
            Me.Close()
        End If

    End Sub

    
    Private Sub Journey_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Application.Exit closes this form too; calling it again from there never ends under Mono.
        If e.CloseReason <> CloseReason.ApplicationExitCall AndAlso Instance.JourneyCheck = "" Then
            Application.Exit()

        End If


    End Sub
End Class
