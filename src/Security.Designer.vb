<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Security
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Security))
        Me.BTMalware = New System.Windows.Forms.Button()
        Me.BtRootkit = New System.Windows.Forms.Button()
        Me.BtUpdateSoftware = New System.Windows.Forms.Button()
        Me.BtSpywareBlaster = New System.Windows.Forms.Button()
        Me.BtMain = New System.Windows.Forms.Button()
        Me.BtVirus = New System.Windows.Forms.Button()
        Me.BtBackup = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'BTMalware
        '
        Me.BTMalware.BackColor = System.Drawing.Color.DodgerBlue
        Me.BTMalware.Location = New System.Drawing.Point(429, 82)
        Me.BTMalware.Name = "BTMalware"
        Me.BTMalware.Size = New System.Drawing.Size(150, 57)
        Me.BTMalware.TabIndex = 6
        Me.BTMalware.Text = "Anti-Malware" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.BTMalware.UseVisualStyleBackColor = False
        '
        'BtRootkit
        '
        Me.BtRootkit.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtRootkit.Location = New System.Drawing.Point(429, 215)
        Me.BtRootkit.Name = "BtRootkit"
        Me.BtRootkit.Size = New System.Drawing.Size(150, 57)
        Me.BtRootkit.TabIndex = 7
        Me.BtRootkit.Text = "Anti-Rootkit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.BtRootkit.UseVisualStyleBackColor = False
        '
        'BtUpdateSoftware
        '
        Me.BtUpdateSoftware.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtUpdateSoftware.Location = New System.Drawing.Point(157, 215)
        Me.BtUpdateSoftware.Name = "BtUpdateSoftware"
        Me.BtUpdateSoftware.Size = New System.Drawing.Size(150, 57)
        Me.BtUpdateSoftware.TabIndex = 9
        Me.BtUpdateSoftware.Text = "Update Software"
        Me.BtUpdateSoftware.UseVisualStyleBackColor = False
        '
        'BtSpywareBlaster
        '
        Me.BtSpywareBlaster.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtSpywareBlaster.Location = New System.Drawing.Point(157, 348)
        Me.BtSpywareBlaster.Name = "BtSpywareBlaster"
        Me.BtSpywareBlaster.Size = New System.Drawing.Size(150, 57)
        Me.BtSpywareBlaster.TabIndex = 10
        Me.BtSpywareBlaster.Text = "Update SpywareBlaster"
        Me.BtSpywareBlaster.UseVisualStyleBackColor = False
        '
        'BtMain
        '
        Me.BtMain.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtMain.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtMain.Location = New System.Drawing.Point(2, 443)
        Me.BtMain.Name = "BtMain"
        Me.BtMain.Size = New System.Drawing.Size(122, 35)
        Me.BtMain.TabIndex = 11
        Me.BtMain.Text = "Main Console"
        Me.BtMain.UseVisualStyleBackColor = False
        '
        'BtVirus
        '
        Me.BtVirus.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtVirus.Location = New System.Drawing.Point(429, 348)
        Me.BtVirus.Name = "BtVirus"
        Me.BtVirus.Size = New System.Drawing.Size(150, 57)
        Me.BtVirus.TabIndex = 12
        Me.BtVirus.Text = "Anti-Virus" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.BtVirus.UseVisualStyleBackColor = False
        '
        'BtBackup
        '
        Me.BtBackup.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtBackup.Location = New System.Drawing.Point(157, 82)
        Me.BtBackup.Name = "BtBackup"
        Me.BtBackup.Size = New System.Drawing.Size(150, 57)
        Me.BtBackup.TabIndex = 13
        Me.BtBackup.Text = "Backup"
        Me.BtBackup.UseVisualStyleBackColor = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Cyan
        Me.LinkLabel1.Location = New System.Drawing.Point(632, 35)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(38, 19)
        Me.LinkLabel1.TabIndex = 14
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Info"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Book Antiqua", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(76, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(551, 20)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Click ""Info"" for information on two special real-time security programs and more:"
        '
        'Security
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(744, 481)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.BtBackup)
        Me.Controls.Add(Me.BtVirus)
        Me.Controls.Add(Me.BtMain)
        Me.Controls.Add(Me.BtSpywareBlaster)
        Me.Controls.Add(Me.BtUpdateSoftware)
        Me.Controls.Add(Me.BtRootkit)
        Me.Controls.Add(Me.BTMalware)
        Me.Font = New System.Drawing.Font("Book Antiqua", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "Security"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Security"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BTMalware As System.Windows.Forms.Button
    Friend WithEvents BtRootkit As System.Windows.Forms.Button
    Friend WithEvents BtUpdateSoftware As System.Windows.Forms.Button
    Friend WithEvents BtSpywareBlaster As System.Windows.Forms.Button
    Friend WithEvents BtMain As System.Windows.Forms.Button
    Friend WithEvents BtVirus As System.Windows.Forms.Button
    Friend WithEvents BtBackup As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
