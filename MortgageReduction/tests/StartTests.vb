''' <summary>
''' Checks how the wizard starts and ends, each run from a Documents folder emptied first, directly
''' or through StartAccepted. A first start seeds NewModification.txt and two journey files reading
''' No, then shows the licence dialog with the main form disabled. Run is enabled only once the
''' agreement box is checked, and pressing it stores Empty as the key and enables the main form.
''' Cancelling the licence dialog, or closing the Load dialog that comes up when a save file exists,
''' leads to the exit question. Answering Yes disposes the main form. Closing the main form asks the
''' same question, and No keeps it visible.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub FirstStartSeedsItsFilesAndRunsOnlyAfterTheLicenceIsAccepted()
        Ui.Run(Sub()
                   If Directory.Exists(Files) Then Directory.Delete(Files, True)
                   Dim main = Start()

                   Assert.True(File.Exists(Files & "SaveFiles/NewModification.txt"))
                   Assert.Equal("No", File.ReadAllText(Files & "JourneyComplete/JourneyCheck.txt"))
                   Assert.Equal("No", File.ReadAllText(Files & "JourneyComplete/JourneyRunning.txt"))
                   Dim licence = Ui.Open(Of LicenseAgreement)()
                   Assert.False(main.Enabled)
                   Assert.False(licence.Runbtn.Enabled)

                   licence.Agreechk.Checked = True
                   Assert.True(licence.Runbtn.Enabled)
                   licence.Runbtn.PerformClick()
                   Assert.Equal("Empty", File.ReadAllText(Files & "SaveFiles/LicenseAgreement/Crypt.txt"))
                   Assert.True(main.Enabled)
                   Assert.False(licence.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub CancellingTheLicenceOrTheLoadDialogEndsTheProgram()
        Ui.Run(Sub()
                   If Directory.Exists(Files) Then Directory.Delete(Files, True)
                   Dim main = Start()
                   Ui.Answer("Yes")
                   Ui.Click(Ui.Open(Of LicenseAgreement)().Cancelbtn)
                   Assert.Contains("Are you sure you would like to exit?", Ui.Last)
                   Assert.True(main.IsDisposed)

                   StartAccepted()
                   File.WriteAllText(Files & "SaveFiles/Pat.txt", "")
                   main = Start()
                   Ui.Answer("Yes")
                   Ui.Open(Of Load)().Close()
                   Assert.Contains("Are you sure you would like to exit?", Ui.Last)
                   Assert.True(main.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Public Sub ClosingAsksFirstAndNoKeepsTheWizardOpen()
        Ui.Run(Sub()
                   Dim main = StartAccepted()
                   Ui.Answer("No")
                   main.Close()
                   Assert.Contains("Are you sure you would like to exit?", Ui.Last)
                   Assert.True(main.Visible)

                   Ui.Answer("Yes")
                   main.Close()
                   Assert.True(main.IsDisposed)
               End Sub)
    End Sub

End Class
