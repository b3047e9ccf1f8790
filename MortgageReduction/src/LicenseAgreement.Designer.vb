<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LicenseAgreement
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LicenseAgreement))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Agreechk = New System.Windows.Forms.RadioButton()
        Me.DoNotAgreechk = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Runbtn = New System.Windows.Forms.Button()
        Me.Cancelbtn = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(12, 74)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(372, 195)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(319, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Please review the license terms and conditions before proceeding." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Agreechk)
        Me.Panel1.Controls.Add(Me.DoNotAgreechk)
        Me.Panel1.Location = New System.Drawing.Point(12, 287)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(372, 70)
        Me.Panel1.TabIndex = 2
        '
        'Agreechk
        '
        Me.Agreechk.AutoSize = True
        Me.Agreechk.Location = New System.Drawing.Point(3, 35)
        Me.Agreechk.Name = "Agreechk"
        Me.Agreechk.Size = New System.Drawing.Size(329, 17)
        Me.Agreechk.TabIndex = 1
        Me.Agreechk.Text = "I agree to the terms and conditions, and wish to run this program."
        Me.Agreechk.UseVisualStyleBackColor = True
        '
        'DoNotAgreechk
        '
        Me.DoNotAgreechk.AutoSize = True
        Me.DoNotAgreechk.Checked = True
        Me.DoNotAgreechk.Location = New System.Drawing.Point(3, 12)
        Me.DoNotAgreechk.Name = "DoNotAgreechk"
        Me.DoNotAgreechk.Size = New System.Drawing.Size(224, 17)
        Me.DoNotAgreechk.TabIndex = 0
        Me.DoNotAgreechk.TabStop = True
        Me.DoNotAgreechk.Text = "I do not agree to the terms and conditions."
        Me.DoNotAgreechk.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.Runbtn)
        Me.Panel2.Controls.Add(Me.Cancelbtn)
        Me.Panel2.Location = New System.Drawing.Point(12, 375)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(372, 61)
        Me.Panel2.TabIndex = 3
        '
        'Runbtn
        '
        Me.Runbtn.BackgroundImage = My.Resources.Resources.Run_Over
        Me.Runbtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Runbtn.Enabled = False
        Me.Runbtn.Location = New System.Drawing.Point(281, 11)
        Me.Runbtn.Name = "Runbtn"
        Me.Runbtn.Size = New System.Drawing.Size(88, 39)
        Me.Runbtn.TabIndex = 1
        Me.Runbtn.UseVisualStyleBackColor = True
        '
        'Cancelbtn
        '
        Me.Cancelbtn.BackgroundImage = My.Resources.Resources.Cancel_Over
        Me.Cancelbtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Cancelbtn.Location = New System.Drawing.Point(3, 11)
        Me.Cancelbtn.Name = "Cancelbtn"
        Me.Cancelbtn.Size = New System.Drawing.Size(88, 39)
        Me.Cancelbtn.TabIndex = 0
        Me.Cancelbtn.UseVisualStyleBackColor = True
        '
        'LicenseAgreement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(396, 452)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "LicenseAgreement"
        Me.Text = "LicenseAgreement"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Agreechk As System.Windows.Forms.RadioButton
    Friend WithEvents DoNotAgreechk As System.Windows.Forms.RadioButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Runbtn As System.Windows.Forms.Button
    Friend WithEvents Cancelbtn As System.Windows.Forms.Button
End Class
