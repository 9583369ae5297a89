<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRegistracija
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
        Me.btnZatvori = New System.Windows.Forms.Button
        Me.txtPoruka = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'btnZatvori
        '
        Me.btnZatvori.Location = New System.Drawing.Point(337, 100)
        Me.btnZatvori.Name = "btnZatvori"
        Me.btnZatvori.Size = New System.Drawing.Size(82, 25)
        Me.btnZatvori.TabIndex = 0
        Me.btnZatvori.Text = "&Zatvori"
        Me.btnZatvori.UseVisualStyleBackColor = True
        '
        'txtPoruka
        '
        Me.txtPoruka.Location = New System.Drawing.Point(12, 12)
        Me.txtPoruka.Multiline = True
        Me.txtPoruka.Name = "txtPoruka"
        Me.txtPoruka.ReadOnly = True
        Me.txtPoruka.Size = New System.Drawing.Size(407, 80)
        Me.txtPoruka.TabIndex = 1
        Me.txtPoruka.Text = "Ova kopija programa nije registrovana."
        '
        'frmRegistracija
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnZatvori
        Me.ClientSize = New System.Drawing.Size(431, 137)
        Me.Controls.Add(Me.txtPoruka)
        Me.Controls.Add(Me.btnZatvori)
        Me.Name = "frmRegistracija"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Registracija"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnZatvori As System.Windows.Forms.Button
    Friend WithEvents txtPoruka As System.Windows.Forms.TextBox
End Class
