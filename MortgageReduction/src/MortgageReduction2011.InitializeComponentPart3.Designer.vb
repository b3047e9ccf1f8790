Partial Class MortgageReduction2011
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'InsuranceCompany
        '
        Me.InsuranceCompany.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsuranceCompany.Location = New System.Drawing.Point(311, 161)
        Me.InsuranceCompany.Name = "InsuranceCompany"
        Me.InsuranceCompany.Size = New System.Drawing.Size(134, 24)
        Me.InsuranceCompany.TabIndex = 5
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(24, 188)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(240, 18)
        Me.Label151.TabIndex = 4
        Me.Label151.Text = "Insurance company phone number:"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.Location = New System.Drawing.Point(24, 164)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(202, 18)
        Me.Label150.TabIndex = 3
        Me.Label150.Text = "Name of insurance company:"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.PolicyNotCurrent)
        Me.GroupBox23.Controls.Add(Me.PolicyCurrent)
        Me.GroupBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox23.Location = New System.Drawing.Point(18, 108)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(427, 48)
        Me.GroupBox23.TabIndex = 2
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Is the policy current?"
        '
        'PolicyNotCurrent
        '
        Me.PolicyNotCurrent.AutoSize = True
        Me.PolicyNotCurrent.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PolicyNotCurrent.Location = New System.Drawing.Point(88, 21)
        Me.PolicyNotCurrent.Name = "PolicyNotCurrent"
        Me.PolicyNotCurrent.Size = New System.Drawing.Size(46, 22)
        Me.PolicyNotCurrent.TabIndex = 1
        Me.PolicyNotCurrent.TabStop = True
        Me.PolicyNotCurrent.Text = "No"
        Me.PolicyNotCurrent.UseVisualStyleBackColor = True
        '
        'PolicyCurrent
        '
        Me.PolicyCurrent.AutoSize = True
        Me.PolicyCurrent.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PolicyCurrent.Location = New System.Drawing.Point(22, 21)
        Me.PolicyCurrent.Name = "PolicyCurrent"
        Me.PolicyCurrent.Size = New System.Drawing.Size(51, 22)
        Me.PolicyCurrent.TabIndex = 0
        Me.PolicyCurrent.TabStop = True
        Me.PolicyCurrent.Text = "Yes"
        Me.PolicyCurrent.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.HazardHOAchk)
        Me.GroupBox22.Controls.Add(Me.HazardLenderchk)
        Me.GroupBox22.Controls.Add(Me.HazardIdochk)
        Me.GroupBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox22.Location = New System.Drawing.Point(18, 55)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(427, 47)
        Me.GroupBox22.TabIndex = 1
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Who pays the hazard insurance for your property?"
        '
        'HazardHOAchk
        '
        Me.HazardHOAchk.AutoSize = True
        Me.HazardHOAchk.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HazardHOAchk.Location = New System.Drawing.Point(202, 20)
        Me.HazardHOAchk.Name = "HazardHOAchk"
        Me.HazardHOAchk.Size = New System.Drawing.Size(196, 22)
        Me.HazardHOAchk.TabIndex = 2
        Me.HazardHOAchk.TabStop = True
        Me.HazardHOAchk.Text = "Paid for by condo or HOA"
        Me.HazardHOAchk.UseVisualStyleBackColor = True
        '
        'HazardLenderchk
        '
        Me.HazardLenderchk.AutoSize = True
        Me.HazardLenderchk.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HazardLenderchk.Location = New System.Drawing.Point(88, 20)
        Me.HazardLenderchk.Name = "HazardLenderchk"
        Me.HazardLenderchk.Size = New System.Drawing.Size(108, 22)
        Me.HazardLenderchk.TabIndex = 1
        Me.HazardLenderchk.TabStop = True
        Me.HazardLenderchk.Text = "Lender does"
        Me.HazardLenderchk.UseVisualStyleBackColor = True
        '
        'HazardIdochk
        '
        Me.HazardIdochk.AutoSize = True
        Me.HazardIdochk.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HazardIdochk.Location = New System.Drawing.Point(22, 20)
        Me.HazardIdochk.Name = "HazardIdochk"
        Me.HazardIdochk.Size = New System.Drawing.Size(50, 22)
        Me.HazardIdochk.TabIndex = 0
        Me.HazardIdochk.TabStop = True
        Me.HazardIdochk.Text = "I do"
        Me.HazardIdochk.UseVisualStyleBackColor = True
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.Location = New System.Drawing.Point(179, 25)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(163, 18)
        Me.Label149.TabIndex = 0
        Me.Label149.Text = "Questionaire Continued"
        '
        'QuestionaireContinued3
        '
        Me.QuestionaireContinued3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.QuestionaireContinued3.Controls.Add(Me.HOAPaidTo)
        Me.QuestionaireContinued3.Controls.Add(Me.HOApaidtolbl)
        Me.QuestionaireContinued3.Controls.Add(Me.GroupBox21)
        Me.QuestionaireContinued3.Controls.Add(Me.GroupBox20)
        Me.QuestionaireContinued3.Controls.Add(Me.GroupBox19)
        Me.QuestionaireContinued3.Controls.Add(Me.Label146)
        Me.QuestionaireContinued3.Location = New System.Drawing.Point(-1, 68)
        Me.QuestionaireContinued3.Name = "QuestionaireContinued3"
        Me.QuestionaireContinued3.Size = New System.Drawing.Size(509, 410)
        Me.QuestionaireContinued3.TabIndex = 6
        '
        'HOAPaidTo
        '
        Me.HOAPaidTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HOAPaidTo.Location = New System.Drawing.Point(82, 217)
        Me.HOAPaidTo.Name = "HOAPaidTo"
        Me.HOAPaidTo.Size = New System.Drawing.Size(352, 24)
        Me.HOAPaidTo.TabIndex = 5
        Me.HOAPaidTo.Visible = False
        '
        'HOApaidtolbl
        '
        Me.HOApaidtolbl.AutoSize = True
        Me.HOApaidtolbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HOApaidtolbl.Location = New System.Drawing.Point(24, 222)
        Me.HOApaidtolbl.Name = "HOApaidtolbl"
        Me.HOApaidtolbl.Size = New System.Drawing.Size(58, 18)
        Me.HOApaidtolbl.TabIndex = 4
        Me.HOApaidtolbl.Text = "Paid to:"
        Me.HOApaidtolbl.Visible = False
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.HOAfeeNo)
        Me.GroupBox21.Controls.Add(Me.HOAfeeYes)
        Me.GroupBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox21.Location = New System.Drawing.Point(19, 162)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(415, 48)
        Me.GroupBox21.TabIndex = 3
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Condominium or HOA fees?"
        '
        'HOAfeeNo
        '
        Me.HOAfeeNo.AutoSize = True
        Me.HOAfeeNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HOAfeeNo.Location = New System.Drawing.Point(80, 19)
        Me.HOAfeeNo.Name = "HOAfeeNo"
        Me.HOAfeeNo.Size = New System.Drawing.Size(46, 22)
        Me.HOAfeeNo.TabIndex = 3
        Me.HOAfeeNo.TabStop = True
        Me.HOAfeeNo.Text = "No"
        Me.HOAfeeNo.UseVisualStyleBackColor = True
        '
        'HOAfeeYes
        '
        Me.HOAfeeYes.AutoSize = True
        Me.HOAfeeYes.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HOAfeeYes.Location = New System.Drawing.Point(13, 19)
        Me.HOAfeeYes.Name = "HOAfeeYes"
        Me.HOAfeeYes.Size = New System.Drawing.Size(51, 22)
        Me.HOAfeeYes.TabIndex = 2
        Me.HOAfeeYes.TabStop = True
        Me.HOAfeeYes.Text = "Yes"
        Me.HOAfeeYes.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.TaxesNotCurrent)
        Me.GroupBox20.Controls.Add(Me.TaxesCurrent)
        Me.GroupBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox20.Location = New System.Drawing.Point(18, 106)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(416, 46)
        Me.GroupBox20.TabIndex = 2
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Are the taxes current?"
        '
        'TaxesNotCurrent
        '
        Me.TaxesNotCurrent.AutoSize = True
        Me.TaxesNotCurrent.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxesNotCurrent.Location = New System.Drawing.Point(82, 18)
        Me.TaxesNotCurrent.Name = "TaxesNotCurrent"
        Me.TaxesNotCurrent.Size = New System.Drawing.Size(46, 22)
        Me.TaxesNotCurrent.TabIndex = 1
        Me.TaxesNotCurrent.TabStop = True
        Me.TaxesNotCurrent.Text = "No"
        Me.TaxesNotCurrent.UseVisualStyleBackColor = True
        '
        'TaxesCurrent
        '
        Me.TaxesCurrent.AutoSize = True
        Me.TaxesCurrent.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxesCurrent.Location = New System.Drawing.Point(15, 18)
        Me.TaxesCurrent.Name = "TaxesCurrent"
        Me.TaxesCurrent.Size = New System.Drawing.Size(51, 22)
        Me.TaxesCurrent.TabIndex = 0
        Me.TaxesCurrent.TabStop = True
        Me.TaxesCurrent.Text = "Yes"
        Me.TaxesCurrent.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.EstateTaxHOAchk)
        Me.GroupBox19.Controls.Add(Me.EstateTaxlenderchk)
        Me.GroupBox19.Controls.Add(Me.EstateTaxIdochk)
        Me.GroupBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox19.Location = New System.Drawing.Point(18, 52)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(416, 47)
        Me.GroupBox19.TabIndex = 1
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Who pays the real estate tax bill on your property?"
        '
        'EstateTaxHOAchk
        '
        Me.EstateTaxHOAchk.AutoSize = True
        Me.EstateTaxHOAchk.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EstateTaxHOAchk.Location = New System.Drawing.Point(196, 18)
        Me.EstateTaxHOAchk.Name = "EstateTaxHOAchk"
        Me.EstateTaxHOAchk.Size = New System.Drawing.Size(174, 22)
        Me.EstateTaxHOAchk.TabIndex = 2
        Me.EstateTaxHOAchk.TabStop = True
        Me.EstateTaxHOAchk.Text = "Paid by condo or HOA"
        Me.EstateTaxHOAchk.UseVisualStyleBackColor = True
        '
        'EstateTaxlenderchk
        '
        Me.EstateTaxlenderchk.AutoSize = True
        Me.EstateTaxlenderchk.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EstateTaxlenderchk.Location = New System.Drawing.Point(82, 18)
        Me.EstateTaxlenderchk.Name = "EstateTaxlenderchk"
        Me.EstateTaxlenderchk.Size = New System.Drawing.Size(108, 22)
        Me.EstateTaxlenderchk.TabIndex = 1
        Me.EstateTaxlenderchk.TabStop = True
        Me.EstateTaxlenderchk.Text = "Lender does"
        Me.EstateTaxlenderchk.UseVisualStyleBackColor = True
        '
        'EstateTaxIdochk
        '
        Me.EstateTaxIdochk.AutoSize = True
        Me.EstateTaxIdochk.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EstateTaxIdochk.Location = New System.Drawing.Point(15, 18)
        Me.EstateTaxIdochk.Name = "EstateTaxIdochk"
        Me.EstateTaxIdochk.Size = New System.Drawing.Size(50, 22)
        Me.EstateTaxIdochk.TabIndex = 0
        Me.EstateTaxIdochk.TabStop = True
        Me.EstateTaxIdochk.Text = "I do"
        Me.EstateTaxIdochk.UseVisualStyleBackColor = True
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(178, 25)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(163, 18)
        Me.Label146.TabIndex = 0
        Me.Label146.Text = "Questionaire Continued"
        '
        'QuestionaireContinued5
        '
        Me.QuestionaireContinued5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.QuestionaireContinued5.Controls.Add(Me.LienLoan1)
        Me.QuestionaireContinued5.Controls.Add(Me.LienContact1)
        Me.QuestionaireContinued5.Controls.Add(Me.LienBal1)
        Me.QuestionaireContinued5.Controls.Add(Me.LienHolder1)
        Me.QuestionaireContinued5.Controls.Add(Me.Lienlbl4)
        Me.QuestionaireContinued5.Controls.Add(Me.Lienlbl3)
        Me.QuestionaireContinued5.Controls.Add(Me.Lienlbl2)
        Me.QuestionaireContinued5.Controls.Add(Me.Lienlbl1)
        Me.QuestionaireContinued5.Controls.Add(Me.GroupBox17)
        Me.QuestionaireContinued5.Controls.Add(Me.Label140)
        Me.QuestionaireContinued5.Location = New System.Drawing.Point(0, 68)
        Me.QuestionaireContinued5.Name = "QuestionaireContinued5"
        Me.QuestionaireContinued5.Size = New System.Drawing.Size(508, 410)
        Me.QuestionaireContinued5.TabIndex = 13
        '
        'LienLoan1
        '
        Me.LienLoan1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LienLoan1.Location = New System.Drawing.Point(151, 217)
        Me.LienLoan1.Name = "LienLoan1"
        Me.LienLoan1.Size = New System.Drawing.Size(100, 24)
        Me.LienLoan1.TabIndex = 9
        Me.LienLoan1.Visible = False
        '
        'LienContact1
        '
        Me.LienContact1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LienContact1.Location = New System.Drawing.Point(151, 191)
        Me.LienContact1.Name = "LienContact1"
        Me.LienContact1.Size = New System.Drawing.Size(100, 24)
        Me.LienContact1.TabIndex = 8
        Me.LienContact1.Visible = False
        '
        'LienBal1
        '
        Me.LienBal1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LienBal1.Location = New System.Drawing.Point(151, 165)
        Me.LienBal1.Name = "LienBal1"
        Me.LienBal1.Size = New System.Drawing.Size(100, 24)
        Me.LienBal1.TabIndex = 7
        Me.LienBal1.Visible = False
        '
        'LienHolder1
        '
        Me.LienHolder1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LienHolder1.Location = New System.Drawing.Point(151, 139)
        Me.LienHolder1.Name = "LienHolder1"
        Me.LienHolder1.Size = New System.Drawing.Size(100, 24)
        Me.LienHolder1.TabIndex = 6
        Me.LienHolder1.Visible = False
        '
        'Lienlbl4
        '
        Me.Lienlbl4.AutoSize = True
        Me.Lienlbl4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lienlbl4.Location = New System.Drawing.Point(10, 220)
        Me.Lienlbl4.Name = "Lienlbl4"
        Me.Lienlbl4.Size = New System.Drawing.Size(99, 18)
        Me.Lienlbl4.TabIndex = 5
        Me.Lienlbl4.Text = "Loan number:"
        Me.Lienlbl4.Visible = False
        '
        'Lienlbl3
        '
        Me.Lienlbl3.AutoSize = True
        Me.Lienlbl3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lienlbl3.Location = New System.Drawing.Point(10, 194)
        Me.Lienlbl3.Name = "Lienlbl3"
        Me.Lienlbl3.Size = New System.Drawing.Size(95, 18)
        Me.Lienlbl3.TabIndex = 4
        Me.Lienlbl3.Text = "Interest Rate:"
        Me.Lienlbl3.Visible = False
        '
        'Lienlbl2
        '
        Me.Lienlbl2.AutoSize = True
        Me.Lienlbl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lienlbl2.Location = New System.Drawing.Point(10, 168)
        Me.Lienlbl2.Name = "Lienlbl2"
        Me.Lienlbl2.Size = New System.Drawing.Size(65, 18)
        Me.Lienlbl2.TabIndex = 3
        Me.Lienlbl2.Text = "Balance:"
        Me.Lienlbl2.Visible = False
        '
        'Lienlbl1
        '
        Me.Lienlbl1.AutoSize = True
        Me.Lienlbl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lienlbl1.Location = New System.Drawing.Point(10, 143)
        Me.Lienlbl1.Name = "Lienlbl1"
        Me.Lienlbl1.Size = New System.Drawing.Size(136, 18)
        Me.Lienlbl1.TabIndex = 2
        Me.Lienlbl1.Text = "Lien holder's name:"
        Me.Lienlbl1.Visible = False
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.AdditionalLienNo)
        Me.GroupBox17.Controls.Add(Me.AdditionalLienYes)
        Me.GroupBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox17.Location = New System.Drawing.Point(13, 52)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(483, 68)
        Me.GroupBox17.TabIndex = 1
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Do you have any additional liens/mortgages or judgements on this property?"
        '
        'AdditionalLienNo
        '
        Me.AdditionalLienNo.AutoSize = True
        Me.AdditionalLienNo.Checked = True
        Me.AdditionalLienNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdditionalLienNo.Location = New System.Drawing.Point(243, 41)
        Me.AdditionalLienNo.Name = "AdditionalLienNo"
        Me.AdditionalLienNo.Size = New System.Drawing.Size(46, 22)
        Me.AdditionalLienNo.TabIndex = 1
        Me.AdditionalLienNo.TabStop = True
        Me.AdditionalLienNo.Text = "No"
        Me.AdditionalLienNo.UseVisualStyleBackColor = True
        '
        'AdditionalLienYes
        '
        Me.AdditionalLienYes.AutoSize = True
        Me.AdditionalLienYes.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdditionalLienYes.Location = New System.Drawing.Point(136, 41)
        Me.AdditionalLienYes.Name = "AdditionalLienYes"
        Me.AdditionalLienYes.Size = New System.Drawing.Size(51, 22)
        Me.AdditionalLienYes.TabIndex = 0
        Me.AdditionalLienYes.Text = "Yes"
        Me.AdditionalLienYes.UseVisualStyleBackColor = True
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(177, 25)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(163, 18)
        Me.Label140.TabIndex = 0
        Me.Label140.Text = "Questionaire Continued"
        '
        'QuestionaireContinued2
        '
        Me.QuestionaireContinued2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.QuestionaireContinued2.Controls.Add(Me.CounselorEmail)
        Me.QuestionaireContinued2.Controls.Add(Me.CounselorNumber)
        Me.QuestionaireContinued2.Controls.Add(Me.AgencyName)
        Me.QuestionaireContinued2.Controls.Add(Me.CounselorName)
        Me.QuestionaireContinued2.Controls.Add(Me.CounselorEmaillbl)
        Me.QuestionaireContinued2.Controls.Add(Me.CounselorNumberlbl)
        Me.QuestionaireContinued2.Controls.Add(Me.AgencyNamelbl)
        Me.QuestionaireContinued2.Controls.Add(Me.CounselorNamelbl)
        Me.QuestionaireContinued2.Controls.Add(Me.GroupBox18)
        Me.QuestionaireContinued2.Controls.Add(Me.Label141)
        Me.QuestionaireContinued2.Location = New System.Drawing.Point(1, 68)
        Me.QuestionaireContinued2.Name = "QuestionaireContinued2"
        Me.QuestionaireContinued2.Size = New System.Drawing.Size(507, 410)
        Me.QuestionaireContinued2.TabIndex = 6
        '
        'CounselorEmail
        '
        Me.CounselorEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CounselorEmail.Location = New System.Drawing.Point(235, 185)
        Me.CounselorEmail.Name = "CounselorEmail"
        Me.CounselorEmail.Size = New System.Drawing.Size(100, 24)
        Me.CounselorEmail.TabIndex = 9
        Me.CounselorEmail.Visible = False
        '
        'CounselorNumber
        '
        Me.CounselorNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CounselorNumber.Location = New System.Drawing.Point(235, 159)
        Me.CounselorNumber.Name = "CounselorNumber"
        Me.CounselorNumber.Size = New System.Drawing.Size(100, 24)
        Me.CounselorNumber.TabIndex = 8
        Me.CounselorNumber.Visible = False
        '
        'AgencyName
        '
        Me.AgencyName.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgencyName.Location = New System.Drawing.Point(235, 134)
        Me.AgencyName.Name = "AgencyName"
        Me.AgencyName.Size = New System.Drawing.Size(100, 24)
        Me.AgencyName.TabIndex = 7
        Me.AgencyName.Visible = False
        '
        'CounselorName
        '
        Me.CounselorName.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CounselorName.Location = New System.Drawing.Point(235, 108)
        Me.CounselorName.Name = "CounselorName"
        Me.CounselorName.Size = New System.Drawing.Size(100, 24)
        Me.CounselorName.TabIndex = 6
        Me.CounselorName.Visible = False
        '
        'CounselorEmaillbl
        '
        Me.CounselorEmaillbl.AutoSize = True
        Me.CounselorEmaillbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CounselorEmaillbl.Location = New System.Drawing.Point(13, 188)
        Me.CounselorEmaillbl.Name = "CounselorEmaillbl"
        Me.CounselorEmaillbl.Size = New System.Drawing.Size(136, 18)
        Me.CounselorEmaillbl.TabIndex = 5
        Me.CounselorEmaillbl.Text = "Counselor's e-mail:"
        Me.CounselorEmaillbl.Visible = False
        '
        'CounselorNumberlbl
        '
        Me.CounselorNumberlbl.AutoSize = True
        Me.CounselorNumberlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CounselorNumberlbl.Location = New System.Drawing.Point(13, 162)
        Me.CounselorNumberlbl.Name = "CounselorNumberlbl"
        Me.CounselorNumberlbl.Size = New System.Drawing.Size(191, 18)
        Me.CounselorNumberlbl.TabIndex = 4
        Me.CounselorNumberlbl.Text = "Counselor's phone number:"
        Me.CounselorNumberlbl.Visible = False
        '
        'AgencyNamelbl
        '
        Me.AgencyNamelbl.AutoSize = True
        Me.AgencyNamelbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgencyNamelbl.Location = New System.Drawing.Point(13, 137)
        Me.AgencyNamelbl.Name = "AgencyNamelbl"
        Me.AgencyNamelbl.Size = New System.Drawing.Size(101, 18)
        Me.AgencyNamelbl.TabIndex = 3
        Me.AgencyNamelbl.Text = "Agency name:"
        Me.AgencyNamelbl.Visible = False
        '
        'CounselorNamelbl
        '
        Me.CounselorNamelbl.AutoSize = True
        Me.CounselorNamelbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CounselorNamelbl.Location = New System.Drawing.Point(13, 111)
        Me.CounselorNamelbl.Name = "CounselorNamelbl"
        Me.CounselorNamelbl.Size = New System.Drawing.Size(133, 18)
        Me.CounselorNamelbl.TabIndex = 2
        Me.CounselorNamelbl.Text = "Counselor's name:"
        Me.CounselorNamelbl.Visible = False
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.CreditCounselingNotContacted)
        Me.GroupBox18.Controls.Add(Me.CreditCouselingContacted)
        Me.GroupBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox18.Location = New System.Drawing.Point(16, 51)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(457, 51)
        Me.GroupBox18.TabIndex = 1
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Have you contacted a credit-counseling agency for help?"
        '
        'CreditCounselingNotContacted
        '
        Me.CreditCounselingNotContacted.AutoSize = True
        Me.CreditCounselingNotContacted.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreditCounselingNotContacted.Location = New System.Drawing.Point(108, 18)
        Me.CreditCounselingNotContacted.Name = "CreditCounselingNotContacted"
        Me.CreditCounselingNotContacted.Size = New System.Drawing.Size(46, 22)
        Me.CreditCounselingNotContacted.TabIndex = 1
        Me.CreditCounselingNotContacted.Text = "No"
        Me.CreditCounselingNotContacted.UseVisualStyleBackColor = True
        '
        'CreditCouselingContacted
        '
        Me.CreditCouselingContacted.AutoSize = True
        Me.CreditCouselingContacted.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreditCouselingContacted.Location = New System.Drawing.Point(25, 18)
        Me.CreditCouselingContacted.Name = "CreditCouselingContacted"
        Me.CreditCouselingContacted.Size = New System.Drawing.Size(51, 22)
        Me.CreditCouselingContacted.TabIndex = 0
        Me.CreditCouselingContacted.Text = "Yes"
        Me.CreditCouselingContacted.UseVisualStyleBackColor = True
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(176, 21)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(163, 18)
        Me.Label141.TabIndex = 0
        Me.Label141.Text = "Questionaire Continued"
        '
        'QuestionaireContinued
        '
        Me.QuestionaireContinued.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.QuestionaireContinued.Controls.Add(Me.Listingtxtbx)
        Me.QuestionaireContinued.Controls.Add(Me.listinglbl)
        Me.QuestionaireContinued.Controls.Add(Me.ForSaleBox)
        Me.QuestionaireContinued.Controls.Add(Me.AgentNumber)
        Me.QuestionaireContinued.Controls.Add(Me.AgentName)
        Me.QuestionaireContinued.Controls.Add(Me.AgentNumberlbl)
        Me.QuestionaireContinued.Controls.Add(Me.AgentNamelbl)
        Me.QuestionaireContinued.Controls.Add(Me.OfferAmount)
        Me.QuestionaireContinued.Controls.Add(Me.OfferAmountlbl)
        Me.QuestionaireContinued.Controls.Add(Me.OfferDate)
        Me.QuestionaireContinued.Controls.Add(Me.OfferDatelbl)
        Me.QuestionaireContinued.Controls.Add(Me.OfferBox)
        Me.QuestionaireContinued.Controls.Add(Me.GroupBox15)
        Me.QuestionaireContinued.Controls.Add(Me.Label136)
        Me.QuestionaireContinued.Location = New System.Drawing.Point(1, 68)
        Me.QuestionaireContinued.Name = "QuestionaireContinued"
        Me.QuestionaireContinued.Size = New System.Drawing.Size(507, 410)
        Me.QuestionaireContinued.TabIndex = 6
        '
        'Listingtxtbx
        '
        Me.Listingtxtbx.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Listingtxtbx.Location = New System.Drawing.Point(193, 106)
        Me.Listingtxtbx.Name = "Listingtxtbx"
        Me.Listingtxtbx.Size = New System.Drawing.Size(100, 24)
        Me.Listingtxtbx.TabIndex = 13
        Me.Listingtxtbx.Visible = False
        '
        'listinglbl
        '
        Me.listinglbl.AutoSize = True
        Me.listinglbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listinglbl.Location = New System.Drawing.Point(22, 109)
        Me.listinglbl.Name = "listinglbl"
        Me.listinglbl.Size = New System.Drawing.Size(101, 18)
        Me.listinglbl.TabIndex = 12
        Me.listinglbl.Text = "Date of listing:"
        Me.listinglbl.Visible = False
        '
        'ForSaleBox
        '
        Me.ForSaleBox.Controls.Add(Me.NotForSaleByOwner)
        Me.ForSaleBox.Controls.Add(Me.ForSaleByOwner)
        Me.ForSaleBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForSaleBox.Location = New System.Drawing.Point(16, 292)
        Me.ForSaleBox.Name = "ForSaleBox"
        Me.ForSaleBox.Size = New System.Drawing.Size(362, 48)
        Me.ForSaleBox.TabIndex = 11
        Me.ForSaleBox.TabStop = False
        Me.ForSaleBox.Text = "For sale by owner?"
        Me.ForSaleBox.Visible = False
        '
        'NotForSaleByOwner
        '
        Me.NotForSaleByOwner.AutoSize = True
        Me.NotForSaleByOwner.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotForSaleByOwner.Location = New System.Drawing.Point(121, 20)
        Me.NotForSaleByOwner.Name = "NotForSaleByOwner"
        Me.NotForSaleByOwner.Size = New System.Drawing.Size(46, 22)
        Me.NotForSaleByOwner.TabIndex = 6
        Me.NotForSaleByOwner.Text = "No"
        Me.NotForSaleByOwner.UseVisualStyleBackColor = True
        '
        'ForSaleByOwner
        '
        Me.ForSaleByOwner.AutoSize = True
        Me.ForSaleByOwner.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForSaleByOwner.Location = New System.Drawing.Point(18, 20)
        Me.ForSaleByOwner.Name = "ForSaleByOwner"
        Me.ForSaleByOwner.Size = New System.Drawing.Size(51, 22)
        Me.ForSaleByOwner.TabIndex = 5
        Me.ForSaleByOwner.Text = "Yes"
        Me.ForSaleByOwner.UseVisualStyleBackColor = True
        '
        'AgentNumber
        '
        Me.AgentNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgentNumber.Location = New System.Drawing.Point(193, 260)
        Me.AgentNumber.Name = "AgentNumber"
        Me.AgentNumber.Size = New System.Drawing.Size(149, 24)
        Me.AgentNumber.TabIndex = 10
        Me.AgentNumber.Visible = False
        '
        'AgentName
        '
        Me.AgentName.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgentName.Location = New System.Drawing.Point(193, 234)
        Me.AgentName.Name = "AgentName"
        Me.AgentName.Size = New System.Drawing.Size(149, 24)
        Me.AgentName.TabIndex = 9
        Me.AgentName.Visible = False
        '
        'AgentNumberlbl
        '
        Me.AgentNumberlbl.AutoSize = True
        Me.AgentNumberlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgentNumberlbl.Location = New System.Drawing.Point(22, 264)
        Me.AgentNumberlbl.Name = "AgentNumberlbl"
        Me.AgentNumberlbl.Size = New System.Drawing.Size(155, 18)
        Me.AgentNumberlbl.TabIndex = 8
        Me.AgentNumberlbl.Text = "Agent's phone number"
        Me.AgentNumberlbl.Visible = False
        '
        'AgentNamelbl
        '
        Me.AgentNamelbl.AutoSize = True
        Me.AgentNamelbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgentNamelbl.Location = New System.Drawing.Point(22, 238)
        Me.AgentNamelbl.Name = "AgentNamelbl"
        Me.AgentNamelbl.Size = New System.Drawing.Size(97, 18)
        Me.AgentNamelbl.TabIndex = 7
        Me.AgentNamelbl.Text = "Agent's name"
        Me.AgentNamelbl.Visible = False
        '
        'OfferAmount
        '
        Me.OfferAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OfferAmount.Location = New System.Drawing.Point(193, 208)
        Me.OfferAmount.Name = "OfferAmount"
        Me.OfferAmount.Size = New System.Drawing.Size(100, 24)
        Me.OfferAmount.TabIndex = 6
        Me.OfferAmount.Text = "$0.00"
        Me.OfferAmount.Visible = False
        '
        'OfferAmountlbl
        '
        Me.OfferAmountlbl.AutoSize = True
        Me.OfferAmountlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OfferAmountlbl.Location = New System.Drawing.Point(22, 212)
        Me.OfferAmountlbl.Name = "OfferAmountlbl"
        Me.OfferAmountlbl.Size = New System.Drawing.Size(114, 18)
        Me.OfferAmountlbl.TabIndex = 5
        Me.OfferAmountlbl.Text = "Amount of offer:"
        Me.OfferAmountlbl.Visible = False
        '
        'OfferDate
        '
        Me.OfferDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OfferDate.Location = New System.Drawing.Point(193, 183)
        Me.OfferDate.Name = "OfferDate"
        Me.OfferDate.Size = New System.Drawing.Size(100, 24)
        Me.OfferDate.TabIndex = 4
        Me.OfferDate.Visible = False
        '
        'OfferDatelbl
        '
        Me.OfferDatelbl.AutoSize = True
        Me.OfferDatelbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OfferDatelbl.Location = New System.Drawing.Point(22, 188)
        Me.OfferDatelbl.Name = "OfferDatelbl"
        Me.OfferDatelbl.Size = New System.Drawing.Size(94, 18)
        Me.OfferDatelbl.TabIndex = 3
        Me.OfferDatelbl.Text = "Date of offer:"
        Me.OfferDatelbl.Visible = False
        '
        'OfferBox
        '
        Me.OfferBox.Controls.Add(Me.OfferNotRecieved)
        Me.OfferBox.Controls.Add(Me.OfferRecieved)
        Me.OfferBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OfferBox.Location = New System.Drawing.Point(16, 135)
        Me.OfferBox.Name = "OfferBox"
        Me.OfferBox.Size = New System.Drawing.Size(362, 45)
        Me.OfferBox.TabIndex = 2
        Me.OfferBox.TabStop = False
        Me.OfferBox.Text = "Have you recieved an offer on the property?"
        Me.OfferBox.Visible = False
        '
        'OfferNotRecieved
        '
        Me.OfferNotRecieved.AutoSize = True
        Me.OfferNotRecieved.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OfferNotRecieved.Location = New System.Drawing.Point(121, 20)
        Me.OfferNotRecieved.Name = "OfferNotRecieved"
        Me.OfferNotRecieved.Size = New System.Drawing.Size(46, 22)
        Me.OfferNotRecieved.TabIndex = 4
        Me.OfferNotRecieved.Text = "No"
        Me.OfferNotRecieved.UseVisualStyleBackColor = True
        '
        'OfferRecieved
        '
        Me.OfferRecieved.AutoSize = True
        Me.OfferRecieved.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OfferRecieved.Location = New System.Drawing.Point(18, 20)
        Me.OfferRecieved.Name = "OfferRecieved"
        Me.OfferRecieved.Size = New System.Drawing.Size(51, 22)
        Me.OfferRecieved.TabIndex = 3
        Me.OfferRecieved.Text = "Yes"
        Me.OfferRecieved.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.PropertyNotForSale)
        Me.GroupBox15.Controls.Add(Me.PropertyForSale)
        Me.GroupBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox15.Location = New System.Drawing.Point(16, 51)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(362, 48)
        Me.GroupBox15.TabIndex = 1
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Is the property listed for sale?"
        '
        'PropertyNotForSale
        '
        Me.PropertyNotForSale.AutoSize = True
        Me.PropertyNotForSale.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PropertyNotForSale.Location = New System.Drawing.Point(121, 19)
        Me.PropertyNotForSale.Name = "PropertyNotForSale"
        Me.PropertyNotForSale.Size = New System.Drawing.Size(46, 22)
        Me.PropertyNotForSale.TabIndex = 1
        Me.PropertyNotForSale.TabStop = True
        Me.PropertyNotForSale.Text = "No"
        Me.PropertyNotForSale.UseVisualStyleBackColor = True
        '
        'PropertyForSale
        '
        Me.PropertyForSale.AutoSize = True
        Me.PropertyForSale.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PropertyForSale.Location = New System.Drawing.Point(18, 19)
        Me.PropertyForSale.Name = "PropertyForSale"
        Me.PropertyForSale.Size = New System.Drawing.Size(51, 22)
        Me.PropertyForSale.TabIndex = 0
        Me.PropertyForSale.TabStop = True
        Me.PropertyForSale.Text = "Yes"
        Me.PropertyForSale.UseVisualStyleBackColor = True
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(181, 25)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(163, 18)
        Me.Label136.TabIndex = 0
        Me.Label136.Text = "Questionaire Continued"
        '
        'CoPage4
        '
        Me.CoPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CoPage4.Controls.Add(Me.Label114)
        Me.CoPage4.Controls.Add(Me.Label115)
        Me.CoPage4.Controls.Add(Me.Label116)
        Me.CoPage4.Controls.Add(Me.Label117)
        Me.CoPage4.Controls.Add(Me.Label118)
        Me.CoPage4.Controls.Add(Me.Label119)
        Me.CoPage4.Controls.Add(Me.Label120)
        Me.CoPage4.Controls.Add(Me.Label121)
        Me.CoPage4.Controls.Add(Me.Label122)
        Me.CoPage4.Controls.Add(Me.Label123)
        Me.CoPage4.Controls.Add(Me.Label124)
        Me.CoPage4.Controls.Add(Me.CoChildSupport)
        Me.CoPage4.Controls.Add(Me.CoInvestmenttxt)
        Me.CoPage4.Controls.Add(Me.CoWelfare)
        Me.CoPage4.Controls.Add(Me.CoUnemployment)
        Me.CoPage4.Controls.Add(Me.CoRentsReceived)
        Me.CoPage4.Controls.Add(Me.CoTipstxt)
        Me.CoPage4.Controls.Add(Me.CoOthertxt)
        Me.CoPage4.Controls.Add(Me.CoSocialtxt)
        Me.CoPage4.Controls.Add(Me.CoNetIncometxt)
        Me.CoPage4.Controls.Add(Me.CoGrossIncometxt)
        Me.CoPage4.Controls.Add(Me.Label125)
        Me.CoPage4.Controls.Add(Me.Label126)
        Me.CoPage4.Controls.Add(Me.Label127)
        Me.CoPage4.Controls.Add(Me.Label128)
        Me.CoPage4.Controls.Add(Me.Label129)
        Me.CoPage4.Controls.Add(Me.Label130)
        Me.CoPage4.Controls.Add(Me.Label131)
        Me.CoPage4.Controls.Add(Me.Label132)
        Me.CoPage4.Controls.Add(Me.Label133)
        Me.CoPage4.Controls.Add(Me.Label134)
        Me.CoPage4.Location = New System.Drawing.Point(1, 68)
        Me.CoPage4.Name = "CoPage4"
        Me.CoPage4.Size = New System.Drawing.Size(507, 410)
        Me.CoPage4.TabIndex = 6
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.Red
        Me.Label114.Location = New System.Drawing.Point(443, 316)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(0, 18)
        Me.Label114.TabIndex = 30
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.Red
        Me.Label115.Location = New System.Drawing.Point(443, 290)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(0, 18)
        Me.Label115.TabIndex = 29
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.Red
        Me.Label116.Location = New System.Drawing.Point(443, 258)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(0, 18)
        Me.Label116.TabIndex = 28
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.Red
        Me.Label117.Location = New System.Drawing.Point(443, 232)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(0, 18)
        Me.Label117.TabIndex = 27
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.Red
        Me.Label118.Location = New System.Drawing.Point(443, 206)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(0, 18)
        Me.Label118.TabIndex = 26
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.Red
        Me.Label119.Location = New System.Drawing.Point(443, 145)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(0, 18)
        Me.Label119.TabIndex = 25
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.Red
        Me.Label120.Location = New System.Drawing.Point(443, 181)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(0, 18)
        Me.Label120.TabIndex = 24
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.Red
        Me.Label121.Location = New System.Drawing.Point(443, 109)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(0, 18)
        Me.Label121.TabIndex = 23
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.Red
        Me.Label122.Location = New System.Drawing.Point(443, 83)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(0, 18)
        Me.Label122.TabIndex = 22
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.Red
        Me.Label123.Location = New System.Drawing.Point(443, 58)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(0, 18)
        Me.Label123.TabIndex = 21
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(13, 340)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(227, 18)
        Me.Label124.TabIndex = 20
        Me.Label124.Text = "Child support/alimony/seperation:"
        '
        'CoChildSupport
        '
        Me.CoChildSupport.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoChildSupport.Location = New System.Drawing.Point(276, 337)
        Me.CoChildSupport.Name = "CoChildSupport"
        Me.CoChildSupport.Size = New System.Drawing.Size(163, 24)
        Me.CoChildSupport.TabIndex = 19
        Me.CoChildSupport.Text = "$0.00"
        '
        'CoInvestmenttxt
        '
        Me.CoInvestmenttxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoInvestmenttxt.Location = New System.Drawing.Point(276, 311)
        Me.CoInvestmenttxt.Name = "CoInvestmenttxt"
        Me.CoInvestmenttxt.Size = New System.Drawing.Size(163, 24)
        Me.CoInvestmenttxt.TabIndex = 18
        Me.CoInvestmenttxt.Text = "$0.00"
        '
        'CoWelfare
        '
        Me.CoWelfare.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoWelfare.Location = New System.Drawing.Point(276, 285)
        Me.CoWelfare.Name = "CoWelfare"
        Me.CoWelfare.Size = New System.Drawing.Size(163, 24)
        Me.CoWelfare.TabIndex = 17
        Me.CoWelfare.Text = "$0.00"
        '
        'CoUnemployment
        '
        Me.CoUnemployment.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoUnemployment.Location = New System.Drawing.Point(276, 259)
        Me.CoUnemployment.Name = "CoUnemployment"
        Me.CoUnemployment.Size = New System.Drawing.Size(163, 24)
        Me.CoUnemployment.TabIndex = 16
        Me.CoUnemployment.Text = "$0.00"
        '
        'CoRentsReceived
        '
        Me.CoRentsReceived.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoRentsReceived.Location = New System.Drawing.Point(276, 232)
        Me.CoRentsReceived.Name = "CoRentsReceived"
        Me.CoRentsReceived.Size = New System.Drawing.Size(163, 24)
        Me.CoRentsReceived.TabIndex = 15
        Me.CoRentsReceived.Text = "$0.00"
    End Sub

End Class
