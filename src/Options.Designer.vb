<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Options
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.gad = New System.Windows.Forms.CheckBox()
        Me.dpp = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dpppd = New System.Windows.Forms.CheckBox()
        Me.vp = New System.Windows.Forms.RadioButton()
        Me.vc = New System.Windows.Forms.RadioButton()
        Me.typevision = New System.Windows.Forms.Label()
        Me.amortissement = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.antialiasing = New System.Windows.Forms.NumericUpDown()
        Me.rp = New System.Windows.Forms.CheckBox()
        Me.mhd = New System.Windows.Forms.CheckBox()
        Me.dalea = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.laut = New System.Windows.Forms.CheckBox()
        Me.haut = New System.Windows.Forms.CheckBox()
        Me.li = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.hi = New System.Windows.Forms.TextBox()
        Me.okb = New System.Windows.Forms.Button()
        CType(Me.amortissement, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.antialiasing, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gad
        '
        Me.gad.AutoSize = True
        Me.gad.Location = New System.Drawing.Point(14, 9)
        Me.gad.Name = "gad"
        Me.gad.Size = New System.Drawing.Size(212, 17)
        Me.gad.TabIndex = 0
        Me.gad.Text = "Left ro right drawing mode (not advised)"
        Me.gad.UseVisualStyleBackColor = True
        '
        'dpp
        '
        Me.dpp.Location = New System.Drawing.Point(14, 50)
        Me.dpp.Name = "dpp"
        Me.dpp.Size = New System.Drawing.Size(61, 20)
        Me.dpp.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Initial pattern offset:"
        '
        'dpppd
        '
        Me.dpppd.AutoSize = True
        Me.dpppd.Location = New System.Drawing.Point(81, 52)
        Me.dpppd.Name = "dpppd"
        Me.dpppd.Size = New System.Drawing.Size(58, 17)
        Me.dpppd.TabIndex = 3
        Me.dpppd.Text = "default"
        Me.dpppd.UseVisualStyleBackColor = True
        '
        'vp
        '
        Me.vp.AutoSize = True
        Me.vp.Location = New System.Drawing.Point(15, 89)
        Me.vp.Name = "vp"
        Me.vp.Size = New System.Drawing.Size(59, 17)
        Me.vp.TabIndex = 4
        Me.vp.TabStop = True
        Me.vp.Text = "Parallel"
        Me.vp.UseVisualStyleBackColor = True
        '
        'vc
        '
        Me.vc.AutoSize = True
        Me.vc.Location = New System.Drawing.Point(15, 112)
        Me.vc.Name = "vc"
        Me.vc.Size = New System.Drawing.Size(63, 17)
        Me.vc.TabIndex = 5
        Me.vc.TabStop = True
        Me.vc.Text = "Crossed"
        Me.vc.UseVisualStyleBackColor = True
        '
        'typevision
        '
        Me.typevision.AutoSize = True
        Me.typevision.Location = New System.Drawing.Point(12, 73)
        Me.typevision.Name = "typevision"
        Me.typevision.Size = New System.Drawing.Size(43, 13)
        Me.typevision.TabIndex = 6
        Me.typevision.Text = "vision : "
        '
        'amortissement
        '
        Me.amortissement.Location = New System.Drawing.Point(15, 148)
        Me.amortissement.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.amortissement.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.amortissement.Name = "amortissement"
        Me.amortissement.Size = New System.Drawing.Size(47, 20)
        Me.amortissement.TabIndex = 7
        Me.amortissement.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 132)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(238, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Depth compression factor (reduces depth effect):"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 171)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Antialiasing : "
        '
        'antialiasing
        '
        Me.antialiasing.Location = New System.Drawing.Point(15, 187)
        Me.antialiasing.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.antialiasing.Name = "antialiasing"
        Me.antialiasing.Size = New System.Drawing.Size(48, 20)
        Me.antialiasing.TabIndex = 10
        Me.antialiasing.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'rp
        '
        Me.rp.AutoSize = True
        Me.rp.Checked = True
        Me.rp.CheckState = System.Windows.Forms.CheckState.Checked
        Me.rp.Location = New System.Drawing.Point(12, 213)
        Me.rp.Name = "rp"
        Me.rp.Size = New System.Drawing.Size(194, 17)
        Me.rp.TabIndex = 11
        Me.rp.Text = "Reproduce each pixel at max depth"
        Me.rp.UseVisualStyleBackColor = True
        '
        'mhd
        '
        Me.mhd.AutoSize = True
        Me.mhd.Location = New System.Drawing.Point(13, 238)
        Me.mhd.Name = "mhd"
        Me.mhd.Size = New System.Drawing.Size(211, 17)
        Me.mhd.TabIndex = 12
        Me.mhd.Text = "HD mode (requires special depth maps)"
        Me.mhd.UseVisualStyleBackColor = True
        '
        'dalea
        '
        Me.dalea.AutoSize = True
        Me.dalea.Location = New System.Drawing.Point(161, 52)
        Me.dalea.Name = "dalea"
        Me.dalea.Size = New System.Drawing.Size(61, 17)
        Me.dalea.TabIndex = 13
        Me.dalea.Text = "random"
        Me.dalea.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 267)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 13)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Image width:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(141, 267)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(68, 13)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Image height"
        '
        'laut
        '
        Me.laut.AutoSize = True
        Me.laut.Location = New System.Drawing.Point(12, 289)
        Me.laut.Name = "laut"
        Me.laut.Size = New System.Drawing.Size(72, 17)
        Me.laut.TabIndex = 16
        Me.laut.Text = "automatic"
        Me.laut.UseVisualStyleBackColor = True
        '
        'haut
        '
        Me.haut.AutoSize = True
        Me.haut.Location = New System.Drawing.Point(143, 289)
        Me.haut.Name = "haut"
        Me.haut.Size = New System.Drawing.Size(72, 17)
        Me.haut.TabIndex = 17
        Me.haut.Text = "automatic"
        Me.haut.UseVisualStyleBackColor = True
        '
        'li
        '
        Me.li.Location = New System.Drawing.Point(12, 312)
        Me.li.Name = "li"
        Me.li.Size = New System.Drawing.Size(68, 20)
        Me.li.TabIndex = 18
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(86, 315)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 13)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "pixels"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(217, 315)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(33, 13)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "pixels"
        '
        'hi
        '
        Me.hi.Location = New System.Drawing.Point(143, 312)
        Me.hi.Name = "hi"
        Me.hi.Size = New System.Drawing.Size(68, 20)
        Me.hi.TabIndex = 21
        '
        'okb
        '
        Me.okb.Location = New System.Drawing.Point(81, 343)
        Me.okb.Name = "okb"
        Me.okb.Size = New System.Drawing.Size(97, 26)
        Me.okb.TabIndex = 22
        Me.okb.Text = "OK"
        Me.okb.UseVisualStyleBackColor = True
        '
        'Options
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(264, 381)
        Me.ControlBox = False
        Me.Controls.Add(Me.okb)
        Me.Controls.Add(Me.hi)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.li)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.haut)
        Me.Controls.Add(Me.laut)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.dalea)
        Me.Controls.Add(Me.mhd)
        Me.Controls.Add(Me.rp)
        Me.Controls.Add(Me.antialiasing)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.amortissement)
        Me.Controls.Add(Me.typevision)
        Me.Controls.Add(Me.vc)
        Me.Controls.Add(Me.vp)
        Me.Controls.Add(Me.dpppd)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dpp)
        Me.Controls.Add(Me.gad)
        Me.Name = "Options"
        Me.Text = "Options"
        CType(Me.amortissement, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.antialiasing, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gad As System.Windows.Forms.CheckBox
    Friend WithEvents dpp As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dpppd As System.Windows.Forms.CheckBox
    Friend WithEvents vp As System.Windows.Forms.RadioButton
    Friend WithEvents vc As System.Windows.Forms.RadioButton
    Friend WithEvents typevision As System.Windows.Forms.Label
    Friend WithEvents amortissement As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents antialiasing As System.Windows.Forms.NumericUpDown
    Friend WithEvents rp As System.Windows.Forms.CheckBox
    Friend WithEvents mhd As System.Windows.Forms.CheckBox
    Friend WithEvents dalea As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents laut As System.Windows.Forms.CheckBox
    Friend WithEvents haut As System.Windows.Forms.CheckBox
    Friend WithEvents li As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents hi As System.Windows.Forms.TextBox
    Friend WithEvents okb As System.Windows.Forms.Button
End Class
