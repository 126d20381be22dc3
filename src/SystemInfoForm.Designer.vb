Partial Class SystemInfoForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblOEMInfoValue As System.Windows.Forms.Label
    Friend WithEvents lblOEMInfoCaption As System.Windows.Forms.Label
    Friend WithEvents lblWindowsCEVersionValue As System.Windows.Forms.Label
    Friend WithEvents lblPlatformTypeValue As System.Windows.Forms.Label
    Friend WithEvents lblPlatformTypeCaption As System.Windows.Forms.Label
    Friend WithEvents lblMobileOSNameCaption As System.Windows.Forms.Label
    Friend WithEvents lblMobileOSNameValue As System.Windows.Forms.Label
    Friend WithEvents lblWindowsCEVersionCaption As System.Windows.Forms.Label
    Friend WithEvents lblCLRVersionCaption As System.Windows.Forms.Label
    Friend WithEvents lblKeyEventHeader As System.Windows.Forms.Label
    Friend WithEvents lblKeyDownCaption As System.Windows.Forms.Label
    Friend WithEvents lblCLRVersionValue As System.Windows.Forms.Label
    Friend WithEvents lblKeyDownValue As System.Windows.Forms.Label
    Friend WithEvents lblKeyPressedCaption As System.Windows.Forms.Label
    Friend WithEvents lblKeyUpValue As System.Windows.Forms.Label
    Friend WithEvents lblKeyPressedValue As System.Windows.Forms.Label
    Friend WithEvents lblKeyUpCaption As System.Windows.Forms.Label
    Friend WithEvents lblESNCaption As System.Windows.Forms.Label
    Friend WithEvents lblESNValue As System.Windows.Forms.Label

