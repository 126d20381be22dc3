' The jobs of shared/JOBS.md, through the form as Main creates it and the stand-in device.
Public Class SystemInfoFormTests

    Private Shared Sub SetDevice(ByVal platformType As String, ByVal esn As String, ByVal oemInfo As String)
        Environment.SetEnvironmentVariable("DEVICE_PLATFORM_TYPE", platformType)
        Environment.SetEnvironmentVariable("DEVICE_ESN", esn)
        Environment.SetEnvironmentVariable("DEVICE_OEM_INFO", oemInfo)
    End Sub

    <Fact>
    Public Sub StartKeepsMaximizedOnlyOnTheSymbolPlatform()
        SetDevice("SYMBOL WinCE", "S1", "OEM")
        Using form As New SystemInfoForm()
            Assert.Equal(FormWindowState.Maximized, form.WindowState)
        End Using
        SetDevice("PocketPC", "S1", "OEM")
        Using form As New SystemInfoForm()
            Assert.Equal(FormWindowState.Normal, form.WindowState)
        End Using
    End Sub

End Class
