' Stand-in for Managed DirectX's DirectInput (Windows-only, not to be had here): only the members
' that fMain calls. It lists one attached game controller when the environment variable
' DIRECTINPUT_JOYSTICK names an existing file, else none. Poll reads that file's three whole numbers
' "X Y Z" (axes 0..65535) and throws when the file can no longer be read.

Namespace Microsoft.DirectX.DirectInput

    Public Enum DeviceClass
        GameControl = 4
    End Enum

    Public Enum EnumDevicesFlags
        AttachedOnly = 1
    End Enum

    <Flags()> _
    Public Enum CooperativeLevelFlags
        NonExclusive = 2
        Background = 8
    End Enum

    Public Enum DeviceDataFormat
        Joystick = 3
    End Enum

    Public Structure JoystickState
        Public X As Integer
        Public Y As Integer
        Public Z As Integer
    End Structure

    Public Structure DeviceInstance
        Public InstanceGuid As Guid
    End Structure

    Public Class DeviceList
        Private ReadOnly items As List(Of DeviceInstance)
        Private position As Integer = -1

        Friend Sub New(found As List(Of DeviceInstance))
            items = found
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return items.Count
            End Get
        End Property

        Public Function MoveNext() As Boolean
            position += 1
            Return position < items.Count
        End Function

        Public ReadOnly Property Current As DeviceInstance
            Get
                Return items(position)
            End Get
        End Property
    End Class

    Public NotInheritable Class Manager
        ' The one game controller there is: the file that DIRECTINPUT_JOYSTICK names.
        Friend Shared ReadOnly Property JoystickFile As String
            Get
                Return Environment.GetEnvironmentVariable("DIRECTINPUT_JOYSTICK")
            End Get
        End Property

        Public Shared Function GetDevices(deviceType As DeviceClass, flags As EnumDevicesFlags) As DeviceList
            Dim found As New List(Of DeviceInstance)
            If deviceType = DeviceClass.GameControl AndAlso File.Exists(JoystickFile) Then
                found.Add(New DeviceInstance With {.InstanceGuid = Guid.NewGuid()})
            End If
            Return New DeviceList(found)
        End Function
    End Class

    Public Class Device
        Private ReadOnly fileName As String
        Private state As JoystickState

        Public Sub New(instanceGuid As Guid)
            fileName = Manager.JoystickFile
        End Sub

        Public Sub SetCooperativeLevel(owner As Control, flags As CooperativeLevelFlags)
        End Sub

        Public Sub SetDataFormat(format As DeviceDataFormat)
        End Sub

        Public Sub Acquire()
        End Sub

        Public Sub Poll()
            Dim axes As String() = File.ReadAllText(fileName).Split(New Char() {" "c, ControlChars.Tab, ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
            state = New JoystickState With {.X = Integer.Parse(axes(0)), .Y = Integer.Parse(axes(1)), .Z = Integer.Parse(axes(2))}
        End Sub

        Public ReadOnly Property CurrentJoystickState As JoystickState
            Get
                Return state
            End Get
        End Property
    End Class

End Namespace
