' Computes a household budget on the form. FillFields copies the current user's stored figures
' into the Final text boxes as currency strings, and the calculation functions read those strings
' back through implicit conversion to Double. CashFlow drives the evaluation: it subtracts
' LiabilityCalc's total from IncomeCalc, writes the result to CashFlowFinaltxt, and then calls
' TraditionalCalc, which reads that same box, so the write must come first. CashFlow also passes a
' housing total and IncomeCalcGross to LoanModCalc. FillFields must run before any sum, because a
' box holding empty or non-numeric text makes the conversion throw.
Imports iTextSharp.text
Imports iTextSharp.text.pdf



Partial Public Class MortgageReduction2011
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sums every borrower income box, and adds the co-borrower boxes only when
    ''' CurrentUser.User.CoBorrower is True. FillFields fills the co-borrower boxes either way, so
    ''' this flag alone decides whether they count.
    ''' </summary>
    Private Function IncomeCalcGross()
        Dim GrossIncome As Double
        If CurrentUser.User.CoBorrower = False Then
            GrossIncome = GrossIncomeFinaltxt.Text
            GrossIncome += SocialIncomeFinaltxt.Text
            GrossIncome += OtherFinaltxt.Text
            GrossIncome += CommissionFinaltxt.Text
            GrossIncome += RentalIncomeFinaltxt.Text
            GrossIncome += UnemploymentIncomeFinaltxt.Text
            GrossIncome += WelfareIncomeFinaltxt.Text
            GrossIncome += RetirementIncomeFinaltxt.Text
            GrossIncome += ChildSupportFinaltxt.Text

        Else
            GrossIncome = GrossIncomeFinaltxt.Text
            GrossIncome += SocialIncomeFinaltxt.Text
            GrossIncome += OtherFinaltxt.Text
            GrossIncome += CommissionFinaltxt.Text
            GrossIncome += RentalIncomeFinaltxt.Text
            GrossIncome += UnemploymentIncomeFinaltxt.Text
            GrossIncome += WelfareIncomeFinaltxt.Text
            GrossIncome += RetirementIncomeFinaltxt.Text
            GrossIncome += ChildSupportFinaltxt.Text

            ' Example: borrower boxes totalling 4,000 and co-borrower boxes totalling 2,500 give
            ' 6,500. With CoBorrower False, the same form returns 4,000.
            GrossIncome += CoGrossIncomeFinaltxt.Text
            GrossIncome += CoSocialIncomeFinaltxt.Text
            GrossIncome += CoOtherFinaltxt.Text
            GrossIncome += CoCommissionFinaltxt.Text
            GrossIncome += CoRentalIncometxt.Text
            GrossIncome += CoUnemploymentFinaltxt.Text
            GrossIncome += CoWelfareIncomeFinaltxt.Text

            GrossIncome += CoRetirementIncometxt.Text
            GrossIncome += CoChildSupportFinaltxt.Text

        End If
        Return GrossIncome
    End Function

    ''' <summary>
    ''' Adds every monthly expense box and also writes the total into LiabilitiesFinaltxt, so
    ''' calling it updates the display as a side effect. The property tax, insurance and
    ''' second-mortgage boxes are always added; FillFields sets them to 0 when they do not apply,
    ''' which keeps them out of the total.
    ''' </summary>
    Private Function LiabilityCalc()

        Dim Liability As Double
        ' CDbl on the first operand forces numeric addition, because a plus sign between two
        ' Strings would concatenate them. Each later += converts its text to Double because the
        ' target is a Double.
        Liability = CDbl(AutoPaymentFinaltxt.Text) + (CreditFinaltxt.Text)
        Liability += SecuredDebtsFinaltxt.Text
        Liability += GasolineFinaltxt.Text
        Liability += ElectricityFinaltxt.Text
        Liability += NaturalGasFinaltxt.Text
        Liability += WaterFinaltxt.Text
        Liability += CellPhoneFinaltxt.Text
        Liability += MortgagePaymentFinal.Text
        Liability += AssociationFinaltxt.Text
        Liability += PropertyTaxFinaltxt.Text
        Liability += InsuranceFinaltxt.Text
        Liability += OtherFinalExpense.Text
        Liability += SecondMortgageFinaltxt.Text
        ' Bundle True counts only the bundle box, and False counts the three separate services.
        ' FillFields also zeroes whichever side is unused, so a service cannot be counted twice.
        If CurrentUser.User.Bundle = True Then
            Liability += BundleFinaltxt.Text
        Else
            Liability += InternetFinaltxt.Text
            Liability += HomePhoneFinaltxt.Text
            Liability += TelevisionFinaltxt.Text
        End If
        Liability += HealthInsuranceFinaltxt.Text
        Liability += Finalautoins.Text
        Liability += LifeInsuranceFinaltxt.Text
        Liability += MedicationsFinaltxt.Text
        Liability += ChildCareFinaltxt.Text
        Liability += GroceryFinaltxt.Text
        LiabilitiesFinaltxt.Text = Liability
        Return Liability
    End Function

    ''' <summary>
    ''' Classifies the cash flow already written to CashFlowFinaltxt, colours TraditionalBox and
    ''' returns Yes, Maybe or No. From 0 up to but not including 301 is Yes. Above -200 and below 0,
    ''' or 301 through 380, is Maybe. Everything else is No, including exactly -200 and anything
    ''' over 380. Example: 120 gives Yes, 350 gives Maybe, and -250 gives No.
    ''' </summary>
    Private Function TraditionalCalc()
        Dim Traditional As Double = CashFlowFinaltxt.Text
        If Traditional >= 0 And Traditional < 301 Then
            TraditionalBox.BackColor = Color.Green
            Return "Yes"
        ElseIf Traditional < 0 And Traditional > -200 Then
            TraditionalBox.BackColor = Color.Yellow
            Return "Maybe"
        ElseIf Traditional >= 301 And Traditional <= 380 Then
            TraditionalBox.BackColor = Color.Yellow
            Return "Maybe"
        Else
            TraditionalBox.BackColor = Color.Red
            Return "No"
        End If

    End Function

    ''' <summary>
    ''' Cash flow is IncomeCalc minus LiabilityCalc, and calling LiabilityCalc also refreshes
    ''' LiabilitiesFinaltxt. A result of exactly zero is treated like a negative one and gets the
    ''' red box.
    ''' </summary>
    Private Function CashFlow()
        Dim CashFlowInt As Double = IncomeCalc() - LiabilityCalc()
        If CashFlowInt > 0 Then
            CashFlowBox.BackColor = Color.Green
            CashFlowFinaltxt.Text = CashFlowInt
        Else
            CashFlowBox.BackColor = Color.Red
            CashFlowFinaltxt.Text = CashFlowInt

        End If
        ' This must follow the write to CashFlowFinaltxt, since TraditionalCalc parses that box. A
        ' cash flow of exactly 0 therefore shows a red CashFlowBox but a green Yes here.
        Traditionaltxt.Text = TraditionalCalc()

        ' The housing figure for LoanModCalc comes from the stored user record, not the text
        ' boxes. It therefore includes property tax and insurance even when FillFields zeroed
        ' those boxes for the TaxType.
        Dim LoanMod As Double = CurrentUser.User.Mortgage
        LoanMod += CurrentUser.User.HomeownersInsurance
        LoanMod += CurrentUser.User.PropertyTax
        LoanModCalc(LoanMod, IncomeCalcGross(), CurrentUser.User.MortgageBalance)
        Return CashFlowInt
    End Function

    ''' <summary>
    ''' Returns 31 percent of combined gross income; for example, 5,000 of gross income gives 1,550.
    ''' </summary>
    Private Function ThirtyOnePercent()
        Dim IncomeGross As Double = IncomeCalcGross()
        Dim ThirtyOne As Double = IncomeGross * 0.31
        Return ThirtyOne

    End Function

    ''' <summary>
    ''' Loads every budget box from CurrentUser.User as currency text, which the sums later parse
    ''' back. It also decides which optional boxes are enabled or visible, and each disabled or
    ''' hidden cost box is set to 0 so LiabilityCalc can add it unconditionally.
    ''' </summary>
    Public Sub FillFields()
        AutoPaymentFinaltxt.Text = FormatCurrency(CurrentUser.User.AutoPayment)
        CreditFinaltxt.Text = FormatCurrency(CurrentUser.User.CreditPayment)
        SecuredDebtsFinaltxt.Text = FormatCurrency(CurrentUser.User.SecuredDebts)
        GasolineFinaltxt.Text = FormatCurrency(CurrentUser.User.GasolineBill)
        ElectricityFinaltxt.Text = FormatCurrency(CurrentUser.User.ElectricityBill)
        NaturalGasFinaltxt.Text = FormatCurrency(CurrentUser.User.NaturalGasBill)
        WaterFinaltxt.Text = FormatCurrency(CurrentUser.User.WaterSewageBill)
        CellPhoneFinaltxt.Text = FormatCurrency(CurrentUser.User.CellPhoneBill)
        OtherFinalExpense.Text = FormatCurrency(CurrentUser.User.OtherExpenses)
        MortgagePaymentFinal.Text = FormatCurrency(CurrentUser.User.Mortgage)
        AssociationFinaltxt.Text = FormatCurrency(CurrentUser.User.AssociationFees)
        ' For each TaxType that names a cost as included, that box is disabled and set to 0, so
        ' LiabilityCalc adds nothing for it. A TaxType that matches no case leaves both boxes as
        ' they were.
        Select Case CurrentUser.User.TaxType
            Case "BothIncluded"
                PropertyTaxFinaltxt.Enabled = False
                PropertyTaxFinaltxt.Text = FormatCurrency(0)
                InsuranceFinaltxt.Enabled = False
                InsuranceFinaltxt.Text = FormatCurrency(0)



            Case "PropertyIncluded"
                PropertyTaxFinaltxt.Enabled = False
                PropertyTaxFinaltxt.Text = FormatCurrency(0)

                InsuranceFinaltxt.Enabled = True
                InsuranceFinaltxt.Text = FormatCurrency(CurrentUser.User.HomeownersInsurance)
            Case "InsuranceIncluded"
                PropertyTaxFinaltxt.Enabled = True
                PropertyTaxFinaltxt.Text = FormatCurrency(CurrentUser.User.PropertyTax)
                InsuranceFinaltxt.Enabled = False
                InsuranceFinaltxt.Text = FormatCurrency(0)
            Case "NotIncluded"
                InsuranceFinaltxt.Enabled = True
                InsuranceFinaltxt.Text = FormatCurrency(CurrentUser.User.HomeownersInsurance)
                PropertyTaxFinaltxt.Enabled = True
                PropertyTaxFinaltxt.Text = FormatCurrency(CurrentUser.User.PropertyTax)
        End Select

        ' Without a second mortgage the box is hidden and set to 0 rather than left empty, because
        ' LiabilityCalc always adds it and an empty string cannot convert.
        If CurrentUser.User.SecondMortgage = True Then
            SecondMortgageFinallbl.Visible = True
            SecondMortgageFinaltxt.Visible = True

            SecondMortgageFinaltxt.Text = FormatCurrency(CurrentUser.User.SecondMortagePayment)
        Else
            SecondMortgageFinallbl.Visible = False
            SecondMortgageFinaltxt.Visible = False

            SecondMortgageFinaltxt.Text = FormatCurrency(0)
        End If

        ' The unused side is disabled and zeroed instead of left with the stored bills, so
        ' switching Bundle between loads cannot leave stale amounts in the boxes.
        If CurrentUser.User.Bundle = True Then
            BundleFinaltxt.Text = FormatCurrency(CurrentUser.User.BundleBill)
            BundleFinallbl.Enabled = True
            BundleFinaltxt.Enabled = True

            InternetFinallbl.Enabled = False
            InternetFinaltxt.Enabled = False
            InternetFinaltxt.Text = FormatCurrency(0)

            HomePhoneFinallbl.Enabled = False
            HomePhoneFinaltxt.Enabled = False
            HomePhoneFinaltxt.Text = FormatCurrency(0)

            TelevisionFinallbl.Enabled = False
            TelevisionFinaltxt.Enabled = False
            TelevisionFinaltxt.Text = FormatCurrency(0)

        Else
            BundleFinaltxt.Enabled = False
            BundleFinallbl.Enabled = False


            InternetFinallbl.Enabled = True
            InternetFinaltxt.Enabled = True

            HomePhoneFinallbl.Enabled = True
            HomePhoneFinaltxt.Enabled = True

            TelevisionFinallbl.Enabled = True
            TelevisionFinaltxt.Enabled = True

            BundleFinaltxt.Text = FormatCurrency(0)
            InternetFinaltxt.Text = FormatCurrency(CurrentUser.User.InternetBill)
            HomePhoneFinaltxt.Text = FormatCurrency(CurrentUser.User.PhoneBill)
            TelevisionFinaltxt.Text = FormatCurrency(CurrentUser.User.TVBill)
        End If
        HealthInsuranceFinaltxt.Text = FormatCurrency(CurrentUser.User.HealthInsurance)
        Finalautoins.Text = FormatCurrency(CurrentUser.User.AutoInsurance)
        LifeInsuranceFinaltxt.Text = FormatCurrency(CurrentUser.User.LifeInsurance)
        MedicationsFinaltxt.Text = FormatCurrency(CurrentUser.User.Medication)
        ChildCareFinaltxt.Text = FormatCurrency(CurrentUser.User.ChildCare)
        GroceryFinaltxt.Text = FormatCurrency(CurrentUser.User.Groceries)
        GrossIncomeFinaltxt.Text = FormatCurrency(CurrentUser.User.GrossIncome)
        NetIncomeFinaltxt.Text = FormatCurrency(CurrentUser.User.NetIncome)
        SocialIncomeFinaltxt.Text = FormatCurrency(CurrentUser.User.SocialSecurityIncome)
        RetirementIncomeFinaltxt.Text = FormatCurrency(CurrentUser.User.OtherAnnuities)
        RentalIncomeFinaltxt.Text = FormatCurrency(CurrentUser.User.RentsReceived)
        ChildSupportFinaltxt.Text = FormatCurrency(CurrentUser.User.AlimonyIncome)
        CommissionFinaltxt.Text = FormatCurrency(CurrentUser.User.TipsCommissionIncome)
        WelfareIncomeFinaltxt.Text = FormatCurrency(CurrentUser.User.FoodStampIncome)
        UnemploymentIncomeFinaltxt.Text = FormatCurrency(CurrentUser.User.UnemploymentIncome)
        OtherFinaltxt.Text = FormatCurrency(CurrentUser.User.OtherIncome)

        ' Co-borrower income is filled whether or not there is a co-borrower; IncomeCalcGross
        ' decides whether it counts.
        CoGrossIncomeFinaltxt.Text = FormatCurrency(CurrentUser.User.CoGrossIncome)
        CoNetIncomeFinaltxt.Text = FormatCurrency(CurrentUser.User.CoNetIncome)
        CoSocialIncomeFinaltxt.Text = FormatCurrency(CurrentUser.User.CoSocialSecurityIncome)
        CoRetirementIncometxt.Text = FormatCurrency(CurrentUser.User.CoOtherAnnuities)
        CoRentalIncometxt.Text = FormatCurrency(CurrentUser.User.CoRentsReceived)
        CoChildSupportFinaltxt.Text = FormatCurrency(CurrentUser.User.CoAlimonyIncome)
        CoCommissionFinaltxt.Text = FormatCurrency(CurrentUser.User.CoTipsCommissionIncome)
        CoWelfareIncomeFinaltxt.Text = FormatCurrency(CurrentUser.User.CoFoodStampIncome)
        CoUnemploymentFinaltxt.Text = FormatCurrency(CurrentUser.User.CoUnemploymentIncome)
        CoOtherFinaltxt.Text = FormatCurrency(CurrentUser.User.CoOtherIncome)
        


    End Sub

    ''' <summary>
    ''' Saves the current text so the Leave handler can put it back if the edit is not numeric.
    ''' </summary>
    Private Sub Gasolinetxt_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gasolinetxt.Enter
        Instance.PreviousValue = Gasolinetxt.Text
    End Sub

    Private Sub Gasolinetxt_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gasolinetxt.Leave
        ' A non-numeric entry reverts to the value saved on Enter instead of reaching the sums.
        ' Instance.PreviousValue is shared by every field, and each field's Enter overwrites it.
        If IsNumeric(Gasolinetxt.Text) = True Then
            Gasolinetxt.Text = FormatCurrency(Gasolinetxt.Text)
        Else
            Gasolinetxt.Text = FormatCurrency(Instance.PreviousValue)
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim pdfassist As New PDFassist
        pdfassist.RMApdfTRANSFER()
    End Sub

    Private Sub Electricitytxt_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Electricitytxt.Enter
        Instance.PreviousValue = Electricitytxt.Text
    End Sub

    ''' <summary>
    ''' Follows the same revert rule as the gasoline box: numeric text is reformatted as currency,
    ''' and anything else is replaced by the value saved on Enter. Example: typing abc over $120.00
    ''' restores $120.00.
    ''' </summary>
    Private Sub Electricitytxt_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Electricitytxt.Leave
        If IsNumeric(Electricitytxt.Text) = True Then
            Electricitytxt.Text = FormatCurrency(Electricitytxt.Text)
        Else
            Electricitytxt.Text = FormatCurrency(Instance.PreviousValue)
        End If
    End Sub

    Private Sub WaterSewagetxt_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WaterSewagetxt.Enter
        Instance.PreviousValue = WaterSewagetxt.Text
    End Sub

    ''' <summary>
    ''' Numeric text is reformatted as currency; otherwise the text saved by WaterSewagetxt_Enter is
    ''' restored, provided no other field's Enter ran in between.
    ''' </summary>
    Private Sub WaterSewagetxt_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WaterSewagetxt.Leave
        If IsNumeric(WaterSewagetxt.Text) = True Then
            WaterSewagetxt.Text = FormatCurrency(WaterSewagetxt.Text)
        Else
            WaterSewagetxt.Text = FormatCurrency(Instance.PreviousValue)
        End If
    End Sub
End Class
