<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTest2010
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTest2010))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.panelA = New System.Windows.Forms.Panel
        Me.txtA = New System.Windows.Forms.TextBox
        Me.btnA = New System.Windows.Forms.Button
        Me.panelB = New System.Windows.Forms.Panel
        Me.txtB = New System.Windows.Forms.TextBox
        Me.btnB = New System.Windows.Forms.Button
        Me.panelC = New System.Windows.Forms.Panel
        Me.txtC = New System.Windows.Forms.TextBox
        Me.btnC = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtPitanje = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.picSlika = New System.Windows.Forms.PictureBox
        Me.lblBrPit = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnCheck = New System.Windows.Forms.Button
        Me.btnZatvori = New System.Windows.Forms.Button
        Me.btnPrethodni = New System.Windows.Forms.Button
        Me.btnNaredni = New System.Windows.Forms.Button
        Me.lblSatVezba = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.SatVezba = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox2.SuspendLayout()
        Me.panelA.SuspendLayout()
        Me.panelB.SuspendLayout()
        Me.panelC.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.picSlika, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.SkyBlue
        Me.GroupBox2.Controls.Add(Me.panelA)
        Me.GroupBox2.Controls.Add(Me.panelB)
        Me.GroupBox2.Controls.Add(Me.panelC)
        Me.GroupBox2.Location = New System.Drawing.Point(540, 236)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(450, 388)
        Me.GroupBox2.TabIndex = 192
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Odgovor"
        '
        'panelA
        '
        Me.panelA.BackColor = System.Drawing.Color.Silver
        Me.panelA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelA.Controls.Add(Me.txtA)
        Me.panelA.Controls.Add(Me.btnA)
        Me.panelA.Location = New System.Drawing.Point(12, 19)
        Me.panelA.Name = "panelA"
        Me.panelA.Size = New System.Drawing.Size(431, 113)
        Me.panelA.TabIndex = 29
        '
        'txtA
        '
        Me.txtA.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtA.Enabled = False
        Me.txtA.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtA.Location = New System.Drawing.Point(59, 3)
        Me.txtA.Multiline = True
        Me.txtA.Name = "txtA"
        Me.txtA.ReadOnly = True
        Me.txtA.Size = New System.Drawing.Size(367, 105)
        Me.txtA.TabIndex = 0
        '
        'btnA
        '
        Me.btnA.BackColor = System.Drawing.Color.White
        Me.btnA.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnA.Location = New System.Drawing.Point(10, 34)
        Me.btnA.Name = "btnA"
        Me.btnA.Size = New System.Drawing.Size(43, 43)
        Me.btnA.TabIndex = 19
        Me.btnA.UseVisualStyleBackColor = False
        '
        'panelB
        '
        Me.panelB.BackColor = System.Drawing.Color.Silver
        Me.panelB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelB.Controls.Add(Me.txtB)
        Me.panelB.Controls.Add(Me.btnB)
        Me.panelB.Location = New System.Drawing.Point(12, 142)
        Me.panelB.Name = "panelB"
        Me.panelB.Size = New System.Drawing.Size(431, 113)
        Me.panelB.TabIndex = 30
        '
        'txtB
        '
        Me.txtB.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtB.Enabled = False
        Me.txtB.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtB.Location = New System.Drawing.Point(59, 3)
        Me.txtB.Multiline = True
        Me.txtB.Name = "txtB"
        Me.txtB.ReadOnly = True
        Me.txtB.Size = New System.Drawing.Size(367, 105)
        Me.txtB.TabIndex = 0
        '
        'btnB
        '
        Me.btnB.BackColor = System.Drawing.Color.White
        Me.btnB.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnB.Location = New System.Drawing.Point(10, 34)
        Me.btnB.Name = "btnB"
        Me.btnB.Size = New System.Drawing.Size(43, 43)
        Me.btnB.TabIndex = 20
        Me.btnB.UseVisualStyleBackColor = False
        '
        'panelC
        '
        Me.panelC.BackColor = System.Drawing.Color.Silver
        Me.panelC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelC.Controls.Add(Me.txtC)
        Me.panelC.Controls.Add(Me.btnC)
        Me.panelC.Location = New System.Drawing.Point(12, 266)
        Me.panelC.Name = "panelC"
        Me.panelC.Size = New System.Drawing.Size(431, 113)
        Me.panelC.TabIndex = 31
        '
        'txtC
        '
        Me.txtC.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtC.Enabled = False
        Me.txtC.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtC.Location = New System.Drawing.Point(59, 3)
        Me.txtC.Multiline = True
        Me.txtC.Name = "txtC"
        Me.txtC.ReadOnly = True
        Me.txtC.Size = New System.Drawing.Size(367, 105)
        Me.txtC.TabIndex = 0
        '
        'btnC
        '
        Me.btnC.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnC.Location = New System.Drawing.Point(10, 34)
        Me.btnC.Name = "btnC"
        Me.btnC.Size = New System.Drawing.Size(43, 43)
        Me.btnC.TabIndex = 21
        Me.btnC.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.SkyBlue
        Me.GroupBox1.Controls.Add(Me.txtPitanje)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(540, 55)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(450, 175)
        Me.GroupBox1.TabIndex = 191
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Pitanje"
        '
        'txtPitanje
        '
        Me.txtPitanje.BackColor = System.Drawing.Color.Silver
        Me.txtPitanje.Enabled = False
        Me.txtPitanje.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPitanje.Location = New System.Drawing.Point(13, 19)
        Me.txtPitanje.Multiline = True
        Me.txtPitanje.Name = "txtPitanje"
        Me.txtPitanje.ReadOnly = True
        Me.txtPitanje.Size = New System.Drawing.Size(429, 142)
        Me.txtPitanje.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.SkyBlue
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.picSlika)
        Me.Panel2.Location = New System.Drawing.Point(12, 55)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(508, 388)
        Me.Panel2.TabIndex = 190
        '
        'picSlika
        '
        Me.picSlika.BackColor = System.Drawing.Color.Silver
        Me.picSlika.Location = New System.Drawing.Point(4, 5)
        Me.picSlika.Name = "picSlika"
        Me.picSlika.Size = New System.Drawing.Size(498, 371)
        Me.picSlika.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSlika.TabIndex = 0
        Me.picSlika.TabStop = False
        '
        'lblBrPit
        '
        Me.lblBrPit.AutoSize = True
        Me.lblBrPit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblBrPit.Location = New System.Drawing.Point(85, 11)
        Me.lblBrPit.Name = "lblBrPit"
        Me.lblBrPit.Size = New System.Drawing.Size(17, 17)
        Me.lblBrPit.TabIndex = 42
        Me.lblBrPit.Text = "1"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(13, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 13)
        Me.Label5.TabIndex = 41
        Me.Label5.Text = "Pitanje br."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(831, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 17)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "Vreme"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.btnCheck)
        Me.Panel1.Controls.Add(Me.btnZatvori)
        Me.Panel1.Controls.Add(Me.btnPrethodni)
        Me.Panel1.Controls.Add(Me.btnNaredni)
        Me.Panel1.Location = New System.Drawing.Point(-2, 661)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1020, 78)
        Me.Panel1.TabIndex = 193
        '
        'btnCheck
        '
        Me.btnCheck.Image = CType(resources.GetObject("btnCheck.Image"), System.Drawing.Image)
        Me.btnCheck.Location = New System.Drawing.Point(513, 10)
        Me.btnCheck.Name = "btnCheck"
        Me.btnCheck.Size = New System.Drawing.Size(60, 50)
        Me.btnCheck.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.btnCheck, "Proveri")
        Me.btnCheck.UseVisualStyleBackColor = True
        '
        'btnZatvori
        '
        Me.btnZatvori.BackColor = System.Drawing.SystemColors.Control
        Me.btnZatvori.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnZatvori.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnZatvori.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnZatvori.Image = CType(resources.GetObject("btnZatvori.Image"), System.Drawing.Image)
        Me.btnZatvori.Location = New System.Drawing.Point(862, 10)
        Me.btnZatvori.Name = "btnZatvori"
        Me.btnZatvori.Size = New System.Drawing.Size(60, 50)
        Me.btnZatvori.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.btnZatvori, "Prekid testa")
        Me.btnZatvori.UseVisualStyleBackColor = False
        '
        'btnPrethodni
        '
        Me.btnPrethodni.BackColor = System.Drawing.SystemColors.Control
        Me.btnPrethodni.Image = CType(resources.GetObject("btnPrethodni.Image"), System.Drawing.Image)
        Me.btnPrethodni.Location = New System.Drawing.Point(638, 10)
        Me.btnPrethodni.Name = "btnPrethodni"
        Me.btnPrethodni.Size = New System.Drawing.Size(60, 50)
        Me.btnPrethodni.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.btnPrethodni, "Prethodno pitanje")
        Me.btnPrethodni.UseVisualStyleBackColor = False
        '
        'btnNaredni
        '
        Me.btnNaredni.BackColor = System.Drawing.SystemColors.Control
        Me.btnNaredni.Image = CType(resources.GetObject("btnNaredni.Image"), System.Drawing.Image)
        Me.btnNaredni.Location = New System.Drawing.Point(724, 10)
        Me.btnNaredni.Name = "btnNaredni"
        Me.btnNaredni.Size = New System.Drawing.Size(60, 50)
        Me.btnNaredni.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.btnNaredni, "Sledeće pitanje")
        Me.btnNaredni.UseVisualStyleBackColor = False
        '
        'lblSatVezba
        '
        Me.lblSatVezba.AutoSize = True
        Me.lblSatVezba.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSatVezba.ForeColor = System.Drawing.Color.Blue
        Me.lblSatVezba.Location = New System.Drawing.Point(884, 8)
        Me.lblSatVezba.Name = "lblSatVezba"
        Me.lblSatVezba.Size = New System.Drawing.Size(54, 20)
        Me.lblSatVezba.TabIndex = 40
        Me.lblSatVezba.Text = "00:00"
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.lblSatVezba)
        Me.Panel8.Controls.Add(Me.Label1)
        Me.Panel8.Controls.Add(Me.lblBrPit)
        Me.Panel8.Controls.Add(Me.Label5)
        Me.Panel8.Location = New System.Drawing.Point(12, 2)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(975, 38)
        Me.Panel8.TabIndex = 194
        '
        'SatVezba
        '
        Me.SatVezba.Enabled = True
        Me.SatVezba.Interval = 1000
        '
        'frmTest2010
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ClientSize = New System.Drawing.Size(1016, 741)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel8)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmTest2010"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Primer Test"
        Me.GroupBox2.ResumeLayout(False)
        Me.panelA.ResumeLayout(False)
        Me.panelA.PerformLayout()
        Me.panelB.ResumeLayout(False)
        Me.panelB.PerformLayout()
        Me.panelC.ResumeLayout(False)
        Me.panelC.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.picSlika, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents panelA As System.Windows.Forms.Panel
    Friend WithEvents txtA As System.Windows.Forms.TextBox
    Friend WithEvents btnA As System.Windows.Forms.Button
    Friend WithEvents panelB As System.Windows.Forms.Panel
    Friend WithEvents txtB As System.Windows.Forms.TextBox
    Friend WithEvents btnB As System.Windows.Forms.Button
    Friend WithEvents panelC As System.Windows.Forms.Panel
    Friend WithEvents txtC As System.Windows.Forms.TextBox
    Friend WithEvents btnC As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtPitanje As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents picSlika As System.Windows.Forms.PictureBox
    Friend WithEvents lblBrPit As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnCheck As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnZatvori As System.Windows.Forms.Button
    Friend WithEvents btnPrethodni As System.Windows.Forms.Button
    Friend WithEvents btnNaredni As System.Windows.Forms.Button
    Friend WithEvents lblSatVezba As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents SatVezba As System.Windows.Forms.Timer
End Class
