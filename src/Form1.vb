' Drives a USB interface device to sample eight analog channels over SPI and shows them both as
' voltages and as a scope trace. Load reads the library version and the first device's identity
' strings, then sets port levels and directions and initialises SPI. The Start/Stop button toggles
' Timer1 and locks the reference voltage and period while it runs. Each tick reads all channels,
' converts them to volts against Ref and plots the enabled ones into the Scope bitmap at column x.
' The y array keeps each channel's last row per column, so the next pass over that column can
' erase it.
Option Strict Off
Option Explicit On
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		' Only the first qualifying instance becomes the default. While DefInstance is building
		' one, it sets m_InitializingDefInstance so the new form registers itself here.
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				' Any failure while reading the entry point is swallowed, leaving no default
				' instance set.
				Try 
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
#End Region
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As Form1
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As Form1
		Get
			' Creates a fresh form whenever none exists or the previous one was disposed.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New Form1()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region
	Private Period As Integer
	Private StartTime As Date
	Private NowTime As Date
	Private Elapsed As System.TimeSpan
	Private Scan As Boolean
	Private Ref As Single
	Private Volts As Single
	Private comb As Decimal
	Private I As Short
	Private workstr As New System.Text.StringBuilder(255)
	Private result As Short
	Private State0, State1 As Byte
	Private Counter As Byte
	''' <summary>
	''' Persistent 400x330 plot image, reused across ticks.
	''' </summary>
	Private Scope As New Bitmap(400, 330)
	Private x As Integer
	''' <summary>
	''' Last plotted row for each channel (first index) and column (second index), used to erase old
	''' dots.
	''' </summary>
	Private y(8, 400) As Integer
	''' <summary>
	''' SPI buffer that each transfer overwrites from index 0 with the bytes read back: two per
	''' channel, high byte first.
	''' </summary>
	Private dataarray(8) As Byte
	Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' workstr is reused for every string the library returns, so each result must be copied to
		' a label before the next call.
		result = USBm_Version(workstr)
		lblVer.Text = workstr.ToString()
		lblVerNum.Text = CStr(result)
		' Look for USBm device
		Call USBm_FindDevices()
		' Only device index 0 is used anywhere in this form.
		If USBm_DeviceValid(0) Then
			DeviceStatus.Text = "USB Device Found"
			DeviceStatus.BackColor = ColorTranslator.FromOle(&H1FF00)
			result = USBm_DeviceMfr(0, workstr)
			Manufact.Text = "Made by: " & Hex(USBm_DeviceVID(0)) & ": " & workstr.ToString()
			result = USBm_DeviceProd(0, workstr)
			Device.Text = Hex(USBm_DevicePID(0)) & ": " & workstr.ToString()
			DevVersion.Text = Hex(USBm_DeviceDID(0))
			result = USBm_DeviceSer(0, workstr)
			Serial.Text = workstr.ToString()
			State0 = &H0
			State1 = &H0
			Call USBm_WriteA(0, State0)
			Call USBm_WriteB(0, State1)
			Call USBm_DirectionA(0, &H0, 0)
			Call USBm_DirectionB(0, &HFF, &HFF)
			' Reset converter
			Call USBm_InitSPI(0, 21)
			Call USBm_SetBit(0, 8)
			Call USBm_ResetBit(0, 9)
		Else
			DeviceStatus.Text = "USB Device Not Found"
			DeviceStatus.BackColor = ColorTranslator.FromOle(&H1FF)
		End If
		ScanPeriod.SelectedItem = "0.1"
		RefVolts.Text = "4.096"

	End Sub
	Private Sub ScanControl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ScanControl.Click
		' Reset on both Start and Stop, so elapsed time counts from the latest click.
		StartTime = Now
		' Start the scan

		If ScanControl.Text = "Stop" Then
			ScanControl.Text = "Start"
			ScanPeriod.Enabled = True
			RefVolts.Enabled = True
			Timer1.Enabled = False
		Else
			' clear the scope screen
			For x = 0 To Scope.Width - 1
				For I = 1 To Scope.Height - 1
					Scope.SetPixel(x, I, Color.Black)
				Next
			Next

			x = 0
			ScanControl.Text = "Stop"
			' Load reference into Reference
			Ref = Val(RefVolts.Text)
			RefVolts.Text = CStr(Ref)
			ScanPeriod.Enabled = False
			RefVolts.Enabled = False
			' load period into scan time
			Period = CInt(Int(Val(ScanPeriod.SelectedItem) * 1000))
			Timer1.Interval = Period
			Timer1.Enabled = True
		End If
	End Sub
	''' <summary>
	''' End terminates the whole application at once.
	''' </summary>
	Private Sub ExitButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ExitButton.Click
		End
	End Sub
	Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
		NowTime = Now
		Elapsed = NowTime - StartTime
		TimeInfo.Text = Format(Elapsed.TotalSeconds, "0.0")

		' Bit 8 stays cleared for every transfer in this tick and is set again at the end.
		Call USBm_ResetBit(0, 8)
		' The first two-byte transfer sends E9 00; later transfers clock out whatever the buffer
		' holds and read back channel data.
		dataarray(0) = &HE9
		dataarray(1) = &H0
		Call USBm_SPIMaster(0, 2, dataarray(0))
		' Six bytes give channels 0–2, the next six give channels 3–5, and a final four give
		' channels 6–7.
		Call USBm_SPIMaster(0, 6, dataarray(0))
		' Two bytes form a 16-bit count, and volts = count / 65536 * Ref, so a count of 32768 with
		' Ref 4.096 shows 2.04800.
		comb = dataarray(0) * &H100 + dataarray(1)
		Channel0.Text = Format(((CDbl(comb) / 65536) * Ref), "0.00000")
		If CH0on.CheckState = CheckState.Unchecked Then
			' do nothing
		Else
			' Erase this channel's previous dot in this column, then plot the new one at row 329 -
			' Int(count/200): a count of 0 maps to row 329, 32768 to 166, and 65535 to 2.
			Scope.SetPixel(x, y(0, x), Color.Black)
			y(0, x) = 329 - Int(comb / 200)
			Scope.SetPixel(x, y(0, x), Color.Red)
		End If
		comb = dataarray(2) * &H100 + dataarray(3)
		Channel1.Text = Format(((CDbl(comb) / 65536) * Ref), "0.00000")
		If CH1on.CheckState = CheckState.Unchecked Then
			' do nothing
		Else
			Scope.SetPixel(x, y(1, x), Color.Black)
			y(1, x) = 329 - Int(comb / 200)
			Scope.SetPixel(x, y(1, x), Color.Blue)
		End If
		comb = dataarray(4) * &H100 + dataarray(5)
		Channel2.Text = Format(((CDbl(comb) / 65536) * Ref), "0.00000")
		If CH2on.CheckState = CheckState.Unchecked Then
			' do nothing
		Else
			Scope.SetPixel(x, y(2, x), Color.Black)
			y(2, x) = 329 - Int(comb / 200)
			Scope.SetPixel(x, y(2, x), Color.Lime)
		End If
		Call USBm_SPIMaster(0, 6, dataarray(0))
		comb = dataarray(0) * &H100 + dataarray(1)
		Channel3.Text = Format(((CDbl(comb) / 65536) * Ref), "0.00000")
		If CH3on.CheckState = CheckState.Unchecked Then
			' do nothing
		Else
			Scope.SetPixel(x, y(3, x), Color.Black)
			y(3, x) = 329 - Int(comb / 200)
			Scope.SetPixel(x, y(3, x), Color.DarkOrange)
		End If
		comb = dataarray(2) * &H100 + dataarray(3)
		Channel4.Text = Format(((CDbl(comb) / 65536) * Ref), "0.00000")
		If CH4on.CheckState = CheckState.Unchecked Then
			' do nothing
		Else
			Scope.SetPixel(x, y(4, x), Color.Black)
			y(4, x) = 329 - Int(comb / 200)
			Scope.SetPixel(x, y(4, x), Color.Magenta)
		End If
		comb = dataarray(4) * &H100 + dataarray(5)
		Channel5.Text = Format(((CDbl(comb) / 65536) * Ref), "0.00000")
		If CH5on.CheckState = CheckState.Unchecked Then
			' do nothing
		Else
			Scope.SetPixel(x, y(5, x), Color.Black)
			y(5, x) = 329 - Int(comb / 200)
			Scope.SetPixel(x, y(5, x), Color.Cyan)
		End If
		Call USBm_SPIMaster(0, 4, dataarray(0))
		comb = dataarray(0) * &H100 + dataarray(1)
		Channel6.Text = Format(((CDbl(comb) / 65536) * Ref), "0.00000")
		If CH6on.CheckState = CheckState.Unchecked Then
			' do nothing
		Else
			Scope.SetPixel(x, y(6, x), Color.Black)
			y(6, x) = 329 - Int(comb / 200)
			Scope.SetPixel(x, y(6, x), Color.Yellow)
		End If
		comb = dataarray(2) * &H100 + dataarray(3)
		Channel7.Text = Format(((CDbl(comb) / 65536) * Ref), "0.00000")
		If CH7on.CheckState = CheckState.Unchecked Then
			' do nothing
		Else
			Scope.SetPixel(x, y(7, x), Color.Black)
			y(7, x) = 329 - Int(comb / 200)
			Scope.SetPixel(x, y(7, x), Color.Pink)
		End If
		Call USBm_SetBit(0, 8)
		' Reassigning the image makes the PictureBox show the updated bitmap.
		PictureBox1.Image = Scope
		' Advances one column per tick and wraps to the left edge when x reaches 399.
		x = x + 1
		If x = Scope.Width - 1 Then x = 0
	End Sub

	Private Sub ScanPeriod_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScanPeriod.SelectedIndexChanged

	End Sub
End Class
