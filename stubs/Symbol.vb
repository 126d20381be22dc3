' Stand-in for the handheld maker's SDK, which can't be had here: only the members SystemInfo
' calls. The stand-in device's values come from the environment the program starts in.

Namespace Symbol

    Public Class Win32

        ' The device's platform type, from DEVICE_PLATFORM_TYPE.
        Public Shared ReadOnly Property PlatformType() As String
            Get
                Return Environment.GetEnvironmentVariable("DEVICE_PLATFORM_TYPE")
            End Get
        End Property

    End Class

End Namespace

Namespace Symbol.ResourceCoordination

    Public Class TerminalInfo

        Public Sub New()
        End Sub

        ' The device's electronic serial number, from DEVICE_ESN.
        Public ReadOnly Property ESN() As String
            Get
                Return Environment.GetEnvironmentVariable("DEVICE_ESN")
            End Get
        End Property

    End Class

End Namespace
