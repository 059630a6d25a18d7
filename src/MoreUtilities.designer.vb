<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MoreUtilities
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MoreUtilities))
        Me.BtMain = New System.Windows.Forms.Button()
        Me.BtSpeccy = New System.Windows.Forms.Button()
        Me.BtLockbox = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtToolwiz = New System.Windows.Forms.Button()
        Me.BtAbiWord = New System.Windows.Forms.Button()
        Me.BtJarte = New System.Windows.Forms.Button()
        Me.BtGnumeric = New System.Windows.Forms.Button()
        Me.BtAutoRuns = New System.Windows.Forms.Button()
        Me.BtProcessExplorer = New System.Windows.Forms.Button()
        Me.Bt7Zip = New System.Windows.Forms.Button()
        Me.BtdotNET = New System.Windows.Forms.Button()
        Me.BtWhatInStartup = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.BtWinMend = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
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
        'BtSpeccy
        '
        Me.BtSpeccy.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtSpeccy.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtSpeccy.ForeColor = System.Drawing.Color.Black
        Me.BtSpeccy.Location = New System.Drawing.Point(260, 41)
        Me.BtSpeccy.Name = "BtSpeccy"
        Me.BtSpeccy.Size = New System.Drawing.Size(86, 57)
        Me.BtSpeccy.TabIndex = 2
        Me.BtSpeccy.Text = "Speccy"
        Me.BtSpeccy.UseVisualStyleBackColor = False
        '
        'BtLockbox
        '
        Me.BtLockbox.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtLockbox.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtLockbox.ForeColor = System.Drawing.Color.Black
        Me.BtLockbox.Location = New System.Drawing.Point(260, 302)
        Me.BtLockbox.Name = "BtLockbox"
        Me.BtLockbox.Size = New System.Drawing.Size(86, 57)
        Me.BtLockbox.TabIndex = 3
        Me.BtLockbox.Text = "My" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lockbox"
        Me.BtLockbox.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(37, 58)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(204, 20)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Detailed System Information:"
        '
        'BtToolwiz
        '
        Me.BtToolwiz.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtToolwiz.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtToolwiz.ForeColor = System.Drawing.Color.Black
        Me.BtToolwiz.Location = New System.Drawing.Point(387, 389)
        Me.BtToolwiz.Name = "BtToolwiz"
        Me.BtToolwiz.Size = New System.Drawing.Size(115, 57)
        Me.BtToolwiz.TabIndex = 5
        Me.BtToolwiz.Text = "Toolwiz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Time Freeze"
        Me.BtToolwiz.UseVisualStyleBackColor = False
        '
        'BtAbiWord
        '
        Me.BtAbiWord.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtAbiWord.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtAbiWord.ForeColor = System.Drawing.Color.Black
        Me.BtAbiWord.Location = New System.Drawing.Point(260, 215)
        Me.BtAbiWord.Name = "BtAbiWord"
        Me.BtAbiWord.Size = New System.Drawing.Size(86, 57)
        Me.BtAbiWord.TabIndex = 6
        Me.BtAbiWord.Text = "AbiWord"
        Me.BtAbiWord.UseVisualStyleBackColor = False
        '
        'BtJarte
        '
        Me.BtJarte.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtJarte.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtJarte.ForeColor = System.Drawing.Color.Black
        Me.BtJarte.Location = New System.Drawing.Point(387, 215)
        Me.BtJarte.Name = "BtJarte"
        Me.BtJarte.Size = New System.Drawing.Size(86, 57)
        Me.BtJarte.TabIndex = 7
        Me.BtJarte.Text = "Jarte"
        Me.BtJarte.UseVisualStyleBackColor = False
        '
        'BtGnumeric
        '
        Me.BtGnumeric.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtGnumeric.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtGnumeric.ForeColor = System.Drawing.Color.Black
        Me.BtGnumeric.Location = New System.Drawing.Point(603, 215)
        Me.BtGnumeric.Name = "BtGnumeric"
        Me.BtGnumeric.Size = New System.Drawing.Size(115, 57)
        Me.BtGnumeric.TabIndex = 8
        Me.BtGnumeric.Text = "Gnumeric Spreadsheet"
        Me.BtGnumeric.UseVisualStyleBackColor = False
        '
        'BtAutoRuns
        '
        Me.BtAutoRuns.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtAutoRuns.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtAutoRuns.ForeColor = System.Drawing.Color.Black
        Me.BtAutoRuns.Location = New System.Drawing.Point(260, 128)
        Me.BtAutoRuns.Name = "BtAutoRuns"
        Me.BtAutoRuns.Size = New System.Drawing.Size(86, 57)
        Me.BtAutoRuns.TabIndex = 10
        Me.BtAutoRuns.Text = "AutoRuns"
        Me.BtAutoRuns.UseVisualStyleBackColor = False
        '
        'BtProcessExplorer
        '
        Me.BtProcessExplorer.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtProcessExplorer.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtProcessExplorer.ForeColor = System.Drawing.Color.Black
        Me.BtProcessExplorer.Location = New System.Drawing.Point(387, 41)
        Me.BtProcessExplorer.Name = "BtProcessExplorer"
        Me.BtProcessExplorer.Size = New System.Drawing.Size(115, 57)
        Me.BtProcessExplorer.TabIndex = 11
        Me.BtProcessExplorer.Text = "Process Explorer"
        Me.BtProcessExplorer.UseVisualStyleBackColor = False
        '
        'Bt7Zip
        '
        Me.Bt7Zip.BackColor = System.Drawing.Color.DodgerBlue
        Me.Bt7Zip.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bt7Zip.ForeColor = System.Drawing.Color.Black
        Me.Bt7Zip.Location = New System.Drawing.Point(260, 389)
        Me.Bt7Zip.Name = "Bt7Zip"
        Me.Bt7Zip.Size = New System.Drawing.Size(86, 57)
        Me.Bt7Zip.TabIndex = 13
        Me.Bt7Zip.Text = "7-Zip"
        Me.Bt7Zip.UseVisualStyleBackColor = False
        '
        'BtdotNET
        '
        Me.BtdotNET.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtdotNET.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtdotNET.ForeColor = System.Drawing.Color.Black
        Me.BtdotNET.Location = New System.Drawing.Point(534, 389)
        Me.BtdotNET.Name = "BtdotNET"
        Me.BtdotNET.Size = New System.Drawing.Size(132, 57)
        Me.BtdotNET.TabIndex = 14
        Me.BtdotNET.Text = "ASoft .NET" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Version Detector"
        Me.BtdotNET.UseVisualStyleBackColor = False
        '
        'BtWhatInStartup
        '
        Me.BtWhatInStartup.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtWhatInStartup.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtWhatInStartup.ForeColor = System.Drawing.Color.Black
        Me.BtWhatInStartup.Location = New System.Drawing.Point(387, 128)
        Me.BtWhatInStartup.Name = "BtWhatInStartup"
        Me.BtWhatInStartup.Size = New System.Drawing.Size(115, 57)
        Me.BtWhatInStartup.TabIndex = 15
        Me.BtWhatInStartup.Text = "WhatInStartup"
        Me.BtWhatInStartup.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(82, 145)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(159, 20)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "What Runs at Startup:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(117, 230)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(124, 20)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Word Processors:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(494, 232)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(94, 20)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "Spreadsheet:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(176, 406)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 20)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "Various:"
        '
        'BtWinMend
        '
        Me.BtWinMend.BackColor = System.Drawing.Color.DodgerBlue
        Me.BtWinMend.Font = New System.Drawing.Font("Book Antiqua", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtWinMend.ForeColor = System.Drawing.Color.Black
        Me.BtWinMend.Location = New System.Drawing.Point(387, 302)
        Me.BtWinMend.Name = "BtWinMend"
        Me.BtWinMend.Size = New System.Drawing.Size(115, 57)
        Me.BtWinMend.TabIndex = 20
        Me.BtWinMend.Text = "WinMend" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Folder Hidden"
        Me.BtWinMend.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(150, 308)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(91, 40)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "Protect Files" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and Folders:"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Cyan
        Me.LinkLabel1.Location = New System.Drawing.Point(426, 189)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(36, 20)
        Me.LinkLabel1.TabIndex = 22
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Info"
        '
        'MoreUtilities
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(744, 481)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.BtWinMend)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BtWhatInStartup)
        Me.Controls.Add(Me.BtdotNET)
        Me.Controls.Add(Me.Bt7Zip)
        Me.Controls.Add(Me.BtProcessExplorer)
        Me.Controls.Add(Me.BtAutoRuns)
        Me.Controls.Add(Me.BtGnumeric)
        Me.Controls.Add(Me.BtJarte)
        Me.Controls.Add(Me.BtAbiWord)
        Me.Controls.Add(Me.BtToolwiz)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BtLockbox)
        Me.Controls.Add(Me.BtSpeccy)
        Me.Controls.Add(Me.BtMain)
        Me.Font = New System.Drawing.Font("Book Antiqua", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "MoreUtilities"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "More Utilities"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtMain As System.Windows.Forms.Button
    Friend WithEvents BtSpeccy As System.Windows.Forms.Button
    Friend WithEvents BtLockbox As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtToolwiz As System.Windows.Forms.Button
    Friend WithEvents BtAbiWord As System.Windows.Forms.Button
    Friend WithEvents BtJarte As System.Windows.Forms.Button
    Friend WithEvents BtGnumeric As System.Windows.Forms.Button
    Friend WithEvents BtAutoRuns As System.Windows.Forms.Button
    Friend WithEvents BtProcessExplorer As System.Windows.Forms.Button
    Friend WithEvents Bt7Zip As System.Windows.Forms.Button
    Friend WithEvents BtdotNET As System.Windows.Forms.Button
    Friend WithEvents BtWhatInStartup As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents BtWinMend As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
End Class
