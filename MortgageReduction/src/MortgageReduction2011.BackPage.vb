' Runs the form's backward navigation, builds the final PDF packet and handles a few show/hide
' toggles. Two Back and two Next buttons each feed one handler. BackPageHandler reads the shared
' Instance.CurrentPage string, brings the previous panel forward, swaps the guide video in
' AxWindowsMediaPlayer1 and usually calls CarBackward. Going back to the results page recomputes
' the monthly housing cost and reruns LoanModCalc, which sets the approval indicators and chooses
' between the approved and denied panels. StringMerger joins fixed and user-filled PDFs into one
' file in My Documents and opens it, while Appendtxt and Appendtxt2 bold phrases in tip boxes
' whose text has already been set.
Partial Public Class MortgageReduction2011
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Passes the input list to PDFmerge in the order it is built and writes the result to
    ''' Final_Document.pdf in the "Mortgage Reduction Files" folder under My Documents. The fixed
    ''' forms come from the PDFfiles folder beside the executable. The filled-in forms come from My
    ''' Documents, so they must already exist when this runs.
    ''' </summary>
    Private Sub StringMerger()
        Dim MyDocsPath As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        Dim pdfmerger As New PDFmerger
        Dim infiles As New List(Of String)
        infiles.Add(Application.StartupPath & "\PDFfiles\documents tutorial.pdf")
        infiles.Add(Application.StartupPath & "\PDFfiles\f4506t change.pdf")
        infiles.Add(MyDocsPath & "\Mortgage Reduction Files\Final_RMA Interactive - Updated.pdf")
        infiles.Add(MyDocsPath & "\Mortgage Reduction Files\Final_Financial worksheet reduction 2011.pdf")
        ' The hardship letter is added only when the hardship answer is yes, so otherwise the list
        ' holds one file fewer.
        If HardshipYes.Checked = True Then
            infiles.Add(MyDocsPath & "\Mortgage Reduction Files\Final_Hardship Letter.pdf")
        End If
        infiles.Add(Application.StartupPath & "\PDFfiles\f4506t.pdf")
        infiles.Add(Application.StartupPath & "\PDFfiles\DodFrank-1.pdf")
        ' Any failure, such as a missing input file or an output file held open elsewhere, is
        ' shown in a message. No PDF opens then.
        Try
            pdfmerger.PDFmerge(infiles, MyDocsPath & "\Mortgage Reduction Files\Final_Document.pdf")
            ' Opens the merged file in whatever program the system associates with .pdf.
            Try
                Process.Start(MyDocsPath & "\Mortgage Reduction Files\Final_Document.pdf")
            Catch ex As System.ComponentModel.Win32Exception
                ' Mono on Linux no longer hands a document to its viewer itself; xdg-open does, given slashes.
                Process.Start("xdg-open", """" & MyDocsPath & "/Mortgage Reduction Files/Final_Document.pdf""")
            End Try
        Catch ex As Exception
            ' If the xdg-open fallback also throws, its exception leaves the inner Catch and lands
            ' here, so the user still sees a single message.
            MsgBox(ex.Message, , "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Both Next buttons share this handler, so they always behave the same way.
    ''' </summary>
    Private Sub NextBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextBtn.Click, Nextbtn2.Click
        NextPageHandler()
    End Sub
    ''' <summary>
    ''' Applies the given style to the first case-insensitive occurrence of each phrase in
    ''' HardshipTipBox and leaves the rest of the text as it is. InStr returns a 1-based position,
    ''' so start - 1 is the 0-based index that Select expects. For a phrase at the very start, InStr
    ''' gives 1 and the selection starts at 0. Each phrase is expected to occur in the text, so call
    ''' this only after Text has been assigned.
    ''' </summary>
    Public Sub Appendtxt(ByVal ls As List(Of String), ByVal font As FontStyle)
        Dim fnt As New Font("Segoe Print", 11, font)
        For Each Str As String In ls

            Dim start As Integer = InStr(HardshipTipBox.Text, Str, CompareMethod.Text)
            HardshipTipBox.Select(start - 1, Str.Length)
            HardshipTipBox.SelectionFont = fnt

        Next

    End Sub
    ''' <summary>
    ''' Does the same as Appendtxt, but on tiptxt1. The "Page13" case calls it right after assigning
    ''' the tip text.
    ''' </summary>
    Public Sub Appendtxt2(ByVal ls As List(Of String), ByVal font As FontStyle)
        Dim fnt As New Font("Segoe Print", 11, font)
        For Each Str As String In ls

            Dim start As Integer = InStr(tiptxt1.Text, Str, CompareMethod.Text)
            tiptxt1.Select(start - 1, Str.Length)
            tiptxt1.SelectionFont = fnt

        Next

    End Sub
    ''' <summary>
    ''' Instance.CurrentPage holds the name of the page currently shown. Each case brings forward the page
    ''' before it and writes that page's name into Instance.CurrentPage, so the next Back continues from
    ''' there. The case labels, including "Page3.5", "Page4.5", "Page12.5" and "Page13.5", must
    ''' match the names stored in Instance.CurrentPage exactly, or Back does nothing.
    ''' </summary>
    Private Sub BackPageHandler()
        Select Case Instance.CurrentPage
            ' Back from the first page returns to the intro: Panel1 replaces Panel2 and the
            ' opening video plays. CurrentPage becomes an empty string, which matches no case, so
            ' further Back presses do nothing until forward navigation sets a page name again.
            Case "Page1"
                Panel1.Visible = True
                Panel2.Visible = False
                TvBox1.Visible = True
                AxWindowsMediaPlayer1.Visible = True
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\1Begin.wmv")
                AxWindowsMediaPlayer1.stretchToFit = True
                Instance.CurrentPage = ""
                CarBackward()
            Case "Page2"
                Page1.BringToFront()
                PersonalBtn.BackgroundImage = My.Resources.GUI_108
                Instance.CurrentPage = "Page1"
                TvBox1.Visible = True
                AxWindowsMediaPlayer1.Visible = True
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\2FirstPage.wmv")
                AxWindowsMediaPlayer1.stretchToFit = True
                CarBackward()
            Case "BankruptPage"
                ' This case, like "Page3.5" and "Page4.5", does not call CarBackward.
                Page2.BringToFront()
                Instance.CurrentPage = "Page2"
                TvBox1.Visible = True
                AxWindowsMediaPlayer1.Visible = True
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\3SecondPageFirstQuestionaire.wmv")
                AxWindowsMediaPlayer1.stretchToFit = True

            Case "QuestionaireContinued"
                ' The page before the continued questionnaire depends on the bankruptcy answer.
                ' Users who reported bankruptcy saw BankruptPage, so Back returns there with no
                ' change to the video. Everyone else returns to Page2 and its questionnaire video.
                If CurrentUser.User.Bankruptcy Then
                    BankruptPage.BringToFront()
                    Instance.CurrentPage = "BankruptPage"
                Else
                    Page2.BringToFront()
                    Instance.CurrentPage = "Page2"
                    TvBox1.Visible = True
                    AxWindowsMediaPlayer1.Visible = True
                    AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\3SecondPageFirstQuestionaire.wmv")
                    AxWindowsMediaPlayer1.stretchToFit = True
                End If
                CarBackward()

            Case "QuestionaireContinued2"
                QuestionaireContinued.BringToFront()
                Instance.CurrentPage = "QuestionaireContinued"
                CarBackward()
            Case "QuestionaireContinued3"

                QuestionaireContinued2.BringToFront()
                Instance.CurrentPage = "QuestionaireContinued2"
                CarBackward()
            Case "QuestionaireContinued4"
                QuestionaireContinued3.BringToFront()
                Instance.CurrentPage = "QuestionaireContinued3"
                CarBackward()
            Case "QuestionaireContinued5"
                QuestionaireContinued4.BringToFront()
                Instance.CurrentPage = "QuestionaireContinued4"
                CarBackward()
            Case "Page3"

                ' Going back from the borrower section into the questionnaire hides the video box
                ' and clears the media with an empty path. The Property and Personal buttons get
                ' their section images swapped back.
                QuestionaireContinued5.BringToFront()
                Instance.CurrentPage = "QuestionaireContinued5"
                PropertyBtn.BackgroundImage = My.Resources.GUI_102
                PersonalBtn.BackgroundImage = My.Resources.GUI_108
                TvBox1.Visible = False
                AxWindowsMediaPlayer1.Visible = False
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia("")
                AxWindowsMediaPlayer1.stretchToFit = True
                CarBackward()

            Case "Page3.5"
                ' "Page3.5" is the name recorded while CoPage3 is shown, so Back from it lands on
                ' Page3 and replays that page's video.
                Page3.BringToFront()
                Instance.CurrentPage = "Page3"
                TvBox1.Visible = True
                AxWindowsMediaPlayer1.Visible = True
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\4BorrowerInformation.wmv")
                AxWindowsMediaPlayer1.stretchToFit = True

            Case "Page4"

                ' With a co-borrower, the page before Page4 is CoPage3, recorded as "Page3.5" so
                ' that the next Back reaches Page3. Without a co-borrower it is Page3 directly.
                ' Either way the Monthly and Property button images are swapped.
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
                    AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\4BorrowerInformation.wmv")
                    AxWindowsMediaPlayer1.stretchToFit = True

                End If
                MonthlyBtn.BackgroundImage = My.Resources.GUI_103
                PropertyBtn.BackgroundImage = My.Resources.GUI_109
                CarBackward()

            Case "Page4.5"
                Page4.BringToFront()
                Instance.CurrentPage = "Page4"
                TvBox1.Visible = True
                AxWindowsMediaPlayer1.Visible = True
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\5BorrowerIncome.wmv")
                AxWindowsMediaPlayer1.stretchToFit = True

            Case "Page5"

                ' Uses the same co-borrower split as "Page4": CoPage4 is shown under the name
                ' "Page4.5", with no change to the video.
                If CurrentUser.User.CoBorrower = True Then
                    CoPage4.BringToFront()
                    Instance.CurrentPage = "Page4.5"
                Else
                    Page4.BringToFront()
                    Instance.CurrentPage = "Page4"
                    TvBox1.Visible = True
                    AxWindowsMediaPlayer1.Visible = True
                    AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\5BorrowerIncome.wmv")
                    AxWindowsMediaPlayer1.stretchToFit = True
                End If
                CarBackward()
            Case "Page6"

                Page5.BringToFront()
                Instance.CurrentPage = "Page5"
                TvBox1.Visible = False
                AxWindowsMediaPlayer1.Visible = False
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia("")
                AxWindowsMediaPlayer1.stretchToFit = True
                CarBackward()
            Case "Page7"
                Page6.BringToFront()
                Instance.CurrentPage = "Page6"
                TvBox1.Visible = True
                AxWindowsMediaPlayer1.Visible = True
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\6MonthlyMortgage.wmv")
                AxWindowsMediaPlayer1.stretchToFit = True
                CarBackward()
            Case "Page8"

                Page7.BringToFront()
                Instance.CurrentPage = "Page7"
                TvBox1.Visible = True
                AxWindowsMediaPlayer1.Visible = True
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\7AdditionalMonthlyExpendatures.wmv")
                AxWindowsMediaPlayer1.stretchToFit = True
                CarBackward()
            Case "Page9"

                Page8.BringToFront()
                Instance.CurrentPage = "Page8"
                TvBox1.Visible = True
                AxWindowsMediaPlayer1.Visible = True
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\8Utilities.wmv")
                AxWindowsMediaPlayer1.stretchToFit = True
                CarBackward()
            Case "Page10"
                Page9.BringToFront()
                Instance.CurrentPage = "Page9"
                ResultsBtn.BackgroundImage = My.Resources.GUI_104
                MonthlyBtn.BackgroundImage = My.Resources.GUI_110
                TvBox1.Visible = False
                AxWindowsMediaPlayer1.Visible = False
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia("")
                AxWindowsMediaPlayer1.stretchToFit = True
                CarBackward()
            Case "Page11"
                ' Back from Page11 rebuilds the results page rather than only showing it. The
                ' WindowsPlayer form is closed, BackFillFields runs, and the monthly housing cost
                ' is recomputed as mortgage plus homeowners insurance plus property tax. For
                ' example, 1,200 + 100 + 200 gives 1,500.
                WindowsPlayer.Close()
                Instance.CurrentPage = "Page10"
                Page11.Visible = False
                BackFillFields()
                Dim MonthlyHouseHoldExpences As Double
                MonthlyHouseHoldExpences = CurrentUser.User.Mortgage
                MonthlyHouseHoldExpences += CurrentUser.User.HomeownersInsurance
                MonthlyHouseHoldExpences += CurrentUser.User.PropertyTax

                TvBox1.Visible = True
                ' LoanModCalc also sets the A/B indicators and the status box. When it returns
                ' True, the approved panel shows ThirtyOnePercent() as the new payment. Otherwise
                ' the denied panel shows that figure next to the current monthly cost.
                If LoanModCalc(MonthlyHouseHoldExpences, IncomeCalcGross(), CurrentUser.User.MortgageBalance) = True Then
                    Page10Approved.BringToFront()

                    AxWindowsMediaPlayer1.Visible = True
                    AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\Approved.wmv")
                    AxWindowsMediaPlayer1.stretchToFit = True
                    NewMortgagetxt.Text = FormatCurrency(ThirtyOnePercent())

                Else

                    Page10Denied.BringToFront()
                    Percent31txt.Text = FormatCurrency(ThirtyOnePercent())
                    CurrentMonthlyResulttxt.Text = FormatCurrency(MonthlyHouseHoldExpences)

                    AxWindowsMediaPlayer1.Visible = True
                    AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\Denied.wmv")
                    AxWindowsMediaPlayer1.stretchToFit = True
                End If

                CarBackward()
            Case "Page12"
                ' Page11 is shown together with the separate WindowsPlayer form, so the main video
                ' box is hidden and cleared. The "Page11" case closes that form again.
                Instance.CurrentPage = "Page11"
                Page11.Visible = True
                Page11.BringToFront()
                TvBox1.Visible = False
                Dim WindowsMediaPlayer As WindowsPlayer = WindowsPlayer
                WindowsMediaPlayer.Show()
                AxWindowsMediaPlayer1.Visible = False
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia("")
                AxWindowsMediaPlayer1.stretchToFit = True
                CarBackward()
            Case "Page12.5"
                Instance.CurrentPage = "Page12"
                Page12.BringToFront()
                TvBox1.Visible = True
                AxWindowsMediaPlayer1.Visible = True
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\9Hardship.wmv")
                AxWindowsMediaPlayer1.stretchToFit = True
                CarBackward()
                ' Leaving Page12p5 hides the tip box and empties tiptxt1, so the tip is rebuilt
                ' each time the "Page13" case shows it.
                TipBox1.Visible = False
                tiptxt1.Visible = False
                tiptxt1.Text = ""
            Case "Page13"
                ' Page12p5 is recorded as "Page12.5". The tip text is assigned first, and then
                ' Appendtxt2 bolds "For example:" and "However". Both phrases must stay in the
                ' text as listed, apart from letter case, for the search to find them.
                Instance.CurrentPage = "Page12.5"
                Page13.Visible = False
                Page12p5.BringToFront()
                TipBox1.Visible = True
                tiptxt1.Visible = True
                tiptxt1.Text = "Please not that if you select short term or medium term for the length of your hardship. Your lender could possible offer" _
                            & " you a temporary reduction instead of permanent. So when selecting be honest about your situation but do not select on the basis of optimism. " & vbCrLf & _
                            "For example: " & vbCrLf & "If you have been hired for a new job,but you will not start in 3 months or greater select short term or medium. " & vbCrLf & _
                            "However" & vbCrLf & "If you are looking for a job or hoping your current employer will restore your hours to what they were previously. Then you should select permanent " _
                            & "since you have no idea when your situation will actually change."
                Dim ls As New List(Of String)
                ls.Add("For example:")
                ls.Add("However")
                Appendtxt2(ls, FontStyle.Bold)
            Case "Page13.5"

                ' Back from "Page13.5" is handled entirely by HardshipBckClk.
                HardshipBckClk()
            Case "Page14"

                ' Both branches show Page13. The hardship answer decides only the recorded name
                ' and whether HardshipTipBox is refilled. With hardship the name becomes
                ' "Page13.5", so the next Back goes through HardshipBckClk instead of the "Page13"
                ' case.
                If HardshipYes.Checked Then
                    Instance.CurrentPage = "Page13.5"

                    HardshipTipBox.Text = "Explain how a loan modification will help you " & vbCrLf & vbCrLf & "Here you just can put however you feel a modification would help you. " & vbCrLf & vbCrLf & "Example: " & vbCrLf & _
                                        "A modification would help us to have income to be able to pay all our other bills. Also, it will give us the ability to keep our home and make the new payments on time."
                    ' The first phrase keeps its trailing space so that it matches the assigned
                    ' text character for character.
                    Dim ls As New List(Of String)
                    ls.Add("Explain how a loan modification will help you ")
                    ls.Add("Example: ")
                    Appendtxt(ls, FontStyle.Bold)
                    Charcounter()
                Else
                    Instance.CurrentPage = "Page13"
                End If
                Page13.Visible = True
                Page13.BringToFront()
                TvBox1.Visible = True
                AxWindowsMediaPlayer1.Visible = True
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\10HardshipLetter.wmv")
                AxWindowsMediaPlayer1.stretchToFit = True
                CarBackward()
                ' Coming back from the later pages always re-enables NextBtn and hides KeyCheck,
                ' whatever state they were left in.
                NextBtn.Enabled = True
                KeyCheck.Visible = False
            Case "Page15"

                ' Back from Page15 hides Page13 so that it does not stay over Page14, then plays
                ' the checklist video.
                Instance.CurrentPage = "Page14"
                KeyCheck.Visible = False
                NextBtn.Enabled = True
                Page13.Visible = False
                Page14.BringToFront()
                TvBox1.Visible = True
                AxWindowsMediaPlayer1.Visible = True
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\11DocumentChecklist.wmv")
                AxWindowsMediaPlayer1.stretchToFit = True
                CarBackward()
        End Select

    End Sub

    ''' <summary>
    ''' Both Back buttons share this handler.
    ''' </summary>
    Private Sub BackBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackBtn.Click, Backbtn2.Click
        BackPageHandler()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires when the button is checked and again when it is unchecked. The Else
    ''' branch therefore hides the second-mortgage field as soon as the other answer is picked.
    ''' </summary>
    Private Sub ScndYesRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScndYesRadio.CheckedChanged
        If ScndYesRadio.Checked = True Then
            SecondMortgagelbl.Visible = True
            SecondMortgagetb.Visible = True
        Else
            SecondMortgagelbl.Visible = False
            SecondMortgagetb.Visible = False

        End If
    End Sub
    ''' <summary>
    ''' When the other answer is picked, the other-secured-debts amount and its label are hidden.
    ''' </summary>
    Private Sub SecuredMonthlyYes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecuredMonthlyYes.CheckedChanged
        If SecuredMonthlyYes.Checked = True Then
            MonthlyPaylbl.Visible = True
            OtherSecuredDebtstxt.Visible = True
        Else
            MonthlyPaylbl.Visible = False
            OtherSecuredDebtstxt.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' A bundled price replaces the separate cable, internet and home phone fields. Exactly one of
    ''' the two groups is visible at any time.
    ''' </summary>
    Private Sub CableBundleYes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CableBundleYes.CheckedChanged
        If CableBundleYes.Checked = True Then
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
    End Sub

    ''' <summary>
    ''' Checking MailingChkYes hides the mailing address field and Label28, and unchecking shows
    ''' them again.
    ''' </summary>
    Private Sub MailingChkYes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MailingChkYes.CheckedChanged
        If MailingChkYes.Checked = True Then
            Label28.Visible = False
            MailingAddresstxt.Visible = False
        Else
            Label28.Visible = True
            MailingAddresstxt.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Returns True only when both tests pass. As a side effect it sets the A and B indicators and
    ''' the status box, so the display is updated on denial as well. Mortgage is the current monthly
    ''' housing cost, and the threshold is Income × 0.31.
    ''' </summary>
    Private Function LoanModCalc(ByVal Mortgage As Double, ByVal Income As Double, ByVal MortgageBalance As Double)
        Dim PercentThirtyOne As Double = (Income * 0.31)
        Dim MontlyPrincipleAndInterestMortgage As Double
        ' A fixed 2% annual rate divided into twelve monthly steps, about 0.0016667 each.
        Dim MonthlyInterestRate As Double = 0.02 / 12

        ' Amortized payment over 480 monthly periods (40 years) on the full balance. For example,
        ' a balance of 200,000 with (1 + 0.02/12)^480 ≈ 2.2241 gives 200,000 × 2.2241 × (0.02/12) /
        ' 1.2241 ≈ 606 per month. A zero balance gives a payment of 0.
        MontlyPrincipleAndInterestMortgage = (MortgageBalance * ((1 + MonthlyInterestRate) ^ 480) * MonthlyInterestRate) / ((1 + MonthlyInterestRate) ^ 480 - 1)

        ' Test A: the current cost must be above 31% of income. With an income of 4,000 the
        ' threshold is 1,240, so a cost of 1,500 passes and 1,200 fails. A cost exactly equal to
        ' the threshold also fails.
        If PercentThirtyOne < Mortgage Then
            DeniedA.Visible = False
            ApprovedA.Visible = True
        Else
            DeniedA.Visible = True
            ApprovedA.Visible = False
        End If

        ' Test B: 31% of income must be above the new payment. With 1,240 against about 606 this
        ' passes.
        If PercentThirtyOne > MontlyPrincipleAndInterestMortgage Then
            DeniedB.Visible = False
            ApprovedB.Visible = True
        Else
            DeniedB.Visible = True
            ApprovedB.Visible = False
        End If

        ' Both comparisons are strict and must hold together. For example, a cost of 1,500, a
        ' threshold of 1,240 and a new payment of about 606 give APPROVED and True.
        If PercentThirtyOne < Mortgage And PercentThirtyOne > MontlyPrincipleAndInterestMortgage Then
            HAMPStatusBox.BackColor = System.Drawing.Color.Green
            HAMPStatusFinaltxt.Text = "APPROVED"
            Return True
        Else
            HAMPStatusBox.BackColor = System.Drawing.Color.Red
            HAMPStatusFinaltxt.Text = "DENIED"
            Return False
        End If

    End Function

End Class
