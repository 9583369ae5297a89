<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPriZakon2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPriZakon2))
        Me.rtfBox2 = New System.Windows.Forms.RichTextBox
        Me.btnZatvori = New System.Windows.Forms.Button
        Me.SearchText = New System.Windows.Forms.TextBox
        Me.btnPretraga = New System.Windows.Forms.Button
        Me.btnNext = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'rtfBox2
        '
        Me.rtfBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rtfBox2.Location = New System.Drawing.Point(12, 35)
        Me.rtfBox2.Name = "rtfBox2"
        Me.rtfBox2.Size = New System.Drawing.Size(748, 509)
        Me.rtfBox2.TabIndex = 4
        Me.rtfBox2.Text = ""
        '
        'btnZatvori
        '
        Me.btnZatvori.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnZatvori.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnZatvori.Image = CType(resources.GetObject("btnZatvori.Image"), System.Drawing.Image)
        Me.btnZatvori.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnZatvori.Location = New System.Drawing.Point(685, 5)
        Me.btnZatvori.Name = "btnZatvori"
        Me.btnZatvori.Size = New System.Drawing.Size(75, 23)
        Me.btnZatvori.TabIndex = 3
        Me.btnZatvori.Text = "&Zatvori"
        Me.btnZatvori.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnZatvori.UseVisualStyleBackColor = True
        '
        'SearchText
        '
        Me.SearchText.Location = New System.Drawing.Point(12, 6)
        Me.SearchText.Name = "SearchText"
        Me.SearchText.Size = New System.Drawing.Size(292, 20)
        Me.SearchText.TabIndex = 0
        '
        'btnPretraga
        '
        Me.btnPretraga.Image = CType(resources.GetObject("btnPretraga.Image"), System.Drawing.Image)
        Me.btnPretraga.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPretraga.Location = New System.Drawing.Point(323, 5)
        Me.btnPretraga.Name = "btnPretraga"
        Me.btnPretraga.Size = New System.Drawing.Size(75, 23)
        Me.btnPretraga.TabIndex = 1
        Me.btnPretraga.Text = "&Pretraga"
        Me.btnPretraga.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPretraga.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Enabled = False
        Me.btnNext.Image = CType(resources.GetObject("btnNext.Image"), System.Drawing.Image)
        Me.btnNext.Location = New System.Drawing.Point(414, 5)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(35, 23)
        Me.btnNext.TabIndex = 2
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'frmPriZakon2
        '
        Me.AcceptButton = Me.btnPretraga
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnZatvori
        Me.ClientSize = New System.Drawing.Size(772, 556)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPretraga)
        Me.Controls.Add(Me.SearchText)
        Me.Controls.Add(Me.btnZatvori)
        Me.Controls.Add(Me.rtfBox2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmPriZakon2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Zakon"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rtfBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents btnZatvori As System.Windows.Forms.Button
    Friend WithEvents SearchText As System.Windows.Forms.TextBox
    Friend WithEvents btnPretraga As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
End Class
