''' <summary>
''' Starts the wizard in the test process as My.Application starts it. HOME is a temporary folder
''' (Documents under Mono), set by the test command.
''' </summary>
Public Module Wizard

    Public ReadOnly Files As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "/Mortgage Reduction Files/"

    ''' <summary>
    ''' A new start: the shared state a new process has, and the main form made and shown.
    ''' </summary>
    Public Function Start() As MortgageReduction2011
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        Application.DoEvents()
        Instance.Exiting = False
        Instance.Startup = False
        Instance.load = False
        Instance.JourneyCheck = ""
        Instance.CurrentPage = ""
        Instance.HardshipPage = "Opening"
        CurrentUser.User = New CurrentUser
        Mortgage_Reduction.My.MyProject.Forms.MortgageReduction2011 = Nothing
        Dim main As MortgageReduction2011 = Mortgage_Reduction.My.MyProject.Forms.MortgageReduction2011
        main.Show()
        Return main
    End Function

    ''' <summary>
    ''' A start after the licence was accepted, with no saved modification and no journey.
    ''' </summary>
    Public Function StartAccepted() As MortgageReduction2011
        If Directory.Exists(Files) Then Directory.Delete(Files, True)
        Directory.CreateDirectory(Files & "SaveFiles/LicenseAgreement")
        File.WriteAllText(Files & "SaveFiles/LicenseAgreement/Crypt.txt", "Empty")
        Return Start()
    End Function

End Module
