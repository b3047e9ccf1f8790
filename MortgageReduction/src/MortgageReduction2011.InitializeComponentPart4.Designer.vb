Partial Class MortgageReduction2011
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'CoTipstxt
        '
        Me.CoTipstxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoTipstxt.Location = New System.Drawing.Point(276, 203)
        Me.CoTipstxt.Name = "CoTipstxt"
        Me.CoTipstxt.Size = New System.Drawing.Size(163, 24)
        Me.CoTipstxt.TabIndex = 14
        Me.CoTipstxt.Text = "$0.00"
        '
        'CoOthertxt
        '
        Me.CoOthertxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoOthertxt.Location = New System.Drawing.Point(276, 161)
        Me.CoOthertxt.Name = "CoOthertxt"
        Me.CoOthertxt.Size = New System.Drawing.Size(163, 24)
        Me.CoOthertxt.TabIndex = 13
        Me.CoOthertxt.Text = "$0.00"
        '
        'CoSocialtxt
        '
        Me.CoSocialtxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoSocialtxt.Location = New System.Drawing.Point(276, 121)
        Me.CoSocialtxt.Name = "CoSocialtxt"
        Me.CoSocialtxt.Size = New System.Drawing.Size(163, 24)
        Me.CoSocialtxt.TabIndex = 12
        Me.CoSocialtxt.Text = "$0.00"
        '
        'CoNetIncometxt
        '
        Me.CoNetIncometxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoNetIncometxt.Location = New System.Drawing.Point(276, 94)
        Me.CoNetIncometxt.Name = "CoNetIncometxt"
        Me.CoNetIncometxt.Size = New System.Drawing.Size(163, 24)
        Me.CoNetIncometxt.TabIndex = 11
        Me.CoNetIncometxt.Text = "$0.00"
        '
        'CoGrossIncometxt
        '
        Me.CoGrossIncometxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoGrossIncometxt.Location = New System.Drawing.Point(276, 65)
        Me.CoGrossIncometxt.Name = "CoGrossIncometxt"
        Me.CoGrossIncometxt.Size = New System.Drawing.Size(163, 24)
        Me.CoGrossIncometxt.TabIndex = 10
        Me.CoGrossIncometxt.Text = "$0.00"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(13, 314)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(49, 18)
        Me.Label125.TabIndex = 9
        Me.Label125.Text = "Other:"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(13, 288)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(151, 18)
        Me.Label126.TabIndex = 8
        Me.Label126.Text = "Food stamps/welfare:"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(13, 262)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(165, 18)
        Me.Label127.TabIndex = 7
        Me.Label127.Text = "Unemployment income:"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(13, 236)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(110, 18)
        Me.Label128.TabIndex = 6
        Me.Label128.Text = "Rents received:"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(13, 194)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(185, 36)
        Me.Label129.TabIndex = 5
        Me.Label129.Text = "Tips, commisions, bonus " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and self-employed income:"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(13, 124)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(108, 18)
        Me.Label130.TabIndex = 4
        Me.Label130.Text = "Social security:"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(13, 150)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(257, 36)
        Me.Label131.TabIndex = 3
        Me.Label131.Text = "Other monthly income from pensions," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "annuities or retirement plans:"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(13, 97)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(144, 18)
        Me.Label132.TabIndex = 2
        Me.Label132.Text = "Net monthly income:"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(13, 68)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(163, 18)
        Me.Label133.TabIndex = 1
        Me.Label133.Text = "Gross monthly income:"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(77, 21)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(369, 18)
        Me.Label134.TabIndex = 0
        Me.Label134.Text = "Please enter co-borrower's monthly household income"
        '
        'Page10Denied
        '
        Me.Page10Denied.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Page10Denied.Controls.Add(Me.DeniedB)
        Me.Page10Denied.Controls.Add(Me.Percent31txt)
        Me.Page10Denied.Controls.Add(Me.CurrentMonthlyResulttxt)
        Me.Page10Denied.Controls.Add(Me.Label95)
        Me.Page10Denied.Controls.Add(Me.Label94)
        Me.Page10Denied.Controls.Add(Me.DeniedA)
        Me.Page10Denied.Controls.Add(Me.Label92)
        Me.Page10Denied.Controls.Add(Me.Label91)
        Me.Page10Denied.Location = New System.Drawing.Point(0, 68)
        Me.Page10Denied.Name = "Page10Denied"
        Me.Page10Denied.Size = New System.Drawing.Size(508, 410)
        Me.Page10Denied.TabIndex = 4
        '
        'DeniedB
        '
        Me.DeniedB.AutoSize = True
        Me.DeniedB.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeniedB.Location = New System.Drawing.Point(57, 155)
        Me.DeniedB.Name = "DeniedB"
        Me.DeniedB.Size = New System.Drawing.Size(409, 36)
        Me.DeniedB.TabIndex = 7
        Me.DeniedB.Text = "B. 31% of your Gross Income would result in an Interest Rate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "lower than 2% threshold."
        '
        'Percent31txt
        '
        Me.Percent31txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Percent31txt.Location = New System.Drawing.Point(244, 268)
        Me.Percent31txt.Name = "Percent31txt"
        Me.Percent31txt.ReadOnly = True
        Me.Percent31txt.Size = New System.Drawing.Size(100, 24)
        Me.Percent31txt.TabIndex = 6
        '
        'CurrentMonthlyResulttxt
        '
        Me.CurrentMonthlyResulttxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentMonthlyResulttxt.Location = New System.Drawing.Point(244, 218)
        Me.CurrentMonthlyResulttxt.Name = "CurrentMonthlyResulttxt"
        Me.CurrentMonthlyResulttxt.ReadOnly = True
        Me.CurrentMonthlyResulttxt.Size = New System.Drawing.Size(100, 24)
        Me.CurrentMonthlyResulttxt.TabIndex = 5
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(57, 269)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(157, 18)
        Me.Label95.TabIndex = 4
        Me.Label95.Text = "31% of Gross Income:"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(57, 219)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(177, 18)
        Me.Label94.TabIndex = 3
        Me.Label94.Text = "Current monthly payment:"
        '
        'DeniedA
        '
        Me.DeniedA.AutoSize = True
        Me.DeniedA.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeniedA.Location = New System.Drawing.Point(57, 116)
        Me.DeniedA.Name = "DeniedA"
        Me.DeniedA.Size = New System.Drawing.Size(409, 36)
        Me.DeniedA.TabIndex = 2
        Me.DeniedA.Text = "A. 31% of your Gross Income would NOT result in a payment" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "lower than y" & _
    "our current payment."
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(57, 68)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(411, 36)
        Me.Label92.TabIndex = 1
        Me.Label92.Text = "According to the information you provided you do NOT qualify" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for a loan modification because of" & _
    " the following:"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.Red
        Me.Label91.Location = New System.Drawing.Point(193, 23)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(137, 20)
        Me.Label91.TabIndex = 0
        Me.Label91.Text = "Denied for HAMP!"
        '
        'Page10Approved
        '
        Me.Page10Approved.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Page10Approved.Controls.Add(Me.NewMortgagetxt)
        Me.Page10Approved.Controls.Add(Me.Label90)
        Me.Page10Approved.Controls.Add(Me.Label89)
        Me.Page10Approved.Controls.Add(Me.ApprovedB)
        Me.Page10Approved.Controls.Add(Me.Label73)
        Me.Page10Approved.Controls.Add(Me.Label72)
        Me.Page10Approved.Controls.Add(Me.ApprovedA)
        Me.Page10Approved.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Page10Approved.Location = New System.Drawing.Point(1, 68)
        Me.Page10Approved.Name = "Page10Approved"
        Me.Page10Approved.Size = New System.Drawing.Size(507, 410)
        Me.Page10Approved.TabIndex = 4
        '
        'NewMortgagetxt
        '
        Me.NewMortgagetxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewMortgagetxt.Location = New System.Drawing.Point(207, 247)
        Me.NewMortgagetxt.Name = "NewMortgagetxt"
        Me.NewMortgagetxt.ReadOnly = True
        Me.NewMortgagetxt.Size = New System.Drawing.Size(100, 24)
        Me.NewMortgagetxt.TabIndex = 6
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(30, 250)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(169, 18)
        Me.Label90.TabIndex = 5
        Me.Label90.Text = "New mortgage payment:"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(30, 199)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(443, 36)
        Me.Label89.TabIndex = 4
        Me.Label89.Text = "Your new mortgage payment including property tax, insurance, and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "association fees if applicabl" & _
    "e should be:"
        '
        'ApprovedB
        '
        Me.ApprovedB.AutoSize = True
        Me.ApprovedB.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ApprovedB.Location = New System.Drawing.Point(30, 150)
        Me.ApprovedB.Name = "ApprovedB"
        Me.ApprovedB.Size = New System.Drawing.Size(445, 36)
        Me.ApprovedB.TabIndex = 3
        Me.ApprovedB.Text = "B. 31% of your Gross Income would NOT result in an Interest Rate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "lower than 2% threshold."
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(30, 67)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(446, 36)
        Me.Label73.TabIndex = 1
        Me.Label73.Text = "According to the information you provided you should qualify" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for a loan modification according to" & _
    " the following HAMP guidelines:"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Lime
        Me.Label72.Location = New System.Drawing.Point(194, 24)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(125, 20)
        Me.Label72.TabIndex = 0
        Me.Label72.Text = "Congratulations!"
        '
        'ApprovedA
        '
        Me.ApprovedA.AutoSize = True
        Me.ApprovedA.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ApprovedA.Location = New System.Drawing.Point(30, 116)
        Me.ApprovedA.Name = "ApprovedA"
        Me.ApprovedA.Size = New System.Drawing.Size(423, 18)
        Me.ApprovedA.TabIndex = 2
        Me.ApprovedA.Text = "A. 31% of you Gross Income is less than your current payment."
        '
        'Page8
        '
        Me.Page8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Page8.Controls.Add(Me.HomePhoneCosttxt)
        Me.Page8.Controls.Add(Me.Cabletxt)
        Me.Page8.Controls.Add(Me.Internettxt)
        Me.Page8.Controls.Add(Me.Bundletxt)
        Me.Page8.Controls.Add(Me.CellCosttxt)
        Me.Page8.Controls.Add(Me.GroupBox10)
        Me.Page8.Controls.Add(Me.HomePhonelbl)
        Me.Page8.Controls.Add(Me.Cablelbl)
        Me.Page8.Controls.Add(Me.Internetlbl)
        Me.Page8.Controls.Add(Me.Bundlelbl)
        Me.Page8.Controls.Add(Me.Label64)
        Me.Page8.Controls.Add(Me.NaturalGastxt)
        Me.Page8.Controls.Add(Me.WaterSewagetxt)
        Me.Page8.Controls.Add(Me.Electricitytxt)
        Me.Page8.Controls.Add(Me.Gasolinetxt)
        Me.Page8.Controls.Add(Me.Label47)
        Me.Page8.Controls.Add(Me.Label46)
        Me.Page8.Controls.Add(Me.Label45)
        Me.Page8.Controls.Add(Me.Label44)
        Me.Page8.Controls.Add(Me.Label42)
        Me.Page8.Location = New System.Drawing.Point(-1, 69)
        Me.Page8.Name = "Page8"
        Me.Page8.Size = New System.Drawing.Size(509, 409)
        Me.Page8.TabIndex = 2
        '
        'HomePhoneCosttxt
        '
        Me.HomePhoneCosttxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomePhoneCosttxt.Location = New System.Drawing.Point(181, 329)
        Me.HomePhoneCosttxt.Name = "HomePhoneCosttxt"
        Me.HomePhoneCosttxt.Size = New System.Drawing.Size(100, 24)
        Me.HomePhoneCosttxt.TabIndex = 22
        Me.HomePhoneCosttxt.Text = "$0.00"
        '
        'Cabletxt
        '
        Me.Cabletxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cabletxt.Location = New System.Drawing.Point(181, 303)
        Me.Cabletxt.Name = "Cabletxt"
        Me.Cabletxt.Size = New System.Drawing.Size(100, 24)
        Me.Cabletxt.TabIndex = 21
        Me.Cabletxt.Text = "$0.00"
        '
        'Internettxt
        '
        Me.Internettxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Internettxt.Location = New System.Drawing.Point(181, 277)
        Me.Internettxt.Name = "Internettxt"
        Me.Internettxt.Size = New System.Drawing.Size(100, 24)
        Me.Internettxt.TabIndex = 20
        Me.Internettxt.Text = "$0.00"
        '
        'Bundletxt
        '
        Me.Bundletxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bundletxt.Location = New System.Drawing.Point(181, 251)
        Me.Bundletxt.Name = "Bundletxt"
        Me.Bundletxt.Size = New System.Drawing.Size(100, 24)
        Me.Bundletxt.TabIndex = 19
        Me.Bundletxt.Text = "$0.00"
        '
        'CellCosttxt
        '
        Me.CellCosttxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellCosttxt.Location = New System.Drawing.Point(237, 168)
        Me.CellCosttxt.Name = "CellCosttxt"
        Me.CellCosttxt.Size = New System.Drawing.Size(191, 24)
        Me.CellCosttxt.TabIndex = 18
        Me.CellCosttxt.Text = "$0.00"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.CableBundleNo)
        Me.GroupBox10.Controls.Add(Me.CableBundleYes)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(18, 195)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(474, 50)
        Me.GroupBox10.TabIndex = 17
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Do you have internet, home phone, and cable bundle package?"
        '
        'CableBundleNo
        '
        Me.CableBundleNo.AutoSize = True
        Me.CableBundleNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CableBundleNo.Location = New System.Drawing.Point(63, 24)
        Me.CableBundleNo.Name = "CableBundleNo"
        Me.CableBundleNo.Size = New System.Drawing.Size(46, 22)
        Me.CableBundleNo.TabIndex = 1
        Me.CableBundleNo.Text = "No"
        Me.CableBundleNo.UseVisualStyleBackColor = True
        '
        'CableBundleYes
        '
        Me.CableBundleYes.AutoSize = True
        Me.CableBundleYes.Checked = True
        Me.CableBundleYes.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CableBundleYes.Location = New System.Drawing.Point(14, 24)
        Me.CableBundleYes.Name = "CableBundleYes"
        Me.CableBundleYes.Size = New System.Drawing.Size(51, 22)
        Me.CableBundleYes.TabIndex = 0
        Me.CableBundleYes.TabStop = True
        Me.CableBundleYes.Text = "Yes"
        Me.CableBundleYes.UseVisualStyleBackColor = True
        '
        'HomePhonelbl
        '
        Me.HomePhonelbl.AutoSize = True
        Me.HomePhonelbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomePhonelbl.Location = New System.Drawing.Point(15, 332)
        Me.HomePhonelbl.Name = "HomePhonelbl"
        Me.HomePhonelbl.Size = New System.Drawing.Size(131, 18)
        Me.HomePhonelbl.TabIndex = 16
        Me.HomePhonelbl.Text = "Home phone cost:"
        '
        'Cablelbl
        '
        Me.Cablelbl.AutoSize = True
        Me.Cablelbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cablelbl.Location = New System.Drawing.Point(15, 306)
        Me.Cablelbl.Name = "Cablelbl"
        Me.Cablelbl.Size = New System.Drawing.Size(105, 18)
        Me.Cablelbl.TabIndex = 15
        Me.Cablelbl.Text = "Cable TV cost:"
        '
        'Internetlbl
        '
        Me.Internetlbl.AutoSize = True
        Me.Internetlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Internetlbl.Location = New System.Drawing.Point(15, 280)
        Me.Internetlbl.Name = "Internetlbl"
        Me.Internetlbl.Size = New System.Drawing.Size(93, 18)
        Me.Internetlbl.TabIndex = 14
        Me.Internetlbl.Text = "Internet cost:"
        '
        'Bundlelbl
        '
        Me.Bundlelbl.AutoSize = True
        Me.Bundlelbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bundlelbl.Location = New System.Drawing.Point(15, 254)
        Me.Bundlelbl.Name = "Bundlelbl"
        Me.Bundlelbl.Size = New System.Drawing.Size(150, 18)
        Me.Bundlelbl.TabIndex = 13
        Me.Bundlelbl.Text = "Bundle package cost:"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(15, 171)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(193, 18)
        Me.Label64.TabIndex = 12
        Me.Label64.Text = "Total cell phone usage cost:"
        '
        'NaturalGastxt
        '
        Me.NaturalGastxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NaturalGastxt.Location = New System.Drawing.Point(237, 142)
        Me.NaturalGastxt.Name = "NaturalGastxt"
        Me.NaturalGastxt.Size = New System.Drawing.Size(191, 24)
        Me.NaturalGastxt.TabIndex = 10
        Me.NaturalGastxt.Text = "$0.00"
        '
        'WaterSewagetxt
        '
        Me.WaterSewagetxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WaterSewagetxt.Location = New System.Drawing.Point(237, 116)
        Me.WaterSewagetxt.Name = "WaterSewagetxt"
        Me.WaterSewagetxt.Size = New System.Drawing.Size(191, 24)
        Me.WaterSewagetxt.TabIndex = 9
        Me.WaterSewagetxt.Text = "$0.00"
        '
        'Electricitytxt
        '
        Me.Electricitytxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Electricitytxt.Location = New System.Drawing.Point(237, 90)
        Me.Electricitytxt.Name = "Electricitytxt"
        Me.Electricitytxt.Size = New System.Drawing.Size(191, 24)
        Me.Electricitytxt.TabIndex = 8
        Me.Electricitytxt.Text = "$0.00"
        '
        'Gasolinetxt
        '
        Me.Gasolinetxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gasolinetxt.Location = New System.Drawing.Point(237, 64)
        Me.Gasolinetxt.Name = "Gasolinetxt"
        Me.Gasolinetxt.Size = New System.Drawing.Size(191, 24)
        Me.Gasolinetxt.TabIndex = 7
        Me.Gasolinetxt.Text = "$0.00"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(15, 119)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(210, 18)
        Me.Label47.TabIndex = 5
        Me.Label47.Text = "Sewage and water usage cost:"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(15, 145)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(164, 18)
        Me.Label46.TabIndex = 4
        Me.Label46.Text = "Natural gas usage cost:"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(15, 93)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(152, 18)
        Me.Label45.TabIndex = 3
        Me.Label45.Text = "Electricity usage cost:"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(15, 67)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(148, 18)
        Me.Label44.TabIndex = 2
        Me.Label44.Text = "Gasoline usage cost:"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(117, 24)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(289, 18)
        Me.Label42.TabIndex = 0
        Me.Label42.Text = "Please enter you monthly utilities expenses"
        '
        'Page7
        '
        Me.Page7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Page7.Controls.Add(Me.OtherSecuredDebtstxt)
        Me.Page7.Controls.Add(Me.CreditCardPaymentstxt)
        Me.Page7.Controls.Add(Me.AutoPaymenttxt)
        Me.Page7.Controls.Add(Me.MonthlyPaylbl)
        Me.Page7.Controls.Add(Me.Label41)
        Me.Page7.Controls.Add(Me.Label40)
        Me.Page7.Controls.Add(Me.Label36)
        Me.Page7.Controls.Add(Me.GroupBox3)
        Me.Page7.Location = New System.Drawing.Point(-1, 68)
        Me.Page7.Name = "Page7"
        Me.Page7.Size = New System.Drawing.Size(509, 410)
        Me.Page7.TabIndex = 2
        '
        'OtherSecuredDebtstxt
        '
        Me.OtherSecuredDebtstxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtherSecuredDebtstxt.Location = New System.Drawing.Point(267, 176)
        Me.OtherSecuredDebtstxt.Name = "OtherSecuredDebtstxt"
        Me.OtherSecuredDebtstxt.Size = New System.Drawing.Size(100, 24)
        Me.OtherSecuredDebtstxt.TabIndex = 9
        Me.OtherSecuredDebtstxt.Text = "$0.00"
        '
        'CreditCardPaymentstxt
        '
        Me.CreditCardPaymentstxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreditCardPaymentstxt.Location = New System.Drawing.Point(267, 91)
        Me.CreditCardPaymentstxt.Name = "CreditCardPaymentstxt"
        Me.CreditCardPaymentstxt.Size = New System.Drawing.Size(100, 24)
        Me.CreditCardPaymentstxt.TabIndex = 7
        Me.CreditCardPaymentstxt.Text = "$0.00"
        '
        'AutoPaymenttxt
        '
        Me.AutoPaymenttxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoPaymenttxt.Location = New System.Drawing.Point(267, 65)
        Me.AutoPaymenttxt.Name = "AutoPaymenttxt"
        Me.AutoPaymenttxt.Size = New System.Drawing.Size(100, 24)
        Me.AutoPaymenttxt.TabIndex = 6
        Me.AutoPaymenttxt.Text = "$0.00"
        '
        'MonthlyPaylbl
        '
        Me.MonthlyPaylbl.AutoSize = True
        Me.MonthlyPaylbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthlyPaylbl.Location = New System.Drawing.Point(15, 179)
        Me.MonthlyPaylbl.Name = "MonthlyPaylbl"
        Me.MonthlyPaylbl.Size = New System.Drawing.Size(124, 18)
        Me.MonthlyPaylbl.TabIndex = 5
        Me.MonthlyPaylbl.Text = "Monthly payment:"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(15, 94)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(243, 18)
        Me.Label41.TabIndex = 3
        Me.Label41.Text = "Total minimum credit card payment:"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(15, 68)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(190, 18)
        Me.Label40.TabIndex = 2
        Me.Label40.Text = "Total automobile payments:"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(97, 28)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(332, 18)
        Me.Label36.TabIndex = 1
        Me.Label36.Text = "Please enter you additional monthly expendatures"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.SecuredMonthlyNo)
        Me.GroupBox3.Controls.Add(Me.SecuredMonthlyYes)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(17, 120)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(417, 48)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Do you have any other secured monthly debts?"
        '
        'SecuredMonthlyNo
        '
        Me.SecuredMonthlyNo.AutoSize = True
        Me.SecuredMonthlyNo.Checked = True
        Me.SecuredMonthlyNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecuredMonthlyNo.Location = New System.Drawing.Point(84, 18)
        Me.SecuredMonthlyNo.Name = "SecuredMonthlyNo"
        Me.SecuredMonthlyNo.Size = New System.Drawing.Size(46, 22)
        Me.SecuredMonthlyNo.TabIndex = 1
        Me.SecuredMonthlyNo.TabStop = True
        Me.SecuredMonthlyNo.Text = "No"
        Me.SecuredMonthlyNo.UseVisualStyleBackColor = True
        '
        'SecuredMonthlyYes
        '
        Me.SecuredMonthlyYes.AutoSize = True
        Me.SecuredMonthlyYes.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecuredMonthlyYes.Location = New System.Drawing.Point(26, 18)
        Me.SecuredMonthlyYes.Name = "SecuredMonthlyYes"
        Me.SecuredMonthlyYes.Size = New System.Drawing.Size(51, 22)
        Me.SecuredMonthlyYes.TabIndex = 0
        Me.SecuredMonthlyYes.Text = "Yes"
        Me.SecuredMonthlyYes.UseVisualStyleBackColor = True
        '
        'Page6
        '
        Me.Page6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Page6.Controls.Add(Me.GroupBox1)
        Me.Page6.Controls.Add(Me.SecondMortgagetb)
        Me.Page6.Controls.Add(Me.HomeownerAssociationtb)
        Me.Page6.Controls.Add(Me.HomeownerInsurancePaymenttb)
        Me.Page6.Controls.Add(Me.PropertTaxPaymenttb)
        Me.Page6.Controls.Add(Me.MortgagePaymenttb)
        Me.Page6.Controls.Add(Me.SecondMortgagelbl)
        Me.Page6.Controls.Add(Me.Label39)
        Me.Page6.Controls.Add(Me.HomeownerInsurancelbl)
        Me.Page6.Controls.Add(Me.PropertyTaxlbl)
        Me.Page6.Controls.Add(Me.Label35)
        Me.Page6.Controls.Add(Me.Label34)
        Me.Page6.Controls.Add(Me.GroupBox2)
        Me.Page6.Location = New System.Drawing.Point(-1, 68)
        Me.Page6.Name = "Page6"
        Me.Page6.Size = New System.Drawing.Size(509, 410)
        Me.Page6.TabIndex = 2
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.BothRadio)
        Me.GroupBox1.Controls.Add(Me.InsuranceRadio)
        Me.GroupBox1.Controls.Add(Me.NeitherRadio)
        Me.GroupBox1.Controls.Add(Me.PropertyTaxRadio)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(14, 97)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(472, 123)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Which of the following is included in your mortgage?"
        '
        'BothRadio
        '
        Me.BothRadio.AutoSize = True
        Me.BothRadio.Checked = True
        Me.BothRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BothRadio.Location = New System.Drawing.Point(13, 23)
        Me.BothRadio.Name = "BothRadio"
        Me.BothRadio.Size = New System.Drawing.Size(250, 22)
        Me.BothRadio.TabIndex = 13
        Me.BothRadio.TabStop = True
        Me.BothRadio.Text = "Both property taxes and insurance"
        Me.BothRadio.UseVisualStyleBackColor = True
        '
        'InsuranceRadio
        '
        Me.InsuranceRadio.AutoSize = True
        Me.InsuranceRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsuranceRadio.Location = New System.Drawing.Point(13, 46)
        Me.InsuranceRadio.Name = "InsuranceRadio"
        Me.InsuranceRadio.Size = New System.Drawing.Size(90, 22)
        Me.InsuranceRadio.TabIndex = 14
        Me.InsuranceRadio.Text = "Insurance"
        Me.InsuranceRadio.UseVisualStyleBackColor = True
        '
        'NeitherRadio
        '
        Me.NeitherRadio.AutoSize = True
        Me.NeitherRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NeitherRadio.Location = New System.Drawing.Point(13, 92)
        Me.NeitherRadio.Name = "NeitherRadio"
        Me.NeitherRadio.Size = New System.Drawing.Size(206, 22)
        Me.NeitherRadio.TabIndex = 16
        Me.NeitherRadio.Text = "Neither taxes nor insurance"
        Me.NeitherRadio.UseVisualStyleBackColor = True
        '
        'PropertyTaxRadio
        '
        Me.PropertyTaxRadio.AutoSize = True
        Me.PropertyTaxRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PropertyTaxRadio.Location = New System.Drawing.Point(13, 69)
        Me.PropertyTaxRadio.Name = "PropertyTaxRadio"
        Me.PropertyTaxRadio.Size = New System.Drawing.Size(105, 22)
        Me.PropertyTaxRadio.TabIndex = 15
        Me.PropertyTaxRadio.Text = "Property tax"
        Me.PropertyTaxRadio.UseVisualStyleBackColor = True
        '
        'SecondMortgagetb
        '
        Me.SecondMortgagetb.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondMortgagetb.Location = New System.Drawing.Point(306, 349)
        Me.SecondMortgagetb.Name = "SecondMortgagetb"
        Me.SecondMortgagetb.Size = New System.Drawing.Size(100, 24)
        Me.SecondMortgagetb.TabIndex = 12
        Me.SecondMortgagetb.Text = "$0.00"
        '
        'HomeownerAssociationtb
        '
        Me.HomeownerAssociationtb.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomeownerAssociationtb.Location = New System.Drawing.Point(306, 278)
        Me.HomeownerAssociationtb.Name = "HomeownerAssociationtb"
        Me.HomeownerAssociationtb.Size = New System.Drawing.Size(100, 24)
        Me.HomeownerAssociationtb.TabIndex = 11
        Me.HomeownerAssociationtb.Text = "$0.00"
        '
        'HomeownerInsurancePaymenttb
        '
        Me.HomeownerInsurancePaymenttb.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomeownerInsurancePaymenttb.Location = New System.Drawing.Point(306, 252)
        Me.HomeownerInsurancePaymenttb.Name = "HomeownerInsurancePaymenttb"
        Me.HomeownerInsurancePaymenttb.Size = New System.Drawing.Size(100, 24)
        Me.HomeownerInsurancePaymenttb.TabIndex = 10
        Me.HomeownerInsurancePaymenttb.Text = "$0.00"
        Me.HomeownerInsurancePaymenttb.Visible = False
        '
        'PropertTaxPaymenttb
        '
        Me.PropertTaxPaymenttb.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PropertTaxPaymenttb.Location = New System.Drawing.Point(306, 226)
        Me.PropertTaxPaymenttb.Name = "PropertTaxPaymenttb"
        Me.PropertTaxPaymenttb.Size = New System.Drawing.Size(100, 24)
        Me.PropertTaxPaymenttb.TabIndex = 9
        Me.PropertTaxPaymenttb.Text = "$0.00"
        Me.PropertTaxPaymenttb.Visible = False
        '
        'MortgagePaymenttb
        '
        Me.MortgagePaymenttb.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MortgagePaymenttb.Location = New System.Drawing.Point(306, 65)
        Me.MortgagePaymenttb.Name = "MortgagePaymenttb"
        Me.MortgagePaymenttb.Size = New System.Drawing.Size(100, 24)
        Me.MortgagePaymenttb.TabIndex = 8
        Me.MortgagePaymenttb.Text = "$0.00"
        '
        'SecondMortgagelbl
        '
        Me.SecondMortgagelbl.AutoSize = True
        Me.SecondMortgagelbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondMortgagelbl.Location = New System.Drawing.Point(15, 352)
        Me.SecondMortgagelbl.Name = "SecondMortgagelbl"
        Me.SecondMortgagelbl.Size = New System.Drawing.Size(190, 18)
        Me.SecondMortgagelbl.TabIndex = 7
        Me.SecondMortgagelbl.Text = "Second mortgage payment:"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(15, 281)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(234, 18)
        Me.Label39.TabIndex = 5
        Me.Label39.Text = "Homeowner association payment:"
        '
        'HomeownerInsurancelbl
        '
        Me.HomeownerInsurancelbl.AutoSize = True
        Me.HomeownerInsurancelbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomeownerInsurancelbl.Location = New System.Drawing.Point(15, 255)
        Me.HomeownerInsurancelbl.Name = "HomeownerInsurancelbl"
        Me.HomeownerInsurancelbl.Size = New System.Drawing.Size(222, 18)
        Me.HomeownerInsurancelbl.TabIndex = 4
        Me.HomeownerInsurancelbl.Text = "Homeowner insurance payment:"
        Me.HomeownerInsurancelbl.Visible = False
        '
        'PropertyTaxlbl
        '
        Me.PropertyTaxlbl.AutoSize = True
        Me.PropertyTaxlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PropertyTaxlbl.Location = New System.Drawing.Point(15, 229)
        Me.PropertyTaxlbl.Name = "PropertyTaxlbl"
        Me.PropertyTaxlbl.Size = New System.Drawing.Size(151, 18)
        Me.PropertyTaxlbl.TabIndex = 3
        Me.PropertyTaxlbl.Text = "Property tax payment:"
        Me.PropertyTaxlbl.Visible = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(15, 68)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(135, 18)
        Me.Label35.TabIndex = 1
        Me.Label35.Text = "Mortgage payment:"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(98, 21)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(319, 18)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "Please enter your monthly household expenses"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ScndYesRadio)
        Me.GroupBox2.Controls.Add(Me.ScndNoRadio)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(14, 302)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(251, 44)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Do you have a second mortgage?"
        '
        'ScndYesRadio
        '
        Me.ScndYesRadio.AutoSize = True
        Me.ScndYesRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScndYesRadio.Location = New System.Drawing.Point(26, 19)
        Me.ScndYesRadio.Name = "ScndYesRadio"
        Me.ScndYesRadio.Size = New System.Drawing.Size(51, 22)
        Me.ScndYesRadio.TabIndex = 17
        Me.ScndYesRadio.Text = "Yes"
        Me.ScndYesRadio.UseVisualStyleBackColor = True
        '
        'ScndNoRadio
        '
        Me.ScndNoRadio.AutoSize = True
        Me.ScndNoRadio.Checked = True
        Me.ScndNoRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScndNoRadio.Location = New System.Drawing.Point(98, 19)
        Me.ScndNoRadio.Name = "ScndNoRadio"
        Me.ScndNoRadio.Size = New System.Drawing.Size(46, 22)
        Me.ScndNoRadio.TabIndex = 18
        Me.ScndNoRadio.TabStop = True
        Me.ScndNoRadio.Text = "No"
        Me.ScndNoRadio.UseVisualStyleBackColor = True
        '
        'Page1
        '
        Me.Page1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Page1.Controls.Add(Me.A5)
        Me.Page1.Controls.Add(Me.A3)
        Me.Page1.Controls.Add(Me.A6)
        Me.Page1.Controls.Add(Me.A4)
        Me.Page1.Controls.Add(Me.A2)
        Me.Page1.Controls.Add(Me.A1)
        Me.Page1.Controls.Add(Me.EmailAddresstxt)
        Me.Page1.Controls.Add(Me.Label96)
        Me.Page1.Controls.Add(Me.MailingAddresstxt)
        Me.Page1.Controls.Add(Me.Label28)
        Me.Page1.Controls.Add(Me.GroupBox5)
        Me.Page1.Controls.Add(Me.PropertyAddresstxt)
        Me.Page1.Controls.Add(Me.MortgageBalancetxt)
        Me.Page1.Controls.Add(Me.Lendertxt)
        Me.Page1.Controls.Add(Me.LoanIDtxt)
        Me.Page1.Controls.Add(Me.Label30)
        Me.Page1.Controls.Add(Me.Label29)
        Me.Page1.Controls.Add(Me.Label27)
        Me.Page1.Controls.Add(Me.Label26)
        Me.Page1.Controls.Add(Me.Label25)
        Me.Page1.Location = New System.Drawing.Point(-1, 68)
        Me.Page1.Name = "Page1"
        Me.Page1.Size = New System.Drawing.Size(509, 410)
        Me.Page1.TabIndex = 2
        '
        'A5
        '
        Me.A5.AutoSize = True
        Me.A5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A5.ForeColor = System.Drawing.Color.Red
        Me.A5.Location = New System.Drawing.Point(362, 270)
        Me.A5.Name = "A5"
        Me.A5.Size = New System.Drawing.Size(0, 18)
        Me.A5.TabIndex = 15
        '
        'A3
        '
        Me.A3.AutoSize = True
        Me.A3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A3.ForeColor = System.Drawing.Color.Red
        Me.A3.Location = New System.Drawing.Point(398, 153)
        Me.A3.Name = "A3"
        Me.A3.Size = New System.Drawing.Size(0, 18)
        Me.A3.TabIndex = 14
        '
        'A6
        '
        Me.A6.AutoSize = True
        Me.A6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A6.ForeColor = System.Drawing.Color.Red
        Me.A6.Location = New System.Drawing.Point(398, 244)
        Me.A6.Name = "A6"
        Me.A6.Size = New System.Drawing.Size(0, 18)
        Me.A6.TabIndex = 13
        '
        'A4
        '
        Me.A4.AutoSize = True
        Me.A4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A4.ForeColor = System.Drawing.Color.Red
        Me.A4.Location = New System.Drawing.Point(398, 127)
        Me.A4.Name = "A4"
        Me.A4.Size = New System.Drawing.Size(0, 18)
        Me.A4.TabIndex = 12
        '
        'A2
        '
        Me.A2.AutoSize = True
        Me.A2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A2.ForeColor = System.Drawing.Color.Red
        Me.A2.Location = New System.Drawing.Point(398, 102)
        Me.A2.Name = "A2"
        Me.A2.Size = New System.Drawing.Size(0, 18)
        Me.A2.TabIndex = 11
        '
        'A1
        '
        Me.A1.AutoSize = True
        Me.A1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A1.ForeColor = System.Drawing.Color.Red
        Me.A1.Location = New System.Drawing.Point(398, 77)
        Me.A1.Name = "A1"
        Me.A1.Size = New System.Drawing.Size(0, 18)
        Me.A1.TabIndex = 10
        '
        'EmailAddresstxt
        '
        Me.EmailAddresstxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailAddresstxt.Location = New System.Drawing.Point(204, 258)
        Me.EmailAddresstxt.Name = "EmailAddresstxt"
        Me.EmailAddresstxt.Size = New System.Drawing.Size(191, 24)
        Me.EmailAddresstxt.TabIndex = 9
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(15, 261)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(111, 18)
        Me.Label96.TabIndex = 8
        Me.Label96.Text = "E-mail address:"
    End Sub
End Class
