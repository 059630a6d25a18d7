<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SystemCleanup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SystemCleanup))
        Me.BtDecrapifier = New System.Windows.Forms.Button()
        Me.BtCCleaner = New System.Windows.Forms.Button()
        Me.BtBack = New System.Windows.Forms.Button()
        Me.BtWise = New System.Windows.Forms.Button()
        Me.BtMain = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'BtDecrapifier
        '
        Me.BtDecrapifier.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtDecrapifier.Font = New System.Drawing.Font("Book Antiqua", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtDecrapifier.ForeColor = System.Drawing.Color.Black
        Me.BtDecrapifier.Location = New System.Drawing.Point(291, 348)
        Me.BtDecrapifier.Name = "BtDecrapifier"
        Me.BtDecrapifier.Size = New System.Drawing.Size(163, 57)
        Me.BtDecrapifier.TabIndex = 2
        Me.BtDecrapifier.Text = "PC-Decrapifier"
        Me.BtDecrapifier.UseVisualStyleBackColor = False
        '
        'BtCCleaner
        '
        Me.BtCCleaner.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtCCleaner.Font = New System.Drawing.Font("Book Antiqua", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtCCleaner.ForeColor = System.Drawing.Color.Black
        Me.BtCCleaner.Location = New System.Drawing.Point(291, 82)
        Me.BtCCleaner.Name = "BtCCleaner"
        Me.BtCCleaner.Size = New System.Drawing.Size(163, 57)
        Me.BtCCleaner.TabIndex = 3
        Me.BtCCleaner.Text = "CCleaner"
        Me.BtCCleaner.UseVisualStyleBackColor = False
        '
        'BtBack
        '
        Me.BtBack.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtBack.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtBack.ForeColor = System.Drawing.Color.Black
        Me.BtBack.Location = New System.Drawing.Point(2, 443)
        Me.BtBack.Name = "BtBack"
        Me.BtBack.Size = New System.Drawing.Size(100, 35)
        Me.BtBack.TabIndex = 4
        Me.BtBack.Text = "Back"
        Me.BtBack.UseVisualStyleBackColor = False
        '
        'BtWise
        '
        Me.BtWise.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtWise.Font = New System.Drawing.Font("Book Antiqua", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtWise.ForeColor = System.Drawing.Color.Black
        Me.BtWise.Location = New System.Drawing.Point(291, 215)
        Me.BtWise.Name = "BtWise"
        Me.BtWise.Size = New System.Drawing.Size(163, 57)
        Me.BtWise.TabIndex = 5
        Me.BtWise.Text = "Wise Disk Cleaner"
        Me.BtWise.UseVisualStyleBackColor = False
        '
        'BtMain
        '
        Me.BtMain.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtMain.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtMain.ForeColor = System.Drawing.Color.Black
        Me.BtMain.Location = New System.Drawing.Point(619, 443)
        Me.BtMain.Name = "BtMain"
        Me.BtMain.Size = New System.Drawing.Size(122, 35)
        Me.BtMain.TabIndex = 6
        Me.BtMain.Text = "Main Console"
        Me.BtMain.UseVisualStyleBackColor = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Cyan
        Me.LinkLabel1.Location = New System.Drawing.Point(206, 25)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(324, 20)
        Me.LinkLabel1.TabIndex = 7
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Are you cleaning the registry?  Please read this."
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.LinkColor = System.Drawing.Color.Cyan
        Me.LinkLabel2.Location = New System.Drawing.Point(354, 277)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(36, 20)
        Me.LinkLabel2.TabIndex = 8
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Info"
        '
        'SystemCleanup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(744, 481)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.BtMain)
        Me.Controls.Add(Me.BtWise)
        Me.Controls.Add(Me.BtBack)
        Me.Controls.Add(Me.BtCCleaner)
        Me.Controls.Add(Me.BtDecrapifier)
        Me.Font = New System.Drawing.Font("Book Antiqua", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaximizeBox = False
        Me.Name = "SystemCleanup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "System Cleanup"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtDecrapifier As System.Windows.Forms.Button
    Friend WithEvents BtCCleaner As System.Windows.Forms.Button
    Friend WithEvents BtBack As System.Windows.Forms.Button
    Friend WithEvents BtWise As System.Windows.Forms.Button
    Friend WithEvents BtMain As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
End Class
