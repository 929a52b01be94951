' Form1 as a user meets it, on the test's display, with the board's stand-in (stubs/libUSBm.so),
' whose ADC inputs are the file that USBM_ADC names.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' A temporary file that stands in for the board's ADC inputs; WriteCodes fills it and Dispose
    ''' deletes it.
    ''' </summary>
    Private ReadOnly adcFile As String = System.IO.Path.GetTempFileName()
    Private form As Form1

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Form stays Nothing in the test that starts the program as a separate process, so it is
        ' checked before disposing.
        If form IsNot Nothing Then form.Dispose()
        System.IO.File.Delete(adcFile)
    End Sub

    Private Sub WriteCodes(ParamArray codes() As Integer)
        ' Codes go in one line, separated by spaces, in channel order, e.g. "0 0 0 0 0 0 0 0".
        System.IO.File.WriteAllText(adcFile, String.Join(" ", codes))
        ' Setting the variable on every call lets a test that pointed USBM_ADC elsewhere point it
        ' back at the file.
        Environment.SetEnvironmentVariable("USBM_ADC", adcFile)
    End Sub

    Private Function ShowForm() As Form1
        form = New Form1()
        form.Show()
        ' Lets the form's Load and first paint run before the test reads its controls.
        Application.DoEvents()
        Return form
    End Function

    Private Shared Function WaitFor(condition As Func(Of Boolean), seconds As Integer) As Boolean
        Dim deadline = Date.Now.AddSeconds(seconds)
        ' The condition is checked before each wait, so a condition that is already true returns
        ' at once.
        Do Until condition() OrElse Date.Now > deadline
            Application.DoEvents()
            System.Threading.Thread.Sleep(5)
        Loop
        ' The condition is checked once more, so a condition that becomes true just after the
        ' deadline still counts.
        Return condition()
    End Function

    Private Shared Function Xdotool(arguments As String) As String
        ' Output can only be redirected with UseShellExecute off.
        Dim p = Process.Start(New ProcessStartInfo("xdotool", arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Reading all output before WaitForExit keeps a full pipe from stalling xdotool.
        Dim output = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return output.Trim()
    End Function

    <Fact>
    Public Sub StartOpensTheWindowAndExitEndsTheProgram()
        WriteCodes(0, 0, 0, 0, 0, 0, 0, 0)
        Dim exe = System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "OutputTest.exe")
        ' The test's own forms carry the same title; the program's window is the one that is new.
        Dim search = "search --name ""MAX1168 USB Demo"""
        ' xdotool prints one window id per line.
        Dim before = Xdotool(search).Split(ChrW(10))
        ' The exe path is quoted so that a directory with spaces stays one argument to mono.
        Dim program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
        Try
            Dim window As String = Nothing
            Assert.True(WaitFor(Function()
                                    window = Xdotool(search).Split(ChrW(10)).Except(before).FirstOrDefault()
                                    ' FirstOrDefault gives Nothing when no new id has appeared,
                                    ' and VB's <> treats Nothing as "", so the wait goes on.
                                    Return window <> ""
                                End Function, 30), "no window")
            ' Clicks the middle of ExitButton, in the window's own coordinates, until the program
            ' has loaded far enough to take the click.
            Assert.True(WaitFor(Function()
                                    ' Each try clicks, then waits up to half a second for the
                                    ' program to end before clicking again.
                                    Xdotool("mousemove --window " & window & " 392 18 click 1")
                                    Return program.WaitForExit(500)
                                End Function, 30), "the program did not end")
            Assert.Equal(0, program.ExitCode)
        Finally
            ' Kills the program if an assertion failed, so no window is left behind.
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub LoadShowsTheBoardOrThatThereIsNone()
        WriteCodes(0, 0, 0, 0, 0, 0, 0, 0)
        With ShowForm()
            Assert.Equal("USB Device Found", .DeviceStatus.Text)
            Assert.Equal({0, 255}, {CInt(.DeviceStatus.BackColor.R), CInt(.DeviceStatus.BackColor.G)})
            Assert.Equal("Made by: 5354: Stand-in maker", .Manufact.Text)
            Assert.Equal("421: U421 stand-in", .Device.Text)
            Assert.Equal("100", .DevVersion.Text)
            Assert.Equal("STAND-IN-0001", .Serial.Text)
            Assert.Equal("USBm stand-in version 1", .lblVer.Text)
            Assert.Equal("1", .lblVerNum.Text)
            Assert.Equal("0.1", .ScanPeriod.Text)
            Assert.Equal("4.096", .RefVolts.Text)
            .Dispose()
        End With

        ' Names a file the test never creates, so the board is not found.
        Environment.SetEnvironmentVariable("USBM_ADC", adcFile & ".none")
        With ShowForm()
            Assert.Equal("USB Device Not Found", .DeviceStatus.Text)
            Assert.Equal({255, 1}, {CInt(.DeviceStatus.BackColor.R), CInt(.DeviceStatus.BackColor.G)})
            Assert.Equal("0.1", .ScanPeriod.Text)
            Assert.Equal("4.096", .RefVolts.Text)
        End With
    End Sub

    <Fact>
    Public Sub StartAndStopScanning()
        WriteCodes(0, 0, 0, 0, 0, 0, 0, 0)
        With ShowForm()
            ' Picking 0.5 seconds is what makes the later Interval check 500 ms.
            .ScanPeriod.SelectedItem = "0.5"
            .ScanControl.PerformClick()
            Assert.Equal("Stop", .ScanControl.Text)
            Assert.False(.ScanPeriod.Enabled)
            Assert.False(.RefVolts.Enabled)
            Assert.True(.Timer1.Enabled)
            Assert.Equal(500, .Timer1.Interval)
            .ScanControl.PerformClick()
            Assert.Equal("Start", .ScanControl.Text)
            Assert.True(.ScanPeriod.Enabled)
            Assert.True(.RefVolts.Enabled)
            Assert.False(.Timer1.Enabled)
        End With
    End Sub

    <Fact>
    Public Sub EveryTickReadsTheEightChannels()
        ' Codes whose high and low bytes differ, so that a wrong byte or channel order shows.
        WriteCodes(260, 4100, 12344, 32768, 40000, 50004, 60000, 65532)
        With ShowForm()
            Dim channels = { .Channel0, .Channel1, .Channel2, .Channel3, .Channel4, .Channel5, .Channel6, .Channel7}
            .ScanControl.PerformClick()
            ' Channel7 is the last channel, so its text appearing means the whole tick has been
            ' read.
            Assert.True(WaitFor(Function() .Channel7.Text <> "", 10))
            ' Each expected text is code × 4.096 / 65536 to five places: 260 gives 0.01625, 32768
            ' gives 2.04800 and 65532 gives 4.09575.
            Assert.Equal({"0.01625", "0.25625", "0.77150", "2.04800", "2.50000", "3.12525", "3.75000", "4.09575"},
                         channels.Select(Function(c) c.Text).ToArray())
            Assert.Matches("^\d+\.\d$", .TimeInfo.Text)

            WriteCodes(16000, 0, 0, 0, 0, 0, 0, 0)
            ' 16000 × 4.096 / 65536 = 1.00000, so this shows that a later tick reads the file
            ' again.
            Assert.True(WaitFor(Function() .Channel0.Text = "1.00000", 10), "a changed file did not show")

            .ScanControl.PerformClick()
            ' Non-numeric text must come back as "0" when scanning starts, and every channel must
            ' then read 0.00000.
            .RefVolts.Text = "volts"
            .ScanControl.PerformClick()
            Assert.Equal("0", .RefVolts.Text)
            Assert.True(WaitFor(Function() .Channel0.Text = "0.00000", 10))
            Assert.All(channels, Sub(c) Assert.Equal("0.00000", c.Text))
        End With
    End Sub

    <Fact>
    Public Sub CheckedChannelsDrawTheirTraceAndBlackOutTheLastSweep()
        WriteCodes(0, 20000, 0, 0, 0, 0, 60000, 40000)
        With ShowForm()
            .CH1on.Checked = True
            .CH6on.Checked = True
            ' The shortest period makes a full sweep, and so the wrap back to column 0, come
            ' soonest.
            .ScanPeriod.SelectedItem = "0.05"
            .ScanControl.PerformClick()
            Assert.True(WaitFor(Function() .PictureBox1.Image IsNot Nothing, 10))
            ' The test keeps this one Bitmap and reads it again after the wrap, so the check needs
            ' the form to go on drawing into the same image.
            Dim scope = DirectCast(.PictureBox1.Image, Bitmap)
            ' Expected rows are 329 minus code / 200: 20000 gives row 229 and 60000 gives row 29.
            Assert.Equal(Color.Blue.ToArgb(), scope.GetPixel(0, 329 - 100).ToArgb())
            Assert.Equal(Color.Yellow.ToArgb(), scope.GetPixel(0, 329 - 300).ToArgb())
            ' CH7 is unchecked: its row stays black.
            Assert.Equal(Color.Black.ToArgb(), scope.GetPixel(0, 329 - 200).ToArgb())

            ' On the next sweep column 0 gets the new point and the old one is blacked out.
            WriteCodes(0, 30000, 0, 0, 0, 0, 60000, 40000)
            ' 30000 / 200 = 150. The long timeout gives a whole sweep time to pass.
            Assert.True(WaitFor(Function() scope.GetPixel(0, 329 - 150).ToArgb() = Color.Blue.ToArgb(), 120), "x did not wrap")
            Assert.Equal(Color.Black.ToArgb(), scope.GetPixel(0, 329 - 100).ToArgb())
            Assert.Equal(Color.Yellow.ToArgb(), scope.GetPixel(0, 329 - 300).ToArgb())
        End With
    End Sub
End Class
