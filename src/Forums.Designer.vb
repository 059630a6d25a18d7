<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Forums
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Forums))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LinkAnandTech = New System.Windows.Forms.LinkLabel()
        Me.LinkBleeping = New System.Windows.Forms.LinkLabel()
        Me.LinkComputer = New System.Windows.Forms.LinkLabel()
        Me.LinkGizmos = New System.Windows.Forms.LinkLabel()
        Me.LinkGladiator = New System.Windows.Forms.LinkLabel()
        Me.LinkPiriform = New System.Windows.Forms.LinkLabel()
        Me.LinkWilders = New System.Windows.Forms.LinkLabel()
        Me.LinkWindows10 = New System.Windows.Forms.LinkLabel()
        Me.BtBack = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(30, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(670, 140)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'LinkAnandTech
        '
        Me.LinkAnandTech.AutoSize = True
        Me.LinkAnandTech.LinkColor = System.Drawing.Color.Cyan
        Me.LinkAnandTech.Location = New System.Drawing.Point(30, 198)
        Me.LinkAnandTech.Name = "LinkAnandTech"
        Me.LinkAnandTech.Size = New System.Drawing.Size(136, 20)
        Me.LinkAnandTech.TabIndex = 1
        Me.LinkAnandTech.TabStop = True
        Me.LinkAnandTech.Text = "AnandTech Forum"
        '
        'LinkBleeping
        '
        Me.LinkBleeping.AutoSize = True
        Me.LinkBleeping.LinkColor = System.Drawing.Color.Yellow
        Me.LinkBleeping.Location = New System.Drawing.Point(30, 225)
        Me.LinkBleeping.Name = "LinkBleeping"
        Me.LinkBleeping.Size = New System.Drawing.Size(186, 20)
        Me.LinkBleeping.TabIndex = 2
        Me.LinkBleeping.TabStop = True
        Me.LinkBleeping.Text = "Bleeping Computer Forum"
        '
        'LinkComputer
        '
        Me.LinkComputer.AutoSize = True
        Me.LinkComputer.LinkColor = System.Drawing.Color.Cyan
        Me.LinkComputer.Location = New System.Drawing.Point(30, 252)
        Me.LinkComputer.Name = "LinkComputer"
        Me.LinkComputer.Size = New System.Drawing.Size(125, 20)
        Me.LinkComputer.TabIndex = 3
        Me.LinkComputer.TabStop = True
        Me.LinkComputer.Text = "Computer Forum"
        '
        'LinkGizmos
        '
        Me.LinkGizmos.AutoSize = True
        Me.LinkGizmos.LinkColor = System.Drawing.Color.Cyan
        Me.LinkGizmos.Location = New System.Drawing.Point(30, 279)
        Me.LinkGizmos.Name = "LinkGizmos"
        Me.LinkGizmos.Size = New System.Drawing.Size(176, 20)
        Me.LinkGizmos.TabIndex = 4
        Me.LinkGizmos.TabStop = True
        Me.LinkGizmos.Text = "Gizmo's Freeware Forum"
        '
        'LinkGladiator
        '
        Me.LinkGladiator.AutoSize = True
        Me.LinkGladiator.LinkColor = System.Drawing.Color.Cyan
        Me.LinkGladiator.Location = New System.Drawing.Point(30, 306)
        Me.LinkGladiator.Name = "LinkGladiator"
        Me.LinkGladiator.Size = New System.Drawing.Size(178, 20)
        Me.LinkGladiator.TabIndex = 5
        Me.LinkGladiator.TabStop = True
        Me.LinkGladiator.Text = "Gladiator Security Forum"
        '
        'LinkPiriform
        '
        Me.LinkPiriform.AutoSize = True
        Me.LinkPiriform.LinkColor = System.Drawing.Color.Yellow
        Me.LinkPiriform.Location = New System.Drawing.Point(30, 333)
        Me.LinkPiriform.Name = "LinkPiriform"
        Me.LinkPiriform.Size = New System.Drawing.Size(112, 20)
        Me.LinkPiriform.TabIndex = 6
        Me.LinkPiriform.TabStop = True
        Me.LinkPiriform.Text = "Piriform Forum"
        '
        'LinkWilders
        '
        Me.LinkWilders.AutoSize = True
        Me.LinkWilders.LinkColor = System.Drawing.Color.Cyan
        Me.LinkWilders.Location = New System.Drawing.Point(30, 360)
        Me.LinkWilders.Name = "LinkWilders"
        Me.LinkWilders.Size = New System.Drawing.Size(166, 20)
        Me.LinkWilders.TabIndex = 7
        Me.LinkWilders.TabStop = True
        Me.LinkWilders.Text = "Wilders Security Forum"
        '
        'LinkWindows10
        '
        Me.LinkWindows10.AutoSize = True
        Me.LinkWindows10.LinkColor = System.Drawing.Color.Cyan
        Me.LinkWindows10.Location = New System.Drawing.Point(30, 387)
        Me.LinkWindows10.Name = "LinkWindows10"
        Me.LinkWindows10.Size = New System.Drawing.Size(141, 20)
        Me.LinkWindows10.TabIndex = 8
        Me.LinkWindows10.TabStop = True
        Me.LinkWindows10.Text = "Windows 10 Forum"
        '
        'BtBack
        '
        Me.BtBack.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtBack.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtBack.ForeColor = System.Drawing.Color.Black
        Me.BtBack.Location = New System.Drawing.Point(2, 443)
        Me.BtBack.Name = "BtBack"
        Me.BtBack.Size = New System.Drawing.Size(100, 35)
        Me.BtBack.TabIndex = 9
        Me.BtBack.Text = "Back"
        Me.BtBack.UseVisualStyleBackColor = False
        '
        'Forums
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(744, 481)
        Me.Controls.Add(Me.BtBack)
        Me.Controls.Add(Me.LinkWindows10)
        Me.Controls.Add(Me.LinkWilders)
        Me.Controls.Add(Me.LinkPiriform)
        Me.Controls.Add(Me.LinkGladiator)
        Me.Controls.Add(Me.LinkGizmos)
        Me.Controls.Add(Me.LinkComputer)
        Me.Controls.Add(Me.LinkBleeping)
        Me.Controls.Add(Me.LinkAnandTech)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Book Antiqua", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaximizeBox = False
        Me.Name = "Forums"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Forums"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents LinkAnandTech As LinkLabel
    Friend WithEvents LinkBleeping As LinkLabel
    Friend WithEvents LinkComputer As LinkLabel
    Friend WithEvents LinkGizmos As LinkLabel
    Friend WithEvents LinkGladiator As LinkLabel
    Friend WithEvents LinkPiriform As LinkLabel
    Friend WithEvents LinkWilders As LinkLabel
    Friend WithEvents LinkWindows10 As LinkLabel
    Friend WithEvents BtBack As Button
End Class
