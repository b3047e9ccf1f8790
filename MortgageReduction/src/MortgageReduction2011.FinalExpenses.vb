' Keeps the form's expense boxes and the user profile in step, and supplies a fallback value for
' bad input. When an expense box loses focus, its text is reformatted as currency, or replaced by
' Instance.PreviousValue if it is not numeric. That text is parsed back with CDbl into the
' matching CurrentUser.User field, and then CashFlow runs. The income boxes feed the fallback: on
' entry, each copies its own numeric value into Instance.PreviousValue. So the fallback an expense
' box gets is whatever was last stored there, which in this file means the income box entered most
' recently.
Partial Public Class MortgageReduction2011
    Inherits System.Windows.Forms.Form

#Region "General Class Code"
    Private Sub GroceryFinaltxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroceryFinaltxt.Leave, ChildCareFinaltxt.Leave, MedicationsFinaltxt.Leave, LifeInsuranceFinaltxt.Leave, HealthInsuranceFinaltxt.Leave, HomePhoneFinaltxt.Leave, TelevisionFinaltxt.Leave, InternetFinaltxt.Leave, BundleFinaltxt.Leave, CellPhoneFinaltxt.Leave, WaterFinaltxt.Leave, NaturalGasFinaltxt.Leave, ElectricityFinaltxt.Leave, GasolineFinaltxt.Leave, SecuredDebtsFinaltxt.Leave, CreditFinaltxt.Leave, AutoPaymentFinaltxt.Leave
        ' Equals on a control compares references, so exactly one branch matches each of the 17
        ' boxes in the Handles list. Every handled box has its own branch, and the branch order
        ' has no effect on the result.
        If sender.Equals(WaterFinaltxt) Then
            If IsNumeric(WaterFinaltxt.Text) Then
                ' FormatCurrency rounds to two decimals and adds the culture's symbol and
                ' grouping. For example, "1200" becomes "$1,200.00" and "12.349" becomes "$12.35".
                WaterFinaltxt.Text = FormatCurrency(WaterFinaltxt.Text)
            Else
                ' Empty or non-numeric text fails IsNumeric, so the box shows Instance.PreviousValue
                ' instead and that value is saved. The income Enter handler is what sets
                ' Instance.PreviousValue.
                WaterFinaltxt.Text = FormatCurrency(Instance.PreviousValue)
            End If
            ' Only 10 of the 17 branches hide the tip box and Tiptxt2 on leave. Television,
            ' secured debts, natural gas, internet, home phone, gasoline and child care leave them
            ' as they are.
            FinancialTipBox.Visible = False
            Tiptxt2.Visible = False
            ' The profile gets the formatted text read back by CDbl, not the raw input, so the
            ' stored value is the rounded one on screen. With "12.349" typed, the box and
            ' WaterSewageBill both end up at 12.35. CDbl must accept the currency text
            ' FormatCurrency produced under the same culture.
            CurrentUser.User.WaterSewageBill = CDbl(WaterFinaltxt.Text)
        ElseIf sender.Equals(TelevisionFinaltxt) Then
            If IsNumeric(TelevisionFinaltxt.Text) Then
                TelevisionFinaltxt.Text = FormatCurrency(TelevisionFinaltxt.Text)
            Else
                ' Each branch repeats the same three steps: format or fall back, optionally hide
                ' the tip, then store. A new expense box needs its own branch here and its name
                ' added to the Handles list.
                TelevisionFinaltxt.Text = FormatCurrency(Instance.PreviousValue)
            End If
            CurrentUser.User.TVBill = CDbl(TelevisionFinaltxt.Text)
        ElseIf sender.Equals(SecuredDebtsFinaltxt) Then
            If IsNumeric(SecuredDebtsFinaltxt.Text) Then
                SecuredDebtsFinaltxt.Text = FormatCurrency(SecuredDebtsFinaltxt.Text)
            Else
                SecuredDebtsFinaltxt.Text = FormatCurrency(Instance.PreviousValue)
            End If
            ' Secured debts follow the same format-then-store path as the bills. Nothing here
            ' checks sign or range, so a negative number such as "-50" passes IsNumeric and is
            ' stored as -50.
            CurrentUser.User.SecuredDebts = CDbl(SecuredDebtsFinaltxt.Text)
        ElseIf sender.Equals(NaturalGasFinaltxt) Then
            If IsNumeric(NaturalGasFinaltxt.Text) Then
                NaturalGasFinaltxt.Text = FormatCurrency(NaturalGasFinaltxt.Text)
            Else
                NaturalGasFinaltxt.Text = FormatCurrency(Instance.PreviousValue)
            End If
            CurrentUser.User.NaturalGasBill = CDbl(NaturalGasFinaltxt.Text)
        ElseIf sender.Equals(MedicationsFinaltxt) Then
            If IsNumeric(MedicationsFinaltxt.Text) Then
                MedicationsFinaltxt.Text = FormatCurrency(MedicationsFinaltxt.Text)
            Else
                MedicationsFinaltxt.Text = FormatCurrency(Instance.PreviousValue)
            End If
            FinancialTipBox.Visible = False
            Tiptxt2.Visible = False
            CurrentUser.User.Medication = CDbl(MedicationsFinaltxt.Text)
        ElseIf sender.Equals(BundleFinaltxt) Then
            If IsNumeric(BundleFinaltxt.Text) Then
                BundleFinaltxt.Text = FormatCurrency(BundleFinaltxt.Text)
            Else
                BundleFinaltxt.Text = FormatCurrency(Instance.PreviousValue)
            End If
            FinancialTipBox.Visible = False
            Tiptxt2.Visible = False
            CurrentUser.User.BundleBill = CDbl(BundleFinaltxt.Text)
        ElseIf sender.Equals(AutoPaymentFinaltxt) Then
            If IsNumeric(AutoPaymentFinaltxt.Text) Then
                AutoPaymentFinaltxt.Text = FormatCurrency(AutoPaymentFinaltxt.Text)
            Else
                AutoPaymentFinaltxt.Text = FormatCurrency(Instance.PreviousValue)
            End If
            FinancialTipBox.Visible = False
            Tiptxt2.Visible = False
            CurrentUser.User.AutoPayment = CDbl(AutoPaymentFinaltxt.Text)
        ElseIf sender.Equals(LifeInsuranceFinaltxt) Then
            If IsNumeric(LifeInsuranceFinaltxt.Text) Then
                LifeInsuranceFinaltxt.Text = FormatCurrency(LifeInsuranceFinaltxt.Text)
            Else
                LifeInsuranceFinaltxt.Text = FormatCurrency(Instance.PreviousValue)
            End If
            FinancialTipBox.Visible = False
            Tiptxt2.Visible = False
            CurrentUser.User.LifeInsurance = CDbl(LifeInsuranceFinaltxt.Text)
        ElseIf sender.Equals(InternetFinaltxt) Then
            If IsNumeric(InternetFinaltxt.Text) Then
                InternetFinaltxt.Text = FormatCurrency(InternetFinaltxt.Text)
            Else
                InternetFinaltxt.Text = FormatCurrency(Instance.PreviousValue)
            End If
            CurrentUser.User.InternetBill = CDbl(InternetFinaltxt.Text)
        ElseIf sender.Equals(HomePhoneFinaltxt) Then
            If IsNumeric(HomePhoneFinaltxt.Text) Then
                HomePhoneFinaltxt.Text = FormatCurrency(HomePhoneFinaltxt.Text)
            Else
                HomePhoneFinaltxt.Text = FormatCurrency(Instance.PreviousValue)
            End If
            ' The home phone box writes to PhoneBill, a separate field from CellPhoneBill,
            ' BundleBill and InternetBill, so each box updates only its own field.
            CurrentUser.User.PhoneBill = CDbl(HomePhoneFinaltxt.Text)

        ElseIf sender.Equals(HealthInsuranceFinaltxt) Then
            If IsNumeric(HealthInsuranceFinaltxt.Text) Then
                HealthInsuranceFinaltxt.Text = FormatCurrency(HealthInsuranceFinaltxt.Text)
            Else
                HealthInsuranceFinaltxt.Text = FormatCurrency(Instance.PreviousValue)
            End If
            FinancialTipBox.Visible = False
            Tiptxt2.Visible = False
            CurrentUser.User.HealthInsurance = CDbl(HealthInsuranceFinaltxt.Text)
        ElseIf sender.Equals(GroceryFinaltxt) Then
            If IsNumeric(GroceryFinaltxt.Text) Then
                GroceryFinaltxt.Text = FormatCurrency(GroceryFinaltxt.Text)
            Else
                GroceryFinaltxt.Text = FormatCurrency(Instance.PreviousValue)
            End If
            FinancialTipBox.Visible = False
            Tiptxt2.Visible = False
            CurrentUser.User.Groceries = CDbl(GroceryFinaltxt.Text)
        ElseIf sender.Equals(GasolineFinaltxt) Then
            If IsNumeric(GasolineFinaltxt.Text) Then
                GasolineFinaltxt.Text = FormatCurrency(GasolineFinaltxt.Text)
            Else
                GasolineFinaltxt.Text = FormatCurrency(Instance.PreviousValue)
            End If
            CurrentUser.User.GasolineBill = CDbl(GasolineFinaltxt.Text)
        ElseIf sender.Equals(ElectricityFinaltxt) Then
            If IsNumeric(ElectricityFinaltxt.Text) Then
                ElectricityFinaltxt.Text = FormatCurrency(ElectricityFinaltxt.Text)
            Else
                ElectricityFinaltxt.Text = FormatCurrency(Instance.PreviousValue)
            End If
            FinancialTipBox.Visible = False
            Tiptxt2.Visible = False
            CurrentUser.User.ElectricityBill = CDbl(ElectricityFinaltxt.Text)
        ElseIf sender.Equals(CreditFinaltxt) Then
            If IsNumeric(CreditFinaltxt.Text) Then
                CreditFinaltxt.Text = FormatCurrency(CreditFinaltxt.Text)
            Else
                CreditFinaltxt.Text = FormatCurrency(Instance.PreviousValue)
            End If
            FinancialTipBox.Visible = False
            Tiptxt2.Visible = False
            CurrentUser.User.CreditPayment = CDbl(CreditFinaltxt.Text)
        ElseIf sender.Equals(ChildCareFinaltxt) Then
            If IsNumeric(ChildCareFinaltxt.Text) Then
                ChildCareFinaltxt.Text = FormatCurrency(ChildCareFinaltxt.Text)
            Else
                ChildCareFinaltxt.Text = FormatCurrency(Instance.PreviousValue)
            End If
            ' The child care branch leaves the tip box and Tiptxt2 visible, like the television
            ' and gasoline branches.
            CurrentUser.User.ChildCare = CDbl(ChildCareFinaltxt.Text)
        ElseIf sender.Equals(CellPhoneFinaltxt) Then
            If IsNumeric(CellPhoneFinaltxt.Text) Then
                CellPhoneFinaltxt.Text = FormatCurrency(CellPhoneFinaltxt.Text)
            Else
                CellPhoneFinaltxt.Text = FormatCurrency(Instance.PreviousValue)
            End If
            FinancialTipBox.Visible = False
            Tiptxt2.Visible = False
            CurrentUser.User.CellPhoneBill = CDbl(CellPhoneFinaltxt.Text)
        End If
        ' CashFlow runs after the field has been stored, so it works from the new value. It runs
        ' on every Leave, even when the text did not change.
        CashFlow()
    End Sub
    ''' <summary>
    ''' Shared Enter handler for the 11 income boxes. It keeps the value shown on entry in
    ''' Instance.PreviousValue, which is the same value the expense Leave handler falls back to. Nothing
    ''' in this handler writes the income back to the profile.
    ''' </summary>
    Private Sub SocialIncomeFinaltxt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles RentsReceivedtxt.Enter, SocialIncomeFinaltxt.Enter, GrossIncomeFinaltxt.Enter, OtherFinaltxt.Enter, CommissionFinaltxt.Enter, ChildSupportFinaltxt.Enter, WelfareIncomeFinaltxt.Enter, UnemploymentIncomeFinaltxt.Enter, RentalIncomeFinaltxt.Enter, RetirementIncomeFinaltxt.Enter, NetIncomeFinaltxt.Enter
        If sender.Equals(WelfareIncomeFinaltxt) Then
            ' CDbl needs text it can read as a number, such as "$1,200.00". An empty box or any
            ' other text raises InvalidCastException before Instance.PreviousValue changes.
            Instance.PreviousValue = CDbl(WelfareIncomeFinaltxt.Text)
        ElseIf sender.Equals(UnemploymentIncomeFinaltxt) Then
            ' Every branch in this handler does the same thing: it parses the box's current text,
            ' which the user has not edited yet. A box that still shows "$0.00" sets the fallback
            ' to 0.
            Instance.PreviousValue = CDbl(UnemploymentIncomeFinaltxt.Text)
        ElseIf sender.Equals(SocialIncomeFinaltxt) Then
            Instance.PreviousValue = CDbl(SocialIncomeFinaltxt.Text)
        ElseIf sender.Equals(RentalIncomeFinaltxt) Then
            Instance.PreviousValue = CDbl(RentalIncomeFinaltxt.Text)
        ElseIf sender.Equals(RetirementIncomeFinaltxt) Then
            Instance.PreviousValue = CDbl(RetirementIncomeFinaltxt.Text)
        ElseIf sender.Equals(RentsReceivedtxt) Then
            ' RentsReceivedtxt and RentalIncomeFinaltxt are separate boxes. Each one sets the
            ' fallback only from its own text.
            Instance.PreviousValue = CDbl(RentsReceivedtxt.Text)
        ElseIf sender.Equals(OtherFinaltxt) Then
            Instance.PreviousValue = CDbl(OtherFinaltxt.Text)
        ElseIf sender.Equals(NetIncomeFinaltxt) Then
            ' A traced case: enter the net income box showing "$3,000.00", so PreviousValue
            ' becomes 3000. Then enter the grocery box, clear it and leave. The grocery box now
            ' shows "$3,000.00", and Groceries becomes 3000.
            Instance.PreviousValue = CDbl(NetIncomeFinaltxt.Text)
        ElseIf sender.Equals(GrossIncomeFinaltxt) Then
            Instance.PreviousValue = CDbl(GrossIncomeFinaltxt.Text)
        ElseIf sender.Equals(CommissionFinaltxt) Then
            Instance.PreviousValue = CDbl(CommissionFinaltxt.Text)
        ElseIf sender.Equals(ChildSupportFinaltxt) Then
            ' A sender that matches none of these branches leaves Instance.PreviousValue
            ' unchanged. In this handler, that cannot happen for any of the 11 boxes in its
            ' Handles list.
            Instance.PreviousValue = CDbl(ChildSupportFinaltxt.Text)
        End If
    End Sub
#End Region
End Class
