<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PracticeForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnKlik32 As System.Windows.Forms.Button
    Friend WithEvents btnKlik31 As System.Windows.Forms.Button
    Friend WithEvents btnKlik30 As System.Windows.Forms.Button
    Friend WithEvents btnKlik29 As System.Windows.Forms.Button
    Friend WithEvents btnKlik28 As System.Windows.Forms.Button
    Friend WithEvents btnKlik26 As System.Windows.Forms.Button
    Friend WithEvents btnKlik27 As System.Windows.Forms.Button
    Friend WithEvents btnKlik25 As System.Windows.Forms.Button
    Friend WithEvents btnKlik20 As System.Windows.Forms.Button
    Friend WithEvents btnKlik19 As System.Windows.Forms.Button
    Friend WithEvents btnKlik17 As System.Windows.Forms.Button
    Friend WithEvents btnKlik18 As System.Windows.Forms.Button
    Friend WithEvents btnKlik16 As System.Windows.Forms.Button
    Friend WithEvents btnKlik21 As System.Windows.Forms.Button
    Friend WithEvents btnKlik24 As System.Windows.Forms.Button
    Friend WithEvents btnKlik22 As System.Windows.Forms.Button
    Friend WithEvents btnKlik38 As System.Windows.Forms.Button
    Friend WithEvents btnKlik36 As System.Windows.Forms.Button
    Friend WithEvents btnKlik23 As System.Windows.Forms.Button
    Friend WithEvents btnKlik37 As System.Windows.Forms.Button
    Friend WithEvents btnKlik15 As System.Windows.Forms.Button
    Friend WithEvents btnKlik14 As System.Windows.Forms.Button
    Friend WithEvents btnKlik12 As System.Windows.Forms.Button
    Friend WithEvents btnKlik13 As System.Windows.Forms.Button
    Friend WithEvents btnKlik11 As System.Windows.Forms.Button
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
    Friend WithEvents btnKlik35 As System.Windows.Forms.Button
    Friend WithEvents btnA As System.Windows.Forms.Button
    Friend WithEvents txtPitanje As System.Windows.Forms.TextBox
    Friend WithEvents btnKlik34 As System.Windows.Forms.Button
    Friend WithEvents SatVezba As System.Windows.Forms.Timer
    Friend WithEvents picSlika As System.Windows.Forms.PictureBox
    Friend WithEvents panelA As System.Windows.Forms.Panel
    Friend WithEvents lblBrBod As System.Windows.Forms.Label
    Friend WithEvents lblUkupno As System.Windows.Forms.Label
    Friend WithEvents lblProcNegativnih As System.Windows.Forms.Label
    Friend WithEvents btnKlik33 As System.Windows.Forms.Button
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
    Friend WithEvents btnKlik39 As System.Windows.Forms.Button
    Friend WithEvents btnKlik40 As System.Windows.Forms.Button
    Friend WithEvents btnKlik41 As System.Windows.Forms.Button
    Friend WithEvents btnKlik42 As System.Windows.Forms.Button
    Friend WithEvents btnKlik43 As System.Windows.Forms.Button
    Friend WithEvents btnKlik44 As System.Windows.Forms.Button
    Friend WithEvents btnKlik45 As System.Windows.Forms.Button
    Friend WithEvents btnKlik46 As System.Windows.Forms.Button
    Friend WithEvents btnKlik47 As System.Windows.Forms.Button
    Friend WithEvents btnKlik48 As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents txtZakon As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtKomentar As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PracticeForm))
        Me.btnKlik32 = New System.Windows.Forms.Button
        Me.btnKlik31 = New System.Windows.Forms.Button
        Me.btnKlik30 = New System.Windows.Forms.Button
        Me.btnKlik29 = New System.Windows.Forms.Button
        Me.btnKlik28 = New System.Windows.Forms.Button
        Me.btnKlik26 = New System.Windows.Forms.Button
        Me.btnKlik27 = New System.Windows.Forms.Button
        Me.btnKlik25 = New System.Windows.Forms.Button
        Me.btnKlik20 = New System.Windows.Forms.Button
        Me.btnKlik19 = New System.Windows.Forms.Button
        Me.btnKlik17 = New System.Windows.Forms.Button
        Me.btnKlik18 = New System.Windows.Forms.Button
        Me.btnKlik16 = New System.Windows.Forms.Button
        Me.btnKlik21 = New System.Windows.Forms.Button
        Me.btnKlik24 = New System.Windows.Forms.Button
        Me.btnKlik22 = New System.Windows.Forms.Button
        Me.btnKlik38 = New System.Windows.Forms.Button
        Me.btnKlik36 = New System.Windows.Forms.Button
        Me.btnKlik23 = New System.Windows.Forms.Button
        Me.btnKlik37 = New System.Windows.Forms.Button
        Me.btnKlik15 = New System.Windows.Forms.Button
        Me.btnKlik14 = New System.Windows.Forms.Button
        Me.btnKlik12 = New System.Windows.Forms.Button
        Me.btnKlik13 = New System.Windows.Forms.Button
        Me.btnKlik11 = New System.Windows.Forms.Button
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
        Me.btnKlik35 = New System.Windows.Forms.Button
        Me.btnA = New System.Windows.Forms.Button
        Me.txtPitanje = New System.Windows.Forms.TextBox
        Me.btnKlik34 = New System.Windows.Forms.Button
        Me.SatVezba = New System.Windows.Forms.Timer(Me.components)
        Me.picSlika = New System.Windows.Forms.PictureBox
        Me.panelA = New System.Windows.Forms.Panel
        Me.lblBrBod = New System.Windows.Forms.Label
        Me.lblUkupno = New System.Windows.Forms.Label
        Me.lblProcNegativnih = New System.Windows.Forms.Label
        Me.btnKlik33 = New System.Windows.Forms.Button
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
        Me.btnKlik39 = New System.Windows.Forms.Button
        Me.btnKlik40 = New System.Windows.Forms.Button
        Me.btnKlik41 = New System.Windows.Forms.Button
        Me.btnKlik42 = New System.Windows.Forms.Button
        Me.btnKlik43 = New System.Windows.Forms.Button
        Me.btnKlik44 = New System.Windows.Forms.Button
        Me.btnKlik45 = New System.Windows.Forms.Button
        Me.btnKlik46 = New System.Windows.Forms.Button
        Me.btnKlik47 = New System.Windows.Forms.Button
        Me.btnKlik48 = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.txtZakon = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtKomentar = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel3.SuspendLayout()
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
        'btnKlik32
        '
        Me.btnKlik32.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKlik32.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik32.Location = New System.Drawing.Point(5, 598)
        Me.btnKlik32.Name = "btnKlik32"
        Me.btnKlik32.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik32.TabIndex = 168
        Me.btnKlik32.Text = "32"
        Me.btnKlik32.UseVisualStyleBackColor = True
        '
        'btnKlik31
        '
        Me.btnKlik31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKlik31.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik31.Location = New System.Drawing.Point(5, 579)
        Me.btnKlik31.Name = "btnKlik31"
        Me.btnKlik31.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik31.TabIndex = 167
        Me.btnKlik31.Text = "31"
        Me.btnKlik31.UseVisualStyleBackColor = True
        '
        'btnKlik30
        '
        Me.btnKlik30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKlik30.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik30.Location = New System.Drawing.Point(5, 560)
        Me.btnKlik30.Name = "btnKlik30"
        Me.btnKlik30.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik30.TabIndex = 166
        Me.btnKlik30.Text = "30"
        Me.btnKlik30.UseVisualStyleBackColor = True
        '
        'btnKlik29
        '
        Me.btnKlik29.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKlik29.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik29.Location = New System.Drawing.Point(5, 541)
        Me.btnKlik29.Name = "btnKlik29"
        Me.btnKlik29.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik29.TabIndex = 165
        Me.btnKlik29.Text = "29"
        Me.btnKlik29.UseVisualStyleBackColor = True
        '
        'btnKlik28
        '
        Me.btnKlik28.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKlik28.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik28.Location = New System.Drawing.Point(5, 522)
        Me.btnKlik28.Name = "btnKlik28"
        Me.btnKlik28.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik28.TabIndex = 164
        Me.btnKlik28.Text = "28"
        Me.btnKlik28.UseVisualStyleBackColor = True
        '
        'btnKlik26
        '
        Me.btnKlik26.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKlik26.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik26.Location = New System.Drawing.Point(5, 484)
        Me.btnKlik26.Name = "btnKlik26"
        Me.btnKlik26.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik26.TabIndex = 163
        Me.btnKlik26.Text = "26"
        Me.btnKlik26.UseVisualStyleBackColor = True
        '
        'btnKlik27
        '
        Me.btnKlik27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKlik27.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik27.Location = New System.Drawing.Point(5, 503)
        Me.btnKlik27.Name = "btnKlik27"
        Me.btnKlik27.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik27.TabIndex = 162
        Me.btnKlik27.Text = "27"
        Me.btnKlik27.UseVisualStyleBackColor = True
        '
        'btnKlik25
        '
        Me.btnKlik25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKlik25.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik25.Location = New System.Drawing.Point(5, 465)
        Me.btnKlik25.Name = "btnKlik25"
        Me.btnKlik25.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik25.TabIndex = 161
        Me.btnKlik25.Text = "25"
        Me.btnKlik25.UseVisualStyleBackColor = True
        '
        'btnKlik20
        '
        Me.btnKlik20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKlik20.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik20.Location = New System.Drawing.Point(5, 370)
        Me.btnKlik20.Name = "btnKlik20"
        Me.btnKlik20.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik20.TabIndex = 156
        Me.btnKlik20.Text = "20"
        Me.btnKlik20.UseVisualStyleBackColor = True
        '
        'btnKlik19
        '
        Me.btnKlik19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKlik19.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik19.Location = New System.Drawing.Point(5, 351)
        Me.btnKlik19.Name = "btnKlik19"
        Me.btnKlik19.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik19.TabIndex = 155
        Me.btnKlik19.Text = "19"
        Me.btnKlik19.UseVisualStyleBackColor = True
        '
        'btnKlik17
        '
        Me.btnKlik17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKlik17.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik17.Location = New System.Drawing.Point(5, 313)
        Me.btnKlik17.Name = "btnKlik17"
        Me.btnKlik17.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik17.TabIndex = 154
        Me.btnKlik17.Text = "17"
        Me.btnKlik17.UseVisualStyleBackColor = True
        '
        'btnKlik18
        '
        Me.btnKlik18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKlik18.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik18.Location = New System.Drawing.Point(5, 332)
        Me.btnKlik18.Name = "btnKlik18"
        Me.btnKlik18.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik18.TabIndex = 153
        Me.btnKlik18.Text = "18"
        Me.btnKlik18.UseVisualStyleBackColor = True
        '
        'btnKlik16
        '
        Me.btnKlik16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKlik16.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik16.Location = New System.Drawing.Point(5, 294)
        Me.btnKlik16.Name = "btnKlik16"
        Me.btnKlik16.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik16.TabIndex = 152
        Me.btnKlik16.Text = "16"
        Me.btnKlik16.UseVisualStyleBackColor = True
        '
        'btnKlik21
        '
        Me.btnKlik21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKlik21.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik21.Location = New System.Drawing.Point(5, 389)
        Me.btnKlik21.Name = "btnKlik21"
        Me.btnKlik21.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik21.TabIndex = 157
        Me.btnKlik21.Text = "21"
        Me.btnKlik21.UseVisualStyleBackColor = True
        '
        'btnKlik24
        '
        Me.btnKlik24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKlik24.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik24.Location = New System.Drawing.Point(5, 446)
        Me.btnKlik24.Name = "btnKlik24"
        Me.btnKlik24.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik24.TabIndex = 160
        Me.btnKlik24.Text = "24"
        Me.btnKlik24.UseVisualStyleBackColor = True
        '
        'btnKlik22
        '
        Me.btnKlik22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKlik22.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik22.Location = New System.Drawing.Point(5, 408)
        Me.btnKlik22.Name = "btnKlik22"
        Me.btnKlik22.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik22.TabIndex = 159
        Me.btnKlik22.Text = "22"
        Me.btnKlik22.UseVisualStyleBackColor = True
        '
        'btnKlik38
        '
        Me.btnKlik38.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKlik38.Location = New System.Drawing.Point(2, 706)
        Me.btnKlik38.Name = "btnKlik38"
        Me.btnKlik38.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik38.TabIndex = 134
        Me.btnKlik38.Text = "38"
        Me.btnKlik38.UseVisualStyleBackColor = True
        '
        'btnKlik36
        '
        Me.btnKlik36.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKlik36.Location = New System.Drawing.Point(2, 667)
        Me.btnKlik36.Name = "btnKlik36"
        Me.btnKlik36.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik36.TabIndex = 132
        Me.btnKlik36.Text = "36"
        Me.btnKlik36.UseVisualStyleBackColor = True
        '
        'btnKlik23
        '
        Me.btnKlik23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKlik23.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik23.Location = New System.Drawing.Point(5, 427)
        Me.btnKlik23.Name = "btnKlik23"
        Me.btnKlik23.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik23.TabIndex = 158
        Me.btnKlik23.Text = "23"
        Me.btnKlik23.UseVisualStyleBackColor = True
        '
        'btnKlik37
        '
        Me.btnKlik37.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKlik37.Location = New System.Drawing.Point(2, 686)
        Me.btnKlik37.Name = "btnKlik37"
        Me.btnKlik37.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik37.TabIndex = 133
        Me.btnKlik37.Text = "37"
        Me.btnKlik37.UseVisualStyleBackColor = True
        '
        'btnKlik15
        '
        Me.btnKlik15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKlik15.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik15.Location = New System.Drawing.Point(5, 275)
        Me.btnKlik15.Name = "btnKlik15"
        Me.btnKlik15.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik15.TabIndex = 151
        Me.btnKlik15.Text = "15"
        Me.btnKlik15.UseVisualStyleBackColor = True
        '
        'btnKlik14
        '
        Me.btnKlik14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKlik14.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik14.Location = New System.Drawing.Point(5, 256)
        Me.btnKlik14.Name = "btnKlik14"
        Me.btnKlik14.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik14.TabIndex = 150
        Me.btnKlik14.Text = "14"
        Me.btnKlik14.UseVisualStyleBackColor = True
        '
        'btnKlik12
        '
        Me.btnKlik12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKlik12.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik12.Location = New System.Drawing.Point(5, 218)
        Me.btnKlik12.Name = "btnKlik12"
        Me.btnKlik12.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik12.TabIndex = 149
        Me.btnKlik12.Text = "12"
        Me.btnKlik12.UseVisualStyleBackColor = True
        '
        'btnKlik13
        '
        Me.btnKlik13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKlik13.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik13.Location = New System.Drawing.Point(5, 237)
        Me.btnKlik13.Name = "btnKlik13"
        Me.btnKlik13.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik13.TabIndex = 148
        Me.btnKlik13.Text = "13"
        Me.btnKlik13.UseVisualStyleBackColor = True
        '
        'btnKlik11
        '
        Me.btnKlik11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKlik11.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik11.Location = New System.Drawing.Point(5, 199)
        Me.btnKlik11.Name = "btnKlik11"
        Me.btnKlik11.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik11.TabIndex = 147
        Me.btnKlik11.Text = "11"
        Me.btnKlik11.UseVisualStyleBackColor = True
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
        Me.Panel3.Controls.Add(Me.btnKlik38)
        Me.Panel3.Controls.Add(Me.btnKlik36)
        Me.Panel3.Controls.Add(Me.btnKlik37)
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
        'btnKlik35
        '
        Me.btnKlik35.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKlik35.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik35.Location = New System.Drawing.Point(5, 655)
        Me.btnKlik35.Name = "btnKlik35"
        Me.btnKlik35.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik35.TabIndex = 171
        Me.btnKlik35.Text = "35"
        Me.btnKlik35.UseVisualStyleBackColor = True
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
        'btnKlik34
        '
        Me.btnKlik34.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKlik34.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik34.Location = New System.Drawing.Point(5, 636)
        Me.btnKlik34.Name = "btnKlik34"
        Me.btnKlik34.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik34.TabIndex = 170
        Me.btnKlik34.Text = "34"
        Me.btnKlik34.UseVisualStyleBackColor = True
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
        'btnKlik33
        '
        Me.btnKlik33.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKlik33.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik33.Location = New System.Drawing.Point(5, 617)
        Me.btnKlik33.Name = "btnKlik33"
        Me.btnKlik33.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik33.TabIndex = 169
        Me.btnKlik33.Text = "33"
        Me.btnKlik33.UseVisualStyleBackColor = True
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
        'btnKlik39
        '
        Me.btnKlik39.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKlik39.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik39.Location = New System.Drawing.Point(46, 459)
        Me.btnKlik39.Name = "btnKlik39"
        Me.btnKlik39.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik39.TabIndex = 173
        Me.btnKlik39.Text = "39"
        Me.btnKlik39.UseVisualStyleBackColor = True
        '
        'btnKlik40
        '
        Me.btnKlik40.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKlik40.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik40.Location = New System.Drawing.Point(46, 478)
        Me.btnKlik40.Name = "btnKlik40"
        Me.btnKlik40.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik40.TabIndex = 174
        Me.btnKlik40.Text = "40"
        Me.btnKlik40.UseVisualStyleBackColor = True
        '
        'btnKlik41
        '
        Me.btnKlik41.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKlik41.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik41.Location = New System.Drawing.Point(46, 497)
        Me.btnKlik41.Name = "btnKlik41"
        Me.btnKlik41.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik41.TabIndex = 175
        Me.btnKlik41.Text = "41"
        Me.btnKlik41.UseVisualStyleBackColor = True
        '
        'btnKlik42
        '
        Me.btnKlik42.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKlik42.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik42.Location = New System.Drawing.Point(46, 516)
        Me.btnKlik42.Name = "btnKlik42"
        Me.btnKlik42.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik42.TabIndex = 176
        Me.btnKlik42.Text = "42"
        Me.btnKlik42.UseVisualStyleBackColor = True
        '
        'btnKlik43
        '
        Me.btnKlik43.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKlik43.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik43.Location = New System.Drawing.Point(46, 535)
        Me.btnKlik43.Name = "btnKlik43"
        Me.btnKlik43.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik43.TabIndex = 177
        Me.btnKlik43.Text = "43"
        Me.btnKlik43.UseVisualStyleBackColor = True
        '
        'btnKlik44
        '
        Me.btnKlik44.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKlik44.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik44.Location = New System.Drawing.Point(46, 554)
        Me.btnKlik44.Name = "btnKlik44"
        Me.btnKlik44.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik44.TabIndex = 178
        Me.btnKlik44.Text = "44"
        Me.btnKlik44.UseVisualStyleBackColor = True
        '
        'btnKlik45
        '
        Me.btnKlik45.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKlik45.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik45.Location = New System.Drawing.Point(46, 573)
        Me.btnKlik45.Name = "btnKlik45"
        Me.btnKlik45.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik45.TabIndex = 179
        Me.btnKlik45.Text = "45"
        Me.btnKlik45.UseVisualStyleBackColor = True
        '
        'btnKlik46
        '
        Me.btnKlik46.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKlik46.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik46.Location = New System.Drawing.Point(46, 592)
        Me.btnKlik46.Name = "btnKlik46"
        Me.btnKlik46.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik46.TabIndex = 180
        Me.btnKlik46.Text = "46"
        Me.btnKlik46.UseVisualStyleBackColor = True
        '
        'btnKlik47
        '
        Me.btnKlik47.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKlik47.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik47.Location = New System.Drawing.Point(46, 611)
        Me.btnKlik47.Name = "btnKlik47"
        Me.btnKlik47.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik47.TabIndex = 181
        Me.btnKlik47.Text = "47"
        Me.btnKlik47.UseVisualStyleBackColor = True
        '
        'btnKlik48
        '
        Me.btnKlik48.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKlik48.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.btnKlik48.Location = New System.Drawing.Point(46, 630)
        Me.btnKlik48.Name = "btnKlik48"
        Me.btnKlik48.Size = New System.Drawing.Size(27, 19)
        Me.btnKlik48.TabIndex = 182
        Me.btnKlik48.Text = "48"
        Me.btnKlik48.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Location = New System.Drawing.Point(41, 452)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(40, 204)
        Me.Panel4.TabIndex = 183
        '
        'txtZakon
        '
        Me.txtZakon.Location = New System.Drawing.Point(7, 103)
        Me.txtZakon.Multiline = True
        Me.txtZakon.Name = "txtZakon"
        Me.txtZakon.ReadOnly = True
        Me.txtZakon.Size = New System.Drawing.Size(428, 38)
        Me.txtZakon.TabIndex = 135
        Me.txtZakon.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(9, 86)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 13)
        Me.Label6.TabIndex = 133
        Me.Label6.Text = "Zakon"
        '
        'txtKomentar
        '
        Me.txtKomentar.Location = New System.Drawing.Point(7, 37)
        Me.txtKomentar.Multiline = True
        Me.txtKomentar.Name = "txtKomentar"
        Me.txtKomentar.ReadOnly = True
        Me.txtKomentar.Size = New System.Drawing.Size(428, 38)
        Me.txtKomentar.TabIndex = 134
        Me.txtKomentar.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtZakon)
        Me.GroupBox3.Controls.Add(Me.txtKomentar)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Location = New System.Drawing.Point(87, 478)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(441, 149)
        Me.GroupBox3.TabIndex = 184
        Me.GroupBox3.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 13)
        Me.Label4.TabIndex = 132
        Me.Label4.Text = "Komentar"
        '
        'PracticeForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ClientSize = New System.Drawing.Size(1016, 741)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.btnKlik48)
        Me.Controls.Add(Me.btnKlik47)
        Me.Controls.Add(Me.btnKlik46)
        Me.Controls.Add(Me.btnKlik45)
        Me.Controls.Add(Me.btnKlik44)
        Me.Controls.Add(Me.btnKlik43)
        Me.Controls.Add(Me.btnKlik42)
        Me.Controls.Add(Me.btnKlik41)
        Me.Controls.Add(Me.btnKlik40)
        Me.Controls.Add(Me.btnKlik39)
        Me.Controls.Add(Me.btnKlik32)
        Me.Controls.Add(Me.btnKlik31)
        Me.Controls.Add(Me.btnKlik30)
        Me.Controls.Add(Me.btnKlik29)
        Me.Controls.Add(Me.btnKlik28)
        Me.Controls.Add(Me.btnKlik26)
        Me.Controls.Add(Me.btnKlik27)
        Me.Controls.Add(Me.btnKlik25)
        Me.Controls.Add(Me.btnKlik20)
        Me.Controls.Add(Me.btnKlik19)
        Me.Controls.Add(Me.btnKlik17)
        Me.Controls.Add(Me.btnKlik18)
        Me.Controls.Add(Me.btnKlik16)
        Me.Controls.Add(Me.btnKlik21)
        Me.Controls.Add(Me.btnKlik24)
        Me.Controls.Add(Me.btnKlik22)
        Me.Controls.Add(Me.btnKlik23)
        Me.Controls.Add(Me.btnKlik15)
        Me.Controls.Add(Me.btnKlik14)
        Me.Controls.Add(Me.btnKlik12)
        Me.Controls.Add(Me.btnKlik13)
        Me.Controls.Add(Me.btnKlik11)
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
        Me.Controls.Add(Me.btnKlik35)
        Me.Controls.Add(Me.btnKlik34)
        Me.Controls.Add(Me.btnKlik33)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PracticeForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vežba (B)"
        Me.Panel3.ResumeLayout(False)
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

End Class
