' The jobs of shared/JOBS.md, through the form as Main creates it and the stand-in device.
Public Class SystemInfoFormTests

    ' Raises the keyboard events on the real form, as a key pressed on it would.
    Private Class KeyedForm
        Inherits SystemInfoForm

        ''' <summary>
        ''' Raises down, press and up in the order a real keystroke does, so every handler sees one
        ''' key; key feeds the down and up labels, character feeds the press label.
        ''' </summary>
        Public Sub Press(ByVal key As Keys, ByVal character As Char)
            OnKeyDown(New KeyEventArgs(key))
            OnKeyPress(New KeyPressEventArgs(character))
            OnKeyUp(New KeyEventArgs(key))
        End Sub
    End Class

    ''' <summary>
    ''' The tests expect the form's labels to follow these process-wide variables, so each test sets
    ''' them before creating its form; passing Nothing removes a variable.
    ''' </summary>
    Private Shared Sub SetDevice(ByVal platformType As String, ByVal esn As String, ByVal oemInfo As String)
        Environment.SetEnvironmentVariable("DEVICE_PLATFORM_TYPE", platformType)
        Environment.SetEnvironmentVariable("DEVICE_ESN", esn)
        Environment.SetEnvironmentVariable("DEVICE_OEM_INFO", oemInfo)
    End Sub

    <Fact>
    Public Sub StartKeepsMaximizedOnlyOnTheSymbolPlatform()
        ' Checked at construction, before Show: "SYMBOL WinCE" gives Maximized, while "PocketPC"
        ' gives Normal.
        SetDevice("SYMBOL WinCE", "S1", "OEM")
        Using form As New SystemInfoForm()
            Assert.Equal(FormWindowState.Maximized, form.WindowState)
        End Using
        SetDevice("PocketPC", "S1", "OEM")
        Using form As New SystemInfoForm()
            Assert.Equal(FormWindowState.Normal, form.WindowState)
        End Using
    End Sub

    <Fact>
    Public Sub LoadShowsTheDeviceInformation()
        SetDevice("SYMBOL WinCE", "ESN-0042", "Stand-in OEM 7")
        Using form As New SystemInfoForm()
            form.Show()
            ' The OS name is expected to be "?" whatever the device, while the version labels must
            ' match the running process's own Environment values.
            Assert.Equal("?", form.lblMobileOSNameValue.Text)
            Assert.Equal(Environment.OSVersion.Version.ToString(), form.lblWindowsCEVersionValue.Text)
            Assert.Equal("SYMBOL WinCE", form.lblPlatformTypeValue.Text)
            Assert.Equal("Stand-in OEM 7", form.lblOEMInfoValue.Text)
            Assert.Equal(Environment.Version.ToString(), form.lblCLRVersionValue.Text)
            Assert.Equal("ESN-0042", form.lblESNValue.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LoadLeavesTheOEMInfoEmptyWhenTheDeviceHasNone()
        ' With DEVICE_OEM_INFO removed, the label is expected to be an empty string, and the ESN
        ' still shows.
        SetDevice("SYMBOL WinCE", "ESN-0042", Nothing)
        Using form As New SystemInfoForm()
            form.Show()
            Assert.Equal("", form.lblOEMInfoValue.Text)
            Assert.Equal("ESN-0042", form.lblESNValue.Text)
        End Using
    End Sub

    <Fact>
    Public Sub KeysShowTheirDownPressAndUpValues()
        SetDevice("SYMBOL WinCE", "ESN-0042", "OEM")
        Using form As New KeyedForm()
            form.Show()
            ' Enter is code 13 both as key and character; Keys.A then shows them apart, 65 in the
            ' down and up labels but "a" in the press label.
            form.Press(Keys.Enter, ChrW(13))
            Assert.Equal("13", form.lblKeyDownValue.Text)
            Assert.Equal("13", form.lblKeyUpValue.Text)
            form.Press(Keys.A, "a"c)
            Assert.Equal("65", form.lblKeyDownValue.Text)
            Assert.Equal("a", form.lblKeyPressedValue.Text)
            Assert.Equal("65", form.lblKeyUpValue.Text)
        End Using
    End Sub

End Class
