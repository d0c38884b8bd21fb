<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStringCompare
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
        Me.L1 = New System.Windows.Forms.Label()
        Me.L2 = New System.Windows.Forms.Label()
        Me.btnProcess = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.txtString1 = New System.Windows.Forms.TextBox()
        Me.txtString2 = New System.Windows.Forms.TextBox()
        Me.lblConvert1 = New System.Windows.Forms.Label()
        Me.lblConvert2 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'L1
        '
        Me.L1.AutoSize = True
        Me.L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1.Location = New System.Drawing.Point(36, 36)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(124, 24)
        Me.L1.TabIndex = 0
        Me.L1.Text = "Input String 1:"
        '
        'L2
        '
        Me.L2.AutoSize = True
        Me.L2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2.Location = New System.Drawing.Point(36, 81)
        Me.L2.Name = "L2"
        Me.L2.Size = New System.Drawing.Size(124, 24)
        Me.L2.TabIndex = 1
        Me.L2.Text = "Input String 2:"
        '
        'btnProcess
        '
        Me.btnProcess.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProcess.Location = New System.Drawing.Point(40, 140)
        Me.btnProcess.Name = "btnProcess"
        Me.btnProcess.Size = New System.Drawing.Size(111, 36)
        Me.btnProcess.TabIndex = 2
        Me.btnProcess.Text = "Process"
        Me.btnProcess.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.Location = New System.Drawing.Point(299, 140)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(111, 36)
        Me.btnClear.TabIndex = 3
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'txtString1
        '
        Me.txtString1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtString1.Location = New System.Drawing.Point(171, 36)
        Me.txtString1.Name = "txtString1"
        Me.txtString1.Size = New System.Drawing.Size(124, 29)
        Me.txtString1.TabIndex = 4
        '
        'txtString2
        '
        Me.txtString2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtString2.Location = New System.Drawing.Point(171, 78)
        Me.txtString2.Name = "txtString2"
        Me.txtString2.Size = New System.Drawing.Size(124, 29)
        Me.txtString2.TabIndex = 5
        '
        'lblConvert1
        '
        Me.lblConvert1.AutoSize = True
        Me.lblConvert1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConvert1.Location = New System.Drawing.Point(324, 36)
        Me.lblConvert1.Name = "lblConvert1"
        Me.lblConvert1.Size = New System.Drawing.Size(66, 24)
        Me.lblConvert1.TabIndex = 6
        Me.lblConvert1.Text = "Label1"
        '
        'lblConvert2
        '
        Me.lblConvert2.AutoSize = True
        Me.lblConvert2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConvert2.Location = New System.Drawing.Point(324, 81)
        Me.lblConvert2.Name = "lblConvert2"
        Me.lblConvert2.Size = New System.Drawing.Size(66, 24)
        Me.lblConvert2.TabIndex = 7
        Me.lblConvert2.Text = "Label2"
        '
        'frmStringCompare
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(433, 207)
        Me.Controls.Add(Me.lblConvert2)
        Me.Controls.Add(Me.lblConvert1)
        Me.Controls.Add(Me.txtString2)
        Me.Controls.Add(Me.txtString1)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnProcess)
        Me.Controls.Add(Me.L2)
        Me.Controls.Add(Me.L1)
        Me.Name = "frmStringCompare"
        Me.Text = "Compare Two String"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents L1 As System.Windows.Forms.Label
    Friend WithEvents L2 As System.Windows.Forms.Label
    Friend WithEvents btnProcess As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents txtString1 As System.Windows.Forms.TextBox
    Friend WithEvents txtString2 As System.Windows.Forms.TextBox
    Friend WithEvents lblConvert1 As System.Windows.Forms.Label
    Friend WithEvents lblConvert2 As System.Windows.Forms.Label
End Class
