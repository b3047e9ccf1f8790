' Prepares the main mortgage form and controls how it opens and closes. On load it creates the
' working folders and seed files under the user's Documents folder. It then chooses a first screen
' from the journey flag file, the number of save files and whether the license folder exists.
' Fields on Instance (Exiting, Startup, JourneyCheck, CurrentPage) link load, activation and
' closing. For example, load can set JourneyCheck so that Activated closes the form, and set
' Exiting so that FormClosing does not ask the user. HandleVisibility then shows or hides input
' fields based on the flags in CurrentUser.User.
Partial Public Class MortgageReduction2011
    Inherits System.Windows.Forms.Form

    Private Sub MortgageReduction2011_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        If Instance.JourneyCheck = "Journey" Then
            Me.Close()
        End If

    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' The exit confirmation appears only for a normal user close. When Exiting is set,
        ' the form closes without asking.
        If Instance.Exiting = False Then
            ' Choosing Yes lets the close go ahead. Only No cancels it.
            Dim ret As MsgBoxResult = MsgBox("Are you sure you would like to exit?", MsgBoxStyle.YesNo, "Exit?")

            If ret = MsgBoxResult.No Then
                e.Cancel = True
            End If
        End If

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each folder and file is created only when it is missing, so later runs keep existing
        ' saves and flags. The parent folder has to come first, because the two subfolders are
        ' made inside it.
        If Not My.Computer.FileSystem.DirectoryExists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Mortgage Reduction Files") Then
            My.Computer.FileSystem.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Mortgage Reduction Files")
        End If
        If Not My.Computer.FileSystem.DirectoryExists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Mortgage Reduction Files\SaveFiles") Then
            My.Computer.FileSystem.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Mortgage Reduction Files\SaveFiles")
        End If
        If Not My.Computer.FileSystem.DirectoryExists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Mortgage Reduction Files\JourneyComplete") Then
            My.Computer.FileSystem.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Mortgage Reduction Files\JourneyComplete")
        End If
        ' Seeding NewModification.txt means SaveFiles normally holds at least one file. The
        ' file-count branches below depend on that.
        If Not My.Computer.FileSystem.FileExists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Mortgage Reduction Files\SaveFiles\NewModification.txt") Then
            My.Computer.FileSystem.WriteAllText(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Mortgage Reduction Files\SaveFiles\NewModification.txt", "Save Function()", False)
        End If
        If Not My.Computer.FileSystem.FileExists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Mortgage Reduction Files\JourneyComplete\JourneyCheck.txt") Then
            My.Computer.FileSystem.WriteAllText(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Mortgage Reduction Files\JourneyComplete\JourneyCheck.txt", "No", False)
        End If
        If Not My.Computer.FileSystem.FileExists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Mortgage Reduction Files\JourneyComplete\JourneyRunning.txt") Then
            My.Computer.FileSystem.WriteAllText(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Mortgage Reduction Files\JourneyComplete\JourneyRunning.txt", "No", False)
        End If

        ' Exiting is checked right after this call, so the call has to come before the test.
        Dim pd As New PreventDuplicate
        pd.Main()

        ' When Exiting is already True, load stops before any page or dialog is prepared.
        If Instance.Exiting = True Then
            Exit Sub
        End If

        If Instance.Startup = False Then


            Dim readText As String = My.Computer.FileSystem.ReadAllText(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Mortgage Reduction Files\JourneyComplete\JourneyCheck.txt")
            ' Only the first '#'-separated entry is examined, because the loop always exits after
            ' one pass. For example, "Yes#No" opens the Journey dialog, but "No#Yes" does not. An
            ' empty file yields one empty entry and opens nothing.
            Dim words As String() = readText.Split(New Char() {"#"c})
            For Each word In words
                If word = "Yes" Then
                    Dim journeyDialog As New Journey
                    ' The dialog is modal, so load pauses here until it closes. Load stops if the
                    ' dialog leaves JourneyCheck set to "Journey".
                    journeyDialog.ShowDialog()
                    If Instance.JourneyCheck = "Journey" Then
                        Exit Sub
                    End If
                End If
                Exit For
            Next

            Page11.Visible = False
            Page13.Visible = False

            ' GetFiles returns only files in SaveFiles, not subfolders, so the LicenseAgreement
            ' folder checked below is not counted.
            Dim SavedFiles As Integer = 0
            Dim SavedResults As New List(Of String)
            For Each f In My.Computer.FileSystem.GetFiles(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Mortgage Reduction Files\SaveFiles")
                SavedFiles += 1
            Next

            ' More than one file means there are saves besides the seed file. In that case the
            ' Load dialog lists them and this form is made fully transparent behind it.
            If SavedFiles > 1 Then
                For Each count In My.Computer.FileSystem.GetFiles(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Mortgage Reduction Files\SaveFiles")
                    Dim strFileName As String = System.IO.Path.GetFileName(count)
                    ' The last four characters are removed, which assumes an extension like
                    ' ".txt". For example, "NewModification.txt" becomes "NewModification".
                    Dim Len As Integer = strFileName.Length - 4
                    strFileName = strFileName.Substring(0, Len)
                    SavedResults.Add(strFileName)
                Next

                Dim loadDialog As Load = New Load()
                loadDialog.Show()
                Me.Opacity = 0
                loadDialog.BringToFront()
                loadDialog.ListBox1.DataSource = SavedResults
            End If

            ' If the LicenseAgreement folder is missing, the license form is shown first, and this
            ' form is hidden and disabled until that form changes it. Otherwise, when the seed
            ' file is the only save, the intro video plays.
            If Not My.Computer.FileSystem.DirectoryExists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Mortgage Reduction Files\SaveFiles\LicenseAgreement") Then
                Dim New1 As New LicenseAgreement
                New1.Show()
                New1.BringToFront()
                Me.Opacity = 0
                Me.Enabled = False
            ElseIf SavedFiles = 1 Then
                AxWindowsMediaPlayer1.Visible = True
                ' The video path is built from the application's startup folder, not the Documents
                ' folder.
                Dim media As WMPLib.IWMPMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\1Begin.wmv")
                AxWindowsMediaPlayer1.currentMedia = media
                AxWindowsMediaPlayer1.stretchToFit = True
                TvBox1.Visible = True
            End If

            ' This runs on every path of the Startup-false branch, including when the license form
            ' or the Load dialog is open.
            HandleVisibility()
        Else
            ' After the first start, this form is made invisible. Setting Exiting skips the
            ' exit prompt, and setting JourneyCheck makes Activated close the form.
            Me.Opacity = 0
            Instance.Exiting = True
            Instance.JourneyCheck = "Journey"
        End If


    End Sub

    Private Sub HandleVisibility()

        ' KeyCheck stays visible only when Instance.CurrentPage is "Page15".
        If Instance.CurrentPage <> "Page15" Then
            KeyCheck.Visible = False
        End If

        ' When the bundle flag is set, one bundle field replaces the separate cable, internet and
        ' home phone fields. Otherwise the reverse happens, so exactly one of the two groups is
        ' visible.
        If CurrentUser.User.Bundle = True Then
            Bundlelbl.Visible = True
            Bundletxt.Visible = True
            Cablelbl.Visible = False
            Cabletxt.Visible = False
            Internetlbl.Visible = False
            Internettxt.Visible = False
            HomePhonelbl.Visible = False
            HomePhoneCosttxt.Visible = False
        Else
            Bundlelbl.Visible = False
            Bundletxt.Visible = False
            Cablelbl.Visible = True
            Cabletxt.Visible = True
            Internetlbl.Visible = True
            Internettxt.Visible = True
            HomePhonelbl.Visible = True
            HomePhoneCosttxt.Visible = True
        End If

        If CurrentUser.User.SecondMortgage = True Then
            SecondMortgagelbl.Visible = True
            SecondMortgagetb.Visible = True
        Else
            SecondMortgagelbl.Visible = False
            SecondMortgagetb.Visible = False
        End If

        If CurrentUser.User.SecuredMonthly = True Then
            MonthlyPaylbl.Visible = True
            OtherSecuredDebtstxt.Visible = True
        Else
            MonthlyPaylbl.Visible = False
            OtherSecuredDebtstxt.Visible = False
        End If

        ' The four TaxType strings each match at most one of these independent checks. Each value
        ' sets its radio button and shows the payment fields for whatever is not included. For
        ' example, "InsuranceIncluded" shows only the property tax field. Any other value leaves
        ' the radios and these fields unchanged.
        If CurrentUser.User.TaxType = "BothIncluded" Then
            BothRadio.Checked = True
            PropertyTaxlbl.Visible = False
            PropertTaxPaymenttb.Visible = False
            HomeownerInsurancelbl.Visible = False
            HomeownerInsurancePaymenttb.Visible = False
        End If
        If CurrentUser.User.TaxType = "InsuranceIncluded" Then
            InsuranceRadio.Checked = True
            HomeownerInsurancelbl.Visible = False
            HomeownerInsurancePaymenttb.Visible = False
            PropertyTaxlbl.Visible = True
            PropertTaxPaymenttb.Visible = True
        End If
        If CurrentUser.User.TaxType = "PropertyIncluded" Then
            PropertyTaxRadio.Checked = True
            PropertyTaxlbl.Visible = False
            PropertTaxPaymenttb.Visible = False
            HomeownerInsurancelbl.Visible = True
            HomeownerInsurancePaymenttb.Visible = True
        End If
        If CurrentUser.User.TaxType = "NotIncluded" Then
            NeitherRadio.Checked = True
            PropertyTaxlbl.Visible = True
            PropertTaxPaymenttb.Visible = True
            HomeownerInsurancelbl.Visible = True
            HomeownerInsurancePaymenttb.Visible = True
        End If

    End Sub


End Class
