<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExerciseForm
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

    Friend WithEvents btnVpsp As System.Windows.Forms.Button
    Friend WithEvents btnVa As System.Windows.Forms.Button
    Friend WithEvents btnVb As System.Windows.Forms.Button
    Friend WithEvents btnVcd As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnVkraj As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ExerciseForm))
        Me.btnVpsp = New System.Windows.Forms.Button
        Me.btnVa = New System.Windows.Forms.Button
        Me.btnVb = New System.Windows.Forms.Button
        Me.btnVcd = New System.Windows.Forms.Button
        Me.btnVkraj = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnVpsp
        '
        Me.btnVpsp.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVpsp.BackColor = System.Drawing.SystemColors.Highlight
        Me.btnVpsp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnVpsp.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVpsp.Location = New System.Drawing.Point(19, 20)
        Me.btnVpsp.Name = "btnVpsp"
        Me.btnVpsp.Size = New System.Drawing.Size(230, 57)
        Me.btnVpsp.TabIndex = 0
        Me.btnVpsp.Text = "&PSP"
        Me.btnVpsp.UseVisualStyleBackColor = False
        '
        'btnVa
        '
        Me.btnVa.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVa.BackColor = System.Drawing.SystemColors.Highlight
        Me.btnVa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnVa.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVa.Location = New System.Drawing.Point(19, 84)
        Me.btnVa.Name = "btnVa"
        Me.btnVa.Size = New System.Drawing.Size(230, 57)
        Me.btnVa.TabIndex = 1
        Me.btnVa.Text = "&A"
        Me.btnVa.UseVisualStyleBackColor = False
        '
        'btnVb
        '
        Me.btnVb.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVb.BackColor = System.Drawing.SystemColors.Highlight
        Me.btnVb.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnVb.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVb.Location = New System.Drawing.Point(19, 148)
        Me.btnVb.Name = "btnVb"
        Me.btnVb.Size = New System.Drawing.Size(230, 57)
        Me.btnVb.TabIndex = 2
        Me.btnVb.Text = "&B"
        Me.btnVb.UseVisualStyleBackColor = False
        '
        'btnVcd
        '
        Me.btnVcd.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVcd.BackColor = System.Drawing.SystemColors.Highlight
        Me.btnVcd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnVcd.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVcd.Location = New System.Drawing.Point(19, 212)
        Me.btnVcd.Name = "btnVcd"
        Me.btnVcd.Size = New System.Drawing.Size(230, 57)
        Me.btnVcd.TabIndex = 3
        Me.btnVcd.Text = "&C-D"
        Me.btnVcd.UseVisualStyleBackColor = False
        '
        'btnVkraj
        '
        Me.btnVkraj.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVkraj.BackColor = System.Drawing.SystemColors.Highlight
        Me.btnVkraj.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnVkraj.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnVkraj.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVkraj.Location = New System.Drawing.Point(19, 292)
        Me.btnVkraj.Name = "btnVkraj"
        Me.btnVkraj.Size = New System.Drawing.Size(230, 57)
        Me.btnVkraj.TabIndex = 4
        Me.btnVkraj.Text = "&Kraj"
        Me.btnVkraj.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.SkyBlue
        Me.GroupBox1.Controls.Add(Me.btnVkraj)
        Me.GroupBox1.Controls.Add(Me.btnVcd)
        Me.GroupBox1.Controls.Add(Me.btnVb)
        Me.GroupBox1.Controls.Add(Me.btnVa)
        Me.GroupBox1.Controls.Add(Me.btnVpsp)
        Me.GroupBox1.Location = New System.Drawing.Point(287, 124)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(271, 374)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Izbor"
        '
        'ExerciseForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.LightSkyBlue
        Me.CancelButton = Me.btnVkraj
        Me.ClientSize = New System.Drawing.Size(842, 616)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ExerciseForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VEŽBA"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
