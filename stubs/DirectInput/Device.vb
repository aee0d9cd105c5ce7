' Stand-in for DirectInput (Microsoft.DirectX.DirectInput): a controller of the devices file that
' Manager reads; Poll reads the file again, so that an edited line shows as the new state.

Public Class Device
    Implements IDisposable

    Private ReadOnly info As DeviceInstance
    Private acquired As Boolean
    Private state As JoystickState

    Public Sub New(ByVal instanceGuid As Guid)
        info = Find(instanceGuid)
        state = info.State
    End Sub

    Private Shared Function Find(ByVal instanceGuid As Guid) As DeviceInstance
        For Each candidate As DeviceInstance In Manager.ReadDevices()
            If candidate.InstanceGuid = instanceGuid Then Return candidate
        Next
        Throw New ArgumentException("No attached controller has the instance Guid " & instanceGuid.ToString())
    End Function

    ' Every program shares the file's controllers, so any cooperative level is granted.
    Public Sub SetCooperativeLevel(ByVal parent As Control, ByVal flags As CooperativeLevelFlags)
    End Sub

    ' Joystick is the only data format there is here.
    Public Sub SetDataFormat(ByVal format As DeviceDataFormat)
    End Sub

    ' A controller that is gone from the file can't be acquired.
    Public Sub Acquire()
        Find(info.InstanceGuid)
        acquired = True
    End Sub

    Public Sub Unacquire()
        acquired = False
    End Sub

    ' The file's controllers hold no handle; a released device is no longer acquired.
    Public Sub Dispose() Implements IDisposable.Dispose
        acquired = False
    End Sub

    Public ReadOnly Property Caps As DeviceCaps
        Get
            Return info.Caps
        End Get
    End Property

    Public ReadOnly Property Properties As DeviceProperties
        Get
            Return New DeviceProperties(info.ProductName, info.TypeName)
        End Get
    End Property

    Public ReadOnly Property DeviceInformation As DeviceInstance
        Get
            Return info
        End Get
    End Property

    ' A controller gone from the file (unplugged) loses its acquisition, as in DirectInput.
    Public Sub Poll()
        If Not acquired Then Throw New InvalidOperationException("The device is not acquired.")
        acquired = False
        state = Find(info.InstanceGuid).State
        acquired = True
    End Sub

    Public ReadOnly Property CurrentJoystickState As JoystickState
        Get
            If Not acquired Then Throw New InvalidOperationException("The device is not acquired.")
            Return state
        End Get
    End Property

End Class

Public Class DeviceCaps

    Public ReadOnly Property NumberAxes As Integer
    Public ReadOnly Property NumberButtons As Integer
    Public ReadOnly Property NumberPointOfViews As Integer

    Friend Sub New(ByVal axes As Integer, ByVal buttons As Integer, ByVal povs As Integer)
        NumberAxes = axes
        NumberButtons = buttons
        NumberPointOfViews = povs
    End Sub

End Class

Public Class DeviceProperties

    Public ReadOnly Property ProductName As String
    Public ReadOnly Property TypeName As String

    Friend Sub New(ByVal productName As String, ByVal typeName As String)
        Me.ProductName = productName
        Me.TypeName = typeName
    End Sub

End Class

' The Joystick data format's state: three axes from 0 to 65535, four POVs (-1 when centred) and
' 32 buttons, a held one 128.
Public Class JoystickState

    Private ReadOnly pointOfView() As Integer = {-1, -1, -1, -1}
    Private ReadOnly buttons(31) As Byte

    Public ReadOnly Property X As Integer
    Public ReadOnly Property Y As Integer
    Public ReadOnly Property Z As Integer

    Friend Sub New(ByVal x As Integer, ByVal y As Integer, ByVal z As Integer, ByVal pov As Integer, ByVal held As String)
        Me.X = Math.Max(0, Math.Min(65535, x))
        Me.Y = Math.Max(0, Math.Min(65535, y))
        Me.Z = Math.Max(0, Math.Min(65535, z))
        pointOfView(0) = pov
        For Each number As String In held.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
            buttons(CInt(number) - 1) = 128
        Next
    End Sub

    Public Function GetPointOfView() As Integer()
        Return CType(pointOfView.Clone(), Integer())
    End Function

    Public Function GetButtons() As Byte()
        Return CType(buttons.Clone(), Byte())
    End Function

End Class
