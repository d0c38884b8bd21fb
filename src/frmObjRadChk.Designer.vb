<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmObjRadChk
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rbCoffee = New System.Windows.Forms.RadioButton()
        Me.rbTea = New System.Windows.Forms.RadioButton()
        Me.rbSoftDrink = New System.Windows.Forms.RadioButton()
        Me.chkWhipped = New System.Windows.Forms.CheckBox()
        Me.chkMocha = New System.Windows.Forms.CheckBox()
        Me.chkAmaretto = New System.Windows.Forms.CheckBox()
        Me.btnProcess = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkAmaretto)
        Me.GroupBox1.Controls.Add(Me.chkMocha)
        Me.GroupBox1.Controls.Add(Me.chkWhipped)
        Me.GroupBox1.Location = New System.Drawing.Point(342, 43)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 100)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select Extras:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rbSoftDrink)
        Me.GroupBox2.Controls.Add(Me.rbTea)
        Me.GroupBox2.Controls.Add(Me.rbCoffee)
        Me.GroupBox2.Location = New System.Drawing.Point(40, 43)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(200, 100)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Select a Drink:"
        '
        'rbCoffee
        '
        Me.rbCoffee.AutoSize = True
        Me.rbCoffee.Location = New System.Drawing.Point(23, 20)
        Me.rbCoffee.Name = "rbCoffee"
        Me.rbCoffee.Size = New System.Drawing.Size(56, 17)
        Me.rbCoffee.TabIndex = 0
        Me.rbCoffee.TabStop = True
        Me.rbCoffee.Text = "Coffee"
        Me.rbCoffee.UseVisualStyleBackColor = True
        '
        'rbTea
        '
        Me.rbTea.AutoSize = True
        Me.rbTea.Location = New System.Drawing.Point(23, 44)
        Me.rbTea.Name = "rbTea"
        Me.rbTea.Size = New System.Drawing.Size(44, 17)
        Me.rbTea.TabIndex = 1
        Me.rbTea.TabStop = True
        Me.rbTea.Text = "Tea"
        Me.rbTea.UseVisualStyleBackColor = True
        '
        'rbSoftDrink
        '
        Me.rbSoftDrink.AutoSize = True
        Me.rbSoftDrink.Location = New System.Drawing.Point(23, 68)
        Me.rbSoftDrink.Name = "rbSoftDrink"
        Me.rbSoftDrink.Size = New System.Drawing.Size(67, 17)
        Me.rbSoftDrink.TabIndex = 2
        Me.rbSoftDrink.TabStop = True
        Me.rbSoftDrink.Text = "Softdrink"
        Me.rbSoftDrink.UseVisualStyleBackColor = True
        '
        'chkWhipped
        '
        Me.chkWhipped.AutoSize = True
        Me.chkWhipped.Location = New System.Drawing.Point(16, 20)
        Me.chkWhipped.Name = "chkWhipped"
        Me.chkWhipped.Size = New System.Drawing.Size(102, 17)
        Me.chkWhipped.TabIndex = 0
        Me.chkWhipped.Text = "Whipped Cream"
        Me.chkWhipped.UseVisualStyleBackColor = True
        '
        'chkMocha
        '
        Me.chkMocha.AutoSize = True
        Me.chkMocha.Location = New System.Drawing.Point(16, 44)
        Me.chkMocha.Name = "chkMocha"
        Me.chkMocha.Size = New System.Drawing.Size(59, 17)
        Me.chkMocha.TabIndex = 1
        Me.chkMocha.Text = "Mocha"
        Me.chkMocha.UseVisualStyleBackColor = True
        '
        'chkAmaretto
        '
        Me.chkAmaretto.AutoSize = True
        Me.chkAmaretto.Location = New System.Drawing.Point(16, 68)
        Me.chkAmaretto.Name = "chkAmaretto"
        Me.chkAmaretto.Size = New System.Drawing.Size(68, 17)
        Me.chkAmaretto.TabIndex = 2
        Me.chkAmaretto.Text = "Amaretto"
        Me.chkAmaretto.UseVisualStyleBackColor = True
        '
        'btnProcess
        '
        Me.btnProcess.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProcess.Location = New System.Drawing.Point(89, 198)
        Me.btnProcess.Name = "btnProcess"
        Me.btnProcess.Size = New System.Drawing.Size(107, 35)
        Me.btnProcess.TabIndex = 2
        Me.btnProcess.Text = "Process"
        Me.btnProcess.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(391, 198)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(107, 35)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmObjRadChk
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(589, 289)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnProcess)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmObjRadChk"
        Me.Text = "frmObjRadChk"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkAmaretto As System.Windows.Forms.CheckBox
    Friend WithEvents chkMocha As System.Windows.Forms.CheckBox
    Friend WithEvents chkWhipped As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rbSoftDrink As System.Windows.Forms.RadioButton
    Friend WithEvents rbTea As System.Windows.Forms.RadioButton
    Friend WithEvents rbCoffee As System.Windows.Forms.RadioButton
    Friend WithEvents btnProcess As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
