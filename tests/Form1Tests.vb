<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The main window's jobs, through Form1 as the program creates it.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for every test, so each test gets its own Form1,
    ''' which Dispose then destroys; because of the assembly attribute above, tests never run in
    ''' parallel, so no two forms are ever open together.
    ''' </summary>
    Private ReadOnly form As New Form1()

    Public Sub New()
        ' The form has to be shown before any test acts on it: Button.PerformClick does nothing
        ' unless the button can be selected, and a button on a hidden form cannot be.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        Application.DoEvents() ' lets Mono take the window off the screen
    End Sub

    ''' <summary>
    ''' Passing Nothing for unit leaves the radio buttons as they are, so a test can run with no
    ''' unit checked; the scroll bar Value setter throws for any value outside the bar's Minimum to
    ''' Maximum range.
    ''' </summary>
    Private Sub Calculate(fileSize As String, unit As RadioButton, speed As Integer, efficiency As Integer)
        form.txtFileSize.Text = fileSize
        If unit IsNot Nothing Then unit.Checked = True
        form.HScrollBarTheoreticalSpeed.Value = speed
        form.HScrollBarEfficiency.Value = efficiency
        form.btnCalculate.PerformClick()
    End Sub

    ''' <summary>
    ''' The order is days, hours, minutes, seconds, and every expected array in the tests follows
    ''' it.
    ''' </summary>
    Private Function Results() As String()
        Return {form.lblDays.Text, form.lblHours.Text, form.lblMinutes.Text, form.lblSeconds.Text}
    End Function

    Private Shared Sub Scroll(bar As ScrollBar, value As Integer)
        bar.Value = value
        ' Setting Value does not raise the Scroll event, so the protected OnScroll is called
        ' through reflection with a ThumbPosition event, which reaches the form's Scroll handlers
        ' as a user drag would.
        GetType(ScrollBar).GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(bar, {New ScrollEventArgs(ScrollEventType.ThumbPosition, value)})
    End Sub

    ''' <summary>
    ''' Does <paramref name="action"/>, which opens a modal dialog; once the dialog captioned
    ''' <paramref name="caption"/> is open, presses its <paramref name="button"/> and returns the dialog.
    ''' </summary>
    Private Shared Function PressDialogButton(caption As String, action As Action, Optional button As String = "OK") As Form
        Dim dialog As Form = Nothing
        ' A Windows Forms timer ticks on the UI thread, and the modal dialog's own message loop
        ' keeps it ticking while action() is blocked below.
        Using timer As New Timer() With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    ' Every 100 ms the open forms are searched for one with the given caption;
                    ' until it appears the tick does nothing.
                    dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Text = caption)
                    If dialog Is Nothing Then Return
                    ' The timer is stopped before the click, so a later tick cannot press a second
                    ' button.
                    timer.Stop()
                    ' First throws if the dialog has no button with that text.
                    dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = button).PerformClick()
                End Sub
            timer.Start()
            action()
        End Using
        ' If action returns without opening a matching dialog, dialog is still Nothing here and
        ' the test fails.
        Assert.NotNull(dialog)
        Return dialog
    End Function

    <Fact>
    Public Sub CalculateShowsBytesBitsAndTime()
        ' 1 MB is 1048576 bytes, or 8388608 bits. At 100 with 50% efficiency, the effective rate
        ' is 50,000,000 bits per second, so the time is 8388608 / 50000000 = 0.16777 s, which is
        ' under a second, so every result label reads 0.
        Calculate("1", form.optMB, 100, 50)

        Assert.Equal("1048576", form.txtBytes.Text)
        Assert.Equal("8388608", form.txtBits.Text)
        Assert.Equal(0.16777, Double.Parse(form.txtSeconds.Text), 5)
        Assert.Equal({"0", "0", "0", "0"}, Results())
    End Sub

    <Fact>
    Public Sub EachUnitMultipliesByItsPowerOf1024()
        Dim units = {form.optKB, form.optGB, form.optTB}
        For power = 0 To 2
            Calculate("3", units(power), 100, 100)
            ' The exponents 1, 3 and 4 belong to KB, GB and TB; for GB this gives 3 × 1024³ =
            ' 3221225472.
            Dim bytes = 3 * 1024.0 ^ {1, 3, 4}(power)
            Assert.Equal(bytes, Double.Parse(form.txtBytes.Text))
            Assert.Equal(bytes * 8, Double.Parse(form.txtBits.Text))
        Next
    End Sub

    <Fact>
    Public Sub TimeIsSplitIntoDaysHoursMinutesAndSeconds()
        Calculate("1", form.optTB, 10, 100)

        ' 1 TB is 8796093022208 bits, and at 10 × 10⁶ bits per second that takes 879609.3 s. This
        ' splits as 879609 = 10 × 86400 + 4 × 3600 + 20 × 60 + 9.
        Assert.Equal(879609.3, Double.Parse(form.txtSeconds.Text), 1)
        Assert.Equal({"10", "4", "20", "9"}, Results())

        ' 15625 × 1024 × 8 = 128,000,000 bits at 10⁶ bits per second, which is 2 minutes and 8
        ' seconds.
        Calculate("15625", form.optKB, 1, 100) ' exactly 128 s
        Assert.Equal({"0", "0", "2", "8"}, Results())
    End Sub

    <Fact>
    Public Sub EmptyFileSizeGivesZeros()
        Calculate("", form.optMB, 100, 50)

        Assert.Equal("0", form.txtBytes.Text)
        Assert.Equal("0", form.txtBits.Text)
        Assert.Equal("0", form.txtSeconds.Text)
        Assert.Equal({"0", "0", "0", "0"}, Results())
    End Sub

    <Fact>
    Public Sub WithNoUnitBytesAndBitsKeepTheirTextAndTimeIsReadFromBits()
        For Each unit In {form.optKB, form.optMB, form.optGB, form.optTB}
            unit.Checked = False
        Next
        form.txtBytes.Text = "old"
        form.txtBits.Text = "1600000000"
        ' With no unit checked, the time is worked out from the existing bits text: 1600000000 /
        ' (100 × 10⁶ × 100%) = 16 s.
        Calculate("5", Nothing, 100, 100)

        Assert.Equal("old", form.txtBytes.Text)
        Assert.Equal("1600000000", form.txtBits.Text)
        Assert.Equal("16", form.txtSeconds.Text)
        Assert.Equal({"0", "0", "0", "16"}, Results())
    End Sub

    <Fact>
    Public Sub SpeedSliderShowsItsValue()
        ' The value label changes only through the Scroll event, so the slider is moved with the
        ' Scroll helper.
        Scroll(form.HScrollBarTheoreticalSpeed, 120)
        Assert.Equal("120", form.lblDLSpeedMBPS.Text)
    End Sub

    <Fact>
    Public Sub EfficiencySliderShowsItsValue()
        Scroll(form.HScrollBarEfficiency, 55)
        Assert.Equal("55", form.lblPercentEfficiency.Text)
    End Sub

    <Fact>
    Public Sub ClearResetsInputsSlidersAndResults()
        Calculate("1", form.optTB, 10, 100)
        Scroll(form.HScrollBarTheoreticalSpeed, 10)
        Scroll(form.HScrollBarEfficiency, 100)

        form.btnClear.PerformClick()

        Assert.All({form.txtFileSize, form.txtBytes, form.txtBits, form.txtSeconds}, Sub(box) Assert.Equal("", box.Text))
        Assert.All({form.optKB, form.optMB, form.optGB, form.optTB}, Sub(unit) Assert.False(unit.Checked))
        Assert.Equal(0, form.HScrollBarTheoreticalSpeed.Value)
        Assert.Equal(0, form.HScrollBarEfficiency.Value)
        Assert.Equal({"0", "0"}, {form.lblDLSpeedMBPS.Text, form.lblPercentEfficiency.Text})
        Assert.Equal({"0", "0", "0", "0"}, Results())

        ' Calculate with the sliders at 0 asks for a speed and leaves the results alone.
        PressDialogButton("Example Labs", AddressOf form.btnCalculate.PerformClick)
        Assert.Equal("", form.txtSeconds.Text)
        Assert.Equal({"0", "0", "0", "0"}, Results())
    End Sub

    <Fact>
    Public Sub BackColourTakesTheDialogsColour()
        form.ColorDialog1.Color = Color.Teal
        PressDialogButton("Color", AddressOf form.BackColourToolStripMenuItem.PerformClick)

        ' The colours are compared as ARGB values because Color equality also compares how a
        ' colour was made, and a colour that comes back from the dialog could differ from
        ' Color.Teal in that way alone.
        Assert.Equal(Color.Teal.ToArgb(), form.BackColor.ToArgb())

        form.ColorDialog1.Color = Color.Red
        ' The dialog opens with ColorDialog1.Color. Cancelling must leave the back colour Teal
        ' even though the dialog now holds Red.
        PressDialogButton("Color", AddressOf form.BackColourToolStripMenuItem.PerformClick, "Cancel")
        Assert.Equal(Color.Teal.ToArgb(), form.BackColor.ToArgb())
    End Sub

    <Fact>
    Public Sub TextColourTakesTheDialogsColour()
        form.ColorDialog1.Color = Color.Teal
        PressDialogButton("Color", AddressOf form.TextColourToolStripMenuItem.PerformClick)

        Assert.All({form.txtFileSize, form.txtBytes, form.txtBits, form.txtSeconds},
                   Sub(box) Assert.Equal(Color.Teal.ToArgb(), box.ForeColor.ToArgb()))

        form.ColorDialog1.Color = Color.Red
        PressDialogButton("Color", AddressOf form.TextColourToolStripMenuItem.PerformClick, "Cancel")
        Assert.Equal(Color.Teal.ToArgb(), form.txtFileSize.ForeColor.ToArgb())
    End Sub

    <Fact>
    Public Sub ResetDefaultsRestoresBackAndTextColours()
        form.BackColor = Color.Teal
        form.txtFileSize.ForeColor = Color.Teal
        form.txtBytes.ForeColor = Color.Teal
        form.txtBits.ForeColor = Color.Teal
        form.txtSeconds.ForeColor = Color.Teal

        form.ResetDefaultsToolStripMenuItem.PerformClick()

        Assert.Equal(Color.AntiqueWhite, form.BackColor)
        Assert.All({form.txtFileSize, form.txtBytes, form.txtBits}, Sub(box) Assert.Equal(Color.Black, box.ForeColor))
        Assert.Equal(Color.Red, form.txtSeconds.ForeColor) ' as the designer sets it
    End Sub

    <Fact>
    Public Sub AboutShowsTheMessageBox()
        ' The returned message box is already closed, but its fields can still be read.
        Dim box = PressDialogButton("Example Labs", AddressOf form.AboutToolStripMenuItem.PerformClick)

        ' Mono's message box keeps its text in this field.
        Assert.Equal("Download Speed Estimator - By Alex Rowe",
                     box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
    End Sub
End Class
