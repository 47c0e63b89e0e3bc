<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class About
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(About))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.ProdLbl = New System.Windows.Forms.Label
        Me.ComLbl = New System.Windows.Forms.Label
        Me.BreakLbl = New System.Windows.Forms.Label
        Me.AboutOkBtn = New System.Windows.Forms.Button
        Me.Versionlbl = New System.Windows.Forms.Label
        Me.CopyLbl = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, -2)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(312, 234)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'ProdLbl
        '
        Me.ProdLbl.AutoSize = True
        Me.ProdLbl.Font = New System.Drawing.Font("Neck Candy", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProdLbl.ForeColor = System.Drawing.SystemColors.Desktop
        Me.ProdLbl.Location = New System.Drawing.Point(-1, 254)
        Me.ProdLbl.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ProdLbl.Name = "ProdLbl"
        Me.ProdLbl.Size = New System.Drawing.Size(303, 33)
        Me.ProdLbl.TabIndex = 1
        Me.ProdLbl.Text = "Morning Coffee"
        '
        'ComLbl
        '
        Me.ComLbl.AutoSize = True
        Me.ComLbl.Font = New System.Drawing.Font("Dodger", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComLbl.ForeColor = System.Drawing.Color.Navy
        Me.ComLbl.Location = New System.Drawing.Point(1, 235)
        Me.ComLbl.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ComLbl.Name = "ComLbl"
        Me.ComLbl.Size = New System.Drawing.Size(231, 19)
        Me.ComLbl.TabIndex = 2
        Me.ComLbl.Text = "Fabrikam Works"
        '
        'BreakLbl
        '
        Me.BreakLbl.AutoSize = True
        Me.BreakLbl.Location = New System.Drawing.Point(-52, 334)
        Me.BreakLbl.Name = "BreakLbl"
        Me.BreakLbl.Size = New System.Drawing.Size(547, 13)
        Me.BreakLbl.TabIndex = 3
        Me.BreakLbl.Text = "---------------------------------------------------------------------------------------------------------------------------------------"
        '
        'AboutOkBtn
        '
        Me.AboutOkBtn.Location = New System.Drawing.Point(227, 350)
        Me.AboutOkBtn.Name = "AboutOkBtn"
        Me.AboutOkBtn.Size = New System.Drawing.Size(75, 23)
        Me.AboutOkBtn.TabIndex = 4
        Me.AboutOkBtn.Text = "OK"
        Me.AboutOkBtn.UseVisualStyleBackColor = True
        '
        'Versionlbl
        '
        Me.Versionlbl.AutoSize = True
        Me.Versionlbl.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Versionlbl.Location = New System.Drawing.Point(2, 301)
        Me.Versionlbl.Name = "Versionlbl"
        Me.Versionlbl.Size = New System.Drawing.Size(91, 17)
        Me.Versionlbl.TabIndex = 5
        Me.Versionlbl.Text = "Version: 1.0"
        '
        'CopyLbl
        '
        Me.CopyLbl.AutoSize = True
        Me.CopyLbl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CopyLbl.Location = New System.Drawing.Point(2, 318)
        Me.CopyLbl.Name = "CopyLbl"
        Me.CopyLbl.Size = New System.Drawing.Size(280, 14)
        Me.CopyLbl.TabIndex = 6
        Me.CopyLbl.Text = "Copyright 2006 Fabrikam Works. All Rights Reserved."
        '
        'About
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(310, 377)
        Me.ControlBox = False
        Me.Controls.Add(Me.CopyLbl)
        Me.Controls.Add(Me.Versionlbl)
        Me.Controls.Add(Me.AboutOkBtn)
        Me.Controls.Add(Me.BreakLbl)
        Me.Controls.Add(Me.ComLbl)
        Me.Controls.Add(Me.ProdLbl)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Name = "About"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "About Morning Coffee"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ProdLbl As System.Windows.Forms.Label
    Friend WithEvents ComLbl As System.Windows.Forms.Label
    Friend WithEvents BreakLbl As System.Windows.Forms.Label
    Friend WithEvents AboutOkBtn As System.Windows.Forms.Button
    Friend WithEvents Versionlbl As System.Windows.Forms.Label
    Friend WithEvents CopyLbl As System.Windows.Forms.Label
End Class
