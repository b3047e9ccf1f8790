Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports System.Text
Imports System.Windows.Forms
Imports WMPLib


Partial Public Class MortgageReduction2011

    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MortgageReduction2011))
        Me.MailingAddresstxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MailingAddresstxt.Location = New System.Drawing.Point(204, 232)
        Me.MailingAddresstxt.Name = "MailingAddresstxt"
        Me.MailingAddresstxt.Size = New System.Drawing.Size(191, 24)
        Me.MailingAddresstxt.TabIndex = 7
        Me.MailingAddresstxt.Visible = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(15, 235)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(115, 18)
        Me.Label28.TabIndex = 7
        Me.Label28.Text = "Mailing address:"
        Me.Label28.Visible = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.MailingChkNo)
        Me.GroupBox5.Controls.Add(Me.MailingChkYes)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(18, 167)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(474, 55)
        Me.GroupBox5.TabIndex = 6
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Is your property address the same as your mailing address?"
        '
        'MailingChkNo
        '
        Me.MailingChkNo.AutoSize = True
        Me.MailingChkNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MailingChkNo.Location = New System.Drawing.Point(71, 25)
        Me.MailingChkNo.Name = "MailingChkNo"
        Me.MailingChkNo.Size = New System.Drawing.Size(46, 22)
        Me.MailingChkNo.TabIndex = 6
        Me.MailingChkNo.Text = "No"
        Me.MailingChkNo.UseVisualStyleBackColor = True
        '
        'MailingChkYes
        '
        Me.MailingChkYes.AutoSize = True
        Me.MailingChkYes.Checked = True
        Me.MailingChkYes.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MailingChkYes.Location = New System.Drawing.Point(13, 25)
        Me.MailingChkYes.Name = "MailingChkYes"
        Me.MailingChkYes.Size = New System.Drawing.Size(51, 22)
        Me.MailingChkYes.TabIndex = 5
        Me.MailingChkYes.TabStop = True
        Me.MailingChkYes.Text = "Yes"
        Me.MailingChkYes.UseVisualStyleBackColor = True
        '
        'PropertyAddresstxt
        '
        Me.PropertyAddresstxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PropertyAddresstxt.Location = New System.Drawing.Point(204, 141)
        Me.PropertyAddresstxt.Name = "PropertyAddresstxt"
        Me.PropertyAddresstxt.Size = New System.Drawing.Size(191, 24)
        Me.PropertyAddresstxt.TabIndex = 4
        '
        'MortgageBalancetxt
        '
        Me.MortgageBalancetxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MortgageBalancetxt.Location = New System.Drawing.Point(204, 115)
        Me.MortgageBalancetxt.Name = "MortgageBalancetxt"
        Me.MortgageBalancetxt.Size = New System.Drawing.Size(191, 24)
        Me.MortgageBalancetxt.TabIndex = 3
        Me.MortgageBalancetxt.Text = "$0,000.00"
        '
        'Lendertxt
        '
        Me.Lendertxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lendertxt.Location = New System.Drawing.Point(204, 90)
        Me.Lendertxt.Name = "Lendertxt"
        Me.Lendertxt.Size = New System.Drawing.Size(191, 24)
        Me.Lendertxt.TabIndex = 2
        '
        'LoanIDtxt
        '
        Me.LoanIDtxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoanIDtxt.Location = New System.Drawing.Point(204, 65)
        Me.LoanIDtxt.Name = "LoanIDtxt"
        Me.LoanIDtxt.Size = New System.Drawing.Size(191, 24)
        Me.LoanIDtxt.TabIndex = 1
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(15, 144)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(125, 18)
        Me.Label30.TabIndex = 5
        Me.Label30.Text = "Property address:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(15, 118)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(183, 18)
        Me.Label29.TabIndex = 4
        Me.Label29.Text = "Current mortgage balance:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(15, 68)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(63, 18)
        Me.Label27.TabIndex = 2
        Me.Label27.Text = "Loan ID:"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(15, 93)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(163, 18)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "Name of current lender:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(129, 21)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(263, 18)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "Please enter you mortgage information"
        '
        'Page5
        '
        Me.Page5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Page5.Controls.Add(Me.OtherAsset)
        Me.Page5.Controls.Add(Me.Label143)
        Me.Page5.Controls.Add(Me.OtherRealEstatetxt)
        Me.Page5.Controls.Add(Me.OtherCashtxt)
        Me.Page5.Controls.Add(Me.Stocktxt)
        Me.Page5.Controls.Add(Me.Cdtxt)
        Me.Page5.Controls.Add(Me.MoneyMarkettxt)
        Me.Page5.Controls.Add(Me.CheckingAccount2txt)
        Me.Page5.Controls.Add(Me.CheckingAccount1txt)
        Me.Page5.Controls.Add(Me.Label59)
        Me.Page5.Controls.Add(Me.Label58)
        Me.Page5.Controls.Add(Me.Label57)
        Me.Page5.Controls.Add(Me.Label33)
        Me.Page5.Controls.Add(Me.Label32)
        Me.Page5.Controls.Add(Me.Label31)
        Me.Page5.Controls.Add(Me.Label13)
        Me.Page5.Controls.Add(Me.Label8)
        Me.Page5.Location = New System.Drawing.Point(0, 68)
        Me.Page5.Name = "Page5"
        Me.Page5.Size = New System.Drawing.Size(508, 410)
        Me.Page5.TabIndex = 3
        '
        'OtherAsset
        '
        Me.OtherAsset.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtherAsset.Location = New System.Drawing.Point(182, 248)
        Me.OtherAsset.Name = "OtherAsset"
        Me.OtherAsset.Size = New System.Drawing.Size(162, 24)
        Me.OtherAsset.TabIndex = 16
        Me.OtherAsset.Text = "$0.00"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(13, 251)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(45, 18)
        Me.Label143.TabIndex = 15
        Me.Label143.Text = "Other"
        '
        'OtherRealEstatetxt
        '
        Me.OtherRealEstatetxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtherRealEstatetxt.Location = New System.Drawing.Point(183, 221)
        Me.OtherRealEstatetxt.Name = "OtherRealEstatetxt"
        Me.OtherRealEstatetxt.Size = New System.Drawing.Size(162, 24)
        Me.OtherRealEstatetxt.TabIndex = 14
        Me.OtherRealEstatetxt.Text = "$0.00"
        '
        'OtherCashtxt
        '
        Me.OtherCashtxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtherCashtxt.Location = New System.Drawing.Point(183, 195)
        Me.OtherCashtxt.Name = "OtherCashtxt"
        Me.OtherCashtxt.Size = New System.Drawing.Size(162, 24)
        Me.OtherCashtxt.TabIndex = 13
        Me.OtherCashtxt.Text = "$0.00"
        '
        'Stocktxt
        '
        Me.Stocktxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stocktxt.Location = New System.Drawing.Point(183, 169)
        Me.Stocktxt.Name = "Stocktxt"
        Me.Stocktxt.Size = New System.Drawing.Size(162, 24)
        Me.Stocktxt.TabIndex = 12
        Me.Stocktxt.Text = "$0.00"
        '
        'Cdtxt
        '
        Me.Cdtxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cdtxt.Location = New System.Drawing.Point(183, 143)
        Me.Cdtxt.Name = "Cdtxt"
        Me.Cdtxt.Size = New System.Drawing.Size(162, 24)
        Me.Cdtxt.TabIndex = 11
        Me.Cdtxt.Text = "$0.00"
        '
        'MoneyMarkettxt
        '
        Me.MoneyMarkettxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoneyMarkettxt.Location = New System.Drawing.Point(183, 117)
        Me.MoneyMarkettxt.Name = "MoneyMarkettxt"
        Me.MoneyMarkettxt.Size = New System.Drawing.Size(162, 24)
        Me.MoneyMarkettxt.TabIndex = 10
        Me.MoneyMarkettxt.Text = "$0.00"
        '
        'CheckingAccount2txt
        '
        Me.CheckingAccount2txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckingAccount2txt.Location = New System.Drawing.Point(183, 91)
        Me.CheckingAccount2txt.Name = "CheckingAccount2txt"
        Me.CheckingAccount2txt.Size = New System.Drawing.Size(162, 24)
        Me.CheckingAccount2txt.TabIndex = 9
        Me.CheckingAccount2txt.Text = "$0.00"
        '
        'CheckingAccount1txt
        '
        Me.CheckingAccount1txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckingAccount1txt.Location = New System.Drawing.Point(183, 65)
        Me.CheckingAccount1txt.Name = "CheckingAccount1txt"
        Me.CheckingAccount1txt.Size = New System.Drawing.Size(162, 24)
        Me.CheckingAccount1txt.TabIndex = 8
        Me.CheckingAccount1txt.Text = "$0.00"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(14, 224)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(121, 18)
        Me.Label59.TabIndex = 7
        Me.Label59.Text = "Other real estate:"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(14, 198)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(142, 18)
        Me.Label58.TabIndex = 6
        Me.Label58.Text = "Other cash on hand:"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(14, 171)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(96, 18)
        Me.Label57.TabIndex = 5
        Me.Label57.Text = "Stock/bonds:"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(14, 144)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(42, 18)
        Me.Label33.TabIndex = 4
        Me.Label33.Text = "Cd's:"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(14, 120)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(155, 18)
        Me.Label32.TabIndex = 3
        Me.Label32.Text = "Saving/money market:"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(14, 93)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(131, 18)
        Me.Label31.TabIndex = 2
        Me.Label31.Text = "Checking account:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(14, 68)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(131, 18)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Checking account:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(213, 25)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(129, 18)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Household Assets"
        '
        'KeyCheck
        '
        Me.KeyCheck.BackgroundImage = My.Resources.Resources.whiteboard_blank
        Me.KeyCheck.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.KeyCheck.Controls.Add(Me.Button2)
        Me.KeyCheck.Controls.Add(Me.Label162)
        Me.KeyCheck.Controls.Add(Me.Label161)
        Me.KeyCheck.Controls.Add(Me.Button1)
        Me.KeyCheck.Controls.Add(Me.PictureBox3)
        Me.KeyCheck.Controls.Add(Me.PictureBox1)
        Me.KeyCheck.Controls.Add(Me.KeyRegBtn)
        Me.KeyCheck.Controls.Add(Me.Label160)
        Me.KeyCheck.Controls.Add(Me.KeyString)
        Me.KeyCheck.Location = New System.Drawing.Point(1, 0)
        Me.KeyCheck.Name = "KeyCheck"
        Me.KeyCheck.Size = New System.Drawing.Size(1043, 709)
        Me.KeyCheck.TabIndex = 70
        '
        'Button2
        '
        Me.Button2.BackgroundImage = My.Resources.Resources.GUI_125
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Location = New System.Drawing.Point(560, 594)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(72, 41)
        Me.Button2.TabIndex = 8
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.BackColor = System.Drawing.SystemColors.Control
        Me.Label162.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.Location = New System.Drawing.Point(717, 603)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(259, 20)
        Me.Label162.TabIndex = 7
        Me.Label162.Text = "*Internet access required to access"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.BackColor = System.Drawing.SystemColors.Control
        Me.Label161.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(710, 539)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(75, 24)
        Me.Label161.TabIndex = 6
        Me.Label161.Text = "$197.00"
        '
        'Button1
        '
        Me.Button1.BackgroundImage = My.Resources.Resources.bigstock_Buy_Now_Orange_5260829
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Location = New System.Drawing.Point(519, 525)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(161, 56)
        Me.Button1.TabIndex = 5
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = CType(resources.GetObject("PictureBox3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(519, 89)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(457, 390)
        Me.PictureBox3.TabIndex = 4
        Me.PictureBox3.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(36, 37)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(470, 575)
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'KeyRegBtn
        '
        Me.KeyRegBtn.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.KeyRegBtn.BackgroundImage = My.Resources.Resources.bigstock_submit_button_796976
        Me.KeyRegBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.KeyRegBtn.Location = New System.Drawing.Point(815, 525)
        Me.KeyRegBtn.Name = "KeyRegBtn"
        Me.KeyRegBtn.Size = New System.Drawing.Size(161, 56)
        Me.KeyRegBtn.TabIndex = 2
        Me.KeyRegBtn.UseVisualStyleBackColor = False
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.BackColor = System.Drawing.SystemColors.Control
        Me.Label160.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(516, 493)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(123, 16)
        Me.Label160.TabIndex = 1
        Me.Label160.Text = "Enter Serial Key:"
        '
        'KeyString
        '
        Me.KeyString.BackColor = System.Drawing.SystemColors.Info
        Me.KeyString.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyString.Location = New System.Drawing.Point(676, 490)
        Me.KeyString.Name = "KeyString"
        Me.KeyString.Size = New System.Drawing.Size(300, 22)
        Me.KeyString.TabIndex = 0
        Me.KeyString.Text = "Enter Your Key Here"
        '
        'Page13
        '
        Me.Page13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Page13.Controls.Add(Me.Harshiptxt)
        Me.Page13.Controls.Add(Me.HardshipTipBox)
        Me.Page13.Controls.Add(Me.Charlbl)
        Me.Page13.Controls.Add(Me.Hardshiplbl)
        Me.Page13.Controls.Add(Me.HardshipTips)
        Me.Page13.Controls.Add(Me.HardshipQuestion)
        Me.Page13.Location = New System.Drawing.Point(520, 48)
        Me.Page13.Name = "Page13"
        Me.Page13.Size = New System.Drawing.Size(510, 549)
        Me.Page13.TabIndex = 5
        '
        'Harshiptxt
        '
        Me.Harshiptxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Harshiptxt.Location = New System.Drawing.Point(14, 359)
        Me.Harshiptxt.Multiline = True
        Me.Harshiptxt.Name = "Harshiptxt"
        Me.Harshiptxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Harshiptxt.Size = New System.Drawing.Size(483, 141)
        Me.Harshiptxt.TabIndex = 13
        '
        'HardshipTipBox
        '
        Me.HardshipTipBox.Font = New System.Drawing.Font("Segoe Print", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HardshipTipBox.Location = New System.Drawing.Point(14, 14)
        Me.HardshipTipBox.Name = "HardshipTipBox"
        Me.HardshipTipBox.ReadOnly = True
        Me.HardshipTipBox.Size = New System.Drawing.Size(483, 273)
        Me.HardshipTipBox.TabIndex = 1
        Me.HardshipTipBox.Text = resources.GetString("HardshipTipBox.Text")
        '
        'Charlbl
        '
        Me.Charlbl.AutoSize = True
        Me.Charlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Charlbl.Location = New System.Drawing.Point(404, 517)
        Me.Charlbl.Name = "Charlbl"
        Me.Charlbl.Size = New System.Drawing.Size(67, 18)
        Me.Charlbl.TabIndex = 17
        Me.Charlbl.Text = "Label137"
        '
        'Hardshiplbl
        '
        Me.Hardshiplbl.AutoSize = True
        Me.Hardshiplbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hardshiplbl.Location = New System.Drawing.Point(115, 332)
        Me.Hardshiplbl.Name = "Hardshiplbl"
        Me.Hardshiplbl.Size = New System.Drawing.Size(276, 18)
        Me.Hardshiplbl.TabIndex = 12
        Me.Hardshiplbl.Text = "Explain why you want to keep your home"
        '
        'HardshipTips
        '
        Me.HardshipTips.BackgroundImage = My.Resources.Resources.whiteboard_blank
        Me.HardshipTips.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HardshipTips.Location = New System.Drawing.Point(0, 1)
        Me.HardshipTips.Name = "HardshipTips"
        Me.HardshipTips.Size = New System.Drawing.Size(510, 311)
        Me.HardshipTips.TabIndex = 11
        Me.HardshipTips.TabStop = False
        '
        'HardshipQuestion
        '
        Me.HardshipQuestion.Controls.Add(Me.GroupBox4)
        Me.HardshipQuestion.Location = New System.Drawing.Point(0, 311)
        Me.HardshipQuestion.Name = "HardshipQuestion"
        Me.HardshipQuestion.Size = New System.Drawing.Size(510, 238)
        Me.HardshipQuestion.TabIndex = 18
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.HardshipNo)
        Me.GroupBox4.Controls.Add(Me.HardshipYes)
        Me.GroupBox4.Location = New System.Drawing.Point(14, 30)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(483, 48)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Would you like help writing your hardship letter?"
        '
        'HardshipNo
        '
        Me.HardshipNo.AutoSize = True
        Me.HardshipNo.Checked = True
        Me.HardshipNo.Location = New System.Drawing.Point(158, 21)
        Me.HardshipNo.Name = "HardshipNo"
        Me.HardshipNo.Size = New System.Drawing.Size(39, 17)
        Me.HardshipNo.TabIndex = 1
        Me.HardshipNo.TabStop = True
        Me.HardshipNo.Text = "No"
        Me.HardshipNo.UseVisualStyleBackColor = True
        '
        'HardshipYes
        '
        Me.HardshipYes.AutoSize = True
        Me.HardshipYes.Location = New System.Drawing.Point(56, 21)
        Me.HardshipYes.Name = "HardshipYes"
        Me.HardshipYes.Size = New System.Drawing.Size(43, 17)
        Me.HardshipYes.TabIndex = 0
        Me.HardshipYes.Text = "Yes"
        Me.HardshipYes.UseVisualStyleBackColor = True
        '
        'Page11
        '
        Me.Page11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Page11.Controls.Add(Me.Tiptxt2)
        Me.Page11.Controls.Add(Me.Savebtn2)
        Me.Page11.Controls.Add(Me.FinancialTipBox)
        Me.Page11.Controls.Add(Me.TraditionalBox)
        Me.Page11.Controls.Add(Me.MonthlyLiabilityBox)
        Me.Page11.Controls.Add(Me.Backbtn2)
        Me.Page11.Controls.Add(Me.Nextbtn2)
        Me.Page11.Controls.Add(Me.CoBorrowersFinalBox)
        Me.Page11.Controls.Add(Me.GroupBox16)
        Me.Page11.Controls.Add(Me.GroupBox12)
        Me.Page11.Controls.Add(Me.GroupBox13)
        Me.Page11.Controls.Add(Me.CashFlowBox)
        Me.Page11.Controls.Add(Me.HAMPStatusBox)
        Me.Page11.Controls.Add(Me.Label43)
        Me.Page11.Location = New System.Drawing.Point(1, 0)
        Me.Page11.Name = "Page11"
        Me.Page11.Size = New System.Drawing.Size(1046, 651)
        Me.Page11.TabIndex = 6
        Me.Page11.Visible = False
        '
        'Tiptxt2
        '
        Me.Tiptxt2.Font = New System.Drawing.Font("Segoe Print", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tiptxt2.Location = New System.Drawing.Point(527, 243)
        Me.Tiptxt2.Multiline = True
        Me.Tiptxt2.Name = "Tiptxt2"
        Me.Tiptxt2.Size = New System.Drawing.Size(497, 243)
        Me.Tiptxt2.TabIndex = 69
        Me.Tiptxt2.Visible = False
        '
        'Savebtn2
        '
        Me.Savebtn2.BackgroundImage = My.Resources.Resources.Save_Button
        Me.Savebtn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Savebtn2.Location = New System.Drawing.Point(955, 5)
        Me.Savebtn2.Name = "Savebtn2"
        Me.Savebtn2.Size = New System.Drawing.Size(75, 38)
        Me.Savebtn2.TabIndex = 68
        Me.Savebtn2.UseVisualStyleBackColor = True
        '
        'FinancialTipBox
        '
        Me.FinancialTipBox.BackgroundImage = My.Resources.Resources.whiteboard_blank
        Me.FinancialTipBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FinancialTipBox.Location = New System.Drawing.Point(512, 227)
        Me.FinancialTipBox.Name = "FinancialTipBox"
        Me.FinancialTipBox.Size = New System.Drawing.Size(525, 289)
        Me.FinancialTipBox.TabIndex = 67
        Me.FinancialTipBox.TabStop = False
        Me.FinancialTipBox.Visible = False
        '
        'TraditionalBox
        '
        Me.TraditionalBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TraditionalBox.Controls.Add(Me.Traditionaltxt)
        Me.TraditionalBox.Location = New System.Drawing.Point(511, 518)
        Me.TraditionalBox.Name = "TraditionalBox"
        Me.TraditionalBox.Size = New System.Drawing.Size(98, 52)
        Me.TraditionalBox.TabIndex = 5
        Me.TraditionalBox.TabStop = False
        Me.TraditionalBox.Text = "TRADITIONAL"
        '
        'Traditionaltxt
        '
        Me.Traditionaltxt.Location = New System.Drawing.Point(6, 19)
        Me.Traditionaltxt.Name = "Traditionaltxt"
        Me.Traditionaltxt.ReadOnly = True
        Me.Traditionaltxt.Size = New System.Drawing.Size(86, 20)
        Me.Traditionaltxt.TabIndex = 0
        '
        'MonthlyLiabilityBox
        '
        Me.MonthlyLiabilityBox.Controls.Add(Me.Label103)
        Me.MonthlyLiabilityBox.Controls.Add(Me.Finalautoins)
        Me.MonthlyLiabilityBox.Controls.Add(Me.SecondMortgageFinallbl)
        Me.MonthlyLiabilityBox.Controls.Add(Me.SecondMortgageFinaltxt)
        Me.MonthlyLiabilityBox.Controls.Add(Me.Label159)
        Me.MonthlyLiabilityBox.Controls.Add(Me.Label158)
        Me.MonthlyLiabilityBox.Controls.Add(Me.InsuranceFinaltxt)
        Me.MonthlyLiabilityBox.Controls.Add(Me.PropertyTaxFinaltxt)
        Me.MonthlyLiabilityBox.Controls.Add(Me.AssociationFinaltxt)
        Me.MonthlyLiabilityBox.Controls.Add(Me.Label157)
        Me.MonthlyLiabilityBox.Controls.Add(Me.MortgagePaymentFinal)
        Me.MonthlyLiabilityBox.Controls.Add(Me.Label156)
        Me.MonthlyLiabilityBox.Controls.Add(Me.OtherFinalExpense)
        Me.MonthlyLiabilityBox.Controls.Add(Me.Label155)
        Me.MonthlyLiabilityBox.Controls.Add(Me.AutoPaymentFinaltxt)
        Me.MonthlyLiabilityBox.Controls.Add(Me.Label61)
        Me.MonthlyLiabilityBox.Controls.Add(Me.Label62)
        Me.MonthlyLiabilityBox.Controls.Add(Me.Label63)
        Me.MonthlyLiabilityBox.Controls.Add(Me.Label66)
        Me.MonthlyLiabilityBox.Controls.Add(Me.CreditFinaltxt)
        Me.MonthlyLiabilityBox.Controls.Add(Me.SecuredDebtsFinaltxt)
        Me.MonthlyLiabilityBox.Controls.Add(Me.GasolineFinaltxt)
        Me.MonthlyLiabilityBox.Controls.Add(Me.ElectricityFinaltxt)
        Me.MonthlyLiabilityBox.Controls.Add(Me.Label67)
        Me.MonthlyLiabilityBox.Controls.Add(Me.Label68)
        Me.MonthlyLiabilityBox.Controls.Add(Me.Label69)
        Me.MonthlyLiabilityBox.Controls.Add(Me.Label70)
        Me.MonthlyLiabilityBox.Controls.Add(Me.NaturalGasFinaltxt)
        Me.MonthlyLiabilityBox.Controls.Add(Me.WaterFinaltxt)
        Me.MonthlyLiabilityBox.Controls.Add(Me.CellPhoneFinaltxt)
        Me.MonthlyLiabilityBox.Controls.Add(Me.BundleFinaltxt)
        Me.MonthlyLiabilityBox.Controls.Add(Me.GroceryFinaltxt)
        Me.MonthlyLiabilityBox.Controls.Add(Me.BundleFinallbl)
        Me.MonthlyLiabilityBox.Controls.Add(Me.ChildCareFinaltxt)
        Me.MonthlyLiabilityBox.Controls.Add(Me.InternetFinallbl)
        Me.MonthlyLiabilityBox.Controls.Add(Me.MedicationsFinaltxt)
        Me.MonthlyLiabilityBox.Controls.Add(Me.TelevisionFinallbl)
        Me.MonthlyLiabilityBox.Controls.Add(Me.LifeInsuranceFinaltxt)
        Me.MonthlyLiabilityBox.Controls.Add(Me.HomePhoneFinallbl)
        Me.MonthlyLiabilityBox.Controls.Add(Me.HealthInsuranceFinaltxt)
        Me.MonthlyLiabilityBox.Controls.Add(Me.InternetFinaltxt)
        Me.MonthlyLiabilityBox.Controls.Add(Me.Label79)
        Me.MonthlyLiabilityBox.Controls.Add(Me.HomePhoneFinaltxt)
        Me.MonthlyLiabilityBox.Controls.Add(Me.TelevisionFinaltxt)
        Me.MonthlyLiabilityBox.Controls.Add(Me.Label75)
        Me.MonthlyLiabilityBox.Controls.Add(Me.Label76)
        Me.MonthlyLiabilityBox.Controls.Add(Me.Label77)
        Me.MonthlyLiabilityBox.Controls.Add(Me.Label78)
        Me.MonthlyLiabilityBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthlyLiabilityBox.Location = New System.Drawing.Point(3, 42)
        Me.MonthlyLiabilityBox.Name = "MonthlyLiabilityBox"
        Me.MonthlyLiabilityBox.Size = New System.Drawing.Size(1034, 171)
        Me.MonthlyLiabilityBox.TabIndex = 60
        Me.MonthlyLiabilityBox.TabStop = False
        Me.MonthlyLiabilityBox.Text = "Monthly Liabilities"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(616, 139)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(110, 18)
        Me.Label103.TabIndex = 61
        Me.Label103.Text = "Auto insurance:"
        '
        'Finalautoins
        '
        Me.Finalautoins.Location = New System.Drawing.Point(736, 136)
        Me.Finalautoins.Name = "Finalautoins"
        Me.Finalautoins.Size = New System.Drawing.Size(83, 24)
        Me.Finalautoins.TabIndex = 60
        '
        'SecondMortgageFinallbl
        '
        Me.SecondMortgageFinallbl.AutoSize = True
        Me.SecondMortgageFinallbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondMortgageFinallbl.Location = New System.Drawing.Point(7, 139)
        Me.SecondMortgageFinallbl.Name = "SecondMortgageFinallbl"
        Me.SecondMortgageFinallbl.Size = New System.Drawing.Size(130, 18)
        Me.SecondMortgageFinallbl.TabIndex = 59
        Me.SecondMortgageFinallbl.Text = "Second mortgage:"
        '
        'SecondMortgageFinaltxt
        '
        Me.SecondMortgageFinaltxt.Location = New System.Drawing.Point(140, 136)
        Me.SecondMortgageFinaltxt.Name = "SecondMortgageFinaltxt"
        Me.SecondMortgageFinaltxt.Size = New System.Drawing.Size(83, 24)
        Me.SecondMortgageFinaltxt.TabIndex = 58
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(7, 113)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(121, 18)
        Me.Label159.TabIndex = 57
        Me.Label159.Text = "Home insurance:"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(7, 87)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(91, 18)
        Me.Label158.TabIndex = 56
        Me.Label158.Text = "Property tax:"
        '
        'InsuranceFinaltxt
        '
        Me.InsuranceFinaltxt.Location = New System.Drawing.Point(140, 110)
        Me.InsuranceFinaltxt.Name = "InsuranceFinaltxt"
        Me.InsuranceFinaltxt.Size = New System.Drawing.Size(83, 24)
        Me.InsuranceFinaltxt.TabIndex = 55
        '
        'PropertyTaxFinaltxt
        '
        Me.PropertyTaxFinaltxt.Location = New System.Drawing.Point(140, 84)
        Me.PropertyTaxFinaltxt.Name = "PropertyTaxFinaltxt"
        Me.PropertyTaxFinaltxt.Size = New System.Drawing.Size(83, 24)
        Me.PropertyTaxFinaltxt.TabIndex = 54
        '
        'AssociationFinaltxt
        '
        Me.AssociationFinaltxt.Location = New System.Drawing.Point(140, 58)
        Me.AssociationFinaltxt.Name = "AssociationFinaltxt"
        Me.AssociationFinaltxt.Size = New System.Drawing.Size(83, 24)
        Me.AssociationFinaltxt.TabIndex = 53
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(7, 61)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(113, 18)
        Me.Label157.TabIndex = 52
        Me.Label157.Text = "Association fee:"
        '
        'MortgagePaymentFinal
        '
        Me.MortgagePaymentFinal.Location = New System.Drawing.Point(140, 32)
        Me.MortgagePaymentFinal.Name = "MortgagePaymentFinal"
        Me.MortgagePaymentFinal.Size = New System.Drawing.Size(83, 24)
        Me.MortgagePaymentFinal.TabIndex = 51
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(7, 35)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(135, 18)
        Me.Label156.TabIndex = 50
        Me.Label156.Text = "Mortgage payment:"
        '
        'OtherFinalExpense
        '
        Me.OtherFinalExpense.Location = New System.Drawing.Point(523, 136)
        Me.OtherFinalExpense.Name = "OtherFinalExpense"
        Me.OtherFinalExpense.Size = New System.Drawing.Size(83, 24)
        Me.OtherFinalExpense.TabIndex = 49
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(425, 139)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(49, 18)
        Me.Label155.TabIndex = 48
        Me.Label155.Text = "Other:"
        '
        'AutoPaymentFinaltxt
        '
        Me.AutoPaymentFinaltxt.Location = New System.Drawing.Point(336, 32)
        Me.AutoPaymentFinaltxt.Name = "AutoPaymentFinaltxt"
        Me.AutoPaymentFinaltxt.Size = New System.Drawing.Size(83, 24)
        Me.AutoPaymentFinaltxt.TabIndex = 30
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(226, 35)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(110, 18)
        Me.Label61.TabIndex = 4
        Me.Label61.Text = "Auto payments:"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(226, 61)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(92, 18)
        Me.Label62.TabIndex = 5
        Me.Label62.Text = "Credit cards:"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(226, 87)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(107, 18)
        Me.Label63.TabIndex = 6
        Me.Label63.Text = "Secured debts:"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(226, 113)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(71, 18)
        Me.Label66.TabIndex = 8
        Me.Label66.Text = "Gasoline:"
        '
        'CreditFinaltxt
        '
        Me.CreditFinaltxt.Location = New System.Drawing.Point(336, 58)
        Me.CreditFinaltxt.Name = "CreditFinaltxt"
        Me.CreditFinaltxt.Size = New System.Drawing.Size(83, 24)
        Me.CreditFinaltxt.TabIndex = 31
        '
        'SecuredDebtsFinaltxt
        '
        Me.SecuredDebtsFinaltxt.Location = New System.Drawing.Point(336, 84)
        Me.SecuredDebtsFinaltxt.Name = "SecuredDebtsFinaltxt"
        Me.SecuredDebtsFinaltxt.Size = New System.Drawing.Size(83, 24)
        Me.SecuredDebtsFinaltxt.TabIndex = 32
        '
        'GasolineFinaltxt
        '
        Me.GasolineFinaltxt.Location = New System.Drawing.Point(336, 110)
        Me.GasolineFinaltxt.Name = "GasolineFinaltxt"
        Me.GasolineFinaltxt.Size = New System.Drawing.Size(83, 24)
        Me.GasolineFinaltxt.TabIndex = 34
        '
        'ElectricityFinaltxt
        '
        Me.ElectricityFinaltxt.Location = New System.Drawing.Point(523, 32)
        Me.ElectricityFinaltxt.Name = "ElectricityFinaltxt"
        Me.ElectricityFinaltxt.Size = New System.Drawing.Size(83, 24)
        Me.ElectricityFinaltxt.TabIndex = 35
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(425, 35)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(75, 18)
        Me.Label67.TabIndex = 9
        Me.Label67.Text = "Electricity:"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(425, 61)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(87, 18)
        Me.Label68.TabIndex = 10
        Me.Label68.Text = "Natural gas:"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(425, 87)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(98, 18)
        Me.Label69.TabIndex = 11
        Me.Label69.Text = "Water/Sewer:"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(425, 113)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(82, 18)
        Me.Label70.TabIndex = 12
        Me.Label70.Text = "Cell phone:"
        '
        'NaturalGasFinaltxt
        '
        Me.NaturalGasFinaltxt.Location = New System.Drawing.Point(523, 58)
        Me.NaturalGasFinaltxt.Name = "NaturalGasFinaltxt"
        Me.NaturalGasFinaltxt.Size = New System.Drawing.Size(83, 24)
        Me.NaturalGasFinaltxt.TabIndex = 36
        '
        'WaterFinaltxt
        '
        Me.WaterFinaltxt.Location = New System.Drawing.Point(523, 84)
        Me.WaterFinaltxt.Name = "WaterFinaltxt"
        Me.WaterFinaltxt.Size = New System.Drawing.Size(83, 24)
        Me.WaterFinaltxt.TabIndex = 37
        '
        'CellPhoneFinaltxt
        '
        Me.CellPhoneFinaltxt.Location = New System.Drawing.Point(523, 110)
        Me.CellPhoneFinaltxt.Name = "CellPhoneFinaltxt"
        Me.CellPhoneFinaltxt.Size = New System.Drawing.Size(83, 24)
        Me.CellPhoneFinaltxt.TabIndex = 38
        '
        'BundleFinaltxt
        '
        Me.BundleFinaltxt.Location = New System.Drawing.Point(941, 32)
        Me.BundleFinaltxt.Name = "BundleFinaltxt"
        Me.BundleFinaltxt.Size = New System.Drawing.Size(83, 24)
        Me.BundleFinaltxt.TabIndex = 39
        '
        'GroceryFinaltxt
        '
        Me.GroceryFinaltxt.Location = New System.Drawing.Point(941, 136)
        Me.GroceryFinaltxt.Name = "GroceryFinaltxt"
        Me.GroceryFinaltxt.Size = New System.Drawing.Size(83, 24)
        Me.GroceryFinaltxt.TabIndex = 47
        '
        'BundleFinallbl
        '
        Me.BundleFinallbl.AutoSize = True
        Me.BundleFinallbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BundleFinallbl.Location = New System.Drawing.Point(821, 35)
        Me.BundleFinallbl.Name = "BundleFinallbl"
        Me.BundleFinallbl.Size = New System.Drawing.Size(117, 18)
        Me.BundleFinallbl.TabIndex = 13
        Me.BundleFinallbl.Text = "Bundle package:"
        '
        'ChildCareFinaltxt
        '
        Me.ChildCareFinaltxt.Location = New System.Drawing.Point(736, 110)
        Me.ChildCareFinaltxt.Name = "ChildCareFinaltxt"
        Me.ChildCareFinaltxt.Size = New System.Drawing.Size(83, 24)
        Me.ChildCareFinaltxt.TabIndex = 46
        '
        'InternetFinallbl
        '
        Me.InternetFinallbl.AutoSize = True
        Me.InternetFinallbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InternetFinallbl.Location = New System.Drawing.Point(821, 61)
        Me.InternetFinallbl.Name = "InternetFinallbl"
        Me.InternetFinallbl.Size = New System.Drawing.Size(60, 18)
        Me.InternetFinallbl.TabIndex = 14
        Me.InternetFinallbl.Text = "Internet:"
        '
        'MedicationsFinaltxt
        '
        Me.MedicationsFinaltxt.Location = New System.Drawing.Point(736, 84)
        Me.MedicationsFinaltxt.Name = "MedicationsFinaltxt"
        Me.MedicationsFinaltxt.Size = New System.Drawing.Size(83, 24)
        Me.MedicationsFinaltxt.TabIndex = 45
        '
        'TelevisionFinallbl
        '
        Me.TelevisionFinallbl.AutoSize = True
        Me.TelevisionFinallbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TelevisionFinallbl.Location = New System.Drawing.Point(821, 87)
        Me.TelevisionFinallbl.Name = "TelevisionFinallbl"
        Me.TelevisionFinallbl.Size = New System.Drawing.Size(78, 18)
        Me.TelevisionFinallbl.TabIndex = 15
        Me.TelevisionFinallbl.Text = "Television:"
        '
        'LifeInsuranceFinaltxt
        '
        Me.LifeInsuranceFinaltxt.Location = New System.Drawing.Point(736, 58)
        Me.LifeInsuranceFinaltxt.Name = "LifeInsuranceFinaltxt"
        Me.LifeInsuranceFinaltxt.Size = New System.Drawing.Size(83, 24)
        Me.LifeInsuranceFinaltxt.TabIndex = 44
        '
        'HomePhoneFinallbl
        '
        Me.HomePhoneFinallbl.AutoSize = True
        Me.HomePhoneFinallbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomePhoneFinallbl.Location = New System.Drawing.Point(821, 113)
        Me.HomePhoneFinallbl.Name = "HomePhoneFinallbl"
        Me.HomePhoneFinallbl.Size = New System.Drawing.Size(98, 18)
        Me.HomePhoneFinallbl.TabIndex = 16
        Me.HomePhoneFinallbl.Text = "Home phone:"
        '
        'HealthInsuranceFinaltxt
        '
        Me.HealthInsuranceFinaltxt.Location = New System.Drawing.Point(736, 32)
        Me.HealthInsuranceFinaltxt.Name = "HealthInsuranceFinaltxt"
        Me.HealthInsuranceFinaltxt.Size = New System.Drawing.Size(83, 24)
        Me.HealthInsuranceFinaltxt.TabIndex = 43
        '
        'InternetFinaltxt
        '
        Me.InternetFinaltxt.Location = New System.Drawing.Point(941, 58)
        Me.InternetFinaltxt.Name = "InternetFinaltxt"
        Me.InternetFinaltxt.Size = New System.Drawing.Size(83, 24)
        Me.InternetFinaltxt.TabIndex = 40
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(821, 139)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(78, 18)
        Me.Label79.TabIndex = 21
        Me.Label79.Text = "Groceries:"
        '
        'HomePhoneFinaltxt
        '
        Me.HomePhoneFinaltxt.Location = New System.Drawing.Point(941, 110)
        Me.HomePhoneFinaltxt.Name = "HomePhoneFinaltxt"
        Me.HomePhoneFinaltxt.Size = New System.Drawing.Size(83, 24)
        Me.HomePhoneFinaltxt.TabIndex = 42
        '
        'TelevisionFinaltxt
        '
        Me.TelevisionFinaltxt.Location = New System.Drawing.Point(941, 84)
        Me.TelevisionFinaltxt.Name = "TelevisionFinaltxt"
        Me.TelevisionFinaltxt.Size = New System.Drawing.Size(83, 24)
        Me.TelevisionFinaltxt.TabIndex = 41
        '
        'Label75
        '
        Me.Label75.AutoSize = True

    End Sub

End Class
