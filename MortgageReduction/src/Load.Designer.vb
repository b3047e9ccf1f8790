<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Load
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Load))
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.LoadCancel = New System.Windows.Forms.Button()
        Me.Loadbtn1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(0, -1)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(284, 264)
        Me.ListBox1.TabIndex = 0
        '
        'LoadCancel
        '
        Me.LoadCancel.BackgroundImage = My.Resources.Resources.cancel_static
        Me.LoadCancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LoadCancel.Location = New System.Drawing.Point(12, 271)
        Me.LoadCancel.Name = "LoadCancel"
        Me.LoadCancel.Size = New System.Drawing.Size(75, 31)
        Me.LoadCancel.TabIndex = 2
        Me.LoadCancel.UseVisualStyleBackColor = True
        '
        'Loadbtn1
        '
        Me.Loadbtn1.BackgroundImage = My.Resources.Resources.Load_Static
        Me.Loadbtn1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Loadbtn1.Location = New System.Drawing.Point(197, 271)
        Me.Loadbtn1.Name = "Loadbtn1"
        Me.Loadbtn1.Size = New System.Drawing.Size(75, 31)
        Me.Loadbtn1.TabIndex = 1
        Me.Loadbtn1.UseVisualStyleBackColor = True
        '
        'Load
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 306)
        Me.Controls.Add(Me.LoadCancel)
        Me.Controls.Add(Me.Loadbtn1)
        Me.Controls.Add(Me.ListBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Load"
        Me.Text = "Load"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Loadbtn1 As System.Windows.Forms.Button
    Friend WithEvents LoadCancel As System.Windows.Forms.Button
End Class
