<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPriSemafor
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
        Me.picZnak = New System.Windows.Forms.PictureBox
        Me.txtPitanje = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtOdgovor = New System.Windows.Forms.TextBox
        Me.btnPrev = New System.Windows.Forms.Button
        Me.btnNext = New System.Windows.Forms.Button
        Me.btnZatvori = New System.Windows.Forms.Button
        CType(Me.picZnak, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picZnak
        '
        Me.picZnak.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picZnak.Location = New System.Drawing.Point(12, 12)
        Me.picZnak.Name = "picZnak"
        Me.picZnak.Size = New System.Drawing.Size(345, 310)
        Me.picZnak.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picZnak.TabIndex = 0
        Me.picZnak.TabStop = False
        '
        'txtPitanje
        '
        Me.txtPitanje.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPitanje.Location = New System.Drawing.Point(372, 12)
        Me.txtPitanje.Multiline = True
        Me.txtPitanje.Name = "txtPitanje"
        Me.txtPitanje.ReadOnly = True
        Me.txtPitanje.Size = New System.Drawing.Size(345, 400)
        Me.txtPitanje.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 340)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Odgovor"
        '
        'txtOdgovor
        '
        Me.txtOdgovor.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOdgovor.Location = New System.Drawing.Point(12, 356)
        Me.txtOdgovor.Name = "txtOdgovor"
        Me.txtOdgovor.ReadOnly = True
        Me.txtOdgovor.Size = New System.Drawing.Size(345, 23)
        Me.txtOdgovor.TabIndex = 3
        '
        'btnPrev
        '
        Me.btnPrev.Location = New System.Drawing.Point(12, 430)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(56, 23)
        Me.btnPrev.TabIndex = 4
        Me.btnPrev.Text = "<"
        Me.btnPrev.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(80, 430)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(56, 23)
        Me.btnNext.TabIndex = 5
        Me.btnNext.Text = ">"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'btnZatvori
        '
        Me.btnZatvori.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnZatvori.Location = New System.Drawing.Point(642, 430)
        Me.btnZatvori.Name = "btnZatvori"
        Me.btnZatvori.Size = New System.Drawing.Size(75, 23)
        Me.btnZatvori.TabIndex = 6
        Me.btnZatvori.Text = "&Zatvori"
        Me.btnZatvori.UseVisualStyleBackColor = True
        '
        'frmPriSemafor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnZatvori
        Me.ClientSize = New System.Drawing.Size(729, 465)
        Me.Controls.Add(Me.btnZatvori)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.txtOdgovor)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtPitanje)
        Me.Controls.Add(Me.picZnak)
        Me.Name = "frmPriSemafor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Svetlosni znakovi"
        CType(Me.picZnak, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picZnak As System.Windows.Forms.PictureBox
    Friend WithEvents txtPitanje As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtOdgovor As System.Windows.Forms.TextBox
    Friend WithEvents btnPrev As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnZatvori As System.Windows.Forms.Button
End Class
