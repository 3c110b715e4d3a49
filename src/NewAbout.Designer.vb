<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class newabout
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(newabout))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.OkBtn = New System.Windows.Forms.Button
        Me.CopyrightLbl = New System.Windows.Forms.Label
        Me.VersionLbl = New System.Windows.Forms.Label
        Me.ObteRelLbl = New System.Windows.Forms.Label
        Me.VisitLbl = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.InitialImage = CType(resources.GetObject("PictureBox1.InitialImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(4, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(163, 256)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'OkBtn
        '
        Me.OkBtn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.OkBtn.Location = New System.Drawing.Point(257, 182)
        Me.OkBtn.Name = "OkBtn"
        Me.OkBtn.Size = New System.Drawing.Size(72, 34)
        Me.OkBtn.TabIndex = 4
        Me.OkBtn.Text = "&OK"
        Me.OkBtn.UseVisualStyleBackColor = True
        '
        'CopyrightLbl
        '
        Me.CopyrightLbl.AutoSize = True
        Me.CopyrightLbl.BackColor = System.Drawing.Color.Transparent
        Me.CopyrightLbl.Location = New System.Drawing.Point(190, 89)
        Me.CopyrightLbl.Name = "CopyrightLbl"
        Me.CopyrightLbl.Size = New System.Drawing.Size(98, 13)
        Me.CopyrightLbl.TabIndex = 5
        Me.CopyrightLbl.Text = "(c) ObteRel 2008"
        '
        'VersionLbl
        '
        Me.VersionLbl.AutoSize = True
        Me.VersionLbl.BackColor = System.Drawing.Color.Transparent
        Me.VersionLbl.Location = New System.Drawing.Point(190, 50)
        Me.VersionLbl.Name = "VersionLbl"
        Me.VersionLbl.Size = New System.Drawing.Size(60, 13)
        Me.VersionLbl.TabIndex = 6
        Me.VersionLbl.Text = "Version 1.0"
        '
        'ObteRelLbl
        '
        Me.ObteRelLbl.AutoSize = True
        Me.ObteRelLbl.BackColor = System.Drawing.Color.Transparent
        Me.ObteRelLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObteRelLbl.Location = New System.Drawing.Point(190, 9)
        Me.ObteRelLbl.Name = "ObteRelLbl"
        Me.ObteRelLbl.Size = New System.Drawing.Size(72, 16)
        Me.ObteRelLbl.TabIndex = 7
        Me.ObteRelLbl.Text = "ObteRel"
        '
        'VisitLbl
        '
        Me.VisitLbl.AutoSize = True
        Me.VisitLbl.BackColor = System.Drawing.Color.Transparent
        Me.VisitLbl.Location = New System.Drawing.Point(190, 129)
        Me.VisitLbl.Name = "VisitLbl"
        Me.VisitLbl.Size = New System.Drawing.Size(120, 13)
        Me.VisitLbl.TabIndex = 8
        Me.VisitLbl.Text = "Visit www.runtracker.example"
        '
        'newabout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(415, 262)
        Me.Controls.Add(Me.VisitLbl)
        Me.Controls.Add(Me.ObteRelLbl)
        Me.Controls.Add(Me.VersionLbl)
        Me.Controls.Add(Me.CopyrightLbl)
        Me.Controls.Add(Me.OkBtn)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "newabout"
        Me.Text = "About"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents OkBtn As System.Windows.Forms.Button
    Friend WithEvents CopyrightLbl As System.Windows.Forms.Label
    Friend WithEvents VersionLbl As System.Windows.Forms.Label
    Friend WithEvents ObteRelLbl As System.Windows.Forms.Label
    Friend WithEvents VisitLbl As System.Windows.Forms.Label
End Class
