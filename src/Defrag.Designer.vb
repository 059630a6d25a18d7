<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Defrag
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Defrag))
        Me.BtDriveDefrag = New System.Windows.Forms.Button()
        Me.BtBack = New System.Windows.Forms.Button()
        Me.BtRegistryDefrag = New System.Windows.Forms.Button()
        Me.BtMain = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'BtDriveDefrag
        '
        Me.BtDriveDefrag.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtDriveDefrag.Font = New System.Drawing.Font("Book Antiqua", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtDriveDefrag.ForeColor = System.Drawing.Color.Black
        Me.BtDriveDefrag.Location = New System.Drawing.Point(291, 82)
        Me.BtDriveDefrag.Name = "BtDriveDefrag"
        Me.BtDriveDefrag.Size = New System.Drawing.Size(163, 57)
        Me.BtDriveDefrag.TabIndex = 4
        Me.BtDriveDefrag.Text = "Defrag Drive(s)"
        Me.BtDriveDefrag.UseVisualStyleBackColor = False
        '
        'BtBack
        '
        Me.BtBack.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtBack.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtBack.ForeColor = System.Drawing.Color.Black
        Me.BtBack.Location = New System.Drawing.Point(2, 443)
        Me.BtBack.Name = "BtBack"
        Me.BtBack.Size = New System.Drawing.Size(100, 35)
        Me.BtBack.TabIndex = 5
        Me.BtBack.Text = "Back"
        Me.BtBack.UseVisualStyleBackColor = False
        '
        'BtRegistryDefrag
        '
        Me.BtRegistryDefrag.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtRegistryDefrag.Font = New System.Drawing.Font("Book Antiqua", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtRegistryDefrag.ForeColor = System.Drawing.Color.Black
        Me.BtRegistryDefrag.Location = New System.Drawing.Point(291, 215)
        Me.BtRegistryDefrag.Name = "BtRegistryDefrag"
        Me.BtRegistryDefrag.Size = New System.Drawing.Size(163, 57)
        Me.BtRegistryDefrag.TabIndex = 6
        Me.BtRegistryDefrag.Text = "Defrag the Registry"
        Me.BtRegistryDefrag.UseVisualStyleBackColor = False
        '
        'BtMain
        '
        Me.BtMain.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtMain.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtMain.ForeColor = System.Drawing.Color.Black
        Me.BtMain.Location = New System.Drawing.Point(619, 443)
        Me.BtMain.Name = "BtMain"
        Me.BtMain.Size = New System.Drawing.Size(122, 35)
        Me.BtMain.TabIndex = 7
        Me.BtMain.Text = "Main Console"
        Me.BtMain.UseVisualStyleBackColor = False
        '
        'Defrag
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(744, 481)
        Me.Controls.Add(Me.BtMain)
        Me.Controls.Add(Me.BtRegistryDefrag)
        Me.Controls.Add(Me.BtBack)
        Me.Controls.Add(Me.BtDriveDefrag)
        Me.Font = New System.Drawing.Font("Book Antiqua", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaximizeBox = False
        Me.Name = "Defrag"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Defrag"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BtDriveDefrag As Button
    Friend WithEvents BtBack As Button
    Friend WithEvents BtRegistryDefrag As Button
    Friend WithEvents BtMain As Button
End Class
