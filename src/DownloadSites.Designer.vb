<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DownloadSites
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DownloadSites))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtBack = New System.Windows.Forms.Button()
        Me.LinkBCDownloads = New System.Windows.Forms.LinkLabel()
        Me.LinkBCSTDownloads = New System.Windows.Forms.LinkLabel()
        Me.LinkFilePuma = New System.Windows.Forms.LinkLabel()
        Me.LinkGizmos = New System.Windows.Forms.LinkLabel()
        Me.LinkMajorGeeks = New System.Windows.Forms.LinkLabel()
        Me.LinkNinite = New System.Windows.Forms.LinkLabel()
        Me.LinkSnapFiles = New System.Windows.Forms.LinkLabel()
        Me.LinkSoftpedia = New System.Windows.Forms.LinkLabel()
        Me.LinkTechSpot = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(29, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(682, 120)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'BtBack
        '
        Me.BtBack.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtBack.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtBack.ForeColor = System.Drawing.Color.Black
        Me.BtBack.Location = New System.Drawing.Point(2, 443)
        Me.BtBack.Name = "BtBack"
        Me.BtBack.Size = New System.Drawing.Size(122, 35)
        Me.BtBack.TabIndex = 10
        Me.BtBack.Text = "Main Console"
        Me.BtBack.UseVisualStyleBackColor = False
        '
        'LinkBCDownloads
        '
        Me.LinkBCDownloads.AutoSize = True
        Me.LinkBCDownloads.LinkColor = System.Drawing.Color.Cyan
        Me.LinkBCDownloads.Location = New System.Drawing.Point(29, 183)
        Me.LinkBCDownloads.Name = "LinkBCDownloads"
        Me.LinkBCDownloads.Size = New System.Drawing.Size(219, 20)
        Me.LinkBCDownloads.TabIndex = 11
        Me.LinkBCDownloads.TabStop = True
        Me.LinkBCDownloads.Text = "Bleeping Computer Downloads"
        '
        'LinkBCSTDownloads
        '
        Me.LinkBCSTDownloads.AutoSize = True
        Me.LinkBCSTDownloads.LinkColor = System.Drawing.Color.Cyan
        Me.LinkBCSTDownloads.Location = New System.Drawing.Point(29, 210)
        Me.LinkBCSTDownloads.Name = "LinkBCSTDownloads"
        Me.LinkBCSTDownloads.Size = New System.Drawing.Size(316, 20)
        Me.LinkBCSTDownloads.TabIndex = 12
        Me.LinkBCSTDownloads.TabStop = True
        Me.LinkBCSTDownloads.Text = "Bleeping Computer Security Tools Downloads"
        '
        'LinkFilePuma
        '
        Me.LinkFilePuma.AutoSize = True
        Me.LinkFilePuma.LinkColor = System.Drawing.Color.Cyan
        Me.LinkFilePuma.Location = New System.Drawing.Point(29, 237)
        Me.LinkFilePuma.Name = "LinkFilePuma"
        Me.LinkFilePuma.Size = New System.Drawing.Size(71, 20)
        Me.LinkFilePuma.TabIndex = 13
        Me.LinkFilePuma.TabStop = True
        Me.LinkFilePuma.Text = "FilePuma"
        '
        'LinkGizmos
        '
        Me.LinkGizmos.AutoSize = True
        Me.LinkGizmos.LinkColor = System.Drawing.Color.Cyan
        Me.LinkGizmos.Location = New System.Drawing.Point(29, 264)
        Me.LinkGizmos.Name = "LinkGizmos"
        Me.LinkGizmos.Size = New System.Drawing.Size(128, 20)
        Me.LinkGizmos.TabIndex = 14
        Me.LinkGizmos.TabStop = True
        Me.LinkGizmos.Text = "Gizmo's Freeware"
        '
        'LinkMajorGeeks
        '
        Me.LinkMajorGeeks.AutoSize = True
        Me.LinkMajorGeeks.LinkColor = System.Drawing.Color.Cyan
        Me.LinkMajorGeeks.Location = New System.Drawing.Point(29, 291)
        Me.LinkMajorGeeks.Name = "LinkMajorGeeks"
        Me.LinkMajorGeeks.Size = New System.Drawing.Size(88, 20)
        Me.LinkMajorGeeks.TabIndex = 15
        Me.LinkMajorGeeks.TabStop = True
        Me.LinkMajorGeeks.Text = "MajorGeeks"
        '
        'LinkNinite
        '
        Me.LinkNinite.AutoSize = True
        Me.LinkNinite.LinkColor = System.Drawing.Color.Cyan
        Me.LinkNinite.Location = New System.Drawing.Point(29, 318)
        Me.LinkNinite.Name = "LinkNinite"
        Me.LinkNinite.Size = New System.Drawing.Size(50, 20)
        Me.LinkNinite.TabIndex = 16
        Me.LinkNinite.TabStop = True
        Me.LinkNinite.Text = "Ninite"
        '
        'LinkSnapFiles
        '
        Me.LinkSnapFiles.AutoSize = True
        Me.LinkSnapFiles.LinkColor = System.Drawing.Color.Cyan
        Me.LinkSnapFiles.Location = New System.Drawing.Point(29, 345)
        Me.LinkSnapFiles.Name = "LinkSnapFiles"
        Me.LinkSnapFiles.Size = New System.Drawing.Size(72, 20)
        Me.LinkSnapFiles.TabIndex = 17
        Me.LinkSnapFiles.TabStop = True
        Me.LinkSnapFiles.Text = "SnapFiles"
        '
        'LinkSoftpedia
        '
        Me.LinkSoftpedia.AutoSize = True
        Me.LinkSoftpedia.LinkColor = System.Drawing.Color.Cyan
        Me.LinkSoftpedia.Location = New System.Drawing.Point(29, 372)
        Me.LinkSoftpedia.Name = "LinkSoftpedia"
        Me.LinkSoftpedia.Size = New System.Drawing.Size(72, 20)
        Me.LinkSoftpedia.TabIndex = 18
        Me.LinkSoftpedia.TabStop = True
        Me.LinkSoftpedia.Text = "Softpedia"
        '
        'LinkTechSpot
        '
        Me.LinkTechSpot.AutoSize = True
        Me.LinkTechSpot.LinkColor = System.Drawing.Color.Cyan
        Me.LinkTechSpot.Location = New System.Drawing.Point(29, 399)
        Me.LinkTechSpot.Name = "LinkTechSpot"
        Me.LinkTechSpot.Size = New System.Drawing.Size(71, 20)
        Me.LinkTechSpot.TabIndex = 19
        Me.LinkTechSpot.TabStop = True
        Me.LinkTechSpot.Text = "TechSpot"
        '
        'DownloadSites
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(744, 481)
        Me.Controls.Add(Me.LinkTechSpot)
        Me.Controls.Add(Me.LinkSoftpedia)
        Me.Controls.Add(Me.LinkSnapFiles)
        Me.Controls.Add(Me.LinkNinite)
        Me.Controls.Add(Me.LinkMajorGeeks)
        Me.Controls.Add(Me.LinkGizmos)
        Me.Controls.Add(Me.LinkFilePuma)
        Me.Controls.Add(Me.LinkBCSTDownloads)
        Me.Controls.Add(Me.LinkBCDownloads)
        Me.Controls.Add(Me.BtBack)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Book Antiqua", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaximizeBox = False
        Me.Name = "DownloadSites"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Recommended Download Sites"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtBack As System.Windows.Forms.Button
    Friend WithEvents LinkBCDownloads As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkBCSTDownloads As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkFilePuma As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkGizmos As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkMajorGeeks As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkNinite As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkSnapFiles As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkSoftpedia As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkTechSpot As System.Windows.Forms.LinkLabel
End Class
