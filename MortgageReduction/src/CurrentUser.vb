''' <summary>
''' Holds the answers gathered about one borrower and property: loan and contact details, an
''' occupancy checklist, personal and co-borrower data, both borrowers' income, assets, monthly
''' property costs, debts and bills, hardship reasons and narrative text, and bankruptcy, insurance,
''' sale, counseling, tax, HOA and lien details. Each value sits in a private field with its own
''' initial value and is reached through a public property that reads or writes only that field, so
''' properties can be set and read in any order without affecting one another. The shared User
''' instance gives the rest of the program one common record to fill in and read back. Two
''' properties convert types on the way through, MortgageBalance and SecondMortgage, and nothing
''' here validates input, totals amounts or keeps yes/no pairs in step.
''' </summary>
Public Class CurrentUser
    'Basic User Information
    Dim sLoanId As String = "" 'Loan ID
    ''' <summary>
    ''' String fields in this class start as empty strings rather than Nothing, so a property that
    ''' was never set returns zero-length text, as long as no caller assigns Nothing through a
    ''' setter.
    ''' </summary>
    Dim sLender As String = "" 'Lender
    Dim sPropertyAddress As String = "" 'Property address
    Dim sMailingAddress As String = "" 'Mailing address
    ''' <summary>
    ''' Stored as Double even though the MortgageBalance property is typed String, so every read and
    ''' write goes through VB's implicit String/Double conversion described at that property.
    ''' </summary>
    Dim sMortgageBalance As Double = 0.0 'Mortgage Balance
    ''' <summary>
    ''' Kept as given; no format check on the address happens in this class.
    ''' </summary>
    Dim sEmailAddress As String = "" 'Users email address
    'CheckList
    Dim bKeepThisProperty As Boolean = False
    ''' <summary>
    ''' Keep and sell are separate flags with no link between them: setting one never clears the
    ''' other, so both can be True or both False, and any either-or rule has to be enforced by the
    ''' caller.
    ''' </summary>
    Dim bSellThisProperty As Boolean = False
    ''' <summary>
    ''' Primary residence, second home and investment are three independent flags rather than one
    ''' choice; any combination, including none, can be stored.
    ''' </summary>
    Dim bPrimaryResidence As Boolean = False
    Dim bSecondHome As Boolean = False
    Dim bInvestment As Boolean = False
    ''' <summary>
    ''' Owner-occupied, renter-occupied and vacant are likewise three unrelated flags, not a single
    ''' occupancy status.
    ''' </summary>
    Dim bOwnerOccupied As Boolean = False
    Dim bRenterOccupied As Boolean = False
    Dim bVacant As Boolean = False
    ''' <summary>
    ''' The only Integer field in the class; it holds whole numbers, starts at 0, and no range check
    ''' stops a negative count from being stored.
    ''' </summary>
    Dim iResidents As Integer = 0
    ''' <summary>
    ''' Summary flag only; the chapter, filing date, case number and discharge fields further down
    ''' keep their values whatever this flag says, and none of them are cleared when it changes.
    ''' </summary>
    Dim bBankruptcy As Boolean = False
    'Personal Information
    Dim sName As String = "" 'Name
    ''' <summary>
    ''' Raw text, so any dashes or spaces are whatever the caller supplied; the value stays on the
    ''' shared User record until it is overwritten.
    ''' </summary>
    Dim sSocialSecurityNumber As String = "" 'SSN
    ''' <summary>
    ''' Despite the d prefix this is a String, not a Date: nothing parses it, any text is accepted,
    ''' and comparing two of these compares text rather than dates.
    ''' </summary>
    Dim dDoB As String = "" 'Date Of Birth
    Dim sHomePhoneNumber As String = "" 'Home phone
    Dim sCellPhoneNumber As String = "" 'Cell phone
    ''' <summary>
    ''' A flag only; the co-borrower name, number, birth date, phones and the ten Co income fields
    ''' keep their values whether this is True or False, so readers need to check it before using
    ''' them.
    ''' </summary>
    Dim bCoBorrower As Boolean = False
    Dim sCoBorrowerName As String = "" 'Co Borrower name
    Dim sCoBorrowerSocialSecurityNumber As String = "" 'Co Borrower SSN
    ''' <summary>
    ''' A String like dDoB, stored without parsing or validation.
    ''' </summary>
    Dim dCoBorrowerDoB As String = "" 'Co Borrower Birthday
    Dim sCoBorrowerHomePhoneNumber As String = "" 'Co Borrower Homephone
    Dim sCoBorrowerCellPhoneNumber As String = "" 'Co Borrower Cellphone
    'Income
    Dim iGrossIncome As Double = 0.0 'Gross Income value
    ''' <summary>
    ''' Money fields use Double despite their i prefix, and each starts at 0.0, so an amount that
    ''' was never entered cannot be told apart from one entered as zero.
    ''' </summary>
    Dim iNetIncome As Double = 0.0 'Net Income value
    ''' <summary>
    ''' Double is binary floating point, so sums are not exact in cents: adding 0.1 and 0.2 gives
    ''' 0.30000000000000004, which matters if a caller totals these fields and compares the result
    ''' for equality.
    ''' </summary>
    Dim iSocialSecurityIncome As Double = 0.0 'Social Security value
    Dim iOtherAnnuities As Double = 0.0 'Other Annuities value
    Dim iTipsCommissionIncome As Double = 0.0 'Tips / Commission value
    Dim iRentsReceived As Double = 0.0 'Rents Received value
    Dim iUnemploymentIncome As Double = 0.0 'Unemployment value
    Dim iFoodStampIncome As Double = 0.0 'Food Stamp value
    Dim iOtherIncome As Double = 0.0 'Other Income value
    ''' <summary>
    ''' The last of ten borrower income fields, from gross income through alimony; this class stores
    ''' each separately and never adds them up.
    ''' </summary>
    Dim iAlimonyIncome As Double = 0.0 'Alimony / child Support value
    'Co Borrower
    Dim iCoGrossIncome As Double = 0.0 'Co Gross Income value
    ''' <summary>
    ''' Mirrors the borrower's ten income fields one for one; the two sets are kept apart and none
    ''' of them is combined with the borrower's figures here.
    ''' </summary>
    Dim iCoNetIncome As Double = 0.0 'Co Net Income value
    Dim iCoSocialSecurityIncome As Double = 0.0 'Co Social Security value
    Dim iCoOtherAnnuities As Double = 0.0 'Co Other Annuities value
    Dim iCoTipsCommissionIncome As Double = 0.0 'Co Tips / Commission value
    Dim iCoRentsReceived As Double = 0.0 'Co Rents Received value
    Dim iCoUnemploymentIncome As Double = 0.0 'Co Unemployment value
    Dim iCoFoodStampIncome As Double = 0.0 'Co Food Stamp value
    Dim iCoOtherIncome As Double = 0.0 'Co Other Income value
    Dim iCoAlimonyIncome As Double = 0.0 'Co Alimony / child Support value
    'Assets
    Dim iCheckingAccount1 As Double = 0.0 'Checking account 1 value
    ''' <summary>
    ''' The second of two fixed checking-account slots; there is no list, so a third account has no
    ''' field of its own.
    ''' </summary>
    Dim iCheckingAccount2 As Double = 0.0 'Checking account 2 value
    Dim iSavingMarket As Double = 0.0 'Saving market value
    Dim iCd As Double = 0.0 'CD value
    Dim iStock As Double = 0.0 'Stock value
    Dim iCashOnHand As Double = 0.0 'Cash On Hand value
    ''' <summary>
    ''' Separate from sOtherAsset further down; the two are unrelated fields with no shared total.
    ''' </summary>
    Dim iOtherRealEstate As Double = 0.0 'Other Real Estate value
    'Propoerty Expenses
    Dim iMortgage As Double = 0.0 'Mortgage payment value
    ''' <summary>
    ''' Property expense amounts default to 0.0 like the other money fields and accept any Double,
    ''' including negatives.
    ''' </summary>
    Dim iPropertyTax As Double = 0.0 'Property Tax payment value
    Dim iHomeownersInsurance As Double = 0.0 'Homeowners Insurance payment value
    Dim iAssociationFees As Double = 0.0 'Association Fees payment value
    ''' <summary>
    ''' A Double behind the Boolean SecondMortgage property. Assigning True stores -1.0 and False
    ''' stores 0.0, by VB's Boolean-to-number conversion. The monthly amount itself lives in
    ''' iSecondMortgagePayment, which this field does not read or change.
    ''' </summary>
    Dim bSecondMortgage As Double = 0.0 'Second Mortgage (Monthly) value
    'Monthly Debt
    Dim iCreditPayment As Double = 0.0 'Credit Card payment value
    Dim iAutoPayment As Double = 0.0 'Auto Loan payment value
    ''' <summary>
    ''' An amount that is unconnected to the bSecuredMonthly flag; changing one leaves the other as
    ''' it was.
    ''' </summary>
    Dim iSecuredDebts As Double = 0.0 'Secured Debts payment value
    'Monthly Utilities And Expenses
    Dim iGasolineBill As Double = 0.0 'gasoline payment value
    Dim iElectricityBill As Double = 0.0 'Electricity payment value
    Dim iWaterSewageBill As Double = 0.0 'Water and Sewage payment value
    Dim iCellPhoneBill As Double = 0.0 'Cell Phone payment value
    Dim iNaturalGasBill As Double = 0.0 'Natural Gas payment value
    ''' <summary>
    ''' The only Boolean field that starts True, so a record that never sets Bundle reports one.
    ''' BundleBill and the separate internet, phone and TV bills are stored regardless of this flag.
    ''' </summary>
    Dim bBundle As Boolean = True 'Bundle check
    ''' <summary>
    ''' Kept even when bBundle is False; the class does not zero it or pick between it and the
    ''' individual internet, phone and TV amounts.
    ''' </summary>
    Dim iBundleBill As Double = 0.0 'Bundle payment value
    Dim iInternetBill As Double = 0.0 'Internet payment value
    Dim iPhoneBill As Double = 0.0 'Phone bill value
    Dim iTVBill As Double = 0.0 'TV payment value
    Dim iHealthInsurance As Double = 0.0 'Health Insurance value
    Dim iLifeInsurance As Double = 0.0 'Life Insurance bill value
    Dim iMedication As Double = 0.0 'Medication value
    Dim iChildCare As Double = 0.0 'Child Care bill value
    Dim iGroceries As Double = 0.0 'Groceries value
    ''' <summary>
    ''' Free-standing amount with no link to any other expense field.
    ''' </summary>
    Dim iOtherExpenses As Double = 0.0 'Other big expenses
    'Qualifying hardship
    Dim bHouseholdIncomeReduced As Boolean = False
    Dim bExcessiveMonthlyDebt As Boolean = False
    Dim bIncreasedExpenses As Boolean = False
    Dim bCashReservesDepleted As Boolean = False
    'bankruptcy info
    Dim bChapter7 As Boolean = False
    Dim bChapter13 As Boolean = False
    ''' <summary>
    ''' Text, not a Date; stored as given with no parsing.
    ''' </summary>
    Dim dFilingDate As String = ""
    Dim sCaseNumber As String = ""
    ''' <summary>
    ''' Discharged and not discharged are two flags rather than one: with neither set the answer is
    ''' unknown, and nothing prevents both from being True.
    ''' </summary>
    Dim bBankruptcyDischargeTrue As Boolean = False
    Dim bBankruptcyDischargeFalse As Boolean = False
    'Property Information
    Dim bHazardIdo As Boolean = False
    Dim bHazardLender As Boolean = False
    Dim bHazardHOA As Boolean = False
    ''' <summary>
    ''' Current and not current are separate flags, so all four combinations can be stored; the same
    ''' two-flag pattern repeats for sale, offer, sale-by-owner, counseling, taxes and HOA fee
    ''' below.
    ''' </summary>
    Dim bPolicyCurrent As Boolean = False
    Dim bPolicyNotCurrent As Boolean = False
    ''' <summary>
    ''' Insurance company name and phone are kept even when the policy flags say nothing about a
    ''' policy.
    ''' </summary>
    Dim sInsuranceCompany As String = ""
    Dim sInsurancePhoneNumber As String = ""
    ''' <summary>
    ''' The for-sale pair works like the policy pair: two unlinked flags.
    ''' </summary>
    Dim bPropertyForSale As Boolean = False
    Dim bPropertyNotForSale As Boolean = False
    Dim bOfferRecieved As Boolean = False
    Dim bOfferNotRecieved As Boolean = False
    ''' <summary>
    ''' Text, not a Date, stored unchanged; it and the offer amount are kept regardless of the offer
    ''' flags.
    ''' </summary>
    Dim dOfferDate As String = ""
    ''' <summary>
    ''' Double like the other amounts, 0.0 until set.
    ''' </summary>
    Dim iOfferAmount As Double = 0.0
    Dim sAgentName As String = ""
    ''' <summary>
    ''' Backs the AgentNumber property; note the field name carries an extra s that the property
    ''' name does not.
    ''' </summary>
    Dim sAgentsNumber As String = ""
    ''' <summary>
    ''' Another unlinked yes/no pair.
    ''' </summary>
    Dim bForSaleByOwner As Boolean = False
    Dim bNotForSaleByOwner As Boolean = False
    ''' <summary>
    ''' Counseling yes and no are separate flags; the counselor name, agency, number and email below
    ''' keep their values whichever flag is set.
    ''' </summary>
    Dim bCreditCounseling As Boolean = False
    Dim bNotCreditCounseling As Boolean = False
    Dim sCounselorName As String = ""
    Dim sAgencyName As String = ""
    Dim sCounselorNumber As String = ""
    Dim sCounselorEmail As String = ""
    ''' <summary>
    ''' Three independent flags in the same form as the hazard group above.
    ''' </summary>
    Dim bEstateIdo As Boolean = False
    Dim bEstateLender As Boolean = False
    Dim bEstateHOA As Boolean = False
    ''' <summary>
    ''' Taxes current and not current, stored as two unlinked flags.
    ''' </summary>
    Dim bTaxesCurrent As Boolean = False
    Dim bTaxesNotCurrent As Boolean = False
    ''' <summary>
    ''' HOA fee yes and no are two flags; the fee amount and payee below are stored whatever they
    ''' say.
    ''' </summary>
    Dim bHOAfeeYes As Boolean = False
    Dim bHOAfeeNo As Boolean = False
    ''' <summary>
    ''' AssociationFees under property expenses is a separate field with no link to this one, so the
    ''' two can hold different amounts.
    ''' </summary>
    Dim iHOAfee As Double = 0.0
    Dim sHOAPaidTo As String = ""
    'Lien Information
    Dim sLien As Boolean = False
    ''' <summary>
    ''' Lien details sit in exactly two numbered slots, 1 and 2; there is no third slot, and the
    ''' Lien flag does not clear either one.
    ''' </summary>
    Dim sLienHolderName1 As String = ""
    Dim sLienHolderName2 As String = ""
    ''' <summary>
    ''' Balances are Strings here, unlike the Double amounts elsewhere, so adding the two with +
    ''' joins the text: "1500" + "250" gives "1500250" rather than 1750, and callers must convert
    ''' first.
    ''' </summary>
    Dim sLienBalance1 As String = ""
    Dim sLienBalance2 As String = ""
    Dim sLienPhoneNumber1 As String = ""
    Dim sLienPhoneNumber2 As String = ""
    Dim sLienLoanNumber1 As String = ""
    Dim sLienLoanNumber2 As String = ""
    Dim bOtherHardship As Boolean = False
    ''' <summary>
    ''' Free text; nothing restricts it to particular values.
    ''' </summary>
    Dim sTaxType As String = ""
    ''' <summary>
    ''' The second-mortgage monthly amount, read and written through the SecondMortagePayment
    ''' property; it is separate from bSecondMortgage.
    ''' </summary>
    Dim iSecondMortgagePayment As Double = 0.0
    'mailing
    Dim bMailingCheck As Boolean = False
    'hardship addons
    Dim bSecuredMonthly As Boolean = False
    ''' <summary>
    ''' Four free-text answers stored exactly as given, with no length limit in this class.
    ''' </summary>
    Dim sOpening As String = ""
    Dim sReason As String = ""
    Dim sImprove As String = ""
    Dim sHelp As String = ""
    ''' <summary>
    ''' A Double despite its s prefix, backing the AutoInsurance property.
    ''' </summary>
    Dim sAutoInsurance As Double = 0.0
    ''' <summary>
    ''' Text rather than a Date, stored unchanged.
    ''' </summary>
    Dim sHardshipStart As String = ""

    ''' <summary>
    ''' Short, medium and long term are three independent flags; the class does not enforce picking
    ''' exactly one.
    ''' </summary>
    Dim bShortTerm As Boolean = False
    Dim bMediumTerm As Boolean = False
    Dim bLongTerm As Boolean = False

    'Accurate income reduc reason
    Dim bUnemploymentChck As Boolean = False
    Dim bUnderemploymentChck As Boolean = False
    Dim bIncomeReducChck As Boolean = False
    Dim bDivorceChck As Boolean = False
    Dim bDeathofEarner As Boolean = False
    Dim bDisabilityChck As Boolean = False
    Dim bDisasterChck As Boolean = False
    Dim bTransferChck As Boolean = False
    Dim bBusinessFail As Boolean = False

    'Listing agant date
    Dim dlisting As String = ""
    ''' <summary>
    ''' A Double despite its s prefix; it backs OtherAsset and is not added to the other asset
    ''' fields.
    ''' </summary>
    Dim sOtherAsset As Double = 0.0
    ' ------------------------------------------
    Public Shared User As New CurrentUser ' New object User that stores all the user information above.
    'User Information
    Public Property LoanId() As String
        Get
            ' Each simple getter returns its field as stored; no copy or formatting is made.
            Return sLoanId
        End Get
        Set(value As String)
            ' Each simple setter overwrites the field with no validation, so the last value
            ' written wins.
            sLoanId = value
        End Set
    End Property

    Public Property Lender() As String
        Get
            Return sLender
        End Get
        Set(ByVal value As String)
            sLender = value
        End Set
    End Property

    Public Property PropertyAddress() As String
        Get
            Return sPropertyAddress
        End Get
        Set(ByVal value As String)
            sPropertyAddress = value
        End Set
    End Property

    Public Property MailingAddress() As String
        Get
            Return sMailingAddress
        End Get
        Set(ByVal value As String)
            sMailingAddress = value
        End Set
    End Property

    ''' <summary>
    ''' Typed String over the Double field sMortgageBalance, so both directions use VB's implicit
    ''' conversions, which follow the current culture's number format.
    ''' </summary>
    Public Property MortgageBalance() As String
        Get
            ' The Double converts to text on the way out: a stored 150000.50 comes back as
            ' "150000.5", with the trailing zero dropped.
            Return sMortgageBalance
        End Get
        Set(ByVal value As String)
            ' The text converts to Double on the way in: "150000" is stored as 150000.0, while
            ' text that is not a number, including an empty string, throws InvalidCastException
            ' and leaves the field unchanged.
            sMortgageBalance = value
        End Set
    End Property

    Public Property EmailAddress() As String
        Get
            Return sEmailAddress
        End Get
        Set(ByVal value As String)
            sEmailAddress = value
        End Set
    End Property

    'Check box and checklist information
    Public Property KeepThisProperty() As Boolean

        Get
            Return bKeepThisProperty
        End Get
        Set(ByVal value As Boolean)
            bKeepThisProperty = value
        End Set
    End Property

    Public Property SellThisProperty() As Boolean
        Get
            Return bSellThisProperty
        End Get
        Set(ByVal value As Boolean)
            bSellThisProperty = value
        End Set
    End Property

    Public Property PrimaryResidence() As Boolean
        Get
            Return bPrimaryResidence
        End Get
        Set(ByVal value As Boolean)
            bPrimaryResidence = value
        End Set
    End Property

    Public Property SecondHome() As Boolean
        Get
            Return bSecondHome
        End Get
        Set(ByVal value As Boolean)
            bSecondHome = value
        End Set
    End Property

    Public Property Investment() As Boolean
        Get
            Return bInvestment
        End Get
        Set(ByVal value As Boolean)
            bInvestment = value
        End Set
    End Property

    Public Property OwnerOccupied() As Boolean
        Get
            Return bOwnerOccupied
        End Get
        Set(ByVal value As Boolean)
            bOwnerOccupied = value
        End Set
    End Property

    Public Property RenterOccupied() As Boolean
        Get
            Return bRenterOccupied
        End Get
        Set(ByVal value As Boolean)
            bRenterOccupied = value
        End Set
    End Property

    Public Property Vacant() As Boolean
        Get
            Return bVacant
        End Get
        Set(ByVal value As Boolean)
            bVacant = value
        End Set
    End Property

    Public Property Residents() As Integer
        Get
            ' Returns the stored Integer as is, with no range check on read either.
            Return iResidents
        End Get
        Set(ByVal value As Integer)
            iResidents = value
        End Set
    End Property

    Public Property Bankruptcy() As Boolean
        Get
            Return bBankruptcy
        End Get
        Set(ByVal value As Boolean)
            bBankruptcy = value
        End Set
    End Property

    'Personal information tab
    Public Property Name() As String
        Get
            ' Returns text exactly as it was set, with no trimming.
            Return sName
        End Get
        Set(ByVal value As String)
            sName = value
        End Set
    End Property

    Public Property SocialSecurityNumber() As String
        Get
            Return sSocialSecurityNumber
        End Get
        Set(ByVal value As String)
            sSocialSecurityNumber = value
        End Set
    End Property

    Public Property DoB() As String
        Get
            ' Returns the same text that was stored; callers that need a Date must parse it
            ' themselves.
            Return dDoB
        End Get
        Set(ByVal value As String)
            dDoB = value
        End Set
    End Property

    Public Property HomePhoneNumber() As String
        Get
            Return sHomePhoneNumber
        End Get
        Set(ByVal value As String)
            sHomePhoneNumber = value
        End Set
    End Property

    Public Property CellPhoneNumber() As String
        Get
            Return sCellPhoneNumber
        End Get
        Set(ByVal value As String)
            sCellPhoneNumber = value
        End Set
    End Property

    'Co borrower information
    Public Property CoBorrower() As Boolean
        Get
            ' Only reports the flag; it does not check whether any co-borrower details were
            ' entered.
            Return bCoBorrower
        End Get
        Set(ByVal value As Boolean)
            bCoBorrower = value
        End Set
    End Property

    Public Property CoBorrowerName() As String
        Get
            Return sCoBorrowerName
        End Get
        Set(ByVal value As String)
            sCoBorrowerName = value
        End Set
    End Property

    Public Property CoBorrowerSocialSecurityNumber() As String
        Get
            Return sCoBorrowerSocialSecurityNumber
        End Get
        Set(ByVal value As String)
            sCoBorrowerSocialSecurityNumber = value
        End Set
    End Property

    Public Property CoBorrowerDoB() As String
        Get
            Return dCoBorrowerDoB
        End Get
        Set(ByVal value As String)
            dCoBorrowerDoB = value
        End Set
    End Property

    Public Property CoBorrowerHomePhoneNumber() As String
        Get
            Return sCoBorrowerHomePhoneNumber
        End Get
        Set(ByVal value As String)
            sCoBorrowerHomePhoneNumber = value
        End Set
    End Property

    Public Property CoBorrowerCellPhoneNumber() As String
        Get
            Return sCoBorrowerCellPhoneNumber
        End Get
        Set(ByVal value As String)
            sCoBorrowerCellPhoneNumber = value
        End Set
    End Property

    'Income
    Public Property GrossIncome() As Double

        Get
            Return iGrossIncome
        End Get
        Set(ByVal value As Double)
            iGrossIncome = value
        End Set
    End Property

    Public Property NetIncome() As Double

        Get
            Return iNetIncome
        End Get
        Set(ByVal value As Double)
            iNetIncome = value
        End Set
    End Property

    Public Property SocialSecurityIncome() As Double
        Get
            Return iSocialSecurityIncome
        End Get
        Set(ByVal value As Double)
            iSocialSecurityIncome = value
        End Set
    End Property

    Public Property OtherAnnuities() As Double
        Get
            Return iOtherAnnuities
        End Get
        Set(ByVal value As Double)
            iOtherAnnuities = value
        End Set
    End Property

    Public Property TipsCommissionIncome() As Double
        Get
            Return iTipsCommissionIncome
        End Get
        Set(ByVal value As Double)
            iTipsCommissionIncome = value
        End Set
    End Property

    Public Property RentsReceived() As Double
        Get
            Return iRentsReceived
        End Get
        Set(ByVal value As Double)
            iRentsReceived = value
        End Set
    End Property

    Public Property UnemploymentIncome() As Double
        Get
            Return iUnemploymentIncome
        End Get
        Set(ByVal value As Double)
            iUnemploymentIncome = value
        End Set
    End Property

    Public Property FoodStampIncome() As Double
        Get
            Return iFoodStampIncome
        End Get
        Set(ByVal value As Double)
            iFoodStampIncome = value
        End Set
    End Property

    Public Property OtherIncome() As Double
        Get
            Return iOtherIncome
        End Get
        Set(ByVal value As Double)
            iOtherIncome = value
        End Set
    End Property

    Public Property AlimonyIncome() As Double
        Get
            Return iAlimonyIncome
        End Get
        Set(ByVal value As Double)
            iAlimonyIncome = value
        End Set
    End Property

    ' Co Income
    Public Property CoGrossIncome() As Double

        Get
            Return iCoGrossIncome
        End Get
        Set(ByVal value As Double)
            iCoGrossIncome = value
        End Set
    End Property

    Public Property CoNetIncome() As Double

        Get
            Return iCoNetIncome
        End Get
        Set(ByVal value As Double)
            iCoNetIncome = value
        End Set
    End Property

    Public Property CoSocialSecurityIncome() As Double
        Get
            Return iCoSocialSecurityIncome
        End Get
        Set(ByVal value As Double)
            iCoSocialSecurityIncome = value
        End Set
    End Property

    Public Property CoOtherAnnuities() As Double
        Get
            Return iCoOtherAnnuities
        End Get
        Set(ByVal value As Double)
            iCoOtherAnnuities = value
        End Set
    End Property

    Public Property CoTipsCommissionIncome() As Double
        Get
            Return iCoTipsCommissionIncome
        End Get
        Set(ByVal value As Double)
            iCoTipsCommissionIncome = value
        End Set
    End Property

    Public Property CoRentsReceived() As Double
        Get
            Return iCoRentsReceived
        End Get
        Set(ByVal value As Double)
            iCoRentsReceived = value
        End Set
    End Property

    Public Property CoUnemploymentIncome() As Double
        Get
            Return iCoUnemploymentIncome
        End Get
        Set(ByVal value As Double)
            iCoUnemploymentIncome = value
        End Set
    End Property

    Public Property CoFoodStampIncome() As Double
        Get
            Return iCoFoodStampIncome
        End Get
        Set(ByVal value As Double)
            iCoFoodStampIncome = value
        End Set
    End Property

    Public Property CoOtherIncome() As Double
        Get
            Return iCoOtherIncome
        End Get
        Set(ByVal value As Double)
            iCoOtherIncome = value
        End Set
    End Property

    Public Property CoAlimonyIncome() As Double
        Get
            Return iCoAlimonyIncome
        End Get
        Set(ByVal value As Double)
            iCoAlimonyIncome = value
        End Set
    End Property


    'Assets
    Public Property CheckingAccount1() As Double
        Get
            Return iCheckingAccount1
        End Get
        Set(ByVal value As Double)
            iCheckingAccount1 = value
        End Set
    End Property

    Public Property CheckingAccount2() As Double
        Get
            Return iCheckingAccount2
        End Get
        Set(ByVal value As Double)
            iCheckingAccount2 = value
        End Set
    End Property

    Public Property SavingMarket() As Double
        Get
            Return iSavingMarket
        End Get
        Set(ByVal value As Double)
            iSavingMarket = value
        End Set
    End Property

    Public Property Cd() As Double
        Get
            Return iCd
        End Get
        Set(ByVal value As Double)
            iCd = value
        End Set
    End Property

    Public Property Stock() As Double
        Get
            Return iStock
        End Get
        Set(ByVal value As Double)
            iStock = value
        End Set
    End Property

    Public Property CashOnHand() As Double
        Get
            Return iCashOnHand
        End Get
        Set(ByVal value As Double)
            iCashOnHand = value
        End Set
    End Property

    Public Property OtherRealEstate() As Double
        Get
            Return iOtherRealEstate
        End Get
        Set(ByVal value As Double)
            iOtherRealEstate = value
        End Set
    End Property

    'Property Expenses
    Public Property Mortgage() As Double
        Get
            Return iMortgage
        End Get
        Set(ByVal value As Double)
            iMortgage = value
        End Set
    End Property

    Public Property PropertyTax() As Double
        Get
            Return iPropertyTax
        End Get
        Set(ByVal value As Double)
            iPropertyTax = value
        End Set
    End Property

    Public Property HomeownersInsurance() As Double
        Get
            Return iHomeownersInsurance
        End Get
        Set(ByVal value As Double)
            iHomeownersInsurance = value
        End Set
    End Property

    Public Property AssociationFees() As Double
        Get
            Return iAssociationFees
        End Get
        Set(ByVal value As Double)
            iAssociationFees = value
        End Set
    End Property

    ''' <summary>
    ''' Boolean view of the Double field bSecondMortgage; the property carries no payment amount,
    ''' which is held by SecondMortagePayment.
    ''' </summary>
    Public Property SecondMortgage() As Boolean
        Get
            ' Only an exact 0.0 reads as False; any other value, such as the -1.0 stored for True
            ' or a leftover 350.0, reads as True.
            If (bSecondMortgage = 0) Then ' Not having a second mortgage.
                Return False
            End If
            ' Reached for every non-zero value.
            Return True
        End Get
        Set(ByVal value As Boolean)
            ' VB converts the Boolean to Double here: True becomes -1.0 and False becomes 0.0, and
            ' the getter then maps these back to True and False.
            bSecondMortgage = value
        End Set
    End Property
    'monthly credit debt
    Public Property CreditPayment() As Double
        Get
            Return iCreditPayment
        End Get
        Set(ByVal value As Double)
            iCreditPayment = value
        End Set
    End Property

    Public Property AutoPayment() As Double
        Get
            Return iAutoPayment
        End Get
        Set(ByVal value As Double)
            iAutoPayment = value
        End Set
    End Property

    Public Property SecuredDebts() As Double
        Get
            Return iSecuredDebts
        End Get
        Set(ByVal value As Double)
            iSecuredDebts = value
        End Set
    End Property

    'monthly utility and expenses
    Public Property GasolineBill() As Double
        Get
            Return iGasolineBill
        End Get
        Set(ByVal value As Double)
            iGasolineBill = value
        End Set
    End Property

    Public Property ElectricityBill() As Double
        Get
            Return iElectricityBill
        End Get
        Set(ByVal value As Double)
            iElectricityBill = value
        End Set
    End Property

    Public Property WaterSewageBill() As Double
        Get
            Return iWaterSewageBill
        End Get
        Set(ByVal value As Double)
            iWaterSewageBill = value
        End Set
    End Property

    Public Property CellPhoneBill() As Double
        Get
            Return iCellPhoneBill
        End Get
        Set(ByVal value As Double)
            iCellPhoneBill = value
        End Set
    End Property

    Public Property NaturalGasBill() As Double
        Get
            Return iNaturalGasBill
        End Get
        Set(ByVal value As Double)
            iNaturalGasBill = value
        End Set
    End Property

    Public Property Bundle() As Boolean
        Get
            ' Reads True on a fresh object, since bBundle starts True.
            Return bBundle
        End Get
        Set(ByVal value As Boolean)
            bBundle = value
        End Set
    End Property

    Public Property BundleBill() As Double
        Get
            Return iBundleBill
        End Get
        Set(ByVal value As Double)
            iBundleBill = value
        End Set
    End Property

    Public Property InternetBill() As Double
        Get
            Return iInternetBill
        End Get
        Set(ByVal value As Double)
            iInternetBill = value
        End Set
    End Property

    Public Property PhoneBill() As Double
        Get
            Return iPhoneBill
        End Get
        Set(ByVal value As Double)
            iPhoneBill = value
        End Set
    End Property

    Public Property TVBill() As Double
        Get
            Return iTVBill
        End Get
        Set(ByVal value As Double)
            iTVBill = value
        End Set
    End Property

    Public Property HealthInsurance() As Double
        Get
            Return iHealthInsurance
        End Get
        Set(ByVal value As Double)
            iHealthInsurance = value
        End Set
    End Property

    Public Property LifeInsurance() As Double
        Get
            Return iLifeInsurance
        End Get
        Set(ByVal value As Double)
            iLifeInsurance = value
        End Set
    End Property

    Public Property Medication() As Double
        Get
            Return iMedication
        End Get
        Set(ByVal value As Double)
            iMedication = value
        End Set
    End Property

    Public Property ChildCare() As Double
        Get
            Return iChildCare
        End Get
        Set(ByVal value As Double)
            iChildCare = value
        End Set
    End Property

    Public Property Groceries() As Double
        Get
            Return iGroceries
        End Get
        Set(ByVal value As Double)
            iGroceries = value
        End Set
    End Property

    Public Property OtherExpenses() As Double
        Get
            Return iOtherExpenses
        End Get
        Set(ByVal value As Double)
            iOtherExpenses = value
        End Set
    End Property

    'Qualifying hardship box
    Public Property HouseholdIncomeReduced() As Boolean
        Get
            Return bHouseholdIncomeReduced
        End Get
        Set(ByVal value As Boolean)
            bHouseholdIncomeReduced = value
        End Set
    End Property

    Public Property ExcessiveMonthlyDebt() As Boolean
        Get
            Return bExcessiveMonthlyDebt
        End Get
        Set(ByVal value As Boolean)
            bExcessiveMonthlyDebt = value
        End Set
    End Property

    Public Property IncreasedExpenses() As Boolean
        Get
            Return bIncreasedExpenses
        End Get
        Set(ByVal value As Boolean)
            bIncreasedExpenses = value
        End Set
    End Property

    Public Property CashReservesDepleted() As Boolean
        Get
            Return bCashReservesDepleted
        End Get
        Set(ByVal value As Boolean)
            bCashReservesDepleted = value
        End Set
    End Property

    'bankruptcy info
    Public Property Chapter7() As Boolean

        Get
            Return bChapter7
        End Get
        Set(ByVal value As Boolean)
            bChapter7 = value
        End Set
    End Property

    Public Property Chapter13() As Boolean

        Get
            Return bChapter13
        End Get
        Set(ByVal value As Boolean)
            bChapter13 = value
        End Set
    End Property

    Public Property FilingDate() As String

        Get
            Return dFilingDate
        End Get
        Set(ByVal value As String)
            dFilingDate = value
        End Set
    End Property

    Public Property CaseNumber() As String
        Get
            Return sCaseNumber
        End Get
        Set(ByVal value As String)
            sCaseNumber = value
        End Set
    End Property

    Public Property BankruptcyDischargeTrue() As Boolean
        Get
            Return bBankruptcyDischargeTrue
        End Get
        Set(ByVal value As Boolean)
            bBankruptcyDischargeTrue = value
        End Set
    End Property

    Public Property BankruptcyDischargeFalse() As Boolean
        Get
            Return bBankruptcyDischargeFalse
        End Get
        Set(ByVal value As Boolean)
            bBankruptcyDischargeFalse = value
        End Set
    End Property

    'property information
    Public Property HazardIdo() As Boolean
        Get
            Return bHazardIdo
        End Get
        Set(ByVal value As Boolean)
            bHazardIdo = value
        End Set
    End Property

    Public Property HazardLender() As Boolean
        Get
            Return bHazardLender
        End Get
        Set(ByVal value As Boolean)
            bHazardLender = value
        End Set
    End Property

    Public Property HazardHOA() As Boolean
        Get
            Return bHazardHOA
        End Get
        Set(ByVal value As Boolean)
            bHazardHOA = value
        End Set
    End Property

    Public Property PolicyCurrent() As Boolean
        Get
            Return bPolicyCurrent
        End Get
        Set(ByVal value As Boolean)
            bPolicyCurrent = value
        End Set
    End Property

    Public Property PolicyNotCurrent() As Boolean
        Get
            Return bPolicyNotCurrent
        End Get
        Set(ByVal value As Boolean)
            bPolicyNotCurrent = value
        End Set
    End Property

    Public Property InsuranceCompany() As String
        Get
            Return sInsuranceCompany
        End Get
        Set(ByVal value As String)
            sInsuranceCompany = value
        End Set
    End Property

    Public Property InsurancePhoneNumber() As String
        Get
            Return sInsurancePhoneNumber
        End Get
        Set(ByVal value As String)
            sInsurancePhoneNumber = value
        End Set
    End Property

    Public Property PropertyForSale() As Boolean
        Get
            Return bPropertyForSale
        End Get
        Set(ByVal value As Boolean)
            bPropertyForSale = value
        End Set
    End Property

    Public Property PropertyNotForSale() As Boolean
        Get
            Return bPropertyNotForSale
        End Get
        Set(ByVal value As Boolean)
            bPropertyNotForSale = value
        End Set
    End Property

    Public Property OfferRecieved() As Boolean
        Get
            Return bOfferRecieved
        End Get
        Set(ByVal value As Boolean)
            bOfferRecieved = value
        End Set
    End Property

    Public Property OfferNotRecieved() As Boolean
        Get
            Return bOfferNotRecieved
        End Get
        Set(ByVal value As Boolean)
            bOfferNotRecieved = value
        End Set
    End Property

    Public Property OfferDate() As String
        Get
            Return dOfferDate
        End Get
        Set(ByVal value As String)
            dOfferDate = value
        End Set
    End Property

    Public Property OfferAmount() As Double
        Get
            Return iOfferAmount
        End Get
        Set(ByVal value As Double)
            iOfferAmount = value
        End Set
    End Property

    Public Property AgentName() As String
        Get
            Return sAgentName
        End Get
        Set(ByVal value As String)
            sAgentName = value
        End Set
    End Property

    Public Property AgentNumber() As String
        Get
            ' Reads the field sAgentsNumber; the property and field names differ by one letter.
            Return sAgentsNumber
        End Get
        Set(ByVal value As String)
            sAgentsNumber = value
        End Set
    End Property

    Public Property ForSaleByOwner() As Boolean
        Get
            Return bForSaleByOwner
        End Get
        Set(ByVal value As Boolean)
            bForSaleByOwner = value
        End Set
    End Property

    Public Property NotForSaleByOwner() As Boolean
        Get
            Return bNotForSaleByOwner
        End Get
        Set(ByVal value As Boolean)
            bNotForSaleByOwner = value
        End Set
    End Property

    Public Property CreditCounseling() As Boolean
        Get
            Return bCreditCounseling
        End Get
        Set(ByVal value As Boolean)
            bCreditCounseling = value
        End Set
    End Property

    Public Property NotCreditCounseling() As Boolean
        Get
            Return bNotCreditCounseling
        End Get
        Set(ByVal value As Boolean)
            bNotCreditCounseling = value
        End Set
    End Property

    Public Property CounselorName() As String
        Get
            Return sCounselorName
        End Get
        Set(ByVal value As String)
            sCounselorName = value
        End Set
    End Property

    Public Property AgencyName() As String
        Get
            Return sAgencyName
        End Get
        Set(ByVal value As String)
            sAgencyName = value
        End Set
    End Property

    Public Property CounselorNumber() As String
        Get
            Return sCounselorNumber
        End Get
        Set(ByVal value As String)
            sCounselorNumber = value
        End Set
    End Property

    Public Property CounselorEmail() As String
        Get
            Return sCounselorEmail
        End Get
        Set(ByVal value As String)
            sCounselorEmail = value
        End Set
    End Property

    Public Property EstateIdo() As Boolean
        Get
            Return bEstateIdo
        End Get
        Set(ByVal value As Boolean)
            bEstateIdo = value
        End Set
    End Property

    Public Property EstateLender() As Boolean
        Get
            Return bEstateLender
        End Get
        Set(ByVal value As Boolean)
            bEstateLender = value
        End Set
    End Property

    Public Property EstateHOA() As Boolean
        Get
            Return bEstateHOA
        End Get
        Set(ByVal value As Boolean)
            bEstateHOA = value
        End Set
    End Property

    Public Property TaxesCurrent() As Boolean
        Get
            Return bTaxesCurrent
        End Get
        Set(ByVal value As Boolean)
            bTaxesCurrent = value
        End Set
    End Property

    Public Property TaxesNotCurrent() As Boolean
        Get
            Return bTaxesNotCurrent
        End Get
        Set(ByVal value As Boolean)
            bTaxesNotCurrent = value
        End Set
    End Property

    Public Property HOAfeeYes() As Boolean
        Get
            Return bHOAfeeYes
        End Get
        Set(ByVal value As Boolean)
            bHOAfeeYes = value
        End Set
    End Property

    Public Property HOAfeeNo() As Boolean
        Get
            Return bHOAfeeNo
        End Get
        Set(ByVal value As Boolean)
            bHOAfeeNo = value
        End Set
    End Property

    Public Property HOAfee() As Double
        Get
            Return iHOAfee
        End Get
        Set(ByVal value As Double)
            iHOAfee = value
        End Set
    End Property

    Public Property HOAPaidTo() As String
        Get
            Return sHOAPaidTo
        End Get
        Set(ByVal value As String)
            sHOAPaidTo = value
        End Set
    End Property

    'Lien Information
    Public Property Lien() As Boolean

        Get
            ' Reads the Boolean field sLien, whose s prefix does not match its type.
            Return sLien
        End Get
        Set(ByVal value As Boolean)
            sLien = value
        End Set
    End Property

    Public Property LienHolderName1() As String
        Get
            Return sLienHolderName1
        End Get
        Set(ByVal value As String)
            sLienHolderName1 = value
        End Set
    End Property

    Public Property LienHolderName2() As String
        Get
            Return sLienHolderName2
        End Get
        Set(ByVal value As String)
            sLienHolderName2 = value
        End Set
    End Property

    Public Property LienBalance1() As String
        Get
            ' Returns the balance as text; no numeric conversion happens in this class.
            Return sLienBalance1
        End Get
        Set(ByVal value As String)
            sLienBalance1 = value
        End Set
    End Property

    Public Property LienBalance2() As String
        Get
            Return sLienBalance2
        End Get
        Set(ByVal value As String)
            sLienBalance2 = value
        End Set
    End Property

    Public Property LienPhoneNumber1() As String
        Get
            Return sLienPhoneNumber1
        End Get
        Set(ByVal value As String)
            sLienPhoneNumber1 = value
        End Set
    End Property

    Public Property LienPhoneNumber2() As String
        Get
            Return sLienPhoneNumber2
        End Get
        Set(ByVal value As String)
            sLienPhoneNumber2 = value
        End Set
    End Property

    Public Property LienLoanNumber1() As String
        Get
            Return sLienLoanNumber1
        End Get
        Set(ByVal value As String)
            sLienLoanNumber1 = value
        End Set
    End Property

    Public Property LienLoanNumber2() As String
        Get
            Return sLienLoanNumber2
        End Get
        Set(ByVal value As String)
            sLienLoanNumber2 = value
        End Set
    End Property

    'Other
    Public Property OtherHardship() As Boolean

        Get
            Return bOtherHardship
        End Get
        Set(ByVal value As Boolean)
            bOtherHardship = value
        End Set
    End Property
    'Taxes
    Public Property TaxType() As String
        Get
            Return sTaxType
        End Get
        Set(ByVal value As String)
            sTaxType = value
        End Set
    End Property
    'Second Mortgage
    Public Property SecondMortagePayment() As Double
        Get
            ' The property name is spelled SecondMortagePayment; callers must use that spelling to
            ' reach iSecondMortgagePayment.
            Return iSecondMortgagePayment
        End Get
        Set(ByVal value As Double)
            iSecondMortgagePayment = value
        End Set
    End Property
    'Mailing
    Public Property MailingCheck() As Boolean
        Get
            Return bMailingCheck
        End Get
        Set(ByVal value As Boolean)
            bMailingCheck = value
        End Set
    End Property
    'Secured monthlydebts
    Public Property SecuredMonthly() As Boolean
        Get
            Return bSecuredMonthly
        End Get
        Set(ByVal value As Boolean)
            bSecuredMonthly = value
        End Set
    End Property

    'Hardship info
    Public Property Opening() As String
        Get
            ' Returns the free-text answer as stored.
            Return sOpening
        End Get
        Set(ByVal value As String)
            sOpening = value
        End Set
    End Property

    Public Property Reason() As String
        Get
            Return sReason
        End Get
        Set(ByVal value As String)
            sReason = value
        End Set
    End Property

    Public Property Improve() As String
        Get
            Return sImprove
        End Get
        Set(ByVal value As String)
            sImprove = value
        End Set
    End Property

    Public Property Help() As String
        Get
            Return sHelp
        End Get
        Set(ByVal value As String)
            sHelp = value
        End Set
    End Property

    'hardship addons
    Public Property AutoInsurance() As Double
        Get
            ' Reads the Double field sAutoInsurance.
            Return sAutoInsurance
        End Get
        Set(ByVal value As Double)
            sAutoInsurance = value
        End Set
    End Property

    Public Property HardshipStart() As String
        Get
            Return sHardshipStart
        End Get
        Set(ByVal value As String)
            sHardshipStart = value
        End Set
    End Property

    ' Decide the Term
    Public Property ShortTerm() As Boolean
        Get
            Return bShortTerm
        End Get
        Set(ByVal value As Boolean)
            bShortTerm = value
        End Set
    End Property

    Public Property MediumTerm() As Boolean
        Get
            Return bMediumTerm
        End Get
        Set(ByVal value As Boolean)
            bMediumTerm = value
        End Set
    End Property

    Public Property LongTerm() As Boolean
        Get
            Return bLongTerm
        End Get
        Set(ByVal value As Boolean)
            bLongTerm = value
        End Set
    End Property

    Public Property Unemployment() As Boolean
        Get
            ' A Boolean reason flag, distinct from the UnemploymentIncome amount; the two names
            ' are similar but they share no field.
            Return bUnemploymentChck
        End Get
        Set(ByVal value As Boolean)
            bUnemploymentChck = value
        End Set
    End Property

    Public Property Underemployment() As Boolean
        Get
            Return bUnderemploymentChck
        End Get
        Set(ByVal value As Boolean)
            bUnderemploymentChck = value
        End Set
    End Property

    Public Property IncomeReduc() As Boolean
        Get
            ' Reads bIncomeReducChck, which is separate from the HouseholdIncomeReduced flag;
            ' setting one does not affect the other.
            Return bIncomeReducChck
        End Get
        Set(ByVal value As Boolean)
            bIncomeReducChck = value
        End Set
    End Property

    Public Property Divorce() As Boolean
        Get
            Return bDivorceChck
        End Get
        Set(ByVal value As Boolean)
            bDivorceChck = value
        End Set
    End Property

    Public Property DeathofEarner() As Boolean
        Get
            Return bDeathofEarner
        End Get
        Set(ByVal value As Boolean)
            bDeathofEarner = value
        End Set
    End Property

    Public Property Disability() As Boolean
        Get
            Return bDisabilityChck
        End Get
        Set(ByVal value As Boolean)
            bDisabilityChck = value
        End Set
    End Property

    Public Property Disaster() As Boolean
        Get
            Return bDisasterChck
        End Get
        Set(ByVal value As Boolean)
            bDisasterChck = value
        End Set
    End Property

    Public Property Transfer() As Boolean
        Get
            Return bTransferChck
        End Get
        Set(ByVal value As Boolean)
            bTransferChck = value
        End Set
    End Property

    Public Property BusinessFail() As Boolean
        Get
            Return bBusinessFail
        End Get
        Set(ByVal value As Boolean)
            bBusinessFail = value
        End Set
    End Property

    Public Property ListingDate() As String
        Get
            ' Returns the listing date text from dlisting as stored.
            Return dlisting
        End Get
        Set(ByVal value As String)
            dlisting = value
        End Set
    End Property

    Public Property OtherAsset() As Double
        Get
            ' Reads the Double field sOtherAsset, which is separate from OtherRealEstate and the
            ' other asset fields.
            Return sOtherAsset
        End Get
        Set(ByVal value As Double)
            sOtherAsset = value
        End Set
    End Property
End Class