#Region " Windows Form Designer generated code "

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private Sub InitializeComponent()

        Me.lblOEMInfoValue = New System.Windows.Forms.Label()
        Me.lblOEMInfoCaption = New System.Windows.Forms.Label()
        Me.lblWindowsCEVersionValue = New System.Windows.Forms.Label()
        Me.lblPlatformTypeValue = New System.Windows.Forms.Label()
        Me.lblPlatformTypeCaption = New System.Windows.Forms.Label()
        Me.lblMobileOSNameCaption = New System.Windows.Forms.Label()
        Me.lblMobileOSNameValue = New System.Windows.Forms.Label()
        Me.lblWindowsCEVersionCaption = New System.Windows.Forms.Label()
        Me.lblCLRVersionCaption = New System.Windows.Forms.Label()
        Me.lblKeyEventHeader = New System.Windows.Forms.Label()
        Me.lblKeyDownCaption = New System.Windows.Forms.Label()
        Me.lblCLRVersionValue = New System.Windows.Forms.Label()
        Me.lblKeyDownValue = New System.Windows.Forms.Label()
        Me.lblKeyPressedCaption = New System.Windows.Forms.Label()
        Me.lblKeyUpValue = New System.Windows.Forms.Label()
        Me.lblKeyPressedValue = New System.Windows.Forms.Label()
        Me.lblKeyUpCaption = New System.Windows.Forms.Label()
        Me.lblESNCaption = New System.Windows.Forms.Label()
        Me.lblESNValue = New System.Windows.Forms.Label()
        '
        'lblOEMInfoValue
        '
        Me.lblOEMInfoValue.Location = New System.Drawing.Point(0, 105)
        Me.lblOEMInfoValue.Size = New System.Drawing.Size(240, 15)
        '
        'lblOEMInfoCaption
        '
        Me.lblOEMInfoCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblOEMInfoCaption.Location = New System.Drawing.Point(0, 90)
        Me.lblOEMInfoCaption.Size = New System.Drawing.Size(240, 15)
        Me.lblOEMInfoCaption.Text = "Информация OEM"
        '
        'lblWindowsCEVersionValue
        '
        Me.lblWindowsCEVersionValue.Location = New System.Drawing.Point(0, 45)
        Me.lblWindowsCEVersionValue.Size = New System.Drawing.Size(240, 15)
        '
        'lblPlatformTypeValue
        '
        Me.lblPlatformTypeValue.Location = New System.Drawing.Point(0, 75)
        Me.lblPlatformTypeValue.Size = New System.Drawing.Size(240, 15)
        '
        'lblPlatformTypeCaption
        '
        Me.lblPlatformTypeCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblPlatformTypeCaption.Location = New System.Drawing.Point(0, 60)
        Me.lblPlatformTypeCaption.Size = New System.Drawing.Size(240, 15)
        Me.lblPlatformTypeCaption.Text = "Тип платформы"
        '
        'lblMobileOSNameCaption
        '
        Me.lblMobileOSNameCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblMobileOSNameCaption.Location = New System.Drawing.Point(0, 0)
        Me.lblMobileOSNameCaption.Size = New System.Drawing.Size(240, 15)
        Me.lblMobileOSNameCaption.Text = "Операционная система"
        '
        'lblMobileOSNameValue
        '
        Me.lblMobileOSNameValue.Location = New System.Drawing.Point(0, 15)
        Me.lblMobileOSNameValue.Size = New System.Drawing.Size(240, 15)
        '
        'lblWindowsCEVersionCaption
        '
        Me.lblWindowsCEVersionCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblWindowsCEVersionCaption.Location = New System.Drawing.Point(0, 30)
        Me.lblWindowsCEVersionCaption.Size = New System.Drawing.Size(240, 15)
        Me.lblWindowsCEVersionCaption.Text = "Версия Windows CE"
        '
        'lblCLRVersionCaption
        '
        Me.lblCLRVersionCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblCLRVersionCaption.Location = New System.Drawing.Point(0, 120)
        Me.lblCLRVersionCaption.Size = New System.Drawing.Size(240, 15)
        Me.lblCLRVersionCaption.Text = "Версия .NET Compact Framework"
        '
        'lblKeyEventHeader
        '
        Me.lblKeyEventHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblKeyEventHeader.Location = New System.Drawing.Point(0, 180)
        Me.lblKeyEventHeader.Size = New System.Drawing.Size(240, 15)
        Me.lblKeyEventHeader.Text = "События клавиатуры"
        '
        'lblKeyDownCaption
        '
        Me.lblKeyDownCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblKeyDownCaption.Location = New System.Drawing.Point(0, 195)
        Me.lblKeyDownCaption.Size = New System.Drawing.Size(40, 15)
        Me.lblKeyDownCaption.Text = "Down"
        '
        'lblCLRVersionValue
        '
        Me.lblCLRVersionValue.Location = New System.Drawing.Point(0, 135)
        Me.lblCLRVersionValue.Size = New System.Drawing.Size(240, 15)
        '
        'lblKeyDownValue
        '
        Me.lblKeyDownValue.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblKeyDownValue.Location = New System.Drawing.Point(40, 195)
        Me.lblKeyDownValue.Size = New System.Drawing.Size(25, 15)
        '
        'lblKeyPressedCaption
        '
        Me.lblKeyPressedCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblKeyPressedCaption.Location = New System.Drawing.Point(65, 195)
        Me.lblKeyPressedCaption.Size = New System.Drawing.Size(40, 15)
        Me.lblKeyPressedCaption.Text = "Press"
        '
        'lblKeyUpValue
        '
        Me.lblKeyUpValue.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblKeyUpValue.Location = New System.Drawing.Point(150, 195)
        Me.lblKeyUpValue.Size = New System.Drawing.Size(25, 15)
        '
        'lblKeyPressedValue
        '
        Me.lblKeyPressedValue.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblKeyPressedValue.Location = New System.Drawing.Point(105, 195)
        Me.lblKeyPressedValue.Size = New System.Drawing.Size(25, 15)
        '
        'lblKeyUpCaption
        '
        Me.lblKeyUpCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblKeyUpCaption.Location = New System.Drawing.Point(128, 195)
        Me.lblKeyUpCaption.Size = New System.Drawing.Size(22, 15)
        Me.lblKeyUpCaption.Text = "Up"
        '
        'lblESNCaption
        '
        Me.lblESNCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblESNCaption.Location = New System.Drawing.Point(0, 150)
        Me.lblESNCaption.Size = New System.Drawing.Size(240, 15)
        Me.lblESNCaption.Text = "Серийный номер"
        '
        'lblESNValue
        '
        Me.lblESNValue.Location = New System.Drawing.Point(0, 165)
        Me.lblESNValue.Size = New System.Drawing.Size(240, 15)
        '
        'SystemInfoForm
        '
        Me.ClientSize = New System.Drawing.Size(240, 240)
        Me.Controls.Add(Me.lblESNValue)
        Me.Controls.Add(Me.lblESNCaption)
        Me.Controls.Add(Me.lblOEMInfoValue)
        Me.Controls.Add(Me.lblOEMInfoCaption)
        Me.Controls.Add(Me.lblWindowsCEVersionValue)
        Me.Controls.Add(Me.lblPlatformTypeValue)
        Me.Controls.Add(Me.lblPlatformTypeCaption)
        Me.Controls.Add(Me.lblMobileOSNameCaption)
        Me.Controls.Add(Me.lblMobileOSNameValue)
        Me.Controls.Add(Me.lblWindowsCEVersionCaption)
        Me.Controls.Add(Me.lblCLRVersionCaption)
        Me.Controls.Add(Me.lblKeyEventHeader)
        Me.Controls.Add(Me.lblKeyDownCaption)
        Me.Controls.Add(Me.lblCLRVersionValue)
        Me.Controls.Add(Me.lblKeyDownValue)
        Me.Controls.Add(Me.lblKeyPressedCaption)
        Me.Controls.Add(Me.lblKeyUpValue)
        Me.Controls.Add(Me.lblKeyPressedValue)
        Me.Controls.Add(Me.lblKeyUpCaption)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.MinimizeBox = False
        Me.Text = "System Info"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized

    End Sub

#End Region

End Class
