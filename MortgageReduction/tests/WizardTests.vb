''' <summary>
''' The wizard's jobs, through its main form, its dialogs and the files in Documents.
''' </summary>
Public Class WizardTests

    ''' <summary>
    ''' Acts like a user tabbing into a box and out again. The box's own Enter and Leave handling
    ''' runs around the new text, and that is where amount boxes reformat: 1234.5 becomes $1,234.50,
    ''' and text that isn't a number is refused.
    ''' </summary>
    Shared Sub Enter(ByVal box As Control, ByVal text As String)
        Raise(box, "OnEnter")
        box.Text = text
        Raise(box, "OnLeave")
    End Sub

    Shared Sub Raise(ByVal c As Control, ByVal handler As String)
        ' The protected On... method is called by name through reflection, so the control raises
        ' its event to its handlers as if focus had moved. If the name matches no non-public
        ' instance method, GetMethod gives Nothing and Invoke throws.
        c.GetType().GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    Shared Function InFront(ByVal page As Control) As Boolean
        ' Index 0 among the parent's children is the top of the z-order, so True means this page
        ' panel is the one in front.
        Return page.Parent.Controls.GetChildIndex(page) = 0
    End Function

    ''' <summary>
    ''' A start with JourneyCheck.txt saying Yes, answering the Journey dialog with choose.
    ''' </summary>
    Shared Function StartFinished(ByVal running As String, ByVal choose As Action(Of Journey)) As MortgageReduction2011
        ' Every call starts from an empty files folder, so only the two journey files written
        ' below decide what Start shows.
        If Directory.Exists(Files) Then Directory.Delete(Files, True)
        Directory.CreateDirectory(Files & "SaveFiles/LicenseAgreement")
        Directory.CreateDirectory(Files & "JourneyComplete")
        File.WriteAllText(Files & "JourneyComplete/JourneyCheck.txt", "Yes")
        File.WriteAllText(Files & "JourneyComplete/JourneyRunning.txt", running)
        ' The dialog's answer is set up before Start, since the Journey dialog comes up during the
        ' start itself.
        Ui.When(Of Journey)(choose)
        Return Start()
    End Function

    <Fact>
    Public Sub AFinishedModificationOffersTheJourneySystem()
        Ui.Run(Sub()
                   Dim main = StartFinished("No", Sub(j)
                                                      ' RadioButton1 chooses the journey system:
                                                      ' JourneyCheck becomes Journey, FormStartup opens
                                                      ' and the running file is set to Running.
                                                      j.RadioButton1.Checked = True
                                                      j.ContinueBtn.PerformClick()
                                                  End Sub)
                   Assert.Equal("Journey", Instance.JourneyCheck)
                   Assert.NotNull(Application.OpenForms.OfType(Of MortgageReduction2012.FormStartup).FirstOrDefault(Function(f) Not f.IsDisposed))
                   Assert.Equal("Running", File.ReadAllText(Files & "JourneyComplete/JourneyRunning.txt"))
                   ' Cleared here so the check after activation proves that the main form closed
                   ' without any exit question.
                   Ui.Last = ""
                   Raise(main, "OnActivated")
                   Assert.True(main.IsDisposed)
                   Assert.Equal("", Ui.Last)

                   Ui.Answer("OK")
                   ' The running file already reads Running, so the same choice now ends with the
                   ' already-running message and Exiting set instead of opening a second journey.
                   StartFinished("Running", Sub(j)
                                                j.RadioButton1.Checked = True
                                                j.ContinueBtn.PerformClick()
                                            End Sub)
                   Assert.Contains("already be running", Ui.Last)
                   Assert.True(Instance.Exiting)

                   main = StartFinished("No", Sub(j)
                                                  ' RadioButton2 keeps the user in the wizard, records
                                                  ' Mortgage, and leaves the main form visible and
                                                  ' enabled.
                                                  j.RadioButton2.Checked = True
                                                  j.ContinueBtn.PerformClick()
                                              End Sub)
                   Assert.Equal("Mortgage", Instance.JourneyCheck)
                   Assert.True(main.Visible)
                   Assert.True(main.Enabled)

                   ' The dialog's exit button ends the program and leaves JourneyCheck empty.
                   StartFinished("No", Sub(j) j.Exitbtn.PerformClick())
                   Assert.True(Instance.Exiting)
                   Assert.Equal("", Instance.JourneyCheck)
               End Sub)
    End Sub

    <Fact>
    Public Sub AnotherCopyRunningStopsTheWizard()
        Ui.Run(Sub()
                   Start()
                   ' This test process is the first copy: it lets go, and another process takes the lock.
                   Dim held = GetType(PreventDuplicate).GetField("running", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)
                   ' Closing the stream kept in PreventDuplicate.running releases this process's
                   ' lock on byte 0 of Running.lock.
                   CType(held.GetValue(Nothing), FileStream).Close()
                   ' A separate process opens Running.lock and takes an exclusive, non-blocking
                   ' lock on one byte at offset 0, the same byte PreventDuplicate locks. It then
                   ' prints held and sleeps for 30 seconds.
                   Dim locker As New Diagnostics.ProcessStartInfo("python3", "-c ""import fcntl,sys,time; f=open(sys.argv[1],'a+'); fcntl.lockf(f, fcntl.LOCK_EX | fcntl.LOCK_NB, 1, 0); print('held', flush=True); time.sleep(30)"" """ & Files & "Running.lock""")
                   locker.UseShellExecute = False
                   locker.RedirectStandardOutput = True
                   Dim first = Diagnostics.Process.Start(locker)
                   Try
                       ' Reading the printed line blocks until the other process holds the lock,
                       ' so the start below can't run ahead of it.
                       Assert.Equal("held", first.StandardOutput.ReadLine())
                       Ui.Answer("OK")
                       ' This start finds the byte locked: it shows the already-running message,
                       ' sets Exiting and never reaches the licence dialog.
                       Start()
                       Assert.Contains("already running", Ui.Last)
                       Assert.True(Instance.Exiting)
                       Assert.Null(Ui.Open(Of LicenseAgreement)())
                   Finally
                       ' Killing the other process ends it before its 30 seconds are up, which
                       ' frees the lock for the tests after this one.
                       first.Kill()
                   End Try
               End Sub)
    End Sub

    ''' <summary>
    ''' Fills the first page and walks to the name page (Page3), as the user does.
    ''' </summary>
    Shared Sub WalkToNamePage(ByVal main As MortgageReduction2011, ByVal bankrupt As Boolean)
        Ui.Click(main.Beginbtn)
        ' Page1's fields are filled before the first Next, which stores them. The balance goes
        ' through Enter so it is formatted like a typed amount.
        main.LoanIDtxt.Text = "LN-4455"
        main.Lendertxt.Text = "First Lender"
        main.PropertyAddresstxt.Text = "12 Elm Street #4"
        Enter(main.MortgageBalancetxt, "250000")
        Ui.Click(main.NextBtn)
        ' Page2's answer decides whether BankruptPage comes next. Either way, the loop below keeps
        ' going until Page3.
        main.Bankruptcychkyes.Checked = bankrupt
        Ui.Click(main.NextBtn)
        ' The number of pages before Page3 depends on the bankruptcy answer, so the loop clicks
        ' until Page3 rather than a set number of times.
        While Instance.CurrentPage <> "Page3"
            Ui.Click(main.NextBtn)
        End While
    End Sub

    <Fact>
    Public Sub WalkingForwardStoresEachPageAndMovesTheCar()
        Ui.Run(Sub()
                   Dim main = StartAccepted()
                   ' Begin brings Page1 to the front.
                   Ui.Click(main.Beginbtn)
                   Assert.True(InFront(main.Page1))
                   Dim car = main.Car.Left
                   main.LoanIDtxt.Text = "LN-4455"
                   Enter(main.MortgageBalancetxt, "250000")
                   Ui.Click(main.NextBtn)
                   Assert.Equal("Page2", Instance.CurrentPage)
                   Assert.True(InFront(main.Page2))
                   ' Each Next moves the car 45 pixels to the right.
                   Assert.Equal(car + 45, main.Car.Left)
                   ' Next on Page1 stored its fields, and the formatted balance is read back as
                   ' the number 250000.
                   Assert.Equal("LN-4455", CurrentUser.User.LoanId)
                   Assert.Equal(250000.0, CurrentUser.User.MortgageBalance)

                   Dim pages As New List(Of String)
                   ' Only Page3's name and Page4's income are filled, and every other page keeps
                   ' its defaults. With no bankruptcy or co-borrower checked, BankruptPage and
                   ' Page3.5 never come up.
                   While Instance.CurrentPage <> "Page14"
                       If Instance.CurrentPage = "Page3" Then main.FullNametxt.Text = "Pat Walker"
                       If Instance.CurrentPage = "Page4" Then Enter(main.GrossIncometxt, "5200")
                       Ui.Click(main.NextBtn)
                       pages.Add(Instance.CurrentPage)
                   End While
                   Assert.DoesNotContain("BankruptPage", pages)
                   Assert.DoesNotContain("Page3.5", pages)
                   ' The full forward path from Page2 is five questionnaire pages, then Page3 to
                   ' Page14 with Page12.5 between 12 and 13. Page4.5 is missing here too: like
                   ' Page3.5, it comes only with a co-borrower.
                   Assert.Equal(New String() {"QuestionaireContinued", "QuestionaireContinued2", "QuestionaireContinued3", "QuestionaireContinued4", "QuestionaireContinued5", "Page3", "Page4", "Page5", "Page6", "Page7", "Page8", "Page9", "Page10", "Page11", "Page12", "Page12.5", "Page13", "Page14"}, pages.ToArray())
                   Assert.Equal("Pat Walker", CurrentUser.User.Name)
                   Assert.Equal(5200.0, CurrentUser.User.GrossIncome)
                   Assert.True(InFront(main.Page14))
               End Sub)
    End Sub

    <Fact>
    Public Sub TheBankruptcyAndCoBorrowerPagesShowOnlyWhenAnsweredSo()
        Ui.Run(Sub()
                   Dim main = StartAccepted()
                   Ui.Click(main.Beginbtn)
                   Enter(main.MortgageBalancetxt, "250000")
                   Ui.Click(main.NextBtn)
                   ' Checking yes for bankruptcy on Page2 sends Next to BankruptPage and sets
                   ' Bankruptcy.
                   main.Bankruptcychkyes.Checked = True
                   Ui.Click(main.NextBtn)
                   Assert.Equal("BankruptPage", Instance.CurrentPage)
                   Assert.True(CurrentUser.User.Bankruptcy)
                   While Instance.CurrentPage <> "Page3"
                       Ui.Click(main.NextBtn)
                   End While
                   ' A co-borrower adds Page3.5 after Page3, where the name is entered, and
                   ' Page4.5 after Page4.
                   main.CoBorrowchkyes.Checked = True
                   Ui.Click(main.NextBtn)
                   Assert.Equal("Page3.5", Instance.CurrentPage)
                   Assert.True(CurrentUser.User.CoBorrower)
                   main.CoBorrowertxt.Text = "Sam Walker"
                   Ui.Click(main.NextBtn)
                   Assert.Equal("Page4", Instance.CurrentPage)
                   Assert.Equal("Sam Walker", CurrentUser.User.CoBorrowerName)
                   Ui.Click(main.NextBtn)
                   Assert.Equal("Page4.5", Instance.CurrentPage)
               End Sub)
    End Sub

    <Fact>
    Public Sub WalkingBackReturnsPageByPageAndMovesTheCarBack()
        Ui.Run(Sub()
                   Dim main = StartAccepted()
                   WalkToNamePage(main, False)
                   Ui.Click(main.NextBtn)
                   Assert.Equal("Page4", Instance.CurrentPage)
                   Dim car = main.Car.Left
                   ' Back moves the car 45 pixels to the left, undoing one Next.
                   Ui.Click(main.BackBtn)
                   Assert.Equal("Page3", Instance.CurrentPage)
                   Assert.True(InFront(main.Page3))
                   Assert.Equal(car - 45, main.Car.Left)
                   Dim pages As New List(Of String)
                   While Instance.CurrentPage <> "Page1"
                       Ui.Click(main.BackBtn)
                       pages.Add(Instance.CurrentPage)
                   End While
                   ' Going back follows the forward path in reverse, all the way to Page1.
                   Assert.Equal(New String() {"QuestionaireContinued5", "QuestionaireContinued4", "QuestionaireContinued3", "QuestionaireContinued2", "QuestionaireContinued", "Page2", "Page1"}, pages.ToArray())
                   Assert.True(InFront(main.Page1))

                   ' The co-borrower's pensions and other incomes reach their own lines on Page11 and come back from it.
                   Enter(main.CoInvestmenttxt, "50")
                   Enter(main.CoOthertxt, "20")
                   ' CurrentPage is set so the next Next runs as Page4.5's, storing the two
                   ' co-borrower amounts typed above.
                   Instance.CurrentPage = "Page4.5"
                   Ui.Click(main.NextBtn)
                   CurrentUser.User.TaxType = "NotIncluded"
                   ' Jumping to Page10 makes its Next build Page11 from the stored answers.
                   Instance.CurrentPage = "Page10"
                   Ui.Click(main.NextBtn)
                   ' On Page11 the amounts land crosswise: the 20 from CoOthertxt shows as
                   ' retirement income, and the 50 from CoInvestmenttxt as other income.
                   Assert.Equal("$20.00", main.CoRetirementIncometxt.Text)
                   Assert.Equal("$50.00", main.CoOtherFinaltxt.Text)
                   ' Back from Page11 puts each figure, formatted, back in the box it was typed
                   ' into.
                   Ui.Click(main.BackBtn)
                   Assert.Equal("$50.00", main.CoInvestmenttxt.Text)
                   Assert.Equal("$20.00", main.CoOthertxt.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AmountsAreFormattedAndTheAnswersShowTheirFields()
        Ui.Run(Sub()
                   Dim main = StartAccepted()
                   Ui.Click(main.Beginbtn)
                   Enter(main.MortgageBalancetxt, "1234.5")
                   Assert.Equal("$1,234.50", main.MortgageBalancetxt.Text)
                   ' Text that isn't a number is refused on leave, and the box keeps its last good
                   ' value.
                   Enter(main.MortgageBalancetxt, "lots")
                   Assert.Equal("$1,234.50", main.MortgageBalancetxt.Text)
                   Enter(main.Gasolinetxt, "80")
                   Assert.Equal("$80.00", main.Gasolinetxt.Text)

                   Raise(main.OfferDate, "OnEnter")
                   ' The tip box is visible only while OfferDate has focus.
                   Assert.True(main.TipBox1.Visible)
                   Raise(main.OfferDate, "OnLeave")
                   Assert.False(main.TipBox1.Visible)

                   ' MailingChkNo shows the mailing address box, and MailingChkYes hides it again.
                   main.MailingChkNo.Checked = True
                   Assert.True(main.MailingAddresstxt.Visible)
                   main.MailingChkYes.Checked = True
                   Assert.False(main.MailingAddresstxt.Visible)

                   ' A cable bundle swaps the separate internet box for a single bundle box, and
                   ' unchecking swaps them back.
                   main.CableBundleYes.Checked = True
                   Assert.True(main.Bundletxt.Visible)
                   Assert.False(main.Internettxt.Visible)
                   main.CableBundleYes.Checked = False
                   Assert.False(main.Bundletxt.Visible)
                   Assert.True(main.Internettxt.Visible)

                   ' The second mortgage and the other secured debts each show their box only
                   ' while answered yes.
                   main.ScndYesRadio.Checked = True
                   Assert.True(main.SecondMortgagetb.Visible)
                   main.ScndYesRadio.Checked = False
                   Assert.False(main.SecondMortgagetb.Visible)

                   main.SecuredMonthlyYes.Checked = True
                   Assert.True(main.OtherSecuredDebtstxt.Visible)
                   main.SecuredMonthlyYes.Checked = False
                   Assert.False(main.OtherSecuredDebtstxt.Visible)

                   ' With BothRadio the separate tax and insurance payment boxes are hidden, and
                   ' with NeitherRadio both show.
                   main.BothRadio.Checked = True
                   Assert.False(main.PropertTaxPaymenttb.Visible)
                   Assert.False(main.HomeownerInsurancePaymenttb.Visible)
                   main.NeitherRadio.Checked = True
                   Assert.True(main.PropertTaxPaymenttb.Visible)
                   Assert.True(main.HomeownerInsurancePaymenttb.Visible)
               End Sub)
    End Sub

    ''' <summary>
    ''' The HAMP test on Page10 for the answers given, from Page9's Next.
    ''' </summary>
    Shared Sub TestModification(ByVal main As MortgageReduction2011, ByVal gross As Double, ByVal mortgage As Double, ByVal balance As Double)
        ' The three inputs are set straight on CurrentUser, and the jump to Page9 means only
        ' Page9's Next, which runs the test, is exercised.
        CurrentUser.User.GrossIncome = gross
        CurrentUser.User.Mortgage = mortgage
        CurrentUser.User.MortgageBalance = balance
        Instance.CurrentPage = "Page9"
        Ui.Click(main.NextBtn)
    End Sub

    <Fact>
    Public Sub TheHampTestApprovesOrDeniesWithItsFigures()
        Ui.Run(Sub()
                   Dim main = StartAccepted()
                   Ui.Click(main.Beginbtn)
                   ' At 5000 gross, 31% is 1550, which is below the current 2000 payment. The test
                   ' approves, with 1550 as the new payment.
                   TestModification(main, 5000, 2000, 200000)
                   Assert.Equal("Page10", Instance.CurrentPage)
                   Assert.True(InFront(main.Page10Approved))
                   Assert.Equal("APPROVED", main.HAMPStatusFinaltxt.Text)
                   Assert.Equal("$1,550.00", main.NewMortgagetxt.Text)

                   ' At 10000 gross, the 31% target is 3100, which is above the current 2000. The
                   ' test denies, and both figures are shown.
                   TestModification(main, 10000, 2000, 200000)
                   Assert.True(InFront(main.Page10Denied))
                   Assert.Equal("DENIED", main.HAMPStatusFinaltxt.Text)
                   Assert.Equal("$3,100.00", main.Percent31txt.Text)
                   Assert.Equal("$2,000.00", main.CurrentMonthlyResulttxt.Text)

                   ' 31% of 2,000 is 620, under the 40-year payment on a 400,000 balance.
                   TestModification(main, 2000, 2000, 400000)
                   Assert.True(InFront(main.Page10Denied))
               End Sub)
    End Sub

    <Fact>
    Public Sub TheFinalBudgetGivesTheCashFlowAndTheTraditionalBand()
        Ui.Run(Sub()
                   Dim main = StartAccepted()
                   Ui.Click(main.Beginbtn)
                   ' The auto payment is set directly and the 95 insurance is entered through
                   ' Enter. Both carry through to Page11.
                   CurrentUser.User.AutoPayment = 385
                   Enter(main.AutoInstxt, "95")
                   ' Each pair is an income, used as both gross and net, and the Traditional
                   ' answer it must give: Yes at 3250, Maybe at 3350 and 2900, and No at 3500 and
                   ' 2700.
                   For Each band In New Object() {New Object() {3250.0, "Yes"}, New Object() {3350.0, "Maybe"}, New Object() {2900.0, "Maybe"}, New Object() {3500.0, "No"}, New Object() {2700.0, "No"}}
                       CurrentUser.User.GrossIncome = band(0)
                       CurrentUser.User.NetIncome = band(0)
                       CurrentUser.User.Mortgage = 2000
                       CurrentUser.User.Groceries = 520
                       CurrentUser.User.TaxType = "NotIncluded"
                       Instance.CurrentPage = "Page10"
                       ' Page10's Next builds Page11's budget from CurrentUser.
                       Ui.Click(main.NextBtn)
                       Assert.Equal("Page11", Instance.CurrentPage)
                       Assert.True(InFront(main.Page11))
                       Assert.Equal(band(1), main.Traditionaltxt.Text)
                       ' The outgoings are 2000 mortgage, 520 groceries, 385 auto payment and 95
                       ' auto insurance, 3000 in all. So the cash flow is the income less 3000,
                       ' for example 250 at 3250.
                       Assert.Equal(CDbl(band(0)) - 3000, CDbl(main.CashFlowFinaltxt.Text))
                       Assert.Equal("$385.00", main.AutoPaymentFinaltxt.Text)
                       ' Bad text in Page11's insurance box is refused as well, and the box keeps
                       ' $95.00.
                       Enter(main.Finalautoins, "abc")
                       Assert.Equal("$95.00", main.Finalautoins.Text)
                       Assert.True(Ui.Open(Of WindowsPlayer)() IsNot Nothing)
                       ' From Page11, Next then Back twice returns to Page10, and the
                       ' WindowsPlayer form must be gone by then.
                       Ui.Click(main.NextBtn)
                       Ui.Click(main.BackBtn)
                       Ui.Click(main.BackBtn)
                       Assert.Equal("Page10", Instance.CurrentPage)
                       Assert.Null(Ui.Open(Of WindowsPlayer)())
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub TheHardshipLetterWalksItsFourSectionsWithTipsAndACounter()
        Ui.Run(Sub()
                   Dim main = StartAccepted()
                   Ui.Click(main.Beginbtn)
                   Instance.CurrentPage = "Page12.5"
                   Ui.Click(main.NextBtn)
                   Assert.Equal("Page13", Instance.CurrentPage)
                   ' With HardshipYes checked, Page13's Next goes to Page13.5, the letter page,
                   ' which opens on its Opening section.
                   main.HardshipYes.Checked = True
                   Ui.Click(main.NextBtn)
                   Assert.Equal("Page13.5", Instance.CurrentPage)
                   Assert.True(main.Harshiptxt.Visible)
                   Assert.Contains("keep your home", main.HardshipTipBox.Text)

                   Dim sections = New String() {"Opening", "Reason", "Improve", "Help"}
                   ' The four sections share one text box. Each Next stores the box under the
                   ' current HardshipPage and moves to the next section, and the fourth Next
                   ' leaves for Page14.
                   For i = 0 To 3
                       Assert.Equal(sections(i), Instance.HardshipPage)
                       main.Harshiptxt.Text = "Section " & i
                       main.Charcounter()
                       ' Each "Section i" is 9 characters long, so the counter reads 9 against the
                       ' box's MaxLength.
                       Assert.Equal("9 / " & main.Harshiptxt.MaxLength, main.Charlbl.Text)
                       Ui.Click(main.NextBtn)
                   Next
                   Assert.Equal("Page14", Instance.CurrentPage)
                   Assert.Equal("Section 0", CurrentUser.User.Opening)
                   Assert.Equal("Section 1", CurrentUser.User.Reason)
                   Assert.Equal("Section 2", CurrentUser.User.Improve)
                   Assert.Equal("Section 3", CurrentUser.User.Help)

                   Instance.CurrentPage = "Page13.5"
                   ' Back steps from the last section to Improve, reloading its stored text and
                   ' its tip.
                   Ui.Click(main.BackBtn)
                   Assert.Equal("Improve", Instance.HardshipPage)
                   Assert.Equal("Section 2", main.Harshiptxt.Text)
                   Assert.Contains("improve your situation", main.HardshipTipBox.Text)
                   ' An edit is kept when Back leaves its section.
                   main.Harshiptxt.Text = "Improved"
                   Ui.Click(main.BackBtn)
                   Ui.Click(main.NextBtn)
                   Assert.Equal("Improved", main.Harshiptxt.Text)
                   ' Two more Backs reach Opening, where the counter shows 283 as the box's limit.
                   Ui.Click(main.BackBtn)
                   Ui.Click(main.BackBtn)
                   Assert.Equal("Opening", Instance.HardshipPage)
                   Assert.Equal("9 / 283", main.Charlbl.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ASaveLoadsBackOntoThePageItWasMadeOn()
        Ui.Run(Sub()
                   Dim main = StartAccepted()
                   ' Bankruptcy is answered yes, so loading must bring back Bankruptcy as well as
                   ' the Page1 fields.
                   WalkToNamePage(main, True)
                   main.FullNametxt.Text = "Pat Saver"
                   Ui.Answer("OK", "Yes")
                   ' The save is confirmed and then asks whether to exit, and the Yes given there
                   ' ends the wizard.
                   Ui.Click(main.SaveBtn)
                   Assert.Contains("Are you sure you would like to exit?", Ui.Last)
                   ' The save file is named after the user and holds fields split by #. Field 0 is
                   ' the loan id and field 116 is the page, which reads Page4 although the save
                   ' was made on Page3.
                   Dim saved = File.ReadAllText(Files & "SaveFiles/Pat Saver.txt").Split("#"c)
                   Assert.Equal("LN-4455", saved(0))
                   Assert.Equal("Page4", saved(116))

                   main = Start()
                   ' A new start with a save file present brings up the Load dialog, listing
                   ' NewModification and each saved name.
                   Dim load = Ui.Open(Of Load)()
                   Assert.Equal(New String() {"NewModification", "Pat Saver"}, CType(load.ListBox1.DataSource, List(Of String)).OrderBy(Function(n) n).ToArray())
                   load.ListBox1.SelectedItem = "Pat Saver"
                   load.Loadbtn1.PerformClick()
                   Assert.Equal("Pat Saver", CurrentUser.User.Name)
                   Assert.Equal("LN-4455", CurrentUser.User.LoanId)
                   Assert.Equal("First Lender", CurrentUser.User.Lender)
                   Assert.Equal("12 Elm Street #4", CurrentUser.User.PropertyAddress)
                   Assert.Equal(250000.0, CurrentUser.User.MortgageBalance)
                   Assert.True(CurrentUser.User.Bankruptcy)
                   ' Loading lands on Page3, one page before the Page4 recorded, with that page in
                   ' front and the name back in its box.
                   Assert.Equal("Page3", Instance.CurrentPage)
                   Assert.True(InFront(main.Page3))
                   Assert.Equal("Pat Saver", main.FullNametxt.Text)
                   Assert.False(load.Visible)

                   main = Start()
                   load = Ui.Open(Of Load)()
                   ' Loading NewModification gives a blank user and no current page, with the
                   ' wizard enabled.
                   load.ListBox1.SelectedItem = "NewModification"
                   load.Loadbtn1.PerformClick()
                   Assert.Equal("", CurrentUser.User.Name)
                   Assert.True(main.Enabled)
                   Assert.Equal("", Instance.CurrentPage)
               End Sub)
    End Sub

    <Fact>
    Public Sub SavingNeedsANameAndAsksBeforeOverwriting()
        Ui.Run(Sub()
                   Dim main = StartAccepted()
                   Instance.CurrentPage = "Page14"
                   ' With no name, Save shows SavePopUp and writes nothing, so NewModification.txt
                   ' is still the only file in SaveFiles.
                   Ui.Click(main.SaveBtn)
                   Assert.NotNull(Ui.Open(Of SavePopUp)())
                   Assert.Equal(New String() {"NewModification.txt"}, Directory.GetFiles(Files & "SaveFiles").Select(Function(f) Path.GetFileName(f)).ToArray())

                   File.WriteAllText(Files & "SaveFiles/Pat Saver.txt", "earlier")
                   CurrentUser.User.Name = "Pat Saver"
                   ' An existing file under the same name brings up an overwrite question, and No
                   ' leaves the earlier contents as they were.
                   Ui.Answer("No")
                   Ui.Click(main.SaveBtn)
                   Assert.Contains("overwrite", Ui.Last)
                   Assert.Equal("earlier", File.ReadAllText(Files & "SaveFiles/Pat Saver.txt"))

                   ' Once overwriting is accepted, the save goes on to the exit question, and No
                   ' there keeps the wizard open.
                   Ui.Answer("Yes", "OK", "No")
                   Ui.Click(main.SaveBtn)
                   Assert.Contains("Are you sure you would like to exit?", Ui.Last)
                   ' A save made on Page14 records Page14 in field 116.
                   Assert.Equal("Page14", File.ReadAllText(Files & "SaveFiles/Pat Saver.txt").Split("#"c)(116))
               End Sub)
    End Sub

End Class
