Imports Microsoft.DirectX.DirectInput
Public Class formMain

    Dim joystickDevice As Device
    ''' <summary>
    ''' Instance GUIDs of the enumerated controllers, one per combo entry.
    ''' </summary>
    Dim joystickGuids As New ArrayList()

    Private Sub formMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Overrides the designer values so the line starts at the box centre (20 + 100/2 = 70),
        ' where a centred mark's centre also lies.
        line_xy.X1 = 70
        line_xy.X2 = 70
        line_xy.Y1 = 70
        line_xy.Y2 = 70

        Text = Application.ProductName & " " & Application.ProductVersion & "ß - " & Application.CompanyName

        ' enumerate all gameport devices
        Dim devicesList As DeviceList
        Dim iCounter As Integer
        Dim di As DeviceInstance
        Dim arr As ArrayList
        devicesList = Manager.GetDevices(DeviceClass.GameControl, EnumDevicesFlags.AttachedOnly)

        If devicesList.Count > 0 Then
            iCounter = 0
            arr = New ArrayList()
            If devicesList.Count = 1 Then
                lblDevices.Text = "1 device found"
            Else
                lblDevices.Text = devicesList.Count & " devices found"
            End If
            While (devicesList.MoveNext())
                iCounter += 1
                di = CType(devicesList.Current, DeviceInstance)
                arr.Add(iCounter.ToString() & " : " & di.ProductName.Trim() & " (" & di.DeviceType.ToString() & ")")
                ' joystickGuids is filled in the same order as arr, so a combo index is also an index
                ' into joystickGuids.
                joystickGuids.Add(di.InstanceGuid)
            End While
            ' joystickGuids must already be filled here. Binding raises SelectedIndexChanged, which
            ' opens the first device through joystickGuids(SelectedIndex).
            cmbJoystick.DataSource = arr
        Else
            MessageBox.Show("No Joystick found!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
        End If

    End Sub

    Private Sub JoySelectFromCombo()

        Dim selectedJoystick As Guid
        selectedJoystick = CType(joystickGuids.Item(cmbJoystick.SelectedIndex), Guid)

        ' Release the controller chosen before, so that it does not stay acquired.
        If joystickDevice IsNot Nothing Then
            joystickDevice.Unacquire()
            joystickDevice.Dispose()
        End If
        joystickDevice = New Device(selectedJoystick)
        ' Tell DirectInput that we want Background+NonExclusive access to the data
        ' The cooperative level must be set before the device is acquired
        joystickDevice.SetCooperativeLevel(Me, CooperativeLevelFlags.NonExclusive Or CooperativeLevelFlags.Background)
        ' Set the data format to the predefined joystick format
        joystickDevice.SetDataFormat(DeviceDataFormat.Joystick)
        ' Acquire the joystick
        joystickDevice.Acquire()

        'actually, Microsoft states that this method is deprecated - even in first SDK release. So whatever.
        Dim joyCaps As DeviceCaps = joystickDevice.Caps

        'DirectInput device properties
        Dim devProperties As DeviceProperties = joystickDevice.Properties
        Dim devInfo As DeviceInstance = joystickDevice.DeviceInformation

        'resolve vid and pid from TypeName
        Dim vid As String = devProperties.TypeName.Split("&"c)(0).Replace("VID_", "0x")
        ' Expects TypeName like "VID_1234&PID_5678", giving "0x1234" and "0x5678". Without an "&"
        ' there is no PID part, and the PID stays empty.
        Dim pid As String = If(devProperties.TypeName.Contains("&"), devProperties.TypeName.Split("&"c)(1).Replace("PID_", "0x"), "")

        txtJoyInfo.Text = "Properties: " & vbCrLf & _
                          "Product name: " & devProperties.ProductName & vbCrLf & _
                          "VID: " & vid & vbCrLf & _
                          "PID: " & pid & vbCrLf & vbCrLf & _
                          "Capabilities: " & vbCrLf & _
                          "Number of axes: " & joyCaps.NumberAxes & vbCrLf & _
                          "Number of buttons: " & joyCaps.NumberButtons & vbCrLf & _
                          "Number of POVs: " & joyCaps.NumberPointOfViews & vbCrLf & vbCrLf & _
                          "Device information" & vbCrLf & _
                          "Product name: " & devInfo.ProductName & vbCrLf & _
                          "Device type: " & devInfo.DeviceType.ToString & " (" & CType(devInfo.DeviceType, Integer) & ")" & vbCrLf & _
                          "Device subtype: " & CType(devInfo.DeviceSubType, Integer).ToString & vbCrLf & _
                          "HID usage code: " & CType(devInfo.Usage, Integer) & vbCrLf & _
                          "HID usage page: " & CType(devInfo.UsagePage, Integer)

        ' Polling begins only after the device was acquired without an exception.
        Timer1.Start()

    End Sub

    Private Sub cmbJoystick_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbJoystick.KeyPress
        ' Discards typed keys so the combo index only changes by choosing from the list.
        e.Handled = True
    End Sub

    Private Sub cmbJoystick_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbJoystick.SelectedIndexChanged
        ' Timer1 restarts only at the end of JoySelectFromCombo, so if opening the device throws,
        ' polling stays stopped.
        Timer1.Stop()
        JoySelectFromCombo()
    End Sub

    Private Sub joystickPolling()

        ' The Catch skips the rest of this tick and acquires the device again, since lost input (an
        ' unplugged controller) ends its acquisition; the next tick polls again. This includes
        ' ticks before a device is opened, since the timer starts enabled.
        Try

            'poll the joystick for state changes
            joystickDevice.Poll()

            'analyze state
            Dim js As JoystickState = joystickDevice.CurrentJoystickState()

            'get X and Y axes
            Dim joyX As Integer = js.X()
            Dim joyY As Integer = js.Y()
            Dim joyZ As Integer = js.Z()

            'move the orange mark to a new point (actually I should use mapping.. but it's ok)
            Dim newLoc As Point
            ' Maps the default DirectInput axis range 0..65535 onto 15..115 px. A centred stick
            ' reading 32768 gives 32768/65535*100+15 ≈ 65, the mark's designer position. The 10 px
            ' mark then spans 65..75 inside the box drawn at 20..120.
            newLoc.X = CInt((joyX / 65535.0) * 100 + 15) ' from 15 to 15+100 
            newLoc.Y = CInt((joyY / 65535.0) * 100 + 15)
            mark_xy.Location = newLoc
            ' The +5 is half the 10x10 mark, so the line ends at the mark's centre.
            line_xy.X2 = newLoc.X + 5
            line_xy.Y2 = newLoc.Y + 5

            'move the z mark
            Dim newLocZ As Point
            ' Fixed X centres the 10 px mark on the 23 px wide Z bar at 125 (125 + 11.5 - 5 ≈
            ' 132).
            newLocZ.X = 132
            newLocZ.Y = CInt((joyZ / 65535.0) * 100 + 15)
            mark_z.Location = newLocZ

            'display raw values, pov and buttons
            txtX.Text = CStr(joyX)
            txtY.Text = CStr(joyY)
            txtZ.Text = CStr(joyZ)
            ' Only the first POV is shown. DirectInput reports it in hundredths of a degree.
            txtPov.Text = CStr(js.GetPointOfView()(0))

            'it's a little messy, but it works well and fast.
            'btn1 - Square
            If js.GetButtons()(0) <> 0 Then
                led_square.FillColor = Color.Red
            Else
                led_square.FillColor = Color.Transparent
            End If
            'btn2 - X
            If js.GetButtons()(1) <> 0 Then
                led_x.FillColor = Color.Lime
            Else
                led_x.FillColor = Color.Transparent
            End If
            'btn3 - O
            If js.GetButtons()(2) <> 0 Then
                led_o.FillColor = Color.Yellow
            Else
                led_o.FillColor = Color.Transparent
            End If
            'btn4 - Triangle
            If js.GetButtons()(3) <> 0 Then
                led_triangle.FillColor = Color.DodgerBlue
            Else
                led_triangle.FillColor = Color.Transparent
            End If
            'btn5 - L1
            If js.GetButtons()(4) <> 0 Then
                led_l1.FillColor = Color.Thistle
                lbl_l1.BackColor = Color.Thistle
            Else
                led_l1.FillColor = Color.Transparent
                lbl_l1.BackColor = Color.Transparent
            End If
            'btn6 - R1
            If js.GetButtons()(5) <> 0 Then
                led_r1.FillColor = Color.Plum
                lbl_r1.BackColor = Color.Plum
            Else
                led_r1.FillColor = Color.Transparent
                lbl_r1.BackColor = Color.Transparent
            End If
            'btn7 - L2
            If js.GetButtons()(6) <> 0 Then
                led_l2.FillColor = Color.Violet
                lbl_l2.BackColor = Color.Violet
            Else
                led_l2.FillColor = Color.Transparent
                lbl_l2.BackColor = Color.Transparent
            End If
            'btn8 - R2
            If js.GetButtons()(7) <> 0 Then
                led_r2.FillColor = Color.Orchid
                lbl_r2.BackColor = Color.Orchid
            Else
                led_r2.FillColor = Color.Transparent
                lbl_r2.BackColor = Color.Transparent
            End If
            'btn9 - SELECT
            If js.GetButtons()(8) <> 0 Then
                lbl_select.BackColor = Color.Gold
            Else
                lbl_select.BackColor = Color.Transparent
            End If
            'btn10 - START
            If js.GetButtons()(9) <> 0 Then
                lbl_start.BackColor = Color.Gold
            Else
                lbl_start.BackColor = Color.Transparent
            End If
            'btn11 - Joy L
            If js.GetButtons()(10) <> 0 Then
                lbl_left.BackColor = Color.Gold
            Else
                lbl_left.BackColor = Color.Transparent
            End If
            'btn12 - Joy R
            If js.GetButtons()(11) <> 0 Then
                lbl_right.BackColor = Color.Gold
            Else
                lbl_right.BackColor = Color.Transparent
            End If
            'btn13 - HOME
            If js.GetButtons()(12) <> 0 Then
                lbl_home.BackColor = Color.Gold
            Else
                lbl_home.BackColor = Color.Transparent
            End If

        Catch ex As Exception
            Try
                joystickDevice.Acquire()
            Catch
            End Try
        End Try

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        joystickPolling()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://www.author-site.example")
    End Sub
End Class
