' Drives a multi-page mortgage questionnaire one step per Next click. A Select on the string
' Instance.CurrentPage picks the step, copies the controls of the page on screen into the shared
' CurrentUser.User record, brings the following panel forward and writes the next state name. Many
' steps also change the video in AxWindowsMediaPlayer1, toggle TvBox1 and call CarForward. The
' route branches on answers already stored: bankruptcy adds BankruptPage, a co-borrower adds
' Page3.5 and Page4.5, and a Yes on Page13 adds Page13.5. Page9 runs the loan calculation to
' choose an approved or denied panel. Page14 checks a key from a file against a database table
' before producing the PDFs and closing the form.
Imports System.data.sqlclient
Imports WMPLib
Imports iTextSharp.text.pdf
Imports iTextSharp.text
Imports System.IO
Imports System.Xml.Serialization

Partial Public Class MortgageReduction2011
    Inherits System.Windows.Forms.Form

#Region "NextPageButton"
    ''' <summary>
    ''' Instance.CurrentPage holds the name of the page on screen. Each case stores that page's controls into
    ''' CurrentUser.User, brings the next panel forward and sets Instance.CurrentPage to the next name. Names
    ''' such as Page3.5 and Page12.5 are state names only, and the panel they show can carry another
    ''' name.
    ''' </summary>
    Private Sub NextPageHandler()
        'The code below decides what to do when the next button is clicked
        'While it looks like one complicated mess. It really is very simple
        'First we determine what page we are on simply by looking at the 'Dim instance'
        'variable declared in the earlier form 'FormStartUp' or 'MortgageReduction2011 Load Function
        'After the code determines what page we are on then the code switched over to the correct action
        'For example is we are on page 5 and click next the code will determine that and then call the coding action for the page 5
        'This code is in place to save each page from overwriting each page
        'In an MDI (Multiple Document Interface) would keep each page up after next is clicked 
        Select Case Instance.CurrentPage
            Case "Page1"
                Page2.BringToFront()
                Instance.CurrentPage = "Page2"
                'The Code above is is on the 1st page done all in the FormStartup
                'The the information from the code above is transfered to the this program
                'Seen in this code below. All the 'Shared Information' types from the class 'FormStartup'
                'is parsed down to the relivate property by the 'CurrentUser.User.' function
                'This information is later used in the mortgage results as well as the hardship letters
                CurrentUser.User.LoanId = LoanIDtxt.Text
                CurrentUser.User.Lender = Lendertxt.Text
                CurrentUser.User.PropertyAddress = PropertyAddresstxt.Text
                ' With MailingChkYes checked, the property address is copied into MailingAddress
                ' and MailingAddresstxt is not read at all. MailingCheck records which of the two
                ' sources supplied the stored address.
                If MailingChkYes.Checked = True Then
                    CurrentUser.User.MailingAddress = PropertyAddresstxt.Text
                    CurrentUser.User.MailingCheck = True
                Else
                    CurrentUser.User.MailingAddress = MailingAddresstxt.Text
                    CurrentUser.User.MailingCheck = False
                End If
                ' CType to Double throws InvalidCastException when the box is blank or not a
                ' number. There is no Try in this case, and Page2 and Instance.CurrentPage are already
                ' switched above, so the fields after the failing one are not stored on that
                ' click.
                CurrentUser.User.MortgageBalance = CType(MortgageBalancetxt.Text, Double)
                CurrentUser.User.EmailAddress = EmailAddresstxt.Text
                'Setting the amount I want to move forward ( I did it this way to keep the code readable)
                TvBox1.Visible = True
                AxWindowsMediaPlayer1.Visible = True
                ' The video path is built from Application.StartupPath, so the WMA folder has to
                ' sit beside the executable. Each step that shows a video follows the same
                ' pattern: make the player visible, assign a media item from newMedia, then set
                ' stretchToFit.
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\3SecondPageFirstQuestionaire.wmv")
                AxWindowsMediaPlayer1.stretchToFit = True
                CarForward()

            Case "Page2"

                'Starting the code to page 3
                'The Code below saves the information form all the checkboxes 
                If KeepPropertychk.Checked = True Then
                    CurrentUser.User.KeepThisProperty = True
                    CurrentUser.User.SellThisProperty = False
                ElseIf SellPropertychk.Checked = True Then
                    CurrentUser.User.SellThisProperty = True
                    CurrentUser.User.KeepThisProperty = False
                End If

                If PrimaryResidencechk.Checked = True Then
                    CurrentUser.User.PrimaryResidence = True
                    CurrentUser.User.SecondHome = False
                    CurrentUser.User.Investment = False
                ElseIf SecondHomechk.Checked = True Then
                    CurrentUser.User.PrimaryResidence = False
                    CurrentUser.User.SecondHome = True
                    CurrentUser.User.Investment = False

                ElseIf Investmentchk.Checked = True Then
                    CurrentUser.User.PrimaryResidence = False
                    CurrentUser.User.SecondHome = False
                    CurrentUser.User.Investment = True

                End If

                If OwnerOccupiedchk.Checked = True Then
                    CurrentUser.User.OwnerOccupied = True
                    CurrentUser.User.RenterOccupied = False
                    CurrentUser.User.Vacant = False
                ElseIf RenterOccupiedchk.Checked = True Then
                    CurrentUser.User.OwnerOccupied = False
                    CurrentUser.User.RenterOccupied = True
                    CurrentUser.User.Vacant = False
                ElseIf Vacantchk.Checked = True Then
                    CurrentUser.User.OwnerOccupied = False
                    CurrentUser.User.RenterOccupied = False
                    CurrentUser.User.Vacant = True

                End If
                ' Here the panel switch comes after this conversion. A blank or non-numeric count
                ' therefore throws before Page2 is left, Instance.CurrentPage stays Page2, and the
                ' next click runs this whole step again. Text with a fraction is rounded to a
                ' whole number.
                CurrentUser.User.Residents = CType(ResidenceNumtxt.Text, Integer)

                'This codes sets the program to move into the Bankruptcy section of the programs when it comes to the nextboutton being precessed

                If Bankruptcychkyes.Checked = True Then
                    CurrentUser.User.Bankruptcy = True
                Else : CurrentUser.User.Bankruptcy = False
                End If


                'bankrupt is true,then take all the information the user has given earlier and then send it over to the rest of program system
                'The Bankruptcy code sets each type of Bank to either true or false
                If CurrentUser.User.Bankruptcy = True Then
                    BankruptPage.BringToFront()
                    Instance.CurrentPage = "BankruptPage"
                Else
                    QuestionaireContinued.BringToFront()
                    Instance.CurrentPage = "QuestionaireContinued"
                End If

                TvBox1.Visible = False
                AxWindowsMediaPlayer1.Visible = False
                ' The player is hidden and given a new media item, so the Page1 video does not
                ' carry over behind the questionnaire panels.
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia("")

                CarForward()
            Case "BankruptPage"
                ' BankruptPage is reached only when Page2 stored Bankruptcy as True. Every flag in
                ' this step is written on each pass, so coming through this state again overwrites
                ' the earlier answers.
                If Chapter7chk.Checked = True Then
                    CurrentUser.User.Chapter7 = True
                Else
                    CurrentUser.User.Chapter7 = False
                End If

                If Chapter13chk.Checked = True Then
                    CurrentUser.User.Chapter13 = True
                Else
                    CurrentUser.User.Chapter13 = False
                End If

                ' FilingDate is written only when IsDate accepts the text. Text it cannot parse
                ' leaves the previously stored value in place. What is stored is the trimmed text
                ' itself, not a parsed date.
                If IsDate(FilingDatetxt.Text) Then
                    CurrentUser.User.FilingDate = FilingDatetxt.Text.Trim()
                End If

                CurrentUser.User.CaseNumber = CaseNumbertxt.Text.Trim()

                ' DischargedYes and DischargedNo each set their own flag, so the record holds two
                ' booleans rather than one. Both are False when neither control is checked.
                If DischargedYes.Checked = True Then
                    CurrentUser.User.BankruptcyDischargeTrue = True
                Else
                    CurrentUser.User.BankruptcyDischargeTrue = False
                End If

                If DischargedNo.Checked Then
                    CurrentUser.User.BankruptcyDischargeFalse = True
                Else
                    CurrentUser.User.BankruptcyDischargeFalse = False
                End If

                QuestionaireContinued.BringToFront()
                Instance.CurrentPage = "QuestionaireContinued"

            Case "QuestionaireContinued"

                ' This state is reached from BankruptPage or straight from Page2. The sale and
                ' offer answers are kept as pairs of independent flags, one per control, so a
                ' reader of the record has to check both members of each pair.
                If PropertyForSale.Checked = True Then
                    CurrentUser.User.PropertyForSale = True
                Else
                    CurrentUser.User.PropertyForSale = False
                End If

                If PropertyNotForSale.Checked = True Then
                    CurrentUser.User.PropertyNotForSale = True
                Else
                    CurrentUser.User.PropertyNotForSale = False
                End If

                If OfferRecieved.Checked = True Then
                    CurrentUser.User.OfferRecieved = True
                Else
                    CurrentUser.User.OfferRecieved = False
                End If

                If OfferNotRecieved.Checked = True Then
                    CurrentUser.User.OfferNotRecieved = True
                Else
                    CurrentUser.User.OfferNotRecieved = False
                End If

                ' OfferDate and OfferAmount are guarded by IsDate and IsNumeric. Bad text here
                ' leaves the stored value unchanged and the step still advances. OfferDate keeps
                ' the raw text, while OfferAmount is trimmed and then converted to Double.
                If IsDate(OfferDate.Text) Then
                    CurrentUser.User.OfferDate = OfferDate.Text
                End If

                If IsNumeric(OfferAmount.Text) Then
                    CurrentUser.User.OfferAmount = CType(OfferAmount.Text.Trim(), Double)
                End If

                ' The listing date and agent details are copied as raw, untrimmed text with no
                ' check of format.
                CurrentUser.User.ListingDate = Listingtxtbx.Text
                CurrentUser.User.AgentName = AgentName.Text
                CurrentUser.User.AgentNumber = AgentNumber.Text

                If ForSaleByOwner.Checked = True Then
                    CurrentUser.User.ForSaleByOwner = True
                Else
                    CurrentUser.User.ForSaleByOwner = False
                End If

                If NotForSaleByOwner.Checked Then
                    CurrentUser.User.NotForSaleByOwner = True
                Else
                    CurrentUser.User.NotForSaleByOwner = False
                End If

                QuestionaireContinued2.BringToFront()
                Instance.CurrentPage = "QuestionaireContinued2"
                CarForward()

            Case "QuestionaireContinued2"

                ' The counselor fields below are copied whatever the contacted answer is. With
                ' CreditCounselingNotContacted checked, they still store whatever text the boxes
                ' hold.
                If CreditCouselingContacted.Checked = True Then
                    CurrentUser.User.CreditCounseling = True
                Else
                    CurrentUser.User.CreditCounseling = False
                End If

                If CreditCounselingNotContacted.Checked Then
                    CurrentUser.User.NotCreditCounseling = True
                Else
                    CurrentUser.User.NotCreditCounseling = False
                End If

                CurrentUser.User.CounselorName = CounselorName.Text
                CurrentUser.User.AgencyName = AgencyName.Text
                CurrentUser.User.CounselorNumber = CounselorNumber.Text
                CurrentUser.User.CounselorEmail = CounselorEmail.Text

                QuestionaireContinued3.BringToFront()
                Instance.CurrentPage = "QuestionaireContinued3"
                CarForward()

            Case "QuestionaireContinued3"

                ' The three estate tax payer boxes are tested independently, not with ElseIf. More
                ' than one of EstateIdo, EstateLender and EstateHOA can therefore be True at once.
                If EstateTaxIdochk.Checked = True Then
                    CurrentUser.User.EstateIdo = True
                Else
                    CurrentUser.User.EstateIdo = False
                End If

                If EstateTaxlenderchk.Checked = True Then
                    CurrentUser.User.EstateLender = True
                Else
                    CurrentUser.User.EstateLender = False
                End If

                If EstateTaxHOAchk.Checked = True Then
                    CurrentUser.User.EstateHOA = True
                Else
                    CurrentUser.User.EstateHOA = False
                End If

                ' TaxesCurrent and TaxesNotCurrent are stored as separate flags, and so are
                ' HOAfeeYes and HOAfeeNo. HOAPaidTo is copied whatever the fee answer is.
                If TaxesCurrent.Checked = True Then
                    CurrentUser.User.TaxesCurrent = True
                Else
                    CurrentUser.User.TaxesCurrent = False
                End If

                If TaxesNotCurrent.Checked Then
                    CurrentUser.User.TaxesNotCurrent = True
                Else
                    CurrentUser.User.TaxesNotCurrent = False
                End If


                If HOAfeeYes.Checked = True Then
                    CurrentUser.User.HOAfeeYes = True
                Else
                    CurrentUser.User.HOAfeeYes = False
                End If

                If HOAfeeNo.Checked Then
                    CurrentUser.User.HOAfeeNo = True
                Else
                    CurrentUser.User.HOAfeeNo = False
                End If

                CurrentUser.User.HOAPaidTo = HOAPaidTo.Text

                QuestionaireContinued4.BringToFront()
                Instance.CurrentPage = "QuestionaireContinued4"
                CarForward()

            Case "QuestionaireContinued4"

                ' The hazard insurance payer boxes are independent in the same way as the estate
                ' tax ones. The policy status is again a pair of flags, and the company name and
                ' phone are trimmed before storing.
                If HazardIdochk.Checked = True Then
                    CurrentUser.User.HazardIdo = True
                Else
                    CurrentUser.User.HazardIdo = False
                End If

                If HazardLenderchk.Checked = True Then
                    CurrentUser.User.HazardLender = True
                Else
                    CurrentUser.User.HazardLender = False
                End If

                If HazardHOAchk.Checked = True Then
                    CurrentUser.User.HazardHOA = True
                Else
                    CurrentUser.User.HazardHOA = False
                End If


                If PolicyCurrent.Checked = True Then
                    CurrentUser.User.PolicyCurrent = True
                Else
                    CurrentUser.User.PolicyCurrent = False
                End If

                If PolicyNotCurrent.Checked Then
                    CurrentUser.User.PolicyNotCurrent = True
                Else
                    CurrentUser.User.PolicyNotCurrent = False
                End If

                CurrentUser.User.InsuranceCompany = InsuranceCompany.Text.Trim()
                CurrentUser.User.InsurancePhoneNumber = InsuranceNumber.Text.Trim()

                QuestionaireContinued5.BringToFront()
                Instance.CurrentPage = "QuestionaireContinued5"
                CarForward()

            Case "QuestionaireContinued5"

                ' Only the first lien holder's details are read. They are stored even when
                ' AdditionalLienYes is unchecked, and LienBalance1 is kept as trimmed text rather
                ' than a number.
                If AdditionalLienYes.Checked = True Then
                    CurrentUser.User.Lien = True
                Else
                    CurrentUser.User.Lien = False
                End If
                CurrentUser.User.LienHolderName1 = LienHolder1.Text.Trim()
                CurrentUser.User.LienBalance1 = LienBal1.Text.Trim()
                CurrentUser.User.LienPhoneNumber1 = LienContact1.Text.Trim()
                CurrentUser.User.LienLoanNumber1 = LienLoan1.Text.Trim()


                Page3.BringToFront()
                ' Leaving the property questions for the borrower section: PropertyBtn and
                ' PersonalBtn get new background images to mark the change of section, and the
                ' borrower video starts.
                PropertyBtn.BackgroundImage = My.Resources.GUI_109
                PersonalBtn.BackgroundImage = My.Resources.GUI_101
                Instance.CurrentPage = "Page3"
                TvBox1.Visible = True
                AxWindowsMediaPlayer1.Visible = True
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\4BorrowerInformation.wmv")
                AxWindowsMediaPlayer1.stretchToFit = True
                CarForward()

            Case "Page3"


                Dim full As String

                'Bool CoBor gets set to true or false by a selector box named CoBorrowchkyes
                If CoBorrowchkyes.Checked = True Then

                    CoPage3.BringToFront()
                    Instance.CurrentPage = "Page3.5"
                    TvBox1.Visible = False
                    AxWindowsMediaPlayer1.Visible = False
                    AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia("")
                    AxWindowsMediaPlayer1.stretchToFit = True
                Else
                    Page4.BringToFront()
                    Instance.CurrentPage = "Page4"
                    MonthlyBtn.BackgroundImage = My.Resources.GUI_110
                    PropertyBtn.BackgroundImage = My.Resources.GUI_102
                    TvBox1.Visible = True
                    AxWindowsMediaPlayer1.Visible = True
                    AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\5BorrowerIncome.wmv")
                    AxWindowsMediaPlayer1.stretchToFit = True


                End If

                ' The borrower fields are stored after the branch above. None of them is
                ' converted, so no exception can fall between the page switch and the save.
                full = FullNametxt.Text

                CurrentUser.User.Name = full
                CurrentUser.User.SocialSecurityNumber = Socialtxt.Text
                CurrentUser.User.DoB = DoBtxt.Text
                CurrentUser.User.HomePhoneNumber = HomePhoneTxt.Text
                CurrentUser.User.CellPhoneNumber = CellPhonetxt.Text

                If CoBorrowchkyes.Checked = True Then
                    CurrentUser.User.CoBorrower = True
                Else
                    CurrentUser.User.CoBorrower = False
                End If


                CarForward()
            Case "Page3.5"

                ' State Page3.5 is shown on the CoPage3 panel. This step sets the same section
                ' images and income video as the no co-borrower branch of Page3, so both routes
                ' arrive at Page4 in the same way.
                Page4.BringToFront()
                Instance.CurrentPage = "Page4"
                MonthlyBtn.BackgroundImage = My.Resources.GUI_110
                PropertyBtn.BackgroundImage = My.Resources.GUI_102

                CurrentUser.User.CoBorrowerName = CoBorrowertxt.Text
                CurrentUser.User.CoBorrowerSocialSecurityNumber = CoBorrowerSSNtxt.Text
                CurrentUser.User.CoBorrowerDoB = CoBorrowerDoBtxt.Text
                CurrentUser.User.CoBorrowerHomePhoneNumber = CoBorrowerPhonetxt.Text
                CurrentUser.User.CoBorrowerCellPhoneNumber = CoBorrowerCelltxt.Text

                TvBox1.Visible = True
                AxWindowsMediaPlayer1.Visible = True
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\5BorrowerIncome.wmv")
                AxWindowsMediaPlayer1.stretchToFit = True

            Case "Page4"

                ' CoBorrower is the value stored on Page3. Changing CoBorrowchkyes later has no
                ' effect here unless Page3 is passed again. Both branches store the same ten
                ' incomes; only the next panel and state differ.
                If CurrentUser.User.CoBorrower = True Then


                    ' The panel and state switch before the ten unguarded conversions. If one
                    ' conversion throws, the user is already on state Page4.5 and only the incomes
                    ' before it are stored.
                    CoPage4.BringToFront()
                    Instance.CurrentPage = "Page4.5"

                    CurrentUser.User.GrossIncome = CType(GrossIncometxt.Text, Double)
                    CurrentUser.User.NetIncome = CType(NetIncometxt.Text, Double)
                    CurrentUser.User.SocialSecurityIncome = CType(SocialIncometxt.Text, Double)
                    CurrentUser.User.OtherAnnuities = CType(OtherIncometxt.Text, Double)
                    CurrentUser.User.TipsCommissionIncome = CType(TipsIncometxt.Text, Double)
                    CurrentUser.User.RentsReceived = CType(RentsReceivedtxt.Text, Double)
                    CurrentUser.User.UnemploymentIncome = CType(UnemploymentIncometxt.Text, Double)
                    CurrentUser.User.FoodStampIncome = CType(WelfareIncometxt.Text, Double)
                    ' Control names and fields do not line up one to one. WelfareIncometxt fills
                    ' FoodStampIncome and InvestmentIncometxt fills OtherIncome, the same as in
                    ' the branch below.
                    CurrentUser.User.OtherIncome = CType(InvestmentIncometxt.Text, Double)
                    CurrentUser.User.AlimonyIncome = CType(AlimonyIncometxt.Text, Double)

                Else

                    Page5.BringToFront()
                    Instance.CurrentPage = "Page5"

                    CurrentUser.User.GrossIncome = CType(GrossIncometxt.Text, Double)
                    CurrentUser.User.NetIncome = CType(NetIncometxt.Text, Double)
                    CurrentUser.User.SocialSecurityIncome = CType(SocialIncometxt.Text, Double)
                    CurrentUser.User.OtherAnnuities = CType(OtherIncometxt.Text, Double)
                    CurrentUser.User.TipsCommissionIncome = CType(TipsIncometxt.Text, Double)
                    CurrentUser.User.RentsReceived = CType(RentsReceivedtxt.Text, Double)
                    CurrentUser.User.UnemploymentIncome = CType(UnemploymentIncometxt.Text, Double)
                    CurrentUser.User.FoodStampIncome = CType(WelfareIncometxt.Text, Double)
                    CurrentUser.User.OtherIncome = CType(InvestmentIncometxt.Text, Double)
                    CurrentUser.User.AlimonyIncome = CType(AlimonyIncometxt.Text, Double)


                End If

                TvBox1.Visible = False
                AxWindowsMediaPlayer1.Visible = False
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia("")
                AxWindowsMediaPlayer1.stretchToFit = True
                CarForward()

            Case "Page4.5"


                Page5.BringToFront()
                ' MonthlyPaylbl and OtherSecuredDebtstxt are hidden only on this co-borrower
                ' route. Page7 still reads OtherSecuredDebtstxt when SecuredMonthlyYes is checked.
                MonthlyPaylbl.Visible = False
                OtherSecuredDebtstxt.Visible = False
                Instance.CurrentPage = "Page5"

                CurrentUser.User.CoGrossIncome = CType(CoGrossIncometxt.Text, Double)
                CurrentUser.User.CoNetIncome = CType(CoNetIncometxt.Text, Double)
                CurrentUser.User.CoSocialSecurityIncome = CType(CoSocialtxt.Text, Double)
                CurrentUser.User.CoOtherAnnuities = CType(CoOthertxt.Text, Double)
                CurrentUser.User.CoTipsCommissionIncome = CType(CoTipstxt.Text, Double)
                CurrentUser.User.CoRentsReceived = CType(CoRentsReceived.Text, Double)
                CurrentUser.User.CoUnemploymentIncome = CType(CoUnemployment.Text, Double)
                CurrentUser.User.CoFoodStampIncome = CType(CoWelfare.Text, Double)
                CurrentUser.User.CoOtherIncome = CType(CoInvestmenttxt.Text, Double)
                ' CoWelfare fills CoFoodStampIncome, CoInvestmenttxt fills CoOtherIncome and
                ' CoChildSupport fills CoAlimonyIncome.
                CurrentUser.User.CoAlimonyIncome = CType(CoChildSupport.Text, Double)

            Case "Page5"

                Page6.BringToFront()
                Instance.CurrentPage = "Page6"

                'The code for the Bool Controllers below are just about the same as the ones a couple pages ago
                'The also store the information on the check boxes or radio buttons
                'Only theone difference is that that I. Parse the inforamtion to turn the Represent text to a Bool.
                'and II. Before that this program runs a counting lable according to any value other then 
                'zero or 0 or nothing. Non of this code is needed because the counting lable also performs this
                CurrentUser.User.CheckingAccount1 = CType(CheckingAccount1txt.Text, Double)
                ' All eight asset amounts use unguarded CType after the switch to Page6. A blank
                ' box anywhere in the list stops storing at that field.
                CurrentUser.User.CheckingAccount2 = CType(CheckingAccount2txt.Text, Double)
                CurrentUser.User.SavingMarket = CType(MoneyMarkettxt.Text, Double)
                CurrentUser.User.Cd = CType(Cdtxt.Text, Double)
                CurrentUser.User.Stock = CType(Stocktxt.Text, Double)
                CurrentUser.User.CashOnHand = CType(OtherCashtxt.Text, Double)
                CurrentUser.User.OtherRealEstate = CType(OtherRealEstatetxt.Text, Double)
                CurrentUser.User.OtherAsset = CType(OtherAsset.Text, Double)

                TvBox1.Visible = True
                AxWindowsMediaPlayer1.Visible = True
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\6MonthlyMortgage.wmv")
                AxWindowsMediaPlayer1.stretchToFit = True

                ' ScndYesRadio is read here so the second mortgage label and box on Page6 are
                ' shown or hidden before that page is used. Page6 reads the same radio again to
                ' store SecondMortgage.
                If ScndYesRadio.Checked = True Then
                    SecondMortgagelbl.Visible = True
                    SecondMortgagetb.Visible = True
                Else
                    SecondMortgagelbl.Visible = False
                    SecondMortgagetb.Visible = False
                End If

                CarForward()
            Case "Page6"


                Page7.BringToFront()
                Instance.CurrentPage = "Page7"

                ' The four tax radios are tested in sequence with no ElseIf, so if more than one
                ' were checked the last one tested wins. For example, BothRadio and NeitherRadio
                ' both checked would store NotIncluded. With none checked, TaxType keeps its
                ' previous value.
                If BothRadio.Checked = True Then
                    CurrentUser.User.TaxType = "BothIncluded"
                End If

                If InsuranceRadio.Checked = True Then
                    CurrentUser.User.TaxType = "InsuranceIncluded"
                End If

                If PropertyTaxRadio.Checked = True Then
                    CurrentUser.User.TaxType = "PropertyIncluded"
                End If

                If NeitherRadio.Checked = True Then
                    CurrentUser.User.TaxType = "NotIncluded"

                End If

                ' Mortgage, PropertyTax and HomeownersInsurance stored here are the three parts of
                ' the housing payment that the Page9 step adds up.
                CurrentUser.User.Mortgage = CType(MortgagePaymenttb.Text, Double)
                CurrentUser.User.PropertyTax = CType(PropertTaxPaymenttb.Text, Double)
                CurrentUser.User.HomeownersInsurance = CType(HomeownerInsurancePaymenttb.Text, Double)
                CurrentUser.User.AssociationFees = CType(HomeownerAssociationtb.Text, Double)

                If ScndYesRadio.Checked = True Then
                    CurrentUser.User.SecondMortgage = True
                Else
                    CurrentUser.User.SecondMortgage = False
                End If

                ' SecondMortagePayment is converted even when ScndYesRadio is unchecked and
                ' SecondMortgagetb is hidden. The hidden box must still hold numeric text for this
                ' conversion to succeed.
                CurrentUser.User.SecondMortagePayment = CType(SecondMortgagetb.Text, Double)

                TvBox1.Visible = True
                AxWindowsMediaPlayer1.Visible = True
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\7AdditionalMonthlyExpendatures.wmv")
                AxWindowsMediaPlayer1.stretchToFit = True

                CarForward()
            Case "Page7"

                Page8.BringToFront()
                Instance.CurrentPage = "Page8"

                ' Conversion errors are caught and dropped. The step has already switched to
                ' Page8, and the fields after the failing one keep their earlier values.
                ' SecuredDebts is written only when SecuredMonthlyYes is checked.
                Try
                    CurrentUser.User.CreditPayment = CType(CreditCardPaymentstxt.Text, Double)
                    CurrentUser.User.AutoPayment = CType(AutoPaymenttxt.Text, Double)
                    If SecuredMonthlyYes.Checked = True Then
                        CurrentUser.User.SecuredDebts = CType(OtherSecuredDebtstxt.Text, Double)
                        CurrentUser.User.SecuredMonthly = True

                    Else
                        CurrentUser.User.SecuredMonthly = False
                    End If

                Catch ex As Exception


                End Try

                TvBox1.Visible = True
                AxWindowsMediaPlayer1.Visible = True
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\8Utilities.wmv")
                AxWindowsMediaPlayer1.stretchToFit = True
                CarForward()

            Case "Page8"

                Page9.BringToFront()
                Instance.CurrentPage = "Page9"

                Try

                    CurrentUser.User.GasolineBill = CType(Gasolinetxt.Text, Double)
                    CurrentUser.User.ElectricityBill = CType(Electricitytxt.Text, Double)
                    CurrentUser.User.WaterSewageBill = CType(WaterSewagetxt.Text, Double)
                    CurrentUser.User.CellPhoneBill = CType(CellCosttxt.Text, Double)
                    CurrentUser.User.NaturalGasBill = CType(NaturalGastxt.Text, Double)


                    ' This uses the same catch-and-continue pattern as Page7. With a bundle, only
                    ' BundleBill is written and the three separate bills keep their old values.
                    ' Without one, those three are written and BundleBill is left as it was.
                    If CableBundleYes.Checked Then
                        CurrentUser.User.Bundle = True
                        CurrentUser.User.BundleBill = CType(Bundletxt.Text, Double)
                    Else
                        CurrentUser.User.Bundle = False
                        CurrentUser.User.InternetBill = CType(Internettxt.Text, Double)
                        CurrentUser.User.TVBill = CType(Cabletxt.Text, Double)
                        CurrentUser.User.PhoneBill = CType(HomePhoneCosttxt.Text, Double)
                    End If

                Catch ex As Exception
                End Try

                TvBox1.Visible = False
                AxWindowsMediaPlayer1.Visible = False
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia("")
                AxWindowsMediaPlayer1.stretchToFit = True

                CarForward()

            Case "Page9"


                ResultsBtn.BackgroundImage = My.Resources.GUI_111
                MonthlyBtn.BackgroundImage = My.Resources.GUI_103
                ' The state becomes Page10, but the panel shown is Page10Approved or Page10Denied,
                ' whichever the LoanModCalc result below selects.
                Instance.CurrentPage = "Page10"


                FillFields()

                ' total is the monthly housing payment stored on Page6: mortgage plus homeowners
                ' insurance plus property tax, with association fees and the second mortgage left
                ' out. For example, 1200 + 100 + 200 gives 1500. LoanModCalc receives that figure
                ' with IncomeCalcGross() and the Page1 balance, and the denied panel shows it as
                ' the current monthly amount.
                Dim total As Double = CurrentUser.User.Mortgage
                total += CurrentUser.User.HomeownersInsurance
                total += CurrentUser.User.PropertyTax

                If LoanModCalc(total, IncomeCalcGross(), CurrentUser.User.MortgageBalance) = True Then
                    Page10Approved.BringToFront()

                    AxWindowsMediaPlayer1.Visible = True

                    AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\Approved.wmv")
                    AxWindowsMediaPlayer1.stretchToFit = True

                    ' ThirtyOnePercent is read after LoanModCalc has run. FormatCurrency renders
                    ' it in the current culture, so 1234.5 shows as $1,234.50 under en-US.
                    NewMortgagetxt.Text = FormatCurrency(ThirtyOnePercent)
                    TvBox1.Visible = True

                Else
                    Page10Denied.BringToFront()

                    Percent31txt.Text = FormatCurrency(ThirtyOnePercent)
                    CurrentMonthlyResulttxt.Text = FormatCurrency(total)

                    'point to media file
                    TvBox1.Visible = True
                    AxWindowsMediaPlayer1.Visible = True

                    AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\Denied.wmv")
                    AxWindowsMediaPlayer1.stretchToFit = True



                    TvBox1.Visible = True


                End If

                ' These seven expenses come from Page9 but are stored after FillFields and
                ' LoanModCalc have already run on this click. The Page10 step calls FillFields
                ' again once they are in the record. A failing conversion here leaves the chosen
                ' result panel on screen.
                CurrentUser.User.HealthInsurance = CType(HealthInsurancetxt.Text, Double)
                CurrentUser.User.LifeInsurance = CType(LifeInsurancetxt.Text, Double)
                CurrentUser.User.AutoInsurance = CType(AutoInstxt.Text, Double)
                CurrentUser.User.Medication = CType(Medicationtxt.Text, Double)
                CurrentUser.User.ChildCare = CType(ChildCaretxt.Text, Double)
                CurrentUser.User.Groceries = CType(Groceriestxt.Text, Double)
                CurrentUser.User.OtherExpenses = CType(Othertxt.Text, Double)

                CarForward()

            Case "Page10"

                Instance.CurrentPage = "Page11"

                ' CoBorrowersFinalBox is shown only when Page3 recorded a co-borrower. FillFields
                ' then runs with every Page9 value stored, and the result of CashFlow() is placed
                ' in CashFlowFinaltxt.
                If CurrentUser.User.CoBorrower = True Then
                    CoBorrowersFinalBox.Visible = True
                Else
                    CoBorrowersFinalBox.Visible = False
                End If

                FillFields()
                CashFlowFinaltxt.Text = CashFlow()

                'Now set the master Control properties to show the page 11
                Page11.Visible = True
                Page11.BringToFront()
                TvBox1.Visible = False
                'Now set the media players properties below to be invisible and to stop the video
                AxWindowsMediaPlayer1.Visible = False
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia("")
                AxWindowsMediaPlayer1.stretchToFit = True
                'Now a function below to open up a new form
                CarForward()
                ' Using the form name WindowsPlayer as a value gives its default instance. Passing
                ' this step again shows the same window rather than creating a new one.
                Dim results As WindowsPlayer = WindowsPlayer
                results.Show()
                results.BringToFront()

            Case "Page11"
                Instance.CurrentPage = "Page12"

                ' Page11 is hidden explicitly before Page12 comes forward, because the Page10 step
                ' set it to Visible.
                Page11.Visible = False
                Page12.BringToFront()
                TvBox1.Visible = True
                AxWindowsMediaPlayer1.Visible = True
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\9Hardship.wmv")
                AxWindowsMediaPlayer1.stretchToFit = True

                CarForward()

            Case "Page12"
                'Here the program sets the instance to a new name,20
                'This code sets each of the check boxes to either true or false
                'then updates the currentUser Class to reflect this information
                'The class is what holds the information that handles delivering the information from
                'One form to another in this project
                Instance.CurrentPage = "Page12.5"

                ' Page12p5 is the panel for state Page12.5. The nine hardship reasons are
                ' independent checkboxes, so any number of them may be stored as True.
                Page12p5.BringToFront()

                If UnemploymentChckbx.Checked = True Then
                    CurrentUser.User.Unemployment = True
                Else
                    CurrentUser.User.Unemployment = False
                End If

                If UnderEmploymentchckbx.Checked = True Then
                    CurrentUser.User.Underemployment = True
                Else
                    CurrentUser.User.Underemployment = False
                End If

                If IncomeReducChckbx.Checked = True Then
                    CurrentUser.User.IncomeReduc = True
                Else
                    CurrentUser.User.IncomeReduc = False
                End If

                If DivorceChckbx.Checked = True Then
                    CurrentUser.User.Divorce = True
                Else
                    CurrentUser.User.Divorce = False
                End If

                If DeathofEarnerChckbx.Checked = True Then
                    CurrentUser.User.DeathofEarner = True
                Else
                    CurrentUser.User.DeathofEarner = False
                End If

                If DisabilityChck.Checked = True Then
                    CurrentUser.User.Disability = True
                Else
                    CurrentUser.User.Disability = False
                End If

                If DisasterChckbx.Checked = True Then
                    CurrentUser.User.Disaster = True
                Else
                    CurrentUser.User.Disaster = False
                End If

                If TransferChckbx.Checked = True Then
                    CurrentUser.User.Transfer = True
                Else
                    CurrentUser.User.Transfer = False
                End If

                If BusinessFailChckbx.Checked = True Then
                    CurrentUser.User.BusinessFail = True
                Else
                    CurrentUser.User.BusinessFail = False
                End If



                ' The tip panel is shown in this step. The Page12.5 step hides it again and clears
                ' its text.
                TipBox1.Visible = True
                tiptxt1.Visible = True

                tiptxt1.Text = "Please note that if you select short term or medium term for the length of your hardship. Your lender could possible offer you a temporary reduction instead of permanent. So when selecting be honest about your situation but do not select on the basis of optimism. " +
                    vbNewLine + "For example: " + vbNewLine + "If you have been hired for a new job,but you will not start in 3 months or greater select short term or medium. " + vbNewLine +
                 "However" + vbNewLine + "If you are looking for a job or hoping your current employer will restore your hours to what they were previously. Then you should select permanent since you have no idea when your situation will actually change."


                ' The two strings repeat phrases that occur in the tip text above. A change to
                ' either side has to keep them matching.
                Dim textCollection1 As New List(Of String)
                textCollection1.Add("For example:")
                textCollection1.Add("However")
                'This call calls the borded code to highlight each of the words with in the collection
                Appendtxt2(textCollection1, FontStyle.Bold)

            Case "Page12.5"


                ' Page13 opens with HardshipQuestion visible while the letter box, its label and
                ' the tip stay hidden. The Page13 step then uses HardshipYes to either reveal the
                ' letter box or skip to Page14.
                Instance.CurrentPage = "Page13"

                Page13.Visible = True
                Page13.BringToFront()

                ' HardshipStart is stored as raw text with no IsDate check, unlike FilingDate and
                ' OfferDate.
                CurrentUser.User.HardshipStart = hardshipstrtdate.Text

                If Shorttermchck.Checked = True Then
                    CurrentUser.User.ShortTerm = True
                Else
                    CurrentUser.User.ShortTerm = False
                End If

                If MediumTermchck.Checked = True Then
                    CurrentUser.User.MediumTerm = True
                Else
                    CurrentUser.User.MediumTerm = False
                End If

                If LongTermchck.Checked = True Then
                    CurrentUser.User.LongTerm = True
                Else
                    CurrentUser.User.LongTerm = False
                End If


                'calls the question to be shown asking if they want to keep their home
                HardshipQuestion.Visible = True
                TvBox1.Visible = True
                AxWindowsMediaPlayer1.Visible = True
                AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\10HardshipLetter.wmv")
                AxWindowsMediaPlayer1.stretchToFit = True

                CarForward()
                ' MaxLength stops the user from typing more than 283 characters. Assigning Text
                ' from code is not limited by it.
                Harshiptxt.MaxLength = 283
                Charcounter()

                Hardshiplbl.Visible = False
                Harshiptxt.Visible = False
                TipBox1.Visible = False
                tiptxt1.Visible = False

                tiptxt1.Text = ""
            Case "Page13"
                ' Yes moves to state Page13.5 without changing panel. Page13 stays on screen with
                ' the question hidden and the letter box and label revealed. Any other answer
                ' leaves Page13 for the document checklist on Page14 and skips the letter.
                If HardshipYes.Checked = True Then
                    Instance.CurrentPage = "Page13.5"
                    HardshipQuestion.Visible = False
                    AxWindowsMediaPlayer1.Visible = False

                    Hardshiplbl.Visible = True
                    Harshiptxt.Visible = True

                    AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia("")

                    TvBox1.Visible = False

                    'Lets check and clear the tip box
                    Dim fnt As New System.Drawing.Font("Segoe Print", 11, FontStyle.Regular)

                    HardshipTipBox.Font = fnt
                    HardshipTipBox.Clear()
                    HardshipTipBox.SelectAll()
                    HardshipTipBox.Text = "Explaining why you want to keep your home: " + vbNewLine +
                    "Your goal in this area is to help your lender see why you want to keep this home. Aside from just the obvious which is to have a place to live. However, you want them to see you are emotionally attached to this home and actually want to stay here long term. The way you will do this is very simply by providing 1 power statements. A power statement is just  one sentence stating why you are attached. Then another sentence or two elaborating on it. " +
                    " Some examples of a power statement for this area would be " + vbNewLine + vbNewLine + "(1) Talking about milestone you have done: " + vbNewLine +
                   "Example-('I have been living in this home for the last 4 years.This is my first home I have ever had. This home to me symbolizes 13 years of saving and hard work to achieve a dream.')" + vbNewLine + vbNewLine + "(2) Talking about your kids: " + vbNewLine +
                   "Example-('We have been living in this home for the last 10 years. Our kids ages 9 and 13 are just like us are very emotionally attached to this home. This is the only place they know and we would not want them to have to deal with the trauma of moving and changing schools.')" + vbNewLine + vbNewLine +
                   "(3) Talking about your community: " + vbNewLine +
                   "Example-('We have been living in this home for the last 7 years. We have forged a close bond with all our neighbors who we consider our best friends. We love the area and the sense of community and warmth this area we live in brings to us')"

                    Charcounter()

                    Dim textCollection As New List(Of String)

                    ' The four headings repeat exact strings used to build HardshipTipBox.Text,
                    ' including their trailing spaces. Editing the tip text means editing these to
                    ' match.
                    textCollection.Add("Explaining why you want to keep your home: ")
                    textCollection.Add("(1) Talking about milestone you have done: ")
                    textCollection.Add("(2) Talking about your kids: ")
                    textCollection.Add("(3) Talking about your community: ")

                    'This call calls the borded code to highlight each of the words with in the collection
                    Appendtxt(textCollection, FontStyle.Bold)

                Else
                    Instance.CurrentPage = "Page14"
                    Page13.Visible = False
                    Page14.BringToFront()
                    TvBox1.Visible = True
                    AxWindowsMediaPlayer1.Visible = True
                    AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\11DocumentChecklist.wmv")
                    AxWindowsMediaPlayer1.stretchToFit = True


                    CarForward()
                End If


            Case "Page13.5"
                ' Page13.5 hands the click to HardshipNxtClk. This Select does not change the
                ' state in that case.
                HardshipNxtClk()

            Case "Page14"

                ' The key is read from a file under the user's Documents folder. The text Empty,
                ' after trimming, means no key has been entered, and the flow goes straight to
                ' KeyCheck.
                Dim ReadKey As String = My.Computer.FileSystem.ReadAllText(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\Mortgage Reduction Files\SaveFiles\LicenseAgreement\Crypt.txt")

                If ReadKey.Trim() = "Empty" Then
                    Instance.CurrentPage = "Page15"
                    Page13.Visible = False
                    KeyCheck.BringToFront()
                    KeyCheck.Visible = True
                    ' NextBtn is disabled so the flow stops at KeyCheck. No case in this Select
                    ' handles Page15.
                    NextBtn.Enabled = False
                Else
                    Dim comm As New SqlCommand
                    ' sqlconn is given its connection string and opened each time this branch
                    ' runs. The trimmed key is passed as a parameter, so its text is never placed
                    ' in the SQL string itself.
                    sqlconn.ConnectionString = serverstring
                    sqlconn.Open()
                    Dim Check As String = ""
                    Dim sql As String = "SELECT * FROM RegKey where RegKeyVal = @RegKeyVal"
                    comm = New SqlCommand(sql, sqlconn)
                    comm.Parameters.AddWithValue("@RegKeyVal", ReadKey.Trim)
                    Try
                        Dim Reader As SqlDataReader
                        Reader = comm.ExecuteReader
                        If Reader.HasRows Then
                            While Reader.Read()
                                ' Check takes the first column of each row read, so with several
                                ' matching rows it ends up holding the value from the last row.
                                Check = Reader.Item(0)
                            End While
                        Else
                            MsgBox("Sorry there was an issue processing your request please try again!1", MsgBoxStyle.OkOnly, "Error")
                            Reader.Close()
                            sqlconn.Close()
                            ' Instance.CurrentPage is still Page14 here, so the next click on Next reads
                            ' Crypt.txt and runs the query again.
                            Exit Sub
                        End If
                        Reader.Close()
                    Catch ex As Exception
                        ' After an exception the connection is closed and Check keeps the value it
                        ' had before the failure. The comparison below then decides the route.
                        MsgBox("Sorry there was an issue processing your request please try again2!", MsgBoxStyle.OkOnly, "Error")
                        sqlconn.Close()
                    End Try
                    ' The success path runs only when the value from the table equals the file
                    ' contents. Any other outcome falls to KeyCheck with Next disabled.
                    If Check = ReadKey Then
                        Instance.CurrentPage = "Page15"

                        Dim result As MsgBoxResult

                        result = MsgBox("Congratulations on completing this step of your journey. A pdf will appear with your documents you filled out. This system will then close and our Journey system application will appear. Which will help you the next step of the modification process.", MsgBoxStyle.OkOnly, "Congratulations")

                        Dim FWS As New PDFassist

                        ' The three transfers run in this order, followed by StringMerger. All of
                        ' them finish before JourneyRunning.txt is read and before SaveMe is
                        ' called.
                        FWS.RMApdfTRANSFER()
                        FWS.FinancialWorkSheetTransfer()
                        FWS.HardShipTransfer()
                        StringMerger()

                        Dim JourneyRead As String = My.Computer.FileSystem.ReadAllText(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\Mortgage Reduction Files\JourneyComplete\JourneyRunning.txt")

                        ' FormStartup from the MortgageReduction2012 namespace is opened only when
                        ' JourneyRunning.txt does not hold exactly Running. The comparison is made
                        ' without trimming.
                        If JourneyRead <> "Running" Then

                            Dim Start As New MortgageReduction2012.FormStartup
                            Start.Show()
                        End If
                        TvBox1.Visible = True
                        AxWindowsMediaPlayer1.Visible = True
                        Dim stat16 As IWMPMedia
                        stat16 = AxWindowsMediaPlayer1.newMedia("")
                        AxWindowsMediaPlayer1.currentMedia = stat16
                        AxWindowsMediaPlayer1.stretchToFit = True
                        ' JourneyCheck.txt is overwritten with Yes, because the append argument is
                        ' False.
                        My.Computer.FileSystem.WriteAllText(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\Mortgage Reduction Files\JourneyComplete\JourneyCheck.txt", "Yes", False)
                        SaveMe()
                        ' Exiting is set before Me.Close, so it is already True when the form's
                        ' closing events run.
                        Instance.Exiting = True
                        Me.Close()


                    Else
                        Instance.CurrentPage = "Page15"
                        Page13.Visible = False
                        KeyCheck.BringToFront()
                        KeyCheck.Visible = True
                        NextBtn.Enabled = False

                    End If
                End If

        End Select
    End Sub


#End Region

End Class
