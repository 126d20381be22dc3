Option Strict On
Option Explicit On

Imports System.Text
Imports System.Runtime.InteropServices

Module WinCESystemInfo

    ' The SYSTEMPARAMETERINFO constant for obtaining the OEM Info.
    Private Const SPI_GETOEMINFO As Integer = &H102

    ' Platform constants.
    Private Const PLATFORM_TYPE_POCKETPC As String = "PocketPC"
    Private Const PLATFORM_TYPE_SMARTPHONE As String = "SmartPhone"
    Private Const OS_WINDOWS_CE As String = "Windows CE"
    Private Const OS_WINDOWS_MOBILE As String = "Windows Mobile"

    ' SystemParametersInfo is used to obtain the OEM info.
    Private Declare Function SystemParametersInfo Lib "coredll" ( _
                                    ByVal uAction As Integer, _
                                    ByVal uParam As Integer, _
                                    ByVal lpvParam As StringBuilder, _
                                    ByVal fuWinIni As Integer) As Boolean

    ' Read-only property that provides the operating system name for the device.
    Public ReadOnly Property MobileOSName() As String

        Get

            Dim iPlatform As Integer
            Dim sOSName As String
            Dim sPlatformType As String

            iPlatform = Environment.OSVersion.Platform

            ' Any platform other than Windows CE gets "?" before the Symbol library is asked for
            ' the platform type.
            If iPlatform <> PlatformID.WinCE Then
                Return "?"
            End If

            sOSName = OS_WINDOWS_CE
            sPlatformType = Symbol.Win32.PlatformType

            ' Only the PocketPC and SmartPhone platform types are named Windows Mobile; every
            ' other type keeps the Windows CE name set above.
            If sPlatformType = PLATFORM_TYPE_POCKETPC Or _
                sPlatformType = PLATFORM_TYPE_SMARTPHONE Then

                ' When the version is not recognised this yields "Windows Mobile " with a trailing
                ' space.
                sOSName = OS_WINDOWS_MOBILE & " " & WindowsMobileVersion

            End If

            Return sOSName
 
        End Get

    End Property

    ''' <summary>
    ''' Maps the OS version to a Windows Mobile release name, or to an empty string for major
    ''' versions other than 4 and 5.
    ''' </summary>
    Public ReadOnly Property WindowsMobileVersion() As String

        Get

            Dim osMobileVer As Version = Environment.OSVersion.Version

            Select Case osMobileVer.Major

                Case 4  ' 2003

                    ' Minor 21 and above counts as Second Edition: 4.21 gives "2003 SE", 4.20
                    ' gives "2003".
                    If osMobileVer.Minor > 20 Then
                        Return "2003 SE"
                    Else
                        Return "2003"
                    End If


                Case 5  ' 2005

                    ' 5.0 and 5.1 give "5.0"; 5.2 and later give "6".
                    If osMobileVer.Minor < 2 Then
                        Return "5.0"
                    Else
                        Return "6"
                    End If

                Case Else

                    Return ""

            End Select

        End Get

    End Property

    ' Read-only property that provides the version of Windows CE for the device.
    Public ReadOnly Property WindowsCEVersion() As String

        Get

            Return Environment.OSVersion.Version.ToString()

        End Get

    End Property

    ' Read-only property that provides the version of the .NET Compact Framework 
    ' for the device.
    Public ReadOnly Property CLRVersion() As String

        Get

            Return Environment.Version.ToString()

        End Get

    End Property

    ' Read-only property that provides the OEM Info for the device.
    Public ReadOnly Property OEMInfo() As String

        Get

            Dim sb As New StringBuilder(256)

            ' The builder's capacity of 256 characters is passed as the size of the buffer the
            ' call may fill.
            SystemParametersInfo(SPI_GETOEMINFO, sb.Capacity, sb, 0)

            Return sb.ToString()

        End Get

    End Property

End Module
