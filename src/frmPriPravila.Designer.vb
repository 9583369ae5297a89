<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPriPravila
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPriPravila))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TrafficOfficerButton = New System.Windows.Forms.Button()
        Me.RightHandRuleButton = New System.Windows.Forms.Button()
        Me.TrafficLightButton = New System.Windows.Forms.Button()
        Me.TramVehicleButton = New System.Windows.Forms.Button()
        Me.PriorityVehicleButton = New System.Windows.Forms.Button()
        Me.RoadSignsButton = New System.Windows.Forms.Button()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnZatvori = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblRezultat = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(568, 422)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TrafficOfficerButton)
        Me.TabPage1.Controls.Add(Me.RightHandRuleButton)
        Me.TabPage1.Controls.Add(Me.TrafficLightButton)
        Me.TabPage1.Controls.Add(Me.TramVehicleButton)
        Me.TabPage1.Controls.Add(Me.PriorityVehicleButton)
        Me.TabPage1.Controls.Add(Me.RoadSignsButton)
        Me.TabPage1.Controls.Add(Me.PictureBox6)
        Me.TabPage1.Controls.Add(Me.PictureBox5)
        Me.TabPage1.Controls.Add(Me.PictureBox4)
        Me.TabPage1.Controls.Add(Me.PictureBox3)
        Me.TabPage1.Controls.Add(Me.PictureBox2)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(560, 396)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Edukacija"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TrafficOfficerButton
        '
        Me.TrafficOfficerButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TrafficOfficerButton.Location = New System.Drawing.Point(382, 354)
        Me.TrafficOfficerButton.Name = "TrafficOfficerButton"
        Me.TrafficOfficerButton.Size = New System.Drawing.Size(158, 23)
        Me.TrafficOfficerButton.TabIndex = 11
        Me.TrafficOfficerButton.Text = "Saobraćajac"
        Me.TrafficOfficerButton.UseVisualStyleBackColor = True
        '
        'RightHandRuleButton
        '
        Me.RightHandRuleButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RightHandRuleButton.Location = New System.Drawing.Point(201, 354)
        Me.RightHandRuleButton.Name = "RightHandRuleButton"
        Me.RightHandRuleButton.Size = New System.Drawing.Size(158, 23)
        Me.RightHandRuleButton.TabIndex = 10
        Me.RightHandRuleButton.Text = "Pravilo desne strane"
        Me.RightHandRuleButton.UseVisualStyleBackColor = True
        '
        'TrafficLightButton
        '
        Me.TrafficLightButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TrafficLightButton.Location = New System.Drawing.Point(15, 354)
        Me.TrafficLightButton.Name = "TrafficLightButton"
        Me.TrafficLightButton.Size = New System.Drawing.Size(158, 23)
        Me.TrafficLightButton.TabIndex = 9
        Me.TrafficLightButton.Text = "Semafor"
        Me.TrafficLightButton.UseVisualStyleBackColor = True
        '
        'TramVehicleButton
        '
        Me.TramVehicleButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TramVehicleButton.Location = New System.Drawing.Point(382, 168)
        Me.TramVehicleButton.Name = "TramVehicleButton"
        Me.TramVehicleButton.Size = New System.Drawing.Size(158, 23)
        Me.TramVehicleButton.TabIndex = 8
        Me.TramVehicleButton.Text = "Šinsko vozilo"
        Me.TramVehicleButton.UseVisualStyleBackColor = True
        '
        'PriorityVehicleButton
        '
        Me.PriorityVehicleButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriorityVehicleButton.Location = New System.Drawing.Point(201, 168)
        Me.PriorityVehicleButton.Name = "PriorityVehicleButton"
        Me.PriorityVehicleButton.Size = New System.Drawing.Size(158, 23)
        Me.PriorityVehicleButton.TabIndex = 7
        Me.PriorityVehicleButton.Text = "Vozilo sa prioritetom"
        Me.PriorityVehicleButton.UseVisualStyleBackColor = True
        '
        'RoadSignsButton
        '
        Me.RoadSignsButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RoadSignsButton.Location = New System.Drawing.Point(15, 168)
        Me.RoadSignsButton.Name = "RoadSignsButton"
        Me.RoadSignsButton.Size = New System.Drawing.Size(158, 23)
        Me.RoadSignsButton.TabIndex = 6
        Me.RoadSignsButton.Text = "Saobraćajni znaci"
        Me.RoadSignsButton.UseVisualStyleBackColor = True
        '
        'PictureBox6
        '
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(380, 207)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(160, 140)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 5
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(201, 207)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(160, 140)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 4
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(15, 207)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(160, 140)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 3
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(382, 21)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(160, 140)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(201, 21)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(160, 140)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(15, 21)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(160, 140)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'btnZatvori
        '
        Me.btnZatvori.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnZatvori.Image = CType(resources.GetObject("btnZatvori.Image"), System.Drawing.Image)
        Me.btnZatvori.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnZatvori.Location = New System.Drawing.Point(505, 440)
        Me.btnZatvori.Name = "btnZatvori"
        Me.btnZatvori.Size = New System.Drawing.Size(75, 23)
        Me.btnZatvori.TabIndex = 1
        Me.btnZatvori.Text = "&Zatvori"
        Me.btnZatvori.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnZatvori.UseVisualStyleBackColor = True
        '
        'lblRezultat
        '
        Me.lblRezultat.AutoSize = True
        Me.lblRezultat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRezultat.Location = New System.Drawing.Point(177, 440)
        Me.lblRezultat.Name = "lblRezultat"
        Me.lblRezultat.Size = New System.Drawing.Size(260, 13)
        Me.lblRezultat.TabIndex = 2
        Me.lblRezultat.Text = "Izaberi redosled važenja pravila saobraćaja?"
        '
        'frmPriPravila
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnZatvori
        Me.ClientSize = New System.Drawing.Size(592, 466)
        Me.Controls.Add(Me.lblRezultat)
        Me.Controls.Add(Me.btnZatvori)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmPriPravila"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pravila"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents btnZatvori As System.Windows.Forms.Button
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TramVehicleButton As System.Windows.Forms.Button
    Friend WithEvents PriorityVehicleButton As System.Windows.Forms.Button
    Friend WithEvents RoadSignsButton As System.Windows.Forms.Button
    Friend WithEvents TrafficOfficerButton As System.Windows.Forms.Button
    Friend WithEvents RightHandRuleButton As System.Windows.Forms.Button
    Friend WithEvents TrafficLightButton As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lblRezultat As System.Windows.Forms.Label
End Class
