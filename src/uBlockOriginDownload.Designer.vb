<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uBlockOriginDownload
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uBlockOriginDownload))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Chrome = New System.Windows.Forms.LinkLabel()
        Me.Firefox = New System.Windows.Forms.LinkLabel()
        Me.Opera = New System.Windows.Forms.LinkLabel()
        Me.BtBack = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(23, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(658, 120)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'Chrome
        '
        Me.Chrome.AutoSize = True
        Me.Chrome.LinkColor = System.Drawing.Color.Blue
        Me.Chrome.Location = New System.Drawing.Point(315, 155)
        Me.Chrome.Name = "Chrome"
        Me.Chrome.Size = New System.Drawing.Size(63, 20)
        Me.Chrome.TabIndex = 1
        Me.Chrome.TabStop = True
        Me.Chrome.Text = "Chrome"
        '
        'Firefox
        '
        Me.Firefox.AutoSize = True
        Me.Firefox.LinkColor = System.Drawing.Color.Blue
        Me.Firefox.Location = New System.Drawing.Point(319, 185)
        Me.Firefox.Name = "Firefox"
        Me.Firefox.Size = New System.Drawing.Size(55, 20)
        Me.Firefox.TabIndex = 5
        Me.Firefox.TabStop = True
        Me.Firefox.Text = "Firefox"
        '
        'Opera
        '
        Me.Opera.AutoSize = True
        Me.Opera.LinkColor = System.Drawing.Color.Blue
        Me.Opera.Location = New System.Drawing.Point(321, 215)
        Me.Opera.Name = "Opera"
        Me.Opera.Size = New System.Drawing.Size(51, 20)
        Me.Opera.TabIndex = 6
        Me.Opera.TabStop = True
        Me.Opera.Text = "Opera"
        '
        'BtBack
        '
        Me.BtBack.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtBack.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtBack.ForeColor = System.Drawing.Color.Black
        Me.BtBack.Location = New System.Drawing.Point(616, 252)
        Me.BtBack.Name = "BtBack"
        Me.BtBack.Size = New System.Drawing.Size(75, 28)
        Me.BtBack.TabIndex = 9
        Me.BtBack.Text = "Close"
        Me.BtBack.UseVisualStyleBackColor = False
        '
        'uBlockOriginDownload
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(692, 281)
        Me.Controls.Add(Me.BtBack)
        Me.Controls.Add(Me.Opera)
        Me.Controls.Add(Me.Firefox)
        Me.Controls.Add(Me.Chrome)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Book Antiqua", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaximizeBox = False
        Me.Name = "uBlockOriginDownload"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "uBlock Origin Download"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Chrome As System.Windows.Forms.LinkLabel
    Friend WithEvents Firefox As System.Windows.Forms.LinkLabel
    Friend WithEvents Opera As System.Windows.Forms.LinkLabel
    Friend WithEvents BtBack As System.Windows.Forms.Button
End Class
