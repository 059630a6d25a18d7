<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VirusScan
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VirusScan))
        Me.BtBack = New System.Windows.Forms.Button()
        Me.BtSophos = New System.Windows.Forms.Button()
        Me.BtMain = New System.Windows.Forms.Button()
        Me.BtNorton = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LLinfoNorton = New System.Windows.Forms.LinkLabel()
        Me.LLinfoSophos = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'BtBack
        '
        Me.BtBack.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtBack.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtBack.ForeColor = System.Drawing.Color.Black
        Me.BtBack.Location = New System.Drawing.Point(2, 443)
        Me.BtBack.Name = "BtBack"
        Me.BtBack.Size = New System.Drawing.Size(100, 35)
        Me.BtBack.TabIndex = 3
        Me.BtBack.Text = "Back"
        Me.BtBack.UseVisualStyleBackColor = False
        '
        'BtSophos
        '
        Me.BtSophos.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtSophos.Font = New System.Drawing.Font("Book Antiqua", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtSophos.ForeColor = System.Drawing.Color.Black
        Me.BtSophos.Location = New System.Drawing.Point(429, 96)
        Me.BtSophos.Name = "BtSophos"
        Me.BtSophos.Size = New System.Drawing.Size(150, 57)
        Me.BtSophos.TabIndex = 4
        Me.BtSophos.Text = "Sophos Virus" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Removal Tool"
        Me.BtSophos.UseVisualStyleBackColor = False
        '
        'BtMain
        '
        Me.BtMain.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtMain.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtMain.ForeColor = System.Drawing.Color.Black
        Me.BtMain.Location = New System.Drawing.Point(619, 443)
        Me.BtMain.Name = "BtMain"
        Me.BtMain.Size = New System.Drawing.Size(122, 35)
        Me.BtMain.TabIndex = 5
        Me.BtMain.Text = "Main Console"
        Me.BtMain.UseVisualStyleBackColor = False
        '
        'BtNorton
        '
        Me.BtNorton.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtNorton.Font = New System.Drawing.Font("Book Antiqua", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtNorton.ForeColor = System.Drawing.Color.Black
        Me.BtNorton.Location = New System.Drawing.Point(157, 96)
        Me.BtNorton.Name = "BtNorton"
        Me.BtNorton.Size = New System.Drawing.Size(150, 57)
        Me.BtNorton.TabIndex = 6
        Me.BtNorton.Text = "Norton" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Power Eraser"
        Me.BtNorton.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(21, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(692, 40)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Norton Power Eraser and Sophos Virus Removal Tool are used for on-demand virus sc" & _
            "ans.  This serves" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "as a useful way to double check for any virus/malware issues."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(21, 180)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(712, 220)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'LLinfoNorton
        '
        Me.LLinfoNorton.AutoSize = True
        Me.LLinfoNorton.LinkColor = System.Drawing.Color.Cyan
        Me.LLinfoNorton.Location = New System.Drawing.Point(313, 133)
        Me.LLinfoNorton.Name = "LLinfoNorton"
        Me.LLinfoNorton.Size = New System.Drawing.Size(36, 20)
        Me.LLinfoNorton.TabIndex = 9
        Me.LLinfoNorton.TabStop = True
        Me.LLinfoNorton.Text = "Info"
        '
        'LLinfoSophos
        '
        Me.LLinfoSophos.AutoSize = True
        Me.LLinfoSophos.LinkColor = System.Drawing.Color.Cyan
        Me.LLinfoSophos.Location = New System.Drawing.Point(585, 133)
        Me.LLinfoSophos.Name = "LLinfoSophos"
        Me.LLinfoSophos.Size = New System.Drawing.Size(36, 20)
        Me.LLinfoSophos.TabIndex = 10
        Me.LLinfoSophos.TabStop = True
        Me.LLinfoSophos.Text = "Info"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Cyan
        Me.LinkLabel1.Location = New System.Drawing.Point(279, 422)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(184, 20)
        Me.LinkLabel1.TabIndex = 11
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Choosing Your Anti-Virus"
        '
        'VirusScan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(744, 481)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.LLinfoSophos)
        Me.Controls.Add(Me.LLinfoNorton)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BtNorton)
        Me.Controls.Add(Me.BtMain)
        Me.Controls.Add(Me.BtSophos)
        Me.Controls.Add(Me.BtBack)
        Me.Font = New System.Drawing.Font("Book Antiqua", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaximizeBox = False
        Me.Name = "VirusScan"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Anti-Virus page 1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtBack As System.Windows.Forms.Button
    Friend WithEvents BtSophos As System.Windows.Forms.Button
    Friend WithEvents BtMain As System.Windows.Forms.Button
    Friend WithEvents BtNorton As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LLinfoNorton As System.Windows.Forms.LinkLabel
    Friend WithEvents LLinfoSophos As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
End Class
