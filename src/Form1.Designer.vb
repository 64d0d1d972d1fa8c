<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColourToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackColourToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextColourToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetDefaultsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnCalculate = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.lblDays = New System.Windows.Forms.Label()
        Me.lblHours = New System.Windows.Forms.Label()
        Me.lblMinutes = New System.Windows.Forms.Label()
        Me.lblSeconds = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.optTB = New System.Windows.Forms.RadioButton()
        Me.optGB = New System.Windows.Forms.RadioButton()
        Me.optMB = New System.Windows.Forms.RadioButton()
        Me.optKB = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtSeconds = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtBytes = New System.Windows.Forms.TextBox()
        Me.txtBits = New System.Windows.Forms.TextBox()
        Me.txtFileSize = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.HScrollBarEfficiency = New System.Windows.Forms.HScrollBar()
        Me.HScrollBarTheoreticalSpeed = New System.Windows.Forms.HScrollBar()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblPercentEfficiency = New System.Windows.Forms.Label()
        Me.lblDLSpeedMBPS = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.AboutToolStripMenuItem, Me.ColourToolStripMenuItem, Me.QuitToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(356, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ColourToolStripMenuItem
        '
        Me.ColourToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackColourToolStripMenuItem, Me.TextColourToolStripMenuItem, Me.ResetDefaultsToolStripMenuItem})
        Me.ColourToolStripMenuItem.Name = "ColourToolStripMenuItem"
        Me.ColourToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.ColourToolStripMenuItem.Text = "Colour"
        '
        'BackColourToolStripMenuItem
        '
        Me.BackColourToolStripMenuItem.Name = "BackColourToolStripMenuItem"
        Me.BackColourToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.BackColourToolStripMenuItem.Text = "Back Colour"
        '
        'TextColourToolStripMenuItem
        '
        Me.TextColourToolStripMenuItem.Name = "TextColourToolStripMenuItem"
        Me.TextColourToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.TextColourToolStripMenuItem.Text = "Text Colour"
        '
        'ResetDefaultsToolStripMenuItem
        '
        Me.ResetDefaultsToolStripMenuItem.Name = "ResetDefaultsToolStripMenuItem"
        Me.ResetDefaultsToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.ResetDefaultsToolStripMenuItem.Text = "Reset Defaults"
        '
        'QuitToolStripMenuItem
        '
        Me.QuitToolStripMenuItem.Name = "QuitToolStripMenuItem"
        Me.QuitToolStripMenuItem.Size = New System.Drawing.Size(42, 20)
        Me.QuitToolStripMenuItem.Text = "Quit"
        '
        'btnCalculate
        '
        Me.btnCalculate.Location = New System.Drawing.Point(34, 81)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(62, 29)
        Me.btnCalculate.TabIndex = 12
        Me.btnCalculate.Text = "Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(102, 81)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(62, 29)
        Me.btnClear.TabIndex = 13
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(170, 81)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(130, 29)
        Me.btnExit.TabIndex = 14
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'lblDays
        '
        Me.lblDays.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDays.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDays.Location = New System.Drawing.Point(34, 48)
        Me.lblDays.Name = "lblDays"
        Me.lblDays.Size = New System.Drawing.Size(62, 23)
        Me.lblDays.TabIndex = 20
        Me.lblDays.Text = "0"
        Me.lblDays.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHours
        '
        Me.lblHours.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHours.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHours.Location = New System.Drawing.Point(102, 48)
        Me.lblHours.Name = "lblHours"
        Me.lblHours.Size = New System.Drawing.Size(62, 23)
        Me.lblHours.TabIndex = 21
        Me.lblHours.Text = "0"
        Me.lblHours.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMinutes
        '
        Me.lblMinutes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMinutes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinutes.Location = New System.Drawing.Point(170, 48)
        Me.lblMinutes.Name = "lblMinutes"
        Me.lblMinutes.Size = New System.Drawing.Size(62, 23)
        Me.lblMinutes.TabIndex = 22
        Me.lblMinutes.Text = "0"
        Me.lblMinutes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSeconds
        '
        Me.lblSeconds.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSeconds.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSeconds.Location = New System.Drawing.Point(238, 48)
        Me.lblSeconds.Name = "lblSeconds"
        Me.lblSeconds.Size = New System.Drawing.Size(62, 23)
        Me.lblSeconds.TabIndex = 23
        Me.lblSeconds.Text = "0"
        Me.lblSeconds.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(43, 28)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(44, 16)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "Days"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.optTB)
        Me.GroupBox1.Controls.Add(Me.optGB)
        Me.GroupBox1.Controls.Add(Me.optMB)
        Me.GroupBox1.Controls.Add(Me.optKB)
        Me.GroupBox1.Location = New System.Drawing.Point(255, 31)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(88, 164)
        Me.GroupBox1.TabIndex = 29
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "File Size Units"
        '
        'optTB
        '
        Me.optTB.AutoSize = True
        Me.optTB.Location = New System.Drawing.Point(24, 111)
        Me.optTB.Name = "optTB"
        Me.optTB.Size = New System.Drawing.Size(39, 17)
        Me.optTB.TabIndex = 14
        Me.optTB.TabStop = True
        Me.optTB.Text = "TB"
        Me.optTB.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.optTB.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.optTB.UseVisualStyleBackColor = True
        '
        'optGB
        '
        Me.optGB.AutoSize = True
        Me.optGB.Location = New System.Drawing.Point(24, 84)
        Me.optGB.Name = "optGB"
        Me.optGB.Size = New System.Drawing.Size(40, 17)
        Me.optGB.TabIndex = 13
        Me.optGB.TabStop = True
        Me.optGB.Text = "GB"
        Me.optGB.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.optGB.UseVisualStyleBackColor = True
        '
        'optMB
        '
        Me.optMB.AutoSize = True
        Me.optMB.Location = New System.Drawing.Point(24, 58)
        Me.optMB.Name = "optMB"
        Me.optMB.Size = New System.Drawing.Size(41, 17)
        Me.optMB.TabIndex = 12
        Me.optMB.TabStop = True
        Me.optMB.Text = "MB"
        Me.optMB.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.optMB.UseVisualStyleBackColor = True
        '
        'optKB
        '
        Me.optKB.AutoSize = True
        Me.optKB.Location = New System.Drawing.Point(24, 33)
        Me.optKB.Name = "optKB"
        Me.optKB.Size = New System.Drawing.Size(39, 17)
        Me.optKB.TabIndex = 11
        Me.optKB.TabStop = True
        Me.optKB.Text = "KB"
        Me.optKB.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.optKB.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.txtSeconds)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.txtBytes)
        Me.GroupBox2.Controls.Add(Me.txtBits)
        Me.GroupBox2.Controls.Add(Me.txtFileSize)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 31)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(237, 164)
        Me.GroupBox2.TabIndex = 30
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Input File Information"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(6, 98)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(225, 34)
        Me.Label4.TabIndex = 33
        Me.Label4.Text = "Based on the above, the download time in seconds will be approximately:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSeconds
        '
        Me.txtSeconds.ForeColor = System.Drawing.Color.Red
        Me.txtSeconds.Location = New System.Drawing.Point(9, 135)
        Me.txtSeconds.Name = "txtSeconds"
        Me.txtSeconds.Size = New System.Drawing.Size(214, 20)
        Me.txtSeconds.TabIndex = 32
        Me.txtSeconds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 13)
        Me.Label3.TabIndex = 31
        Me.Label3.Text = "Bits"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 13)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Bytes"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 13)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "Input File Size"
        '
        'txtBytes
        '
        Me.txtBytes.Location = New System.Drawing.Point(45, 43)
        Me.txtBytes.Name = "txtBytes"
        Me.txtBytes.Size = New System.Drawing.Size(178, 20)
        Me.txtBytes.TabIndex = 28
        Me.txtBytes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBits
        '
        Me.txtBits.Location = New System.Drawing.Point(45, 69)
        Me.txtBits.Name = "txtBits"
        Me.txtBits.Size = New System.Drawing.Size(178, 20)
        Me.txtBits.TabIndex = 27
        Me.txtBits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFileSize
        '
        Me.txtFileSize.Location = New System.Drawing.Point(85, 17)
        Me.txtFileSize.Name = "txtFileSize"
        Me.txtFileSize.Size = New System.Drawing.Size(138, 20)
        Me.txtFileSize.TabIndex = 26
        Me.txtFileSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.HScrollBarEfficiency)
        Me.GroupBox3.Controls.Add(Me.HScrollBarTheoreticalSpeed)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.lblPercentEfficiency)
        Me.GroupBox3.Controls.Add(Me.lblDLSpeedMBPS)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 201)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(331, 137)
        Me.GroupBox3.TabIndex = 31
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Modem Properties"
        '
        'HScrollBarEfficiency
        '
        Me.HScrollBarEfficiency.Location = New System.Drawing.Point(9, 109)
        Me.HScrollBarEfficiency.Maximum = 109
        Me.HScrollBarEfficiency.Name = "HScrollBarEfficiency"
        Me.HScrollBarEfficiency.Size = New System.Drawing.Size(266, 14)
        Me.HScrollBarEfficiency.TabIndex = 37
        '
        'HScrollBarTheoreticalSpeed
        '
        Me.HScrollBarTheoreticalSpeed.Location = New System.Drawing.Point(9, 43)
        Me.HScrollBarTheoreticalSpeed.Maximum = 209
        Me.HScrollBarTheoreticalSpeed.Name = "HScrollBarTheoreticalSpeed"
        Me.HScrollBarTheoreticalSpeed.Size = New System.Drawing.Size(266, 14)
        Me.HScrollBarTheoreticalSpeed.TabIndex = 36
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(6, 68)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(319, 31)
        Me.Label5.TabIndex = 35
        Me.Label5.Text = "Now estimate your expected efficiency, eg: if you have a 100Mbs line but regularly" & _
    " reach only 55Mbs set it to 55%"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(6, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(319, 24)
        Me.Label8.TabIndex = 34
        Me.Label8.Text = "Set your modem's theoretical maximum download speed in Mbs"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPercentEfficiency
        '
        Me.lblPercentEfficiency.AllowDrop = True
        Me.lblPercentEfficiency.Location = New System.Drawing.Point(267, 109)
        Me.lblPercentEfficiency.Name = "lblPercentEfficiency"
        Me.lblPercentEfficiency.Size = New System.Drawing.Size(51, 15)
        Me.lblPercentEfficiency.TabIndex = 31
        Me.lblPercentEfficiency.Text = "0"
        Me.lblPercentEfficiency.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDLSpeedMBPS
        '
        Me.lblDLSpeedMBPS.Location = New System.Drawing.Point(267, 40)
        Me.lblDLSpeedMBPS.Name = "lblDLSpeedMBPS"
        Me.lblDLSpeedMBPS.Size = New System.Drawing.Size(51, 18)
        Me.lblDLSpeedMBPS.TabIndex = 30
        Me.lblDLSpeedMBPS.Text = "0"
        Me.lblDLSpeedMBPS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.btnCalculate)
        Me.GroupBox4.Controls.Add(Me.btnClear)
        Me.GroupBox4.Controls.Add(Me.btnExit)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.lblDays)
        Me.GroupBox4.Controls.Add(Me.lblSeconds)
        Me.GroupBox4.Controls.Add(Me.lblHours)
        Me.GroupBox4.Controls.Add(Me.lblMinutes)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 344)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(331, 117)
        Me.GroupBox4.TabIndex = 32
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Results and Control Panel"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(247, 28)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(43, 16)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "Secs"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(183, 28)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 16)
        Me.Label9.TabIndex = 33
        Me.Label9.Text = "Mins"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(111, 28)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 16)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "Hours"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AntiqueWhite
        Me.ClientSize = New System.Drawing.Size(356, 467)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "Download Speed Calculator / Estimator"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents lblDays As System.Windows.Forms.Label
    Friend WithEvents lblHours As System.Windows.Forms.Label
    Friend WithEvents lblMinutes As System.Windows.Forms.Label
    Friend WithEvents lblSeconds As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents optTB As System.Windows.Forms.RadioButton
    Friend WithEvents optGB As System.Windows.Forms.RadioButton
    Friend WithEvents optMB As System.Windows.Forms.RadioButton
    Friend WithEvents optKB As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtSeconds As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtBytes As System.Windows.Forms.TextBox
    Friend WithEvents txtBits As System.Windows.Forms.TextBox
    Friend WithEvents txtFileSize As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblPercentEfficiency As System.Windows.Forms.Label
    Friend WithEvents lblDLSpeedMBPS As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents HScrollBarEfficiency As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBarTheoreticalSpeed As System.Windows.Forms.HScrollBar
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents ColourToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackColourToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextColourToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetDefaultsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
