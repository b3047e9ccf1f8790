' Steps the form's page sequence back by one page and also starts it from its intro view.
' LoadPageHandler reads the shared Instance.CurrentPage string, brings an earlier panel to the
' front, writes that panel's name back, swaps the video in AxWindowsMediaPlayer1 and some section
' button images, then shifts the Car picture left through CarBackward. Beginbtn_Click is the entry
' point: it records "Page1" and calls CarForward, which moves by the same 45 pixels as CarBackward
' so the two calls cancel. Some steps depend on the user's CoBorrower and Bankruptcy flags, one on
' a loan calculation, and one on a registration key checked against a SQL Server table.
Imports WMPLib
Imports System.Media
Imports System.Windows.Forms
Imports System.Data.SqlClient

Partial Public Class MortgageReduction2011
    Inherits System.Windows.Forms.Form

    'Public Declarations


    Public Sub LoadPageHandler()
        ' Panel2 holds the paged view and Panel1 the intro view; every call starts by showing
        ' Panel2, and only the Page1 case switches back.
        Panel1.Visible = False
        Panel2.Visible = True

        ' Instance.CurrentPage holds the name of the page being left. Each case brings the panel before it to the
        ' front and stores that panel's name in Instance.CurrentPage, so the case labels run one step ahead of the
        ' panels they show.
        Select Case Instance.CurrentPage
            ' Going back from the first page returns to the intro and loads the 1Begin video,
            ' while CurrentPage stays Page1, so the check after the Select skips CarBackward.
            Case "Page1"
                Panel1.Visible = True
                Panel2.Visible = False
                TvBox1.Visible = True
                AxWindowsMediaPlayer1.Visible = True
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\" & "1Begin.wmv")
                AxWindowsMediaPlayer1.stretchToFit = True
            Case "Page2"
                ' Because CurrentPage becomes Page1 here, the final check skips CarBackward and
                ' this step back leaves the car in place.
                Page1.BringToFront()
                PersonalBtn.BackgroundImage = My.Resources.GUI_108
                Instance.CurrentPage = "Page1"
                TvBox1.Visible = True
                AxWindowsMediaPlayer1.Visible = True
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\" & "2FirstPage.wmv")
                AxWindowsMediaPlayer1.stretchToFit = True
            Case "BankruptPage"
                Page2.BringToFront()
                Instance.CurrentPage = "Page2"
                TvBox1.Visible = True
                AxWindowsMediaPlayer1.Visible = True
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\" & "3SecondPageFirstQuestionaire.wmv")
                AxWindowsMediaPlayer1.stretchToFit = True
            Case "QuestionaireContinued"
                ' With Bankruptcy set, the step back lands on BankruptPage, whose own case then
                ' leads to Page2; otherwise it goes straight to Page2 and restarts the
                ' questionnaire video. The bankrupt branch leaves TvBox1 and the player as they
                ' were.
                If CurrentUser.User.Bankruptcy Then
                    BankruptPage.BringToFront()
                    Instance.CurrentPage = "BankruptPage"
                Else
                    Page2.BringToFront()
                    Instance.CurrentPage = "Page2"
                    TvBox1.Visible = True
                    AxWindowsMediaPlayer1.Visible = True
                    AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\" & "3SecondPageFirstQuestionaire.wmv")
                    AxWindowsMediaPlayer1.stretchToFit = True
                End If

            Case "QuestionaireContinued2"
                ' The continued questionnaire pages step back one at a time and change neither the
                ' video nor any button image.
                QuestionaireContinued.BringToFront()
                Instance.CurrentPage = "QuestionaireContinued"

            Case "QuestionaireContinued3"
                QuestionaireContinued2.BringToFront()
                Instance.CurrentPage = "QuestionaireContinued2"

            Case "QuestionaireContinued4"
                QuestionaireContinued3.BringToFront()
                Instance.CurrentPage = "QuestionaireContinued3"

            Case "QuestionaireContinued5"
                QuestionaireContinued4.BringToFront()
                Instance.CurrentPage = "QuestionaireContinued4"

            Case "Page3"
                ' Stepping back from Page3 resets the PropertyBtn and PersonalBtn images and hides
                ' TvBox1 and the player, since this step loads no video.
                QuestionaireContinued5.BringToFront()
                Instance.CurrentPage = "QuestionaireContinued5"
                PropertyBtn.BackgroundImage = My.Resources.GUI_102
                PersonalBtn.BackgroundImage = My.Resources.GUI_108
                TvBox1.Visible = False
                AxWindowsMediaPlayer1.Visible = False
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia("")
                AxWindowsMediaPlayer1.stretchToFit = True
            ' Page3.5 stands for CoPage3; it only becomes CurrentPage through the co-borrower
            ' branch of the Page4 case, and stepping back from it reaches Page3.
            Case "Page3.5"
                Page3.BringToFront()
                Instance.CurrentPage = "Page3"
                TvBox1.Visible = True
                AxWindowsMediaPlayer1.Visible = True
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\" & "4BorrowerInformation.wmv")
                AxWindowsMediaPlayer1.stretchToFit = True
            Case "Page4"
                ' A co-borrower adds a page between Page3 and Page4. For example, going back from
                ' Page4 to Page3 takes two calls and moves the car 90 pixels with a co-borrower,
                ' and one call and 45 pixels without.
                If CurrentUser.User.CoBorrower = True Then
                    Instance.CurrentPage = "Page3.5"
                    CoPage3.BringToFront()
                    TvBox1.Visible = False
                    AxWindowsMediaPlayer1.Visible = False
                    AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia("")
                    AxWindowsMediaPlayer1.stretchToFit = True
                Else
                    Instance.CurrentPage = "Page3"
                    Page3.BringToFront()
                    TvBox1.Visible = True
                    AxWindowsMediaPlayer1.Visible = True
                    AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\" & "4BorrowerInformation.wmv")
                    AxWindowsMediaPlayer1.stretchToFit = True
                End If

                ' These two image changes run on both branches, after the If.
                MonthlyBtn.BackgroundImage = My.Resources.GUI_103
                PropertyBtn.BackgroundImage = My.Resources.GUI_109
            Case "Page4.5"
                Page4.BringToFront()
                Instance.CurrentPage = "Page4"
                TvBox1.Visible = True
                AxWindowsMediaPlayer1.Visible = True
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\" & "5BorrowerIncome.wmv")
                AxWindowsMediaPlayer1.stretchToFit = True
            Case "Page5"
                ' Same co-borrower detour, through CoPage4 recorded as Page4.5; that branch keeps
                ' whatever video was already loaded.
                If CurrentUser.User.CoBorrower = True Then
                    CoPage4.BringToFront()
                    Instance.CurrentPage = "Page4.5"
                Else
                    Page4.BringToFront()
                    Instance.CurrentPage = "Page4"
                    TvBox1.Visible = True
                    AxWindowsMediaPlayer1.Visible = True
                    AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\" & "5BorrowerIncome.wmv")
                    AxWindowsMediaPlayer1.stretchToFit = True
                End If
            Case "Page6"
                Page5.BringToFront()
                Instance.CurrentPage = "Page5"
                TvBox1.Visible = False
                AxWindowsMediaPlayer1.Visible = False
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia("")
                AxWindowsMediaPlayer1.stretchToFit = True
            Case "Page7"
                Page6.BringToFront()
                Instance.CurrentPage = "Page6"
                TvBox1.Visible = True
                AxWindowsMediaPlayer1.Visible = True
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\" & "6MonthlyMortgage.wmv")
                AxWindowsMediaPlayer1.stretchToFit = True
            Case "Page8"
                Page7.BringToFront()
                Instance.CurrentPage = "Page7"
                TvBox1.Visible = True
                AxWindowsMediaPlayer1.Visible = True
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\" & "7AdditionalMonthlyExpendatures.wmv")
                AxWindowsMediaPlayer1.stretchToFit = True
            Case "Page9"
                Page8.BringToFront()
                Instance.CurrentPage = "Page8"
                TvBox1.Visible = True
                AxWindowsMediaPlayer1.Visible = True
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\" & "8Utilities.wmv")
                AxWindowsMediaPlayer1.stretchToFit = True
            Case "Page10"
                ' Stepping back from Page10 re-images ResultsBtn and MonthlyBtn and hides the
                ' video area.
                Page9.BringToFront()
                Instance.CurrentPage = "Page9"
                ResultsBtn.BackgroundImage = My.Resources.GUI_104
                MonthlyBtn.BackgroundImage = My.Resources.GUI_110
                TvBox1.Visible = False
                AxWindowsMediaPlayer1.Visible = False
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia("")
                AxWindowsMediaPlayer1.stretchToFit = True
            Case "Page11"
                ' Page10 has no case label of its own, so a call made while on Page10 changes no
                ' panel. Leaving Page11 instead records Page10 and reruns the loan check to choose
                ' between Page10Approved and Page10Denied.
                Instance.CurrentPage = "Page10"
                Page11.Visible = False
                Dim monthlyexpenses As Double
                ' Monthly housing cost is mortgage plus homeowners insurance plus property tax;
                ' for example 1200 + 100 + 250 gives 1550, which LoanModCalc receives with
                ' IncomeCalcGross and the mortgage balance.
                monthlyexpenses = CurrentUser.User.Mortgage
                monthlyexpenses += CurrentUser.User.HomeownersInsurance
                monthlyexpenses += CurrentUser.User.PropertyTax

                TvBox1.Visible = True
                ' ThirtyOnePercent is read only after LoanModCalc has run. The approved view shows
                ' it as the new mortgage, and the denied view shows it beside the current
                ' mortgage.
                If LoanModCalc(monthlyexpenses, IncomeCalcGross, CurrentUser.User.MortgageBalance) = True Then
                    Page10Approved.BringToFront()
                    AxWindowsMediaPlayer1.Visible = True
                    AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\" & "Approved.wmv")
                    AxWindowsMediaPlayer1.stretchToFit = True
                    NewMortgagetxt.Text = FormatCurrency(ThirtyOnePercent)

                Else
                    Page10Denied.BringToFront()
                    Percent31txt.Text = FormatCurrency(ThirtyOnePercent)
                    CurrentMonthlyResulttxt.Text = FormatCurrency(CurrentUser.User.Mortgage)
                    AxWindowsMediaPlayer1.Visible = True
                    AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\" & "Denied.wmv")
                    AxWindowsMediaPlayer1.stretchToFit = True
                End If
            Case "Page12"
                ' FillFields runs before Page11 is shown again, because the Page11 case hides it.
                Instance.CurrentPage = "Page11"
                FillFields()
                Page11.Visible = True
                Page11.BringToFront()
                TvBox1.Visible = False
                AxWindowsMediaPlayer1.Visible = False
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia("")
                AxWindowsMediaPlayer1.stretchToFit = True
            Case "Page12p5"
                ' Page13 is hidden here because the Page14 case makes it visible; Page12 is then
                ' brought forward again.
                Instance.CurrentPage = "Page12"
                Page12.BringToFront()
                Page13.Visible = False
                Page12.BringToFront()
                TvBox1.Visible = True
                AxWindowsMediaPlayer1.Visible = True
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\" & "9Hardship.wmv")
                AxWindowsMediaPlayer1.stretchToFit = True
            Case "Page13"
                ' This step shows the tip box instead of loading a video, and leaves TvBox1 and
                ' the player as they were.
                Instance.CurrentPage = "Page12p5"
                Page12p5.BringToFront()
                TipBox1.Visible = True
                tiptxt1.Visible = True
                'Stores the text that will be displayed in the tip box for this scene.
                tiptxt1.Text = "Please note that if you select short term or medium term for the length of your hardship. Your lender could possible offer you a temporary reduction instead of permanent. So when selecting be honest about your situation but do not select on the basis of optimism. " & vbNewLine &
                "For example: " & vbNewLine &
                "If you have been hired for a new job,but you will not start in 3 months or greater select short term or medium." &
                " " & vbNewLine &
                "However" & vbNewLine &
                "If you are looking for a job or hoping your current employer will restore your hours to what they were previously. Then you should select permanent since you have no idea when your situation will actually change."

                'Stores the words you want to bold.
                Dim TitlesList As New List(Of String)()
                ' Each entry matches text that appears word for word in tiptxt1.Text above.
                TitlesList.Add("For example:")
                TitlesList.Add("However")
                'Call the function that will bold the words within TitlesList.
                Appendtxt2(TitlesList, FontStyle.Bold)

            Case "Page14"
                ' Page13 is made visible before it is brought forward, since the Page12p5 case and
                ' both Page15 outcomes hide it.
                Instance.CurrentPage = "Page13"
                Page13.Visible = True
                Page13.BringToFront()
                TvBox1.Visible = True
                AxWindowsMediaPlayer1.Visible = True
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\" & "10HardshipLetter.wmv")
                AxWindowsMediaPlayer1.stretchToFit = True


            Case "Page15"
                ' The key is read from a text file under the user's Documents folder. The literal
                ' word Empty in that file sends the user straight to KeyCheck with NextBtn
                ' disabled.
                Dim Crypt = My.Computer.FileSystem.ReadAllText(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Mortgage Reduction Files\SaveFiles\LicenseAgreement\Crypt.txt")
                If Crypt.Trim = "Empty" Then
                    Instance.CurrentPage = "Page15"
                    Page13.Visible = False
                    KeyCheck.BringToFront()
                    KeyCheck.Visible = True
                    NextBtn.Enabled = False
                    ' Leaves the Select before the database is touched. Instance.CurrentPage is still "Page15", so
                    ' the car still moves back below.
                    Exit Select
                End If


                'now grab from database
                Dim sqlcmd As New SqlCommand
                sqlconn.ConnectionString = serverstring
                sqlconn.Open()
                Dim sqlread As SqlDataReader
                Dim response As String = ""
                ' The trimmed key goes in as a parameter rather than being joined into the SQL
                ' text.
                Dim sql As String = "SELECT * FROM RegKey where RegKeyVal = @RegKeyVal"
                sqlcmd = New SqlCommand(sql, sqlconn)
                sqlcmd.Parameters.AddWithValue("@RegKeyVal", Crypt.Trim)
                Try
                    sqlread = sqlcmd.ExecuteReader
                    If sqlread.HasRows = True Then
                        ' If several rows match, each Read overwrites response, so the first
                        ' column of the last row is kept.
                        While sqlread.Read()
                            response = sqlread(0)
                        End While
                    Else
                        MsgBox("Sorry there was an issue processing your request please try again!1", MsgBoxStyle.OkOnly, "Error")
                        sqlread.Close()
                        sqlconn.Close()
                        ' With no matching row the whole handler returns here, so Instance.CurrentPage is left as
                        ' it was and the car does not move.
                        Exit Sub
                    End If
                    sqlread.Close()
                Catch sqlex As Exception
                    ' After a query error the handler goes on to the comparison below with
                    ' response unchanged from its starting value.
                    MsgBox("Sorry there was an issue processing your request please try again2!", MsgBoxStyle.OkOnly, "Error")
                    sqlconn.Close()
                End Try

                ' The match is against Crypt as read from the file, not the trimmed value sent to
                ' the query, so any whitespace around the key in the file must also be in the
                ' stored value. A match records Page14 and shows it with the document checklist
                ' video; otherwise Page15 is recorded and KeyCheck is shown.
                If response = Crypt Then
                    Instance.CurrentPage = "Page14"
                    Page13.Visible = False
                    Page14.BringToFront()
                    TvBox1.Visible = True
                    AxWindowsMediaPlayer1.Visible = True
                    Dim newMedia As IWMPMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\" & "11DocumentChecklist.wmv")
                    AxWindowsMediaPlayer1.currentMedia = newMedia
                    AxWindowsMediaPlayer1.stretchToFit = True
                Else
                    Instance.CurrentPage = "Page15"
                    Page13.Visible = False
                    KeyCheck.BringToFront()
                    KeyCheck.Visible = True
                    NextBtn.Enabled = False
                End If
                ' This runs on both outcomes of the comparison, even if the Catch has already
                ' closed sqlconn.
                sqlconn.Close()
        End Select

        ' The car moves back for every outcome except landing on Page1. That includes a
        ' CurrentPage value with no case, such as Page10, which changes no panel.
        If Instance.CurrentPage = "Page1" Then

        Else
            CarBackward()
        End If
    End Sub

    ''' <summary>
    ''' Leaves the intro view for Page1, records Page1 so that LoadPageHandler's Page2 and Page1
    ''' cases apply next, starts the first-page video and moves the car forward one step.
    ''' </summary>
    Private Sub Beginbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Beginbtn.Click
        Panel1.Visible = False
        Panel2.Visible = True
        Page1.BringToFront()
        Instance.CurrentPage = "Page1"
        If Page1.Visible = True Then
            PersonalBtn.BackgroundImage = My.Resources.GUI_108
            AxWindowsMediaPlayer1.Visible = True
        End If

        TvBox1.Visible = True
        AxWindowsMediaPlayer1.Visible = True
        AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\" & "2FirstPage.wmv")
        AxWindowsMediaPlayer1.stretchToFit = True
        CarForward()
    End Sub

    ''' <summary>
    ''' Moves Car 45 pixels right along a fixed row at Y 664; starting at X 100 it ends at X 145.
    ''' </summary>
    Private Sub CarForward()
        Dim pt As Point = New Point
        Dim ptI As Integer = Car.Location.X
        ptI += 45
        pt.X = ptI
        pt.Y = 664
        Car.Location = pt
    End Sub

    ''' <summary>
    ''' Mirror of CarForward: from X 145 it returns to X 100, with Y held at 664.
    ''' </summary>
    Private Sub CarBackward()
        Dim pt As Point = New Point
        Dim ptI As Integer = Car.Location.X
        ptI -= 45
        pt.X = ptI
        pt.Y = 664
        Car.Location = pt
    End Sub
End Class
