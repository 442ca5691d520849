<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CommonTasks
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CommonTasks))
        Me.CommonTasksTab = New System.Windows.Forms.TabControl()
        Me.SysCleanPage = New System.Windows.Forms.TabPage()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SpyMalPage = New System.Windows.Forms.TabPage()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RegistryPage = New System.Windows.Forms.TabPage()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.CleanRegEu = New System.Windows.Forms.Button()
        Me.OptimizeReg = New System.Windows.Forms.Button()
        Me.CleanRegCC = New System.Windows.Forms.Button()
        Me.BackupReg = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.VirusPage = New System.Windows.Forms.TabPage()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.CommonTasksTab.SuspendLayout()
        Me.SysCleanPage.SuspendLayout()
        Me.SpyMalPage.SuspendLayout()
        Me.RegistryPage.SuspendLayout()
        Me.VirusPage.SuspendLayout()
        Me.SuspendLayout()
        '
        'CommonTasksTab
        '
        Me.CommonTasksTab.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.CommonTasksTab.Controls.Add(Me.SysCleanPage)
        Me.CommonTasksTab.Controls.Add(Me.SpyMalPage)
        Me.CommonTasksTab.Controls.Add(Me.RegistryPage)
        Me.CommonTasksTab.Controls.Add(Me.VirusPage)
        Me.CommonTasksTab.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommonTasksTab.Location = New System.Drawing.Point(-3, 0)
        Me.CommonTasksTab.Multiline = True
        Me.CommonTasksTab.Name = "CommonTasksTab"
        Me.CommonTasksTab.SelectedIndex = 0
        Me.CommonTasksTab.Size = New System.Drawing.Size(661, 407)
        Me.CommonTasksTab.TabIndex = 1
        '
        'SysCleanPage
        '
        Me.SysCleanPage.BackColor = System.Drawing.Color.Black
        Me.SysCleanPage.Controls.Add(Me.Button14)
        Me.SysCleanPage.Controls.Add(Me.Button1)
        Me.SysCleanPage.Controls.Add(Me.Button5)
        Me.SysCleanPage.Controls.Add(Me.Label3)
        Me.SysCleanPage.Controls.Add(Me.Label2)
        Me.SysCleanPage.Location = New System.Drawing.Point(4, 26)
        Me.SysCleanPage.Name = "SysCleanPage"
        Me.SysCleanPage.Padding = New System.Windows.Forms.Padding(3)
        Me.SysCleanPage.Size = New System.Drawing.Size(653, 377)
        Me.SysCleanPage.TabIndex = 0
        Me.SysCleanPage.Text = "System Cleanup"
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.MediumBlue
        Me.Button14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(1, 352)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(96, 23)
        Me.Button14.TabIndex = 9
        Me.Button14.Text = "Main Console"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightCoral
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(656, 411)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(108, 28)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Change Color"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(254, 80)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(118, 27)
        Me.Button5.TabIndex = 3
        Me.Button5.Text = "System Cleanup"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.LightBlue
        Me.Label3.Location = New System.Drawing.Point(21, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(595, 45)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = resources.GetString("Label3.Text")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(21, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 14)
        Me.Label2.TabIndex = 0
        '
        'SpyMalPage
        '
        Me.SpyMalPage.BackColor = System.Drawing.Color.Black
        Me.SpyMalPage.Controls.Add(Me.Button4)
        Me.SpyMalPage.Controls.Add(Me.Button15)
        Me.SpyMalPage.Controls.Add(Me.Button2)
        Me.SpyMalPage.Controls.Add(Me.Button8)
        Me.SpyMalPage.Controls.Add(Me.Button7)
        Me.SpyMalPage.Controls.Add(Me.Button6)
        Me.SpyMalPage.Controls.Add(Me.Label1)
        Me.SpyMalPage.ForeColor = System.Drawing.SystemColors.InfoText
        Me.SpyMalPage.Location = New System.Drawing.Point(4, 26)
        Me.SpyMalPage.Name = "SpyMalPage"
        Me.SpyMalPage.Padding = New System.Windows.Forms.Padding(3)
        Me.SpyMalPage.Size = New System.Drawing.Size(653, 377)
        Me.SpyMalPage.TabIndex = 1
        Me.SpyMalPage.Text = "Scan for Malware"
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.MediumBlue
        Me.Button15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(1, 352)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(96, 23)
        Me.Button15.TabIndex = 10
        Me.Button15.Text = "Main Console"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.LightCoral
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(656, 411)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(108, 28)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Change Color"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button8.ForeColor = System.Drawing.Color.Black
        Me.Button8.Location = New System.Drawing.Point(230, 159)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(195, 40)
        Me.Button8.TabIndex = 4
        Me.Button8.Text = "Scan Option 1: Malwarebytes' Anti-Malware"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button7.ForeColor = System.Drawing.Color.Black
        Me.Button7.Location = New System.Drawing.Point(230, 294)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(195, 40)
        Me.Button7.TabIndex = 3
        Me.Button7.Text = "         Scan Option 3:           Ad-Aware"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button6.ForeColor = System.Drawing.Color.Black
        Me.Button6.Location = New System.Drawing.Point(230, 226)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(195, 40)
        Me.Button6.TabIndex = 2
        Me.Button6.Text = "        Scan Option 2:          a-squared Anti-Malware"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.LightBlue
        Me.Label1.Location = New System.Drawing.Point(20, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(612, 90)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'RegistryPage
        '
        Me.RegistryPage.BackColor = System.Drawing.Color.Black
        Me.RegistryPage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RegistryPage.Controls.Add(Me.Button19)
        Me.RegistryPage.Controls.Add(Me.Button18)
        Me.RegistryPage.Controls.Add(Me.Button16)
        Me.RegistryPage.Controls.Add(Me.Button3)
        Me.RegistryPage.Controls.Add(Me.CleanRegEu)
        Me.RegistryPage.Controls.Add(Me.OptimizeReg)
        Me.RegistryPage.Controls.Add(Me.CleanRegCC)
        Me.RegistryPage.Controls.Add(Me.BackupReg)
        Me.RegistryPage.Controls.Add(Me.Label5)
        Me.RegistryPage.Controls.Add(Me.Label4)
        Me.RegistryPage.Location = New System.Drawing.Point(4, 26)
        Me.RegistryPage.Name = "RegistryPage"
        Me.RegistryPage.Padding = New System.Windows.Forms.Padding(3)
        Me.RegistryPage.Size = New System.Drawing.Size(653, 377)
        Me.RegistryPage.TabIndex = 2
        Me.RegistryPage.Text = "Registry Maintenance: Backup - Clean - Optimize"
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.Black
        Me.Button19.Location = New System.Drawing.Point(338, 327)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(128, 40)
        Me.Button19.TabIndex = 12
        Me.Button19.Text = "Clean Registry with Eusing"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.Black
        Me.Button18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.Color.LightBlue
        Me.Button18.Location = New System.Drawing.Point(257, 6)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(128, 29)
        Me.Button18.TabIndex = 11
        Me.Button18.Text = "What is the Registry"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.MediumBlue
        Me.Button16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.White
        Me.Button16.Location = New System.Drawing.Point(1, 350)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(96, 23)
        Me.Button16.TabIndex = 10
        Me.Button16.Text = "Main Console"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.LightCoral
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(653, 408)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(108, 28)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "Change Color"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'CleanRegEu
        '
        Me.CleanRegEu.BackColor = System.Drawing.Color.PaleTurquoise
        Me.CleanRegEu.Location = New System.Drawing.Point(33, 384)
        Me.CleanRegEu.Name = "CleanRegEu"
        Me.CleanRegEu.Size = New System.Drawing.Size(212, 27)
        Me.CleanRegEu.TabIndex = 5
        Me.CleanRegEu.Text = "Clean Registry - Eusing"
        Me.CleanRegEu.UseVisualStyleBackColor = False
        '
        'OptimizeReg
        '
        Me.OptimizeReg.BackColor = System.Drawing.Color.DodgerBlue
        Me.OptimizeReg.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptimizeReg.ForeColor = System.Drawing.Color.Black
        Me.OptimizeReg.Location = New System.Drawing.Point(257, 203)
        Me.OptimizeReg.Name = "OptimizeReg"
        Me.OptimizeReg.Size = New System.Drawing.Size(128, 40)
        Me.OptimizeReg.TabIndex = 4
        Me.OptimizeReg.Text = "Optimize Registry"
        Me.OptimizeReg.UseVisualStyleBackColor = False
        '
        'CleanRegCC
        '
        Me.CleanRegCC.BackColor = System.Drawing.Color.DodgerBlue
        Me.CleanRegCC.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CleanRegCC.ForeColor = System.Drawing.Color.Black
        Me.CleanRegCC.Location = New System.Drawing.Point(174, 327)
        Me.CleanRegCC.Name = "CleanRegCC"
        Me.CleanRegCC.Size = New System.Drawing.Size(128, 40)
        Me.CleanRegCC.TabIndex = 3
        Me.CleanRegCC.Text = "Clean Registry with CCleaner"
        Me.CleanRegCC.UseVisualStyleBackColor = False
        '
        'BackupReg
        '
        Me.BackupReg.BackColor = System.Drawing.Color.DodgerBlue
        Me.BackupReg.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackupReg.ForeColor = System.Drawing.Color.Black
        Me.BackupReg.Location = New System.Drawing.Point(257, 146)
        Me.BackupReg.Name = "BackupReg"
        Me.BackupReg.Size = New System.Drawing.Size(128, 40)
        Me.BackupReg.TabIndex = 2
        Me.BackupReg.Text = "Backup Registry"
        Me.BackupReg.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.LightBlue
        Me.Label5.Location = New System.Drawing.Point(24, 255)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(602, 60)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = resources.GetString("Label5.Text")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.LightBlue
        Me.Label4.Location = New System.Drawing.Point(13, 42)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(624, 90)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = resources.GetString("Label4.Text")
        '
        'VirusPage
        '
        Me.VirusPage.BackColor = System.Drawing.Color.Black
        Me.VirusPage.Controls.Add(Me.Button17)
        Me.VirusPage.Controls.Add(Me.Button9)
        Me.VirusPage.Controls.Add(Me.Label6)
        Me.VirusPage.Location = New System.Drawing.Point(4, 26)
        Me.VirusPage.Name = "VirusPage"
        Me.VirusPage.Padding = New System.Windows.Forms.Padding(3)
        Me.VirusPage.Size = New System.Drawing.Size(653, 377)
        Me.VirusPage.TabIndex = 3
        Me.VirusPage.Text = "Virus Scan"
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.MediumBlue
        Me.Button17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.White
        Me.Button17.Location = New System.Drawing.Point(1, 352)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(96, 23)
        Me.Button17.TabIndex = 10
        Me.Button17.Text = "Main Console"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button9.ForeColor = System.Drawing.Color.Black
        Me.Button9.Location = New System.Drawing.Point(285, 186)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(89, 27)
        Me.Button9.TabIndex = 1
        Me.Button9.Text = "Virus Scan"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.LightBlue
        Me.Label6.Location = New System.Drawing.Point(33, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(589, 75)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = resources.GetString("Label6.Text")
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.LightBlue
        Me.Button4.Location = New System.Drawing.Point(279, 3)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(97, 23)
        Me.Button4.TabIndex = 11
        Me.Button4.Text = "What is Malware"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'CommonTasks
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(655, 403)
        Me.Controls.Add(Me.CommonTasksTab)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "CommonTasks"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Common Tasks"
        Me.CommonTasksTab.ResumeLayout(False)
        Me.SysCleanPage.ResumeLayout(False)
        Me.SysCleanPage.PerformLayout()
        Me.SpyMalPage.ResumeLayout(False)
        Me.SpyMalPage.PerformLayout()
        Me.RegistryPage.ResumeLayout(False)
        Me.RegistryPage.PerformLayout()
        Me.VirusPage.ResumeLayout(False)
        Me.VirusPage.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CommonTasksTab As System.Windows.Forms.TabControl
    Friend WithEvents SysCleanPage As System.Windows.Forms.TabPage
    Friend WithEvents SpyMalPage As System.Windows.Forms.TabPage
    Friend WithEvents RegistryPage As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents OptimizeReg As System.Windows.Forms.Button
    Friend WithEvents CleanRegCC As System.Windows.Forms.Button
    Friend WithEvents BackupReg As System.Windows.Forms.Button
    Friend WithEvents CleanRegEu As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents VirusPage As System.Windows.Forms.TabPage
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
