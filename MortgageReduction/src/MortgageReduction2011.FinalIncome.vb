' Formats the income text boxes of a mortgage form as currency and shows or hides groups of
' dependent controls. Enter handlers save a field's current text in the shared PreviousValue
' holder. Leave handlers keep numeric input, reformat it with FormatCurrency, and otherwise put
' back the saved text. That fallback is only right if the field's Enter ran before its Leave with
' no other field entered in between. The primary final-income Leave handler also copies each value
' into User and calls CashFlow; the co-borrower handlers only reformat the box and show or hide a
' shared tip panel.
Imports System.Data.SqlClient
Partial Public Class MortgageReduction2011
    Inherits System.Windows.Forms.Form
#Region "fincancial tab"

    Private Sub SocialIncomeFinaltxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles WelfareIncomeFinaltxt.Leave, UnemploymentIncomeFinaltxt.Leave, NetIncomeFinaltxt.Leave, GrossIncomeFinaltxt.Leave, SocialIncomeFinaltxt.Leave, RetirementIncomeFinaltxt.Leave, RentalIncomeFinaltxt.Leave, OtherFinaltxt.Leave, CommissionFinaltxt.Leave, ChildSupportFinaltxt.Leave
        ' Any text that IsNumeric accepts is kept and reformatted. Anything else, including an
        ' empty box, is replaced by the value held in PreviousValue, so clearing a field brings back
        ' that value rather than zero.
        If sender.Equals(WelfareIncomeFinaltxt) Then
            ' IsNumeric also accepts text that is already formatted, such as "$1,200.00" under an
            ' en-US culture, so leaving a field unchanged keeps its value; typing 1200 becomes
            ' "$1,200.00", since FormatCurrency uses the current culture and two decimal places by
            ' default.
            If IsNumeric(WelfareIncomeFinaltxt.Text) Then
                WelfareIncomeFinaltxt.Text = FormatCurrency(WelfareIncomeFinaltxt.Text)
            Else
                WelfareIncomeFinaltxt.Text = FormatCurrency((PreviousValue))
            End If
            ' User receives the reformatted currency text, symbol and separators included, because
            ' the assignment comes after the box is rewritten; this box feeds FoodStampIncome, not
            ' a property of the same name.
            User.FoodStampIncome = WelfareIncomeFinaltxt.Text
        ElseIf sender.Equals(UnemploymentIncomeFinaltxt) Then
            If IsNumeric(UnemploymentIncomeFinaltxt.Text) Then
                UnemploymentIncomeFinaltxt.Text = FormatCurrency(UnemploymentIncomeFinaltxt.Text)
            Else
                UnemploymentIncomeFinaltxt.Text = FormatCurrency((PreviousValue))
            End If
            ' The branch order does not matter for the result, since sender is one control and
            ' matches exactly one branch.
            User.UnemploymentIncome = UnemploymentIncomeFinaltxt.Text
        ElseIf sender.Equals(SocialIncomeFinaltxt) Then
            If IsNumeric(SocialIncomeFinaltxt.Text) Then
                SocialIncomeFinaltxt.Text = FormatCurrency(SocialIncomeFinaltxt.Text)
            Else
                SocialIncomeFinaltxt.Text = FormatCurrency((PreviousValue))
            End If
            User.SocialSecurityIncome = SocialIncomeFinaltxt.Text
        ElseIf sender.Equals(RetirementIncomeFinaltxt) Then
            If IsNumeric(RetirementIncomeFinaltxt.Text) Then
                RetirementIncomeFinaltxt.Text = FormatCurrency(RetirementIncomeFinaltxt.Text)
            Else
                RetirementIncomeFinaltxt.Text = FormatCurrency((PreviousValue))
            End If
            ' The retirement box is stored as OtherAnnuities, so renaming either side must keep
            ' this pairing.
            User.OtherAnnuities = RetirementIncomeFinaltxt.Text
        ElseIf sender.Equals(RentalIncomeFinaltxt) Then
            If IsNumeric(RentalIncomeFinaltxt.Text) Then
                RentalIncomeFinaltxt.Text = FormatCurrency(RentalIncomeFinaltxt.Text)
            Else
                RentalIncomeFinaltxt.Text = FormatCurrency((PreviousValue))
            End If
            ' The rental box maps to RentsReceived.
            User.RentsReceived = RentalIncomeFinaltxt.Text
        ElseIf sender.Equals(OtherFinaltxt) Then
            If IsNumeric(OtherFinaltxt.Text) Then
                OtherFinaltxt.Text = FormatCurrency(OtherFinaltxt.Text)
            Else
                OtherFinaltxt.Text = FormatCurrency((PreviousValue))
            End If
            User.OtherIncome = OtherFinaltxt.Text
        ElseIf sender.Equals(NetIncomeFinaltxt) Then
            If IsNumeric(NetIncomeFinaltxt.Text) Then
                NetIncomeFinaltxt.Text = FormatCurrency(NetIncomeFinaltxt.Text)
            Else
                NetIncomeFinaltxt.Text = FormatCurrency((PreviousValue))
            End If
            ' Net and gross income are stored as separate properties; nothing here checks that net
            ' does not exceed gross.
            User.NetIncome = NetIncomeFinaltxt.Text
        ElseIf sender.Equals(GrossIncomeFinaltxt) Then
            If IsNumeric(GrossIncomeFinaltxt.Text) Then
                GrossIncomeFinaltxt.Text = FormatCurrency(GrossIncomeFinaltxt.Text)
            Else
                GrossIncomeFinaltxt.Text = FormatCurrency((PreviousValue))
            End If
            User.GrossIncome = GrossIncomeFinaltxt.Text
        ElseIf sender.Equals(CommissionFinaltxt) Then
            If IsNumeric(CommissionFinaltxt.Text) Then
                CommissionFinaltxt.Text = FormatCurrency(CommissionFinaltxt.Text)
            Else
                CommissionFinaltxt.Text = FormatCurrency((PreviousValue))
            End If
            ' The commission box maps to TipsCommissionIncome.
            User.TipsCommissionIncome = CommissionFinaltxt.Text
        ElseIf sender.Equals(ChildSupportFinaltxt) Then
            If IsNumeric(ChildSupportFinaltxt.Text) Then
                ChildSupportFinaltxt.Text = FormatCurrency(ChildSupportFinaltxt.Text)
            Else
                ChildSupportFinaltxt.Text = FormatCurrency((PreviousValue))
            End If
            ' The child support box maps to AlimonyIncome.
            User.AlimonyIncome = ChildSupportFinaltxt.Text
        End If
        ' Runs on every leave of any of the ten boxes, even when the value did not change, and
        ' only after the User property for that box has been set.
        Me.CashFlow()
    End Sub
    ''' <summary>
    ''' Saves each co-borrower field's text in PreviousValue on entry, so the Leave handler can restore
    ''' it when the new input is not numeric. PreviousValue holds only one value, so it belongs to
    ''' whichever field was entered last. Five of the fields also open the tip panel.
    ''' </summary>
    Private Sub CoChildSupport_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CoWelfare.Enter, CoUnemployment.Enter, CoTipstxt.Enter, CoSocialtxt.Enter, CoRentsReceived.Enter, CoOthertxt.Enter, CoNetIncometxt.Enter, CoInvestmenttxt.Enter, CoGrossIncometxt.Enter, CoChildSupport.Enter
        ' Each branch compares sender with one control by reference; a control added to the
        ' Handles list without its own branch would leave PreviousValue holding the text of the
        ' field entered before it.
        If sender.Equals(CoWelfare) Then
            PreviousValue = CoWelfare.Text
        ElseIf sender.Equals(CoUnemployment) Then
            PreviousValue = CoUnemployment.Text
            ' All five tip fields share TipBox1 and tiptxt1, so the text is replaced on each entry
            ' and the panel always shows the tip of the last field entered.
            TipBox1.Visible = True
            tiptxt1.Visible = True
            tiptxt1.Text = "If unemployment is your only source of household income you will not receive a permanent modification from your lender."
            ' The short tips turn scroll bars off, while the long net and gross income tips use a
            ' vertical bar so the whole text can be read in the panel.
            tiptxt1.ScrollBars = RichTextBoxScrollBars.None
        ElseIf sender.Equals(CoTipstxt) Then
            PreviousValue = CoTipstxt.Text
        ElseIf sender.Equals(CoSocialtxt) Then
            PreviousValue = CoSocialtxt.Text
            TipBox1.Visible = True
            tiptxt1.Visible = True
            tiptxt1.Text = "You will need to provide your social security awards letter for income verification. You can You can obtain a letter one of two ways. (1) Go to your social security office with your id and request an awards letter. (2) Call and request the rewards letter which will then be mailed to you."
            tiptxt1.ScrollBars = RichTextBoxScrollBars.None
        ElseIf sender.Equals(CoRentsReceived) Then
            PreviousValue = CoRentsReceived.Text
        ElseIf sender.Equals(CoOthertxt) Then
            PreviousValue = CoOthertxt.Text
        ElseIf sender.Equals(CoNetIncometxt) Then
            PreviousValue = CoNetIncometxt.Text
            TipBox1.Visible = True
            tiptxt1.Visible = True
            tiptxt1.Text = "Your Net Income is the amount of money you earn after taxes. If you are being reviewed for a traditional modification by your lender, and they determine that you do not qualify for the government program (HAMP) your net income is included in their assessment when they determine whether or not your request for modification will be granted."
            tiptxt1.ScrollBars = RichTextBoxScrollBars.Vertical
        ElseIf sender.Equals(CoInvestmenttxt) Then
            PreviousValue = CoInvestmenttxt.Text
        ElseIf sender.Equals(CoGrossIncometxt) Then
            PreviousValue = CoGrossIncometxt.Text
            TipBox1.Visible = True
            tiptxt1.Visible = True
            ' The figures in this tip are fixed text, 2,500 x 0.31 = 775, and are not worked out
            ' from what is typed in the field.
            tiptxt1.Text = "Gross Income: is the amount of money you earn before taxes. If your lender determines that you qualify for the HAMP program, then thirty one percent (31%) of this gross income would become your monthly payment. Example, if your total household gross income is $2,500/month, then your new modified payment will be $775.00/month or (2,500 x 0.31)"
            tiptxt1.ScrollBars = RichTextBoxScrollBars.Vertical
        ElseIf sender.Equals(CoChildSupport) Then
            PreviousValue = CoChildSupport.Text
            TipBox1.Visible = True
            tiptxt1.Visible = True
            tiptxt1.Text = "For alimony you will be required to provide documents such as a divorce settlement confirming alimony. If you recieve child support you will need to provide court agreement or document."
            tiptxt1.ScrollBars = RichTextBoxScrollBars.None
        End If
    End Sub
    Private Sub CoChildSupport_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CoWelfare.Leave, CoUnemployment.Leave, CoTipstxt.Leave, CoSocialtxt.Leave, CoRentsReceived.Leave, CoOthertxt.Leave, CoNetIncometxt.Leave, CoInvestmenttxt.Leave, CoGrossIncometxt.Leave, CoChildSupport.Leave
        ' Unlike the primary final-income handler, this one does not write to User or call
        ' CashFlow, so co-borrower values here change only what the boxes display.
        If sender.Equals(CoWelfare) Then
            If IsNumeric(CoWelfare.Text) Then
                CoWelfare.Text = FormatCurrency(CoWelfare.Text)
            Else
                ' A non-numeric entry falls back to the text saved in PreviousValue when this field was
                ' entered.
                CoWelfare.Text = FormatCurrency((PreviousValue))
            End If
        ElseIf sender.Equals(CoUnemployment) Then
            If IsNumeric(CoUnemployment.Text) Then
                CoUnemployment.Text = FormatCurrency(CoUnemployment.Text)
            Else
                CoUnemployment.Text = FormatCurrency((PreviousValue))
            End If
            ' The panel is hidden only when leaving one of the five fields that showed it; leaving
            ' any other co-borrower field leaves it as it was.
            TipBox1.Visible = False
            tiptxt1.Visible = False
        ElseIf sender.Equals(CoTipstxt) Then
            If IsNumeric(CoTipstxt.Text) Then
                CoTipstxt.Text = FormatCurrency(CoTipstxt.Text)
            Else
                CoTipstxt.Text = FormatCurrency((PreviousValue))
            End If
        ElseIf sender.Equals(CoSocialtxt) Then
            If IsNumeric(CoSocialtxt.Text) Then
                CoSocialtxt.Text = FormatCurrency(CoSocialtxt.Text)
            Else
                CoSocialtxt.Text = FormatCurrency((PreviousValue))
            End If
            TipBox1.Visible = False
            tiptxt1.Visible = False
        ElseIf sender.Equals(CoRentsReceived) Then
            If IsNumeric(CoRentsReceived.Text) Then
                CoRentsReceived.Text = FormatCurrency(CoRentsReceived.Text)
            Else
                ' The rents box follows the same keep-or-restore rule as the other fields.
                CoRentsReceived.Text = FormatCurrency((PreviousValue))
            End If
        ElseIf sender.Equals(CoOthertxt) Then
            If IsNumeric(CoOthertxt.Text) Then
                CoOthertxt.Text = FormatCurrency(CoOthertxt.Text)
            Else
                CoOthertxt.Text = FormatCurrency((PreviousValue))
            End If
        ElseIf sender.Equals(CoNetIncometxt) Then
            If IsNumeric(CoNetIncometxt.Text) Then
                CoNetIncometxt.Text = FormatCurrency(CoNetIncometxt.Text)
            Else
                CoNetIncometxt.Text = FormatCurrency((PreviousValue))
            End If
            TipBox1.Visible = False
            tiptxt1.Visible = False
        ElseIf sender.Equals(CoInvestmenttxt) Then
            ' CoInvestmenttxt gets the same treatment, although its Enter branch shows no tip.
            If IsNumeric(CoInvestmenttxt.Text) Then
                CoInvestmenttxt.Text = FormatCurrency(CoInvestmenttxt.Text)
            Else
                CoInvestmenttxt.Text = FormatCurrency((PreviousValue))
            End If
        ElseIf sender.Equals(CoGrossIncometxt) Then
            If IsNumeric(CoGrossIncometxt.Text) Then
                CoGrossIncometxt.Text = FormatCurrency(CoGrossIncometxt.Text)
            Else
                CoGrossIncometxt.Text = FormatCurrency((PreviousValue))
            End If
            TipBox1.Visible = False
            tiptxt1.Visible = False
        ElseIf sender.Equals(CoChildSupport) Then
            If IsNumeric(CoChildSupport.Text) Then
                CoChildSupport.Text = FormatCurrency(CoChildSupport.Text)
            Else
                CoChildSupport.Text = FormatCurrency((PreviousValue))
            End If
            TipBox1.Visible = False
            tiptxt1.Visible = False
        End If
    End Sub
    Private Sub PropertyForSale_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PropertyForSale.CheckedChanged
        ' Both branches set the same twelve controls, so a control added to one branch must be
        ' added to the other to stay in step; hiding the controls does not clear what was typed in
        ' them.
        If PropertyForSale.Checked Then
            listinglbl.Visible = True
            Listingtxtbx.Visible = True
            OfferBox.Visible = True
            OfferDatelbl.Visible = True
            OfferDate.Visible = True
            OfferAmount.Visible = True
            OfferAmountlbl.Visible = True
            AgentName.Visible = True
            AgentNamelbl.Visible = True
            AgentNumber.Visible = True
            AgentNumberlbl.Visible = True
            ForSaleBox.Visible = True
        Else
            listinglbl.Visible = False
            Listingtxtbx.Visible = False
            OfferBox.Visible = False
            OfferDatelbl.Visible = False
            OfferDate.Visible = False
            OfferAmount.Visible = False
            OfferAmountlbl.Visible = False
            AgentName.Visible = False
            AgentNamelbl.Visible = False
            AgentNumber.Visible = False
            AgentNumberlbl.Visible = False
            ForSaleBox.Visible = False
        End If
    End Sub
    Private Sub HOAfeeYes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HOAfeeYes.CheckedChanged
        ' Only the paid-to box and its label depend on this check box; unchecking hides them but
        ' keeps their text.
        If HOAfeeYes.Checked Then
            HOAPaidTo.Visible = True
            HOApaidtolbl.Visible = True
        Else
            HOAPaidTo.Visible = False
            HOApaidtolbl.Visible = False
        End If
    End Sub
    'credit counseling
    Private Sub CreditCouselingContacted_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreditCouselingContacted.CheckedChanged
        ' The eight counselor and agency controls appear and disappear together, and their
        ' contents stay when they are hidden.
        If CreditCouselingContacted.Checked Then
            CounselorName.Visible = True
            CounselorNamelbl.Visible = True
            AgencyName.Visible = True
            AgencyNamelbl.Visible = True
            CounselorNumber.Visible = True
            CounselorNumberlbl.Visible = True
            CounselorEmail.Visible = True
            CounselorEmaillbl.Visible = True
        Else
            CounselorName.Visible = False
            CounselorNamelbl.Visible = False
            AgencyName.Visible = False
            AgencyNamelbl.Visible = False
            CounselorNumber.Visible = False
            CounselorNumberlbl.Visible = False
            CounselorEmail.Visible = False
            CounselorEmaillbl.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Saves the entry value of the co-borrower final income fields in PreviousValue, the same shared
    ''' holder the other Enter and Leave handlers read and write.
    ''' </summary>
    Private Sub CoGrossIncomeFinaltxt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CoGrossIncomeFinaltxt.Enter, CoSocialIncomeFinaltxt.Enter, CoOtherFinaltxt.Enter, CoNetIncomeFinaltxt.Enter, CoCommissionFinaltxt.Enter, CoChildSupportFinaltxt.Enter, CoRetirementIncometxt.Enter, CoWelfareIncomeFinaltxt.Enter, CoRentalIncometxt.Enter, CoUnemploymentFinaltxt.Enter
        ' These fields only save their entry value; unlike the other co-borrower Enter handler,
        ' they show no tip panel.
        If sender.Equals(CoWelfareIncomeFinaltxt) Then
            PreviousValue = CoWelfareIncomeFinaltxt.Text
        ElseIf sender.Equals(CoUnemploymentFinaltxt) Then
            PreviousValue = CoUnemploymentFinaltxt.Text
        ElseIf sender.Equals(CoSocialIncomeFinaltxt) Then
            PreviousValue = CoSocialIncomeFinaltxt.Text
        ElseIf sender.Equals(CoRetirementIncometxt) Then
            PreviousValue = CoRetirementIncometxt.Text
        ElseIf sender.Equals(CoRentalIncometxt) Then
            PreviousValue = CoRentalIncometxt.Text
        ElseIf sender.Equals(CoOtherFinaltxt) Then
            PreviousValue = CoOtherFinaltxt.Text
        ElseIf sender.Equals(CoNetIncomeFinaltxt) Then
            PreviousValue = CoNetIncomeFinaltxt.Text
        ElseIf sender.Equals(CoGrossIncomeFinaltxt) Then
            PreviousValue = CoGrossIncomeFinaltxt.Text
        ElseIf sender.Equals(CoCommissionFinaltxt) Then
            PreviousValue = CoCommissionFinaltxt.Text
        ElseIf sender.Equals(CoChildSupportFinaltxt) Then
            PreviousValue = CoChildSupportFinaltxt.Text
        End If
    End Sub
#End Region
End Class
