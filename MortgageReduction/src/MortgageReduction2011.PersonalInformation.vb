' Handles events on the mortgage-reduction form. Leave handlers for the co-borrower income and
' housing expense boxes turn numeric entries into currency text, replace non-numeric entries with
' FormatCurrency of the shared PreviousValue field, and copy the result into a CurrentUser.User
' field. The co-borrower group and the first expense group then rerun CashFlow. Enter handlers for
' the expense boxes load PreviousValue first, so each Enter/Leave pair acts as an undo for bad
' input. Radio and check handlers show or hide the tax, insurance and first-lien inputs, focus
' handlers show a tip panel while certain fields are focused, and SaveMe advances the wizard and
' writes the text returned by Save() to a file named after the user.
Partial Public Class MortgageReduction2011
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Shared Leave handler for the co-borrower income boxes. Numeric text is reformatted as
    ''' currency and copied to the matching CurrentUser.User field. Non-numeric or empty text is
    ''' replaced by FormatCurrency(PreviousValue), whatever PreviousValue holds at that moment. CashFlow runs
    ''' after every one of these boxes, so the running total always reflects the last edit.
    ''' </summary>
    Private Sub CoUnemploymentFinaltxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CoGrossIncomeFinaltxt.Leave, CoSocialIncomeFinaltxt.Leave, CoOtherFinaltxt.Leave, CoNetIncomeFinaltxt.Leave, CoCommissionFinaltxt.Leave, CoChildSupportFinaltxt.Leave, CoRetirementIncometxt.Leave, CoWelfareIncomeFinaltxt.Leave, CoRentalIncometxt.Leave, CoUnemploymentFinaltxt.Leave
        ' Each branch matches sender by reference against one box. A box added to the Handles list
        ' without its own branch gets no formatting and no stored value, although CashFlow still
        ' runs for it.
        If sender.Equals(CoWelfareIncomeFinaltxt) Then
            If IsNumeric(CoWelfareIncomeFinaltxt.Text) Then
                ' FormatCurrency follows the current culture. With US settings, a typed 1200
                ' becomes "$1,200.00", and that formatted text, not a number, is what the User
                ' field below receives.
                CoWelfareIncomeFinaltxt.Text = FormatCurrency(CoWelfareIncomeFinaltxt.Text)
            Else
                ' The revert value is PreviousValue, not this box's own earlier text, so a bad entry
                ' shows whatever value PreviousValue was last given.
                CoWelfareIncomeFinaltxt.Text = FormatCurrency(PreviousValue)
            End If
            ' The welfare box feeds CoFoodStampIncome. Box and field names differ in several
            ' branches, so follow these assignments rather than the names when tracing a value.
            CurrentUser.User.CoFoodStampIncome = CoWelfareIncomeFinaltxt.Text
        ElseIf sender.Equals(CoUnemploymentFinaltxt) Then
            If IsNumeric(CoUnemploymentFinaltxt.Text) Then
                CoUnemploymentFinaltxt.Text = FormatCurrency(CoUnemploymentFinaltxt.Text)
            Else
                CoUnemploymentFinaltxt.Text = FormatCurrency(PreviousValue)
            End If
            ' Written after the reformat, so the User field always holds exactly the text the box
            ' now shows.
            CurrentUser.User.CoUnemploymentIncome = CoUnemploymentFinaltxt.Text
        ElseIf sender.Equals(CoSocialIncomeFinaltxt) Then
            If IsNumeric(CoSocialIncomeFinaltxt.Text) Then
                CoSocialIncomeFinaltxt.Text = FormatCurrency(CoSocialIncomeFinaltxt.Text)
            Else
                CoSocialIncomeFinaltxt.Text = FormatCurrency(PreviousValue)
            End If
            CurrentUser.User.CoSocialSecurityIncome = CoSocialIncomeFinaltxt.Text
        ElseIf sender.Equals(CoRetirementIncometxt) Then
            If IsNumeric(CoRetirementIncometxt.Text) Then
                CoRetirementIncometxt.Text = FormatCurrency(CoRetirementIncometxt.Text)
            Else
                CoRetirementIncometxt.Text = FormatCurrency(PreviousValue)
            End If
            ' The retirement box feeds CoOtherAnnuities, not a retirement-named field.
            CurrentUser.User.CoOtherAnnuities = CoRetirementIncometxt.Text
        ElseIf sender.Equals(CoRentalIncometxt) Then
            If IsNumeric(CoRentalIncometxt.Text) Then
                CoRentalIncometxt.Text = FormatCurrency(CoRentalIncometxt.Text)
            Else
                CoRentalIncometxt.Text = FormatCurrency(PreviousValue)
            End If
            ' The rental box feeds CoRentsReceived.
            CurrentUser.User.CoRentsReceived = CoRentalIncometxt.Text
        ElseIf sender.Equals(CoOtherFinaltxt) Then
            If IsNumeric(CoOtherFinaltxt.Text) Then
                CoOtherFinaltxt.Text = FormatCurrency(CoOtherFinaltxt.Text)
            Else
                CoOtherFinaltxt.Text = FormatCurrency(PreviousValue)
            End If
            CurrentUser.User.CoOtherIncome = CoOtherFinaltxt.Text
        ElseIf sender.Equals(CoNetIncomeFinaltxt) Then
            If IsNumeric(CoNetIncomeFinaltxt.Text) Then
                CoNetIncomeFinaltxt.Text = FormatCurrency(CoNetIncomeFinaltxt.Text)
            Else
                CoNetIncomeFinaltxt.Text = FormatCurrency(PreviousValue)
            End If
            CurrentUser.User.CoNetIncome = CoNetIncomeFinaltxt.Text
        ElseIf sender.Equals(CoGrossIncomeFinaltxt) Then
            If IsNumeric(CoGrossIncomeFinaltxt.Text) Then
                CoGrossIncomeFinaltxt.Text = FormatCurrency(CoGrossIncomeFinaltxt.Text)
            Else
                CoGrossIncomeFinaltxt.Text = FormatCurrency(PreviousValue)
            End If
            CurrentUser.User.CoGrossIncome = CoGrossIncomeFinaltxt.Text
        ElseIf sender.Equals(CoCommissionFinaltxt) Then
            If IsNumeric(CoCommissionFinaltxt.Text) Then
                CoCommissionFinaltxt.Text = FormatCurrency(CoCommissionFinaltxt.Text)
            Else
                CoCommissionFinaltxt.Text = FormatCurrency(PreviousValue)
            End If
            ' The commission box feeds CoTipsCommissionIncome.
            CurrentUser.User.CoTipsCommissionIncome = CoCommissionFinaltxt.Text
        ElseIf sender.Equals(CoChildSupportFinaltxt) Then
            If IsNumeric(CoChildSupportFinaltxt.Text) Then
                CoChildSupportFinaltxt.Text = FormatCurrency(CoChildSupportFinaltxt.Text)
            Else
                CoChildSupportFinaltxt.Text = FormatCurrency(PreviousValue)
            End If
            ' The child support box feeds CoAlimonyIncome.
            CurrentUser.User.CoAlimonyIncome = CoChildSupportFinaltxt.Text
        End If

        ' Runs after the branch, so the box text and its User field are already final when
        ' CashFlow is called. It is also called when sender matched no branch.
        Call CashFlow()
    End Sub

    ''' <summary>
    ''' Acts only when this radio becomes checked and ignores the unchecking event. The
    ''' tax/insurance layout therefore follows whichever of the four radios was checked last. Both
    ''' hides the property tax and the homeowner insurance payment inputs together with their
    ''' labels.
    ''' </summary>
    Private Sub BothRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BothRadio.CheckedChanged

        If BothRadio.Checked = True Then

            PropertyTaxlbl.Visible = False
            PropertTaxPaymenttb.Visible = False

            HomeownerInsurancelbl.Visible = False
            HomeownerInsurancePaymenttb.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Insurance hides the insurance payment input and shows the property tax one. The Property Tax
    ''' radio below does the reverse, and Neither shows both.
    ''' </summary>
    Private Sub InsuranceRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsuranceRadio.CheckedChanged

        If InsuranceRadio.Checked = True Then

            HomeownerInsurancelbl.Visible = False
            HomeownerInsurancePaymenttb.Visible = False

            PropertyTaxlbl.Visible = True
            PropertTaxPaymenttb.Visible = True
        End If
    End Sub
    Private Sub PropertyTaxRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PropertyTaxRadio.CheckedChanged

        If PropertyTaxRadio.Checked = True Then

            PropertyTaxlbl.Visible = False
            PropertTaxPaymenttb.Visible = False

            HomeownerInsurancelbl.Visible = True
            HomeownerInsurancePaymenttb.Visible = True
        End If
    End Sub
    Private Sub NeitherRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeitherRadio.CheckedChanged

        If NeitherRadio.Checked = True Then

            PropertyTaxlbl.Visible = True
            PropertTaxPaymenttb.Visible = True

            HomeownerInsurancelbl.Visible = True
            HomeownerInsurancePaymenttb.Visible = True
        End If
    End Sub

    '-------------Tips on Home Information Page--------'
    Private Sub LoanIDtxt_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoanIDtxt.Enter
        ' Each Enter handler on these pages reuses the single TipBox1/tiptxt1 pair and overwrites
        ' its text, and the matching Leave handler hides the pair again.
        TipBox1.Visible = True
        tiptxt1.Visible = True
        tiptxt1.Text = "This is the account number for the property you are looking to modify. It is very important that you input the correct number. If you do not know your account number you can find it on your mortgage statement."
        ' Every tiptxt1 Enter handler sets ScrollBars itself. The vertical bars turned on for the
        ' long phone tips therefore never carry over to the short tips.
        tiptxt1.ScrollBars = RichTextBoxScrollBars.None
    End Sub

    Private Sub LoanIDtxt_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoanIDtxt.Leave
        TipBox1.Visible = False
        tiptxt1.Visible = False
    End Sub

    Private Sub PropertyAddresstxt_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PropertyAddresstxt.Enter
        TipBox1.Visible = True
        tiptxt1.Visible = True
        tiptxt1.Text = "Proper format is Street address, city, state-zip code."
        tiptxt1.ScrollBars = RichTextBoxScrollBars.None
    End Sub

    Private Sub PropertyAddresstxt_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PropertyAddresstxt.Leave
        TipBox1.Visible = False
        tiptxt1.Visible = False
    End Sub

    Private Sub MailingAddresstxt_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MailingAddresstxt.Enter
        TipBox1.Visible = True
        tiptxt1.Visible = True
        tiptxt1.Text = "Proper format is Street address, city, state-zip code."
        tiptxt1.ScrollBars = RichTextBoxScrollBars.None
    End Sub

    Private Sub MailingAddresstxt_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MailingAddresstxt.Leave
        TipBox1.Visible = False
        tiptxt1.Visible = False
    End Sub

    Private Sub Lendertxt_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lendertxt.Enter
        TipBox1.Visible = True
        tiptxt1.Visible = True
        tiptxt1.Text = "This is the Bank or servicer that you pay your monthly mortgage payments to every month."
        tiptxt1.ScrollBars = RichTextBoxScrollBars.None
    End Sub

    Private Sub Lendertxt_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lendertxt.Leave
        TipBox1.Visible = False
        tiptxt1.Visible = False
    End Sub

    '---------Tips on Personal Information Page---------'
    Private Sub DoBtxt_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoBtxt.Enter
        TipBox1.Visible = True
        tiptxt1.Visible = True
        tiptxt1.Text = "Proper format is month/date/year. Example 02/13/1976"
        tiptxt1.ScrollBars = RichTextBoxScrollBars.None
    End Sub

    Private Sub DoBtxt_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoBtxt.Leave
        TipBox1.Visible = False
        tiptxt1.Visible = False
    End Sub

    Private Sub HomePhoneTxt_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HomePhoneTxt.Enter
        TipBox1.Visible = True
        tiptxt1.Visible = True
        tiptxt1.Text = "Contact number: It is very important to provide the best phone number where you can be reached. In addition, you must check your voice mail for missed calls from your lender about your files and return calls immediately. Failure to promptly respond to your lender after they made attempts to contact you, may possibly result in your request being denied due to non compliance."
        ' The phone tip is longer than the box, so vertical scrolling is turned on here and in the
        ' cell phone handler.
        tiptxt1.ScrollBars = RichTextBoxScrollBars.Vertical
    End Sub

    Private Sub HomePhoneTxt_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HomePhoneTxt.Leave
        TipBox1.Visible = False
        tiptxt1.Visible = False
    End Sub

    Private Sub CellPhonetxt_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CellPhonetxt.Enter
        TipBox1.Visible = True
        tiptxt1.Visible = True
        tiptxt1.Text = "Contact number: It is very important to provide the best phone number where you can be reached. In addition, you must check your voice mail for missed calls from your lender about your files and return calls immediately. Failure to promptly respond to your lender after they made attempts to contact you, may possibly result in your request being denied due to non compliance."
        tiptxt1.ScrollBars = RichTextBoxScrollBars.Vertical
    End Sub

    Private Sub CellPhonetxt_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CellPhonetxt.Leave
        TipBox1.Visible = False
        tiptxt1.Visible = False
    End Sub



    Private Sub CoBorrowerDoBtxt_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CoBorrowerDoBtxt.Enter
        TipBox1.Visible = True
        tiptxt1.Visible = True
        tiptxt1.Text = "Proper format is month/date/year. Example 02/13/1976"
        tiptxt1.ScrollBars = RichTextBoxScrollBars.None
    End Sub

    Private Sub CoBorrowerDoBtxt_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CoBorrowerDoBtxt.Leave
        TipBox1.Visible = False
        tiptxt1.Visible = False
    End Sub

    '-------LiensPage-----------'
    Private Sub AdditionalLienNo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdditionalLienNo.CheckedChanged
        ' Only the first lien row is toggled: its four labels plus the holder, balance, contact
        ' and loan inputs. Checking No hides the row, and any change that leaves No unchecked
        ' shows it again.
        If AdditionalLienNo.Checked = True Then
            Lienlbl1.Visible = False
            Lienlbl2.Visible = False
            Lienlbl3.Visible = False
            Lienlbl4.Visible = False
            LienHolder1.Visible = False
            LienBal1.Visible = False
            LienContact1.Visible = False
            LienLoan1.Visible = False
        Else
            Lienlbl1.Visible = True
            Lienlbl2.Visible = True
            Lienlbl3.Visible = True
            Lienlbl4.Visible = True
            LienHolder1.Visible = True
            LienBal1.Visible = True
            LienContact1.Visible = True
            LienLoan1.Visible = True

        End If
    End Sub

    '-------------  Expense1 Page ---------------------'
    Private Sub InsuranceFinaltxt_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsuranceFinaltxt.Enter, PropertyTaxFinaltxt.Enter, AssociationFinaltxt.Enter, MortgagePaymentFinal.Enter
        ' Records the entered box's text so the shared Leave handler below can restore it after
        ' non-numeric input. PreviousValue is one field for all boxes, so it holds the text of the
        ' box most recently entered through a handler that sets it.
        If sender.Equals(PropertyTaxFinaltxt) Then
            PreviousValue = PropertyTaxFinaltxt.Text
        ElseIf sender.Equals(MortgagePaymentFinal) Then
            PreviousValue = MortgagePaymentFinal.Text
        ElseIf sender.Equals(InsuranceFinaltxt) Then
            PreviousValue = InsuranceFinaltxt.Text
        ElseIf sender.Equals(AssociationFinaltxt) Then
            PreviousValue = AssociationFinaltxt.Text
        End If
    End Sub

    ''' <summary>
    ''' With US settings, typing 1000 gives "$1,000.00". Typing "abc" makes the box show
    ''' FormatCurrency of the text it had on entry, because the Enter handler above stored that
    ''' text.
    ''' </summary>
    Private Sub InsuranceFinaltxt_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsuranceFinaltxt.Leave, PropertyTaxFinaltxt.Leave, AssociationFinaltxt.Leave, MortgagePaymentFinal.Leave
        If sender.Equals(PropertyTaxFinaltxt) Then
            If IsNumeric(PropertyTaxFinaltxt.Text) Then
                PropertyTaxFinaltxt.Text = FormatCurrency(PropertyTaxFinaltxt.Text)
            Else
                PropertyTaxFinaltxt.Text = FormatCurrency(PreviousValue)
            End If
            ' As with the co-borrower boxes, the User field receives the currency-formatted text.
            CurrentUser.User.PropertyTax = PropertyTaxFinaltxt.Text

        ElseIf sender.Equals(MortgagePaymentFinal) Then
            If IsNumeric(MortgagePaymentFinal.Text) Then
                MortgagePaymentFinal.Text = FormatCurrency(MortgagePaymentFinal.Text)
            Else
                MortgagePaymentFinal.Text = FormatCurrency(PreviousValue)
            End If
            CurrentUser.User.Mortgage = MortgagePaymentFinal.Text

        ElseIf sender.Equals(InsuranceFinaltxt) Then
            If IsNumeric(InsuranceFinaltxt.Text) Then
                InsuranceFinaltxt.Text = FormatCurrency(InsuranceFinaltxt.Text)
            Else
                InsuranceFinaltxt.Text = FormatCurrency(PreviousValue)
            End If
            CurrentUser.User.HomeownersInsurance = InsuranceFinaltxt.Text
        ElseIf sender.Equals(AssociationFinaltxt) Then
            If IsNumeric(AssociationFinaltxt.Text) Then
                AssociationFinaltxt.Text = FormatCurrency(AssociationFinaltxt.Text)
            Else
                AssociationFinaltxt.Text = FormatCurrency(PreviousValue)
            End If
            CurrentUser.User.AssociationFees = AssociationFinaltxt.Text
        End If

        ' Called after whichever branch ran, so the new expense value is already in both the box
        ' and the User field.
        Call CashFlow()
    End Sub

    Private Sub OtherFinalExpense_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OtherFinalExpense.Enter
        ' Saved before the tip panel is filled, so the Leave handler can restore this box's own
        ' earlier text.
        PreviousValue = OtherFinalExpense.Text
        FinancialTipBox.Visible = True
        Tiptxt2.Visible = True
        ' Each tip is separated by vbNewLine so it starts on its own line. The vertical scroll bar
        ' set below is needed because the list is longer than the panel.
        Tiptxt2.Text = "Other: " & vbNewLine & "- Make a list of all purchaces made in one month. You may find that your are buying items that you do not need and can eliminate from your monthly budget." & vbNewLine &
            "- When going out to dinner, the movies, etc., look for discount coupons on the internet." & vbNewLine &
            "- Some service providers, including your personal bank, charge for paper statements each month. Eliminate this expense by going paperless and getting statements online." & vbNewLine &
            "- Make many of your monthly payments online; this will save you time and the cost of postage." & vbNewLine &
            "- Read magazines and newspapers online and get rid of the cost of monthly subscriptions." & vbNewLine &
            "- Check books out of the library rather than buying them." & vbNewLine &
            "- Bring your lunch to work; eating out everyday can be quite costly." & vbNewLine &
            "- Make a personal/family budget with realistic goals for spending and saving."

        Tiptxt2.ScrollBars = ScrollBars.Vertical
    End Sub

    Private Sub OtherFinalExpense_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OtherFinalExpense.Leave
        ' Applies the same format-or-revert rule as the other expense boxes. The tip panel is
        ' hidden in both cases.
        If IsNumeric(OtherFinalExpense.Text) Then
            OtherFinalExpense.Text = FormatCurrency(OtherFinalExpense.Text)

        Else
            OtherFinalExpense.Text = FormatCurrency(PreviousValue)
        End If
        FinancialTipBox.Visible = False
        Tiptxt2.Visible = False

        ' Stores the final text, whether it was formatted or reverted.
        CurrentUser.User.OtherExpenses = OtherFinalExpense.Text

    End Sub

    Private Sub SecondMortgageFinaltxt_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondMortgageFinaltxt.Enter
        ' Has its own Enter handler, so a rejected entry restores this box's earlier text.
        PreviousValue = SecondMortgageFinaltxt.Text
    End Sub

    Private Sub SecondMortgageFinaltxt_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondMortgageFinaltxt.Leave
        If IsNumeric(SecondMortgageFinaltxt.Text) Then
            SecondMortgageFinaltxt.Text = FormatCurrency(SecondMortgageFinaltxt.Text)
        Else
            SecondMortgageFinaltxt.Text = FormatCurrency(PreviousValue)
        End If
        ' Like the other expense fields, SecondMortagePayment receives the formatted currency
        ' text.
        CurrentUser.User.SecondMortagePayment = SecondMortgageFinaltxt.Text

    End Sub
    ''' <summary>
    ''' Saves progress. It records the car's position, opens Page1 if no page is open yet, calls
    ''' NextPageHandler, pauses the video, and then writes the file named after the user or asks for
    ''' a name.
    ''' </summary>
    Public Sub SaveMe()
        ' Only the horizontal position is kept, and it is stored as a string.
        CarLocation = Car.Location.X.ToString()

        ' An empty CurrentPage means no page has been opened yet. This block opens Page1 and
        ' starts its intro video before NextPageHandler runs.
        If CurrentPage = "" Then
            Panel1.Visible = False
            Panel2.Visible = True
            Page1.BringToFront()
            CurrentPage = "Page1"
            ' This tests Page1's Visible flag, not its z-order. BringToFront alone does not change
            ' the button image.
            If Page1.Visible = True Then
                PersonalBtn.BackgroundImage = My.Resources.GUI_108
                AxWindowsMediaPlayer1.Visible = True
            End If
            TvBox1.Visible = True
            AxWindowsMediaPlayer1.Visible = True

            ' The video path is relative to the startup folder, under a WMA subfolder.
            AxWindowsMediaPlayer1.currentMedia = AxWindowsMediaPlayer1.newMedia(Application.StartupPath & "\WMA\2FirstPage.wmv")


            AxWindowsMediaPlayer1.stretchToFit = True

        End If

        ' Any value equal to Page15 also differs from Page14, so the test is true on every page
        ' except Page14. On Page3 it gives True Or False = True; on Page14 it gives False Or False
        ' = False.
        If CurrentPage <> "Page14" Or CurrentPage = "Page15" Then
            Call NextPageHandler()
        End If

        Try

            ' Wrapped in a Try with an empty Catch, so an error from the player never prevents the
            ' save that follows.
            AxWindowsMediaPlayer1.Ctlcontrols.pause()

        Catch ex As Exception

        End Try

        ' Without a name there is no file name to write, so the SavePopUp form is shown instead
        ' and nothing is written here.
        If CurrentUser.User.Name = "" Then
            Dim box As New SavePopUp
            box.Show()
            box.BringToFront()

        ElseIf My.Computer.FileSystem.FileExists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Mortgage Reduction Files\SaveFiles\" & CurrentUser.User.Name & ".txt") = False Then


            If CurrentUser.User.Name <> "" Then

                ' WriteAllText with append False replaces any earlier contents. The path is built
                ' only from the user's name under Documents, so two users with the same name share
                ' one file.
                My.Computer.FileSystem.WriteAllText(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Mortgage Reduction Files\SaveFiles\" & CurrentUser.User.Name & ".txt", Save(), False)
                MsgBox("Save Successful", , "Saved!")
                ' Exit follows every successful write, so saving also ends the program.
                Application.Exit()

            End If

        ElseIf MsgBox("It appears you have a save file already would you like to overwrite?", MsgBoxStyle.YesNo, "Overwrite?") = MsgBoxResult.Yes Then

            ' Reached only when the file exists and the user answers Yes. Answering No falls to
            ' the empty Else, which leaves the file unchanged and the application running.
            My.Computer.FileSystem.WriteAllText(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Mortgage Reduction Files\SaveFiles\" & CurrentUser.User.Name & ".txt", Save(), False)
            MsgBox("Save Successful", , "Saved!")
            Application.Exit()
        Else

        End If

    End Sub


End Class
