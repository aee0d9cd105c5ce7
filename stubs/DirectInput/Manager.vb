' Stand-in for DirectInput (Microsoft.DirectX.DirectInput): it lists the controllers of a devices
' file instead of the attached hardware. The environment variable DIRECTINPUT_DEVICES names the
' file, one line per attached controller:
'   product name;type name;device type;axes;buttons;POVs;X;Y;Z;POV;held buttons
' X, Y and Z run from 0 to 65535, the POV is in hundredths of a degree (-1 when centred) and the
' held buttons are their numbers from 1, separated by spaces. No file, or an empty one, means
' that no controller is attached.

Public Class Manager

    Public Shared Function GetDevices(ByVal deviceClass As DeviceClass, ByVal flags As EnumDevicesFlags) As DeviceList
        Return New DeviceList(ReadDevices())
    End Function

    ' Reads the devices file anew; a controller's instance Guid follows from its place in the file.
    Friend Shared Function ReadDevices() As List(Of DeviceInstance)
        Dim devices As New List(Of DeviceInstance)
        Dim path As String = Environment.GetEnvironmentVariable("DIRECTINPUT_DEVICES")
        If String.IsNullOrEmpty(path) OrElse Not IO.File.Exists(path) Then Return devices
        For Each line As String In IO.File.ReadAllLines(path)
            If line.Trim() <> "" Then devices.Add(New DeviceInstance(line.Split(";"c), devices.Count + 1))
        Next
        Return devices
    End Function

End Class

Public Class DeviceList

    Private ReadOnly devices As List(Of DeviceInstance)
    Private position As Integer = -1

    Friend Sub New(ByVal devices As List(Of DeviceInstance))
        Me.devices = devices
    End Sub

    Public ReadOnly Property Count As Integer
        Get
            Return devices.Count
        End Get
    End Property

    Public ReadOnly Property Current As Object
        Get
            Return devices(position)
        End Get
    End Property

    Public Function MoveNext() As Boolean
        position += 1
        Return position < devices.Count
    End Function

End Class

Public Class DeviceInstance

    Public ReadOnly Property ProductName As String
    Public ReadOnly Property DeviceType As DeviceType
    Public ReadOnly Property InstanceGuid As Guid
    Friend ReadOnly Property TypeName As String
    Friend ReadOnly Property Caps As DeviceCaps
    Friend ReadOnly Property State As JoystickState

    Friend Sub New(ByVal fields() As String, ByVal number As Integer)
        ProductName = fields(0)
        TypeName = fields(1)
        DeviceType = CType([Enum].Parse(GetType(DeviceType), fields(2), True), DeviceType)
        Caps = New DeviceCaps(CInt(fields(3)), CInt(fields(4)), CInt(fields(5)))
        State = New JoystickState(CInt(fields(6)), CInt(fields(7)), CInt(fields(8)), CInt(fields(9)), fields(10))
        InstanceGuid = New Guid(number, 0, 0, New Byte(7) {})
    End Sub

    ' The stand-in reports each controller as of the standard subtype (2).
    Public ReadOnly Property DeviceSubType As Integer = 2

    ' DirectInput takes these from the HID descriptor: Generic Desktop page (1), and the usage
    ' Gamepad (5) or Joystick (4) that goes with the device type.
    Public ReadOnly Property UsagePage As Integer = 1

    Public ReadOnly Property Usage As Integer
        Get
            Return If(DeviceType = DeviceType.Gamepad, 5, 4)
        End Get
    End Property

End Class
