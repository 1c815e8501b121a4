<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class motif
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
        Me.rpitch = New System.Windows.Forms.NumericUpDown()
        Me.rmax = New System.Windows.Forms.NumericUpDown()
        Me.rmin = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.gpitch = New System.Windows.Forms.NumericUpDown()
        Me.gmax = New System.Windows.Forms.NumericUpDown()
        Me.gmin = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.bpitch = New System.Windows.Forms.NumericUpDown()
        Me.bmax = New System.Windows.Forms.NumericUpDown()
        Me.bmin = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ml = New System.Windows.Forms.TextBox()
        Me.mh = New System.Windows.Forms.TextBox()
        Me.okb = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        CType(Me.rpitch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rmax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rmin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.gpitch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gmax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gmin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.bpitch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bmax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bmin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rpitch)
        Me.GroupBox1.Controls.Add(Me.rmax)
        Me.GroupBox1.Controls.Add(Me.rmin)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(2, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(288, 60)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Red"
        '
        'rpitch
        '
        Me.rpitch.Location = New System.Drawing.Point(215, 34)
        Me.rpitch.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.rpitch.Name = "rpitch"
        Me.rpitch.Size = New System.Drawing.Size(63, 20)
        Me.rpitch.TabIndex = 5
        '
        'rmax
        '
        Me.rmax.Location = New System.Drawing.Point(111, 34)
        Me.rmax.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.rmax.Name = "rmax"
        Me.rmax.Size = New System.Drawing.Size(63, 20)
        Me.rmax.TabIndex = 4
        '
        'rmin
        '
        Me.rmin.Location = New System.Drawing.Point(16, 34)
        Me.rmin.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.rmin.Name = "rmin"
        Me.rmin.Size = New System.Drawing.Size(63, 20)
        Me.rmin.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(229, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "pitch"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(129, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(26, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "max"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(27, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(23, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "min"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.gpitch)
        Me.GroupBox2.Controls.Add(Me.gmax)
        Me.GroupBox2.Controls.Add(Me.gmin)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Location = New System.Drawing.Point(2, 72)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(288, 61)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "green"
        '
        'gpitch
        '
        Me.gpitch.Location = New System.Drawing.Point(215, 34)
        Me.gpitch.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.gpitch.Name = "gpitch"
        Me.gpitch.Size = New System.Drawing.Size(63, 20)
        Me.gpitch.TabIndex = 5
        '
        'gmax
        '
        Me.gmax.Location = New System.Drawing.Point(111, 34)
        Me.gmax.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.gmax.Name = "gmax"
        Me.gmax.Size = New System.Drawing.Size(63, 20)
        Me.gmax.TabIndex = 4
        '
        'gmin
        '
        Me.gmin.Location = New System.Drawing.Point(16, 34)
        Me.gmin.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.gmin.Name = "gmin"
        Me.gmin.Size = New System.Drawing.Size(63, 20)
        Me.gmin.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(229, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "pas"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(129, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(26, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "max"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(27, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(23, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "min"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.bpitch)
        Me.GroupBox3.Controls.Add(Me.bmax)
        Me.GroupBox3.Controls.Add(Me.bmin)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Location = New System.Drawing.Point(2, 139)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(288, 61)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "blue"
        '
        'bpitch
        '
        Me.bpitch.Location = New System.Drawing.Point(215, 34)
        Me.bpitch.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.bpitch.Name = "bpitch"
        Me.bpitch.Size = New System.Drawing.Size(63, 20)
        Me.bpitch.TabIndex = 5
        '
        'bmax
        '
        Me.bmax.Location = New System.Drawing.Point(111, 34)
        Me.bmax.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.bmax.Name = "bmax"
        Me.bmax.Size = New System.Drawing.Size(63, 20)
        Me.bmax.TabIndex = 4
        '
        'bmin
        '
        Me.bmin.Location = New System.Drawing.Point(16, 34)
        Me.bmin.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.bmin.Name = "bmin"
        Me.bmin.Size = New System.Drawing.Size(63, 20)
        Me.bmin.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(229, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(24, 13)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "pitch"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(129, 18)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(26, 13)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "max"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(27, 18)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(23, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "min"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(11, 207)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(43, 13)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "Width"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(152, 207)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 13)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "Height"
        '
        'ml
        '
        Me.ml.Location = New System.Drawing.Point(14, 223)
        Me.ml.Name = "mw"
        Me.ml.Size = New System.Drawing.Size(56, 20)
        Me.ml.TabIndex = 9
        Me.ml.Text = "250"
        '
        'mh
        '
        Me.mh.Location = New System.Drawing.Point(155, 223)
        Me.mh.Name = "mh"
        Me.mh.Size = New System.Drawing.Size(56, 20)
        Me.mh.TabIndex = 10
        Me.mh.Text = "500"
        '
        'okb
        '
        Me.okb.Location = New System.Drawing.Point(92, 256)
        Me.okb.Name = "okb"
        Me.okb.Size = New System.Drawing.Size(96, 31)
        Me.okb.TabIndex = 11
        Me.okb.Text = "OK"
        Me.okb.UseVisualStyleBackColor = True
        '
        'motif
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 299)
        Me.ControlBox = False
        Me.Controls.Add(Me.okb)
        Me.Controls.Add(Me.mh)
        Me.Controls.Add(Me.ml)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "motif"
        Me.Text = "pattern"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.rpitch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rmax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rmin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.gpitch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gmax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gmin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.bpitch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bmax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bmin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rpitch As System.Windows.Forms.NumericUpDown
    Friend WithEvents rmax As System.Windows.Forms.NumericUpDown
    Friend WithEvents rmin As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents gpitch As System.Windows.Forms.NumericUpDown
    Friend WithEvents gmax As System.Windows.Forms.NumericUpDown
    Friend WithEvents gmin As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents bpitch As System.Windows.Forms.NumericUpDown
    Friend WithEvents bmax As System.Windows.Forms.NumericUpDown
    Friend WithEvents bmin As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ml As System.Windows.Forms.TextBox
    Friend WithEvents mh As System.Windows.Forms.TextBox
    Friend WithEvents okb As System.Windows.Forms.Button
End Class
