' Copies the current user's saved budget and income figures from CurrentUser.User into this form's
' text boxes, so the form shows those values again. Each amount is passed through FormatCurrency,
' which renders it in the current culture's currency style (for example 1234.5 becomes "$1,234.50"
' under en-US). The listing date is the only value assigned as it stands, without that formatting.
' BackFillFields reads CurrentUser.User on every line, so that object must already hold the user's
' data before the method is called.
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Partial Public Class MortgageReduction2011
    Inherits System.Windows.Forms.Form

    Private Function BackFillFields() As Object
        ' Each assignment replaces the box's whole text; any value a user typed into these boxes
        ' before the call is overwritten.
        MortgagePaymenttb.Text = FormatCurrency(CurrentUser.User.Mortgage)
        PropertTaxPaymenttb.Text = FormatCurrency(CurrentUser.User.PropertyTax)
        HomeownerInsurancePaymenttb.Text = FormatCurrency(CurrentUser.User.HomeownersInsurance)
        HomeownerAssociationtb.Text = FormatCurrency(CurrentUser.User.AssociationFees)
        ' The property name SecondMortagePayment is spelled this way on the user object and must
        ' be kept as written.
        SecondMortgagetb.Text = FormatCurrency(CurrentUser.User.SecondMortagePayment)
        '2. Secured Debts:
        AutoPaymenttxt.Text = FormatCurrency(CurrentUser.User.AutoPayment)
        CreditCardPaymentstxt.Text = FormatCurrency(CurrentUser.User.CreditPayment)
        OtherSecuredDebtstxt.Text = FormatCurrency(CurrentUser.User.SecuredDebts)
        ' From here on the household expense and utility boxes are filled in the same way, one box
        ' per user property.
        HealthInsurancetxt.Text = FormatCurrency(CurrentUser.User.HealthInsurance)
        AutoInstxt.Text = FormatCurrency(CurrentUser.User.AutoInsurance)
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

        ' Some box names differ from their source: OtherIncometxt shows OtherAnnuities,
        ' WelfareIncometxt shows FoodStampIncome, and InvestmentIncometxt shows OtherIncome.
        GrossIncometxt.Text = FormatCurrency(CurrentUser.User.GrossIncome)
        NetIncometxt.Text = FormatCurrency(CurrentUser.User.NetIncome)
        SocialIncometxt.Text = FormatCurrency(CurrentUser.User.SocialSecurityIncome)
        OtherIncometxt.Text = FormatCurrency(CurrentUser.User.OtherAnnuities)
        TipsIncometxt.Text = FormatCurrency(CurrentUser.User.TipsCommissionIncome)
        RentsReceivedtxt.Text = FormatCurrency(CurrentUser.User.RentsReceived)
        UnemploymentIncometxt.Text = FormatCurrency(CurrentUser.User.UnemploymentIncome)
        WelfareIncometxt.Text = FormatCurrency(CurrentUser.User.FoodStampIncome)
        InvestmentIncometxt.Text = FormatCurrency(CurrentUser.User.OtherIncome)
        AlimonyIncometxt.Text = FormatCurrency(CurrentUser.User.AlimonyIncome)
        ' The Co-prefixed boxes follow the same pattern from the Co-prefixed properties, but
        ' CoChildSupport shows CoAlimonyIncome.
        CoGrossIncometxt.Text = FormatCurrency(CurrentUser.User.CoGrossIncome)
        CoNetIncometxt.Text = FormatCurrency(CurrentUser.User.CoNetIncome)
        CoSocialtxt.Text = FormatCurrency(CurrentUser.User.CoSocialSecurityIncome)
        CoOthertxt.Text = FormatCurrency(CurrentUser.User.CoOtherAnnuities)
        CoTipstxt.Text = FormatCurrency(CurrentUser.User.CoTipsCommissionIncome)
        CoRentsReceived.Text = FormatCurrency(CurrentUser.User.CoRentsReceived)
        CoUnemployment.Text = FormatCurrency(CurrentUser.User.CoUnemploymentIncome)
        CoWelfare.Text = FormatCurrency(CurrentUser.User.CoFoodStampIncome)
        CoInvestmenttxt.Text = FormatCurrency(CurrentUser.User.CoOtherIncome)
        CoChildSupport.Text = FormatCurrency(CurrentUser.User.CoAlimonyIncome)
        ' Listing Sheet
        Listingtxtbx.Text = CurrentUser.User.ListingDate
        ' The result is always 0, so a caller learns nothing from the return value.
        Return 0
    End Function
End Class
