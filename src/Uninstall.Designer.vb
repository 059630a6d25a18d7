<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Uninstall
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Uninstall))
        Me.BtRevo = New System.Windows.Forms.Button()
        Me.BtBack = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.BtMain = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'BtRevo
        '
        Me.BtRevo.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtRevo.Font = New System.Drawing.Font("Book Antiqua", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtRevo.ForeColor = System.Drawing.Color.Black
        Me.BtRevo.Location = New System.Drawing.Point(296, 82)
        Me.BtRevo.Name = "BtRevo"
        Me.BtRevo.Size = New System.Drawing.Size(153, 57)
        Me.BtRevo.TabIndex = 5
        Me.BtRevo.Text = "Revo Uninstaller"
        Me.BtRevo.UseVisualStyleBackColor = False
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
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button1.Font = New System.Drawing.Font("Book Antiqua", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(296, 215)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(153, 57)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Geek Uninstaller"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'BtMain
        '
        Me.BtMain.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtMain.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtMain.ForeColor = System.Drawing.Color.Black
        Me.BtMain.Location = New System.Drawing.Point(619, 443)
        Me.BtMain.Name = "BtMain"
        Me.BtMain.Size = New System.Drawing.Size(122, 35)
        Me.BtMain.TabIndex = 8
        Me.BtMain.Text = "Main Console"
        Me.BtMain.UseVisualStyleBackColor = False
        '
        'Uninstall
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(744, 481)
        Me.Controls.Add(Me.BtMain)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.BtBack)
        Me.Controls.Add(Me.BtRevo)
        Me.Font = New System.Drawing.Font("Book Antiqua", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaximizeBox = False
        Me.Name = "Uninstall"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Uninstallers"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtRevo As System.Windows.Forms.Button
    Friend WithEvents BtBack As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents BtMain As System.Windows.Forms.Button
End Class
