<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Info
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Info))
        Me.BtMain = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtForums = New System.Windows.Forms.Button()
        Me.BtArticles = New System.Windows.Forms.Button()
        Me.LL1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LL2 = New System.Windows.Forms.LinkLabel()
        Me.BtDefinitions = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'BtMain
        '
        Me.BtMain.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtMain.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtMain.ForeColor = System.Drawing.Color.Black
        Me.BtMain.Location = New System.Drawing.Point(2, 443)
        Me.BtMain.Name = "BtMain"
        Me.BtMain.Size = New System.Drawing.Size(122, 35)
        Me.BtMain.TabIndex = 1
        Me.BtMain.Text = "Main Console"
        Me.BtMain.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Book Antiqua", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(19, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(712, 160)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'BtForums
        '
        Me.BtForums.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtForums.Font = New System.Drawing.Font("Book Antiqua", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtForums.ForeColor = System.Drawing.Color.Black
        Me.BtForums.Location = New System.Drawing.Point(427, 377)
        Me.BtForums.Name = "BtForums"
        Me.BtForums.Size = New System.Drawing.Size(112, 35)
        Me.BtForums.TabIndex = 3
        Me.BtForums.Text = "Forums"
        Me.BtForums.UseVisualStyleBackColor = False
        '
        'BtArticles
        '
        Me.BtArticles.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtArticles.ForeColor = System.Drawing.Color.Black
        Me.BtArticles.Location = New System.Drawing.Point(204, 377)
        Me.BtArticles.Name = "BtArticles"
        Me.BtArticles.Size = New System.Drawing.Size(112, 35)
        Me.BtArticles.TabIndex = 8
        Me.BtArticles.Text = "Articles"
        Me.BtArticles.UseVisualStyleBackColor = False
        '
        'LL1
        '
        Me.LL1.AutoSize = True
        Me.LL1.LinkColor = System.Drawing.Color.Cyan
        Me.LL1.Location = New System.Drawing.Point(40, 240)
        Me.LL1.Name = "LL1"
        Me.LL1.Size = New System.Drawing.Size(660, 19)
        Me.LL1.TabIndex = 12
        Me.LL1.TabStop = True
        Me.LL1.Text = "Answers to Common Security Questions - Best Practices - from BleepingComputer.co" & _
    "m Forum"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.LinkColor = System.Drawing.Color.Cyan
        Me.LinkLabel2.Location = New System.Drawing.Point(133, 330)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(473, 19)
        Me.LinkLabel2.TabIndex = 13
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "How to Safely Download and Install Software - from Lifewire.com"
        '
        'LL2
        '
        Me.LL2.AutoSize = True
        Me.LL2.LinkColor = System.Drawing.Color.Cyan
        Me.LL2.Location = New System.Drawing.Point(50, 300)
        Me.LL2.Name = "LL2"
        Me.LL2.Size = New System.Drawing.Size(638, 19)
        Me.LL2.TabIndex = 14
        Me.LL2.TabStop = True
        Me.LL2.Text = "Internet Safety: 7 Steps to Keeping Your Computer Safe on the Internet - from As" & _
    "kLeo.com"
        '
        'BtDefinitions
        '
        Me.BtDefinitions.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtDefinitions.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtDefinitions.ForeColor = System.Drawing.Color.Black
        Me.BtDefinitions.Location = New System.Drawing.Point(620, 443)
        Me.BtDefinitions.Name = "BtDefinitions"
        Me.BtDefinitions.Size = New System.Drawing.Size(122, 35)
        Me.BtDefinitions.TabIndex = 15
        Me.BtDefinitions.Text = "Definitions"
        Me.BtDefinitions.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(25, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(694, 19)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "See the ""Program List"" window for information and download links for all program" & _
    "s within AZFL+"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Cyan
        Me.LinkLabel1.Location = New System.Drawing.Point(33, 270)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(674, 19)
        Me.LinkLabel1.TabIndex = 17
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Simple ways to keep your computer secure on the Internet - from BleepingComputer." & _
    "com Forum"
        '
        'Info
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(744, 481)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BtDefinitions)
        Me.Controls.Add(Me.LL2)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LL1)
        Me.Controls.Add(Me.BtArticles)
        Me.Controls.Add(Me.BtForums)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BtMain)
        Me.Font = New System.Drawing.Font("Book Antiqua", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "Info"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Info"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtMain As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents BtForums As Button
    Friend WithEvents BtArticles As Button
    Friend WithEvents LL1 As LinkLabel
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents LL2 As LinkLabel
    Friend WithEvents BtDefinitions As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents LinkLabel1 As LinkLabel
End Class
