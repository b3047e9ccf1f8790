' Fills the form's controls from the client profile held in CurrentUser.User, and totals monthly
' income from the final-income text boxes. LoadPerson copies each stored value into its control.
' Money values pass through FormatCurrency, text values are copied as they are, and boolean flags
' become checked states on paired or grouped controls. It calls HandleVisibility only after every
' state is set. IncomeCalc reads the final-income boxes, whose text must convert with CDbl, and
' writes the sum to IncomeFinaltxt. Both methods read CurrentUser.User, so a profile must be
' loaded before either runs.
Imports itextsharp
Imports itextsharp.text
Imports itextsharp.text.pdf

Partial Public Class MortgageReduction2011
    Inherits System.Windows.Forms.Form

#Region "- Load Client Profile - (Populate Checked Controls with correct values.)"

    ''' <summary>
    ''' Overwrites the controls from CurrentUser.User, which must already hold a profile. Controls
    ''' tied to a flag are only set when that flag is true. Where every flag in a group is false,
    ''' the control keeps whatever state it had before the call.
    ''' </summary>
    Private Sub LoadPerson()
        ' -- - Info.- --
        MortgagePaymenttb.Text = FormatCurrency(CurrentUser.User.Mortgage)
        PropertTaxPaymenttb.Text = FormatCurrency(CurrentUser.User.PropertyTax)
        HomeownerInsurancePaymenttb.Text = FormatCurrency(CurrentUser.User.HomeownersInsurance)
        HomeownerAssociationtb.Text = FormatCurrency(CurrentUser.User.AssociationFees)
        SecondMortgagetb.Text = FormatCurrency(CurrentUser.User.SecondMortagePayment)
        AutoPaymenttxt.Text = FormatCurrency(CurrentUser.User.AutoPayment)
        AutoInstxt.Text = FormatCurrency(CurrentUser.User.AutoInsurance)
        CreditCardPaymentstxt.Text = FormatCurrency(CurrentUser.User.CreditPayment)
        OtherSecuredDebtstxt.Text = FormatCurrency(CurrentUser.User.SecuredDebts)
        HealthInsurancetxt.Text = FormatCurrency(CurrentUser.User.HealthInsurance)
        LifeInsurancetxt.Text = FormatCurrency(CurrentUser.User.LifeInsurance)
        Medicationtxt.Text = FormatCurrency(CurrentUser.User.Medication)
        ChildCaretxt.Text = FormatCurrency(CurrentUser.User.ChildCare)
        Groceriestxt.Text = FormatCurrency(CurrentUser.User.Groceries)
        Othertxt.Text = FormatCurrency(CurrentUser.User.OtherExpenses)
        Gasolinetxt.Text = FormatCurrency(CurrentUser.User.GasolineBill)
        Electricitytxt.Text = FormatCurrency(CurrentUser.User.ElectricityBill)
        WaterSewagetxt.Text = FormatCurrency(CurrentUser.User.WaterSewageBill)
        NaturalGastxt.Text = FormatCurrency(CurrentUser.User.NaturalGasBill)
        CellCosttxt.Text = FormatCurrency(CurrentUser.User.CellPhoneBill)
        Bundletxt.Text = FormatCurrency(CurrentUser.User.BundleBill)
        Internettxt.Text = FormatCurrency(CurrentUser.User.InternetBill)
        Cabletxt.Text = FormatCurrency(CurrentUser.User.TVBill)
        HomePhoneCosttxt.Text = FormatCurrency(CurrentUser.User.PhoneBill)

        ' -- - Inc.ome- --
        GrossIncometxt.Text = FormatCurrency(CurrentUser.User.GrossIncome)
        NetIncometxt.Text = FormatCurrency(CurrentUser.User.NetIncome)
        SocialIncometxt.Text = FormatCurrency(CurrentUser.User.SocialSecurityIncome)
        OtherIncometxt.Text = FormatCurrency(CurrentUser.User.OtherAnnuities)
        TipsIncometxt.Text = FormatCurrency(CurrentUser.User.TipsCommissionIncome)

        RentsReceivedtxt.Text = FormatCurrency(CurrentUser.User.RentsReceived)
        UnemploymentIncometxt.Text = FormatCurrency(CurrentUser.User.UnemploymentIncome)
        ' From here the control and property names do not match one to one. WelfareIncometxt shows
        ' FoodStampIncome and InvestmentIncometxt shows OtherIncome, so trace a field by these
        ' assignments, not by its name.
        WelfareIncometxt.Text = FormatCurrency(CurrentUser.User.FoodStampIncome)
        InvestmentIncometxt.Text = FormatCurrency(CurrentUser.User.OtherIncome)
        AlimonyIncometxt.Text = FormatCurrency(CurrentUser.User.AlimonyIncome)

        ' -- - C.o.Borrower- --
        CoGrossIncometxt.Text = FormatCurrency(CurrentUser.User.CoGrossIncome)
        CoNetIncometxt.Text = FormatCurrency(CurrentUser.User.CoNetIncome)
        CoSocialtxt.Text = FormatCurrency(CurrentUser.User.CoSocialSecurityIncome)
        CoOthertxt.Text = FormatCurrency(CurrentUser.User.CoOtherAnnuities)
        CoTipstxt.Text = FormatCurrency(CurrentUser.User.CoTipsCommissionIncome)
        CoRentsReceived.Text = FormatCurrency(CurrentUser.User.CoRentsReceived)
        CoUnemployment.Text = FormatCurrency(CurrentUser.User.CoUnemploymentIncome)
        CoWelfare.Text = FormatCurrency(CurrentUser.User.CoFoodStampIncome)
        CoInvestmenttxt.Text = FormatCurrency(CurrentUser.User.CoOtherIncome)
        ' CoChildSupport displays CoAlimonyIncome, matching the borrower's AlimonyIncome line
        ' above.
        CoChildSupport.Text = FormatCurrency(CurrentUser.User.CoAlimonyIncome)

        ' -- - Mort.gage.- --
        LoanIDtxt.Text = CurrentUser.User.LoanId
        Lendertxt.Text = CurrentUser.User.Lender
        MortgageBalancetxt.Text = FormatCurrency(CurrentUser.User.MortgageBalance)
        PropertyAddresstxt.Text = CurrentUser.User.PropertyAddress
        MailingAddresstxt.Text = CurrentUser.User.MailingAddress
        EmailAddresstxt.Text = CurrentUser.User.EmailAddress
        ' The pair is driven by a single flag, and each branch checks only the chosen button.
        ' Unlike the MailingCheck and Bankruptcy pairs below, the other button is not cleared
        ' explicitly here.
        If CurrentUser.User.SecondMortgage = True Then
            ScndYesRadio.Checked = True
        Else
            ScndNoRadio.Checked = True
        End If

        If CurrentUser.User.SecuredMonthly = True Then
            SecuredMonthlyYes.Checked = True
        Else
            SecuredMonthlyNo.Checked = True
        End If

        ' The test is written on False where the others test True, but the outcome has the same
        ' shape: False checks No, anything else checks Yes.
        If CurrentUser.User.Bundle = False Then
            CableBundleNo.Checked = True
        Else : CableBundleYes.Checked = True
        End If

        ' Both buttons are set explicitly in each branch, so the pair always ends in a consistent
        ' state whatever it held before.
        If CurrentUser.User.MailingCheck = True Then
            MailingChkYes.Checked = True
            MailingChkNo.Checked = False
        Else
            MailingChkNo.Checked = True
            MailingChkYes.Checked = False
        End If

        ResidenceNumtxt.Text = CurrentUser.User.Residents

        ' Keep and Sell come from two independent flags checked in order, so the later block wins.
        ' If both flags are true, Sell ends checked and Keep cleared. If both are false, neither
        ' control is touched.
        If CurrentUser.User.KeepThisProperty = True Then
            KeepPropertychk.Checked = True
            SellPropertychk.Checked = False
        End If

        If CurrentUser.User.SellThisProperty = True Then
            KeepPropertychk.Checked = False
            SellPropertychk.Checked = True
        End If

        ' The three-way property-use group follows the same last-one-wins order. With SecondHome
        ' and Investment both true, Investmentchk ends checked and the other two cleared. With all
        ' three false, the boxes keep their prior states.
        If CurrentUser.User.PrimaryResidence = True Then
            PrimaryResidencechk.Checked = True
            SecondHomechk.Checked = False
            Investmentchk.Checked = False
        End If

        If CurrentUser.User.SecondHome = True Then
            PrimaryResidencechk.Checked = False
            SecondHomechk.Checked = True
            Investmentchk.Checked = False
        End If

        If CurrentUser.User.Investment = True Then
            PrimaryResidencechk.Checked = False
            SecondHomechk.Checked = False
            Investmentchk.Checked = True
        End If

        ' The occupancy group has the same three-way, last-true-flag-wins pattern: Owner, then
        ' Renter, then Vacant.
        If CurrentUser.User.OwnerOccupied = True Then
            OwnerOccupiedchk.Checked = True
            RenterOccupiedchk.Checked = False
            Vacantchk.Checked = False
        End If

        If CurrentUser.User.RenterOccupied = True Then
            OwnerOccupiedchk.Checked = False
            RenterOccupiedchk.Checked = True
            Vacantchk.Checked = False
        End If

        If CurrentUser.User.Vacant = True Then
            OwnerOccupiedchk.Checked = False
            RenterOccupiedchk.Checked = False
            Vacantchk.Checked = True
        End If

        If CurrentUser.User.Bankruptcy = True Then
            Bankruptcychkyes.Checked = True
            BankruptcychkNo.Checked = False
        Else
            Bankruptcychkyes.Checked = False
            BankruptcychkNo.Checked = True
        End If
        ' The filing date and case number are copied whether or not the Bankruptcy flag is set.
        FilingDatetxt.Text = CurrentUser.User.FilingDate
        CaseNumbertxt.Text = CurrentUser.User.CaseNumber

        ' Chapter 13 and Chapter 7 come from separate flags. Chapter 7 wins if both are true, and
        ' both boxes stay untouched if neither is.
        If CurrentUser.User.Chapter13 = True Then
            Chapter13chk.Checked = True
            Chapter7chk.Checked = False
        End If
        If CurrentUser.User.Chapter7 = True Then
            Chapter13chk.Checked = False
            Chapter7chk.Checked = True
        End If

        ' The discharge state is stored in two flags rather than one. If both are false, the
        ' Yes/No buttons are left as they were.
        If CurrentUser.User.BankruptcyDischargeTrue = True Then
            DischargedNo.Checked = False
            DischargedYes.Checked = True
        End If

        If CurrentUser.User.BankruptcyDischargeFalse = True Then
            DischargedNo.Checked = True
            DischargedYes.Checked = False
        End If
        Listingtxtbx.Text = CurrentUser.User.ListingDate
        OfferDate.Text = CurrentUser.User.OfferDate
        ' CDbl then CStr yields a plain number rather than a currency string, so 150000.5 shows as
        ' "150000.5". A stored value CDbl cannot parse makes this line throw.
        OfferAmount.Text = CStr(CDbl(CurrentUser.User.OfferAmount))
        AgentName.Text = CurrentUser.User.AgentName
        AgentNumber.Text = CurrentUser.User.AgentNumber
        ' This and the next two pairs (sale, offer, for sale by owner) each use two independent
        ' flags. The "not" flag is tested second, so it wins when both are true.
        If CurrentUser.User.PropertyForSale = True Then
            PropertyForSale.Checked = True
            PropertyNotForSale.Checked = False
        End If

        If CurrentUser.User.PropertyNotForSale = True Then
            PropertyForSale.Checked = False
            PropertyNotForSale.Checked = True
        End If

        If CurrentUser.User.OfferRecieved = True Then
            OfferRecieved.Checked = True
            OfferNotRecieved.Checked = False
        End If

        If CurrentUser.User.OfferNotRecieved = True Then
            OfferRecieved.Checked = False
            OfferNotRecieved.Checked = True
        End If

        If CurrentUser.User.ForSaleByOwner = True Then
            ForSaleByOwner.Checked = True
            NotForSaleByOwner.Checked = False
        End If

        If CurrentUser.User.NotForSaleByOwner = True Then
            ForSaleByOwner.Checked = False
            NotForSaleByOwner.Checked = True
        End If
        CounselorName.Text = CurrentUser.User.CounselorName
        AgencyName.Text = CurrentUser.User.AgencyName
        CounselorNumber.Text = CurrentUser.User.CounselorNumber
        CounselorEmail.Text = CurrentUser.User.CounselorEmail

        ' Same two-flag pattern; NotCreditCounseling overrides CreditCounseling when both are set.
        If CurrentUser.User.CreditCounseling = True Then
            CreditCouselingContacted.Checked = True
            CreditCounselingNotContacted.Checked = False
        End If
        If CurrentUser.User.NotCreditCounseling = True Then
            CreditCouselingContacted.Checked = False
            CreditCounselingNotContacted.Checked = True
        End If
        HOAPaidTo.Text = CurrentUser.User.HOAPaidTo
        ' This group is driven by three flags in order: Ido, HOA, Lender. The last true one
        ' decides which box stays checked.
        If CurrentUser.User.EstateIdo = True Then
            EstateTaxIdochk.Checked = True
            EstateTaxHOAchk.Checked = False
            EstateTaxlenderchk.Checked = False
        End If

        If CurrentUser.User.EstateHOA = True Then
            EstateTaxIdochk.Checked = False
            EstateTaxHOAchk.Checked = True
            EstateTaxlenderchk.Checked = False
        End If
        If CurrentUser.User.EstateLender = True Then
            EstateTaxIdochk.Checked = False
            EstateTaxHOAchk.Checked = False
            EstateTaxlenderchk.Checked = True
        End If

        ' The current/not-current and HOA fee pairs follow the two-flag rule, with the second flag
        ' winning.
        If CurrentUser.User.TaxesCurrent = True Then
            TaxesCurrent.Checked = True
            TaxesNotCurrent.Checked = False
        End If

        If CurrentUser.User.TaxesNotCurrent = True Then
            TaxesCurrent.Checked = False
            TaxesNotCurrent.Checked = True
        End If

        If CurrentUser.User.HOAfeeYes = True Then
            HOAfeeYes.Checked = True
            HOAfeeNo.Checked = False
        End If

        If CurrentUser.User.HOAfeeNo = True Then
            HOAfeeYes.Checked = False
            HOAfeeNo.Checked = True
        End If
        InsuranceCompany.Text = CurrentUser.User.InsuranceCompany
        InsuranceNumber.Text = CurrentUser.User.InsurancePhoneNumber
        ' The hazard insurance group mirrors the estate tax group: Ido, then HOA, then Lender,
        ' with the last true flag winning.
        If CurrentUser.User.HazardIdo = True Then
            HazardIdochk.Checked = True
            HazardHOAchk.Checked = False
            HazardLenderchk.Checked = False
        End If

        If CurrentUser.User.HazardHOA = True Then
            HazardIdochk.Checked = False
            HazardHOAchk.Checked = True
            HazardLenderchk.Checked = False
        End If

        If CurrentUser.User.HazardLender = True Then
            HazardIdochk.Checked = False
            HazardHOAchk.Checked = False
            HazardLenderchk.Checked = True
        End If

        ' PolicyNotCurrent overrides PolicyCurrent when both flags are true.
        If CurrentUser.User.PolicyCurrent = True Then
            PolicyCurrent.Checked = True
            PolicyNotCurrent.Checked = False
        End If

        If CurrentUser.User.PolicyNotCurrent = True Then
            PolicyCurrent.Checked = False
            PolicyNotCurrent.Checked = True
        End If

        LienHolder1.Text = CurrentUser.User.LienHolderName1
        ' The lien balance is copied as stored, without FormatCurrency, unlike the other money
        ' fields.
        LienBal1.Text = CurrentUser.User.LienBalance1
        LienLoan1.Text = CurrentUser.User.LienLoanNumber1
        LienContact1.Text = CurrentUser.User.LienPhoneNumber1

        ' This single flag sets both buttons explicitly in each branch.
        If CurrentUser.User.Lien = True Then
            AdditionalLienYes.Checked = True
            AdditionalLienNo.Checked = False
        Else
            AdditionalLienYes.Checked = False
            AdditionalLienNo.Checked = True
        End If

        ' -- - Primary Information - --
        FullNametxt.Text = CurrentUser.User.Name
        Socialtxt.Text = CurrentUser.User.SocialSecurityNumber
        DoBtxt.Text = CurrentUser.User.DoB
        HomePhoneTxt.Text = CurrentUser.User.HomePhoneNumber
        CellPhonetxt.Text = CurrentUser.User.CellPhoneNumber

        ' -- - Co Borrower Information.- --
        If CurrentUser.User.CoBorrower = True Then
            CoBorrowchkyes.Checked = True
            CoBorrowchkno.Checked = False
        Else
            CoBorrowchkyes.Checked = False
            CoBorrowchkno.Checked = True
        End If
        CoBorrowertxt.Text = CurrentUser.User.CoBorrowerName
        CoBorrowerSSNtxt.Text = CurrentUser.User.CoBorrowerSocialSecurityNumber
        CoBorrowerDoBtxt.Text = CurrentUser.User.CoBorrowerDoB
        CoBorrowerPhonetxt.Text = CurrentUser.User.CoBorrowerHomePhoneNumber
        CoBorrowerCelltxt.Text = CurrentUser.User.CoBorrowerCellPhoneNumber

        ' -- - Budget.- --
        CheckingAccount1txt.Text = FormatCurrency(CurrentUser.User.CheckingAccount1)
        CheckingAccount2txt.Text = FormatCurrency(CurrentUser.User.CheckingAccount2)

        MoneyMarkettxt.Text = FormatCurrency(CurrentUser.User.SavingMarket)

        Cdtxt.Text = FormatCurrency(CurrentUser.User.Cd)

        Stocktxt.Text = FormatCurrency(CurrentUser.User.Stock)

        OtherCashtxt.Text = FormatCurrency(CurrentUser.User.CashOnHand)

        OtherRealEstatetxt.Text = FormatCurrency(CurrentUser.User.OtherRealEstate)

        ' Unemployment and Underemployment both drive UnderEmploymentchckbx, so either flag being
        ' true checks it. The hardship boxes in this run are only ever set, never cleared.
        If CurrentUser.User.Unemployment = True Then
            UnderEmploymentchckbx.Checked = True
        End If

        If CurrentUser.User.Underemployment = True Then
            UnderEmploymentchckbx.Checked = True
        End If

        If CurrentUser.User.IncomeReduc = True Then
            IncomeReducChckbx.Checked = True
        End If

        If CurrentUser.User.Divorce = True Then
            DivorceChckbx.Checked = True
        End If

        If CurrentUser.User.DeathofEarner = True Then
            DeathofEarnerChckbx.Checked = True
        End If

        If CurrentUser.User.Disability = True Then
            DisabilityChck.Checked = True
        End If

        If CurrentUser.User.Disaster = True Then
            DisasterChckbx.Checked = True
        End If

        If CurrentUser.User.Transfer = True Then
            TransferChckbx.Checked = True
        End If

        If CurrentUser.User.BusinessFail = True Then
            BusinessFailChckbx.Checked = True
        End If

        ' OtherAsset is copied as text, with no currency formatting.
        OtherAsset.Text = CurrentUser.User.OtherAsset

        hardshipstrtdate.Text = CurrentUser.User.HardshipStart

        ' The three term flags are independent and nothing clears the other boxes. More than one
        ' term box can end up checked.
        If CurrentUser.User.ShortTerm = True Then
            Shorttermchck.Checked = True
        End If

        If CurrentUser.User.MediumTerm = True Then
            MediumTermchck.Checked = True
        End If

        If CurrentUser.User.LongTerm = True Then
            LongTermchck.Checked = True
        End If

        ' This runs last so it sees the final checked states of every control set above.
        Call HandleVisibility()
    End Sub

#End Region

#Region "- Calculate - (Displays the sum for the total amount of income separated by borrower or coborrower.)"

    ''' <summary>
    ''' Has no As clause, so it returns an Object holding the Double total. It reads the Final text
    ''' boxes, not the input boxes that LoadPerson fills. Every box it reads must hold text CDbl
    ''' accepts; an empty box makes CDbl throw before anything is written.
    ''' </summary>
    Private Function IncomeCalc()
        Dim total As Double
        ' The branch follows the profile's CoBorrower flag, not the radio buttons. Example:
        ' borrower net 3000 and social 500 with every other box at 0 gives 3500 here.
        If CurrentUser.User.CoBorrower = False Then
            total = CDbl(NetIncomeFinaltxt.Text)
            total = total + CDbl(SocialIncomeFinaltxt.Text)
            total = total + CDbl(OtherFinaltxt.Text)
            total = total + CDbl(CommissionFinaltxt.Text)
            total = total + CDbl(RentalIncomeFinaltxt.Text)
            total = total + CDbl(UnemploymentIncomeFinaltxt.Text)
            total = total + CDbl(WelfareIncomeFinaltxt.Text)
            total = total + CDbl(RetirementIncomeFinaltxt.Text)
            total = total + CDbl(ChildSupportFinaltxt.Text)
            ' CStr writes a plain number, so 3500 shows as "3500", not as currency.
            IncomeFinaltxt.Text = CStr(total)
        Else
            ' Sums the same nine borrower boxes, then nine co-borrower boxes. Continuing the
            ' example, adding a co-borrower net of 2000 gives 5500. CoRentalIncometxt and
            ' CoRetirementIncometxt are read by those exact names, which lack the Final suffix.
            total = CDbl(NetIncomeFinaltxt.Text)
            total = total + CDbl(SocialIncomeFinaltxt.Text)
            total = total + CDbl(OtherFinaltxt.Text)
            total = total + CDbl(CommissionFinaltxt.Text)
            total = total + CDbl(RentalIncomeFinaltxt.Text)
            total = total + CDbl(UnemploymentIncomeFinaltxt.Text)
            total = total + CDbl(WelfareIncomeFinaltxt.Text)
            total = total + CDbl(RetirementIncomeFinaltxt.Text)
            total = total + CDbl(ChildSupportFinaltxt.Text)
            total = total + CDbl(CoNetIncomeFinaltxt.Text)
            total = total + CDbl(CoSocialIncomeFinaltxt.Text)
            total = total + CDbl(CoOtherFinaltxt.Text)
            total = total + CDbl(CoCommissionFinaltxt.Text)
            total = total + CDbl(CoRentalIncometxt.Text)
            total = total + CDbl(CoUnemploymentFinaltxt.Text)
            total = total + CDbl(CoWelfareIncomeFinaltxt.Text)
            total = total + CDbl(CoRetirementIncometxt.Text)
            total = total + CDbl(CoChildSupportFinaltxt.Text)
            IncomeFinaltxt.Text = CStr(total)
        End If
        ' The same total is both returned and already shown in IncomeFinaltxt, so callers can use
        ' either.
        Return total
    End Function

#End Region

End Class
