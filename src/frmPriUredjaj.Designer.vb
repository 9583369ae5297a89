<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPriUredjaj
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
        Me.txtUredjaj = New System.Windows.Forms.TextBox()
        Me.btnZatvori = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txtUredjaj
        '
        Me.txtUredjaj.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUredjaj.Location = New System.Drawing.Point(12, 12)
        Me.txtUredjaj.Multiline = True
        Me.txtUredjaj.Name = "txtUredjaj"
        Me.txtUredjaj.ReadOnly = True
        Me.txtUredjaj.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtUredjaj.Size = New System.Drawing.Size(718, 456)
        Me.txtUredjaj.TabIndex = 0
        '
        'btnZatvori
        '
        Me.btnZatvori.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnZatvori.Location = New System.Drawing.Point(655, 477)
        Me.btnZatvori.Name = "btnZatvori"
        Me.btnZatvori.Size = New System.Drawing.Size(75, 23)
        Me.btnZatvori.TabIndex = 1
        Me.btnZatvori.Text = "&Zatvori"
        Me.btnZatvori.UseVisualStyleBackColor = True
        '
        'frmPriUredjaj
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnZatvori
        Me.ClientSize = New System.Drawing.Size(742, 516)
        Me.Controls.Add(Me.btnZatvori)
        Me.Controls.Add(Me.txtUredjaj)
        Me.Name = "frmPriUredjaj"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Uređaji"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnZatvori As System.Windows.Forms.Button
    Friend WithEvents txtUredjaj As System.Windows.Forms.TextBox
End Class
