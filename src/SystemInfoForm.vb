''' <summary>
''' Main runs this form's message loop. On load the form fills its labels with OS, CE version, OEM,
''' runtime, serial and platform details, and its key handlers show the last key typed, pressed and
''' released.
''' </summary>
Public Class SystemInfoForm

    Public Shared Sub Main()

        System.Windows.Forms.Application.Run(New SystemInfoForm())

    End Sub

    Public Sub New()
        MyBase.New()

        InitializeComponent()

        ' The designer's window state is kept only when the platform reports "SYMBOL WinCE"; on
        ' other platforms it is reset to Normal.
        If Symbol.Win32.PlatformType <> "SYMBOL WinCE" Then
            Me.WindowState = FormWindowState.Normal
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        lblMobileOSNameValue.Text = MobileOSName
        lblWindowsCEVersionValue.Text = WindowsCEVersion
        lblOEMInfoValue.Text = OEMInfo
        lblCLRVersionValue.Text = CLRVersion
        lblESNValue.Text = New Symbol.ResourceCoordination.TerminalInfo().ESN
        lblPlatformTypeValue.Text = Symbol.Win32.PlatformType
    End Sub

    Private Sub Form1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        lblKeyPressedValue.Text = e.KeyChar
    End Sub

    Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Assigning the Keys enum to Text gives its number, so Enter shows "13" rather than its
        ' name.
        lblKeyDownValue.Text = e.KeyCode
    End Sub

    Private Sub Form1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        lblKeyUpValue.Text = e.KeyCode
    End Sub

End Class
