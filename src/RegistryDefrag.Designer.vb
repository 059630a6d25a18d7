<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RegistryDefrag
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RegistryDefrag))
        Me.BtWindMend = New System.Windows.Forms.Button()
        Me.BtTweaking = New System.Windows.Forms.Button()
        Me.BtBack = New System.Windows.Forms.Button()
        Me.BtMain = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'BtWindMend
        '
        Me.BtWindMend.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtWindMend.Font = New System.Drawing.Font("Book Antiqua", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtWindMend.ForeColor = System.Drawing.Color.Black
        Me.BtWindMend.Location = New System.Drawing.Point(288, 82)
        Me.BtWindMend.Name = "BtWindMend"
        Me.BtWindMend.Size = New System.Drawing.Size(169, 57)
        Me.BtWindMend.TabIndex = 4
        Me.BtWindMend.Text = "WinMend Registry Defrag"
        Me.BtWindMend.UseVisualStyleBackColor = False
        '
        'BtTweaking
        '
        Me.BtTweaking.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtTweaking.Font = New System.Drawing.Font("Book Antiqua", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtTweaking.ForeColor = System.Drawing.Color.Black
        Me.BtTweaking.Location = New System.Drawing.Point(288, 215)
        Me.BtTweaking.Name = "BtTweaking"
        Me.BtTweaking.Size = New System.Drawing.Size(169, 57)
        Me.BtTweaking.TabIndex = 5
        Me.BtTweaking.Text = "Tweaking.com Registry Compressor"
        Me.BtTweaking.UseVisualStyleBackColor = False
        '
        'BtBack
        '
        Me.BtBack.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtBack.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtBack.ForeColor = System.Drawing.Color.Black
        Me.BtBack.Location = New System.Drawing.Point(2, 443)
        Me.BtBack.Name = "BtBack"
        Me.BtBack.Size = New System.Drawing.Size(100, 35)
        Me.BtBack.TabIndex = 6
        Me.BtBack.Text = "Back"
        Me.BtBack.UseVisualStyleBackColor = False
        '
        'BtMain
        '
        Me.BtMain.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtMain.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtMain.ForeColor = System.Drawing.Color.Black
        Me.BtMain.Location = New System.Drawing.Point(620, 443)
        Me.BtMain.Name = "BtMain"
        Me.BtMain.Size = New System.Drawing.Size(122, 35)
        Me.BtMain.TabIndex = 7
        Me.BtMain.Text = "Main Console"
        Me.BtMain.UseVisualStyleBackColor = False
        '
        'RegistryDefrag
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(744, 481)
        Me.Controls.Add(Me.BtMain)
        Me.Controls.Add(Me.BtBack)
        Me.Controls.Add(Me.BtTweaking)
        Me.Controls.Add(Me.BtWindMend)
        Me.Font = New System.Drawing.Font("Book Antiqua", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaximizeBox = False
        Me.Name = "RegistryDefrag"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Registry Defrag"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtWindMend As System.Windows.Forms.Button
    Friend WithEvents BtTweaking As System.Windows.Forms.Button
    Friend WithEvents BtBack As System.Windows.Forms.Button
    Friend WithEvents BtMain As System.Windows.Forms.Button
End Class
