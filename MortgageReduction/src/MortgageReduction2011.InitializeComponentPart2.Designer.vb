Partial Class MortgageReduction2011
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.InvestmentIncometxt.Size = New System.Drawing.Size(163, 24)
        Me.InvestmentIncometxt.TabIndex = 18
        Me.InvestmentIncometxt.Text = "$0.00"
        '
        'WelfareIncometxt
        '
        Me.WelfareIncometxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WelfareIncometxt.Location = New System.Drawing.Point(282, 282)
        Me.WelfareIncometxt.Name = "WelfareIncometxt"
        Me.WelfareIncometxt.Size = New System.Drawing.Size(163, 24)
        Me.WelfareIncometxt.TabIndex = 17
        Me.WelfareIncometxt.Text = "$0.00"
        '
        'UnemploymentIncometxt
        '
        Me.UnemploymentIncometxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnemploymentIncometxt.Location = New System.Drawing.Point(282, 256)
        Me.UnemploymentIncometxt.Name = "UnemploymentIncometxt"
        Me.UnemploymentIncometxt.Size = New System.Drawing.Size(163, 24)
        Me.UnemploymentIncometxt.TabIndex = 16
        Me.UnemploymentIncometxt.Text = "$0.00"
        '
        'RentsReceivedtxt
        '
        Me.RentsReceivedtxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RentsReceivedtxt.Location = New System.Drawing.Point(282, 230)
        Me.RentsReceivedtxt.Name = "RentsReceivedtxt"
        Me.RentsReceivedtxt.Size = New System.Drawing.Size(163, 24)
        Me.RentsReceivedtxt.TabIndex = 15
        Me.RentsReceivedtxt.Text = "$0.00"
        '
        'TipsIncometxt
        '
        Me.TipsIncometxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TipsIncometxt.Location = New System.Drawing.Point(282, 194)
        Me.TipsIncometxt.Name = "TipsIncometxt"
        Me.TipsIncometxt.Size = New System.Drawing.Size(163, 24)
        Me.TipsIncometxt.TabIndex = 14
        Me.TipsIncometxt.Text = "$0.00"
        '
        'OtherIncometxt
        '
        Me.OtherIncometxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtherIncometxt.Location = New System.Drawing.Point(282, 151)
        Me.OtherIncometxt.Name = "OtherIncometxt"
        Me.OtherIncometxt.Size = New System.Drawing.Size(163, 24)
        Me.OtherIncometxt.TabIndex = 13
        Me.OtherIncometxt.Text = "$0.00"
        '
        'SocialIncometxt
        '
        Me.SocialIncometxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SocialIncometxt.Location = New System.Drawing.Point(282, 115)
        Me.SocialIncometxt.Name = "SocialIncometxt"
        Me.SocialIncometxt.Size = New System.Drawing.Size(163, 24)
        Me.SocialIncometxt.TabIndex = 12
        Me.SocialIncometxt.Text = "$0.00"
        '
        'NetIncometxt
        '
        Me.NetIncometxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NetIncometxt.Location = New System.Drawing.Point(282, 90)
        Me.NetIncometxt.Name = "NetIncometxt"
        Me.NetIncometxt.Size = New System.Drawing.Size(163, 24)
        Me.NetIncometxt.TabIndex = 11
        Me.NetIncometxt.Text = "$0.00"
        '
        'GrossIncometxt
        '
        Me.GrossIncometxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrossIncometxt.Location = New System.Drawing.Point(282, 64)
        Me.GrossIncometxt.Name = "GrossIncometxt"
        Me.GrossIncometxt.Size = New System.Drawing.Size(163, 24)
        Me.GrossIncometxt.TabIndex = 10
        Me.GrossIncometxt.Text = "$0.00"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(15, 308)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(197, 36)
        Me.Label24.TabIndex = 9
        Me.Label24.Text = "Other (investment income, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "royalties, interest, dividends):"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(14, 285)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(151, 18)
        Me.Label23.TabIndex = 8
        Me.Label23.Text = "Food stamps/welfare:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(14, 259)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(165, 18)
        Me.Label22.TabIndex = 7
        Me.Label22.Text = "Unemployment income:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(14, 233)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(110, 18)
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "Rents received:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(14, 187)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(185, 36)
        Me.Label20.TabIndex = 5
        Me.Label20.Text = "Tips, commisions, bonus " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and self-employed income:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(14, 119)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(108, 18)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "Social security:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(14, 145)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(257, 36)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "Other monthly income from pensions," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "annuities or retirement plans:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(14, 93)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(144, 18)
        Me.Label17.TabIndex = 2
        Me.Label17.Text = "Net monthly income:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(15, 67)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(163, 18)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "Gross monthly income:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(94, 20)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(347, 18)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Please enter borrower's monthly household income"
        '
        'Page2
        '
        Me.Page2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Page2.Controls.Add(Me.Label6)
        Me.Page2.Controls.Add(Me.ResidenceNumtxt)
        Me.Page2.Controls.Add(Me.GroupBox9)
        Me.Page2.Controls.Add(Me.GroupBox8)
        Me.Page2.Controls.Add(Me.GroupBox7)
        Me.Page2.Controls.Add(Me.GroupBox6)
        Me.Page2.Controls.Add(Me.Label5)
        Me.Page2.Location = New System.Drawing.Point(-1, 68)
        Me.Page2.Name = "Page2"
        Me.Page2.Size = New System.Drawing.Size(509, 410)
        Me.Page2.TabIndex = 3
        Me.Page2.Tag = ""
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(15, 288)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(268, 18)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "How many people live in the household:"
        '
        'ResidenceNumtxt
        '
        Me.ResidenceNumtxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResidenceNumtxt.Location = New System.Drawing.Point(303, 285)
        Me.ResidenceNumtxt.Name = "ResidenceNumtxt"
        Me.ResidenceNumtxt.Size = New System.Drawing.Size(57, 24)
        Me.ResidenceNumtxt.TabIndex = 5
        Me.ResidenceNumtxt.Text = "0"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.BankruptcychkNo)
        Me.GroupBox9.Controls.Add(Me.Bankruptcychkyes)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(18, 225)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(473, 48)
        Me.GroupBox9.TabIndex = 4
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Have you ever filed for bankruptcy?"
        '
        'BankruptcychkNo
        '
        Me.BankruptcychkNo.AutoSize = True
        Me.BankruptcychkNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BankruptcychkNo.Location = New System.Drawing.Point(82, 19)
        Me.BankruptcychkNo.Name = "BankruptcychkNo"
        Me.BankruptcychkNo.Size = New System.Drawing.Size(46, 22)
        Me.BankruptcychkNo.TabIndex = 1
        Me.BankruptcychkNo.TabStop = True
        Me.BankruptcychkNo.Text = "No"
        Me.BankruptcychkNo.UseVisualStyleBackColor = True
        '
        'Bankruptcychkyes
        '
        Me.Bankruptcychkyes.AutoSize = True
        Me.Bankruptcychkyes.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bankruptcychkyes.Location = New System.Drawing.Point(24, 19)
        Me.Bankruptcychkyes.Name = "Bankruptcychkyes"
        Me.Bankruptcychkyes.Size = New System.Drawing.Size(51, 22)
        Me.Bankruptcychkyes.TabIndex = 0
        Me.Bankruptcychkyes.TabStop = True
        Me.Bankruptcychkyes.Text = "Yes"
        Me.Bankruptcychkyes.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Vacantchk)
        Me.GroupBox8.Controls.Add(Me.RenterOccupiedchk)
        Me.GroupBox8.Controls.Add(Me.OwnerOccupiedchk)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(18, 164)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(473, 55)
        Me.GroupBox8.TabIndex = 3
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "This property is:"
        '
        'Vacantchk
        '
        Me.Vacantchk.AutoSize = True
        Me.Vacantchk.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vacantchk.Location = New System.Drawing.Point(309, 20)
        Me.Vacantchk.Name = "Vacantchk"
        Me.Vacantchk.Size = New System.Drawing.Size(71, 22)
        Me.Vacantchk.TabIndex = 2
        Me.Vacantchk.TabStop = True
        Me.Vacantchk.Text = "Vacant"
        Me.Vacantchk.UseVisualStyleBackColor = True
        '
        'RenterOccupiedchk
        '
        Me.RenterOccupiedchk.AutoSize = True
        Me.RenterOccupiedchk.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RenterOccupiedchk.Location = New System.Drawing.Point(163, 20)
        Me.RenterOccupiedchk.Name = "RenterOccupiedchk"
        Me.RenterOccupiedchk.Size = New System.Drawing.Size(137, 22)
        Me.RenterOccupiedchk.TabIndex = 1
        Me.RenterOccupiedchk.TabStop = True
        Me.RenterOccupiedchk.Text = "Renter Occupied"
        Me.RenterOccupiedchk.UseVisualStyleBackColor = True
        '
        'OwnerOccupiedchk
        '
        Me.OwnerOccupiedchk.AutoSize = True
        Me.OwnerOccupiedchk.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OwnerOccupiedchk.Location = New System.Drawing.Point(24, 20)
        Me.OwnerOccupiedchk.Name = "OwnerOccupiedchk"
        Me.OwnerOccupiedchk.Size = New System.Drawing.Size(137, 22)
        Me.OwnerOccupiedchk.TabIndex = 0
        Me.OwnerOccupiedchk.TabStop = True
        Me.OwnerOccupiedchk.Text = "Owner Occupied"
        Me.OwnerOccupiedchk.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Investmentchk)
        Me.GroupBox7.Controls.Add(Me.SecondHomechk)
        Me.GroupBox7.Controls.Add(Me.PrimaryResidencechk)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(18, 105)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(473, 53)
        Me.GroupBox7.TabIndex = 2
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Is this property your:"
        '
        'Investmentchk
        '
        Me.Investmentchk.AutoSize = True
        Me.Investmentchk.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Investmentchk.Location = New System.Drawing.Point(293, 21)
        Me.Investmentchk.Name = "Investmentchk"
        Me.Investmentchk.Size = New System.Drawing.Size(97, 22)
        Me.Investmentchk.TabIndex = 2
        Me.Investmentchk.TabStop = True
        Me.Investmentchk.Text = "Investment"
        Me.Investmentchk.UseVisualStyleBackColor = True
        '
        'SecondHomechk
        '
        Me.SecondHomechk.AutoSize = True
        Me.SecondHomechk.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondHomechk.Location = New System.Drawing.Point(168, 21)
        Me.SecondHomechk.Name = "SecondHomechk"
        Me.SecondHomechk.Size = New System.Drawing.Size(119, 22)
        Me.SecondHomechk.TabIndex = 1
        Me.SecondHomechk.TabStop = True
        Me.SecondHomechk.Text = "Second home"
        Me.SecondHomechk.UseVisualStyleBackColor = True
        '
        'PrimaryResidencechk
        '
        Me.PrimaryResidencechk.AutoSize = True
        Me.PrimaryResidencechk.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrimaryResidencechk.Location = New System.Drawing.Point(24, 21)
        Me.PrimaryResidencechk.Name = "PrimaryResidencechk"
        Me.PrimaryResidencechk.Size = New System.Drawing.Size(145, 22)
        Me.PrimaryResidencechk.TabIndex = 0
        Me.PrimaryResidencechk.TabStop = True
        Me.PrimaryResidencechk.Text = "Primary residence"
        Me.PrimaryResidencechk.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.SellPropertychk)
        Me.GroupBox6.Controls.Add(Me.KeepPropertychk)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(18, 56)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(473, 43)
        Me.GroupBox6.TabIndex = 1
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Do you want to:"
        '
        'SellPropertychk
        '
        Me.SellPropertychk.AutoSize = True
        Me.SellPropertychk.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SellPropertychk.Location = New System.Drawing.Point(173, 17)
        Me.SellPropertychk.Name = "SellPropertychk"
        Me.SellPropertychk.Size = New System.Drawing.Size(135, 22)
        Me.SellPropertychk.TabIndex = 1
        Me.SellPropertychk.TabStop = True
        Me.SellPropertychk.Text = "Sell this property"
        Me.SellPropertychk.UseVisualStyleBackColor = True
        '
        'KeepPropertychk
        '
        Me.KeepPropertychk.AutoSize = True
        Me.KeepPropertychk.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeepPropertychk.Location = New System.Drawing.Point(24, 17)
        Me.KeepPropertychk.Name = "KeepPropertychk"
        Me.KeepPropertychk.Size = New System.Drawing.Size(145, 22)
        Me.KeepPropertychk.TabIndex = 0
        Me.KeepPropertychk.TabStop = True
        Me.KeepPropertychk.Text = "Keep this property"
        Me.KeepPropertychk.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(126, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(266, 18)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Please Fill Out This Quick Questionaire"
        '
        'BankruptPage
        '
        Me.BankruptPage.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BankruptPage.Controls.Add(Me.CaseNumbertxt)
        Me.BankruptPage.Controls.Add(Me.CaseNumber)
        Me.BankruptPage.Controls.Add(Me.GroupBox14)
        Me.BankruptPage.Controls.Add(Me.FilingDatetxt)
        Me.BankruptPage.Controls.Add(Me.label)
        Me.BankruptPage.Controls.Add(Me.GroupBox11)
        Me.BankruptPage.Controls.Add(Me.Label135)
        Me.BankruptPage.Location = New System.Drawing.Point(0, 68)
        Me.BankruptPage.Name = "BankruptPage"
        Me.BankruptPage.Size = New System.Drawing.Size(508, 410)
        Me.BankruptPage.TabIndex = 6
        '
        'CaseNumbertxt
        '
        Me.CaseNumbertxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaseNumbertxt.Location = New System.Drawing.Point(125, 148)
        Me.CaseNumbertxt.Name = "CaseNumbertxt"
        Me.CaseNumbertxt.Size = New System.Drawing.Size(144, 24)
        Me.CaseNumbertxt.TabIndex = 6
        '
        'CaseNumber
        '
        Me.CaseNumber.AutoSize = True
        Me.CaseNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaseNumber.Location = New System.Drawing.Point(14, 149)
        Me.CaseNumber.Name = "CaseNumber"
        Me.CaseNumber.Size = New System.Drawing.Size(97, 18)
        Me.CaseNumber.TabIndex = 5
        Me.CaseNumber.Text = "Case number"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.DischargedNo)
        Me.GroupBox14.Controls.Add(Me.DischargedYes)
        Me.GroupBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox14.Location = New System.Drawing.Point(17, 175)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(303, 55)
        Me.GroupBox14.TabIndex = 4
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Has your bankruptcy been discharged?"
        '
        'DischargedNo
        '
        Me.DischargedNo.AutoSize = True
        Me.DischargedNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DischargedNo.Location = New System.Drawing.Point(124, 21)
        Me.DischargedNo.Name = "DischargedNo"
        Me.DischargedNo.Size = New System.Drawing.Size(46, 22)
        Me.DischargedNo.TabIndex = 1
        Me.DischargedNo.TabStop = True
        Me.DischargedNo.Text = "No"
        Me.DischargedNo.UseVisualStyleBackColor = True
        '
        'DischargedYes
        '
        Me.DischargedYes.AutoSize = True
        Me.DischargedYes.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DischargedYes.Location = New System.Drawing.Point(21, 21)
        Me.DischargedYes.Name = "DischargedYes"
        Me.DischargedYes.Size = New System.Drawing.Size(51, 22)
        Me.DischargedYes.TabIndex = 0
        Me.DischargedYes.TabStop = True
        Me.DischargedYes.Text = "Yes"
        Me.DischargedYes.UseVisualStyleBackColor = True
        '
        'FilingDatetxt
        '
        Me.FilingDatetxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilingDatetxt.Location = New System.Drawing.Point(125, 113)
        Me.FilingDatetxt.Name = "FilingDatetxt"
        Me.FilingDatetxt.Size = New System.Drawing.Size(144, 24)
        Me.FilingDatetxt.TabIndex = 3
        '
        'label
        '
        Me.label.AutoSize = True
        Me.label.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label.Location = New System.Drawing.Point(14, 117)
        Me.label.Name = "label"
        Me.label.Size = New System.Drawing.Size(74, 18)
        Me.label.TabIndex = 2
        Me.label.Text = "Filing date"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Chapter13chk)
        Me.GroupBox11.Controls.Add(Me.Chapter7chk)
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(17, 58)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(308, 43)
        Me.GroupBox11.TabIndex = 1
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Chapter Filed"
        '
        'Chapter13chk
        '
        Me.Chapter13chk.AutoSize = True
        Me.Chapter13chk.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chapter13chk.Location = New System.Drawing.Point(129, 17)
        Me.Chapter13chk.Name = "Chapter13chk"
        Me.Chapter13chk.Size = New System.Drawing.Size(94, 22)
        Me.Chapter13chk.TabIndex = 1
        Me.Chapter13chk.TabStop = True
        Me.Chapter13chk.Text = "Chapter13"
        Me.Chapter13chk.UseVisualStyleBackColor = True
        '
        'Chapter7chk
        '
        Me.Chapter7chk.AutoSize = True
        Me.Chapter7chk.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chapter7chk.Location = New System.Drawing.Point(26, 17)
        Me.Chapter7chk.Name = "Chapter7chk"
        Me.Chapter7chk.Size = New System.Drawing.Size(86, 22)
        Me.Chapter7chk.TabIndex = 0
        Me.Chapter7chk.TabStop = True
        Me.Chapter7chk.Text = "Chapter7"
        Me.Chapter7chk.UseVisualStyleBackColor = True
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(143, 21)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(231, 18)
        Me.Label135.TabIndex = 0
        Me.Label135.Text = "Bankruptcy Information Continued"
        '
        'CoPage3
        '
        Me.CoPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CoPage3.Controls.Add(Me.Label3)
        Me.CoPage3.Controls.Add(Me.Label4)
        Me.CoPage3.Controls.Add(Me.Label37)
        Me.CoPage3.Controls.Add(Me.Label38)
        Me.CoPage3.Controls.Add(Me.Label65)
        Me.CoPage3.Controls.Add(Me.CoBorrowerDoBtxt)
        Me.CoPage3.Controls.Add(Me.CoBorrowerPhonetxt)
        Me.CoPage3.Controls.Add(Me.CoBorrowertxt)
        Me.CoPage3.Controls.Add(Me.CoBorrowerCelltxt)
        Me.CoPage3.Controls.Add(Me.CoBorrowerSSNtxt)
        Me.CoPage3.Controls.Add(Me.Label71)
        Me.CoPage3.Controls.Add(Me.Label74)
        Me.CoPage3.Controls.Add(Me.Label88)
        Me.CoPage3.Controls.Add(Me.Label93)
        Me.CoPage3.Controls.Add(Me.Label100)
        Me.CoPage3.Controls.Add(Me.Label101)
        Me.CoPage3.Location = New System.Drawing.Point(-1, 68)
        Me.CoPage3.Name = "CoPage3"
        Me.CoPage3.Size = New System.Drawing.Size(519, 410)
        Me.CoPage3.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(371, 168)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 13)
        Me.Label3.TabIndex = 48
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(371, 142)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(0, 13)
        Me.Label4.TabIndex = 47
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.ForeColor = System.Drawing.Color.Red
        Me.Label37.Location = New System.Drawing.Point(371, 116)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(0, 13)
        Me.Label37.TabIndex = 46
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.ForeColor = System.Drawing.Color.Red
        Me.Label38.Location = New System.Drawing.Point(371, 90)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(0, 13)
        Me.Label38.TabIndex = 45
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.ForeColor = System.Drawing.Color.Red
        Me.Label65.Location = New System.Drawing.Point(371, 64)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(0, 13)
        Me.Label65.TabIndex = 44
        '
        'CoBorrowerDoBtxt
        '
        Me.CoBorrowerDoBtxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrowerDoBtxt.Location = New System.Drawing.Point(173, 117)
        Me.CoBorrowerDoBtxt.Name = "CoBorrowerDoBtxt"
        Me.CoBorrowerDoBtxt.Size = New System.Drawing.Size(210, 24)
        Me.CoBorrowerDoBtxt.TabIndex = 37
        '
        'CoBorrowerPhonetxt
        '
        Me.CoBorrowerPhonetxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrowerPhonetxt.Location = New System.Drawing.Point(173, 143)
        Me.CoBorrowerPhonetxt.Name = "CoBorrowerPhonetxt"
        Me.CoBorrowerPhonetxt.Size = New System.Drawing.Size(210, 24)
        Me.CoBorrowerPhonetxt.TabIndex = 38
        '
        'CoBorrowertxt
        '
        Me.CoBorrowertxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrowertxt.Location = New System.Drawing.Point(173, 65)
        Me.CoBorrowertxt.Name = "CoBorrowertxt"
        Me.CoBorrowertxt.Size = New System.Drawing.Size(210, 24)
        Me.CoBorrowertxt.TabIndex = 34
        '
        'CoBorrowerCelltxt
        '
        Me.CoBorrowerCelltxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrowerCelltxt.Location = New System.Drawing.Point(173, 169)
        Me.CoBorrowerCelltxt.Name = "CoBorrowerCelltxt"
        Me.CoBorrowerCelltxt.Size = New System.Drawing.Size(210, 24)
        Me.CoBorrowerCelltxt.TabIndex = 39
        '
        'CoBorrowerSSNtxt
        '
        Me.CoBorrowerSSNtxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrowerSSNtxt.Location = New System.Drawing.Point(173, 91)
        Me.CoBorrowerSSNtxt.Name = "CoBorrowerSSNtxt"
        Me.CoBorrowerSSNtxt.Size = New System.Drawing.Size(210, 24)
        Me.CoBorrowerSSNtxt.TabIndex = 36
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(15, 172)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(136, 18)
        Me.Label71.TabIndex = 43
        Me.Label71.Text = "Cell phone number:"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(15, 94)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(120, 18)
        Me.Label74.TabIndex = 42
        Me.Label74.Text = "Social security #:"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(15, 120)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(92, 18)
        Me.Label88.TabIndex = 41
        Me.Label88.Text = "Date of birth:"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(15, 146)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(152, 18)
        Me.Label93.TabIndex = 40
        Me.Label93.Text = "Home phone number:"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(15, 68)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(76, 18)
        Me.Label100.TabIndex = 35
        Me.Label100.Text = "Full name:"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(127, 25)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(265, 18)
        Me.Label101.TabIndex = 33
        Me.Label101.Text = "Please enter co-borrower's information"
        '
        'Page3
        '
        Me.Page3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Page3.Controls.Add(Me.CoBorrowchkno)
        Me.Page3.Controls.Add(Me.CoBorrowchkyes)
        Me.Page3.Controls.Add(Me.DoBtxt)
        Me.Page3.Controls.Add(Me.HomePhoneTxt)
        Me.Page3.Controls.Add(Me.FullNametxt)
        Me.Page3.Controls.Add(Me.CellPhonetxt)
        Me.Page3.Controls.Add(Me.Socialtxt)
        Me.Page3.Controls.Add(Me.Label14)
        Me.Page3.Controls.Add(Me.Label12)
        Me.Page3.Controls.Add(Me.Label11)
        Me.Page3.Controls.Add(Me.Label10)
        Me.Page3.Controls.Add(Me.Label9)
        Me.Page3.Controls.Add(Me.Label2)
        Me.Page3.Controls.Add(Me.Label1)
        Me.Page3.Location = New System.Drawing.Point(0, 68)
        Me.Page3.Name = "Page3"
        Me.Page3.Size = New System.Drawing.Size(508, 410)
        Me.Page3.TabIndex = 2
        '
        'CoBorrowchkno
        '
        Me.CoBorrowchkno.AutoSize = True
        Me.CoBorrowchkno.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrowchkno.Location = New System.Drawing.Point(235, 201)
        Me.CoBorrowchkno.Name = "CoBorrowchkno"
        Me.CoBorrowchkno.Size = New System.Drawing.Size(46, 22)
        Me.CoBorrowchkno.TabIndex = 27
        Me.CoBorrowchkno.TabStop = True
        Me.CoBorrowchkno.Text = "No"
        Me.CoBorrowchkno.UseVisualStyleBackColor = True
        '
        'CoBorrowchkyes
        '
        Me.CoBorrowchkyes.AutoSize = True
        Me.CoBorrowchkyes.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoBorrowchkyes.Location = New System.Drawing.Point(181, 201)
        Me.CoBorrowchkyes.Name = "CoBorrowchkyes"
        Me.CoBorrowchkyes.Size = New System.Drawing.Size(51, 22)
        Me.CoBorrowchkyes.TabIndex = 26
        Me.CoBorrowchkyes.TabStop = True
        Me.CoBorrowchkyes.Text = "Yes"
        Me.CoBorrowchkyes.UseVisualStyleBackColor = True
        '
        'DoBtxt
        '
        Me.DoBtxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DoBtxt.Location = New System.Drawing.Point(181, 120)
        Me.DoBtxt.Name = "DoBtxt"
        Me.DoBtxt.Size = New System.Drawing.Size(210, 24)
        Me.DoBtxt.TabIndex = 5
        '
        'HomePhoneTxt
        '
        Me.HomePhoneTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomePhoneTxt.Location = New System.Drawing.Point(181, 146)
        Me.HomePhoneTxt.Name = "HomePhoneTxt"
        Me.HomePhoneTxt.Size = New System.Drawing.Size(210, 24)
        Me.HomePhoneTxt.TabIndex = 6
        '
        'FullNametxt
        '
        Me.FullNametxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullNametxt.Location = New System.Drawing.Point(181, 68)
        Me.FullNametxt.Name = "FullNametxt"
        Me.FullNametxt.Size = New System.Drawing.Size(210, 24)
        Me.FullNametxt.TabIndex = 1
        '
        'CellPhonetxt
        '
        Me.CellPhonetxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellPhonetxt.Location = New System.Drawing.Point(181, 172)
        Me.CellPhonetxt.Name = "CellPhonetxt"
        Me.CellPhonetxt.Size = New System.Drawing.Size(210, 24)
        Me.CellPhonetxt.TabIndex = 7
        '
        'Socialtxt
        '
        Me.Socialtxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Socialtxt.Location = New System.Drawing.Point(181, 94)
        Me.Socialtxt.Name = "Socialtxt"
        Me.Socialtxt.Size = New System.Drawing.Size(210, 24)
        Me.Socialtxt.TabIndex = 4
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(14, 172)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(136, 18)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "Cell phone number:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(14, 200)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(162, 18)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "Is there a co-borrower?"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(14, 94)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 18)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Social security #:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(14, 120)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(92, 18)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Date of birth:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(14, 146)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(152, 18)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Home phone number:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(14, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 18)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Full name:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(146, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(243, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Please enter borrower's information"
        '
        'Page9
        '
        Me.Page9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Page9.Controls.Add(Me.Label102)
        Me.Page9.Controls.Add(Me.AutoInstxt)
        Me.Page9.Controls.Add(Me.Othertxt)
        Me.Page9.Controls.Add(Me.Groceriestxt)
        Me.Page9.Controls.Add(Me.ChildCaretxt)
        Me.Page9.Controls.Add(Me.Medicationtxt)
        Me.Page9.Controls.Add(Me.LifeInsurancetxt)
        Me.Page9.Controls.Add(Me.HealthInsurancetxt)
        Me.Page9.Controls.Add(Me.Label56)
        Me.Page9.Controls.Add(Me.Label55)
        Me.Page9.Controls.Add(Me.Label54)
        Me.Page9.Controls.Add(Me.Label53)
        Me.Page9.Controls.Add(Me.Label52)
        Me.Page9.Controls.Add(Me.Label51)
        Me.Page9.Controls.Add(Me.Label50)
        Me.Page9.Location = New System.Drawing.Point(-1, 68)
        Me.Page9.Name = "Page9"
        Me.Page9.Size = New System.Drawing.Size(509, 410)
        Me.Page9.TabIndex = 2
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(15, 118)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(110, 18)
        Me.Label102.TabIndex = 14
        Me.Label102.Text = "Auto insurance:"
        '
        'AutoInstxt
        '
        Me.AutoInstxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoInstxt.Location = New System.Drawing.Point(173, 117)
        Me.AutoInstxt.Name = "AutoInstxt"
        Me.AutoInstxt.Size = New System.Drawing.Size(211, 24)
        Me.AutoInstxt.TabIndex = 13
        Me.AutoInstxt.Text = "$0.00"
        '
        'Othertxt
        '
        Me.Othertxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Othertxt.Location = New System.Drawing.Point(173, 222)
        Me.Othertxt.Name = "Othertxt"
        Me.Othertxt.Size = New System.Drawing.Size(211, 24)
        Me.Othertxt.TabIndex = 12
        Me.Othertxt.Text = "$0.00"
        '
        'Groceriestxt
        '
        Me.Groceriestxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Groceriestxt.Location = New System.Drawing.Point(173, 196)
        Me.Groceriestxt.Name = "Groceriestxt"
        Me.Groceriestxt.Size = New System.Drawing.Size(211, 24)
        Me.Groceriestxt.TabIndex = 11
        Me.Groceriestxt.Text = "$0.00"
        '
        'ChildCaretxt
        '
        Me.ChildCaretxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChildCaretxt.Location = New System.Drawing.Point(173, 170)
        Me.ChildCaretxt.Name = "ChildCaretxt"
        Me.ChildCaretxt.Size = New System.Drawing.Size(211, 24)
        Me.ChildCaretxt.TabIndex = 10
        Me.ChildCaretxt.Text = "$0.00"
        '
        'Medicationtxt
        '
        Me.Medicationtxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Medicationtxt.Location = New System.Drawing.Point(173, 144)
        Me.Medicationtxt.Name = "Medicationtxt"
        Me.Medicationtxt.Size = New System.Drawing.Size(211, 24)
        Me.Medicationtxt.TabIndex = 9
        Me.Medicationtxt.Text = "$0.00"
        '
        'LifeInsurancetxt
        '
        Me.LifeInsurancetxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LifeInsurancetxt.Location = New System.Drawing.Point(173, 91)
        Me.LifeInsurancetxt.Name = "LifeInsurancetxt"
        Me.LifeInsurancetxt.Size = New System.Drawing.Size(211, 24)
        Me.LifeInsurancetxt.TabIndex = 8
        Me.LifeInsurancetxt.Text = "$0.00"
        '
        'HealthInsurancetxt
        '
        Me.HealthInsurancetxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HealthInsurancetxt.Location = New System.Drawing.Point(173, 65)
        Me.HealthInsurancetxt.Name = "HealthInsurancetxt"
        Me.HealthInsurancetxt.Size = New System.Drawing.Size(211, 24)
        Me.HealthInsurancetxt.TabIndex = 7
        Me.HealthInsurancetxt.Text = "$0.00"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(15, 225)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(49, 18)
        Me.Label56.TabIndex = 6
        Me.Label56.Text = "Other:"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(15, 198)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(78, 18)
        Me.Label55.TabIndex = 5
        Me.Label55.Text = "Groceries:"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(15, 173)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(78, 18)
        Me.Label54.TabIndex = 4
        Me.Label54.Text = "Child care:"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(15, 146)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(84, 18)
        Me.Label53.TabIndex = 3
        Me.Label53.Text = "Medication:"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(15, 94)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(103, 18)
        Me.Label52.TabIndex = 2
        Me.Label52.Text = "Life insurance:"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(15, 67)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(122, 18)
        Me.Label51.TabIndex = 1
        Me.Label51.Text = "Health insurance:"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(84, 25)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(354, 18)
        Me.Label50.TabIndex = 0
        Me.Label50.Text = "Please enter your monthly expenses for the following"
        '
        'QuestionaireContinued4
        '
        Me.QuestionaireContinued4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.QuestionaireContinued4.Controls.Add(Me.InsuranceNumber)
        Me.QuestionaireContinued4.Controls.Add(Me.InsuranceCompany)
        Me.QuestionaireContinued4.Controls.Add(Me.Label151)
        Me.QuestionaireContinued4.Controls.Add(Me.Label150)
        Me.QuestionaireContinued4.Controls.Add(Me.GroupBox23)
        Me.QuestionaireContinued4.Controls.Add(Me.GroupBox22)
        Me.QuestionaireContinued4.Controls.Add(Me.Label149)
        Me.QuestionaireContinued4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuestionaireContinued4.Location = New System.Drawing.Point(-1, 68)
        Me.QuestionaireContinued4.Name = "QuestionaireContinued4"
        Me.QuestionaireContinued4.Size = New System.Drawing.Size(509, 410)
        Me.QuestionaireContinued4.TabIndex = 6
        '
        'InsuranceNumber
        '
        Me.InsuranceNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsuranceNumber.Location = New System.Drawing.Point(311, 185)
        Me.InsuranceNumber.Name = "InsuranceNumber"
        Me.InsuranceNumber.Size = New System.Drawing.Size(134, 24)
        Me.InsuranceNumber.TabIndex = 6
    End Sub

End Class
