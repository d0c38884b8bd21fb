<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMenuKantin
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
        Me.rbMieGoreng = New System.Windows.Forms.RadioButton()
        Me.rbNasiGoreng = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rbJus = New System.Windows.Forms.RadioButton()
        Me.rbEsTeh = New System.Windows.Forms.RadioButton()
        Me.rbTeh = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.cbkGula = New System.Windows.Forms.CheckBox()
        Me.cbkMataSapi = New System.Windows.Forms.CheckBox()
        Me.btnPesan = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbMieGoreng)
        Me.GroupBox1.Controls.Add(Me.rbNasiGoreng)
        Me.GroupBox1.Font = New System.Drawing.Font("Nirmala UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(19, 206)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(396, 147)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Makanan"
        '
        'rbMieGoreng
        '
        Me.rbMieGoreng.AutoSize = True
        Me.rbMieGoreng.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbMieGoreng.Location = New System.Drawing.Point(7, 86)
        Me.rbMieGoreng.Name = "rbMieGoreng"
        Me.rbMieGoreng.Size = New System.Drawing.Size(289, 33)
        Me.rbMieGoreng.TabIndex = 1
        Me.rbMieGoreng.TabStop = True
        Me.rbMieGoreng.Text = "Mie Goreng - Rp.15.000"
        Me.rbMieGoreng.UseVisualStyleBackColor = True
        '
        'rbNasiGoreng
        '
        Me.rbNasiGoreng.AutoSize = True
        Me.rbNasiGoreng.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbNasiGoreng.Location = New System.Drawing.Point(6, 47)
        Me.rbNasiGoreng.Name = "rbNasiGoreng"
        Me.rbNasiGoreng.Size = New System.Drawing.Size(298, 33)
        Me.rbNasiGoreng.TabIndex = 0
        Me.rbNasiGoreng.TabStop = True
        Me.rbNasiGoreng.Text = "Nasi Goreng - Rp.12.000"
        Me.rbNasiGoreng.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rbJus)
        Me.GroupBox2.Controls.Add(Me.rbEsTeh)
        Me.GroupBox2.Controls.Add(Me.rbTeh)
        Me.GroupBox2.Font = New System.Drawing.Font("Nirmala UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(19, 359)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(396, 166)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Minuman"
        '
        'rbJus
        '
        Me.rbJus.AutoSize = True
        Me.rbJus.Font = New System.Drawing.Font("Nirmala UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbJus.Location = New System.Drawing.Point(7, 124)
        Me.rbJus.Name = "rbJus"
        Me.rbJus.Size = New System.Drawing.Size(259, 36)
        Me.rbJus.TabIndex = 2
        Me.rbJus.TabStop = True
        Me.rbJus.Text = "Jus Jeruk - Rp.12.000"
        Me.rbJus.UseVisualStyleBackColor = True
        '
        'rbEsTeh
        '
        Me.rbEsTeh.AutoSize = True
        Me.rbEsTeh.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbEsTeh.Location = New System.Drawing.Point(7, 85)
        Me.rbEsTeh.Name = "rbEsTeh"
        Me.rbEsTeh.Size = New System.Drawing.Size(226, 33)
        Me.rbEsTeh.TabIndex = 1
        Me.rbEsTeh.TabStop = True
        Me.rbEsTeh.Text = "Es Teh - Rp.6.000"
        Me.rbEsTeh.UseVisualStyleBackColor = True
        '
        'rbTeh
        '
        Me.rbTeh.AutoSize = True
        Me.rbTeh.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbTeh.Location = New System.Drawing.Point(7, 38)
        Me.rbTeh.Name = "rbTeh"
        Me.rbTeh.Size = New System.Drawing.Size(192, 33)
        Me.rbTeh.TabIndex = 0
        Me.rbTeh.TabStop = True
        Me.rbTeh.Text = "Teh - Rp.5.000"
        Me.rbTeh.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cbkGula)
        Me.GroupBox3.Controls.Add(Me.cbkMataSapi)
        Me.GroupBox3.Font = New System.Drawing.Font("Nirmala UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(19, 531)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(396, 114)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Tambahan"
        '
        'cbkGula
        '
        Me.cbkGula.AutoSize = True
        Me.cbkGula.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbkGula.Location = New System.Drawing.Point(6, 77)
        Me.cbkGula.Name = "cbkGula"
        Me.cbkGula.Size = New System.Drawing.Size(250, 33)
        Me.cbkGula.TabIndex = 1
        Me.cbkGula.Text = "Gula Cair - Rp.3.000"
        Me.cbkGula.UseVisualStyleBackColor = True
        '
        'cbkMataSapi
        '
        Me.cbkMataSapi.AutoSize = True
        Me.cbkMataSapi.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbkMataSapi.Location = New System.Drawing.Point(6, 38)
        Me.cbkMataSapi.Name = "cbkMataSapi"
        Me.cbkMataSapi.Size = New System.Drawing.Size(320, 33)
        Me.cbkMataSapi.TabIndex = 0
        Me.cbkMataSapi.Text = "Telur Mata Sapi - Rp.5.000"
        Me.cbkMataSapi.UseVisualStyleBackColor = True
        '
        'btnPesan
        '
        Me.btnPesan.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPesan.Location = New System.Drawing.Point(431, 661)
        Me.btnPesan.Name = "btnPesan"
        Me.btnPesan.Size = New System.Drawing.Size(90, 34)
        Me.btnPesan.TabIndex = 3
        Me.btnPesan.Text = "Pesan"
        Me.btnPesan.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.Location = New System.Drawing.Point(540, 661)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(90, 34)
        Me.btnClear.TabIndex = 4
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Location = New System.Drawing.Point(647, 661)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 34)
        Me.btnClose.TabIndex = 5
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Image = My.Resources.Resources.Logo_SELTEVAN_300x300
        Me.PictureBox2.InitialImage = My.Resources.Resources.Logo_SELTEVAN_300x300
        Me.PictureBox2.Location = New System.Drawing.Point(19, 12)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(199, 188)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 7
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox1.Image = My.Resources.Resources.MenuKantin_copy
        Me.PictureBox1.Location = New System.Drawing.Point(743, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(480, 683)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 6
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 28.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(244, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(473, 59)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "KANTIN SELTEVAN"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Haettenschweiler", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(249, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(468, 84)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "SELAMAT DATANG"
        '
        'frmMenuKantin
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ClientSize = New System.Drawing.Size(1235, 717)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnPesan)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmMenuKantin"
        Me.Text = ".:: Menu Kantin ::."
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbMieGoreng As System.Windows.Forms.RadioButton
    Friend WithEvents rbNasiGoreng As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rbEsTeh As System.Windows.Forms.RadioButton
    Friend WithEvents rbTeh As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cbkGula As System.Windows.Forms.CheckBox
    Friend WithEvents cbkMataSapi As System.Windows.Forms.CheckBox
    Friend WithEvents btnPesan As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents rbJus As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
