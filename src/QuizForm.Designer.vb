<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class QuizForm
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(QuizForm))
        Me.btnKlik9 = New System.Windows.Forms.Button
        Me.btnKlik10 = New System.Windows.Forms.Button
        Me.btnKlik8 = New System.Windows.Forms.Button
        Me.btnKlik7 = New System.Windows.Forms.Button
        Me.btnKlik5 = New System.Windows.Forms.Button
        Me.btnKlik6 = New System.Windows.Forms.Button
        Me.btnKlik4 = New System.Windows.Forms.Button
        Me.btnKlik3 = New System.Windows.Forms.Button
        Me.btnKlik2 = New System.Windows.Forms.Button
        Me.btnKlik1 = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.txtB = New System.Windows.Forms.TextBox
        Me.btnZatvori = New System.Windows.Forms.Button
        Me.btnPrethodni = New System.Windows.Forms.Button
        Me.btnNaredni = New System.Windows.Forms.Button
        Me.txtC = New System.Windows.Forms.TextBox
        Me.txtA = New System.Windows.Forms.TextBox
        Me.panelB = New System.Windows.Forms.Panel
        Me.btnB = New System.Windows.Forms.Button
        Me.panelC = New System.Windows.Forms.Panel
        Me.btnC = New System.Windows.Forms.Button
        Me.btnCheck = New System.Windows.Forms.Button
        Me.btnA = New System.Windows.Forms.Button
        Me.txtPitanje = New System.Windows.Forms.TextBox
        Me.SatVezba = New System.Windows.Forms.Timer(Me.components)
        Me.picSlika = New System.Windows.Forms.PictureBox
        Me.panelA = New System.Windows.Forms.Panel
        Me.lblBrBod = New System.Windows.Forms.Label
        Me.lblUkupno = New System.Windows.Forms.Label
        Me.lblProcNegativnih = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblCount = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblSatVezba = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblBrPit = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtZakon = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtKomentar = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.panelB.SuspendLayout()
        Me.panelC.SuspendLayout()
        CType(Me.picSlika, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelA.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnKlik9
        '
        Me.btnKlik9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKlik9.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik9.Location = New System.Drawing.Point(5, 161)
        Me.btnKlik9.Name = "btnKlik9"
        Me.btnKlik9.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik9.TabIndex = 146
        Me.btnKlik9.Text = "9"
        Me.btnKlik9.UseVisualStyleBackColor = True
        '
        'btnKlik10
        '
        Me.btnKlik10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKlik10.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik10.Location = New System.Drawing.Point(5, 180)
        Me.btnKlik10.Name = "btnKlik10"
        Me.btnKlik10.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik10.TabIndex = 145
        Me.btnKlik10.Text = "10"
        Me.btnKlik10.UseVisualStyleBackColor = True
        '
        'btnKlik8
        '
        Me.btnKlik8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKlik8.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik8.Location = New System.Drawing.Point(5, 142)
        Me.btnKlik8.Name = "btnKlik8"
        Me.btnKlik8.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik8.TabIndex = 144
        Me.btnKlik8.Text = "8"
        Me.btnKlik8.UseVisualStyleBackColor = True
        '
        'btnKlik7
        '
        Me.btnKlik7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKlik7.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik7.Location = New System.Drawing.Point(5, 123)
        Me.btnKlik7.Name = "btnKlik7"
        Me.btnKlik7.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik7.TabIndex = 143
        Me.btnKlik7.Text = "7"
        Me.btnKlik7.UseVisualStyleBackColor = True
        '
        'btnKlik5
        '
        Me.btnKlik5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKlik5.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik5.Location = New System.Drawing.Point(5, 85)
        Me.btnKlik5.Name = "btnKlik5"
        Me.btnKlik5.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik5.TabIndex = 142
        Me.btnKlik5.Text = "5"
        Me.btnKlik5.UseVisualStyleBackColor = True
        '
        'btnKlik6
        '
        Me.btnKlik6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKlik6.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik6.Location = New System.Drawing.Point(5, 104)
        Me.btnKlik6.Name = "btnKlik6"
        Me.btnKlik6.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik6.TabIndex = 141
        Me.btnKlik6.Text = "6"
        Me.btnKlik6.UseVisualStyleBackColor = True
        '
        'btnKlik4
        '
        Me.btnKlik4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKlik4.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik4.Location = New System.Drawing.Point(5, 66)
        Me.btnKlik4.Name = "btnKlik4"
        Me.btnKlik4.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik4.TabIndex = 140
        Me.btnKlik4.Text = "4"
        Me.btnKlik4.UseVisualStyleBackColor = True
        '
        'btnKlik3
        '
        Me.btnKlik3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKlik3.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik3.Location = New System.Drawing.Point(5, 47)
        Me.btnKlik3.Name = "btnKlik3"
        Me.btnKlik3.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik3.TabIndex = 139
        Me.btnKlik3.Text = "3"
        Me.btnKlik3.UseVisualStyleBackColor = True
        '
        'btnKlik2
        '
        Me.btnKlik2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKlik2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik2.Location = New System.Drawing.Point(5, 28)
        Me.btnKlik2.Name = "btnKlik2"
        Me.btnKlik2.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik2.TabIndex = 138
        Me.btnKlik2.Text = "2"
        Me.btnKlik2.UseVisualStyleBackColor = True
        '
        'btnKlik1
        '
        Me.btnKlik1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKlik1.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik1.Location = New System.Drawing.Point(5, 8)
        Me.btnKlik1.Name = "btnKlik1"
        Me.btnKlik1.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik1.TabIndex = 137
        Me.btnKlik1.Text = "1"
        Me.btnKlik1.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Panel3.Location = New System.Drawing.Point(2, 5)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(36, 732)
        Me.Panel3.TabIndex = 172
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
        'btnC
        '
        Me.btnC.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnC.Location = New System.Drawing.Point(10, 34)
        Me.btnC.Name = "btnC"
        Me.btnC.Size = New System.Drawing.Size(43, 43)
        Me.btnC.TabIndex = 21
        Me.btnC.UseVisualStyleBackColor = True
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
        'SatVezba
        '
        Me.SatVezba.Enabled = True
        Me.SatVezba.Interval = 1000
        '
        'picSlika
        '
        Me.picSlika.BackColor = System.Drawing.Color.Silver
        Me.picSlika.Location = New System.Drawing.Point(5, 3)
        Me.picSlika.Name = "picSlika"
        Me.picSlika.Size = New System.Drawing.Size(471, 372)
        Me.picSlika.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSlika.TabIndex = 0
        Me.picSlika.TabStop = False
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
        'lblBrBod
        '
        Me.lblBrBod.AutoSize = True
        Me.lblBrBod.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblBrBod.Location = New System.Drawing.Point(622, 10)
        Me.lblBrBod.Name = "lblBrBod"
        Me.lblBrBod.Size = New System.Drawing.Size(17, 17)
        Me.lblBrBod.TabIndex = 84
        Me.lblBrBod.Text = "0"
        '
        'lblUkupno
        '
        Me.lblUkupno.AutoSize = True
        Me.lblUkupno.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblUkupno.Location = New System.Drawing.Point(371, 10)
        Me.lblUkupno.Name = "lblUkupno"
        Me.lblUkupno.Size = New System.Drawing.Size(17, 17)
        Me.lblUkupno.TabIndex = 83
        Me.lblUkupno.Text = "0"
        '
        'lblProcNegativnih
        '
        Me.lblProcNegativnih.AutoSize = True
        Me.lblProcNegativnih.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblProcNegativnih.Location = New System.Drawing.Point(692, 10)
        Me.lblProcNegativnih.Name = "lblProcNegativnih"
        Me.lblProcNegativnih.Size = New System.Drawing.Size(17, 17)
        Me.lblProcNegativnih.TabIndex = 85
        Me.lblProcNegativnih.Text = "0"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.SkyBlue
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.picSlika)
        Me.Panel2.Location = New System.Drawing.Point(46, 56)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(482, 380)
        Me.Panel2.TabIndex = 132
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.btnCheck)
        Me.Panel1.Controls.Add(Me.btnZatvori)
        Me.Panel1.Controls.Add(Me.btnPrethodni)
        Me.Panel1.Controls.Add(Me.btnNaredni)
        Me.Panel1.Location = New System.Drawing.Point(38, 663)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(977, 74)
        Me.Panel1.TabIndex = 135
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.lblProcNegativnih)
        Me.Panel8.Controls.Add(Me.lblBrBod)
        Me.Panel8.Controls.Add(Me.lblUkupno)
        Me.Panel8.Controls.Add(Me.Label12)
        Me.Panel8.Controls.Add(Me.lblCount)
        Me.Panel8.Controls.Add(Me.Label2)
        Me.Panel8.Controls.Add(Me.Label3)
        Me.Panel8.Controls.Add(Me.lblSatVezba)
        Me.Panel8.Controls.Add(Me.Label1)
        Me.Panel8.Controls.Add(Me.lblBrPit)
        Me.Panel8.Controls.Add(Me.Label5)
        Me.Panel8.Location = New System.Drawing.Point(44, 4)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(943, 38)
        Me.Panel8.TabIndex = 136
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(350, 14)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(12, 13)
        Me.Label12.TabIndex = 82
        Me.Label12.Text = "/"
        '
        'lblCount
        '
        Me.lblCount.AutoSize = True
        Me.lblCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCount.Location = New System.Drawing.Point(324, 10)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(17, 17)
        Me.lblCount.TabIndex = 81
        Me.lblCount.Text = "0"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(254, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 16)
        Me.Label2.TabIndex = 79
        Me.Label2.Text = "Rešeno:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(483, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(133, 16)
        Me.Label3.TabIndex = 80
        Me.Label3.Text = "Negativnih poena:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.SkyBlue
        Me.GroupBox2.Controls.Add(Me.panelA)
        Me.GroupBox2.Controls.Add(Me.panelB)
        Me.GroupBox2.Controls.Add(Me.panelC)
        Me.GroupBox2.Location = New System.Drawing.Point(540, 238)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(450, 388)
        Me.GroupBox2.TabIndex = 134
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Odgovor"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.SkyBlue
        Me.GroupBox1.Controls.Add(Me.txtPitanje)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(540, 57)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(450, 175)
        Me.GroupBox1.TabIndex = 133
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Pitanje"
        '
        'txtZakon
        '
        Me.txtZakon.Location = New System.Drawing.Point(7, 96)
        Me.txtZakon.Multiline = True
        Me.txtZakon.Name = "txtZakon"
        Me.txtZakon.ReadOnly = True
        Me.txtZakon.Size = New System.Drawing.Size(470, 38)
        Me.txtZakon.TabIndex = 135
        Me.txtZakon.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(9, 79)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 13)
        Me.Label6.TabIndex = 133
        Me.Label6.Text = "Zakon"
        '
        'txtKomentar
        '
        Me.txtKomentar.Location = New System.Drawing.Point(7, 30)
        Me.txtKomentar.Multiline = True
        Me.txtKomentar.Name = "txtKomentar"
        Me.txtKomentar.ReadOnly = True
        Me.txtKomentar.Size = New System.Drawing.Size(470, 38)
        Me.txtKomentar.TabIndex = 134
        Me.txtKomentar.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtZakon)
        Me.GroupBox3.Controls.Add(Me.txtKomentar)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Location = New System.Drawing.Point(46, 477)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(482, 149)
        Me.GroupBox3.TabIndex = 173
        Me.GroupBox3.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 13)
        Me.Label4.TabIndex = 132
        Me.Label4.Text = "Komentar"
        '
        'QuizForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ClientSize = New System.Drawing.Size(1016, 741)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.btnKlik9)
        Me.Controls.Add(Me.btnKlik10)
        Me.Controls.Add(Me.btnKlik8)
        Me.Controls.Add(Me.btnKlik7)
        Me.Controls.Add(Me.btnKlik5)
        Me.Controls.Add(Me.btnKlik6)
        Me.Controls.Add(Me.btnKlik4)
        Me.Controls.Add(Me.btnKlik3)
        Me.Controls.Add(Me.btnKlik2)
        Me.Controls.Add(Me.btnKlik1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "QuizForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vežba (C-D)"
        Me.panelB.ResumeLayout(False)
        Me.panelB.PerformLayout()
        Me.panelC.ResumeLayout(False)
        Me.panelC.PerformLayout()
        CType(Me.picSlika, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelA.ResumeLayout(False)
        Me.panelA.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnKlik9 As System.Windows.Forms.Button
    Friend WithEvents btnKlik10 As System.Windows.Forms.Button
    Friend WithEvents btnKlik8 As System.Windows.Forms.Button
    Friend WithEvents btnKlik7 As System.Windows.Forms.Button
    Friend WithEvents btnKlik5 As System.Windows.Forms.Button
    Friend WithEvents btnKlik6 As System.Windows.Forms.Button
    Friend WithEvents btnKlik4 As System.Windows.Forms.Button
    Friend WithEvents btnKlik3 As System.Windows.Forms.Button
    Friend WithEvents btnKlik2 As System.Windows.Forms.Button
    Friend WithEvents btnKlik1 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents txtB As System.Windows.Forms.TextBox
    Friend WithEvents btnZatvori As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnPrethodni As System.Windows.Forms.Button
    Friend WithEvents btnNaredni As System.Windows.Forms.Button
    Friend WithEvents txtC As System.Windows.Forms.TextBox
    Friend WithEvents txtA As System.Windows.Forms.TextBox
    Friend WithEvents panelB As System.Windows.Forms.Panel
    Friend WithEvents btnB As System.Windows.Forms.Button
    Friend WithEvents panelC As System.Windows.Forms.Panel
    Friend WithEvents btnC As System.Windows.Forms.Button
    Friend WithEvents btnCheck As System.Windows.Forms.Button
    Friend WithEvents btnA As System.Windows.Forms.Button
    Friend WithEvents txtPitanje As System.Windows.Forms.TextBox
    Friend WithEvents SatVezba As System.Windows.Forms.Timer
    Friend WithEvents picSlika As System.Windows.Forms.PictureBox
    Friend WithEvents panelA As System.Windows.Forms.Panel
    Friend WithEvents lblBrBod As System.Windows.Forms.Label
    Friend WithEvents lblUkupno As System.Windows.Forms.Label
    Friend WithEvents lblProcNegativnih As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblCount As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblSatVezba As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblBrPit As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtZakon As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtKomentar As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
