' Rebuilds a saved session by reading one '#'-delimited text file and assigning its entries, in
' file order, onto the existing CurrentUser.User record and a few pieces of form state.
' LoadIntoObject reads the whole file, splits it into entries, restores escaped '#' and '%'
' characters in each one, and then dispatches on a running index k to decide which property
' receives the entry. Entries 0 to 115 and 119 to 133 are user data. Entries 116 to 118 are the
' form's state: Instance.CurrentPage, the horizontal position of Car, and the visibility of
' AxWindowsMediaPlayer1. CurrentUser.User must already exist and carry the Name used to build the
' file path before this method is called. Properties whose entry is absent keep the values they
' already held.
Partial Public Class MortgageReduction2011
    Inherits System.Windows.Forms.Form

#Region "Save'n'Load? and Auto Save"

    ''' <summary>
    ''' Fills CurrentUser.User from the user's save file, and restores Instance.CurrentPage, the page marker,
    ''' horizontal position of Car and the visibility of the media player. Fields are matched only
    ''' by their position in the file, so the order of the Cases must stay in step with the order in
    ''' which the file is written. Inserting a field anywhere but the end shifts every later value
    ''' into the wrong property.
    ''' </summary>
    Private Sub LoadIntoObject()

        ' The path is the Documents folder, then Mortgage Reduction Files\SaveFiles\, then the
        ' user's Name plus ".txt", so Name must be set before the call. ReadAllText throws if the
        ' file does not exist or the name is not a legal file name. Nothing here catches that
        ' exception, so it propagates to the caller before any property is touched.
        Dim info As String = My.Computer.FileSystem.ReadAllText(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Mortgage Reduction Files\SaveFiles\" & CurrentUser.User.Name & ".txt")
        ' Every '#' is a field boundary. Save writes a '#' typed inside a value as "%23" (and '%'
        ' as "%25"), so a mailing address of "12 Main St #4" stays one entry; each entry is turned
        ' back below before it is used.
        Dim infoArr As String() = info.Split(New [Char]() {"#"c})
        Dim entry As String
        ' k holds the index of the field that the current entry belongs to, starting with LoanId
        ' at 0. Each Case sets k to its own number plus one, so after entry n has been handled k
        ' equals n + 1.
        Dim k As Integer = 0

        'Window Locations
        Dim tempInt As Integer
        ' p starts as a default Point at (0, 0). It is used only to build Car's new location, and
        ' only its X comes from the file.
        Dim p As Point

        ' Every entry is visited once, in order. If the file holds fewer than 134 entries, the
        ' properties for the missing indices are never assigned and keep their previous values.
        ' Any entries beyond index 133 match no Case and are passed over.
        For Each entry In infoArr
            ' The order of the two Replace calls matters. A literal "%23" typed by the user is
            ' written as "%2523". Replacing "%23" first finds no match there, and the "%25" step
            ' then gives back "%23". Reversing the two calls would turn it into "#".
            entry = entry.Replace("%23", "#").Replace("%25", "%")

            ' The Case is chosen only by position. No entry is checked against a field name, so a
            ' value in the wrong slot is silently assigned to the wrong property, or fails to
            ' convert.
            Select Case k
                Case 0
                    ' Visual Basic Cases never fall through, so each Exit Select just ends the
                    ' Select and the loop moves on to the next entry.
                    k = 1
                    ' Free-text fields such as LoanId and Lender are stored exactly as they were
                    ' unescaped, and an empty entry stores an empty string.
                    CurrentUser.User.LoanId = entry
                    Exit Select
                Case 1
                    k = 2
                    CurrentUser.User.Lender = entry
                    Exit Select
                Case 2
                    k = 3
                    CurrentUser.User.MortgageBalance = entry
                    Exit Select
                Case 3
                    k = 4
                    CurrentUser.User.PropertyAddress = entry
                    Exit Select
                Case 4
                    k = 5
                    CurrentUser.User.MailingAddress = entry
                    Exit Select
                Case 5
                    k = 6
                    CurrentUser.User.EmailAddress = entry
                    Exit Select
                Case 6
                    k = 7
                    ' Only the exact text "False" gives False, compared case-sensitively under the
                    ' default binary comparison. An empty entry, "false" or any other text all
                    ' make MailingCheck True.
                    If entry = "False" Then
                        CurrentUser.User.MailingCheck = False
                    Else
                        CurrentUser.User.MailingCheck = True
                    End If
                    Exit Select
                Case 7
                    k = 8
                    ' This empty-entry check repeats for every money amount below. Visual Basic
                    ' cannot convert "" to a number and would throw InvalidCastException, so a
                    ' blank field is stored as 0.0 instead.
                    If entry = "" Then
                        CurrentUser.User.CheckingAccount1 = 0.0
                    Else
                        ' Non-empty text goes through Visual Basic's implicit string-to-number
                        ' conversion, which follows the current culture's number format. For
                        ' example, "1250.75" becomes 1250.75. Text that is not a number throws
                        ' here and ends the load with every later property left unassigned.
                        CurrentUser.User.CheckingAccount1 = entry
                    End If
                    Exit Select
                Case 8
                    k = 9
                    If entry = "" Then
                        CurrentUser.User.CheckingAccount2 = 0.0
                    Else
                        CurrentUser.User.CheckingAccount2 = entry
                    End If
                    Exit Select
                Case 9
                    k = 10
                    If entry = "" Then
                        CurrentUser.User.SavingMarket = 0.0
                    Else
                        CurrentUser.User.SavingMarket = entry
                    End If
                    Exit Select
                Case 10
                    k = 11
                    If entry = "" Then
                        CurrentUser.User.Cd = 0.0
                    Else
                        CurrentUser.User.Cd = entry
                    End If
                    Exit Select
                Case 11
                    k = 12
                    If entry = "" Then
                        CurrentUser.User.Stock = 0.0
                    Else
                        CurrentUser.User.Stock = entry
                    End If
                    Exit Select
                Case 12
                    k = 13
                    If entry = "" Then
                        CurrentUser.User.CashOnHand = 0.0
                    Else
                        CurrentUser.User.CashOnHand = entry
                    End If
                    Exit Select
                Case 13
                    k = 14
                    If entry = "" Then
                        CurrentUser.User.OtherRealEstate = 0.0
                    Else
                        CurrentUser.User.OtherRealEstate = entry
                    End If
                    Exit Select
                Case 14
                    k = 15
                    If entry = "" Then
                        CurrentUser.User.GrossIncome = 0.0
                    Else
                        CurrentUser.User.GrossIncome = entry
                    End If
                    Exit Select
                Case 15
                    k = 16
                    If entry = "" Then
                        CurrentUser.User.NetIncome = 0.0
                    Else
                        CurrentUser.User.NetIncome = entry
                    End If
                    Exit Select
                Case 16
                    k = 17
                    If entry = "" Then
                        CurrentUser.User.SocialSecurityIncome = 0.0
                    Else
                        CurrentUser.User.SocialSecurityIncome = entry
                    End If
                    Exit Select
                Case 17
                    k = 18
                    If entry = "" Then
                        CurrentUser.User.OtherAnnuities = 0.0
                    Else
                        CurrentUser.User.OtherAnnuities = entry
                    End If
                    Exit Select
                Case 18
                    k = 19
                    If entry = "" Then
                        CurrentUser.User.TipsCommissionIncome = 0.0
                    Else
                        CurrentUser.User.TipsCommissionIncome = entry
                    End If
                    Exit Select
                Case 19
                    k = 20
                    If entry = "" Then
                        CurrentUser.User.RentsReceived = 0.0
                    Else
                        CurrentUser.User.RentsReceived = entry
                    End If
                    Exit Select
                Case 20
                    k = 21
                    If entry = "" Then
                        CurrentUser.User.UnemploymentIncome = 0.0
                    Else
                        CurrentUser.User.UnemploymentIncome = entry
                    End If
                    Exit Select
                Case 21
                    k = 22
                    If entry = "" Then
                        CurrentUser.User.FoodStampIncome = 0.0
                    Else
                        CurrentUser.User.FoodStampIncome = entry
                    End If
                    Exit Select
                Case 22
                    k = 23
                    If entry = "" Then
                        CurrentUser.User.OtherIncome = 0.0
                    Else
                        CurrentUser.User.OtherIncome = entry
                    End If
                    Exit Select
                Case 23
                    k = 24
                    If entry = "" Then
                        CurrentUser.User.AlimonyIncome = 0.0
                    Else
                        CurrentUser.User.AlimonyIncome = entry
                    End If
                    Exit Select
                ' This entry and the next two each hold one keyword that chooses among several
                ' separate Boolean properties, rather than a single True/False value.
                Case 24
                    k = 25
                    ' Only the flag that matches the keyword is set, and only ever to True.
                    ' Neither flag is set to False here, so with any other text both
                    ' KeepThisProperty and SellThisProperty keep whatever they held before.
                    If entry = "Keep" Then
                        CurrentUser.User.KeepThisProperty = True
                    ElseIf entry = "Sell" Then
                        CurrentUser.User.SellThisProperty = True
                    End If
                    Exit Select
                Case 25
                    k = 26
                    ' One keyword from "Primary", "Second" and "Investment" switches on the
                    ' matching property. The other two are left untouched, and an unmatched or
                    ' empty entry changes none of them.
                    If entry = "Primary" Then
                        CurrentUser.User.PrimaryResidence = True
                    ElseIf entry = "Second" Then
                        CurrentUser.User.SecondHome = True
                    ElseIf entry = "Investment" Then
                        CurrentUser.User.Investment = True
                    End If
                    Exit Select
                Case 26
                    k = 27
                    ' The occupancy keyword works the same way: "Owner", "Renter" or "Vacant" sets
                    ' one of three flags to True and leaves the rest alone.
                    If entry = "Owner" Then
                        CurrentUser.User.OwnerOccupied = True
                    ElseIf entry = "Renter" Then
                        CurrentUser.User.RenterOccupied = True
                    ElseIf entry = "Vacant" Then
                        CurrentUser.User.Vacant = True
                    End If
                    Exit Select
                Case 27
                    k = 28
                    ' Unlike MailingCheck, Bankruptcy changes only on an exact "True" or "False".
                    ' An empty entry leaves its previous value in place.
                    If entry = "True" Then
                        CurrentUser.User.Bankruptcy = True
                    ElseIf entry = "False" Then
                        CurrentUser.User.Bankruptcy = False
                    End If
                    Exit Select
                Case 28
                    k = 29
                    CurrentUser.User.Residents = entry
                    Exit Select
                Case 29
                    k = 30
                    ' The two Ifs test the same entry, so at most one of them can match.
                    ' "Chapter7" sets Chapter7 and "Chapter13" sets Chapter13, and any other text
                    ' sets neither.
                    If entry = "Chapter7" Then
                        CurrentUser.User.Chapter7 = True
                    End If
                    If entry = "Chapter13" Then
                        CurrentUser.User.Chapter13 = True
                    End If
                    Exit Select
                Case 30
                    k = 31
                    CurrentUser.User.FilingDate = entry
                    Exit Select
                Case 31
                    k = 32
                    CurrentUser.User.CaseNumber = entry
                    Exit Select
                Case 32
                    k = 33
                    ' The discharge answer is spread over two properties. "True" switches on
                    ' BankruptcyDischargeTrue and "False" switches on BankruptcyDischargeFalse,
                    ' and neither is ever reset to False here.
                    If entry = "True" Then
                        CurrentUser.User.BankruptcyDischargeTrue = True
                    End If
                    If entry = "False" Then
                        CurrentUser.User.BankruptcyDischargeFalse = True
                    End If
                    Exit Select
                Case 33
                    k = 34
                    ' Entries 33 to 37 hold the co-borrower's identity and phone details as plain
                    ' strings. They are assigned whether or not entry 43 later marks a co-borrower
                    ' as present.
                    CurrentUser.User.CoBorrowerName = entry
                    Exit Select
                Case 34
                    k = 35
                    CurrentUser.User.CoBorrowerSocialSecurityNumber = entry
                    Exit Select
                Case 35
                    k = 36
                    CurrentUser.User.CoBorrowerDoB = entry
                    Exit Select
                Case 36
                    k = 37
                    CurrentUser.User.CoBorrowerHomePhoneNumber = entry
                    Exit Select
                Case 37
                    k = 38
                    CurrentUser.User.CoBorrowerCellPhoneNumber = entry
                    Exit Select
                Case 38
                    k = 39
                    ' Name is overwritten from the file after the path has already been built, so
                    ' it does not affect this read. A stored name that differs from the current
                    ' one does change the file that the next call to this method opens.
                    CurrentUser.User.Name = entry
                    Exit Select
                Case 39
                    k = 40
                    CurrentUser.User.SocialSecurityNumber = entry
                    Exit Select
                Case 40
                    k = 41
                    CurrentUser.User.DoB = entry
                    Exit Select
                Case 41
                    k = 42
                    CurrentUser.User.HomePhoneNumber = entry
                    Exit Select
                Case 42
                    k = 43
                    CurrentUser.User.CellPhoneNumber = entry
                    Exit Select
                Case 43
                    k = 44
                    ' Any text other than "True" makes CoBorrower False, including an empty entry.
                    ' This is the opposite default to MailingCheck and Bundle, where a blank entry
                    ' gives True.
                    If entry = "True" Then
                        CurrentUser.User.CoBorrower = True
                    Else
                        CurrentUser.User.CoBorrower = False
                    End If
                    Exit Select
                Case 44
                    k = 45
                    ' Entries 44 to 49 are monthly expense amounts. They use the same blank-to-0.0
                    ' rule as the incomes above, and non-numeric text throws in the same way.
                    If entry = "" Then
                        CurrentUser.User.HealthInsurance = 0.0
                    Else
                        CurrentUser.User.HealthInsurance = entry
                    End If
                    Exit Select
                Case 45
                    k = 46
                    If entry = "" Then
                        CurrentUser.User.LifeInsurance = 0.0
                    Else
                        CurrentUser.User.LifeInsurance = entry
                    End If
                    Exit Select
                Case 46
                    k = 47
                    If entry = "" Then
                        CurrentUser.User.Medication = 0.0
                    Else
                        CurrentUser.User.Medication = entry
                    End If
                    Exit Select
                Case 47
                    k = 48
                    If entry = "" Then
                        CurrentUser.User.ChildCare = 0.0
                    Else
                        CurrentUser.User.ChildCare = entry
                    End If
                    Exit Select
                Case 48
                    k = 49
                    If entry = "" Then
                        CurrentUser.User.Groceries = 0.0
                    Else
                        CurrentUser.User.Groceries = entry
                    End If

                    Exit Select
                Case 49
                    k = 50
                    If entry = "" Then
                        CurrentUser.User.OtherExpenses = 0.0
                    Else
                        CurrentUser.User.OtherExpenses = entry
                    End If
                    Exit Select
                Case 50
                    k = 51
                    ' The hazard insurance payer is stored as one keyword, "Ido", "Lender" or
                    ' "HOA". Each keyword switches on its own flag, and the others are not
                    ' cleared.
                    If entry = "Ido" Then
                        CurrentUser.User.HazardIdo = True
                    End If
                    If entry = "Lender" Then
                        CurrentUser.User.HazardLender = True
                    End If
                    If entry = "HOA" Then
                        CurrentUser.User.HazardHOA = True
                    End If
                    Exit Select
                Case 51
                    k = 52
                    If entry = "Current" Then
                        CurrentUser.User.PolicyCurrent = True
                    End If
                    ' "Not Current" needs its own exact match. The check for "Current" is an
                    ' equality test, not a prefix test, so "Not Current" does not also set
                    ' PolicyCurrent.
                    If entry = "Not Current" Then
                        CurrentUser.User.PolicyNotCurrent = True
                    End If
                    Exit Select
                Case 52
                    k = 53
                    CurrentUser.User.InsuranceCompany = entry
                    Exit Select
                Case 53
                    k = 54
                    CurrentUser.User.InsurancePhoneNumber = entry
                    Exit Select
                Case 54
                    k = 55
                    ' The same three keywords as entry 50 are reused here for the estate-tax
                    ' payer, but they set the Estate properties. The order of the checks does not
                    ' matter because only one can be equal.
                    If entry = "HOA" Then
                        CurrentUser.User.EstateHOA = True
                    End If
                    If entry = "Ido" Then
                        CurrentUser.User.EstateIdo = True
                    End If
                    If entry = "Lender" Then
                        CurrentUser.User.EstateLender = True
                    End If
                    Exit Select
                Case 55
                    k = 56
                    If entry = "Current" Then
                        CurrentUser.User.TaxesCurrent = True
                    End If
                    If entry = "Not Current" Then
                        CurrentUser.User.TaxesNotCurrent = True
                    End If
                    Exit Select
                Case 56
                    k = 57
                    ' The HOA fee answer uses the two-flag pattern: "True" sets HOAfeeYes, "False"
                    ' sets HOAfeeNo, and a blank entry sets neither.
                    If entry = "True" Then
                        CurrentUser.User.HOAfeeYes = True
                    End If
                    If entry = "False" Then
                        CurrentUser.User.HOAfeeNo = True
                    End If
                    Exit Select
                Case 57
                    k = 58
                    ' The HOA fee amount is independent of the yes/no flags. A blank entry stores
                    ' 0.0 even when HOAfeeYes is set.
                    If entry = "" Then
                        CurrentUser.User.HOAfee = 0.0
                    Else
                        CurrentUser.User.HOAfee = entry
                    End If
                    Exit Select
                Case 58
                    k = 59
                    CurrentUser.User.HOAPaidTo = entry
                    Exit Select
                Case 59
                    k = 60
                    ' Lien follows the strict pattern: only "True" gives True, and everything
                    ' else, including a blank entry, gives False.
                    If entry = "True" Then
                        CurrentUser.User.Lien = True
                    Else
                        CurrentUser.User.Lien = False
                    End If
                    Exit Select
                Case 60
                    k = 61
                    ' Entries 60 to 67 hold the details of two lien holders as interleaved pairs
                    ' (name 1, name 2, balance 1, balance 2 and so on). The writer must keep this
                    ' pairwise order.
                    CurrentUser.User.LienHolderName1 = entry
                    Exit Select
                Case 61
                    k = 62
                    CurrentUser.User.LienHolderName2 = entry
                    Exit Select
                Case 62
                    k = 63
                    CurrentUser.User.LienBalance1 = entry
                    Exit Select
                Case 63
                    k = 64
                    CurrentUser.User.LienBalance2 = entry
                    Exit Select
                Case 64
                    k = 65
                    CurrentUser.User.LienPhoneNumber1 = entry
                    Exit Select
                Case 65
                    k = 66
                    CurrentUser.User.LienPhoneNumber2 = entry
                    Exit Select
                Case 66
                    k = 67
                    CurrentUser.User.LienLoanNumber1 = entry
                    Exit Select
                Case 67
                    k = 68
                    CurrentUser.User.LienLoanNumber2 = entry
                    Exit Select
                Case 68
                    k = 69
                    ' Credit counseling is held in two flags, CreditCounseling and
                    ' NotCreditCounseling. Each is only ever set to True, so a blank entry leaves
                    ' both as they were.
                    If entry = "True" Then
                        CurrentUser.User.CreditCounseling = True
                    End If
                    If entry = "False" Then
                        CurrentUser.User.NotCreditCounseling = True
                    End If
                    Exit Select
                Case 69
                    k = 70
                    CurrentUser.User.CounselorName = entry
                    Exit Select
                Case 70
                    k = 71
                    CurrentUser.User.AgencyName = entry
                    Exit Select
                Case 71
                    k = 72
                    CurrentUser.User.CounselorNumber = entry
                    Exit Select
                Case 72
                    k = 73
                    CurrentUser.User.CounselorEmail = entry
                    Exit Select
                Case 73
                    k = 74
                    ' ElseIf and two separate Ifs behave the same here because an entry cannot
                    ' equal both "True" and "False". The sale, offer and owner-sale answers each
                    ' switch on at most one of their two flags.
                    If entry = "True" Then
                        CurrentUser.User.PropertyForSale = True
                    ElseIf entry = "False" Then
                        CurrentUser.User.PropertyNotForSale = True
                    End If
                    Exit Select
                Case 74
                    k = 75
                    If entry = "True" Then
                        CurrentUser.User.OfferRecieved = True
                    ElseIf entry = "False" Then
                        CurrentUser.User.OfferNotRecieved = True
                    End If

                    Exit Select
                Case 75
                    k = 76
                    If entry = "True" Then
                        CurrentUser.User.ForSaleByOwner = True
                    ElseIf entry = "False" Then
                        CurrentUser.User.NotForSaleByOwner = True
                    End If

                    Exit Select
                Case 76
                    k = 77
                    CurrentUser.User.OfferDate = entry
                    Exit Select
                Case 77
                    k = 78
                    If entry = "" Then
                        CurrentUser.User.OfferAmount = 0.0
                    Else
                        ' OfferAmount follows the blank-to-0.0 rule, while OfferDate just before
                        ' it is kept as raw text and never parsed.
                        CurrentUser.User.OfferAmount = entry
                    End If
                    Exit Select
                Case 78
                    k = 79
                    CurrentUser.User.AgentName = entry
                    Exit Select
                Case 79
                    k = 80
                    CurrentUser.User.AgentNumber = entry
                    Exit Select
                Case 80
                    k = 81
                    If entry = "" Then
                        ' Entries 80 to 89 mirror the borrower's income fields at 14 to 23 for the
                        ' co-borrower, in the same order, with the same blank-to-0.0 handling.
                        CurrentUser.User.CoGrossIncome = 0.0
                    Else
                        CurrentUser.User.CoGrossIncome = entry
                    End If
                    Exit Select
                Case 81
                    k = 82
                    If entry = "" Then
                        CurrentUser.User.CoNetIncome = 0.0
                    Else
                        CurrentUser.User.CoNetIncome = entry
                    End If
                    Exit Select
                Case 82
                    k = 83
                    If entry = "" Then
                        CurrentUser.User.CoSocialSecurityIncome = 0.0
                    Else
                        CurrentUser.User.CoSocialSecurityIncome = entry
                    End If
                    Exit Select
                Case 83
                    k = 84
                    If entry = "" Then
                        CurrentUser.User.CoOtherAnnuities = 0.0
                    Else
                        CurrentUser.User.CoOtherAnnuities = entry
                    End If
                    Exit Select
                Case 84
                    k = 85
                    If entry = "" Then
                        CurrentUser.User.CoTipsCommissionIncome = 0.0
                    Else
                        CurrentUser.User.CoTipsCommissionIncome = entry
                    End If
                    Exit Select
                Case 85
                    k = 86
                    If entry = "" Then
                        CurrentUser.User.CoRentsReceived = 0.0
                    Else
                        CurrentUser.User.CoRentsReceived = entry
                    End If
                    Exit Select
                Case 86
                    k = 87
                    If entry = "" Then
                        CurrentUser.User.CoUnemploymentIncome = 0.0
                    Else
                        CurrentUser.User.CoUnemploymentIncome = entry
                    End If
                    Exit Select
                Case 87
                    k = 88
                    If entry = "" Then
                        CurrentUser.User.CoFoodStampIncome = 0.0
                    Else
                        CurrentUser.User.CoFoodStampIncome = entry
                    End If
                    Exit Select
                Case 88
                    k = 89
                    If entry = "" Then
                        CurrentUser.User.CoOtherIncome = 0.0
                    Else
                        CurrentUser.User.CoOtherIncome = entry
                    End If
                    Exit Select
                Case 89
                    k = 90
                    If entry = "" Then
                        CurrentUser.User.CoAlimonyIncome = 0.0
                    Else
                        CurrentUser.User.CoAlimonyIncome = entry
                    End If
                    Exit Select
                Case 90
                    k = 91
                    ' Bundle uses the lenient pattern like MailingCheck: only an exact "False"
                    ' gives False, so an empty entry switches Bundle on.
                    If entry = "False" Then
                        CurrentUser.User.Bundle = False
                    Else
                        CurrentUser.User.Bundle = True
                    End If
                    Exit Select
                Case 91
                    k = 92
                    If entry = "" Then
                        ' Entries 91 to 99 are utility and phone bills, each converted with the
                        ' blank-to-0.0 rule. BundleBill is read whether or not Bundle is set.
                        CurrentUser.User.GasolineBill = 0.0
                    Else
                        CurrentUser.User.GasolineBill = entry
                    End If
                    Exit Select
                Case 92
                    k = 93
                    If entry = "" Then
                        CurrentUser.User.ElectricityBill = 0.0
                    Else
                        CurrentUser.User.ElectricityBill = entry
                    End If
                    Exit Select
                Case 93
                    k = 94
                    If entry = "" Then
                        CurrentUser.User.WaterSewageBill = 0.0
                    Else
                        CurrentUser.User.WaterSewageBill = entry
                    End If
                    Exit Select
                Case 94
                    k = 95
                    If entry = "" Then
                        CurrentUser.User.NaturalGasBill = 0.0
                    Else
                        CurrentUser.User.NaturalGasBill = entry
                    End If
                    Exit Select
                Case 95
                    k = 96
                    If entry = "" Then
                        CurrentUser.User.CellPhoneBill = 0.0
                    Else
                        CurrentUser.User.CellPhoneBill = entry
                    End If
                    Exit Select
                Case 96
                    k = 97
                    If entry = "" Then
                        CurrentUser.User.BundleBill = 0.0
                    Else
                        CurrentUser.User.BundleBill = entry
                    End If
                    Exit Select
                Case 97
                    k = 98
                    If entry = "" Then
                        CurrentUser.User.InternetBill = 0.0
                    Else
                        CurrentUser.User.InternetBill = entry
                    End If
                    Exit Select
                Case 98
                    k = 99
                    If entry = "" Then
                        CurrentUser.User.TVBill = 0.0
                    Else
                        CurrentUser.User.TVBill = entry
                    End If
                    Exit Select
                Case 99
                    k = 100
                    If entry = "" Then
                        CurrentUser.User.PhoneBill = 0.0
                    Else
                        CurrentUser.User.PhoneBill = entry
                    End If
                    Exit Select
                Case 100
                    k = 101
                    ' SecuredMonthly, SecondMortgage and the four hardship-reason flags from entry
                    ' 111 onward all follow the strict rule: exact "True" gives True, and anything
                    ' else gives False.
                    If entry = "True" Then
                        CurrentUser.User.SecuredMonthly = True
                    Else
                        CurrentUser.User.SecuredMonthly = False
                    End If
                    Exit Select
                Case 101
                    k = 102
                    If entry = "" Then
                        CurrentUser.User.AutoPayment = 0.0
                    Else
                        CurrentUser.User.AutoPayment = entry
                    End If
                    Exit Select
                Case 102
                    k = 103
                    If entry = "" Then
                        CurrentUser.User.CreditPayment = 0.0
                    Else
                        CurrentUser.User.CreditPayment = entry
                    End If
                    Exit Select
                Case 103
                    k = 104
                    If entry = "" Then
                        CurrentUser.User.SecuredDebts = 0.0
                    Else
                        CurrentUser.User.SecuredDebts = entry
                    End If
                    Exit Select
                Case 104
                    k = 105
                    ' TaxType is kept as whatever text was saved and is not matched against any
                    ' keyword here.
                    CurrentUser.User.TaxType = entry
                    Exit Select
                Case 105
                    k = 106
                    If entry = "True" Then
                        CurrentUser.User.SecondMortgage = True
                    Else
                        CurrentUser.User.SecondMortgage = False
                    End If
                    Exit Select
                Case 106
                    k = 107
                    If entry = "" Then
                        CurrentUser.User.Mortgage = 0.0
                    Else
                        ' Entries 106 to 110 are the housing payment components, all numeric with
                        ' blanks stored as 0.0.
                        CurrentUser.User.Mortgage = entry
                    End If
                    Exit Select
                Case 107
                    k = 108
                    If entry = "" Then
                        CurrentUser.User.PropertyTax = 0.0
                    Else
                        CurrentUser.User.PropertyTax = entry
                    End If
                    Exit Select
                Case 108
                    k = 109
                    If entry = "" Then
                        CurrentUser.User.HomeownersInsurance = 0.0
                    Else
                        CurrentUser.User.HomeownersInsurance = entry
                    End If
                    Exit Select
                Case 109
                    k = 110
                    If entry = "" Then
                        CurrentUser.User.AssociationFees = 0.0
                    Else
                        CurrentUser.User.AssociationFees = entry
                    End If
                    Exit Select
                Case 110
                    k = 111
                    If entry = "" Then
                        CurrentUser.User.SecondMortagePayment = 0.0
                    Else
                        CurrentUser.User.SecondMortagePayment = entry
                    End If
                    Exit Select
                Case 111
                    k = 112
                    If entry = "True" Then
                        CurrentUser.User.HouseholdIncomeReduced = True
                    Else
                        CurrentUser.User.HouseholdIncomeReduced = False
                    End If
                    Exit Select
                Case 112
                    k = 113
                    If entry = "True" Then
                        CurrentUser.User.ExcessiveMonthlyDebt = True
                    Else
                        CurrentUser.User.ExcessiveMonthlyDebt = False
                    End If
                    Exit Select
                Case 113
                    k = 114
                    If entry = "True" Then
                        CurrentUser.User.IncreasedExpenses = True
                    Else
                        CurrentUser.User.IncreasedExpenses = False
                    End If
                    Exit Select
                Case 114
                    k = 115
                    If entry = "True" Then
                        CurrentUser.User.CashReservesDepleted = True
                    Else
                        CurrentUser.User.CashReservesDepleted = False
                    End If
                    Exit Select
                Case 115
                    k = 116
                    If entry = "True" Then
                        CurrentUser.User.OtherHardship = True
                    Else
                        CurrentUser.User.OtherHardship = False
                    End If
                    Exit Select

                    'Window Locations
                Case 116
                    k = 117
                    ' Entries 116 to 118 are form state placed between two blocks of user data.
                    ' Any field after them, such as AutoInsurance at 119, depends on exactly three
                    ' window entries being written at this point.
                    Instance.CurrentPage = entry
                    Exit Select
                Case 117
                    k = 118
                    ' The string is converted implicitly to Integer. An empty or non-numeric entry
                    ' throws InvalidCastException here and stops the rest of the load.
                    tempInt = entry
                    p.X = tempInt
                    ' Only the horizontal position is saved. Y is always placed at 664, so an
                    ' entry of "352" puts Car at (352, 664).
                    p.Y = 664
                    ' Location returns a Point structure by value, so its X cannot be set in
                    ' place. A whole Point is built and assigned instead.
                    Car.Location = p
                    Exit Select

                    'Window On/Off
                Case 118
                    k = 119
                    ' The entry is converted implicitly to Boolean, so "True" and "False" work,
                    ' while empty or other non-Boolean text throws.
                    AxWindowsMediaPlayer1.Visible = entry
                    Exit Select

                Case 119
                    k = 120
                    ' AutoInsurance and OtherAsset come after the window entries only because of
                    ' where they sit in the file. They use the usual blank-to-0.0 rule.
                    If entry = "" Then
                        CurrentUser.User.AutoInsurance = 0.0
                    Else
                        CurrentUser.User.AutoInsurance = entry
                    End If
                    Exit Select

                Case 120
                    k = 121
                    If entry = "" Then
                        CurrentUser.User.OtherAsset = 0.0
                    Else
                        CurrentUser.User.OtherAsset = entry
                    End If
                    Exit Select

                Case 121
                    k = 122
                    ' HardshipStart is stored as raw text, so no date format is checked when
                    ' loading.
                    CurrentUser.User.HardshipStart = entry
                    Exit Select

                Case 122
                    k = 123
                    ' Entries 122 to 133 are twelve hardship flags, all following the strict rule.
                    ' A blank entry sets the flag False, but an entry missing from a short file
                    ' leaves the flag unchanged.
                    If entry = "True" Then
                        CurrentUser.User.ShortTerm = True
                    Else
                        CurrentUser.User.ShortTerm = False
                    End If
                    Exit Select
                Case 123
                    k = 124
                    If entry = "True" Then
                        CurrentUser.User.MediumTerm = True
                    Else
                        CurrentUser.User.MediumTerm = False
                    End If
                    Exit Select
                Case 124
                    k = 125
                    If entry = "True" Then
                        CurrentUser.User.LongTerm = True
                    Else
                        CurrentUser.User.LongTerm = False
                    End If
                    Exit Select
                Case 125
                    k = 126
                    If entry = "True" Then
                        CurrentUser.User.Unemployment = True
                    Else
                        CurrentUser.User.Unemployment = False
                    End If
                    Exit Select
                Case 126
                    k = 127
                    If entry = "True" Then
                        CurrentUser.User.Underemployment = True
                    Else
                        CurrentUser.User.Underemployment = False
                    End If
                    Exit Select
                Case 127
                    k = 128
                    If entry = "True" Then
                        CurrentUser.User.IncomeReduc = True
                    Else
                        CurrentUser.User.IncomeReduc = False
                    End If
                    Exit Select
                Case 128
                    k = 129
                    If entry = "True" Then
                        CurrentUser.User.Divorce = True
                    Else
                        CurrentUser.User.Divorce = False
                    End If
                    Exit Select
                Case 129
                    k = 130
                    If entry = "True" Then
                        CurrentUser.User.DeathofEarner = True
                    Else
                        CurrentUser.User.DeathofEarner = False
                    End If
                    Exit Select
                Case 130
                    k = 131
                    If entry = "True" Then
                        CurrentUser.User.Disability = True
                    Else
                        CurrentUser.User.Disability = False
                    End If
                    Exit Select
                Case 131
                    k = 132
                    If entry = "True" Then
                        CurrentUser.User.Disaster = True
                    Else
                        CurrentUser.User.Disaster = False
                    End If
                    Exit Select
                Case 132
                    k = 133
                    If entry = "True" Then
                        CurrentUser.User.Transfer = True
                    Else
                        CurrentUser.User.Transfer = False
                    End If
                    Exit Select
                Case 133
                    k = 134
                    ' Index 133 is the last position handled. After a complete file, k ends at
                    ' 134, and any later entries, including the empty one left by a trailing '#',
                    ' are ignored.
                    If entry = "True" Then
                        CurrentUser.User.BusinessFail = True
                    Else
                        CurrentUser.User.BusinessFail = False
                    End If
                    Exit Select
            End Select
        Next

    End Sub

#End Region

End Class
