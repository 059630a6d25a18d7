<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainConsole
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainConsole))
        Me.BtSecurity = New System.Windows.Forms.Button()
        Me.BtMaintenance = New System.Windows.Forms.Button()
        Me.BtMoreUtilities = New System.Windows.Forms.Button()
        Me.BtInfo = New System.Windows.Forms.Button()
        Me.BtDownloadSites = New System.Windows.Forms.Button()
        Me.BtDaily = New System.Windows.Forms.Button()
        Me.BtWeekly = New System.Windows.Forms.Button()
        Me.BtMonthly = New System.Windows.Forms.Button()
        Me.BtUpdates = New System.Windows.Forms.Button()
        Me.BtAbout = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'BtSecurity
        '
        Me.BtSecurity.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtSecurity.Font = New System.Drawing.Font("Book Antiqua", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtSecurity.ForeColor = System.Drawing.Color.Black
        Me.BtSecurity.Location = New System.Drawing.Point(28, 82)
        Me.BtSecurity.Name = "BtSecurity"
        Me.BtSecurity.Size = New System.Drawing.Size(150, 57)
        Me.BtSecurity.TabIndex = 0
        Me.BtSecurity.Text = "Security"
        Me.BtSecurity.UseVisualStyleBackColor = False
        '
        'BtMaintenance
        '
        Me.BtMaintenance.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtMaintenance.Font = New System.Drawing.Font("Book Antiqua", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtMaintenance.ForeColor = System.Drawing.Color.Black
        Me.BtMaintenance.Location = New System.Drawing.Point(206, 82)
        Me.BtMaintenance.Name = "BtMaintenance"
        Me.BtMaintenance.Size = New System.Drawing.Size(150, 57)
        Me.BtMaintenance.TabIndex = 1
        Me.BtMaintenance.Text = "Maintenance"
        Me.BtMaintenance.UseVisualStyleBackColor = False
        '
        'BtMoreUtilities
        '
        Me.BtMoreUtilities.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtMoreUtilities.Font = New System.Drawing.Font("Book Antiqua", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtMoreUtilities.ForeColor = System.Drawing.Color.Black
        Me.BtMoreUtilities.Location = New System.Drawing.Point(384, 82)
        Me.BtMoreUtilities.Name = "BtMoreUtilities"
        Me.BtMoreUtilities.Size = New System.Drawing.Size(150, 57)
        Me.BtMoreUtilities.TabIndex = 2
        Me.BtMoreUtilities.Text = "More Utilities"
        Me.BtMoreUtilities.UseVisualStyleBackColor = False
        '
        'BtInfo
        '
        Me.BtInfo.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtInfo.Font = New System.Drawing.Font("Book Antiqua", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtInfo.ForeColor = System.Drawing.Color.Black
        Me.BtInfo.Location = New System.Drawing.Point(562, 82)
        Me.BtInfo.Name = "BtInfo"
        Me.BtInfo.Size = New System.Drawing.Size(150, 57)
        Me.BtInfo.TabIndex = 3
        Me.BtInfo.Text = "Safe Browsing Info"
        Me.BtInfo.UseVisualStyleBackColor = False
        '
        'BtDownloadSites
        '
        Me.BtDownloadSites.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtDownloadSites.Font = New System.Drawing.Font("Book Antiqua", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtDownloadSites.ForeColor = System.Drawing.Color.Black
        Me.BtDownloadSites.Location = New System.Drawing.Point(28, 215)
        Me.BtDownloadSites.Name = "BtDownloadSites"
        Me.BtDownloadSites.Size = New System.Drawing.Size(150, 57)
        Me.BtDownloadSites.TabIndex = 4
        Me.BtDownloadSites.Text = "Download Sites"
        Me.BtDownloadSites.UseVisualStyleBackColor = False
        '
        'BtDaily
        '
        Me.BtDaily.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtDaily.Font = New System.Drawing.Font("Book Antiqua", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtDaily.ForeColor = System.Drawing.Color.Black
        Me.BtDaily.Location = New System.Drawing.Point(206, 215)
        Me.BtDaily.Name = "BtDaily"
        Me.BtDaily.Size = New System.Drawing.Size(150, 57)
        Me.BtDaily.TabIndex = 5
        Me.BtDaily.Text = "Perform Daily"
        Me.BtDaily.UseVisualStyleBackColor = False
        '
        'BtWeekly
        '
        Me.BtWeekly.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtWeekly.Font = New System.Drawing.Font("Book Antiqua", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtWeekly.ForeColor = System.Drawing.Color.Black
        Me.BtWeekly.Location = New System.Drawing.Point(384, 215)
        Me.BtWeekly.Name = "BtWeekly"
        Me.BtWeekly.Size = New System.Drawing.Size(150, 57)
        Me.BtWeekly.TabIndex = 6
        Me.BtWeekly.Text = "Perform Weekly"
        Me.BtWeekly.UseVisualStyleBackColor = False
        '
        'BtMonthly
        '
        Me.BtMonthly.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtMonthly.Font = New System.Drawing.Font("Book Antiqua", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtMonthly.ForeColor = System.Drawing.Color.Black
        Me.BtMonthly.Location = New System.Drawing.Point(562, 215)
        Me.BtMonthly.Name = "BtMonthly"
        Me.BtMonthly.Size = New System.Drawing.Size(150, 57)
        Me.BtMonthly.TabIndex = 7
        Me.BtMonthly.Text = "Perform Monthly"
        Me.BtMonthly.UseVisualStyleBackColor = False
        '
        'BtUpdates
        '
        Me.BtUpdates.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtUpdates.Font = New System.Drawing.Font("Book Antiqua", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtUpdates.ForeColor = System.Drawing.Color.Black
        Me.BtUpdates.Location = New System.Drawing.Point(206, 348)
        Me.BtUpdates.Name = "BtUpdates"
        Me.BtUpdates.Size = New System.Drawing.Size(150, 57)
        Me.BtUpdates.TabIndex = 8
        Me.BtUpdates.Text = "Updates"
        Me.BtUpdates.UseVisualStyleBackColor = False
        '
        'BtAbout
        '
        Me.BtAbout.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtAbout.Font = New System.Drawing.Font("Book Antiqua", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtAbout.ForeColor = System.Drawing.Color.Black
        Me.BtAbout.Location = New System.Drawing.Point(384, 348)
        Me.BtAbout.Name = "BtAbout"
        Me.BtAbout.Size = New System.Drawing.Size(150, 57)
        Me.BtAbout.TabIndex = 9
        Me.BtAbout.Text = "About"
        Me.BtAbout.UseVisualStyleBackColor = False
        '
        'MainConsole
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(744, 481)
        Me.Controls.Add(Me.BtAbout)
        Me.Controls.Add(Me.BtUpdates)
        Me.Controls.Add(Me.BtMonthly)
        Me.Controls.Add(Me.BtWeekly)
        Me.Controls.Add(Me.BtDaily)
        Me.Controls.Add(Me.BtDownloadSites)
        Me.Controls.Add(Me.BtInfo)
        Me.Controls.Add(Me.BtMoreUtilities)
        Me.Controls.Add(Me.BtMaintenance)
        Me.Controls.Add(Me.BtSecurity)
        Me.Font = New System.Drawing.Font("Book Antiqua", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaximizeBox = False
        Me.Name = "MainConsole"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Main Console"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtSecurity As System.Windows.Forms.Button
    Friend WithEvents BtMaintenance As System.Windows.Forms.Button
    Friend WithEvents BtMoreUtilities As System.Windows.Forms.Button
    Friend WithEvents BtInfo As System.Windows.Forms.Button
    Friend WithEvents BtDownloadSites As System.Windows.Forms.Button
    Friend WithEvents BtDaily As System.Windows.Forms.Button
    Friend WithEvents BtWeekly As System.Windows.Forms.Button
    Friend WithEvents BtMonthly As System.Windows.Forms.Button
    Friend WithEvents BtUpdates As System.Windows.Forms.Button
    Friend WithEvents BtAbout As System.Windows.Forms.Button
End Class
