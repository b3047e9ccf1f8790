' Fills three PDF form templates, kept in a PDFfiles folder under the application's startup path,
' with data read from CurrentUser.User. Each result is written to a "Mortgage Reduction Files"
' folder under the user's Documents directory. Each transfer method opens a PdfReader on its
' template, wraps it in a PdfStamper that writes to a new FileStream, and sets AcroFields by their
' exact names. It then flattens the form and closes the stamper, which writes the output. The
' calculator functions at the end read the same shared user object to produce the totals printed
' on the forms, so that object must be fully populated before any transfer runs.
Imports iTextSharp.text.pdf
Imports iTextSharp.text
Imports System.IO
Public Class PDFassist
    ''' <summary>
    ''' Documents folder, resolved once when the instance is created. Every output path appends
    ''' "\Mortgage Reduction Files\..." to it. FileMode.Create creates or overwrites the file but
    ''' not the folder, so FileStream throws if that folder does not exist.
    ''' </summary>
    Dim path As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
    ''' <summary>
    ''' Builds the main application form. Property-type and hardship-term boxes use "On"/"Off" as
    ''' values, while the "Check Box" fields use "Yes"/"No", because each value must match the
    ''' export value defined for that checkbox in the template. Income lines are per person or
    ''' combined depending on the CoBorrower flag.
    ''' </summary>
    Public Sub RMApdfTRANSFER()

        Try
            ' The template is resolved relative to the executable's folder, so the PDFfiles
            ' directory must ship beside the program.
            Dim file As String = Application.StartupPath & "\PDFfiles\New Mr Form (1).pdf"
            Dim newFile As String = path & "\Mortgage Reduction Files\Final_RMA Interactive - Updated.pdf"
            Dim reader As New PdfReader(file)
            ' FileMode.Create replaces any earlier output of the same name on each run.
            Dim stamper As New PdfStamper(reader, New FileStream(newFile, FileMode.Create))
            Dim fields As AcroFields = stamper.AcroFields

            ' Credit card payments plus secured debts, later written to fill_31. For example, 250
            ' + 400 gives 650.
            Dim totalexpense As Double = CurrentUser.User.CreditPayment + CurrentUser.User.SecuredDebts

            'Property Type
            fields.SetField("Keep the Property", If(CurrentUser.User.KeepThisProperty, "On", "Off"))
            fields.SetField("My Primary Residence", If(CurrentUser.User.PrimaryResidence, "On", "Off"))
            fields.SetField("Owner Occupied", If(CurrentUser.User.OwnerOccupied, "On", "Off"))
            fields.SetField("Sell the Property", If(CurrentUser.User.SellThisProperty, "On", "Off"))
            fields.SetField("A Second Home", If(CurrentUser.User.SecondHome, "On", "Off"))
            fields.SetField("Renter occupied", If(CurrentUser.User.RenterOccupied, "On", "Off"))
            fields.SetField("An Investment Property", If(CurrentUser.User.Investment, "On", "Off"))
            fields.SetField("Vacant", If(CurrentUser.User.Vacant, "On", "Off"))

            'Personal Information
            fields.SetField("ORROWERS NME", CurrentUser.User.Name)
            fields.SetField("COORROWERS NME", CurrentUser.User.CoBorrowerName)
            fields.SetField("SOCIAL SECURITY NUMBER", CurrentUser.User.SocialSecurityNumber)
            ' When the stored date text is exactly "12:00:00 AM", an empty string is written
            ' instead. Any other text is copied unchanged. The same rule is applied to the
            ' co-borrower birth date and the offer date.
            fields.SetField("DATE OF BIRTH", If(CurrentUser.User.DoB = "12:00:00 AM", "", CurrentUser.User.DoB))
            fields.SetField("SOCIAL SECURITY NUMBER_2", CurrentUser.User.CoBorrowerSocialSecurityNumber)
            fields.SetField("DATE OF BIRTH_2", If(CurrentUser.User.CoBorrowerDoB = "12:00:00 AM", "", CurrentUser.User.CoBorrowerDoB))
            fields.SetField("HOME PHONE NUMBER WITH AREA CODE", CurrentUser.User.HomePhoneNumber)
            fields.SetField("HOME PHONE NUMBER WITH AREA CODE_2", CurrentUser.User.CoBorrowerHomePhoneNumber)
            fields.SetField("CELL OR WORK NUMBER WITH AREA CODE", CurrentUser.User.CellPhoneNumber)
            fields.SetField("CELL OR WORK NUMBER WITH AREA CODE_2", CurrentUser.User.CoBorrowerCellPhoneNumber)
            fields.SetField("MAILING ADDRESS", CurrentUser.User.MailingAddress)
            ' A blank or whitespace-only property address prints "Same", as the field's own label
            ' asks. Otherwise the address is copied untrimmed.
            fields.SetField("PROPERTY ADDRESS IF SAME AS MAILING ADDRESS JUST WRITE SAME", If(CurrentUser.User.PropertyAddress.Trim = "", "Same", CurrentUser.User.PropertyAddress))
            fields.SetField("EMAIL ADDRESS", CurrentUser.User.EmailAddress)
            fields.SetField("If yes what was the listing date", CurrentUser.User.ListingDate)
            'HUD Counselors Information
            fields.SetField("Counselors Name", CurrentUser.User.CounselorName)
            fields.SetField("Amount of Offer", CurrentUser.User.OfferAmount)
            fields.SetField("gencys Name", CurrentUser.User.AgencyName)
            fields.SetField("Date of offer", If(CurrentUser.User.OfferDate = "12:00:00 AM", "", CurrentUser.User.OfferDate))
            fields.SetField("ounselors Phone Number", CurrentUser.User.CounselorNumber)
            fields.SetField("gents Name", CurrentUser.User.AgentName)
            fields.SetField("gents Phone Number", CurrentUser.User.AgentNumber)
            fields.SetField("ounselors Email Address", CurrentUser.User.CounselorEmail)
            'Property Assocaition Fees
            fields.SetField("Total monthly amount", CurrentUser.User.AssociationFees)
            fields.SetField("Name and address that fees are paid to", CurrentUser.User.HOAPaidTo)
            'Bankruptcy
            fields.SetField("Bankruptcy case number", CurrentUser.User.CaseNumber)
            'Mortage expense
            fields.SetField("Text1", CurrentUser.User.LoanId)
            fields.SetField("Text15", CurrentUser.User.FilingDate)
            'Financial worksheet
            fields.SetField("fill_15", CurrentUser.User.Mortgage)
            fields.SetField("fill_16", CurrentUser.User.CheckingAccount1)
            fields.SetField("fill_19", CurrentUser.User.SecondMortagePayment)
            fields.SetField("fill_20", CurrentUser.User.CheckingAccount2)
            fields.SetField("fill_22", CurrentUser.User.HomeownersInsurance)
            fields.SetField("fill_23", CurrentUser.User.SavingMarket)
            fields.SetField("fill_27", CurrentUser.User.PropertyTax)
            fields.SetField("fill_29", CurrentUser.User.Cd)
            ' Receives the credit-plus-secured-debt sum computed at the top of the method.
            fields.SetField("fill_31", totalexpense)
            fields.SetField("fill_33", CurrentUser.User.Stock)
            fields.SetField("fill_35", CurrentUser.User.ChildCare)
            fields.SetField("fill_37", CurrentUser.User.CashOnHand)
            fields.SetField("fill_41", CurrentUser.User.AutoPayment)
            fields.SetField("fill_43", CurrentUser.User.OtherRealEstate)
            fields.SetField("fill_46", CurrentUser.User.AssociationFees)
            ' Fixed text that points the reader to the separate worksheet produced by
            ' FinancialWorkSheetTransfer.
            fields.SetField("See financial worksheet", "See Financial Worksheet")
            ' LiabilityCalc2 is the household-bills subset, which leaves out housing costs, auto
            ' and credit card payments, and child care; several of those have their own fill_
            ' fields above.
            fields.SetField("Other_4", LiabilityCalc2())
            fields.SetField("fill_47", CurrentUser.User.OtherAsset)
            ' Gross-based income total, total liabilities and total assets are computed at call
            ' time from the current user data.
            fields.SetField("fill_53", IncomeCalcGross())
            fields.SetField("fill_54", TotalLiabilityCalc())
            fields.SetField("fill_56", AssetsCalculator())

            'Whole Loan information
            fields.SetField("Lien Holders NameRow1", CurrentUser.User.LienHolderName1)
            ' Two lien values are joined with " / " into one box. For example, 150000 and 4.5
            ' become "150000 / 4.5".
            fields.SetField("Balance  Interest RateRow1", CurrentUser.User.LienBalance1 & " / " & CurrentUser.User.LienPhoneNumber1)
            fields.SetField("Loan NumberRow1", CurrentUser.User.LienLoanNumber1)
            fields.SetField("Date Hardship Began is", CurrentUser.User.HardshipStart)
            fields.SetField("Shortterm under 6 months", If(CurrentUser.User.ShortTerm, "On", "Off"))
            fields.SetField("Mediumterm 6  12 months", If(CurrentUser.User.MediumTerm, "On", "Off"))
            fields.SetField("Longterm or Permanent Hardship greater than 12 months", If(CurrentUser.User.LongTerm, "On", "Off"))
            ' Each box in a pair is driven by its own flag. If both flags are set, both boxes
            ' print checked, and if neither is set, both stay clear.
            fields.SetField("Check Box6", If(CurrentUser.User.OfferRecieved, "Yes", "No"))
            fields.SetField("Check Box7", If(CurrentUser.User.OfferNotRecieved, "Yes", "No"))
            fields.SetField("Check Box8", If(CurrentUser.User.PropertyForSale, "Yes", "No"))
            fields.SetField("Check Box9", If(CurrentUser.User.PropertyNotForSale, "Yes", "No"))
            fields.SetField("Check Box10", If(CurrentUser.User.ForSaleByOwner, "Yes", "No"))
            fields.SetField("Check Box11", If(CurrentUser.User.NotForSaleByOwner, "Yes", "No"))
            ' This pair is derived from the single Bankruptcy flag, so exactly one of the two
            ' boxes is always checked.
            fields.SetField("Check Box12.0.0", If(CurrentUser.User.Bankruptcy, "Yes", "No"))
            fields.SetField("Check Box12.0.1", If(Not CurrentUser.User.Bankruptcy, "Yes", "No"))
            fields.SetField("Check Box12.1.0", If(CurrentUser.User.Chapter7, "Yes", "No"))
            fields.SetField("Check Box12.1.1", If(CurrentUser.User.Chapter13, "Yes", "No"))
            fields.SetField("Check Box12.2.0", If(CurrentUser.User.BankruptcyDischargeTrue, "Yes", "No"))
            fields.SetField("Check Box12.2.1", If(CurrentUser.User.BankruptcyDischargeFalse, "Yes", "No"))
            fields.SetField("Check Box13", If(CurrentUser.User.HOAfeeYes, "Yes", "No"))
            fields.SetField("Check Box14", If(CurrentUser.User.HOAfeeNo, "Yes", "No"))
            ' Like the bankruptcy pair, Check Box16 and Check Box17 come from one flag and are
            ' therefore mutually exclusive.
            fields.SetField("Check Box16", If(CurrentUser.User.CreditCounseling, "Yes", "No"))
            fields.SetField("Check Box17", If(CurrentUser.User.CreditCounseling = False, "Yes", "No"))
            'Check Box 2.0 Unemployment
            fields.SetField("Check Box2.0", If(CurrentUser.User.Unemployment, "Yes", "No"))
            fields.SetField("Check Box2.1", If(CurrentUser.User.Underemployment, "Yes", "No"))
            fields.SetField("Check Box2.2", If(CurrentUser.User.DeathofEarner, "Yes", "No"))
            fields.SetField("Check Box2.3", If(CurrentUser.User.IncomeReduc, "Yes", "No"))
            fields.SetField("Check Box2.4.0", If(CurrentUser.User.Disability, "Yes", "No"))
            fields.SetField("Check Box2.5", If(CurrentUser.User.Divorce, "Yes", "No"))
            fields.SetField("Check Box2.4.1", If(CurrentUser.User.Disaster, "Yes", "No"))
            fields.SetField("Check Box2.4.2.0", If(CurrentUser.User.Transfer, "Yes", "No"))
            fields.SetField("Check Box2.4.2.1.0.0", If(CurrentUser.User.BusinessFail, "Yes", "No"))


            'Calculating Gross & Net incomes for PDF file
            If CurrentUser.User.CoBorrower Then
                Dim calc As Double =
                    CurrentUser.User.GrossIncome + CurrentUser.User.CoGrossIncome
                fields.SetField("fill_14", calc)
                calc = CurrentUser.User.AlimonyIncome _
                    + CurrentUser.User.CoAlimonyIncome
                fields.SetField("fill_21", calc)
                calc = CurrentUser.User.SocialSecurityIncome _
                     + CurrentUser.User.CoSocialSecurityIncome
                fields.SetField("fill_25", calc)
                calc = CurrentUser.User.OtherAnnuities _
                    + CurrentUser.User.CoOtherAnnuities
                fields.SetField("fill_30", calc)
                calc = CurrentUser.User.TipsCommissionIncome _
                    + CurrentUser.User.CoTipsCommissionIncome
                fields.SetField("fill_34", calc)
                calc = CurrentUser.User.OtherIncome _
                    + CurrentUser.User.CoOtherIncome
                fields.SetField("fill_51", calc)
                calc = CurrentUser.User.FoodStampIncome _
                    + CurrentUser.User.CoFoodStampIncome
                fields.SetField("fill_49", calc)
                calc = CurrentUser.User.UnemploymentIncome _
                    + CurrentUser.User.CoUnemploymentIncome
                fields.SetField("fill_45", calc)
                calc = CurrentUser.User.RentsReceived _
                      + CurrentUser.User.CoRentsReceived
                fields.SetField("fill_39", calc)
            Else
                fields.SetField("fill_14", CurrentUser.User.GrossIncome)
                fields.SetField("fill_21", CurrentUser.User.AlimonyIncome)
                fields.SetField("fill_25", CurrentUser.User.SocialSecurityIncome)
                fields.SetField("fill_30", CurrentUser.User.OtherAnnuities)
                fields.SetField("fill_34", CurrentUser.User.TipsCommissionIncome)
                fields.SetField("fill_51", CurrentUser.User.OtherIncome)
                fields.SetField("fill_49", CurrentUser.User.FoodStampIncome)
                fields.SetField("fill_45", CurrentUser.User.UnemploymentIncome)
                fields.SetField("fill_39", CurrentUser.User.RentsReceived)
            End If
            ' Flattening turns the filled fields into static page content so the output can no
            ' longer be edited as a form. Close then writes the PDF and closes the file stream.
            stamper.FormFlattening = True
            stamper.Close()

        Catch ex As Exception
            ' Any failure, such as a missing template, an absent output folder or a locked output
            ' file, is shown in a message box and not rethrown, so the caller cannot tell whether
            ' the file was produced.
            MsgBox(ex.Message, , "Error")
        End Try

    End Sub
    ''' <summary>
    ''' Builds the financial worksheet. Every money value passes through FormatCurrency, which
    ''' formats with the current culture's currency settings. Unlike RMApdfTRANSFER, the
    ''' per-category income lines here always add borrower and co-borrower amounts, whatever the
    ''' CoBorrower flag says.
    ''' </summary>
    Public Sub FinancialWorkSheetTransfer()
        Try
            Dim file As String = Application.StartupPath & "\PDFfiles\Financial worksheet.pdf"
            Dim newFile As String = path & "\Mortgage Reduction Files" & "\Final_Financial worksheet reduction 2011.pdf"
            Dim reader As New PdfReader(file)
            Dim stamper As New PdfStamper(reader, New FileStream(newFile, FileMode.Create))
            Dim fields As AcroFields = stamper.AcroFields
            ' Scratch variable reused for each combined income category below.
            Dim calc As Double

            'Monthly Expenses
            fields.SetField("Account number", CurrentUser.User.LoanId)
            fields.SetField("Monthly amount", FormatCurrency(CurrentUser.User.Mortgage))
            fields.SetField("Property insurance", FormatCurrency(CurrentUser.User.HomeownersInsurance))
            fields.SetField("Property taxes", FormatCurrency(CurrentUser.User.PropertyTax))
            fields.SetField("HOA fees", FormatCurrency(CurrentUser.User.AssociationFees))
            fields.SetField("Second mortgage", FormatCurrency(CurrentUser.User.SecondMortagePayment))
            fields.SetField("Auto payments", FormatCurrency(CurrentUser.User.AutoPayment))
            ' Credit card and other-loan lines show the same two values that RMApdfTRANSFER adds
            ' into its fill_31 total.
            fields.SetField("Credit cards", FormatCurrency(CurrentUser.User.CreditPayment))
            fields.SetField("Other loans", FormatCurrency(CurrentUser.User.SecuredDebts))
            fields.SetField("Gasoline", FormatCurrency(CurrentUser.User.GasolineBill))
            fields.SetField("Electricity", FormatCurrency(CurrentUser.User.ElectricityBill))
            fields.SetField("Sewage and water", FormatCurrency(CurrentUser.User.WaterSewageBill))
            fields.SetField("Natural gas", FormatCurrency(CurrentUser.User.NaturalGasBill))
            fields.SetField("Cell phone", FormatCurrency(CurrentUser.User.CellPhoneBill))
            fields.SetField("Bundle package", FormatCurrency(CurrentUser.User.BundleBill))
            fields.SetField("Internet", FormatCurrency(CurrentUser.User.InternetBill))
            fields.SetField("Cable", FormatCurrency(CurrentUser.User.TVBill))
            fields.SetField("Home phone", FormatCurrency(CurrentUser.User.PhoneBill))
            fields.SetField("Health insurance", FormatCurrency(CurrentUser.User.HealthInsurance))
            fields.SetField("Auto insurance", FormatCurrency(CurrentUser.User.AutoInsurance))
            fields.SetField("Life insurance", FormatCurrency(CurrentUser.User.LifeInsurance))
            fields.SetField("Medication", FormatCurrency(CurrentUser.User.Medication))
            fields.SetField("Child care", FormatCurrency(CurrentUser.User.ChildCare))
            fields.SetField("Groceries", FormatCurrency(CurrentUser.User.Groceries))
            fields.SetField("Other", FormatCurrency(CurrentUser.User.OtherExpenses))
            'Incomes-------------------
            'Borrower--------------------------------------------------------------------------
            fields.SetField("Borrower name", CurrentUser.User.Name)
            fields.SetField("CoBorrower name", CurrentUser.User.CoBorrowerName)
            ' Gross and net income stay separate per person here. The combined totals below are
            ' net-based only.
            fields.SetField("Borrower gross income", FormatCurrency(CurrentUser.User.GrossIncome))
            fields.SetField("Borrowers net income", FormatCurrency(CurrentUser.User.NetIncome))
            fields.SetField("CoBorrower gross income", FormatCurrency(CurrentUser.User.CoGrossIncome))
            fields.SetField("Coborrower net income", FormatCurrency(CurrentUser.User.CoNetIncome))

            ' For example, borrower 800 + co-borrower 600 gives 1400, printed as a currency
            ' string.
            calc = CurrentUser.User.SocialSecurityIncome _
                 + CurrentUser.User.CoSocialSecurityIncome
            fields.SetField("Social security", FormatCurrency(calc))
            calc = CurrentUser.User.RentsReceived _
                 + CurrentUser.User.CoRentsReceived
            fields.SetField("Rental income", FormatCurrency(calc))
            calc = CurrentUser.User.UnemploymentIncome _
                 + CurrentUser.User.CoUnemploymentIncome
            fields.SetField("Unemployment income", FormatCurrency(calc))
            calc = CurrentUser.User.FoodStampIncome _
                 + CurrentUser.User.CoFoodStampIncome
            fields.SetField("Food stamps welfare income", FormatCurrency(calc))
            calc = CurrentUser.User.TipsCommissionIncome _
                    + CurrentUser.User.CoTipsCommissionIncome
            fields.SetField("Tipscommission bonus income", FormatCurrency(calc))
            calc = CurrentUser.User.OtherAnnuities _
                 + CurrentUser.User.CoOtherAnnuities
            fields.SetField("Pension retirement income", FormatCurrency(calc))
            calc = CurrentUser.User.OtherIncome _
                + CurrentUser.User.CoOtherIncome
            fields.SetField("Other income", FormatCurrency(calc))
            ' IncomeCalc includes alimony, which has no line of its own on this worksheet. When
            ' alimony is non-zero, this total exceeds the sum of the income lines shown.
            fields.SetField("Total net income", FormatCurrency(IncomeCalc()))
            ' LiabilityCalc covers every expense line written above. Depending on the Bundle flag,
            ' it uses either the bundle amount or the separate internet, phone and cable amounts,
            ' while all four lines still print.
            fields.SetField("Total expenses", FormatCurrency(LiabilityCalc()))
            'Surplus or Deficit
            calc = IncomeCalc()
            calc = calc - LiabilityCalc()
            ' SurplusCalc returns text. FormatCurrency converts it back to a number before
            ' formatting, so a value like "-500" is printed as a negative currency amount.
            fields.SetField("Surplus", FormatCurrency(SurplusCalc()))
            stamper.FormFlattening = True
            stamper.Close()
        Catch ex As Exception
            MsgBox(ex.Message, , "Error")
        End Try

    End Sub
    ''' <summary>
    ''' Computes net income minus total expenses and returns it as a string. For example, 4000 -
    ''' 4500 gives "-500". If the text contains ")", the opening parenthesis becomes a minus sign
    ''' and the closing one is dropped, leaving a plain signed number for FormatCurrency.
    ''' </summary>
    Function SurplusCalc()
        Dim calc As Double = IncomeCalc()
        calc = calc - LiabilityCalc()
        Dim st = calc.ToString
        If calc.ToString.Contains(")") Then
            st = st.Replace("(", "-")
            st = st.Replace(")", "")
        End If
        Return st
    End Function
    ''' <summary>
    ''' Chooses the single-borrower or co-borrower hardship letter template, fills the letter's text
    ''' blocks, and flattens the result. There is no Try block here, so a missing template or output
    ''' folder raises an exception to the caller.
    ''' </summary>
    Public Sub HardShipTransfer()
        Dim file As String
        If Not CurrentUser.User.CoBorrower Then
            file = Application.StartupPath & "\PDFfiles\Hardship Letter.pdf"
        Else
            file = Application.StartupPath & "\PDFfiles\Coborrow hardship.pdf"
        End If
        ' Both templates write to the same output name, so a later run overwrites the earlier
        ' letter whichever template was used.
        Dim newFile As String = path & "\Mortgage Reduction Files\Final_Hardship Letter.pdf"
        Dim reader As New PdfReader(file)
        Dim stamper As New PdfStamper(reader, New FileStream(newFile, FileMode.Create))
        Dim fields As AcroFields = stamper.AcroFields
        ' The two templates name some fields differently, so each branch uses its own template's
        ' spelling.
        If Not CurrentUser.User.CoBorrower Then
            fields.SetField("Opening", CurrentUser.User.Opening)
            fields.SetField("Reason", CurrentUser.User.Reason)
            fields.SetField("Improve", CurrentUser.User.Improve)
            fields.SetField("Help", CurrentUser.User.Help)
            fields.SetField("Account number", CurrentUser.User.LoanId)
        Else
            fields.SetField("Opening", CurrentUser.User.Opening)
            fields.SetField("Reason", CurrentUser.User.Reason)
            fields.SetField("Improve", CurrentUser.User.Improve)
            ' Lower-case "help" and "account number" match the co-borrower template. AcroFields
            ' lookups are case-sensitive, so the upper-case names from the other branch would not
            ' fill anything here.
            fields.SetField("help", CurrentUser.User.Help)
            fields.SetField("account number", CurrentUser.User.LoanId)
        End If

        stamper.FormFlattening = True
        stamper.Close()
    End Sub
    ''' <summary>
    ''' Adds the eight asset amounts. For example, checking 1000 + 500, savings 2000 and cash 100,
    ''' with the rest zero, gives 3600. It is written to fill_56 on the main form.
    ''' </summary>
    Function AssetsCalculator()
        Dim calc As Double = CurrentUser.User.CheckingAccount1 _
        + CurrentUser.User.CheckingAccount2
        calc = calc + CurrentUser.User.SavingMarket
        calc = calc + CurrentUser.User.Cd
        calc = calc + CurrentUser.User.Stock
        calc = calc + CurrentUser.User.CashOnHand
        calc = calc + CurrentUser.User.OtherRealEstate
        calc = calc + CurrentUser.User.OtherAsset
        Return calc
    End Function

#Region "Functions"
#Region "Income/Liabilities"
    ''' <summary>
    ''' Net-based total income used on the worksheet and by SurplusCalc. A single borrower
    ''' contributes net income plus eight other categories. With a co-borrower, all nine co-borrower
    ''' counterparts are added as well, so any co-borrower values are ignored when the flag is off.
    ''' </summary>
    Private Function IncomeCalc()
        Dim calc As Double
        If Not CurrentUser.User.CoBorrower Then
            calc = CurrentUser.User.NetIncome
            calc = calc + CurrentUser.User.SocialSecurityIncome
            calc = calc + CurrentUser.User.OtherAnnuities
            calc = calc + CurrentUser.User.TipsCommissionIncome
            calc = calc + CurrentUser.User.RentsReceived
            calc = calc + CurrentUser.User.UnemploymentIncome
            calc = calc + CurrentUser.User.FoodStampIncome
            calc = calc + CurrentUser.User.OtherIncome
            calc = calc + CurrentUser.User.AlimonyIncome
        Else
            calc = CurrentUser.User.NetIncome _
            + CurrentUser.User.SocialSecurityIncome _
            + CurrentUser.User.OtherAnnuities _
            + CurrentUser.User.TipsCommissionIncome _
            + CurrentUser.User.RentsReceived _
            + CurrentUser.User.UnemploymentIncome _
            + CurrentUser.User.FoodStampIncome _
            + CurrentUser.User.OtherIncome _
            + CurrentUser.User.AlimonyIncome _
            + CurrentUser.User.CoNetIncome _
            + CurrentUser.User.CoSocialSecurityIncome _
            + CurrentUser.User.CoOtherAnnuities _
            + CurrentUser.User.CoTipsCommissionIncome _
            + CurrentUser.User.CoRentsReceived _
            + CurrentUser.User.CoUnemploymentIncome _
            + CurrentUser.User.CoFoodStampIncome _
            + CurrentUser.User.CoOtherIncome _
            + CurrentUser.User.CoAlimonyIncome

        End If
        Return calc
    End Function
    ''' <summary>
    ''' Mirrors IncomeCalc but starts from gross income instead of net, for the main form's fill_53
    ''' total.
    ''' </summary>
    Private Function IncomeCalcGross()
        Dim calc As Double
        If Not CurrentUser.User.CoBorrower Then
            calc = CurrentUser.User.GrossIncome
            calc = calc + CurrentUser.User.SocialSecurityIncome
            calc = calc + CurrentUser.User.OtherAnnuities
            calc = calc + CurrentUser.User.TipsCommissionIncome
            calc = calc + CurrentUser.User.RentsReceived
            calc = calc + CurrentUser.User.UnemploymentIncome
            calc = calc + CurrentUser.User.FoodStampIncome
            calc = calc + CurrentUser.User.OtherIncome
            calc = calc + CurrentUser.User.AlimonyIncome
        Else
            calc = CurrentUser.User.GrossIncome _
            + CurrentUser.User.SocialSecurityIncome _
            + CurrentUser.User.OtherAnnuities _
            + CurrentUser.User.TipsCommissionIncome _
            + CurrentUser.User.RentsReceived _
            + CurrentUser.User.UnemploymentIncome _
            + CurrentUser.User.FoodStampIncome _
            + CurrentUser.User.OtherIncome _
            + CurrentUser.User.AlimonyIncome _
            + CurrentUser.User.CoGrossIncome _
            + CurrentUser.User.CoSocialSecurityIncome _
            + CurrentUser.User.CoOtherAnnuities _
            + CurrentUser.User.CoTipsCommissionIncome _
            + CurrentUser.User.CoRentsReceived _
            + CurrentUser.User.CoUnemploymentIncome _
            + CurrentUser.User.CoFoodStampIncome _
            + CurrentUser.User.CoOtherIncome _
            + CurrentUser.User.CoAlimonyIncome

        End If
        Return calc
    End Function
    ''' <summary>
    ''' Totals every monthly expense, including housing costs. The Bundle flag selects either the
    ''' single bundle bill or the separate internet, phone and TV bills, never both. For example, a
    ''' bundle of 150 counts once, even if the separate bills also hold values.
    ''' </summary>
    Private Function LiabilityCalc()
        Dim calc As Double = CurrentUser.User.AutoPayment _
            + CurrentUser.User.CreditPayment
        calc = calc + CurrentUser.User.SecuredDebts
        calc = calc + CurrentUser.User.GasolineBill
        calc = calc + CurrentUser.User.ElectricityBill
        calc = calc + CurrentUser.User.NaturalGasBill
        calc = calc + CurrentUser.User.WaterSewageBill
        calc = calc + CurrentUser.User.CellPhoneBill
        If CurrentUser.User.Bundle Then
            calc = calc + CurrentUser.User.BundleBill
        Else
            calc = calc + CurrentUser.User.InternetBill
            calc = calc + CurrentUser.User.PhoneBill
            calc = calc + CurrentUser.User.TVBill
        End If
        calc = calc + CurrentUser.User.HealthInsurance
        calc = calc + CurrentUser.User.AutoInsurance
        calc = calc + CurrentUser.User.LifeInsurance
        calc = calc + CurrentUser.User.Medication
        calc = calc + CurrentUser.User.ChildCare
        calc = calc + CurrentUser.User.Groceries

        calc = calc + CurrentUser.User.Mortgage
        calc = calc + CurrentUser.User.PropertyTax
        calc = calc + CurrentUser.User.AssociationFees
        calc = calc + CurrentUser.User.HomeownersInsurance
        calc = calc + CurrentUser.User.SecondMortagePayment

        calc = calc + CurrentUser.User.OtherExpenses
        Return calc
    End Function
    ''' <summary>
    ''' Subset of LiabilityCalc that leaves out auto and credit card payments, child care, and every
    ''' housing item. calc starts at zero, the default for an uninitialised Double. The same Bundle
    ''' rule applies.
    ''' </summary>
    Private Function LiabilityCalc2()
        Dim calc As Double
        calc = calc + CurrentUser.User.SecuredDebts
        calc = calc + CurrentUser.User.GasolineBill
        calc = calc + CurrentUser.User.ElectricityBill
        calc = calc + CurrentUser.User.NaturalGasBill
        calc = calc + CurrentUser.User.WaterSewageBill
        calc = calc + CurrentUser.User.CellPhoneBill
        If CurrentUser.User.Bundle Then
            calc = calc + CurrentUser.User.BundleBill
        Else
            calc = calc + CurrentUser.User.InternetBill
            calc = calc + CurrentUser.User.PhoneBill
            calc = calc + CurrentUser.User.TVBill
        End If
        calc = calc + CurrentUser.User.HealthInsurance
        calc = calc + CurrentUser.User.AutoInsurance
        calc = calc + CurrentUser.User.LifeInsurance
        calc = calc + CurrentUser.User.Medication
        calc = calc + CurrentUser.User.Groceries


        calc = calc + CurrentUser.User.OtherExpenses
        Return calc
    End Function
    ''' <summary>
    ''' Adds back exactly the items LiabilityCalc2 leaves out, so for the same data it sums the same
    ''' set of terms as LiabilityCalc. The main form's fill_54 total therefore matches the
    ''' worksheet's "Total expenses".
    ''' </summary>
    Private Function TotalLiabilityCalc()
        Dim calc As Double = LiabilityCalc2()
        calc = calc + CurrentUser.User.Mortgage
        calc = calc + CurrentUser.User.PropertyTax
        calc = calc + CurrentUser.User.AssociationFees
        calc = calc + CurrentUser.User.ChildCare
        calc = calc + CurrentUser.User.AutoPayment
        calc = calc + CurrentUser.User.HomeownersInsurance
        calc = calc + CurrentUser.User.SecondMortagePayment
        calc = calc + CurrentUser.User.CreditPayment
        Return calc
    End Function
#End Region
#End Region
End Class
