Public Class Form1


    ''' <summary>
    ''' End stops the process at once, without raising the form's closing events.
    ''' </summary>
    Private Sub QuitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QuitToolStripMenuItem.Click
        End
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnCalculate_Click(sender As Object, e As EventArgs) Handles btnCalculate.Click
        Dim varFileInputValue As Double = 0  'Whole File input value
        Dim varTheoreticalSpeed As Double   'theoretical max DL speed of chosen modem
        Dim varEfficiency As Double = 0     'set to 0 for initialisation purposes
        Dim varBitsPerSecond As Double = 0  'set to 0 for initialisation purposes
        Dim varTotalSeconds As Double   'stores the total download file time in seconds
        Dim varWholeDays As Double = 0
        Dim varWholeHours As Double = 0
        Dim varWholeMinutes As Double = 0
        Dim varWholeSeconds As Double = 0
        Dim varTemp As Double = 0           'for temporary/interim calculation purposes

        varTheoreticalSpeed = 0
        varTemp = 0
        varTotalSeconds = 0

        'Convert File input to bytes:

        varFileInputValue = Val(txtFileSize.Text)

        'Convert Bytes to Bits

        If optKB.Checked = True Then
            ' The unit buttons share GroupBox1, so at most one branch runs. With none checked,
            ' txtBytes and txtBits keep their old text, and the time is read back from txtBits.
            txtBytes.Text = varFileInputValue * 1024
            txtBits.Text = varFileInputValue * 1024 * 8
        End If

        ' Sizes use binary units while speed uses decimal. Example: 1 MB is 1,048,576 bytes, or
        ' 8,388,608 bits. At 100 Mbit/s and 50 percent that takes about 0.17 s.
        If optMB.Checked = True Then
            txtBytes.Text = varFileInputValue * 1024 * 1024
            txtBits.Text = varFileInputValue * 1024 * 1024 * 8
        End If

        If optGB.Checked = True Then
            txtBytes.Text = varFileInputValue * 1024 * 1024 * 1024
            txtBits.Text = varFileInputValue * 1024 * 1024 * 1024 * 8
        End If

        If optTB.Checked = True Then
            txtBytes.Text = varFileInputValue * 1024 * 1024 * 1024 * 1024
            txtBits.Text = varFileInputValue * 1024 * 1024 * 1024 * 1024 * 8
        End If

        ' Do Modem calculations:

        varTheoreticalSpeed = HScrollBarTheoreticalSpeed.Value * 1000 * 1000
        ' Both sliders keep the default LargeChange of 10, so dragging tops out at Maximum minus
        ' 9: 200 Mbit/s and 100 percent. A slider at 0 makes this rate 0, so a message asks for a speed.
        varBitsPerSecond = varTheoreticalSpeed * (HScrollBarEfficiency.Value / 100)
        If varBitsPerSecond = 0 Then
            MsgBox("Please set the modem's speed and efficiency above 0.", vbExclamation, "Example Labs")
            Exit Sub
        End If

        ' Do Time Calculations in Seconds first

        varTotalSeconds = Val(txtBits.Text) / varBitsPerSecond

        ' Now convert to Days

        txtSeconds.Text = varTotalSeconds
        ' Example: 90061 s is 1 day, and the 3661 s remainder gives 1 hour, 1 minute and 1 second.
        ' Int floors, so fractional seconds are dropped.
        varWholeDays = Int(varTotalSeconds / 86400)
        varTemp = varTotalSeconds Mod 86400 'the seconds left over for hours

        varWholeHours = Int(varTemp / 3600)
        varTemp = varTemp Mod 3600

        varWholeMinutes = Int(varTemp / 60)
        varTemp = varTemp Mod 60

        varWholeSeconds = (Int(varTemp))

        'Now display results

        lblDays.Text = varWholeDays
        lblHours.Text = varWholeHours
        lblMinutes.Text = varWholeMinutes
        lblSeconds.Text = varWholeSeconds


    End Sub

    Private Sub HScrollBarTheoreticalSpeed_Scroll(sender As Object, e As ScrollEventArgs) Handles HScrollBarTheoreticalSpeed.Scroll
        'display slider setting in Label:

        Me.lblDLSpeedMBPS.Text = HScrollBarTheoreticalSpeed.Value
    End Sub

    Private Sub HScrollBarEfficiency_Scroll(sender As Object, e As ScrollEventArgs) Handles HScrollBarEfficiency.Scroll
        'display slider setting in Label:

        Me.lblPercentEfficiency.Text = HScrollBarEfficiency.Value
    End Sub

   
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        End
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        '-------------------  CLEAR INPUT BOXES ------------------------------
        txtFileSize.Text = ""
        txtBytes.Text = ""
        txtBits.Text = ""
        txtSeconds.Text = "" 'clear time results

        'Set radio buttons to unchecked

        optKB.Checked = False
        optMB.Checked = False
        optGB.Checked = False
        optTB.Checked = False

        'Now reset sliders:

        HScrollBarEfficiency.Value = 0
        lblPercentEfficiency.Text = 0
        HScrollBarTheoreticalSpeed.Value = 0
        lblDLSpeedMBPS.Text = 0

        'Now reset Time-to-Download Labels:

        lblDays.Text = 0
        lblHours.Text = 0
        lblMinutes.Text = 0
        lblSeconds.Text = 0

    End Sub

    Private Sub BackColourToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BackColourToolStripMenuItem.Click
        If ColorDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Me.BackColor = ColorDialog1.Color
    End Sub

    Private Sub TextColourToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TextColourToolStripMenuItem.Click
        If ColorDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Me.txtFileSize.ForeColor = ColorDialog1.Color
        Me.txtBytes.ForeColor = ColorDialog1.Color
        Me.txtBits.ForeColor = ColorDialog1.Color
        Me.txtSeconds.ForeColor = ColorDialog1.Color    'set results text to same as input text(s)
    End Sub

    Private Sub ResetDefaultsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ResetDefaultsToolStripMenuItem.Click
        BackColor = Color.AntiqueWhite
        txtFileSize.ForeColor = Color.Black
        txtBytes.ForeColor = Color.Black
        txtBits.ForeColor = Color.Black
        txtSeconds.ForeColor = Color.Red

    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        MsgBox("Download Speed Estimator - By Alex Rowe", vbInformation, "Example Labs")
    End Sub
End Class
