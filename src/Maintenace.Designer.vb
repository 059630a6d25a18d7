<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Maintenace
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Maintenace))
        Me.BtCleanup = New System.Windows.Forms.Button()
        Me.BtDefrag = New System.Windows.Forms.Button()
        Me.BtUninstall = New System.Windows.Forms.Button()
        Me.BtMain = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'BtCleanup
        '
        Me.BtCleanup.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtCleanup.Location = New System.Drawing.Point(291, 215)
        Me.BtCleanup.Name = "BtCleanup"
        Me.BtCleanup.Size = New System.Drawing.Size(163, 57)
        Me.BtCleanup.TabIndex = 5
        Me.BtCleanup.Text = "System Cleanup"
        Me.BtCleanup.UseVisualStyleBackColor = False
        '
        'BtDefrag
        '
        Me.BtDefrag.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtDefrag.Location = New System.Drawing.Point(291, 82)
        Me.BtDefrag.Name = "BtDefrag"
        Me.BtDefrag.Size = New System.Drawing.Size(163, 57)
        Me.BtDefrag.TabIndex = 8
        Me.BtDefrag.Text = "Defragment"
        Me.BtDefrag.UseVisualStyleBackColor = False
        '
        'BtUninstall
        '
        Me.BtUninstall.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtUninstall.Location = New System.Drawing.Point(291, 348)
        Me.BtUninstall.Name = "BtUninstall"
        Me.BtUninstall.Size = New System.Drawing.Size(163, 57)
        Me.BtUninstall.TabIndex = 10
        Me.BtUninstall.Text = "Uninstall Programs"
        Me.BtUninstall.UseVisualStyleBackColor = False
        '
        'BtMain
        '
        Me.BtMain.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtMain.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtMain.Location = New System.Drawing.Point(2, 443)
        Me.BtMain.Name = "BtMain"
        Me.BtMain.Size = New System.Drawing.Size(122, 35)
        Me.BtMain.TabIndex = 12
        Me.BtMain.Text = "Main Console"
        Me.BtMain.UseVisualStyleBackColor = False
        '
        'Maintenace
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(744, 481)
        Me.Controls.Add(Me.BtMain)
        Me.Controls.Add(Me.BtUninstall)
        Me.Controls.Add(Me.BtDefrag)
        Me.Controls.Add(Me.BtCleanup)
        Me.Font = New System.Drawing.Font("Book Antiqua", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "Maintenace"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Maintenance"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtCleanup As System.Windows.Forms.Button
    Friend WithEvents BtDefrag As System.Windows.Forms.Button
    Friend WithEvents BtUninstall As System.Windows.Forms.Button
    Friend WithEvents BtMain As System.Windows.Forms.Button
End Class
