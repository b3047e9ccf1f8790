Partial Class MortgageReduction2011
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.ResultsBtn = New System.Windows.Forms.Button
        Me.NextBtn = New System.Windows.Forms.Button
        Me.MonthlyBtn = New System.Windows.Forms.Button
        Me.BackBtn = New System.Windows.Forms.Button
        Me.PropertyBtn = New System.Windows.Forms.Button
        Me.PersonalBtn = New System.Windows.Forms.Button
        Me.Page14 = New System.Windows.Forms.Panel
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Page12p5 = New System.Windows.Forms.Panel
        Me.GroupBox25 = New System.Windows.Forms.GroupBox
        Me.LongTermchck = New System.Windows.Forms.RadioButton
        Me.MediumTermchck = New System.Windows.Forms.RadioButton
        Me.Shorttermchck = New System.Windows.Forms.RadioButton
        Me.hardshipstrtdate = New System.Windows.Forms.TextBox
        Me.Label139 = New System.Windows.Forms.Label
        Me.Page12 = New System.Windows.Forms.Panel
        Me.GroupBox24 = New System.Windows.Forms.GroupBox
        Me.BusinessFailChckbx = New System.Windows.Forms.CheckBox
        Me.TransferChckbx = New System.Windows.Forms.CheckBox
        Me.DisasterChckbx = New System.Windows.Forms.CheckBox
        Me.DisabilityChck = New System.Windows.Forms.CheckBox
        Me.DeathofEarnerChckbx = New System.Windows.Forms.CheckBox
        Me.DivorceChckbx = New System.Windows.Forms.CheckBox
        Me.IncomeReducChckbx = New System.Windows.Forms.CheckBox
        Me.UnderEmploymentchckbx = New System.Windows.Forms.CheckBox
        Me.UnemploymentChckbx = New System.Windows.Forms.CheckBox
        Me.Label99 = New System.Windows.Forms.Label
        Me.Page4 = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.AlimonyIncometxt = New System.Windows.Forms.TextBox
        Me.InvestmentIncometxt = New System.Windows.Forms.TextBox
        Me.WelfareIncometxt = New System.Windows.Forms.TextBox
        Me.UnemploymentIncometxt = New System.Windows.Forms.TextBox
        Me.RentsReceivedtxt = New System.Windows.Forms.TextBox
        Me.TipsIncometxt = New System.Windows.Forms.TextBox
        Me.OtherIncometxt = New System.Windows.Forms.TextBox
        Me.SocialIncometxt = New System.Windows.Forms.TextBox
        Me.NetIncometxt = New System.Windows.Forms.TextBox
        Me.GrossIncometxt = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Page2 = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.ResidenceNumtxt = New System.Windows.Forms.TextBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.BankruptcychkNo = New System.Windows.Forms.RadioButton
        Me.Bankruptcychkyes = New System.Windows.Forms.RadioButton
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Vacantchk = New System.Windows.Forms.RadioButton
        Me.RenterOccupiedchk = New System.Windows.Forms.RadioButton
        Me.OwnerOccupiedchk = New System.Windows.Forms.RadioButton
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Investmentchk = New System.Windows.Forms.RadioButton
        Me.SecondHomechk = New System.Windows.Forms.RadioButton
        Me.PrimaryResidencechk = New System.Windows.Forms.RadioButton
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.SellPropertychk = New System.Windows.Forms.RadioButton
        Me.KeepPropertychk = New System.Windows.Forms.RadioButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.BankruptPage = New System.Windows.Forms.Panel
        Me.CaseNumbertxt = New System.Windows.Forms.TextBox
        Me.CaseNumber = New System.Windows.Forms.Label
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.DischargedNo = New System.Windows.Forms.RadioButton
        Me.DischargedYes = New System.Windows.Forms.RadioButton
        Me.FilingDatetxt = New System.Windows.Forms.TextBox
        Me.label = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Chapter13chk = New System.Windows.Forms.RadioButton
        Me.Chapter7chk = New System.Windows.Forms.RadioButton
        Me.Label135 = New System.Windows.Forms.Label
        Me.CoPage3 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.CoBorrowerDoBtxt = New System.Windows.Forms.TextBox
        Me.CoBorrowerPhonetxt = New System.Windows.Forms.TextBox
        Me.CoBorrowertxt = New System.Windows.Forms.TextBox
        Me.CoBorrowerCelltxt = New System.Windows.Forms.TextBox
        Me.CoBorrowerSSNtxt = New System.Windows.Forms.TextBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Page3 = New System.Windows.Forms.Panel
        Me.CoBorrowchkno = New System.Windows.Forms.RadioButton
        Me.CoBorrowchkyes = New System.Windows.Forms.RadioButton
        Me.DoBtxt = New System.Windows.Forms.TextBox
        Me.HomePhoneTxt = New System.Windows.Forms.TextBox
        Me.FullNametxt = New System.Windows.Forms.TextBox
        Me.CellPhonetxt = New System.Windows.Forms.TextBox
        Me.Socialtxt = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Page9 = New System.Windows.Forms.Panel
        Me.Label102 = New System.Windows.Forms.Label
        Me.AutoInstxt = New System.Windows.Forms.TextBox
        Me.Othertxt = New System.Windows.Forms.TextBox
        Me.Groceriestxt = New System.Windows.Forms.TextBox
        Me.ChildCaretxt = New System.Windows.Forms.TextBox
        Me.Medicationtxt = New System.Windows.Forms.TextBox
        Me.LifeInsurancetxt = New System.Windows.Forms.TextBox
        Me.HealthInsurancetxt = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.QuestionaireContinued4 = New System.Windows.Forms.Panel
        Me.InsuranceNumber = New System.Windows.Forms.TextBox
        Me.InsuranceCompany = New System.Windows.Forms.TextBox
        Me.Label151 = New System.Windows.Forms.Label
        Me.Label150 = New System.Windows.Forms.Label
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.PolicyNotCurrent = New System.Windows.Forms.RadioButton
        Me.PolicyCurrent = New System.Windows.Forms.RadioButton
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.HazardHOAchk = New System.Windows.Forms.RadioButton
        Me.HazardLenderchk = New System.Windows.Forms.RadioButton
        Me.HazardIdochk = New System.Windows.Forms.RadioButton
        Me.Label149 = New System.Windows.Forms.Label
        Me.QuestionaireContinued3 = New System.Windows.Forms.Panel
        Me.HOAPaidTo = New System.Windows.Forms.TextBox
        Me.HOApaidtolbl = New System.Windows.Forms.Label
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.HOAfeeNo = New System.Windows.Forms.RadioButton
        Me.HOAfeeYes = New System.Windows.Forms.RadioButton
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.TaxesNotCurrent = New System.Windows.Forms.RadioButton
        Me.TaxesCurrent = New System.Windows.Forms.RadioButton
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.EstateTaxHOAchk = New System.Windows.Forms.RadioButton
        Me.EstateTaxlenderchk = New System.Windows.Forms.RadioButton
        Me.EstateTaxIdochk = New System.Windows.Forms.RadioButton
        Me.Label146 = New System.Windows.Forms.Label
        Me.QuestionaireContinued5 = New System.Windows.Forms.Panel
        Me.LienLoan1 = New System.Windows.Forms.TextBox
        Me.LienContact1 = New System.Windows.Forms.TextBox
        Me.LienBal1 = New System.Windows.Forms.TextBox
        Me.LienHolder1 = New System.Windows.Forms.TextBox
        Me.Lienlbl4 = New System.Windows.Forms.Label
        Me.Lienlbl3 = New System.Windows.Forms.Label
        Me.Lienlbl2 = New System.Windows.Forms.Label
        Me.Lienlbl1 = New System.Windows.Forms.Label
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.AdditionalLienNo = New System.Windows.Forms.RadioButton
        Me.AdditionalLienYes = New System.Windows.Forms.RadioButton
        Me.Label140 = New System.Windows.Forms.Label
        Me.QuestionaireContinued2 = New System.Windows.Forms.Panel
        Me.CounselorEmail = New System.Windows.Forms.TextBox
        Me.CounselorNumber = New System.Windows.Forms.TextBox
        Me.AgencyName = New System.Windows.Forms.TextBox
        Me.CounselorName = New System.Windows.Forms.TextBox
        Me.CounselorEmaillbl = New System.Windows.Forms.Label
        Me.CounselorNumberlbl = New System.Windows.Forms.Label
        Me.AgencyNamelbl = New System.Windows.Forms.Label
        Me.CounselorNamelbl = New System.Windows.Forms.Label
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.CreditCounselingNotContacted = New System.Windows.Forms.RadioButton
        Me.CreditCouselingContacted = New System.Windows.Forms.RadioButton
        Me.Label141 = New System.Windows.Forms.Label
        Me.QuestionaireContinued = New System.Windows.Forms.Panel
        Me.Listingtxtbx = New System.Windows.Forms.TextBox
        Me.listinglbl = New System.Windows.Forms.Label
        Me.ForSaleBox = New System.Windows.Forms.GroupBox
        Me.NotForSaleByOwner = New System.Windows.Forms.RadioButton
        Me.ForSaleByOwner = New System.Windows.Forms.RadioButton
        Me.AgentNumber = New System.Windows.Forms.TextBox
        Me.AgentName = New System.Windows.Forms.TextBox
        Me.AgentNumberlbl = New System.Windows.Forms.Label
        Me.AgentNamelbl = New System.Windows.Forms.Label
        Me.OfferAmount = New System.Windows.Forms.TextBox
        Me.OfferAmountlbl = New System.Windows.Forms.Label
        Me.OfferDate = New System.Windows.Forms.TextBox
        Me.OfferDatelbl = New System.Windows.Forms.Label
        Me.OfferBox = New System.Windows.Forms.GroupBox
        Me.OfferNotRecieved = New System.Windows.Forms.RadioButton
        Me.OfferRecieved = New System.Windows.Forms.RadioButton
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.PropertyNotForSale = New System.Windows.Forms.RadioButton
        Me.PropertyForSale = New System.Windows.Forms.RadioButton
        Me.Label136 = New System.Windows.Forms.Label
        Me.CoPage4 = New System.Windows.Forms.Panel
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.CoChildSupport = New System.Windows.Forms.TextBox
        Me.CoInvestmenttxt = New System.Windows.Forms.TextBox
        Me.CoWelfare = New System.Windows.Forms.TextBox
        Me.CoUnemployment = New System.Windows.Forms.TextBox
        Me.CoRentsReceived = New System.Windows.Forms.TextBox
        Me.CoTipstxt = New System.Windows.Forms.TextBox
        Me.CoOthertxt = New System.Windows.Forms.TextBox
        Me.CoSocialtxt = New System.Windows.Forms.TextBox
        Me.CoNetIncometxt = New System.Windows.Forms.TextBox
        Me.CoGrossIncometxt = New System.Windows.Forms.TextBox
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Page10Denied = New System.Windows.Forms.Panel
        Me.DeniedB = New System.Windows.Forms.Label
        Me.Percent31txt = New System.Windows.Forms.TextBox
        Me.CurrentMonthlyResulttxt = New System.Windows.Forms.TextBox
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.DeniedA = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Page10Approved = New System.Windows.Forms.Panel
        Me.NewMortgagetxt = New System.Windows.Forms.TextBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.ApprovedB = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.ApprovedA = New System.Windows.Forms.Label
        Me.Page8 = New System.Windows.Forms.Panel
        Me.HomePhoneCosttxt = New System.Windows.Forms.TextBox
        Me.Cabletxt = New System.Windows.Forms.TextBox
        Me.Internettxt = New System.Windows.Forms.TextBox
        Me.Bundletxt = New System.Windows.Forms.TextBox
        Me.CellCosttxt = New System.Windows.Forms.TextBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.CableBundleNo = New System.Windows.Forms.RadioButton
        Me.CableBundleYes = New System.Windows.Forms.RadioButton
        Me.HomePhonelbl = New System.Windows.Forms.Label
        Me.Cablelbl = New System.Windows.Forms.Label
        Me.Internetlbl = New System.Windows.Forms.Label
        Me.Bundlelbl = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.NaturalGastxt = New System.Windows.Forms.TextBox
        Me.WaterSewagetxt = New System.Windows.Forms.TextBox
        Me.Electricitytxt = New System.Windows.Forms.TextBox
        Me.Gasolinetxt = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Page7 = New System.Windows.Forms.Panel
        Me.OtherSecuredDebtstxt = New System.Windows.Forms.TextBox
        Me.CreditCardPaymentstxt = New System.Windows.Forms.TextBox
        Me.AutoPaymenttxt = New System.Windows.Forms.TextBox
        Me.MonthlyPaylbl = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.SecuredMonthlyNo = New System.Windows.Forms.RadioButton
        Me.SecuredMonthlyYes = New System.Windows.Forms.RadioButton
        Me.Page6 = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.BothRadio = New System.Windows.Forms.RadioButton
        Me.InsuranceRadio = New System.Windows.Forms.RadioButton
        Me.NeitherRadio = New System.Windows.Forms.RadioButton
        Me.PropertyTaxRadio = New System.Windows.Forms.RadioButton
        Me.SecondMortgagetb = New System.Windows.Forms.TextBox
        Me.HomeownerAssociationtb = New System.Windows.Forms.TextBox
        Me.HomeownerInsurancePaymenttb = New System.Windows.Forms.TextBox
        Me.PropertTaxPaymenttb = New System.Windows.Forms.TextBox
        Me.MortgagePaymenttb = New System.Windows.Forms.TextBox
        Me.SecondMortgagelbl = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.HomeownerInsurancelbl = New System.Windows.Forms.Label
        Me.PropertyTaxlbl = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ScndYesRadio = New System.Windows.Forms.RadioButton
        Me.ScndNoRadio = New System.Windows.Forms.RadioButton
        Me.Page1 = New System.Windows.Forms.Panel
        Me.A5 = New System.Windows.Forms.Label
        Me.A3 = New System.Windows.Forms.Label
        Me.A6 = New System.Windows.Forms.Label
        Me.A4 = New System.Windows.Forms.Label
        Me.A2 = New System.Windows.Forms.Label
        Me.A1 = New System.Windows.Forms.Label
        Me.EmailAddresstxt = New System.Windows.Forms.TextBox
        Me.Label96 = New System.Windows.Forms.Label
        Me.MailingAddresstxt = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.MailingChkNo = New System.Windows.Forms.RadioButton
        Me.MailingChkYes = New System.Windows.Forms.RadioButton
        Me.PropertyAddresstxt = New System.Windows.Forms.TextBox
        Me.MortgageBalancetxt = New System.Windows.Forms.TextBox
        Me.Lendertxt = New System.Windows.Forms.TextBox
        Me.LoanIDtxt = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Page5 = New System.Windows.Forms.Panel
        Me.OtherAsset = New System.Windows.Forms.TextBox
        Me.Label143 = New System.Windows.Forms.Label
        Me.OtherRealEstatetxt = New System.Windows.Forms.TextBox
        Me.OtherCashtxt = New System.Windows.Forms.TextBox
        Me.Stocktxt = New System.Windows.Forms.TextBox
        Me.Cdtxt = New System.Windows.Forms.TextBox
        Me.MoneyMarkettxt = New System.Windows.Forms.TextBox
        Me.CheckingAccount2txt = New System.Windows.Forms.TextBox
        Me.CheckingAccount1txt = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.KeyCheck = New System.Windows.Forms.Panel
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label162 = New System.Windows.Forms.Label
        Me.Label161 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.KeyRegBtn = New System.Windows.Forms.Button
        Me.Label160 = New System.Windows.Forms.Label
        Me.KeyString = New System.Windows.Forms.TextBox
        Me.Page13 = New System.Windows.Forms.Panel
        Me.Harshiptxt = New System.Windows.Forms.TextBox
        Me.HardshipTipBox = New System.Windows.Forms.RichTextBox
        Me.Charlbl = New System.Windows.Forms.Label
        Me.Hardshiplbl = New System.Windows.Forms.Label
        Me.HardshipTips = New System.Windows.Forms.PictureBox
        Me.HardshipQuestion = New System.Windows.Forms.Panel
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.HardshipNo = New System.Windows.Forms.RadioButton
        Me.HardshipYes = New System.Windows.Forms.RadioButton
        Me.Page11 = New System.Windows.Forms.Panel
        Me.Tiptxt2 = New System.Windows.Forms.TextBox
        Me.Savebtn2 = New System.Windows.Forms.Button
        Me.FinancialTipBox = New System.Windows.Forms.PictureBox
        Me.TraditionalBox = New System.Windows.Forms.GroupBox
        Me.Traditionaltxt = New System.Windows.Forms.TextBox
        Me.MonthlyLiabilityBox = New System.Windows.Forms.GroupBox
        Me.Label103 = New System.Windows.Forms.Label
        Me.Finalautoins = New System.Windows.Forms.TextBox
        Me.SecondMortgageFinallbl = New System.Windows.Forms.Label
        Me.SecondMortgageFinaltxt = New System.Windows.Forms.TextBox
        Me.Label159 = New System.Windows.Forms.Label
        Me.Label158 = New System.Windows.Forms.Label
        Me.InsuranceFinaltxt = New System.Windows.Forms.TextBox
        Me.PropertyTaxFinaltxt = New System.Windows.Forms.TextBox
        Me.AssociationFinaltxt = New System.Windows.Forms.TextBox
        Me.Label157 = New System.Windows.Forms.Label
        Me.MortgagePaymentFinal = New System.Windows.Forms.TextBox
        Me.Label156 = New System.Windows.Forms.Label
        Me.OtherFinalExpense = New System.Windows.Forms.TextBox
        Me.Label155 = New System.Windows.Forms.Label
        Me.AutoPaymentFinaltxt = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.CreditFinaltxt = New System.Windows.Forms.TextBox
        Me.SecuredDebtsFinaltxt = New System.Windows.Forms.TextBox
        Me.GasolineFinaltxt = New System.Windows.Forms.TextBox
        Me.ElectricityFinaltxt = New System.Windows.Forms.TextBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.NaturalGasFinaltxt = New System.Windows.Forms.TextBox
        Me.WaterFinaltxt = New System.Windows.Forms.TextBox
        Me.CellPhoneFinaltxt = New System.Windows.Forms.TextBox
        Me.BundleFinaltxt = New System.Windows.Forms.TextBox
        Me.GroceryFinaltxt = New System.Windows.Forms.TextBox
        Me.BundleFinallbl = New System.Windows.Forms.Label
        Me.ChildCareFinaltxt = New System.Windows.Forms.TextBox
        Me.InternetFinallbl = New System.Windows.Forms.Label
        Me.MedicationsFinaltxt = New System.Windows.Forms.TextBox
        Me.TelevisionFinallbl = New System.Windows.Forms.Label
        Me.LifeInsuranceFinaltxt = New System.Windows.Forms.TextBox
        Me.HomePhoneFinallbl = New System.Windows.Forms.Label
        Me.HealthInsuranceFinaltxt = New System.Windows.Forms.TextBox
        Me.InternetFinaltxt = New System.Windows.Forms.TextBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.HomePhoneFinaltxt = New System.Windows.Forms.TextBox
        Me.TelevisionFinaltxt = New System.Windows.Forms.TextBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Backbtn2 = New System.Windows.Forms.Button
        Me.Nextbtn2 = New System.Windows.Forms.Button
        Me.CoBorrowersFinalBox = New System.Windows.Forms.GroupBox
        Me.CoGrossIncomeFinaltxt = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.CoSocialIncomeFinaltxt = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.CoOtherFinaltxt = New System.Windows.Forms.TextBox
        Me.CoNetIncomeFinaltxt = New System.Windows.Forms.TextBox
        Me.CoCommissionFinaltxt = New System.Windows.Forms.TextBox
        Me.Label145 = New System.Windows.Forms.Label
        Me.CoChildSupportFinaltxt = New System.Windows.Forms.TextBox
        Me.CoRetirementIncometxt = New System.Windows.Forms.TextBox
        Me.CoWelfareIncomeFinaltxt = New System.Windows.Forms.TextBox
        Me.CoRentalIncometxt = New System.Windows.Forms.TextBox
        Me.CoUnemploymentFinaltxt = New System.Windows.Forms.TextBox
        Me.Label147 = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label153 = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.GrossIncomeFinaltxt = New System.Windows.Forms.TextBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.SocialIncomeFinaltxt = New System.Windows.Forms.TextBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.OtherFinaltxt = New System.Windows.Forms.TextBox
        Me.NetIncomeFinaltxt = New System.Windows.Forms.TextBox
        Me.CommissionFinaltxt = New System.Windows.Forms.TextBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.ChildSupportFinaltxt = New System.Windows.Forms.TextBox
        Me.RetirementIncomeFinaltxt = New System.Windows.Forms.TextBox
        Me.WelfareIncomeFinaltxt = New System.Windows.Forms.TextBox
        Me.RentalIncomeFinaltxt = New System.Windows.Forms.TextBox
        Me.UnemploymentIncomeFinaltxt = New System.Windows.Forms.TextBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.IncomeFinaltxt = New System.Windows.Forms.TextBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.LiabilitiesFinaltxt = New System.Windows.Forms.TextBox
        Me.CashFlowBox = New System.Windows.Forms.GroupBox
        Me.CashFlowFinaltxt = New System.Windows.Forms.TextBox
        Me.HAMPStatusBox = New System.Windows.Forms.GroupBox
        Me.HAMPStatusFinaltxt = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label142 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Beginbtn = New System.Windows.Forms.Button
        Me.TipBox1 = New System.Windows.Forms.PictureBox
        Me.SaveBtn = New System.Windows.Forms.Button
        Me.Road = New System.Windows.Forms.PictureBox
        Me.Car = New System.Windows.Forms.PictureBox
        Me.TvBox1 = New System.Windows.Forms.PictureBox
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer
        Me.tiptxt1 = New System.Windows.Forms.RichTextBox
        Me.Panel2.SuspendLayout()
        Me.Page14.SuspendLayout()
        Me.Page12p5.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.Page12.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.Page4.SuspendLayout()
        Me.Page2.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.BankruptPage.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.CoPage3.SuspendLayout()
        Me.Page3.SuspendLayout()
        Me.Page9.SuspendLayout()
        Me.QuestionaireContinued4.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.QuestionaireContinued3.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.QuestionaireContinued5.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.QuestionaireContinued2.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.QuestionaireContinued.SuspendLayout()
        Me.ForSaleBox.SuspendLayout()
        Me.OfferBox.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.CoPage4.SuspendLayout()
        Me.Page10Denied.SuspendLayout()
        Me.Page10Approved.SuspendLayout()
        Me.Page8.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.Page7.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Page6.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Page1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Page5.SuspendLayout()
        Me.KeyCheck.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Page13.SuspendLayout()
        CType(Me.HardshipTips, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HardshipQuestion.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Page11.SuspendLayout()
        CType(Me.FinancialTipBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TraditionalBox.SuspendLayout()
        Me.MonthlyLiabilityBox.SuspendLayout()
        Me.CoBorrowersFinalBox.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.CashFlowBox.SuspendLayout()
        Me.HAMPStatusBox.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Road, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Car, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TvBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.ResultsBtn)
        Me.Panel2.Controls.Add(Me.NextBtn)
        Me.Panel2.Controls.Add(Me.MonthlyBtn)
        Me.Panel2.Controls.Add(Me.BackBtn)
        Me.Panel2.Controls.Add(Me.PropertyBtn)
        Me.Panel2.Controls.Add(Me.PersonalBtn)
        Me.Panel2.Controls.Add(Me.Page14)
        Me.Panel2.Controls.Add(Me.Page12p5)
        Me.Panel2.Controls.Add(Me.Page12)
        Me.Panel2.Controls.Add(Me.Page4)
        Me.Panel2.Controls.Add(Me.Page2)
        Me.Panel2.Controls.Add(Me.BankruptPage)
        Me.Panel2.Controls.Add(Me.CoPage3)
        Me.Panel2.Controls.Add(Me.Page3)
        Me.Panel2.Controls.Add(Me.Page9)
        Me.Panel2.Controls.Add(Me.QuestionaireContinued4)
        Me.Panel2.Controls.Add(Me.QuestionaireContinued3)
        Me.Panel2.Controls.Add(Me.QuestionaireContinued5)
        Me.Panel2.Controls.Add(Me.QuestionaireContinued2)
        Me.Panel2.Controls.Add(Me.QuestionaireContinued)
        Me.Panel2.Controls.Add(Me.CoPage4)
        Me.Panel2.Controls.Add(Me.Page10Denied)
        Me.Panel2.Controls.Add(Me.Page10Approved)
        Me.Panel2.Controls.Add(Me.Page8)
        Me.Panel2.Controls.Add(Me.Page7)
        Me.Panel2.Controls.Add(Me.Page6)
        Me.Panel2.Controls.Add(Me.Page1)
        Me.Panel2.Controls.Add(Me.Page5)
        Me.Panel2.Location = New System.Drawing.Point(520, 118)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(509, 533)
        Me.Panel2.TabIndex = 1
        Me.Panel2.Visible = False
        '
        'ResultsBtn
        '
        Me.ResultsBtn.BackgroundImage = Global.Mortgage_Reduction.My.Resources.Resources.GUI_104
        Me.ResultsBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ResultsBtn.Location = New System.Drawing.Point(388, 0)
        Me.ResultsBtn.Name = "ResultsBtn"
        Me.ResultsBtn.Size = New System.Drawing.Size(119, 66)
        Me.ResultsBtn.TabIndex = 6
        Me.ResultsBtn.UseVisualStyleBackColor = True
        '
        'NextBtn
        '
        Me.NextBtn.BackgroundImage = Global.Mortgage_Reduction.My.Resources.Resources.GUI_131
        Me.NextBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NextBtn.Location = New System.Drawing.Point(399, 484)
        Me.NextBtn.Name = "NextBtn"
        Me.NextBtn.Size = New System.Drawing.Size(75, 41)
        Me.NextBtn.TabIndex = 2
        Me.NextBtn.UseVisualStyleBackColor = True
        '
        'MonthlyBtn
        '
        Me.MonthlyBtn.BackgroundImage = Global.Mortgage_Reduction.My.Resources.Resources.GUI_103
        Me.MonthlyBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MonthlyBtn.Location = New System.Drawing.Point(262, 0)
        Me.MonthlyBtn.Name = "MonthlyBtn"
        Me.MonthlyBtn.Size = New System.Drawing.Size(120, 66)
        Me.MonthlyBtn.TabIndex = 5
        Me.MonthlyBtn.UseVisualStyleBackColor = True
        '
        'BackBtn
        '
        Me.BackBtn.BackgroundImage = Global.Mortgage_Reduction.My.Resources.Resources.GUI_125
        Me.BackBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BackBtn.Location = New System.Drawing.Point(32, 484)
        Me.BackBtn.Name = "BackBtn"
        Me.BackBtn.Size = New System.Drawing.Size(75, 41)
        Me.BackBtn.TabIndex = 1
        Me.BackBtn.UseVisualStyleBackColor = True
        '
        'PropertyBtn
        '
        Me.PropertyBtn.BackgroundImage = Global.Mortgage_Reduction.My.Resources.Resources.GUI_102
        Me.PropertyBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PropertyBtn.Location = New System.Drawing.Point(132, 0)
        Me.PropertyBtn.Name = "PropertyBtn"
        Me.PropertyBtn.Size = New System.Drawing.Size(124, 66)
        Me.PropertyBtn.TabIndex = 4
        Me.PropertyBtn.UseVisualStyleBackColor = True
        '
        'PersonalBtn
        '
        Me.PersonalBtn.BackColor = System.Drawing.Color.Transparent
        Me.PersonalBtn.BackgroundImage = Global.Mortgage_Reduction.My.Resources.Resources.GUI_101
        Me.PersonalBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PersonalBtn.Location = New System.Drawing.Point(0, 0)
        Me.PersonalBtn.Name = "PersonalBtn"
        Me.PersonalBtn.Size = New System.Drawing.Size(126, 66)
        Me.PersonalBtn.TabIndex = 3
        Me.PersonalBtn.UseVisualStyleBackColor = False
        '
        'Page14
        '
        Me.Page14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Page14.Controls.Add(Me.Label137)
        Me.Page14.Controls.Add(Me.Label113)
        Me.Page14.Controls.Add(Me.Label112)
        Me.Page14.Controls.Add(Me.Label111)
        Me.Page14.Controls.Add(Me.Label110)
        Me.Page14.Controls.Add(Me.Label109)
        Me.Page14.Controls.Add(Me.Label108)
        Me.Page14.Controls.Add(Me.Label107)
        Me.Page14.Controls.Add(Me.Label106)
        Me.Page14.Controls.Add(Me.Label105)
        Me.Page14.Controls.Add(Me.Label104)
        Me.Page14.Location = New System.Drawing.Point(-1, 68)
        Me.Page14.Name = "Page14"
        Me.Page14.Size = New System.Drawing.Size(509, 410)
        Me.Page14.TabIndex = 6
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(15, 256)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(123, 18)
        Me.Label137.TabIndex = 10
        Me.Label137.Text = "*Copy of utility bill"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(15, 234)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(221, 18)
        Me.Label113.TabIndex = 9
        Me.Label113.Text = "*Two (2) most recent tax returns"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(15, 213)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(261, 18)
        Me.Label112.TabIndex = 8
        Me.Label112.Text = "*Two (2) most recent bank statements"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(15, 192)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(215, 18)
        Me.Label111.TabIndex = 7
        Me.Label111.Text = "*One month income verification"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(15, 171)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(243, 18)
        Me.Label110.TabIndex = 6
        Me.Label110.Text = "*Dodd-Frank Certification (Included)"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(15, 151)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(213, 18)
        Me.Label109.TabIndex = 5
        Me.Label109.Text = "*Financial worksheet (Included)"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(15, 130)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(194, 18)
        Me.Label108.TabIndex = 4
        Me.Label108.Text = "*Hardship affidavit (Included)"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(15, 111)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(297, 18)
        Me.Label107.TabIndex = 3
        Me.Label107.Text = "*Uniform borrower assistant form (Included)"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(15, 92)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(128, 18)
        Me.Label106.TabIndex = 2
        Me.Label106.Text = "*4506-T (Included)"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(15, 68)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(412, 18)
        Me.Label105.TabIndex = 1
        Me.Label105.Text = "Please make sure you have all of the documents listed below."
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(203, 25)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(142, 18)
        Me.Label104.TabIndex = 0
        Me.Label104.Text = "Document Checklist"
        '
        'Page12p5
        '
        Me.Page12p5.Controls.Add(Me.GroupBox25)
        Me.Page12p5.Controls.Add(Me.hardshipstrtdate)
        Me.Page12p5.Controls.Add(Me.Label139)
        Me.Page12p5.Location = New System.Drawing.Point(0, 68)
        Me.Page12p5.Name = "Page12p5"
        Me.Page12p5.Size = New System.Drawing.Size(509, 410)
        Me.Page12p5.TabIndex = 11
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.LongTermchck)
        Me.GroupBox25.Controls.Add(Me.MediumTermchck)
        Me.GroupBox25.Controls.Add(Me.Shorttermchck)
        Me.GroupBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox25.Location = New System.Drawing.Point(14, 82)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(456, 117)
        Me.GroupBox25.TabIndex = 2
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "I believe my hardship is:"
        '
        'LongTermchck
        '
        Me.LongTermchck.AutoSize = True
        Me.LongTermchck.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LongTermchck.Location = New System.Drawing.Point(16, 71)
        Me.LongTermchck.Name = "LongTermchck"
        Me.LongTermchck.Size = New System.Drawing.Size(421, 22)
        Me.LongTermchck.TabIndex = 2
        Me.LongTermchck.TabStop = True
        Me.LongTermchck.Text = "Long-term or Permanent Hardship (greater then 12 months) "
        Me.LongTermchck.UseVisualStyleBackColor = True
        '
        'MediumTermchck
        '
        Me.MediumTermchck.AutoSize = True
        Me.MediumTermchck.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MediumTermchck.Location = New System.Drawing.Point(16, 47)
        Me.MediumTermchck.Name = "MediumTermchck"
        Me.MediumTermchck.Size = New System.Drawing.Size(211, 22)
        Me.MediumTermchck.TabIndex = 1
        Me.MediumTermchck.TabStop = True
        Me.MediumTermchck.Text = "Medium-term (6-12 months)"
        Me.MediumTermchck.UseVisualStyleBackColor = True
        '
        'Shorttermchck
        '
        Me.Shorttermchck.AutoSize = True
        Me.Shorttermchck.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shorttermchck.Location = New System.Drawing.Point(16, 22)
        Me.Shorttermchck.Name = "Shorttermchck"
        Me.Shorttermchck.Size = New System.Drawing.Size(214, 22)
        Me.Shorttermchck.TabIndex = 0
        Me.Shorttermchck.TabStop = True
        Me.Shorttermchck.Text = "Short-term (under 6 months)"
        Me.Shorttermchck.UseVisualStyleBackColor = True
        '
        'hardshipstrtdate
        '
        Me.hardshipstrtdate.Location = New System.Drawing.Point(159, 39)
        Me.hardshipstrtdate.Name = "hardshipstrtdate"
        Me.hardshipstrtdate.Size = New System.Drawing.Size(111, 20)
        Me.hardshipstrtdate.TabIndex = 1
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(11, 42)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(167, 18)
        Me.Label139.TabIndex = 0
        Me.Label139.Text = "Date Hardship Began is:"
        '
        'Page12
        '
        Me.Page12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Page12.Controls.Add(Me.GroupBox24)
        Me.Page12.Controls.Add(Me.Label99)
        Me.Page12.Location = New System.Drawing.Point(-1, 68)
        Me.Page12.Name = "Page12"
        Me.Page12.Size = New System.Drawing.Size(509, 410)
        Me.Page12.TabIndex = 4
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.BusinessFailChckbx)
        Me.GroupBox24.Controls.Add(Me.TransferChckbx)
        Me.GroupBox24.Controls.Add(Me.DisasterChckbx)
        Me.GroupBox24.Controls.Add(Me.DisabilityChck)
        Me.GroupBox24.Controls.Add(Me.DeathofEarnerChckbx)
        Me.GroupBox24.Controls.Add(Me.DivorceChckbx)
        Me.GroupBox24.Controls.Add(Me.IncomeReducChckbx)
        Me.GroupBox24.Controls.Add(Me.UnderEmploymentchckbx)
        Me.GroupBox24.Controls.Add(Me.UnemploymentChckbx)
        Me.GroupBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox24.Location = New System.Drawing.Point(18, 32)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(474, 370)
        Me.GroupBox24.TabIndex = 10
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Select Reasons for Hardship"
        '
        'BusinessFailChckbx
        '
        Me.BusinessFailChckbx.AutoSize = True
        Me.BusinessFailChckbx.Location = New System.Drawing.Point(24, 295)
        Me.BusinessFailChckbx.Name = "BusinessFailChckbx"
        Me.BusinessFailChckbx.Size = New System.Drawing.Size(131, 22)
        Me.BusinessFailChckbx.TabIndex = 8
        Me.BusinessFailChckbx.Text = "Business failure"
        Me.BusinessFailChckbx.UseVisualStyleBackColor = True
        '
        'TransferChckbx
        '
        Me.TransferChckbx.AutoSize = True
        Me.TransferChckbx.Location = New System.Drawing.Point(24, 266)
        Me.TransferChckbx.Name = "TransferChckbx"
        Me.TransferChckbx.Size = New System.Drawing.Size(212, 22)
        Me.TransferChckbx.TabIndex = 7
        Me.TransferChckbx.Text = "Distant employment transfer"
        Me.TransferChckbx.UseVisualStyleBackColor = True
        '
        'DisasterChckbx
        '
        Me.DisasterChckbx.AutoSize = True
        Me.DisasterChckbx.Location = New System.Drawing.Point(24, 220)
        Me.DisasterChckbx.Name = "DisasterChckbx"
        Me.DisasterChckbx.Size = New System.Drawing.Size(443, 40)
        Me.DisasterChckbx.TabIndex = 6
        Me.DisasterChckbx.Text = "Disaster (natural or man made) adversely effecting the property " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or borrowers pla" & _
            "ce of employment"
        Me.DisasterChckbx.UseVisualStyleBackColor = True
        '
        'DisabilityChck
        '
        Me.DisabilityChck.AutoSize = True
        Me.DisabilityChck.Location = New System.Drawing.Point(24, 173)
        Me.DisabilityChck.Name = "DisabilityChck"
        Me.DisabilityChck.Size = New System.Drawing.Size(364, 40)
        Me.DisabilityChck.TabIndex = 5
        Me.DisabilityChck.Text = "Long term or permanent disability; serious illness of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "borrower/co-borrower or depend" & _
            "ent family member"
        Me.DisabilityChck.UseVisualStyleBackColor = True
        '
        'DeathofEarnerChckbx
        '
        Me.DeathofEarnerChckbx.AutoSize = True
        Me.DeathofEarnerChckbx.Location = New System.Drawing.Point(24, 144)
        Me.DeathofEarnerChckbx.Name = "DeathofEarnerChckbx"
        Me.DeathofEarnerChckbx.Size = New System.Drawing.Size(400, 22)
        Me.DeathofEarnerChckbx.TabIndex = 4
        Me.DeathofEarnerChckbx.Text = "Death of primary or secondary wage earner in household"
        Me.DeathofEarnerChckbx.UseVisualStyleBackColor = True
        '
        'DivorceChckbx
        '
        Me.DivorceChckbx.AutoSize = True
        Me.DivorceChckbx.Location = New System.Drawing.Point(24, 116)
        Me.DivorceChckbx.Name = "DivorceChckbx"
        Me.DivorceChckbx.Size = New System.Drawing.Size(203, 22)
        Me.DivorceChckbx.TabIndex = 3
        Me.DivorceChckbx.Text = "Divorce or legal separation"
        Me.DivorceChckbx.UseVisualStyleBackColor = True
        '
        'IncomeReducChckbx
        '
        Me.IncomeReducChckbx.AutoSize = True
        Me.IncomeReducChckbx.Location = New System.Drawing.Point(24, 87)
        Me.IncomeReducChckbx.Name = "IncomeReducChckbx"
        Me.IncomeReducChckbx.Size = New System.Drawing.Size(141, 22)
        Me.IncomeReducChckbx.TabIndex = 2
        Me.IncomeReducChckbx.Text = "Income reduction"
        Me.IncomeReducChckbx.UseVisualStyleBackColor = True
        '
        'UnderEmploymentchckbx
        '
        Me.UnderEmploymentchckbx.AutoSize = True
        Me.UnderEmploymentchckbx.Location = New System.Drawing.Point(24, 58)
        Me.UnderEmploymentchckbx.Name = "UnderEmploymentchckbx"
        Me.UnderEmploymentchckbx.Size = New System.Drawing.Size(148, 22)
        Me.UnderEmploymentchckbx.TabIndex = 1
        Me.UnderEmploymentchckbx.Text = "Underemployment"
        Me.UnderEmploymentchckbx.UseVisualStyleBackColor = True
        '
        'UnemploymentChckbx
        '
        Me.UnemploymentChckbx.AutoSize = True
        Me.UnemploymentChckbx.Location = New System.Drawing.Point(24, 30)
        Me.UnemploymentChckbx.Name = "UnemploymentChckbx"
        Me.UnemploymentChckbx.Size = New System.Drawing.Size(127, 22)
        Me.UnemploymentChckbx.TabIndex = 0
        Me.UnemploymentChckbx.Text = "Unemployment"
        Me.UnemploymentChckbx.UseVisualStyleBackColor = True
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(130, 11)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(255, 18)
        Me.Label99.TabIndex = 0
        Me.Label99.Text = "What is the reason for your hardship?"
        '
        'Page4
        '
        Me.Page4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Page4.Controls.Add(Me.Label7)
        Me.Page4.Controls.Add(Me.AlimonyIncometxt)
        Me.Page4.Controls.Add(Me.InvestmentIncometxt)
        Me.Page4.Controls.Add(Me.WelfareIncometxt)
        Me.Page4.Controls.Add(Me.UnemploymentIncometxt)
        Me.Page4.Controls.Add(Me.RentsReceivedtxt)
        Me.Page4.Controls.Add(Me.TipsIncometxt)
        Me.Page4.Controls.Add(Me.OtherIncometxt)
        Me.Page4.Controls.Add(Me.SocialIncometxt)
        Me.Page4.Controls.Add(Me.NetIncometxt)
        Me.Page4.Controls.Add(Me.GrossIncometxt)
        Me.Page4.Controls.Add(Me.Label24)
        Me.Page4.Controls.Add(Me.Label23)
        Me.Page4.Controls.Add(Me.Label22)
        Me.Page4.Controls.Add(Me.Label21)
        Me.Page4.Controls.Add(Me.Label20)
        Me.Page4.Controls.Add(Me.Label19)
        Me.Page4.Controls.Add(Me.Label18)
        Me.Page4.Controls.Add(Me.Label17)
        Me.Page4.Controls.Add(Me.Label16)
        Me.Page4.Controls.Add(Me.Label15)
        Me.Page4.Location = New System.Drawing.Point(-1, 69)
        Me.Page4.Name = "Page4"
        Me.Page4.Size = New System.Drawing.Size(509, 409)
        Me.Page4.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(14, 347)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(227, 18)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "Child support/alimony/seperation:"
        '
        'AlimonyIncometxt
        '
        Me.AlimonyIncometxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlimonyIncometxt.Location = New System.Drawing.Point(282, 344)
        Me.AlimonyIncometxt.Name = "AlimonyIncometxt"
        Me.AlimonyIncometxt.Size = New System.Drawing.Size(163, 24)
        Me.AlimonyIncometxt.TabIndex = 19
        Me.AlimonyIncometxt.Text = "$0.00"
        '
        'InvestmentIncometxt
        '
        Me.InvestmentIncometxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvestmentIncometxt.Location = New System.Drawing.Point(282, 314)
        Me.InvestmentIncometxt.Name = "InvestmentIncometxt"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
End Class
