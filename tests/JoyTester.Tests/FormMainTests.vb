' Drives formMain as the program starts it, with the DirectInput stand-in reading a devices file
' that each test writes.
Public Class FormMainTests
    Implements IDisposable

    ''' <summary>
    ''' Each line follows the devices-file format and ends with an empty held-buttons field, so
    ''' appending a number, as Stick &amp; 5, holds that button; Pad's axes sit at mid-range (32768)
    ''' and Stick's at 0.
    ''' </summary>
    Private Const Pad As String = "Pad;VID_046D&PID_C216;Gamepad;4;12;1;32768;32768;32768;-1;"
    Private Const Stick As String = "Stick;VID_044F&PID_B10A;Joystick;3;13;2;0;0;0;-1;"
    ''' <summary>
    ''' GetTempFileName creates the file empty, and an empty devices file means no controller is
    ''' attached until Start writes lines.
    ''' </summary>
    Private ReadOnly devicesFile As String = IO.Path.GetTempFileName()
    Private form As formMain

    Public Sub New()
        ' The variable is process-wide, and setting it in the constructor points every test at its
        ' own file before any form reads devices.
        Environment.SetEnvironmentVariable("DIRECTINPUT_DEVICES", devicesFile)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Start assigns form, so every test must call it for this disposal to work.
        form.Dispose()
        IO.File.Delete(devicesFile)
    End Sub

    Private Sub Start(ByVal ParamArray controllers() As String)
        ' The lines are written before the form is created, so the list it reads holds exactly
        ' these controllers, in this order.
        IO.File.WriteAllLines(devicesFile, controllers)
        form = New formMain()
        form.Show()
    End Sub

    ' Writes the controller's new line and lets the form's timer tick.
    Private Sub Tick(ByVal controller As String)
        ' Writing a single line keeps the controller at place 1 in the file, so its instance Guid
        ' stays the same as when the form opened it, and Poll reads this line as the new state.
        IO.File.WriteAllLines(devicesFile, {controller})
        ' DoEvents pumps the message loop, which a Windows Forms timer needs in order to raise
        ' Tick on this thread; the 400 ms window must cover at least one of the form's timer
        ' intervals.
        Dim until As Date = Date.Now.AddMilliseconds(400)
        Do While Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ' The lit lights with their colours, as "led1=Red" for the first round light.
    Private Function Lit() As String
        ' Lights are named by position, led1 to led8, and labels by their text; Transparent marks
        ' an unlit light and is dropped, so holding button 5 gives "led5=Thistle L1=Thistle".
        Dim leds() As Microsoft.VisualBasic.PowerPacks.OvalShape = {form.led_square, form.led_x, form.led_o, form.led_triangle, form.led_l1, form.led_r1, form.led_l2, form.led_r2}
        Dim labels() As Label = {form.lbl_l1, form.lbl_r1, form.lbl_l2, form.lbl_r2, form.lbl_select, form.lbl_start, form.lbl_left, form.lbl_right, form.lbl_home}
        Return String.Join(" ", leds.Select(Function(led, i) "led" & (i + 1) & "=" & led.FillColor.Name).
            Concat(labels.Select(Function(label) label.Text & "=" & label.BackColor.Name)).
            Where(Function(light) Not light.EndsWith("=Transparent")))
    End Function

    <Fact>
    Public Sub StartListsTheControllersAndOpensTheFirst()
        Start(Pad, Stick)
        Assert.Equal("2 devices found", form.lblDevices.Text)
        Assert.Equal({"1 : Pad (Gamepad)", "2 : Stick (Joystick)"}, form.cmbJoystick.Items.Cast(Of String)())
        Assert.StartsWith("Properties: " & vbCrLf & "Product name: Pad", form.txtJoyInfo.Text)
        ' Start replaces the form field, so the first form is disposed here, and Dispose handles
        ' the second.
        form.Dispose()
        Start(Stick)
        Assert.Equal("1 device found", form.lblDevices.Text)
    End Sub

    <Fact>
    Public Sub NoControllerWarnsAndCloses()
        Dim warning As String = Nothing
        ' Start does not return while the warning box is open; this timer ticks inside the box's
        ' message loop, takes any open form other than the main one as the box, records its
        ' caption and closes it.
        Dim closer As New Timer With {.Interval = 100, .Enabled = True}
        AddHandler closer.Tick, Sub()
                                    Dim box As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(open) open IsNot form)
                                    If box IsNot Nothing Then
                                        warning = box.Text
                                        box.Close()
                                    End If
                                End Sub
        Start()
        closer.Dispose()
        Assert.Equal("Warning", warning)
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub ChoosingAControllerShowsItsProperties()
        Start(Pad, Stick, "Old;VID_0583;Joystick;2;4;0;0;0;0;-1;")
        form.cmbJoystick.SelectedIndex = 1
        Assert.Equal("Properties: " & vbCrLf & "Product name: Stick" & vbCrLf & "VID: 0x044F" & vbCrLf & "PID: 0xB10A" & vbCrLf & vbCrLf &
                     "Capabilities: " & vbCrLf & "Number of axes: 3" & vbCrLf & "Number of buttons: 13" & vbCrLf & "Number of POVs: 2" & vbCrLf & vbCrLf &
                     "Device information" & vbCrLf & "Product name: Stick" & vbCrLf & "Device type: Joystick (20)" & vbCrLf &
                     "Device subtype: 2" & vbCrLf & "HID usage code: 4" & vbCrLf & "HID usage page: 1", form.txtJoyInfo.Text)
        Dim key As New KeyPressEventArgs("1"c)
        ' OnKeyPress is protected, hence reflection; a Handled key means the combo box ignores
        ' typed text.
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.cmbJoystick, {key})
        Assert.True(key.Handled)
        ' A type name without "&" has no PID; the rest still shows and polling starts.
        form.cmbJoystick.SelectedIndex = 2
        Assert.StartsWith("Properties: " & vbCrLf & "Product name: Old" & vbCrLf & "VID: 0x0583" & vbCrLf & "PID: " & vbCrLf, form.txtJoyInfo.Text)
        Assert.True(form.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub LiveStateMovesTheMarksAndLightsTheHeldButtons()
        Start(Pad)
        ' The X value 16384 is about a quarter of 65535, so 15 + 25 gives x 40; Y 49152 gives 15 +
        ' 75 = 90; Z 32768 gives 15 + 50 = 65, with mark_z fixed at x 132. The line ends 5 pixels
        ' past the mark's corner, at (45, 95).
        Tick("Pad;VID_046D&PID_C216;Gamepad;4;12;1;16384;49152;32768;9000;5")
        Assert.Equal({"16384", "49152", "32768", "9000"}, {form.txtX.Text, form.txtY.Text, form.txtZ.Text, form.txtPov.Text})
        Assert.Equal(New Point(40, 90), form.mark_xy.Location)
        Assert.Equal({45, 95}, {form.line_xy.X2, form.line_xy.Y2})
        Assert.Equal(New Point(132, 65), form.mark_z.Location)
        Assert.Equal("led5=Thistle L1=Thistle", Lit())
        ' Restoring the Pad line, which holds no buttons, must turn every light off again.
        Tick(Pad)
        Assert.Equal("", Lit())
    End Sub

    <Fact>
    Public Sub AxesMapOntoTheBoxAtBothEndsOfTheirRange()
        Start(Pad)
        Tick("Pad;VID_046D&PID_C216;Gamepad;4;12;1;0;65535;0;-1;")
        ' The axes run over 15 to 115, so 0 maps to 15 and 65535 maps to 115, with the same
        ' mapping on every axis.
        Assert.Equal({New Point(15, 115), New Point(132, 15)}, {form.mark_xy.Location, form.mark_z.Location})
        Tick("Pad;VID_046D&PID_C216;Gamepad;4;12;1;65535;0;65535;-1;")
        Assert.Equal({New Point(115, 15), New Point(132, 115)}, {form.mark_xy.Location, form.mark_z.Location})
    End Sub

    <Theory>
    <InlineData(1, "led1=Red")>
    <InlineData(2, "led2=Lime")>
    <InlineData(3, "led3=Yellow")>
    <InlineData(4, "led4=DodgerBlue")>
    <InlineData(5, "led5=Thistle L1=Thistle")>
    <InlineData(6, "led6=Plum R1=Plum")>
    <InlineData(7, "led7=Violet L2=Violet")>
    <InlineData(8, "led8=Orchid R2=Orchid")>
    <InlineData(9, "SELECT=Gold")>
    <InlineData(10, "START=Gold")>
    <InlineData(11, "LEFT STICK=Gold")>
    <InlineData(12, "RIGHT STICK=Gold")>
    <InlineData(13, "HOME=Gold")>
    Public Sub EachButtonLightsItsOwnLight(ByVal button As Integer, ByVal light As String)
        ' The Stick has 13 buttons; buttons 9 to 13 light only a label, in Gold, with no LED.
        Start(Stick)
        Tick(Stick & button)
        Assert.Equal(light, Lit())
    End Sub

End Class
