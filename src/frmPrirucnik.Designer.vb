<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrirucnik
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

    Friend WithEvents btnPojmovi As System.Windows.Forms.Button
    Friend WithEvents btnZOpasnost As System.Windows.Forms.Button
    Friend WithEvents btnZZabrane As System.Windows.Forms.Button
    Friend WithEvents btnZObavesti As System.Windows.Forms.Button
    Friend WithEvents btnZDopunske As System.Windows.Forms.Button
    Friend WithEvents btnPravila As System.Windows.Forms.Button
    Friend WithEvents btnPrva As System.Windows.Forms.Button
    Friend WithEvents btnUredjaji As System.Windows.Forms.Button
    Friend WithEvents btnLekcije As System.Windows.Forms.Button
    Friend WithEvents btnIzlaz As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents btnKolovoz As System.Windows.Forms.Button
    Friend WithEvents btnPolicajac As System.Windows.Forms.Button
    Friend WithEvents btnOprema As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents btnZakon As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents btnZSvetlosni As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnZatvori As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrirucnik))
        Me.btnZatvori = New System.Windows.Forms.Button
        Me.btnPojmovi = New System.Windows.Forms.Button
        Me.btnZOpasnost = New System.Windows.Forms.Button
        Me.btnZZabrane = New System.Windows.Forms.Button
        Me.btnZObavesti = New System.Windows.Forms.Button
        Me.btnZDopunske = New System.Windows.Forms.Button
        Me.btnPravila = New System.Windows.Forms.Button
        Me.btnPrva = New System.Windows.Forms.Button
        Me.btnUredjaji = New System.Windows.Forms.Button
        Me.btnLekcije = New System.Windows.Forms.Button
        Me.btnIzlaz = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.btnKolovoz = New System.Windows.Forms.Button
        Me.btnPolicajac = New System.Windows.Forms.Button
        Me.btnOprema = New System.Windows.Forms.Button
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.btnZakon = New System.Windows.Forms.Button
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.btnZSvetlosni = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'btnZatvori
        '
        Me.btnZatvori.BackColor = System.Drawing.SystemColors.Control
        Me.btnZatvori.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnZatvori.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnZatvori.Image = CType(resources.GetObject("btnZatvori.Image"), System.Drawing.Image)
        Me.btnZatvori.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnZatvori.Location = New System.Drawing.Point(800, 680)
        Me.btnZatvori.Name = "btnZatvori"
        Me.btnZatvori.Size = New System.Drawing.Size(75, 23)
        Me.btnZatvori.TabIndex = 0
        Me.btnZatvori.Text = "&Zatvori"
        Me.btnZatvori.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnZatvori.UseVisualStyleBackColor = False
        '
        'btnPojmovi
        '
        Me.btnPojmovi.Image = CType(resources.GetObject("btnPojmovi.Image"), System.Drawing.Image)
        Me.btnPojmovi.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPojmovi.Location = New System.Drawing.Point(82, 36)
        Me.btnPojmovi.Name = "btnPojmovi"
        Me.btnPojmovi.Size = New System.Drawing.Size(153, 25)
        Me.btnPojmovi.TabIndex = 0
        Me.btnPojmovi.Text = "&Osnovni pojmovi"
        Me.ToolTip1.SetToolTip(Me.btnPojmovi, "Osnovni pojmovi")
        Me.btnPojmovi.UseVisualStyleBackColor = True
        '
        'btnZOpasnost
        '
        Me.btnZOpasnost.Image = CType(resources.GetObject("btnZOpasnost.Image"), System.Drawing.Image)
        Me.btnZOpasnost.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnZOpasnost.Location = New System.Drawing.Point(302, 43)
        Me.btnZOpasnost.Name = "btnZOpasnost"
        Me.btnZOpasnost.Size = New System.Drawing.Size(153, 25)
        Me.btnZOpasnost.TabIndex = 6
        Me.btnZOpasnost.Text = "Znakovi &opasnosti"
        Me.ToolTip1.SetToolTip(Me.btnZOpasnost, "Znakovi opasnosti")
        Me.btnZOpasnost.UseVisualStyleBackColor = True
        '
        'btnZZabrane
        '
        Me.btnZZabrane.Image = CType(resources.GetObject("btnZZabrane.Image"), System.Drawing.Image)
        Me.btnZZabrane.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnZZabrane.Location = New System.Drawing.Point(302, 72)
        Me.btnZZabrane.Name = "btnZZabrane"
        Me.btnZZabrane.Size = New System.Drawing.Size(153, 25)
        Me.btnZZabrane.TabIndex = 7
        Me.btnZZabrane.Text = "Znakovi za&brane"
        Me.ToolTip1.SetToolTip(Me.btnZZabrane, "Znakovi zabrane, odnosno ograničenja, upozorenja")
        Me.btnZZabrane.UseVisualStyleBackColor = True
        '
        'btnZObavesti
        '
        Me.btnZObavesti.Image = CType(resources.GetObject("btnZObavesti.Image"), System.Drawing.Image)
        Me.btnZObavesti.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnZObavesti.Location = New System.Drawing.Point(302, 101)
        Me.btnZObavesti.Name = "btnZObavesti"
        Me.btnZObavesti.Size = New System.Drawing.Size(153, 25)
        Me.btnZObavesti.TabIndex = 8
        Me.btnZObavesti.Text = "Znako&vi obaveštenje"
        Me.ToolTip1.SetToolTip(Me.btnZObavesti, "Znakovi obaveštenja")
        Me.btnZObavesti.UseVisualStyleBackColor = True
        '
        'btnZDopunske
        '
        Me.btnZDopunske.Image = CType(resources.GetObject("btnZDopunske.Image"), System.Drawing.Image)
        Me.btnZDopunske.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnZDopunske.Location = New System.Drawing.Point(302, 130)
        Me.btnZDopunske.Name = "btnZDopunske"
        Me.btnZDopunske.Size = New System.Drawing.Size(153, 25)
        Me.btnZDopunske.TabIndex = 9
        Me.btnZDopunske.Text = "&Dopunske table"
        Me.ToolTip1.SetToolTip(Me.btnZDopunske, "Dopunske table")
        Me.btnZDopunske.UseVisualStyleBackColor = True
        '
        'btnPravila
        '
        Me.btnPravila.Image = CType(resources.GetObject("btnPravila.Image"), System.Drawing.Image)
        Me.btnPravila.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPravila.Location = New System.Drawing.Point(82, 97)
        Me.btnPravila.Name = "btnPravila"
        Me.btnPravila.Size = New System.Drawing.Size(153, 25)
        Me.btnPravila.TabIndex = 1
        Me.btnPravila.Text = "Pra&vila prvenstva"
        Me.ToolTip1.SetToolTip(Me.btnPravila, "Pravila prvenstva u saobraćaju")
        Me.btnPravila.UseVisualStyleBackColor = True
        '
        'btnPrva
        '
        Me.btnPrva.Image = CType(resources.GetObject("btnPrva.Image"), System.Drawing.Image)
        Me.btnPrva.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPrva.Location = New System.Drawing.Point(82, 154)
        Me.btnPrva.Name = "btnPrva"
        Me.btnPrva.Size = New System.Drawing.Size(153, 25)
        Me.btnPrva.TabIndex = 2
        Me.btnPrva.Text = "&Prva pomoć"
        Me.ToolTip1.SetToolTip(Me.btnPrva, "Prva pomoć")
        Me.btnPrva.UseVisualStyleBackColor = True
        '
        'btnUredjaji
        '
        Me.btnUredjaji.Image = CType(resources.GetObject("btnUredjaji.Image"), System.Drawing.Image)
        Me.btnUredjaji.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUredjaji.Location = New System.Drawing.Point(82, 213)
        Me.btnUredjaji.Name = "btnUredjaji"
        Me.btnUredjaji.Size = New System.Drawing.Size(153, 25)
        Me.btnUredjaji.TabIndex = 3
        Me.btnUredjaji.Text = "&Uređaji"
        Me.ToolTip1.SetToolTip(Me.btnUredjaji, "Uređaji na vozilu")
        Me.btnUredjaji.UseVisualStyleBackColor = True
        '
        'btnLekcije
        '
        Me.btnLekcije.Image = CType(resources.GetObject("btnLekcije.Image"), System.Drawing.Image)
        Me.btnLekcije.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLekcije.Location = New System.Drawing.Point(82, 277)
        Me.btnLekcije.Name = "btnLekcije"
        Me.btnLekcije.Size = New System.Drawing.Size(153, 25)
        Me.btnLekcije.TabIndex = 4
        Me.btnLekcije.Text = "Sao&braćajna pravila"
        Me.ToolTip1.SetToolTip(Me.btnLekcije, "Edukacija")
        Me.btnLekcije.UseVisualStyleBackColor = True
        '
        'btnIzlaz
        '
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Image = CType(resources.GetObject("btnIzlaz.Image"), System.Drawing.Image)
        Me.btnIzlaz.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnIzlaz.Location = New System.Drawing.Point(393, 381)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(75, 23)
        Me.btnIzlaz.TabIndex = 15
        Me.btnIzlaz.Text = "&Zatvori"
        Me.btnIzlaz.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnIzlaz.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(64, 21)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(184, 47)
        Me.GroupBox2.TabIndex = 12
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Uvod"
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(64, 82)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(184, 47)
        Me.GroupBox3.TabIndex = 13
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Pravila"
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(64, 142)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(184, 45)
        Me.GroupBox4.TabIndex = 14
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Prva pomoć"
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(64, 199)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(184, 46)
        Me.GroupBox5.TabIndex = 15
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Uredjaji"
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(64, 257)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(184, 58)
        Me.GroupBox6.TabIndex = 16
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Saobraćaj"
        '
        'btnKolovoz
        '
        Me.btnKolovoz.Image = CType(resources.GetObject("btnKolovoz.Image"), System.Drawing.Image)
        Me.btnKolovoz.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKolovoz.Location = New System.Drawing.Point(302, 261)
        Me.btnKolovoz.Name = "btnKolovoz"
        Me.btnKolovoz.Size = New System.Drawing.Size(153, 25)
        Me.btnKolovoz.TabIndex = 12
        Me.btnKolovoz.Text = "Oprema i &kolovoz"
        Me.ToolTip1.SetToolTip(Me.btnKolovoz, "Putna oprema i oznake na kolovozu")
        Me.btnKolovoz.UseVisualStyleBackColor = True
        '
        'btnPolicajac
        '
        Me.btnPolicajac.Image = CType(resources.GetObject("btnPolicajac.Image"), System.Drawing.Image)
        Me.btnPolicajac.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPolicajac.Location = New System.Drawing.Point(302, 290)
        Me.btnPolicajac.Name = "btnPolicajac"
        Me.btnPolicajac.Size = New System.Drawing.Size(153, 25)
        Me.btnPolicajac.TabIndex = 13
        Me.btnPolicajac.Text = "Saobraćaja&c"
        Me.ToolTip1.SetToolTip(Me.btnPolicajac, "Policajac")
        Me.btnPolicajac.UseVisualStyleBackColor = True
        '
        'btnOprema
        '
        Me.btnOprema.Image = CType(resources.GetObject("btnOprema.Image"), System.Drawing.Image)
        Me.btnOprema.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOprema.Location = New System.Drawing.Point(302, 322)
        Me.btnOprema.Name = "btnOprema"
        Me.btnOprema.Size = New System.Drawing.Size(153, 25)
        Me.btnOprema.TabIndex = 14
        Me.btnOprema.Text = "Ostala si&gnalizacija"
        Me.ToolTip1.SetToolTip(Me.btnOprema, "Ostala signalizacija")
        Me.btnOprema.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Location = New System.Drawing.Point(290, 244)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(178, 115)
        Me.GroupBox7.TabIndex = 20
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Ostalo"
        '
        'btnZakon
        '
        Me.btnZakon.Image = CType(resources.GetObject("btnZakon.Image"), System.Drawing.Image)
        Me.btnZakon.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnZakon.Location = New System.Drawing.Point(82, 341)
        Me.btnZakon.Name = "btnZakon"
        Me.btnZakon.Size = New System.Drawing.Size(153, 25)
        Me.btnZakon.TabIndex = 5
        Me.btnZakon.Text = "&Zakon"
        Me.ToolTip1.SetToolTip(Me.btnZakon, "Propisi, Pravila, Zakon ...")
        Me.btnZakon.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Location = New System.Drawing.Point(64, 327)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(184, 52)
        Me.GroupBox8.TabIndex = 22
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Zakon"
        '
        'btnZSvetlosni
        '
        Me.btnZSvetlosni.Image = CType(resources.GetObject("btnZSvetlosni.Image"), System.Drawing.Image)
        Me.btnZSvetlosni.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnZSvetlosni.Location = New System.Drawing.Point(302, 209)
        Me.btnZSvetlosni.Name = "btnZSvetlosni"
        Me.btnZSvetlosni.Size = New System.Drawing.Size(153, 25)
        Me.btnZSvetlosni.TabIndex = 11
        Me.btnZSvetlosni.Text = "&Svetlosni znakovi"
        Me.ToolTip1.SetToolTip(Me.btnZSvetlosni, "Semafor")
        Me.btnZSvetlosni.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(290, 26)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(178, 212)
        Me.GroupBox1.TabIndex = 23
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Znakovi"
        '
        'frmPrirucnik
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(542, 416)
        Me.Controls.Add(Me.btnZSvetlosni)
        Me.Controls.Add(Me.btnZakon)
        Me.Controls.Add(Me.btnOprema)
        Me.Controls.Add(Me.btnPolicajac)
        Me.Controls.Add(Me.btnKolovoz)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnLekcije)
        Me.Controls.Add(Me.btnUredjaji)
        Me.Controls.Add(Me.btnPrva)
        Me.Controls.Add(Me.btnPravila)
        Me.Controls.Add(Me.btnZDopunske)
        Me.Controls.Add(Me.btnZObavesti)
        Me.Controls.Add(Me.btnZZabrane)
        Me.Controls.Add(Me.btnZOpasnost)
        Me.Controls.Add(Me.btnPojmovi)
        Me.Controls.Add(Me.btnZatvori)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmPrirucnik"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Priručnik"
        Me.ResumeLayout(False)

    End Sub
End Class
