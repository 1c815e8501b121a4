<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DStereo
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
        Me.img = New System.Windows.Forms.PictureBox()
        Me.charger_map = New System.Windows.Forms.Button()
        Me.optionsb = New System.Windows.Forms.Button()
        Me.openfile = New System.Windows.Forms.OpenFileDialog()
        Me.generer = New System.Windows.Forms.Button()
        Me.savefile = New System.Windows.Forms.SaveFileDialog()
        Me.enregistrer = New System.Windows.Forms.Button()
        Me.panneau = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.alea = New System.Windows.Forms.Label()
        Me.pp = New System.Windows.Forms.PictureBox()
        Me.creer_motif = New System.Windows.Forms.Button()
        Me.charger_motif = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.pwait = New System.Windows.Forms.Label()
        Me.cancelb = New System.Windows.Forms.Button()
        Me.proc_dstereo = New System.Diagnostics.Process()
        CType(Me.img, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panneau.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.pp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'img
        '
        Me.img.Location = New System.Drawing.Point(5, 21)
        Me.img.Name = "img"
        Me.img.Size = New System.Drawing.Size(192, 137)
        Me.img.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img.TabIndex = 0
        Me.img.TabStop = False
        '
        'charger_map
        '
        Me.charger_map.Location = New System.Drawing.Point(40, 162)
        Me.charger_map.Name = "charger_map"
        Me.charger_map.Size = New System.Drawing.Size(124, 27)
        Me.charger_map.TabIndex = 2
        Me.charger_map.Text = "Load"
        Me.charger_map.UseVisualStyleBackColor = True
        '
        'optionsb
        '
        Me.optionsb.Location = New System.Drawing.Point(10, 214)
        Me.optionsb.Name = "optionsb"
        Me.optionsb.Size = New System.Drawing.Size(141, 41)
        Me.optionsb.TabIndex = 6
        Me.optionsb.Text = "Options..."
        Me.optionsb.UseVisualStyleBackColor = True
        '
        'openfile
        '
        Me.openfile.FileName = "OpenFileDialog1"
        '
        'generer
        '
        Me.generer.Location = New System.Drawing.Point(188, 215)
        Me.generer.Name = "generer"
        Me.generer.Size = New System.Drawing.Size(95, 41)
        Me.generer.TabIndex = 9
        Me.generer.Text = "Generate"
        Me.generer.UseVisualStyleBackColor = True
        '
        'enregistrer
        '
        Me.enregistrer.Location = New System.Drawing.Point(325, 211)
        Me.enregistrer.Name = "enregistrer"
        Me.enregistrer.Size = New System.Drawing.Size(91, 49)
        Me.enregistrer.TabIndex = 10
        Me.enregistrer.Text = "Save current" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "configuration"
        Me.enregistrer.UseVisualStyleBackColor = True
        '
        'panneau
        '
        Me.panneau.Controls.Add(Me.optionsb)
        Me.panneau.Controls.Add(Me.enregistrer)
        Me.panneau.Controls.Add(Me.GroupBox2)
        Me.panneau.Controls.Add(Me.generer)
        Me.panneau.Controls.Add(Me.GroupBox1)
        Me.panneau.Location = New System.Drawing.Point(4, 4)
        Me.panneau.Name = "panneau"
        Me.panneau.Size = New System.Drawing.Size(429, 264)
        Me.panneau.TabIndex = 13
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.alea)
        Me.GroupBox2.Controls.Add(Me.pp)
        Me.GroupBox2.Controls.Add(Me.creer_motif)
        Me.GroupBox2.Controls.Add(Me.charger_motif)
        Me.GroupBox2.Location = New System.Drawing.Point(214, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(208, 197)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Pattern"
        '
        'alea
        '
        Me.alea.AutoSize = True
        Me.alea.Location = New System.Drawing.Point(49, 79)
        Me.alea.Name = "alea"
        Me.alea.Size = New System.Drawing.Size(93, 13)
        Me.alea.TabIndex = 6
        Me.alea.Text = "Randomly created"
        '
        'pp
        '
        Me.pp.Location = New System.Drawing.Point(6, 21)
        Me.pp.Name = "pp"
        Me.pp.Size = New System.Drawing.Size(192, 137)
        Me.pp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pp.TabIndex = 3
        Me.pp.TabStop = False
        '
        'creer_motif
        '
        Me.creer_motif.Location = New System.Drawing.Point(88, 164)
        Me.creer_motif.Name = "creer_motif"
        Me.creer_motif.Size = New System.Drawing.Size(114, 27)
        Me.creer_motif.TabIndex = 5
        Me.creer_motif.Text = "Create randomly"
        Me.creer_motif.UseVisualStyleBackColor = True
        '
        'charger_motif
        '
        Me.charger_motif.Location = New System.Drawing.Point(6, 164)
        Me.charger_motif.Name = "charger_motif"
        Me.charger_motif.Size = New System.Drawing.Size(72, 27)
        Me.charger_motif.TabIndex = 4
        Me.charger_motif.Text = "Load"
        Me.charger_motif.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.pwait)
        Me.GroupBox1.Controls.Add(Me.cancelb)
        Me.GroupBox1.Controls.Add(Me.charger_map)
        Me.GroupBox1.Controls.Add(Me.img)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(205, 197)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Depth Map"
        '
        'pwait
        '
        Me.pwait.AutoSize = True
        Me.pwait.Location = New System.Drawing.Point(144, 51)
        Me.pwait.Name = "pwait"
        Me.pwait.Size = New System.Drawing.Size(172, 13)
        Me.pwait.TabIndex = 3
        Me.pwait.Text = "Please wait until drawing is finished"
        Me.pwait.Visible = False
        '
        'cancelb
        '
        Me.cancelb.Location = New System.Drawing.Point(162, 88)
        Me.cancelb.Name = "cancelb"
        Me.cancelb.Size = New System.Drawing.Size(117, 49)
        Me.cancelb.TabIndex = 3
        Me.cancelb.Text = "Cancel"
        Me.cancelb.UseVisualStyleBackColor = True
        Me.cancelb.Visible = False
        '
        'proc_dstereo
        '
        Me.proc_dstereo.EnableRaisingEvents = True
        Me.proc_dstereo.StartInfo.Domain = ""
        Me.proc_dstereo.StartInfo.LoadUserProfile = False
        Me.proc_dstereo.StartInfo.Password = Nothing
        Me.proc_dstereo.StartInfo.StandardErrorEncoding = Nothing
        Me.proc_dstereo.StartInfo.StandardOutputEncoding = Nothing
        Me.proc_dstereo.StartInfo.UserName = ""
        Me.proc_dstereo.SynchronizingObject = Me
        '
        'DStereo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(437, 271)
        Me.Controls.Add(Me.panneau)
        Me.Name = "DStereo"
        Me.Text = "DStereo"
        CType(Me.img, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panneau.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.pp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents img As System.Windows.Forms.PictureBox
    Friend WithEvents charger_map As System.Windows.Forms.Button
    Friend WithEvents optionsb As System.Windows.Forms.Button
    Friend WithEvents openfile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents generer As System.Windows.Forms.Button
    Friend WithEvents savefile As System.Windows.Forms.SaveFileDialog
    Friend WithEvents enregistrer As System.Windows.Forms.Button
    Friend WithEvents panneau As System.Windows.Forms.Panel
    Friend WithEvents proc_dstereo As System.Diagnostics.Process
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents creer_motif As System.Windows.Forms.Button
    Friend WithEvents pp As System.Windows.Forms.PictureBox
    Friend WithEvents charger_motif As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents alea As System.Windows.Forms.Label
    Friend WithEvents pwait As System.Windows.Forms.Label
    Friend WithEvents cancelb As System.Windows.Forms.Button

End Class
