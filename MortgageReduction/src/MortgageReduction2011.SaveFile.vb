' Builds a one-line text record of the current applicant's answers and some screen state, and
' starts loading such data back. Save reads the answers from CurrentUser.User, turns groups of
' Boolean flags into words such as "Keep", "Renter" or "Not Current", and joins them with the raw
' values into one '#'-separated string that it returns to its caller. Typed text goes through
' Field so its '#' and '%' characters cannot break the field layout. Besides the answers, the
' record also holds Instance.CurrentPage, Instance.CarLocation and whether AxWindowsMediaPlayer1
' is visible, so it keeps the user's place in the form as well. LoadOut runs the other way by
' calling LoadIntoObject and then LoadPerson.
Partial Public Class MortgageReduction2011
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads CurrentUser.User at call time, so it records whatever the form has pushed into it by
    ''' then; it changes no state itself.
    ''' </summary>
    Public Function Save()

        ' Every local starts as "", so a question whose flags are all unset still fills its slot
        ' in the record as an empty field.
        Dim _Keep As String = ""
        Dim _House As String = ""
        Dim _Residence As String = ""
        Dim _Bankruptcy As String = ""
        Dim _Chapter As String = ""
        Dim _Discharge As String = ""
        Dim _CoBorrower As String = ""
        Dim _CreditCounseling As String = ""
        Dim _HazardInsurance As String = ""
        Dim _HIPolicy As String = ""
        Dim _EstateInsurance As String = ""
        Dim _PastDueTaxes As String = ""
        Dim _HOA As String = ""
        Dim _Lien As String = ""
        Dim _ForSale As String = ""
        Dim _Offer As String = ""
        Dim _ForSaleByOwner As String = ""
        Dim _Bundle As String = ""
        Dim _MailingCheck As String = ""
        Dim _SecondMortgage As String = ""
        Dim _SecondMortgageMonthly As String = ""
        Dim _ShortTerm As String = ""
        Dim _MediumTerm As String = ""
        Dim _LongTerm As String = ""
        Dim _Unemployment As String = ""
        Dim _Underemployment As String = ""
        Dim _IncomeReduction As String = ""
        Dim _Divorce As String = ""
        Dim _DeathOfEarner As String = ""
        Dim _Disability As String = ""
        Dim _Disaster As String = ""
        Dim _Transfer As String = ""
        Dim _BusinessFail As String = ""

        ' Single-flag answers like this one always come out as "True" or "False", never empty.
        If CurrentUser.User.MailingCheck = False Then _MailingCheck = "False" Else _MailingCheck = "True"
        ' In groups of separate flags, each later If overwrites the earlier one. If both
        ' SellThisProperty and KeepThisProperty are set, the result is "Keep"; if neither is set,
        ' the field stays "".
        If CurrentUser.User.SellThisProperty = True Then _Keep = "Sell"
        If CurrentUser.User.KeepThisProperty = True Then _Keep = "Keep"
        ' The precedence here is Investment over Second over Primary. For example,
        ' PrimaryResidence and Investment both set gives "Investment".
        If CurrentUser.User.PrimaryResidence = True Then _House = "Primary"
        If CurrentUser.User.SecondHome = True Then _House = "Second"
        If CurrentUser.User.Investment = True Then _House = "Investment"
        ' Vacant is checked last, so it wins over Renter and Owner when more than one flag is set.
        If CurrentUser.User.OwnerOccupied = True Then _Residence = "Owner"
        If CurrentUser.User.RenterOccupied = True Then _Residence = "Renter"
        If CurrentUser.User.Vacant = True Then _Residence = "Vacant"
        ' Only the single Bankruptcy flag is tested here, unlike Chapter and Discharge below. Each
        ' of those comes from its own pair of flags and stays "" when neither flag of the pair is
        ' set.
        If CurrentUser.User.Bankruptcy = True Then _Bankruptcy = "True" Else If CurrentUser.User.Bankruptcy = False Then _Bankruptcy = "False"
        ' Chapter7 is tested after Chapter13, so it wins if both are set.
        If CurrentUser.User.Chapter13 = True Then _Chapter = "Chapter13"
        If CurrentUser.User.Chapter7 = True Then _Chapter = "Chapter7"
        ' The "False" flag is tested second, so it wins when both discharge flags are set.
        If CurrentUser.User.BankruptcyDischargeTrue = True Then _Discharge = "True"
        If CurrentUser.User.BankruptcyDischargeFalse = True Then _Discharge = "False"
        If CurrentUser.User.CoBorrower = True Then _CoBorrower = "True" Else _CoBorrower = "False"
        ' Hazard precedence is HOA over Lender over Ido. For example, HazardHOA and HazardLender
        ' both set gives "HOA".
        If CurrentUser.User.HazardIdo = True Then _HazardInsurance = "Ido"
        If CurrentUser.User.HazardLender = True Then _HazardInsurance = "Lender"
        If CurrentUser.User.HazardHOA = True Then _HazardInsurance = "HOA"
        ' "Not Current" keeps its space. Only '#' separates fields, so the space is harmless in
        ' the record.
        If CurrentUser.User.PolicyCurrent = True Then _HIPolicy = "Current"
        If CurrentUser.User.PolicyNotCurrent = True Then _HIPolicy = "Not Current"
        ' Estate checks run in a different order from the hazard checks, so precedence is Lender
        ' over Ido over HOA. With EstateHOA and EstateLender both set, the result is "Lender",
        ' while the same pair on the hazard side gives "HOA".
        If CurrentUser.User.EstateHOA = True Then _EstateInsurance = "HOA"
        If CurrentUser.User.EstateIdo = True Then _EstateInsurance = "Ido"
        If CurrentUser.User.EstateLender = True Then _EstateInsurance = "Lender"
        ' Not Current is tested last and wins if both tax flags are set.
        If CurrentUser.User.TaxesCurrent = True Then _PastDueTaxes = "Current"
        If CurrentUser.User.TaxesNotCurrent = True Then _PastDueTaxes = "Not Current"
        ' "False" wins when both HOA fee flags are set, and the field stays "" when neither is
        ' set.
        If CurrentUser.User.HOAfeeYes = True Then _HOA = "True"
        If CurrentUser.User.HOAfeeNo = True Then _HOA = "False"
        If CurrentUser.User.Lien = True Then _Lien = "True" Else _Lien = "False"
        If CurrentUser.User.CreditCounseling = True Then _CreditCounseling = "True" Else If CurrentUser.User.NotCreditCounseling = True Then _CreditCounseling = "False"
        If CurrentUser.User.PropertyForSale = True Then _ForSale = "True" Else If CurrentUser.User.PropertyNotForSale = True Then _ForSale = "False"
        If CurrentUser.User.OfferRecieved = True Then _Offer = "True" Else If CurrentUser.User.OfferNotRecieved = True Then _Offer = "False"
        If CurrentUser.User.ForSaleByOwner = True Then _ForSaleByOwner = "True" Else If CurrentUser.User.NotForSaleByOwner = True Then _ForSaleByOwner = "False"
        ' The test is written on False here, but the outcome matches the other single-flag lines:
        ' "False" or "True", never empty.
        If CurrentUser.User.Bundle = False Then _Bundle = "False" Else _Bundle = "True"
        ' The SecondMortgageMonthly field takes its value from the SecuredMonthly flag.
        If CurrentUser.User.SecuredMonthly = True Then _SecondMortgageMonthly = "True" Else _SecondMortgageMonthly = "False"
        If CurrentUser.User.SecondMortgage = True Then _SecondMortgage = "True" Else _SecondMortgage = "False"
        ' Hardship length and cause flags, from here through BusinessFail, are each always "True"
        ' or "False". They form the last thirteen fields of the record, in this order.
        If CurrentUser.User.ShortTerm = True Then _ShortTerm = "True" Else _ShortTerm = "False"
        If CurrentUser.User.MediumTerm = True Then _MediumTerm = "True" Else _MediumTerm = "False"
        If CurrentUser.User.LongTerm = True Then _LongTerm = "True" Else _LongTerm = "False"
        If CurrentUser.User.Unemployment = True Then _Unemployment = "True" Else _Unemployment = "False"
        If CurrentUser.User.Underemployment = True Then _Underemployment = "True" Else _Underemployment = "False"
        If CurrentUser.User.IncomeReduc = True Then _IncomeReduction = "True" Else _IncomeReduction = "False"
        If CurrentUser.User.Divorce = True Then _Divorce = "True" Else _Divorce = "False"
        If CurrentUser.User.DeathofEarner = True Then _DeathOfEarner = "True" Else _DeathOfEarner = "False"
        If CurrentUser.User.Disability = True Then _Disability = "True" Else _Disability = "False"
        If CurrentUser.User.Disaster = True Then _Disaster = "True" Else _Disaster = "False"
        If CurrentUser.User.Transfer = True Then _Transfer = "True" Else _Transfer = "False"
        If CurrentUser.User.BusinessFail = True Then _BusinessFail = "True" Else _BusinessFail = "False"

        ' The record is one string with '#' between fields, and only position tells the fields
        ' apart. Adding, removing or reordering a term here moves every later field, so any reader
        ' of saved records must change with it. Empty values still take their slot, so "a##b" is
        ' three fields with an empty middle one. Typed text goes through Field, so a '#' in it,
        ' such as "12 Main St #4", stays inside its own field.
        Dim _Data As String = Field(CurrentUser.User.LoanId) & "#" & Field(CurrentUser.User.Lender) & "#" & CurrentUser.User.MortgageBalance & "#" & Field(CurrentUser.User.PropertyAddress) & "#" & Field(CurrentUser.User.MailingAddress) & "#" & Field(CurrentUser.User.EmailAddress) & "#" & _MailingCheck & "#" & CurrentUser.User.CheckingAccount1 & "#" & CurrentUser.User.CheckingAccount2 & "#" & CurrentUser.User.SavingMarket & "#" & CurrentUser.User.Cd & "#" & CurrentUser.User.Stock & "#" & CurrentUser.User.CashOnHand & "#" & CurrentUser.User.OtherRealEstate & "#" & CurrentUser.User.GrossIncome & "#" & CurrentUser.User.NetIncome & "#" & CurrentUser.User.SocialSecurityIncome & "#" & CurrentUser.User.OtherAnnuities & "#" & CurrentUser.User.TipsCommissionIncome & "#" & CurrentUser.User.RentsReceived & "#" & CurrentUser.User.UnemploymentIncome & "#" & CurrentUser.User.FoodStampIncome & "#" & CurrentUser.User.OtherIncome & "#" & CurrentUser.User.AlimonyIncome & "#" & _Keep & "#" & _House & "#" & _Residence & "#" & _Bankruptcy & "#" & CurrentUser.User.Residents & "#" & _Chapter & "#" & Field(CurrentUser.User.FilingDate) & "#" & Field(CurrentUser.User.CaseNumber) & "#" & _Discharge & "#" & Field(CurrentUser.User.CoBorrowerName) & "#" & Field(CurrentUser.User.CoBorrowerSocialSecurityNumber) & "#" & Field(CurrentUser.User.CoBorrowerDoB) & "#" & Field(CurrentUser.User.CoBorrowerHomePhoneNumber) & "#" & Field(CurrentUser.User.CoBorrowerCellPhoneNumber) & "#" & Field(CurrentUser.User.Name) & "#" & Field(CurrentUser.User.SocialSecurityNumber) & "#" & Field(CurrentUser.User.DoB) & "#" & Field(CurrentUser.User.HomePhoneNumber) & "#" & Field(CurrentUser.User.CellPhoneNumber) & "#" & _CoBorrower & "#" & CurrentUser.User.HealthInsurance & "#" & CurrentUser.User.LifeInsurance & "#" & CurrentUser.User.Medication & "#" & CurrentUser.User.ChildCare & "#" & CurrentUser.User.Groceries & "#" & CurrentUser.User.OtherExpenses & "#" & _HazardInsurance & "#" & _HIPolicy & "#" & Field(CurrentUser.User.InsuranceCompany) & "#" & Field(CurrentUser.User.InsurancePhoneNumber) & "#" & _EstateInsurance & "#" & _PastDueTaxes & "#" & _HOA & "#" & CurrentUser.User.HOAfee & "#" & Field(CurrentUser.User.HOAPaidTo) & "#" & _Lien & "#" & Field(CurrentUser.User.LienHolderName1) & "#" & Field(CurrentUser.User.LienHolderName2) & "#" & Field(CurrentUser.User.LienBalance1) & "#" & Field(CurrentUser.User.LienBalance2) & "#" & Field(CurrentUser.User.LienPhoneNumber1) & "#" & Field(CurrentUser.User.LienPhoneNumber2) & "#" & Field(CurrentUser.User.LienLoanNumber1) & "#" & Field(CurrentUser.User.LienLoanNumber2) & "#" & _CreditCounseling & "#" & Field(CurrentUser.User.CounselorName) & "#" & Field(CurrentUser.User.AgencyName) & "#" & Field(CurrentUser.User.CounselorNumber) & "#" & Field(CurrentUser.User.CounselorEmail) & "#" & _ForSale & "#" & _Offer & "#" & _ForSaleByOwner & "#" & Field(CurrentUser.User.OfferDate) & "#" & CurrentUser.User.OfferAmount & "#" & Field(CurrentUser.User.AgentName) & "#" & Field(CurrentUser.User.AgentNumber) & "#" & CurrentUser.User.CoGrossIncome & "#" & CurrentUser.User.CoNetIncome & "#" & CurrentUser.User.CoSocialSecurityIncome & "#" & CurrentUser.User.CoOtherAnnuities & "#" & CurrentUser.User.CoTipsCommissionIncome & "#" & CurrentUser.User.CoRentsReceived & "#" & CurrentUser.User.CoUnemploymentIncome & "#" & CurrentUser.User.CoFoodStampIncome & "#" & CurrentUser.User.CoOtherIncome & "#" & CurrentUser.User.CoAlimonyIncome & "#" & _Bundle & "#" & CurrentUser.User.GasolineBill & "#" & CurrentUser.User.ElectricityBill & "#" & CurrentUser.User.WaterSewageBill & "#" & CurrentUser.User.NaturalGasBill & "#" & CurrentUser.User.CellPhoneBill & "#" & CurrentUser.User.BundleBill & "#" & CurrentUser.User.InternetBill & "#" & CurrentUser.User.TVBill & "#" & CurrentUser.User.PhoneBill & "#" & _SecondMortgageMonthly & "#" & CurrentUser.User.AutoPayment & "#" & CurrentUser.User.CreditPayment & "#" & CurrentUser.User.SecuredDebts & "#" & CurrentUser.User.TaxType & "#" & _SecondMortgage & "#" & CurrentUser.User.Mortgage & "#" & CurrentUser.User.PropertyTax & "#" & CurrentUser.User.HomeownersInsurance & "#" & CurrentUser.User.AssociationFees & "#" & CurrentUser.User.SecondMortagePayment & "#" & CurrentUser.User.HouseholdIncomeReduced & "#" & CurrentUser.User.ExcessiveMonthlyDebt & "#" & CurrentUser.User.IncreasedExpenses & "#" & CurrentUser.User.CashReservesDepleted & "#" & CurrentUser.User.OtherHardship & "#" & Instance.CurrentPage & "#" & Instance.CarLocation & "#" & AxWindowsMediaPlayer1.Visible.ToString & "#" & CurrentUser.User.AutoInsurance & "#" & CurrentUser.User.OtherAsset & "#" & Field(CurrentUser.User.HardshipStart) & "#" & _ShortTerm & "#" & _MediumTerm & "#" & _LongTerm & "#" & _Unemployment & "#" & _Underemployment & "#" & _IncomeReduction & "#" & _Divorce & "#" & _DeathOfEarner & "#" & _Disability & "#" & _Disaster & "#" & _Transfer & "#" & _BusinessFail
        ' The string is handed back to the caller unwritten, so where it is stored is up to the
        ' caller.
        Return _Data
    End Function
    ''' <summary>
    ''' Typed text as the record holds it: '#' is written "%23", and '%' itself "%25", so a '#'
    ''' cannot end the field. LoadIntoObject turns them back.
    ''' </summary>
    Private Shared Function Field(ByVal value As String) As String
        ' '%' is escaped before '#'. That way the "%23" produced for a '#' is not escaped again.
        ' For example, "50%#" becomes "50%25" and then "50%25%23". In the reverse order, '#' would
        ' become "%23" and then "%2523".
        Return Replace(Replace(value, "%", "%25"), "#", "%23")
    End Function
    ''' <summary>
    ''' Calls LoadIntoObject and then LoadPerson in a fixed order, so LoadPerson sees whatever state
    ''' LoadIntoObject leaves behind. Swapping the two calls changes what LoadPerson works from.
    ''' </summary>
    Public Sub LoadOut()
        LoadIntoObject()
        LoadPerson()
    End Sub
End Class
