<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class valraNo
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(valraNo))
        Me.btnTest = New System.Windows.Forms.Button()
        Me.btnVezba = New System.Windows.Forms.Button()
        Me.btnPrirucnik = New System.Windows.Forms.Button()
        Me.btnKraj = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnZakon2010 = New System.Windows.Forms.Button()
        Me.btnTest2010 = New System.Windows.Forms.Button()
        Me.ClockTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ClockLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lnkAuto = New System.Windows.Forms.LinkLabel()
        Me.btnHelp = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnTest
        '
        Me.btnTest.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTest.BackColor = System.Drawing.SystemColors.Highlight
        Me.btnTest.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTest.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTest.Location = New System.Drawing.Point(55, 202)
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Size = New System.Drawing.Size(510, 64)
        Me.btnTest.TabIndex = 2
        Me.btnTest.Text = "&TEST"
        Me.btnTest.UseVisualStyleBackColor = False
        '
        'btnVezba
        '
        Me.btnVezba.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVezba.BackColor = System.Drawing.SystemColors.Highlight
        Me.btnVezba.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnVezba.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVezba.Location = New System.Drawing.Point(55, 116)
        Me.btnVezba.Name = "btnVezba"
        Me.btnVezba.Size = New System.Drawing.Size(510, 64)
        Me.btnVezba.TabIndex = 1
        Me.btnVezba.Text = "&VEŽBA"
        Me.btnVezba.UseVisualStyleBackColor = False
        '
        'btnPrirucnik
        '
        Me.btnPrirucnik.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrirucnik.BackColor = System.Drawing.SystemColors.Highlight
        Me.btnPrirucnik.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrirucnik.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrirucnik.Location = New System.Drawing.Point(55, 34)
        Me.btnPrirucnik.Name = "btnPrirucnik"
        Me.btnPrirucnik.Size = New System.Drawing.Size(510, 64)
        Me.btnPrirucnik.TabIndex = 0
        Me.btnPrirucnik.Text = "&PRIRUČNIK"
        Me.btnPrirucnik.UseVisualStyleBackColor = False
        '
        'btnKraj
        '
        Me.btnKraj.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKraj.BackColor = System.Drawing.SystemColors.Highlight
        Me.btnKraj.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnKraj.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnKraj.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKraj.Location = New System.Drawing.Point(55, 373)
        Me.btnKraj.Name = "btnKraj"
        Me.btnKraj.Size = New System.Drawing.Size(510, 64)
        Me.btnKraj.TabIndex = 4
        Me.btnKraj.Text = "&KRAJ"
        Me.btnKraj.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.SkyBlue
        Me.GroupBox1.Controls.Add(Me.btnZakon2010)
        Me.GroupBox1.Controls.Add(Me.btnTest2010)
        Me.GroupBox1.Controls.Add(Me.btnKraj)
        Me.GroupBox1.Controls.Add(Me.btnPrirucnik)
        Me.GroupBox1.Controls.Add(Me.btnVezba)
        Me.GroupBox1.Controls.Add(Me.btnTest)
        Me.GroupBox1.Location = New System.Drawing.Point(153, 33)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(606, 456)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "plavo L 3.2 - ZenriNor"
        '
        'btnZakon2010
        '
        Me.btnZakon2010.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnZakon2010.BackColor = System.Drawing.SystemColors.Highlight
        Me.btnZakon2010.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnZakon2010.Location = New System.Drawing.Point(337, 285)
        Me.btnZakon2010.Name = "btnZakon2010"
        Me.btnZakon2010.Size = New System.Drawing.Size(226, 64)
        Me.btnZakon2010.TabIndex = 6
        Me.btnZakon2010.Text = "&ZAKON"
        Me.btnZakon2010.UseVisualStyleBackColor = False
        '
        'btnTest2010
        '
        Me.btnTest2010.BackColor = System.Drawing.SystemColors.Highlight
        Me.btnTest2010.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTest2010.Location = New System.Drawing.Point(55, 285)
        Me.btnTest2010.Name = "btnTest2010"
        Me.btnTest2010.Size = New System.Drawing.Size(226, 64)
        Me.btnTest2010.TabIndex = 5
        Me.btnTest2010.Text = "TEST"
        Me.btnTest2010.UseVisualStyleBackColor = False
        '
        'ClockTimer
        '
        Me.ClockTimer.Enabled = True
        Me.ClockTimer.Interval = 1000
        '
        'ClockLabel
        '
        Me.ClockLabel.AutoSize = True
        Me.ClockLabel.Location = New System.Drawing.Point(891, 33)
        Me.ClockLabel.Name = "ClockLabel"
        Me.ClockLabel.Size = New System.Drawing.Size(34, 13)
        Me.ClockLabel.TabIndex = 6
        Me.ClockLabel.Text = "00:00"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(765, 427)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Visible = False
        '
        'lnkAuto
        '
        Me.lnkAuto.ActiveLinkColor = System.Drawing.Color.DodgerBlue
        Me.lnkAuto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkAuto.AutoSize = True
        Me.lnkAuto.Location = New System.Drawing.Point(611, 506)
        Me.lnkAuto.Name = "lnkAuto"
        Me.lnkAuto.Size = New System.Drawing.Size(94, 13)
        Me.lnkAuto.TabIndex = 8
        Me.lnkAuto.TabStop = True
        Me.lnkAuto.Text = "www.drivingschool.example"
        '
        'btnHelp
        '
        Me.btnHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnHelp.BackColor = System.Drawing.SystemColors.Highlight
        Me.btnHelp.Image = CType(resources.GetObject("btnHelp.Image"), System.Drawing.Image)
        Me.btnHelp.Location = New System.Drawing.Point(723, 497)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(36, 31)
        Me.btnHelp.TabIndex = 9
        Me.btnHelp.UseVisualStyleBackColor = False
        '
        'valraNo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSkyBlue
        Me.CancelButton = Me.btnKraj
        Me.ClientSize = New System.Drawing.Size(950, 545)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.lnkAuto)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ClockLabel)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "valraNo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Test"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnTest As System.Windows.Forms.Button
    Friend WithEvents btnVezba As System.Windows.Forms.Button
    Friend WithEvents btnPrirucnik As System.Windows.Forms.Button
    Friend WithEvents btnKraj As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ClockTimer As System.Windows.Forms.Timer
    Friend WithEvents ClockLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lnkAuto As System.Windows.Forms.LinkLabel
    Friend WithEvents btnZakon2010 As System.Windows.Forms.Button
    Friend WithEvents btnTest2010 As System.Windows.Forms.Button
    Friend WithEvents btnHelp As System.Windows.Forms.Button

End Class
