' Keeps a group of dollar-amount text boxes on the form showing formatted currency, and shows a
' tip for some of them. On Enter, each handler converts the box's current text to a number and
' stores it in Instance.PreviousValue, one slot shared by every box in this file. On Leave, the
' handler re-formats numeric input with FormatCurrency or, if the input is not numeric, writes the
' saved value back, so a bad entry is undone. Several handlers serve many boxes and branch on
' sender. The debt and property-tax handlers make TipBox1 and tiptxt1 visible on Enter and hide
' them again on Leave.
Imports Microsoft.VisualBasic
Imports System
Imports System.Diagnostics
Imports WMPLib
Imports System.Media

Partial Public Class MortgageReduction2011
    Inherits System.Windows.Forms.Form

    Private Sub NaturalGastxt_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NaturalGastxt.Enter
        ' Saves the amount shown before editing so Leave can restore it. CDbl accepts the currency
        ' text that Leave writes, e.g. "$45.00" becomes 45. The box must already hold numeric text
        ' when focus arrives, or the conversion raises an exception.
        Instance.PreviousValue = CDbl(NaturalGastxt.Text)
    End Sub

    Private Sub NaturalGastxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles NaturalGastxt.Leave
        ' IsNumeric accepts both plain and already formatted amounts. For example, typing 1200.5
        ' becomes "$1,200.50" under a US culture, because FormatCurrency uses the current
        ' culture's symbol and two decimals.
        If IsNumeric(NaturalGastxt.Text) Then
            NaturalGastxt.Text = FormatCurrency(NaturalGastxt.Text)
        Else
            ' Non-numeric or emptied input, such as "abc" or "", is discarded and the value saved
            ' on Enter is shown again, so the box never keeps text that the next Enter's CDbl
            ' could not read.
            NaturalGastxt.Text = FormatCurrency(Instance.PreviousValue)
        End If
    End Sub


    ''' <summary>
    ''' Same capture-and-restore pair as the gas box, for the cell amount, with no tip.
    ''' </summary>
    Private Sub CellCosttxt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CellCosttxt.Enter
        Instance.PreviousValue = CDbl(CellCosttxt.Text)
    End Sub

    ''' <summary>
    ''' Restores from the shared slot, so this works only while PreviousValue still holds the value
    ''' captured by this box's own Enter.
    ''' </summary>
    Private Sub CellCosttxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CellCosttxt.Leave
        If IsNumeric(CellCosttxt.Text) Then
            CellCosttxt.Text = FormatCurrency(CellCosttxt.Text)
        Else
            CellCosttxt.Text = FormatCurrency(Instance.PreviousValue)
        End If
    End Sub

    ''' <summary>
    ''' Bundle amount uses the same pattern; the value saved here is overwritten when any other box
    ''' in the file gains focus.
    ''' </summary>
    Private Sub Bundletxt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bundletxt.Enter
        Instance.PreviousValue = CDbl(Bundletxt.Text)
    End Sub

    Private Sub Bundletxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bundletxt.Leave
        If IsNumeric(Bundletxt.Text) Then
            Bundletxt.Text = FormatCurrency(Bundletxt.Text)
        Else
            Bundletxt.Text = FormatCurrency(Instance.PreviousValue)
        End If
    End Sub

    ''' <summary>
    ''' Internet amount: capture on Enter, validate or restore on Leave, no tip.
    ''' </summary>
    Private Sub Internettxt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Internettxt.Enter
        Instance.PreviousValue = CDbl(Internettxt.Text)
    End Sub

    Private Sub Internettxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Internettxt.Leave
        If IsNumeric(Internettxt.Text) Then
            Internettxt.Text = FormatCurrency(Internettxt.Text)
        Else
            Internettxt.Text = FormatCurrency(Instance.PreviousValue)
        End If
    End Sub

    ''' <summary>
    ''' Cable amount follows the same two-step pattern as the boxes above.
    ''' </summary>
    Private Sub Cabletxt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cabletxt.Enter
        Instance.PreviousValue = CDbl(Cabletxt.Text)
    End Sub

    Private Sub Cabletxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cabletxt.Leave
        If IsNumeric(Cabletxt.Text) Then
            Cabletxt.Text = FormatCurrency(Cabletxt.Text)
        Else
            Cabletxt.Text = FormatCurrency(Instance.PreviousValue)
        End If
    End Sub


    ''' <summary>
    ''' Home phone amount: the last single-box pair before the shared handlers.
    ''' </summary>
    Private Sub HomePhoneCosttxt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles HomePhoneCosttxt.Enter
        Instance.PreviousValue = CDbl(HomePhoneCosttxt.Text)
    End Sub

    Private Sub HomePhoneCosttxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HomePhoneCosttxt.Leave
        If IsNumeric(HomePhoneCosttxt.Text) Then
            HomePhoneCosttxt.Text = FormatCurrency(HomePhoneCosttxt.Text)
        Else
            HomePhoneCosttxt.Text = FormatCurrency(Instance.PreviousValue)
        End If
    End Sub

    ''' <summary>
    ''' One handler serves three debt boxes. sender picks which box's text is saved and which tip
    ''' fills tiptxt1. Each control listed in Handles matches exactly one branch. A control added to
    ''' Handles without a branch would save nothing, and its Leave would restore whatever an earlier
    ''' box stored.
    ''' </summary>
    Private Sub AutoPaymenttxt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles AutoPaymenttxt.Enter, _
        CreditCardPaymentstxt.Enter, OtherSecuredDebtstxt.Enter

        ' tiptxt1 is one shared text box, so its text and scroll setting are replaced by whichever
        ' debt field gains focus. Its visibility is switched on together with the TipBox1 panel.
        If sender.Equals(OtherSecuredDebtstxt) Then
            Instance.PreviousValue = CDbl(OtherSecuredDebtstxt.Text)
            TipBox1.Visible = True
            tiptxt1.Visible = True
            tiptxt1.Text = "Credit debt: The term Secured Debts, refer to any other monthly payments that you make " _
            & "that will be on your credit report. Example of secured debts could be: student loans, furniture, or electronic " _
            & "loans ect. Enter the monthly total of said loan payments in this field."
            tiptxt1.ScrollBars = RichTextBoxScrollBars.None ' Scroll bar not needed because the text is very short.

        ElseIf sender.Equals(CreditCardPaymentstxt) Then
            Instance.PreviousValue = CDbl(CreditCardPaymentstxt.Text)
            TipBox1.Visible = True
            tiptxt1.Visible = True
            ' The tip wording is fixed display text; nothing in this handler reads or checks the
            ' amount entered.
            tiptxt1.Text = "Credit Cards: When your lender reviews your credit report, they're only interested in the actual credit card " _
                          & "monthly payments. Therefore, even if you pay more than the required minimum payment that is on the credit " _
                          & "report of the borrower/s. Entering incorrect data may delay your modification process."
            tiptxt1.ScrollBars = RichTextBoxScrollBars.None

        ElseIf sender.Equals(AutoPaymenttxt) Then
            Instance.PreviousValue = CDbl(AutoPaymenttxt.Text)
            TipBox1.Visible = True
            tiptxt1.Visible = True
            ' The tip asks for a combined total across all vehicles, because the box holds a
            ' single monthly figure.
            tiptxt1.Text = "Cars: It is important that the amount you enter in this field is the combined total of all vehicles monthly payments " _
                            & "that will show up on the credit report of the borrower/s."
            tiptxt1.ScrollBars = RichTextBoxScrollBars.None

        End If
    End Sub

    ''' <summary>
    ''' Mirrors the Enter handler: validates or restores only the box that raised Leave, then hides
    ''' the panel and the tip text so no debt tip stays on screen after focus moves.
    ''' </summary>
    Private Sub AutoPaymenttxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles AutoPaymenttxt.Leave, _
        CreditCardPaymentstxt.Leave, OtherSecuredDebtstxt.Leave
        If sender.Equals(OtherSecuredDebtstxt) Then
            If IsNumeric(OtherSecuredDebtstxt.Text) Then
                OtherSecuredDebtstxt.Text = FormatCurrency(OtherSecuredDebtstxt.Text)
            Else
                OtherSecuredDebtstxt.Text = FormatCurrency(Instance.PreviousValue)
            End If
            ' Both controls are hidden in every branch, matching the Enter handler, which shows
            ' both in every branch.
            TipBox1.Visible = False
            tiptxt1.Visible = False

        ElseIf sender.Equals(CreditCardPaymentstxt) Then

            If IsNumeric(CreditCardPaymentstxt.Text) Then
                CreditCardPaymentstxt.Text = FormatCurrency(CreditCardPaymentstxt.Text)
            Else
                CreditCardPaymentstxt.Text = FormatCurrency(Instance.PreviousValue)
            End If
            TipBox1.Visible = False
            tiptxt1.Visible = False

        ElseIf sender.Equals(AutoPaymenttxt) Then

            If IsNumeric(AutoPaymenttxt.Text) Then
                AutoPaymenttxt.Text = FormatCurrency(AutoPaymenttxt.Text)
            Else
                AutoPaymenttxt.Text = FormatCurrency(Instance.PreviousValue)
            End If
            TipBox1.Visible = False
            tiptxt1.Visible = False

        End If
    End Sub


    ''' <summary>
    ''' Five housing-cost boxes share this handler. Only the property tax box shows a tip; the other
    ''' four only record their current value and leave TipBox1 as it is.
    ''' </summary>
    Private Sub MortgagePaymenttb_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MortgagePaymenttb.Enter, _
        HomeownerAssociationtb.Enter, HomeownerInsurancePaymenttb.Enter, PropertTaxPaymenttb.Enter, SecondMortgagetb.Enter

        If sender.Equals(SecondMortgagetb) Then
            Instance.PreviousValue = CDbl(SecondMortgagetb.Text)
        ElseIf sender.Equals(PropertTaxPaymenttb) Then
            Instance.PreviousValue = CDbl(PropertTaxPaymenttb.Text)
            TipBox1.Visible = True
            tiptxt1.Visible = True
            ' The $5,000 / 12 example is display text only; no monthly amount is computed from the
            ' yearly figure here.
            tiptxt1.Text = "Taxes and insurance: If you are unsure about how much you pay monthly for your property taxes, this figure can easily be achieved by dividing the yearly amount by twelve. Example, if your annual tax is $5,000, then you would divide that by twelve ($5,000/12) thus your monthly payments would be $416.66"
            tiptxt1.ScrollBars = RichTextBoxScrollBars.None ' Scroll bar not needed because the text is very short.

        ElseIf sender.Equals(MortgagePaymenttb) Then
            Instance.PreviousValue = CDbl(MortgagePaymenttb.Text)
        ElseIf sender.Equals(HomeownerInsurancePaymenttb) Then
            Instance.PreviousValue = CDbl(HomeownerInsurancePaymenttb.Text)

        ElseIf sender.Equals(HomeownerAssociationtb) Then
            Instance.PreviousValue = CDbl(HomeownerAssociationtb.Text)
        End If
    End Sub

    ''' <summary>
    ''' Tips are hidden only in the property tax branch. That matches the only branch of the Enter
    ''' handler that shows one, so the other four boxes never change tip visibility.
    ''' </summary>
    Private Sub MortgagePaymenttb_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MortgagePaymenttb.Leave, _
        HomeownerAssociationtb.Leave, HomeownerInsurancePaymenttb.Leave, PropertTaxPaymenttb.Leave, SecondMortgagetb.Leave
        If sender.Equals(SecondMortgagetb) Then
            If IsNumeric(SecondMortgagetb.Text) Then
                SecondMortgagetb.Text = FormatCurrency(SecondMortgagetb.Text)
            Else
                SecondMortgagetb.Text = FormatCurrency(Instance.PreviousValue)
            End If
        ElseIf sender.Equals(PropertTaxPaymenttb) Then
            If IsNumeric(PropertTaxPaymenttb.Text) Then
                PropertTaxPaymenttb.Text = FormatCurrency(PropertTaxPaymenttb.Text)
            Else
                PropertTaxPaymenttb.Text = FormatCurrency(Instance.PreviousValue)
            End If
            TipBox1.Visible = False
            tiptxt1.Visible = False

        ElseIf sender.Equals(MortgagePaymenttb) Then
            ' The first mortgage payment gets the same validate-or-restore step as the other
            ' housing costs.
            If IsNumeric(MortgagePaymenttb.Text) Then
                MortgagePaymenttb.Text = FormatCurrency(MortgagePaymenttb.Text)
            Else
                MortgagePaymenttb.Text = FormatCurrency(Instance.PreviousValue)
            End If

        ElseIf sender.Equals(HomeownerInsurancePaymenttb) Then
            If IsNumeric(HomeownerInsurancePaymenttb.Text) Then
                HomeownerInsurancePaymenttb.Text = FormatCurrency(HomeownerInsurancePaymenttb.Text)
            Else
                HomeownerInsurancePaymenttb.Text = FormatCurrency(Instance.PreviousValue)
            End If

        ElseIf sender.Equals(HomeownerAssociationtb) Then
            If IsNumeric(HomeownerAssociationtb.Text) Then
                HomeownerAssociationtb.Text = FormatCurrency(HomeownerAssociationtb.Text)
            Else
                HomeownerAssociationtb.Text = FormatCurrency(Instance.PreviousValue)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Balance box: same capture step as the monthly boxes, though it holds a total rather than a
    ''' monthly payment.
    ''' </summary>
    Private Sub MortgageBalancetxt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MortgageBalancetxt.Enter
        Instance.PreviousValue = CDbl(MortgageBalancetxt.Text)

    End Sub
    ''' <summary>
    ''' An invalid balance entry reverts to the value captured on Enter instead of being cleared.
    ''' </summary>
    Private Sub MortgageBalancetxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MortgageBalancetxt.Leave
        If IsNumeric(MortgageBalancetxt.Text) Then
            MortgageBalancetxt.Text = FormatCurrency(MortgageBalancetxt.Text)
        Else
            MortgageBalancetxt.Text = FormatCurrency(Instance.PreviousValue)
        End If

    End Sub
    ''' <summary>
    ''' Seven asset boxes share this handler. None shows a tip, so each branch only records the
    ''' box's current amount for a possible restore.
    ''' </summary>
    Private Sub OtherRealEstatetxt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles OtherRealEstatetxt.Enter, _
        OtherCashtxt.Enter, Stocktxt.Enter, Cdtxt.Enter, MoneyMarkettxt.Enter, CheckingAccount2txt.Enter, CheckingAccount1txt.Enter

        ' Branch order does not matter, because each sender equals exactly one listed control.
        If sender.Equals(Stocktxt) Then
            Instance.PreviousValue = CDbl(Stocktxt.Text)
        ElseIf sender.Equals(OtherRealEstatetxt) Then
            Instance.PreviousValue = CDbl(OtherRealEstatetxt.Text)

        ElseIf sender.Equals(OtherCashtxt) Then
            Instance.PreviousValue = CDbl(OtherCashtxt.Text)
        ElseIf sender.Equals(MoneyMarkettxt) Then
            Instance.PreviousValue = CDbl(MoneyMarkettxt.Text)

        ElseIf sender.Equals(CheckingAccount2txt) Then
            Instance.PreviousValue = CDbl(CheckingAccount2txt.Text)
        ElseIf sender.Equals(CheckingAccount1txt) Then
            Instance.PreviousValue = CDbl(CheckingAccount1txt.Text)
        ElseIf sender.Equals(Cdtxt) Then
            Instance.PreviousValue = CDbl(Cdtxt.Text)

        End If
    End Sub

    ''' <summary>
    ''' Each branch formats or restores only the box that raised Leave. For the restore to be
    ''' correct, PreviousValue must still be the one taken by that box's Enter.
    ''' </summary>
    Private Sub OtherRealEstatetxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles OtherRealEstatetxt.Leave, _
        OtherCashtxt.Leave, Stocktxt.Leave, Cdtxt.Leave, MoneyMarkettxt.Leave, CheckingAccount2txt.Leave, CheckingAccount1txt.Leave
        ' For example, Stocktxt showing "$300.00" and edited to "n/a" goes back to "$300.00";
        ' edited to "350", it becomes "$350.00".
        If sender.Equals(Stocktxt) Then
            If IsNumeric(Stocktxt.Text) Then
                Stocktxt.Text = FormatCurrency(Stocktxt.Text)
            Else
                Stocktxt.Text = FormatCurrency(Instance.PreviousValue)
            End If
        ElseIf sender.Equals(OtherRealEstatetxt) Then
            If IsNumeric(OtherRealEstatetxt.Text) Then
                OtherRealEstatetxt.Text = FormatCurrency(OtherRealEstatetxt.Text)
            Else
                OtherRealEstatetxt.Text = FormatCurrency(Instance.PreviousValue)
            End If
        ElseIf sender.Equals(OtherCashtxt) Then
            If IsNumeric(OtherCashtxt.Text) Then
                OtherCashtxt.Text = FormatCurrency(OtherCashtxt.Text)
            Else
                OtherCashtxt.Text = FormatCurrency(Instance.PreviousValue)
            End If

        ElseIf sender.Equals(MoneyMarkettxt) Then
            If IsNumeric(MoneyMarkettxt.Text) Then
                MoneyMarkettxt.Text = FormatCurrency(MoneyMarkettxt.Text)
            Else
                MoneyMarkettxt.Text = FormatCurrency(Instance.PreviousValue)
            End If


        ElseIf sender.Equals(CheckingAccount2txt) Then
            If IsNumeric(CheckingAccount2txt.Text) Then
                CheckingAccount2txt.Text = FormatCurrency(CheckingAccount2txt.Text)
            Else
                CheckingAccount2txt.Text = FormatCurrency(Instance.PreviousValue)
            End If

        ElseIf sender.Equals(CheckingAccount1txt) Then
            If IsNumeric(CheckingAccount1txt.Text) Then
                CheckingAccount1txt.Text = FormatCurrency(CheckingAccount1txt.Text)
            Else
                CheckingAccount1txt.Text = FormatCurrency(Instance.PreviousValue)
            End If

        ElseIf sender.Equals(Cdtxt) Then
            If IsNumeric(Cdtxt.Text) Then
                Cdtxt.Text = FormatCurrency(Cdtxt.Text)
            Else
                Cdtxt.Text = FormatCurrency(Instance.PreviousValue)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Ten income boxes share this handler. Five show a tip (unemployment, social, net, gross,
    ''' alimony), and the other five only save their value.
    ''' </summary>
    Private Sub AlimonyIncometxt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles AlimonyIncometxt.Enter, GrossIncometxt.Enter, _
        InvestmentIncometxt.Enter, NetIncometxt.Enter, OtherIncometxt.Enter, SocialIncometxt.Enter, RentsReceivedtxt.Enter, TipsIncometxt.Enter, _
        WelfareIncometxt.Enter, UnemploymentIncometxt.Enter

        ' The welfare branch shows no tip, so any tip already visible on screen stays as it was.
        If sender.Equals(WelfareIncometxt) Then
            Instance.PreviousValue = CDbl(WelfareIncometxt.Text)

        ElseIf sender.Equals(UnemploymentIncometxt) Then
            Instance.PreviousValue = CDbl(UnemploymentIncometxt.Text)
            TipBox1.Visible = True
            tiptxt1.Visible = True
            ' Short tips like this one turn scroll bars off. The setting must be reassigned on
            ' each use, because the shared tiptxt1 may still carry the Vertical setting left by a
            ' longer tip.
            tiptxt1.Text = "If unemployment is your only source of household income you will not receive a permanent " _
                            & "modification from your lender."
            tiptxt1.ScrollBars = RichTextBoxScrollBars.None ' Scroll bar not needed because the text is very short.

        ElseIf sender.Equals(TipsIncometxt) Then
            Instance.PreviousValue = CDbl(TipsIncometxt.Text)

        ElseIf sender.Equals(SocialIncometxt) Then
            Instance.PreviousValue = CDbl(SocialIncometxt.Text)

            TipBox1.Visible = True
            tiptxt1.Visible = True
            ' Each tip branch sets the text before the scroll setting; both are overwritten the
            ' next time a tip-bearing box gains focus.
            tiptxt1.Text = "You will need to provide your social security awards letter for income verification. You can " _
                            & "You can obtain a letter one of two ways. (1) Go to your social security office with your id " _
                            & "and request an awards letter. (2) Call and request the rewards letter which will then be mailed to you."
            tiptxt1.ScrollBars = RichTextBoxScrollBars.None

        ElseIf sender.Equals(RentsReceivedtxt) Then
            Instance.PreviousValue = CDbl(RentsReceivedtxt.Text)
        ElseIf sender.Equals(OtherIncometxt) Then
            Instance.PreviousValue = CDbl(OtherIncometxt.Text)

        ElseIf sender.Equals(NetIncometxt) Then
            Instance.PreviousValue = CDbl(NetIncometxt.Text)

            TipBox1.Visible = True
            tiptxt1.Visible = True
            tiptxt1.Text = "Your Net Income is the amount of money you earn after taxes. If you are being reviewed " _
                            & "for a traditional modification by your lender, and they determine that you do not qualify for " _
                            & "the government program (HAMP) your net income is included in their assessment when they determine " _
                            & "whether or not your request for modification will be granted."
            ' Longer tips switch the box to a vertical scroll bar so the whole text can be read
            ' inside the fixed-size tip area.
            tiptxt1.ScrollBars = RichTextBoxScrollBars.Vertical

        ElseIf sender.Equals(InvestmentIncometxt) Then
            Instance.PreviousValue = CDbl(InvestmentIncometxt.Text)

        ElseIf sender.Equals(GrossIncometxt) Then
            Instance.PreviousValue = CDbl(GrossIncometxt.Text)
            TipBox1.Visible = True
            tiptxt1.Visible = True
            ' The 31% rate and the $2,500 × 0.31 = $775.00 example are display text only; no
            ' payment is calculated from GrossIncometxt here.
            tiptxt1.Text = "Gross Income: is the amount of money you earn before taxes. If your lender determines that you qualify for the " _
                         & "HAMP program, then thirty one percent (31%) of this gross income would become your monthly payment. Example, if your total " _
                         & "household gross income is $2,500/month, then your new modified payment will be $775.00/month or (2,500 x 0.31)"
            tiptxt1.ScrollBars = RichTextBoxScrollBars.Vertical

        ElseIf sender.Equals(AlimonyIncometxt) Then
            Instance.PreviousValue = CDbl(AlimonyIncometxt.Text)

            TipBox1.Visible = True
            tiptxt1.Visible = True
            ' The alimony tip covers required documents only; the amount captured above follows
            ' the same restore rule as every other box.
            tiptxt1.Text = "For alimony you will be required to provide documents such as a divorce settlement confirming " _
                            & "alimony. If you recieve child support you will need to provide court agreement or document."
            tiptxt1.ScrollBars = RichTextBoxScrollBars.None ' Scroll bar not needed because the text is very short.
        End If
    End Sub

End Class
