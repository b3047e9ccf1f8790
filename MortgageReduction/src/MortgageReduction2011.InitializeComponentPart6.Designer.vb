Partial Class MortgageReduction2011
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MortgageReduction2011))
        Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label75.Location = New System.Drawing.Point(616, 35)
        Label75.Name = "Label75"
        Label75.Size = New System.Drawing.Size(122, 18)
        Label75.TabIndex = 17
        Label75.Text = "Health insurance:"
        Label76.AutoSize = True
        Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label76.Location = New System.Drawing.Point(616, 61)
        Label76.Name = "Label76"
        Label76.Size = New System.Drawing.Size(103, 18)
        Label76.TabIndex = 18
        Label76.Text = "Life insurance:"
        Label77.AutoSize = True
        Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label77.Location = New System.Drawing.Point(616, 87)
        Label77.Name = "Label77"
        Label77.Size = New System.Drawing.Size(92, 18)
        Label77.TabIndex = 19
        Label77.Text = "Medications:"
        Label78.AutoSize = True
        Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label78.Location = New System.Drawing.Point(616, 113)
        Label78.Name = "Label78"
        Label78.Size = New System.Drawing.Size(78, 18)
        Label78.TabIndex = 20
        Label78.Text = "Child care:"
        Backbtn2.BackgroundImage = My.Resources.Resources.GUI_125
        Backbtn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Backbtn2.Location = New System.Drawing.Point(3, 598)
        Backbtn2.Name = "Backbtn2"
        Backbtn2.Size = New System.Drawing.Size(75, 39)
        Backbtn2.TabIndex = 66
        Backbtn2.UseVisualStyleBackColor = True
        Nextbtn2.BackgroundImage = My.Resources.Resources.GUI_131
        Nextbtn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Nextbtn2.Location = New System.Drawing.Point(955, 598)
        Nextbtn2.Name = "Nextbtn2"
        Nextbtn2.Size = New System.Drawing.Size(75, 39)
        Nextbtn2.TabIndex = 65
        Nextbtn2.UseVisualStyleBackColor = True
        CoBorrowersFinalBox.Controls.Add(CoGrossIncomeFinaltxt)
        CoBorrowersFinalBox.Controls.Add(Label48)
        CoBorrowersFinalBox.Controls.Add(CoSocialIncomeFinaltxt)
        CoBorrowersFinalBox.Controls.Add(Label49)
        CoBorrowersFinalBox.Controls.Add(Label60)
        CoBorrowersFinalBox.Controls.Add(Label144)
        CoBorrowersFinalBox.Controls.Add(CoOtherFinaltxt)
        CoBorrowersFinalBox.Controls.Add(CoNetIncomeFinaltxt)
        CoBorrowersFinalBox.Controls.Add(CoCommissionFinaltxt)
        CoBorrowersFinalBox.Controls.Add(Label145)
        CoBorrowersFinalBox.Controls.Add(CoChildSupportFinaltxt)
        CoBorrowersFinalBox.Controls.Add(CoRetirementIncometxt)
        CoBorrowersFinalBox.Controls.Add(CoWelfareIncomeFinaltxt)
        CoBorrowersFinalBox.Controls.Add(CoRentalIncometxt)
        CoBorrowersFinalBox.Controls.Add(CoUnemploymentFinaltxt)
        CoBorrowersFinalBox.Controls.Add(Label147)
        CoBorrowersFinalBox.Controls.Add(Label148)
        CoBorrowersFinalBox.Controls.Add(Label152)
        CoBorrowersFinalBox.Controls.Add(Label153)
        CoBorrowersFinalBox.Controls.Add(Label154)
        CoBorrowersFinalBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CoBorrowersFinalBox.Location = New System.Drawing.Point(3, 401)
        CoBorrowersFinalBox.Name = "CoBorrowersFinalBox"
        CoBorrowersFinalBox.Size = New System.Drawing.Size(509, 170)
        CoBorrowersFinalBox.TabIndex = 62
        CoBorrowersFinalBox.TabStop = False
        CoBorrowersFinalBox.Text = "Co-Borrower's Income"
        CoGrossIncomeFinaltxt.Location = New System.Drawing.Point(171, 28)
        CoGrossIncomeFinaltxt.Name = "CoGrossIncomeFinaltxt"
        CoGrossIncomeFinaltxt.Size = New System.Drawing.Size(83, 24)
        CoGrossIncomeFinaltxt.TabIndex = 58
        Label48.AutoSize = True
        Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label48.Location = New System.Drawing.Point(7, 57)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(162, 18)
        Label48.TabIndex = 22
        Label48.Text = "Borrower's net income:"
        CoSocialIncomeFinaltxt.Location = New System.Drawing.Point(171, 80)
        CoSocialIncomeFinaltxt.Name = "CoSocialIncomeFinaltxt"
        CoSocialIncomeFinaltxt.Size = New System.Drawing.Size(83, 24)
        CoSocialIncomeFinaltxt.TabIndex = 59
        Label49.AutoSize = True
        Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label49.Location = New System.Drawing.Point(7, 109)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(137, 18)
        Label49.TabIndex = 23
        Label49.Text = "Retirement income:"
        Label60.AutoSize = True
        Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label60.Location = New System.Drawing.Point(7, 135)
        Label60.Name = "Label60"
        Label60.Size = New System.Drawing.Size(107, 18)
        Label60.TabIndex = 24
        Label60.Text = "Rental income:"
        Label144.AutoSize = True
        Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label144.Location = New System.Drawing.Point(7, 31)
        Label144.Name = "Label144"
        Label144.Size = New System.Drawing.Size(107, 18)
        Label144.TabIndex = 57
        Label144.Text = "Gross income:"
        CoOtherFinaltxt.Location = New System.Drawing.Point(418, 132)
        CoOtherFinaltxt.Name = "CoOtherFinaltxt"
        CoOtherFinaltxt.Size = New System.Drawing.Size(83, 24)
        CoOtherFinaltxt.TabIndex = 55
        CoNetIncomeFinaltxt.Location = New System.Drawing.Point(171, 54)
        CoNetIncomeFinaltxt.Name = "CoNetIncomeFinaltxt"
        CoNetIncomeFinaltxt.Size = New System.Drawing.Size(83, 24)
        CoNetIncomeFinaltxt.TabIndex = 48
        CoCommissionFinaltxt.Location = New System.Drawing.Point(418, 106)
        CoCommissionFinaltxt.Name = "CoCommissionFinaltxt"
        CoCommissionFinaltxt.Size = New System.Drawing.Size(83, 24)
        CoCommissionFinaltxt.TabIndex = 54
        Label145.AutoSize = True
        Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label145.Location = New System.Drawing.Point(7, 83)
        Label145.Name = "Label145"
        Label145.Size = New System.Drawing.Size(161, 18)
        Label145.TabIndex = 56
        Label145.Text = "Social security income:"
        CoChildSupportFinaltxt.Location = New System.Drawing.Point(418, 80)
        CoChildSupportFinaltxt.Name = "CoChildSupportFinaltxt"
        CoChildSupportFinaltxt.Size = New System.Drawing.Size(83, 24)
        CoChildSupportFinaltxt.TabIndex = 53
        CoRetirementIncometxt.Location = New System.Drawing.Point(171, 106)
        CoRetirementIncometxt.Name = "CoRetirementIncometxt"
        CoRetirementIncometxt.Size = New System.Drawing.Size(83, 24)
        CoRetirementIncometxt.TabIndex = 49
        CoWelfareIncomeFinaltxt.Location = New System.Drawing.Point(418, 54)
        CoWelfareIncomeFinaltxt.Name = "CoWelfareIncomeFinaltxt"
        CoWelfareIncomeFinaltxt.Size = New System.Drawing.Size(83, 24)
        CoWelfareIncomeFinaltxt.TabIndex = 52
        CoRentalIncometxt.Location = New System.Drawing.Point(171, 132)
        CoRentalIncometxt.Name = "CoRentalIncometxt"
        CoRentalIncometxt.Size = New System.Drawing.Size(83, 24)
        CoRentalIncometxt.TabIndex = 50
        CoUnemploymentFinaltxt.Location = New System.Drawing.Point(418, 28)
        CoUnemploymentFinaltxt.Name = "CoUnemploymentFinaltxt"
        CoUnemploymentFinaltxt.Size = New System.Drawing.Size(83, 24)
        CoUnemploymentFinaltxt.TabIndex = 51
        Label147.AutoSize = True
        Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label147.Location = New System.Drawing.Point(253, 135)
        Label147.Name = "Label147"
        Label147.Size = New System.Drawing.Size(102, 18)
        Label147.TabIndex = 29
        Label147.Text = "Other income:"
        Label148.AutoSize = True
        Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label148.Location = New System.Drawing.Point(253, 31)
        Label148.Name = "Label148"
        Label148.Size = New System.Drawing.Size(165, 18)
        Label148.TabIndex = 25
        Label148.Text = "Unemployment income:"
        Label152.AutoSize = True
        Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label152.Location = New System.Drawing.Point(253, 109)
        Label152.Name = "Label152"
        Label152.Size = New System.Drawing.Size(129, 18)
        Label152.TabIndex = 28
        Label152.Text = "Commission/Tips:"
        Label153.AutoSize = True
        Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label153.Location = New System.Drawing.Point(253, 57)
        Label153.Name = "Label153"
        Label153.Size = New System.Drawing.Size(116, 18)
        Label153.TabIndex = 26
        Label153.Text = "Welfare income:"
        Label154.AutoSize = True
        Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label154.Location = New System.Drawing.Point(253, 83)
        Label154.Name = "Label154"
        Label154.Size = New System.Drawing.Size(155, 18)
        Label154.TabIndex = 27
        Label154.Text = "Alimony/Child support:"
        GroupBox16.Controls.Add(GrossIncomeFinaltxt)
        GroupBox16.Controls.Add(Label80)
        GroupBox16.Controls.Add(SocialIncomeFinaltxt)
        GroupBox16.Controls.Add(Label81)
        GroupBox16.Controls.Add(Label82)
        GroupBox16.Controls.Add(Label98)
        GroupBox16.Controls.Add(OtherFinaltxt)
        GroupBox16.Controls.Add(NetIncomeFinaltxt)
        GroupBox16.Controls.Add(CommissionFinaltxt)
        GroupBox16.Controls.Add(Label97)
        GroupBox16.Controls.Add(ChildSupportFinaltxt)
        GroupBox16.Controls.Add(RetirementIncomeFinaltxt)
        GroupBox16.Controls.Add(WelfareIncomeFinaltxt)
        GroupBox16.Controls.Add(RentalIncomeFinaltxt)
        GroupBox16.Controls.Add(UnemploymentIncomeFinaltxt)
        GroupBox16.Controls.Add(Label87)
        GroupBox16.Controls.Add(Label83)
        GroupBox16.Controls.Add(Label86)
        GroupBox16.Controls.Add(Label84)
        GroupBox16.Controls.Add(Label85)
        GroupBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox16.Location = New System.Drawing.Point(3, 219)
        GroupBox16.Name = "GroupBox16"
        GroupBox16.Size = New System.Drawing.Size(509, 172)
        GroupBox16.TabIndex = 61
        GroupBox16.TabStop = False
        GroupBox16.Text = "Borrower's Income"
        GrossIncomeFinaltxt.Location = New System.Drawing.Point(171, 28)
        GrossIncomeFinaltxt.Name = "GrossIncomeFinaltxt"
        GrossIncomeFinaltxt.Size = New System.Drawing.Size(83, 24)
        GrossIncomeFinaltxt.TabIndex = 58
        Label80.AutoSize = True
        Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label80.Location = New System.Drawing.Point(7, 54)
        Label80.Name = "Label80"
        Label80.Size = New System.Drawing.Size(162, 18)
        Label80.TabIndex = 22
        Label80.Text = "Borrower's net income:"
        SocialIncomeFinaltxt.Location = New System.Drawing.Point(171, 80)
        SocialIncomeFinaltxt.Name = "SocialIncomeFinaltxt"
        SocialIncomeFinaltxt.Size = New System.Drawing.Size(83, 24)
        SocialIncomeFinaltxt.TabIndex = 59
        Label81.AutoSize = True
        Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label81.Location = New System.Drawing.Point(7, 106)
        Label81.Name = "Label81"
        Label81.Size = New System.Drawing.Size(137, 18)
        Label81.TabIndex = 23
        Label81.Text = "Retirement income:"
        Label82.AutoSize = True
        Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label82.Location = New System.Drawing.Point(7, 132)
        Label82.Name = "Label82"
        Label82.Size = New System.Drawing.Size(107, 18)
        Label82.TabIndex = 24
        Label82.Text = "Rental income:"
        Label98.AutoSize = True
        Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label98.Location = New System.Drawing.Point(7, 28)
        Label98.Name = "Label98"
        Label98.Size = New System.Drawing.Size(107, 18)
        Label98.TabIndex = 57
        Label98.Text = "Gross income:"
        OtherFinaltxt.Location = New System.Drawing.Point(418, 132)
        OtherFinaltxt.Name = "OtherFinaltxt"
        OtherFinaltxt.Size = New System.Drawing.Size(83, 24)
        OtherFinaltxt.TabIndex = 55
        NetIncomeFinaltxt.Location = New System.Drawing.Point(171, 54)
        NetIncomeFinaltxt.Name = "NetIncomeFinaltxt"
        NetIncomeFinaltxt.Size = New System.Drawing.Size(83, 24)
        NetIncomeFinaltxt.TabIndex = 48
        CommissionFinaltxt.Location = New System.Drawing.Point(418, 106)
        CommissionFinaltxt.Name = "CommissionFinaltxt"
        CommissionFinaltxt.Size = New System.Drawing.Size(83, 24)
        CommissionFinaltxt.TabIndex = 54
        Label97.AutoSize = True
        Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label97.Location = New System.Drawing.Point(7, 80)
        Label97.Name = "Label97"
        Label97.Size = New System.Drawing.Size(161, 18)
        Label97.TabIndex = 56
        Label97.Text = "Social security income:"
        ChildSupportFinaltxt.Location = New System.Drawing.Point(418, 80)
        ChildSupportFinaltxt.Name = "ChildSupportFinaltxt"
        ChildSupportFinaltxt.Size = New System.Drawing.Size(83, 24)
        ChildSupportFinaltxt.TabIndex = 53
        RetirementIncomeFinaltxt.Location = New System.Drawing.Point(171, 106)
        RetirementIncomeFinaltxt.Name = "RetirementIncomeFinaltxt"
        RetirementIncomeFinaltxt.Size = New System.Drawing.Size(83, 24)
        RetirementIncomeFinaltxt.TabIndex = 49
        WelfareIncomeFinaltxt.Location = New System.Drawing.Point(418, 54)
        WelfareIncomeFinaltxt.Name = "WelfareIncomeFinaltxt"
        WelfareIncomeFinaltxt.Size = New System.Drawing.Size(83, 24)
        WelfareIncomeFinaltxt.TabIndex = 52
        RentalIncomeFinaltxt.Location = New System.Drawing.Point(171, 132)
        RentalIncomeFinaltxt.Name = "RentalIncomeFinaltxt"
        RentalIncomeFinaltxt.Size = New System.Drawing.Size(83, 24)
        RentalIncomeFinaltxt.TabIndex = 50
        UnemploymentIncomeFinaltxt.Location = New System.Drawing.Point(418, 28)
        UnemploymentIncomeFinaltxt.Name = "UnemploymentIncomeFinaltxt"
        UnemploymentIncomeFinaltxt.Size = New System.Drawing.Size(83, 24)
        UnemploymentIncomeFinaltxt.TabIndex = 51
        Label87.AutoSize = True
        Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label87.Location = New System.Drawing.Point(253, 135)
        Label87.Name = "Label87"
        Label87.Size = New System.Drawing.Size(102, 18)
        Label87.TabIndex = 29
        Label87.Text = "Other income:"
        Label83.AutoSize = True
        Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label83.Location = New System.Drawing.Point(253, 31)
        Label83.Name = "Label83"
        Label83.Size = New System.Drawing.Size(165, 18)
        Label83.TabIndex = 25
        Label83.Text = "Unemployment income:"
        Label86.AutoSize = True
        Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label86.Location = New System.Drawing.Point(253, 109)
        Label86.Name = "Label86"
        Label86.Size = New System.Drawing.Size(129, 18)
        Label86.TabIndex = 28
        Label86.Text = "Commission/Tips:"
        Label84.AutoSize = True
        Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label84.Location = New System.Drawing.Point(253, 57)
        Label84.Name = "Label84"
        Label84.Size = New System.Drawing.Size(116, 18)
        Label84.TabIndex = 26
        Label84.Text = "Welfare income:"
        Label85.AutoSize = True
        Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label85.Location = New System.Drawing.Point(253, 83)
        Label85.Name = "Label85"
        Label85.Size = New System.Drawing.Size(155, 18)
        Label85.TabIndex = 27
        Label85.Text = "Alimony/Child support:"
        GroupBox12.BackColor = System.Drawing.Color.WhiteSmoke
        GroupBox12.Controls.Add(IncomeFinaltxt)
        GroupBox12.Location = New System.Drawing.Point(615, 518)
        GroupBox12.Name = "GroupBox12"
        GroupBox12.Size = New System.Drawing.Size(98, 52)
        GroupBox12.TabIndex = 5
        GroupBox12.TabStop = False
        GroupBox12.Text = "INCOME"
        IncomeFinaltxt.Location = New System.Drawing.Point(6, 19)
        IncomeFinaltxt.Name = "IncomeFinaltxt"
        IncomeFinaltxt.ReadOnly = True
        IncomeFinaltxt.Size = New System.Drawing.Size(86, 20)
        IncomeFinaltxt.TabIndex = 0
        GroupBox13.BackColor = System.Drawing.Color.WhiteSmoke
        GroupBox13.Controls.Add(LiabilitiesFinaltxt)
        GroupBox13.Location = New System.Drawing.Point(719, 518)
        GroupBox13.Name = "GroupBox13"
        GroupBox13.Size = New System.Drawing.Size(98, 52)
        GroupBox13.TabIndex = 5
        GroupBox13.TabStop = False
        GroupBox13.Text = "LIABILITIES"
        LiabilitiesFinaltxt.Location = New System.Drawing.Point(6, 19)
        LiabilitiesFinaltxt.Name = "LiabilitiesFinaltxt"
        LiabilitiesFinaltxt.ReadOnly = True
        LiabilitiesFinaltxt.Size = New System.Drawing.Size(86, 20)
        LiabilitiesFinaltxt.TabIndex = 0
        CashFlowBox.BackColor = System.Drawing.Color.WhiteSmoke
        CashFlowBox.Controls.Add(CashFlowFinaltxt)
        CashFlowBox.Location = New System.Drawing.Point(823, 518)
        CashFlowBox.Name = "CashFlowBox"
        CashFlowBox.Size = New System.Drawing.Size(99, 52)
        CashFlowBox.TabIndex = 5
        CashFlowBox.TabStop = False
        CashFlowBox.Text = "CASH FLOW"
        CashFlowFinaltxt.Location = New System.Drawing.Point(6, 19)
        CashFlowFinaltxt.Name = "CashFlowFinaltxt"
        CashFlowFinaltxt.ReadOnly = True
        CashFlowFinaltxt.Size = New System.Drawing.Size(87, 20)
        CashFlowFinaltxt.TabIndex = 0
        HAMPStatusBox.BackColor = System.Drawing.Color.WhiteSmoke
        HAMPStatusBox.Controls.Add(HAMPStatusFinaltxt)
        HAMPStatusBox.Location = New System.Drawing.Point(928, 518)
        HAMPStatusBox.Name = "HAMPStatusBox"
        HAMPStatusBox.Size = New System.Drawing.Size(108, 52)
        HAMPStatusBox.TabIndex = 4
        HAMPStatusBox.TabStop = False
        HAMPStatusBox.Text = "HAMP STATUS"
        HAMPStatusFinaltxt.Location = New System.Drawing.Point(6, 19)
        HAMPStatusFinaltxt.Name = "HAMPStatusFinaltxt"
        HAMPStatusFinaltxt.ReadOnly = True
        HAMPStatusFinaltxt.Size = New System.Drawing.Size(96, 20)
        HAMPStatusFinaltxt.TabIndex = 0
        Label43.AutoSize = True
        Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label43.Location = New System.Drawing.Point(440, 10)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(178, 24)
        Label43.TabIndex = 0
        Label43.Text = "Budget Adjustments"
        Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1.Controls.Add(Label138)
        Panel1.Controls.Add(Label142)
        Panel1.Controls.Add(PictureBox2)
        Panel1.Controls.Add(Beginbtn)
        Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Panel1.Location = New System.Drawing.Point(569, 212)
        Panel1.Name = "Panel1"
        Panel1.Size = New System.Drawing.Size(458, 439)
        Panel1.TabIndex = 7
        Label138.AutoSize = True
        Label138.Location = New System.Drawing.Point(29, 91)
        Label138.Name = "Label138"
        Label138.Size = New System.Drawing.Size(419, 288)
        Label138.TabIndex = 7
        Label138.Text = resources.GetString("Label138.Text")
        Label142.AutoSize = True
        Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label142.Location = New System.Drawing.Point(18, 64)
        Label142.Name = "Label142"
        Label142.Size = New System.Drawing.Size(297, 16)
        Label142.TabIndex = 4
        Label142.Text = "Welcome to our Loan Modification Module"
        PictureBox2.BackgroundImage = My.Resources.Resources.MortgageReductionNew
        PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        PictureBox2.Location = New System.Drawing.Point(-1, -1)
        PictureBox2.Name = "PictureBox2"
        PictureBox2.Size = New System.Drawing.Size(460, 55)
        PictureBox2.TabIndex = 2
        PictureBox2.TabStop = False
        Beginbtn.BackgroundImage = My.Resources.Resources.GUI_118
        Beginbtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Beginbtn.Location = New System.Drawing.Point(353, 382)
        Beginbtn.Name = "Beginbtn"
        Beginbtn.Size = New System.Drawing.Size(75, 41)
        Beginbtn.TabIndex = 1
        Beginbtn.UseVisualStyleBackColor = True
        TipBox1.BackgroundImage = My.Resources.Resources.whiteboard_blank
        TipBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        TipBox1.Location = New System.Drawing.Point(12, 118)
        TipBox1.Name = "TipBox1"
        TipBox1.Size = New System.Drawing.Size(448, 242)
        TipBox1.TabIndex = 10
        TipBox1.TabStop = False
        TipBox1.Visible = False
        SaveBtn.BackgroundImage = My.Resources.Resources.Save_Button
        SaveBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        SaveBtn.Location = New System.Drawing.Point(955, 5)
        SaveBtn.Name = "SaveBtn"
        SaveBtn.Size = New System.Drawing.Size(75, 38)
        SaveBtn.TabIndex = 11
        SaveBtn.UseVisualStyleBackColor = True
        Road.BackColor = System.Drawing.Color.Transparent
        Road.BackgroundImage = My.Resources.Resources.road_side
        Road.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Road.Location = New System.Drawing.Point(12, 650)
        Road.Name = "Road"
        Road.Size = New System.Drawing.Size(1017, 59)
        Road.TabIndex = 12
        Road.TabStop = False
        Car.BackColor = System.Drawing.Color.Transparent
        Car.BackgroundImage = My.Resources.Resources.Car_Side_View_png
        Car.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Car.Location = New System.Drawing.Point(33, 664)
        Car.Name = "Car"
        Car.Size = New System.Drawing.Size(100, 33)
        Car.TabIndex = 13
        Car.TabStop = False
        TvBox1.BackColor = System.Drawing.Color.Transparent
        TvBox1.BackgroundImage = My.Resources.Resources.tv_transp
        TvBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        TvBox1.Location = New System.Drawing.Point(12, 358)
        TvBox1.Name = "TvBox1"
        TvBox1.Size = New System.Drawing.Size(448, 292)
        TvBox1.TabIndex = 19
        TvBox1.TabStop = False
        AxWindowsMediaPlayer1.Enabled = True
        AxWindowsMediaPlayer1.Location = New System.Drawing.Point(33, 380)
        AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        AxWindowsMediaPlayer1.Size = New System.Drawing.Size(401, 190)
        AxWindowsMediaPlayer1.TabIndex = 20
        tiptxt1.Font = New System.Drawing.Font("Segoe Print", 11.25!)
        tiptxt1.Location = New System.Drawing.Point(24, 130)
        tiptxt1.Name = "tiptxt1"
        tiptxt1.ReadOnly = True
        tiptxt1.Size = New System.Drawing.Size(422, 205)
        tiptxt1.TabIndex = 9
        tiptxt1.Text = "this is tip text"
        tiptxt1.Visible = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BackgroundImage = My.Resources.Resources.MR_Background
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1042, 707)
        Me.Controls.Add(KeyCheck)
        Me.Controls.Add(tiptxt1)
        Me.Controls.Add(AxWindowsMediaPlayer1)
        Me.Controls.Add(TvBox1)
        Me.Controls.Add(SaveBtn)
        Me.Controls.Add(Car)
        Me.Controls.Add(Road)
        Me.Controls.Add(TipBox1)
        Me.Controls.Add(Panel2)
        Me.Controls.Add(Panel1)
        Me.Controls.Add(Page13)
        Me.Controls.Add(Page11)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "MortgageReduction2011"
        Me.Text = "Mortgage Reduction"
        Panel2.ResumeLayout(False)
        Page14.ResumeLayout(False)
        Page14.PerformLayout()
        Page12p5.ResumeLayout(False)
        Page12p5.PerformLayout()
        GroupBox25.ResumeLayout(False)
        GroupBox25.PerformLayout()
        Page12.ResumeLayout(False)
        Page12.PerformLayout()
        GroupBox24.ResumeLayout(False)
        GroupBox24.PerformLayout()
        Page4.ResumeLayout(False)
        Page4.PerformLayout()
        Page2.ResumeLayout(False)
        Page2.PerformLayout()
        GroupBox9.ResumeLayout(False)
        GroupBox9.PerformLayout()
        GroupBox8.ResumeLayout(False)
        GroupBox8.PerformLayout()
        GroupBox7.ResumeLayout(False)
        GroupBox7.PerformLayout()
        GroupBox6.ResumeLayout(False)
        GroupBox6.PerformLayout()
        BankruptPage.ResumeLayout(False)
        BankruptPage.PerformLayout()
        GroupBox14.ResumeLayout(False)
        GroupBox14.PerformLayout()
        GroupBox11.ResumeLayout(False)
        GroupBox11.PerformLayout()
        CoPage3.ResumeLayout(False)
        CoPage3.PerformLayout()
        Page3.ResumeLayout(False)
        Page3.PerformLayout()
        Page9.ResumeLayout(False)
        Page9.PerformLayout()
        QuestionaireContinued4.ResumeLayout(False)
        QuestionaireContinued4.PerformLayout()
        GroupBox23.ResumeLayout(False)
        GroupBox23.PerformLayout()
        GroupBox22.ResumeLayout(False)
        GroupBox22.PerformLayout()
        QuestionaireContinued3.ResumeLayout(False)
        QuestionaireContinued3.PerformLayout()
        GroupBox21.ResumeLayout(False)
        GroupBox21.PerformLayout()
        GroupBox20.ResumeLayout(False)
        GroupBox20.PerformLayout()
        GroupBox19.ResumeLayout(False)
        GroupBox19.PerformLayout()
        QuestionaireContinued5.ResumeLayout(False)
        QuestionaireContinued5.PerformLayout()
        GroupBox17.ResumeLayout(False)
        GroupBox17.PerformLayout()
        QuestionaireContinued2.ResumeLayout(False)
        QuestionaireContinued2.PerformLayout()
        GroupBox18.ResumeLayout(False)
        GroupBox18.PerformLayout()
        QuestionaireContinued.ResumeLayout(False)
        QuestionaireContinued.PerformLayout()
        ForSaleBox.ResumeLayout(False)
        ForSaleBox.PerformLayout()
        OfferBox.ResumeLayout(False)
        OfferBox.PerformLayout()
        GroupBox15.ResumeLayout(False)
        GroupBox15.PerformLayout()
        CoPage4.ResumeLayout(False)
        CoPage4.PerformLayout()
        Page10Denied.ResumeLayout(False)
        Page10Denied.PerformLayout()
        Page10Approved.ResumeLayout(False)
        Page10Approved.PerformLayout()
        Page8.ResumeLayout(False)
        Page8.PerformLayout()
        GroupBox10.ResumeLayout(False)
        GroupBox10.PerformLayout()
        Page7.ResumeLayout(False)
        Page7.PerformLayout()
        GroupBox3.ResumeLayout(False)
        GroupBox3.PerformLayout()
        Page6.ResumeLayout(False)
        Page6.PerformLayout()
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        GroupBox2.ResumeLayout(False)
        GroupBox2.PerformLayout()
        Page1.ResumeLayout(False)
        Page1.PerformLayout()
        GroupBox5.ResumeLayout(False)
        GroupBox5.PerformLayout()
        Page5.ResumeLayout(False)
        Page5.PerformLayout()
        KeyCheck.ResumeLayout(False)
        KeyCheck.PerformLayout()
        CType(PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Page13.ResumeLayout(False)
        Page13.PerformLayout()
        CType(HardshipTips, System.ComponentModel.ISupportInitialize).EndInit()
        HardshipQuestion.ResumeLayout(False)
        GroupBox4.ResumeLayout(False)
        GroupBox4.PerformLayout()
        Page11.ResumeLayout(False)
        Page11.PerformLayout()
        CType(FinancialTipBox, System.ComponentModel.ISupportInitialize).EndInit()
        TraditionalBox.ResumeLayout(False)
        TraditionalBox.PerformLayout()
        MonthlyLiabilityBox.ResumeLayout(False)
        MonthlyLiabilityBox.PerformLayout()
        CoBorrowersFinalBox.ResumeLayout(False)
        CoBorrowersFinalBox.PerformLayout()
        GroupBox16.ResumeLayout(False)
        GroupBox16.PerformLayout()
        GroupBox12.ResumeLayout(False)
        GroupBox12.PerformLayout()
        GroupBox13.ResumeLayout(False)
        GroupBox13.PerformLayout()
        CashFlowBox.ResumeLayout(False)
        CashFlowBox.PerformLayout()
        HAMPStatusBox.ResumeLayout(False)
        HAMPStatusBox.PerformLayout()
        Panel1.ResumeLayout(False)
        Panel1.PerformLayout()
        CType(PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TipBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Road, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Car, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TvBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
