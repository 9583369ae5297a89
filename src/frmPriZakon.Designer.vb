<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPriZakon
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPriZakon))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.txtZakon5 = New System.Windows.Forms.TextBox
        Me.txtZakon4 = New System.Windows.Forms.TextBox
        Me.txtZakon3 = New System.Windows.Forms.TextBox
        Me.txtZakon2 = New System.Windows.Forms.TextBox
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtZakon1 = New System.Windows.Forms.TextBox
        Me.btnZatvori = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.RTFBox = New System.Windows.Forms.RichTextBox
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(718, 457)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.RTFBox)
        Me.TabPage1.Controls.Add(Me.txtZakon5)
        Me.TabPage1.Controls.Add(Me.txtZakon4)
        Me.TabPage1.Controls.Add(Me.txtZakon3)
        Me.TabPage1.Controls.Add(Me.txtZakon2)
        Me.TabPage1.Controls.Add(Me.txtZakon1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(710, 431)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Edukacija"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'txtZakon5
        '
        Me.txtZakon5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZakon5.Location = New System.Drawing.Point(6, 190)
        Me.txtZakon5.Multiline = True
        Me.txtZakon5.Name = "txtZakon5"
        Me.txtZakon5.ReadOnly = True
        Me.txtZakon5.Size = New System.Drawing.Size(698, 38)
        Me.txtZakon5.TabIndex = 8
        '
        'txtZakon4
        '
        Me.txtZakon4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZakon4.Location = New System.Drawing.Point(6, 144)
        Me.txtZakon4.Multiline = True
        Me.txtZakon4.Name = "txtZakon4"
        Me.txtZakon4.ReadOnly = True
        Me.txtZakon4.Size = New System.Drawing.Size(698, 38)
        Me.txtZakon4.TabIndex = 7
        '
        'txtZakon3
        '
        Me.txtZakon3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZakon3.Location = New System.Drawing.Point(6, 98)
        Me.txtZakon3.Multiline = True
        Me.txtZakon3.Name = "txtZakon3"
        Me.txtZakon3.ReadOnly = True
        Me.txtZakon3.Size = New System.Drawing.Size(698, 38)
        Me.txtZakon3.TabIndex = 6
        '
        'txtZakon2
        '
        Me.txtZakon2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZakon2.Location = New System.Drawing.Point(6, 52)
        Me.txtZakon2.Multiline = True
        Me.txtZakon2.Name = "txtZakon2"
        Me.txtZakon2.ReadOnly = True
        Me.txtZakon2.Size = New System.Drawing.Size(698, 38)
        Me.txtZakon2.TabIndex = 5
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(66, 497)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(111, 13)
        Me.LinkLabel1.TabIndex = 4
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "www.auto-skole.rs"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(30, 472)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(216, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Pravila, Propisi, Zakon, ...  na Internet adresi"
        '
        'txtZakon1
        '
        Me.txtZakon1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZakon1.Location = New System.Drawing.Point(6, 6)
        Me.txtZakon1.Multiline = True
        Me.txtZakon1.Name = "txtZakon1"
        Me.txtZakon1.ReadOnly = True
        Me.txtZakon1.Size = New System.Drawing.Size(698, 38)
        Me.txtZakon1.TabIndex = 1
        '
        'btnZatvori
        '
        Me.btnZatvori.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnZatvori.Image = CType(resources.GetObject("btnZatvori.Image"), System.Drawing.Image)
        Me.btnZatvori.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnZatvori.Location = New System.Drawing.Point(651, 481)
        Me.btnZatvori.Name = "btnZatvori"
        Me.btnZatvori.Size = New System.Drawing.Size(75, 23)
        Me.btnZatvori.TabIndex = 1
        Me.btnZatvori.Text = "&Zatvori"
        Me.btnZatvori.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnZatvori.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(351, 481)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(163, 23)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Nove kategorije 2009/2010"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'RTFBox
        '
        Me.RTFBox.Location = New System.Drawing.Point(6, 234)
        Me.RTFBox.Name = "RTFBox"
        Me.RTFBox.Size = New System.Drawing.Size(698, 191)
        Me.RTFBox.TabIndex = 9
        Me.RTFBox.Text = ""
        '
        'frmPriZakon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnZatvori
        Me.ClientSize = New System.Drawing.Size(742, 516)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnZatvori)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmPriZakon"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Zakon"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents btnZatvori As System.Windows.Forms.Button
    Friend WithEvents txtZakon1 As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtZakon4 As System.Windows.Forms.TextBox
    Friend WithEvents txtZakon3 As System.Windows.Forms.TextBox
    Friend WithEvents txtZakon2 As System.Windows.Forms.TextBox
    Friend WithEvents txtZakon5 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RTFBox As System.Windows.Forms.RichTextBox
End Class
