' Formats and guards the money and count boxes of an income-and-expense form as focus moves
' between them. Enter handlers store a box's current number in Instance.PreviousValue. Leave
' handlers then either rewrite the text as culture-formatted currency (or as a whole number for
' the residence count) or, when the text is not numeric, restore that stored number. There is only
' one stored value for every box, so a Leave restores the right number only when the same box's
' Enter ran last. Entering most final-expense boxes also fills and shows a panel of savings tips
' for that expense, and leaving some income boxes hides a separate tip panel.
Partial Class MortgageReduction2011
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One handler serves all ten income boxes. Each branch reformats only its own box when that
    ''' box loses focus, so the ElseIf order has no effect: a sender matches exactly one control. If
    ''' the text is numeric, it is rewritten as currency in the current culture, so "1234.5" becomes
    ''' "$1,234.50" under en-US. Otherwise the value held in Instance.PreviousValue is written back
    ''' instead.
    ''' </summary>
    Private Sub AlimonyIncometxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles AlimonyIncometxt.Leave, GrossIncometxt.Leave, NetIncometxt.Leave, OtherIncometxt.Leave, RentsReceivedtxt.Leave, SocialIncometxt.Leave, TipsIncometxt.Leave, UnemploymentIncometxt.Leave, WelfareIncometxt.Leave, InvestmentIncometxt.Leave
        ' The Welfare branch, like the Tips, Rents, Other and Investment branches, only reformats
        ' its box and leaves the TipBox1 panel as it was.
        If sender.Equals(WelfareIncometxt) Then
            If IsNumeric(WelfareIncometxt.Text) Then
                ' FormatCurrency converts the string to a number and then formats it with the
                ' culture's currency digits, so "1234.567" becomes "$1,234.57" under en-US.
                WelfareIncometxt.Text = FormatCurrency(WelfareIncometxt.Text)
            Else
                ' The fallback is whatever number Instance.PreviousValue holds at this moment. It is
                ' shared with every other box on the form, so it is only meaningful if an Enter
                ' handler stored this box's value beforehand.
                WelfareIncometxt.Text = FormatCurrency(Instance.PreviousValue)
            End If
        ElseIf sender.Equals(UnemploymentIncometxt) Then
            ' Any text that fails IsNumeric, such as "abc", takes the fallback path, so the box is
            ' never left holding unformatted text.
            If IsNumeric(UnemploymentIncometxt.Text) Then
                UnemploymentIncometxt.Text = FormatCurrency(UnemploymentIncometxt.Text)
            Else
                UnemploymentIncometxt.Text = FormatCurrency(Instance.PreviousValue)
            End If
            ' Hiding TipBox1 and tiptxt1 comes after the text is settled, so it runs on both the
            ' numeric and the fallback path. Only this branch and the Social, Net, Gross and
            ' Alimony branches hide the panel. Leaving any of the other five income boxes keeps
            ' the panel in whatever state it had.
            TipBox1.Visible = False
            tiptxt1.Visible = False
        ElseIf sender.Equals(TipsIncometxt) Then
            ' Tips branch: reformats or restores its box, and makes no change to the tip panel.
            If IsNumeric(TipsIncometxt.Text) Then
                TipsIncometxt.Text = FormatCurrency(TipsIncometxt.Text)
            Else
                TipsIncometxt.Text = FormatCurrency(Instance.PreviousValue)
            End If
        ElseIf sender.Equals(SocialIncometxt) Then
            ' Social branch: same reformat-or-restore step, followed by hiding the income tip
            ' panel.
            If IsNumeric(SocialIncometxt.Text) Then
                SocialIncometxt.Text = FormatCurrency(SocialIncometxt.Text)
            Else
                SocialIncometxt.Text = FormatCurrency(Instance.PreviousValue)
            End If
            TipBox1.Visible = False
            tiptxt1.Visible = False
        ElseIf sender.Equals(RentsReceivedtxt) Then
            ' Rents branch: reformat or restore only.
            If IsNumeric(RentsReceivedtxt.Text) Then
                RentsReceivedtxt.Text = FormatCurrency(RentsReceivedtxt.Text)
            Else
                RentsReceivedtxt.Text = FormatCurrency(Instance.PreviousValue)
            End If
        ElseIf sender.Equals(OtherIncometxt) Then
            If IsNumeric(OtherIncometxt.Text) Then
                OtherIncometxt.Text = FormatCurrency(OtherIncometxt.Text)
            Else
                OtherIncometxt.Text = FormatCurrency(Instance.PreviousValue)
            End If
        ElseIf sender.Equals(NetIncometxt) Then
            ' Net branch: same as Social, including hiding TipBox1 and tiptxt1 after the text is
            ' written.
            If IsNumeric(NetIncometxt.Text) Then
                NetIncometxt.Text = FormatCurrency(NetIncometxt.Text)
            Else
                NetIncometxt.Text = FormatCurrency(Instance.PreviousValue)
            End If
            TipBox1.Visible = False
            tiptxt1.Visible = False
        ElseIf sender.Equals(InvestmentIncometxt) Then
            ' Investment branch: reformat or restore only, with no panel change.
            If IsNumeric(InvestmentIncometxt.Text) Then
                InvestmentIncometxt.Text = FormatCurrency(InvestmentIncometxt.Text)
            Else
                InvestmentIncometxt.Text = FormatCurrency(Instance.PreviousValue)
            End If
        ElseIf sender.Equals(GrossIncometxt) Then
            If IsNumeric(GrossIncometxt.Text) Then
                GrossIncometxt.Text = FormatCurrency(GrossIncometxt.Text)
            Else
                GrossIncometxt.Text = FormatCurrency(Instance.PreviousValue)
            End If
            TipBox1.Visible = False
            tiptxt1.Visible = False
        ElseIf sender.Equals(AlimonyIncometxt) Then
            ' Alimony is tested last, but the order has no effect because the sender equals
            ' exactly one control.
            If IsNumeric(AlimonyIncometxt.Text) Then
                AlimonyIncometxt.Text = FormatCurrency(AlimonyIncometxt.Text)
            Else
                AlimonyIncometxt.Text = FormatCurrency(Instance.PreviousValue)
            End If
            TipBox1.Visible = False
            tiptxt1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Stores the residence count as an Integer, so Instance.PreviousValue now describes this box
    ''' and no longer the box entered before it. CInt throws InvalidCastException if the box holds
    ''' non-numeric text when focus arrives, so the Leave handler below must always leave a number
    ''' behind.
    ''' </summary>
    Private Sub ResidenceNumtxt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResidenceNumtxt.Enter
        Instance.PreviousValue = CInt(ResidenceNumtxt.Text)
    End Sub

    ''' <summary>
    ''' Keeps the residence count a whole number. Anything that is not a number inside the Integer
    ''' range is replaced by the count stored on Enter.
    ''' </summary>
    Private Sub ResidenceNumtxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResidenceNumtxt.Leave
        ' AndAlso makes the order matter: CDbl runs only after IsNumeric has passed, so text such
        ' as "two" goes to the Else branch instead of throwing. The test uses the absolute value
        ' and a strict "<". Both "2147483647" and "-2147483648" therefore fail it and are
        ' restored, while "2147483646" is kept.
        If IsNumeric(ResidenceNumtxt.Text) AndAlso Math.Abs(CDbl(ResidenceNumtxt.Text)) < Integer.MaxValue Then
            ' Normalises the entry to a whole number. CInt rounds halves to even, so "2.5" becomes
            ' 2 and "3.5" becomes 4. A value outside the Integer range is restored below instead.
            ResidenceNumtxt.Text = CStr(CInt(ResidenceNumtxt.Text))
        Else
            ' The stored value came from CInt in the Enter handler. Converting it back with CInt
            ' leaves it unchanged, so the box shows the count it held when focus arrived.
            ResidenceNumtxt.Text = CStr(CInt(Instance.PreviousValue))
        End If
    End Sub

    ''' <summary>
    ''' Stores the value of six expense boxes and pairs with Othertxt_Leave below. CDbl keeps the
    ''' cents, whereas the residence Enter uses CInt and drops them. CDbl throws
    ''' InvalidCastException when the box's text is not numeric at the moment focus arrives, and the
    ''' stored value then keeps whatever the previous box left.
    ''' </summary>
    Private Sub Othertxt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Othertxt.Enter, Medicationtxt.Enter, LifeInsurancetxt.Enter, HealthInsurancetxt.Enter, Groceriestxt.Enter, ChildCaretxt.Enter
        If sender.Equals(Othertxt) Then
            ' From here until the next Enter anywhere on the form, the shared value belongs to
            ' Othertxt.
            Instance.PreviousValue = CDbl(Othertxt.Text)
        ElseIf sender.Equals(Medicationtxt) Then
            Instance.PreviousValue = CDbl(Medicationtxt.Text)
        ElseIf sender.Equals(LifeInsurancetxt) Then
            Instance.PreviousValue = CDbl(LifeInsurancetxt.Text)
        ElseIf sender.Equals(HealthInsurancetxt) Then
            Instance.PreviousValue = CDbl(HealthInsurancetxt.Text)
        ElseIf sender.Equals(Groceriestxt) Then
            ' Groceries branch: same conversion, storing this box's amount in place of the
            ' previous one.
            Instance.PreviousValue = CDbl(Groceriestxt.Text)
        ElseIf sender.Equals(ChildCaretxt) Then
            Instance.PreviousValue = CDbl(ChildCaretxt.Text)
        End If
    End Sub

    ''' <summary>
    ''' Uses the same reformat-or-restore rule as the income handler, but never touches a tip panel.
    ''' Worked example: Medicationtxt is entered holding 120, so 120 is stored. If the user types
    ''' "abc" and leaves, the box becomes "$120.00" under en-US. If the user types "95.5" instead,
    ''' it becomes "$95.50".
    ''' </summary>
    Private Sub Othertxt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Othertxt.Leave, Medicationtxt.Leave, LifeInsurancetxt.Leave, HealthInsurancetxt.Leave, Groceriestxt.Leave, ChildCaretxt.Leave
        If sender.Equals(Othertxt) Then
            If IsNumeric(Othertxt.Text) Then
                Othertxt.Text = FormatCurrency(Othertxt.Text)
            Else
                ' The restored number is the one Othertxt_Enter stored when focus reached this
                ' box, so an invalid edit returns the box to its earlier amount.
                Othertxt.Text = FormatCurrency(Instance.PreviousValue)
            End If
        ElseIf sender.Equals(Medicationtxt) Then
            If IsNumeric(Medicationtxt.Text) Then
                Medicationtxt.Text = FormatCurrency(Medicationtxt.Text)
            Else
                ' Medication fallback: restores the amount stored by the Medicationtxt branch of
                ' the Enter handler.
                Medicationtxt.Text = FormatCurrency(Instance.PreviousValue)
            End If
        ElseIf sender.Equals(LifeInsurancetxt) Then
            If IsNumeric(LifeInsurancetxt.Text) Then
                LifeInsurancetxt.Text = FormatCurrency(LifeInsurancetxt.Text)
            Else
                LifeInsurancetxt.Text = FormatCurrency(Instance.PreviousValue)
            End If
        ElseIf sender.Equals(HealthInsurancetxt) Then
            If IsNumeric(HealthInsurancetxt.Text) Then
                HealthInsurancetxt.Text = FormatCurrency(HealthInsurancetxt.Text)
            Else
                ' Health insurance fallback, using the same stored value.
                HealthInsurancetxt.Text = FormatCurrency(Instance.PreviousValue)
            End If
        ElseIf sender.Equals(Groceriestxt) Then
            If IsNumeric(Groceriestxt.Text) Then
                Groceriestxt.Text = FormatCurrency(Groceriestxt.Text)
            Else
                Groceriestxt.Text = FormatCurrency(Instance.PreviousValue)
            End If
        ElseIf sender.Equals(ChildCaretxt) Then
            ' ChildCaretxt is the last of the six boxes. Any edit that is not a number is undone
            ' in the same way as in the branches above.
            If IsNumeric(ChildCaretxt.Text) Then
                ChildCaretxt.Text = FormatCurrency(ChildCaretxt.Text)
            Else
                ChildCaretxt.Text = FormatCurrency(Instance.PreviousValue)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shared Enter handler for the final-expense boxes. Every branch snapshots the box's current
    ''' value into Instance.PreviousValue. Most branches also reveal FinancialTipBox and load advice for
    ''' that expense into Tiptxt2.
    ''' </summary>
    Private Sub GroceryFinaltxt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroceryFinaltxt.Enter, MedicationsFinaltxt.Enter, LifeInsuranceFinaltxt.Enter, HealthInsuranceFinaltxt.Enter, CreditFinaltxt.Enter, CellPhoneFinaltxt.Enter, AutoPaymentFinaltxt.Enter, ChildCareFinaltxt.Enter, BundleFinaltxt.Enter, InternetFinaltxt.Enter, HomePhoneFinaltxt.Enter, TelevisionFinaltxt.Enter, WaterFinaltxt.Enter, ElectricityFinaltxt.Enter, NaturalGasFinaltxt.Enter, GasolineFinaltxt.Enter, SecuredDebtsFinaltxt.Enter
        ' Each tip branch follows the same order. It stores the value first, then shows
        ' FinancialTipBox and Tiptxt2, replaces the whole of Tiptxt2's text and finally sets the
        ' scroll bars. If CDbl throws on non-numeric text, the rest of the branch does not run and
        ' the panel keeps its earlier tip.
        If sender.Equals(WaterFinaltxt) Then
            Instance.PreviousValue = CDbl(WaterFinaltxt.Text)

            FinancialTipBox.Visible = True
            Tiptxt2.Visible = True

            ' vbNewLine separates the heading from each tip, so every piece of advice starts on
            ' its own line of the same string.
            Tiptxt2.Text = "Water/Sewer: " & vbNewLine & _
                            "- Check your water meter when all water is turned off. If it is spinning you have a leak and are paying for water you are not using. Find and make necessary repairs." & vbNewLine & _
                            "- Use a dishwasher; it actually uses less water than hand washing." & vbNewLine & _
                            "- Only use your dishwasher and washing machine when they are full." & vbNewLine & _
                            "- Install low flow toilets in your home. Many utility companies will give a rebate for purchasing one." & vbNewLine & _
                            "- Install low flow shower heads in each shower." & vbNewLine & _
                            "- Limit shower times for each family member." & vbNewLine & _
                            "- Turn off water when brushing teeth." & vbNewLine & _
                            "- Water lawn in the late evening or early morning but never during the hottest time of the day; much of the water evaporates."
            ' Every tip branch except Credit sets a vertical scroll bar, because the ScrollBars
            ' setting persists from one entry to the next. Tip lists longer than the box can then
            ' be scrolled.
            Tiptxt2.ScrollBars = ScrollBars.Vertical

        ElseIf sender.Equals(TelevisionFinaltxt) Then
            ' Television, like SecuredDebts, Internet, HomePhone and ChildCare, only stores its
            ' value. The panel's visibility and text stay as the last tip branch left them, so the
            ' previous expense's advice stays on screen.
            Instance.PreviousValue = CDbl(TelevisionFinaltxt.Text)
        ElseIf sender.Equals(MedicationsFinaltxt) Then
            ' Medications branch: stores the value before filling in the medication advice.
            Instance.PreviousValue = CDbl(MedicationsFinaltxt.Text)

            FinancialTipBox.Visible = True
            Tiptxt2.Visible = True

            Tiptxt2.Text = "Medication: " & vbNewLine & _
                            "- Ask your doctor if there is a generic equivalent to the medication you need." & vbNewLine & _
                            "- Ask your doctor or pharmacist if there is a less expensive than the one being prescribed. You may find there is a less expensive, but equivalent, drug made by another pharmaceutical company." & vbNewLine & _
                            "- Ordering prescriptions by mail can often save quite a bit on cost. Ask your doctors office or call your health insurance provider, and see if the can recommend a reputable company for you to order from." & vbNewLine & _
                            "- Ask your doctor to review all prescriptions you are currently taking. You may find you are taking medication that is no longer needed."
            Tiptxt2.ScrollBars = ScrollBars.Vertical

        ElseIf sender.Equals(SecuredDebtsFinaltxt) Then
            ' SecuredDebts: stores the value only, with no change to the tip panel.
            Instance.PreviousValue = CDbl(SecuredDebtsFinaltxt.Text)
        ElseIf sender.Equals(NaturalGasFinaltxt) Then
            ' The Natural Gas branch writes exactly the same heading and text as the Electricity
            ' branch further down. Changing one of these tips means changing both strings.
            Instance.PreviousValue = CDbl(NaturalGasFinaltxt.Text)

            FinancialTipBox.Visible = True
            Tiptxt2.Visible = True

            Tiptxt2.Text = "Electricity/Natural Gas: " & vbNewLine & _
                            "- Call your utility provider and ask for a free home energy audit. This will give you a list of things you can do to lessen your homes use of electricity or gas." & vbNewLine & _
                            "- Use an energy effecient programmable thermostat." & vbNewLine & _
                            "- Install dimmer switches which allow you to use less energy when lights are on." & vbNewLine & _
                            "- Turn lights off when not needed." & vbNewLine & _
                            "- Close blinds and curtains during the hottest time of the day." & vbNewLine & _
                            "- Install ceiling fans; they will keep air circulating through your and your air conditioner/heater will not have to work nearly as hard to cool/heat each room." & vbNewLine & _
                            "- Eliminate phantom loads from items that use electricity. Believe it or not, televisions, VCRs, stereos, kitchen appliances, computers, etc. use 3 times energy when they are not in use but are plugged into an outlet. Unplug items when not in use or use a power strip and turn it off when items are not being used." & vbNewLine & _
                            "- Keep your fridge and freezer full; this acts as insulation and your appliance will use less energy. Add a bag of ice to the freezer if it is not full of food."
            Tiptxt2.ScrollBars = ScrollBars.Vertical

        ElseIf sender.Equals(LifeInsuranceFinaltxt) Then
            ' Life insurance branch: stores the value, then shows its four tips with a vertical
            ' scroll bar.
            Instance.PreviousValue = CDbl(LifeInsuranceFinaltxt.Text)

            FinancialTipBox.Visible = True
            Tiptxt2.Visible = True

            Tiptxt2.Text = "Life Insurance: " & vbNewLine & _
                            "- Review your policy with your insurance agency. Ask your agent if he/she has any suggestions on how to save money on your life insurance." & vbNewLine & _
                            "- Consider paying annually if your provider charges a service fee for paying monthly." & vbNewLine & _
                            "- Make sure you are not paying for any unnecessary riders on your insurance. For instance, if you have a rider that states that your life insurance will pay out should you die in a skydiving accident but you never plan on skydiving, you are paying for a rider that is not needed." & vbNewLine & _
                            "- Stop smoking. Many insurance companies charge as much as double for a policy holder that is a smoker."
            Tiptxt2.ScrollBars = ScrollBars.Vertical

        ElseIf sender.Equals(InternetFinaltxt) Then
            ' Internet and HomePhone only store their values. Bundle advice is shown only when the
            ' bundle box itself is entered.
            Instance.PreviousValue = CDbl(InternetFinaltxt.Text)
        ElseIf sender.Equals(HomePhoneFinaltxt) Then
            Instance.PreviousValue = CDbl(HomePhoneFinaltxt.Text)
        ElseIf sender.Equals(HealthInsuranceFinaltxt) Then
            ' Health insurance branch: stores the value and shows the panel together on
            ' consecutive lines, in the same order as the other tip branches.
            Instance.PreviousValue = CDbl(HealthInsuranceFinaltxt.Text)
            FinancialTipBox.Visible = True
            Tiptxt2.Visible = True

            Tiptxt2.Text = "Health Insurance: " & vbNewLine & _
                            "- Increase your yearly deductible which will lower your monthly bill. However, make sure that you put money aside, to cover your deductible, in case there is a need to visit the doctor or hospital." & vbNewLine & _
                            "- Review your healthcare plan yearly to make sure you are not paying for unnecessary items." & vbNewLine & _
                            "- Pay premiums annually and avoid monthly service fees. Ask your insurance agent if there are additional discounts for paying annually." & vbNewLine & _
                            "- Check ahead to make sure the doctor hospital you want to use is in your healthcare network." & vbNewLine & _
                            "- If a medical bill seems excessive, try negotiating with the doctor's office. Many times they will discount the bill if you present a valid case. For instance, if you see a doctor only once for surgery but are billed for a surgery and consultation the billing department may remove the cost of the consultation because it was done on the same day of the surgery."
            Tiptxt2.ScrollBars = ScrollBars.Vertical

        ElseIf sender.Equals(GroceryFinaltxt) Then
            ' Grocery branch: stores the value, then shows the groceries advice.
            Instance.PreviousValue = CDbl(GroceryFinaltxt.Text)
            FinancialTipBox.Visible = True
            Tiptxt2.Visible = True

            Tiptxt2.Text = "Groceries: " & vbNewLine & _
                            "- Plan meals, and make a list, before going to the grocery store so as not to buy unnecessary items." & vbNewLine & _
                            "- Buy store brands at considerable savings." & vbNewLine & _
                            "- Use coupons for items that you need." & vbNewLine & _
                            "- Buy items in bulk if the cost is less per item." & vbNewLine & _
                            "- Check out your stores discount bins for needed items at a discounted price." & vbNewLine & _
                            "- Do not buy toiletries at grocery store; they are typically 25% higher than drug stores."
            Tiptxt2.ScrollBars = ScrollBars.Vertical
        ElseIf sender.Equals(GasolineFinaltxt) Then
            ' Gasoline shares the "Auto/Gas" heading and text with the AutoPayment branch, so both
            ' boxes display identical advice.
            Instance.PreviousValue = CDbl(GasolineFinaltxt.Text)
            FinancialTipBox.Visible = True
            Tiptxt2.Visible = True

            Tiptxt2.Text = "Auto/Gas: " & vbNewLine & _
                            "- Keep your car in proper working order." & vbNewLine & _
                            "- If possible, carpool with others." & vbNewLine & _
                            "- Make sure tires are properly inflated. Under-inflated tires cause more friction with the road and increase fuel consumption." & vbNewLine & _
                            "- Lighten the load in your car. A trunk full of unnecessary items will make your car heavier and increase fuel consumption." & vbNewLine & _
                            "- Slow down and brake properly. Cars use more fuel upon acceleration, driving slower will decrease the amount of fuel your car uses. Constantly accelerating and breaking, in traffic, increases fuel usage." & vbNewLine & _
                            "- Do not let your car sit and idle when you are not using it. Idling uses more fuel than restarting the engine."
            Tiptxt2.ScrollBars = ScrollBars.Vertical
        ElseIf sender.Equals(ElectricityFinaltxt) Then
            ' Electricity branch: its text duplicates the Natural Gas branch word for word.
            Instance.PreviousValue = CDbl(ElectricityFinaltxt.Text)
            FinancialTipBox.Visible = True
            Tiptxt2.Visible = True

            Tiptxt2.Text = "Electricity/Natural Gas: " & vbNewLine & _
                            "- Call your utility provider and ask for a free home energy audit. This will give you a list of things you can do to lessen your homes use of electricity or gas." & vbNewLine & _
                            "- Use an energy effecient programmable thermostat." & vbNewLine & _
                            "- Install dimmer switches which allow you to use less energy when lights are on." & vbNewLine & _
                            "- Turn lights off when not needed." & vbNewLine & _
                            "- Close blinds and curtains during the hottest time of the day." & vbNewLine & _
                            "- Install ceiling fans; they will keep air circulating through your and your air conditioner/heater will not have to work nearly as hard to cool/heat each room." & vbNewLine & _
                            "- Eliminate phantom loads from items that use electricity. Believe it or not, televisions, VCRs, stereos, kitchen appliances, computers, etc. use 3 times energy when they are not in use but are plugged into an outlet. Unplug items when not in use or use a power strip and turn it off when items are not being used." & vbNewLine & _
                            "- Keep your fridge and freezer full; this acts as insulation and your appliance will use less energy. Add a bag of ice to the freezer if it is not full of food."
            Tiptxt2.ScrollBars = ScrollBars.Vertical

        ElseIf sender.Equals(CreditFinaltxt) Then
            ' Credit branch: same store-and-show sequence as the others, but with a shorter
            ' three-tip list.
            Instance.PreviousValue = CDbl(CreditFinaltxt.Text)
            FinancialTipBox.Visible = True
            Tiptxt2.Visible = True

            Tiptxt2.Text = "Credit Cards: " & vbNewLine & _
                            "- Call your credit card companies and ask that they lower your interest rate." & vbNewLine & _
                            "- Stop using your credit cards. The more you use them the more you will be paying each month." & vbNewLine & _
                            "- Check into consolidating your credit cars; putting the debt onto the credit card with the lowest interest rate. It is very important to make sure there are no hidden fees, from the credit card company, before you do this."

            ' This is the only branch that sets ScrollBars.None. Any later tip branch sets
            ' Vertical again. Entering a box that only stores its value keeps None in effect along
            ' with the credit text.
            Tiptxt2.ScrollBars = ScrollBars.None

        ElseIf sender.Equals(ChildCareFinaltxt) Then
            ' ChildCare: stores the value only, so whatever tip was last shown stays visible.
            Instance.PreviousValue = CDbl(ChildCareFinaltxt.Text)
        ElseIf sender.Equals(CellPhoneFinaltxt) Then
            ' Cell phone branch: stores the value, then replaces the panel text with the phone
            ' advice.
            Instance.PreviousValue = CDbl(CellPhoneFinaltxt.Text)
            FinancialTipBox.Visible = True
            Tiptxt2.Visible = True

            Tiptxt2.Text = "Cell Phone: " & vbNewLine & _
                            "- Choose the right plan for you. You may find you are paying for hundreds of minutes you never use." & vbNewLine & _
                            "- When possible, use a LAN line to make and return calls." & vbNewLine & _
                            "- Avoid calling 411(information) from your cell phone, the charges can be .50 to $1.50 PER call." & vbNewLine & _
                            "- Many carriers will lower your bill if you get rid of extras such as caller identification, three way calling, call holding, etc." & vbNewLine & _
                            "- Cut back on, or get rid of, text messaging which can cause your bill to rise very quickly." & vbNewLine & _
                            "- Call your carrier, every 4 to 6 months, and tell them you are shopping around for a better rate. Let them know that you would like to stay with them but saving money is equally important. Look at other carriers' rates, before you make this call, so that you armed with the facts you need to get a better rate."
            Tiptxt2.ScrollBars = ScrollBars.Vertical

        ElseIf sender.Equals(BundleFinaltxt) Then
            ' Bundle branch: its advice covers internet, television and home phone together, which
            ' is the only place those three expenses get tips.
            Instance.PreviousValue = CDbl(BundleFinaltxt.Text)
            FinancialTipBox.Visible = True
            Tiptxt2.Visible = True

            Tiptxt2.Text = "Bundle package(internet, television, home phone): " & vbNewLine & _
                            "- Call your provider and ask for a better rate, let them know you are shopping other providers, as well. They are aware of the amount of competition and will almost always work with you." & vbNewLine & _
                            "- Ask your provider if a slower internet connection will lower your bill, many times it will." & vbNewLine & _
                            "- Get rid of all the excess channels on your television, keep it to basic cable. Or, get rid of cable TV altogether and watch shows/movies online; most at no charge." & vbNewLine & _
                            "- Eliminate extra features on your home phone. For example caller identification, call holding, three way calling, etc." & vbNewLine & _
                            "- If you have a cell phone with free long distance, cancel the long distance on your home phone." & vbNewLine & _
                            "- Instead of dialing 411(information) on your home phone, use the phone book or your computer to find a phone number."
            Tiptxt2.ScrollBars = ScrollBars.Vertical

        ElseIf sender.Equals(AutoPaymentFinaltxt) Then
            ' AutoPayment stores its own value but shows the same Auto/Gas text as the Gasoline
            ' branch.
            Instance.PreviousValue = CDbl(AutoPaymentFinaltxt.Text)
            FinancialTipBox.Visible = True
            Tiptxt2.Visible = True

            Tiptxt2.Text = "Auto/Gas: " & vbNewLine & _
                            "- Keep your car in proper working order." & vbNewLine & _
                            "- If possible, carpool with others." & vbNewLine & _
                            "- Make sure tires are properly inflated. Under-inflated tires cause more friction with the road and increase fuel consumption." & vbNewLine & _
                            "- Lighten the load in your car. A trunk full of unnecessary items will make your car heavier and increase fuel consumption." & vbNewLine & _
                            "- Slow down and brake properly. Cars use more fuel upon acceleration, driving slower will decrease the amount of fuel your car uses. Constantly accelerating and breaking, in traffic, increases fuel usage." & vbNewLine & _
                            "- Do not let your car sit and idle when you are not using it. Idling uses more fuel than restarting the engine."
            ' Restores the vertical scroll bar, in case the Credit branch last set it to None.
            Tiptxt2.ScrollBars = ScrollBars.Vertical
        End If
    End Sub

End Class
