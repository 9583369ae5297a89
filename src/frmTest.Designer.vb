<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTest
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents btnTpsp As System.Windows.Forms.Button
    Friend WithEvents btnTa As System.Windows.Forms.Button
    Friend WithEvents btnTb As System.Windows.Forms.Button
    Friend WithEvents btnTcd As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnTkraj As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTest))
        Me.btnTpsp = New System.Windows.Forms.Button()
        Me.btnTa = New System.Windows.Forms.Button()
        Me.btnTb = New System.Windows.Forms.Button()
        Me.btnTcd = New System.Windows.Forms.Button()
        Me.btnTkraj = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnTpsp
        '
        Me.btnTpsp.BackColor = System.Drawing.SystemColors.Highlight
        Me.btnTpsp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTpsp.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTpsp.Location = New System.Drawing.Point(21, 15)
        Me.btnTpsp.Name = "btnTpsp"
        Me.btnTpsp.Size = New System.Drawing.Size(230, 57)
        Me.btnTpsp.TabIndex = 0
        Me.btnTpsp.Text = "&PSP"
        Me.btnTpsp.UseVisualStyleBackColor = False
        '
        'btnTa
        '
        Me.btnTa.BackColor = System.Drawing.SystemColors.Highlight
        Me.btnTa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTa.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTa.Location = New System.Drawing.Point(21, 79)
        Me.btnTa.Name = "btnTa"
        Me.btnTa.Size = New System.Drawing.Size(230, 57)
        Me.btnTa.TabIndex = 1
        Me.btnTa.Text = "&A"
        Me.btnTa.UseVisualStyleBackColor = False
        '
        'btnTb
        '
        Me.btnTb.BackColor = System.Drawing.SystemColors.Highlight
        Me.btnTb.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTb.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTb.Location = New System.Drawing.Point(21, 143)
        Me.btnTb.Name = "btnTb"
        Me.btnTb.Size = New System.Drawing.Size(230, 57)
        Me.btnTb.TabIndex = 2
        Me.btnTb.Text = "&B"
        Me.btnTb.UseVisualStyleBackColor = False
        '
        'btnTcd
        '
        Me.btnTcd.BackColor = System.Drawing.SystemColors.Highlight
        Me.btnTcd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTcd.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTcd.Location = New System.Drawing.Point(21, 207)
        Me.btnTcd.Name = "btnTcd"
        Me.btnTcd.Size = New System.Drawing.Size(230, 57)
        Me.btnTcd.TabIndex = 3
        Me.btnTcd.Text = "&C-D"
        Me.btnTcd.UseVisualStyleBackColor = False
        '
        'btnTkraj
        '
        Me.btnTkraj.BackColor = System.Drawing.SystemColors.Highlight
        Me.btnTkraj.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTkraj.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnTkraj.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTkraj.Location = New System.Drawing.Point(21, 271)
        Me.btnTkraj.Name = "btnTkraj"
        Me.btnTkraj.Size = New System.Drawing.Size(230, 57)
        Me.btnTkraj.TabIndex = 4
        Me.btnTkraj.Text = "&Kraj"
        Me.btnTkraj.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.SkyBlue
        Me.GroupBox1.Controls.Add(Me.btnTkraj)
        Me.GroupBox1.Controls.Add(Me.btnTcd)
        Me.GroupBox1.Controls.Add(Me.btnTb)
        Me.GroupBox1.Controls.Add(Me.btnTa)
        Me.GroupBox1.Controls.Add(Me.btnTpsp)
        Me.GroupBox1.Location = New System.Drawing.Point(269, 112)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(268, 354)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Izbor"
        '
        'frmTest
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.LightSkyBlue
        Me.CancelButton = Me.btnTkraj
        Me.ClientSize = New System.Drawing.Size(842, 616)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTest"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Test"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
