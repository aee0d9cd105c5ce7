' Stand-in for DirectInput (Microsoft.DirectX.DirectInput): the enumerations that JoyTester names,
' with DirectInput's numbers.

Public Enum DeviceClass
    GameControl = 4
End Enum

Public Enum EnumDevicesFlags
    AttachedOnly = 1
End Enum

Public Enum CooperativeLevelFlags
    NonExclusive = 2
    Background = 8
End Enum

Public Enum DeviceDataFormat
    Joystick
End Enum

Public Enum DeviceType
    Joystick = 20
    Gamepad = 21
    Driving = 22
    Flight = 23
    FirstPerson = 24
End Enum
