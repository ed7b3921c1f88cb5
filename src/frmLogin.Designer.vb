<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLogin
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLogin))
        Me.KryptonManager = New ComponentFactory.Krypton.Toolkit.KryptonManager(Me.components)
        Me.btnLanguage = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.lblDragMe = New System.Windows.Forms.Label
        Me.btnClose = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.lblErrors = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lblCenterName = New System.Windows.Forms.Label
        Me.btnLogin = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.PaletteCustomButton = New ComponentFactory.Krypton.Toolkit.KryptonPalette(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.txtCanPassword = New System.Windows.Forms.TextBox
        Me.txtCanCode = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblCopyrights = New System.Windows.Forms.Label
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnLanguage
        '
        Me.btnLanguage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLanguage.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnLanguage.Location = New System.Drawing.Point(296, 95)
        Me.btnLanguage.Name = "btnLanguage"
        Me.btnLanguage.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.btnLanguage.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.btnLanguage.OverrideDefault.Border.Color1 = System.Drawing.Color.Black
        Me.btnLanguage.OverrideDefault.Border.Color2 = System.Drawing.Color.Black
        Me.btnLanguage.OverrideDefault.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnLanguage.OverrideDefault.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnLanguage.OverrideDefault.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.btnLanguage.OverrideFocus.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.btnLanguage.OverrideFocus.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.btnLanguage.OverrideFocus.Border.Color1 = System.Drawing.Color.Black
        Me.btnLanguage.OverrideFocus.Border.Color2 = System.Drawing.Color.Black
        Me.btnLanguage.OverrideFocus.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnLanguage.OverrideFocus.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnLanguage.OverrideFocus.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.btnLanguage.OverrideFocus.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnLanguage.Size = New System.Drawing.Size(65, 25)
        Me.btnLanguage.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.btnLanguage.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.btnLanguage.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
        Me.btnLanguage.StateNormal.Back.Image = My.Resources.Resources.Switch_Language_1
        Me.btnLanguage.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Far
        Me.btnLanguage.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddleFit
        Me.btnLanguage.StateNormal.Border.Color1 = System.Drawing.Color.Black
        Me.btnLanguage.StateNormal.Border.Color2 = System.Drawing.Color.Black
        Me.btnLanguage.StateNormal.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnLanguage.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnLanguage.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnLanguage.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnLanguage.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnLanguage.StatePressed.Back.Image = My.Resources.Resources.Switch_Language_1
        Me.btnLanguage.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddleFit
        Me.btnLanguage.StatePressed.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnLanguage.StatePressed.Border.Rounding = 5
        Me.btnLanguage.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnLanguage.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnLanguage.StateTracking.Back.Image = My.Resources.Resources.Switch_Language_2
        Me.btnLanguage.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddleFit
        Me.btnLanguage.StateTracking.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnLanguage.StateTracking.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnLanguage.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnLanguage.StateTracking.Content.ShortText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddleFit
        Me.btnLanguage.StateTracking.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnLanguage.TabIndex = 15
        Me.btnLanguage.Text = "عربي"
        Me.btnLanguage.Values.ExtraText = Nothing
        Me.btnLanguage.Values.Image = Nothing
        Me.btnLanguage.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnLanguage.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnLanguage.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnLanguage.Values.Text = "عربي"
        '
        'lblDragMe
        '
        Me.lblDragMe.BackColor = System.Drawing.Color.Transparent
        Me.lblDragMe.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDragMe.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblDragMe.Location = New System.Drawing.Point(370, 32)
        Me.lblDragMe.Name = "lblDragMe"
        Me.lblDragMe.Size = New System.Drawing.Size(40, 39)
        Me.lblDragMe.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.lblDragMe, "Move")
        '
        'btnClose
        '
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnClose.Location = New System.Drawing.Point(367, 95)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.btnClose.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.btnClose.OverrideDefault.Border.Color1 = System.Drawing.Color.Black
        Me.btnClose.OverrideDefault.Border.Color2 = System.Drawing.Color.Black
        Me.btnClose.OverrideDefault.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnClose.OverrideDefault.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnClose.OverrideDefault.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.btnClose.OverrideFocus.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.btnClose.OverrideFocus.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.btnClose.OverrideFocus.Border.Color1 = System.Drawing.Color.Black
        Me.btnClose.OverrideFocus.Border.Color2 = System.Drawing.Color.Black
        Me.btnClose.OverrideFocus.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnClose.OverrideFocus.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnClose.OverrideFocus.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.btnClose.OverrideFocus.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnClose.Size = New System.Drawing.Size(48, 25)
        Me.btnClose.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.btnClose.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.btnClose.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
        Me.btnClose.StateNormal.Back.Image = My.Resources.Resources.Close_1
        Me.btnClose.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Far
        Me.btnClose.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddleFit
        Me.btnClose.StateNormal.Border.Color1 = System.Drawing.Color.Black
        Me.btnClose.StateNormal.Border.Color2 = System.Drawing.Color.Black
        Me.btnClose.StateNormal.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnClose.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnClose.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnClose.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnClose.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnClose.StatePressed.Back.Image = My.Resources.Resources.Close_1
        Me.btnClose.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddleFit
        Me.btnClose.StatePressed.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnClose.StatePressed.Border.Rounding = 5
        Me.btnClose.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnClose.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnClose.StateTracking.Back.Image = My.Resources.Resources.Close_2
        Me.btnClose.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddleFit
        Me.btnClose.StateTracking.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnClose.StateTracking.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnClose.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnClose.StateTracking.Content.ShortText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddleFit
        Me.btnClose.StateTracking.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnClose.TabIndex = 12
        Me.btnClose.Text = "Close"
        Me.btnClose.Values.ExtraText = Nothing
        Me.btnClose.Values.Image = Nothing
        Me.btnClose.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnClose.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnClose.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnClose.Values.Text = "Close"
        '
        'lblErrors
        '
        Me.lblErrors.AutoSize = False
        Me.lblErrors.Location = New System.Drawing.Point(28, 228)
        Me.lblErrors.Name = "lblErrors"
        Me.lblErrors.Size = New System.Drawing.Size(369, 22)
        Me.lblErrors.StateNormal.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.lblErrors.StateNormal.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.lblErrors.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErrors.TabIndex = 14
        Me.lblErrors.Values.ExtraText = ""
        Me.lblErrors.Values.Image = My.Resources.Resources.Exclamation_sm
        Me.lblErrors.Values.Text = ""
        Me.lblErrors.Visible = False
        '
        'lblCenterName
        '
        Me.lblCenterName.BackColor = System.Drawing.Color.Transparent
        Me.lblCenterName.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lblCenterName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblCenterName.ForeColor = System.Drawing.Color.White
        Me.lblCenterName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblCenterName.Location = New System.Drawing.Point(26, 135)
        Me.lblCenterName.Name = "lblCenterName"
        Me.lblCenterName.Size = New System.Drawing.Size(371, 19)
        Me.lblCenterName.TabIndex = 13
        Me.lblCenterName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLogin
        '
        Me.btnLogin.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnLogin.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ButtonCustom1
        Me.btnLogin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLogin.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnLogin.Location = New System.Drawing.Point(318, 206)
        Me.btnLogin.Margin = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.btnLogin.Name = "btnLogin"
        Me.btnLogin.Palette = Me.PaletteCustomButton
        Me.btnLogin.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.btnLogin.Size = New System.Drawing.Size(59, 24)
        Me.btnLogin.TabIndex = 11
        Me.btnLogin.Text = "Login"
        Me.btnLogin.Values.ExtraText = ""
        Me.btnLogin.Values.Image = Nothing
        Me.btnLogin.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnLogin.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnLogin.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnLogin.Values.Text = "Login"
        '
        'PaletteCustomButton
        '
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.OverrideDefault.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.OverrideDefault.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.OverrideDefault.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.OverrideDefault.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.OverrideDefault.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.OverrideDefault.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.OverrideFocus.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.OverrideFocus.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.OverrideFocus.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.OverrideFocus.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.OverrideFocus.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.OverrideFocus.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.OverrideFocus.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.OverrideFocus.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.StateCommon.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.StateCommon.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.White
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.StateCommon.Content.ShortText.Color2 = System.Drawing.Color.White
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.StatePressed.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.StatePressed.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.StatePressed.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.StatePressed.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.StatePressed.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.StateTracking.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.StateTracking.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.StateTracking.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.StateTracking.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.StateTracking.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.StateTracking.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.StateTracking.Content.ShortText.Color1 = System.Drawing.Color.White
        Me.PaletteCustomButton.ButtonStyles.ButtonCustom1.StateTracking.Content.ShortText.Color2 = System.Drawing.Color.White
        Me.PaletteCustomButton.GridStyles.GridCommon.StateCommon.BackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.PaletteCustomButton.GridStyles.GridCustom1.StateCommon.BackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.PaletteCustomButton.GridStyles.GridList.StateCommon.BackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.PaletteCustomButton.GridStyles.GridSheet.StateCommon.BackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.PaletteCustomButton.Ribbon.RibbonAppButton.StateCommon.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonAppButton.StateCommon.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonAppButton.StateCommon.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonAppButton.StateCommon.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonAppButton.StateCommon.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonAppButton.StateNormal.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonAppButton.StateNormal.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonAppButton.StateNormal.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonAppButton.StateNormal.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonAppButton.StateNormal.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonAppButton.StatePressed.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonAppButton.StatePressed.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonAppButton.StatePressed.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonAppButton.StatePressed.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonAppButton.StatePressed.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonAppButton.StateTracking.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonAppButton.StateTracking.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonAppButton.StateTracking.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonAppButton.StateTracking.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonAppButton.StateTracking.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonAppMenuDocs.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonAppMenuDocs.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonAppMenuDocs.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonAppMenuDocs.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonAppMenuDocs.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonAppMenuDocsEntry.TextColor = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonAppMenuDocsTitle.TextColor = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonAppMenuInner.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonAppMenuInner.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonAppMenuInner.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonAppMenuInner.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonAppMenuInner.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonAppMenuOuter.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonAppMenuOuter.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonAppMenuOuter.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonAppMenuOuter.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonAppMenuOuter.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGalleryBack.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGalleryBack.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGalleryBack.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGalleryBack.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGalleryBack.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGalleryBorder.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGalleryBorder.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGalleryBorder.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGalleryBorder.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGalleryBorder.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGeneral.DisabledDark = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGeneral.DisabledLight = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGeneral.GroupDialogDark = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGeneral.GroupDialogLight = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGeneral.GroupSeparatorDark = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGeneral.GroupSeparatorLight = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGeneral.MinimizeBarDarkColor = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGeneral.MinimizeBarLightColor = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGeneral.QATButtonDarkColor = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGeneral.QATButtonLightColor = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGeneral.TabSeparatorColor = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGeneral.TabSeparatorContextColor = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupArea.StateCheckedNormal.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupArea.StateCheckedNormal.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupArea.StateCheckedNormal.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupArea.StateCheckedNormal.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupArea.StateCheckedNormal.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupArea.StateCommon.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupArea.StateCommon.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupArea.StateCommon.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupArea.StateCommon.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupArea.StateCommon.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupArea.StateContextCheckedNormal.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupArea.StateContextCheckedNormal.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupArea.StateContextCheckedNormal.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupArea.StateContextCheckedNormal.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupArea.StateContextCheckedNormal.BackColor5 = System.Drawing.Color.Empty
        CType(Me.PaletteCustomButton.Ribbon.RibbonGroupButtonText, ComponentFactory.Krypton.Toolkit.KryptonPaletteRibbonGroupBaseText).StateCommon.TextColor = System.Drawing.Color.Empty
        CType(Me.PaletteCustomButton.Ribbon.RibbonGroupButtonText, ComponentFactory.Krypton.Toolkit.KryptonPaletteRibbonGroupBaseText).StateDisabled.TextColor = System.Drawing.Color.Empty
        CType(Me.PaletteCustomButton.Ribbon.RibbonGroupButtonText, ComponentFactory.Krypton.Toolkit.KryptonPaletteRibbonGroupBaseText).StateNormal.TextColor = System.Drawing.Color.Empty
        CType(Me.PaletteCustomButton.Ribbon.RibbonGroupCheckBoxText, ComponentFactory.Krypton.Toolkit.KryptonPaletteRibbonGroupBaseText).StateCommon.TextColor = System.Drawing.Color.Empty
        CType(Me.PaletteCustomButton.Ribbon.RibbonGroupCheckBoxText, ComponentFactory.Krypton.Toolkit.KryptonPaletteRibbonGroupBaseText).StateDisabled.TextColor = System.Drawing.Color.Empty
        CType(Me.PaletteCustomButton.Ribbon.RibbonGroupCheckBoxText, ComponentFactory.Krypton.Toolkit.KryptonPaletteRibbonGroupBaseText).StateNormal.TextColor = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBack.StateCommon.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBack.StateCommon.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBack.StateCommon.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBack.StateCommon.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBack.StateCommon.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBack.StateContextNormal.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBack.StateContextNormal.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBack.StateContextNormal.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBack.StateContextNormal.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBack.StateContextNormal.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBack.StateContextTracking.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBack.StateContextTracking.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBack.StateContextTracking.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBack.StateContextTracking.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBack.StateContextTracking.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBack.StateNormal.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBack.StateNormal.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBack.StateNormal.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBack.StateNormal.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBack.StateNormal.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBack.StateTracking.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBack.StateTracking.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBack.StateTracking.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBack.StateTracking.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBack.StateTracking.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBorder.StateCommon.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBorder.StateCommon.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBorder.StateCommon.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBorder.StateCommon.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBorder.StateCommon.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBorder.StateContextNormal.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBorder.StateContextNormal.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBorder.StateContextNormal.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBorder.StateContextNormal.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBorder.StateContextNormal.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBorder.StateContextTracking.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBorder.StateContextTracking.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBorder.StateContextTracking.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBorder.StateContextTracking.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBorder.StateContextTracking.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBorder.StateNormal.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBorder.StateNormal.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBorder.StateNormal.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBorder.StateNormal.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBorder.StateNormal.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBorder.StateTracking.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBorder.StateTracking.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBorder.StateTracking.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBorder.StateTracking.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedBorder.StateTracking.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBack.StateCommon.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBack.StateCommon.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBack.StateCommon.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBack.StateCommon.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBack.StateCommon.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBack.StateContextNormal.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBack.StateContextNormal.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBack.StateContextNormal.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBack.StateContextNormal.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBack.StateContextNormal.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBack.StateContextTracking.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBack.StateContextTracking.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBack.StateContextTracking.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBack.StateContextTracking.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBack.StateContextTracking.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBack.StateNormal.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBack.StateNormal.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBack.StateNormal.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBack.StateNormal.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBack.StateNormal.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBack.StateTracking.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBack.StateTracking.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBack.StateTracking.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBack.StateTracking.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBack.StateTracking.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBorder.StateCommon.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBorder.StateCommon.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBorder.StateCommon.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBorder.StateCommon.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBorder.StateCommon.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBorder.StateContextNormal.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBorder.StateContextNormal.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBorder.StateContextNormal.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBorder.StateContextNormal.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBorder.StateContextNormal.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBorder.StateContextTracking.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBorder.StateContextTracking.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBorder.StateContextTracking.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBorder.StateContextTracking.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBorder.StateContextTracking.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBorder.StateNormal.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBorder.StateNormal.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBorder.StateNormal.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBorder.StateNormal.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBorder.StateNormal.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBorder.StateTracking.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBorder.StateTracking.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBorder.StateTracking.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBorder.StateTracking.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedFrameBorder.StateTracking.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedText.StateCommon.TextColor = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedText.StateContextNormal.TextColor = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedText.StateContextTracking.TextColor = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedText.StateNormal.TextColor = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupCollapsedText.StateTracking.TextColor = System.Drawing.Color.Empty
        CType(Me.PaletteCustomButton.Ribbon.RibbonGroupLabelText, ComponentFactory.Krypton.Toolkit.KryptonPaletteRibbonGroupBaseText).StateCommon.TextColor = System.Drawing.Color.Empty
        CType(Me.PaletteCustomButton.Ribbon.RibbonGroupLabelText, ComponentFactory.Krypton.Toolkit.KryptonPaletteRibbonGroupBaseText).StateDisabled.TextColor = System.Drawing.Color.Empty
        CType(Me.PaletteCustomButton.Ribbon.RibbonGroupLabelText, ComponentFactory.Krypton.Toolkit.KryptonPaletteRibbonGroupBaseText).StateNormal.TextColor = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalBorder.StateCommon.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalBorder.StateCommon.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalBorder.StateCommon.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalBorder.StateCommon.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalBorder.StateCommon.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalBorder.StateContextNormal.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalBorder.StateContextNormal.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalBorder.StateContextNormal.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalBorder.StateContextNormal.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalBorder.StateContextNormal.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalBorder.StateContextTracking.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalBorder.StateContextTracking.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalBorder.StateContextTracking.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalBorder.StateContextTracking.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalBorder.StateContextTracking.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalBorder.StateNormal.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalBorder.StateNormal.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalBorder.StateNormal.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalBorder.StateNormal.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalBorder.StateNormal.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalBorder.StateTracking.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalBorder.StateTracking.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalBorder.StateTracking.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalBorder.StateTracking.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalBorder.StateTracking.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalTitle.StateCommon.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalTitle.StateCommon.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalTitle.StateCommon.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalTitle.StateCommon.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalTitle.StateCommon.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalTitle.StateCommon.TextColor = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalTitle.StateContextNormal.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalTitle.StateContextNormal.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalTitle.StateContextNormal.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalTitle.StateContextNormal.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalTitle.StateContextNormal.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalTitle.StateContextNormal.TextColor = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalTitle.StateContextTracking.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalTitle.StateContextTracking.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalTitle.StateContextTracking.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalTitle.StateContextTracking.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalTitle.StateContextTracking.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalTitle.StateContextTracking.TextColor = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalTitle.StateNormal.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalTitle.StateNormal.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalTitle.StateNormal.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalTitle.StateNormal.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalTitle.StateNormal.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalTitle.StateNormal.TextColor = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalTitle.StateTracking.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalTitle.StateTracking.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalTitle.StateTracking.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalTitle.StateTracking.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalTitle.StateTracking.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonGroupNormalTitle.StateTracking.TextColor = System.Drawing.Color.Empty
        CType(Me.PaletteCustomButton.Ribbon.RibbonGroupRadioButtonText, ComponentFactory.Krypton.Toolkit.KryptonPaletteRibbonGroupBaseText).StateCommon.TextColor = System.Drawing.Color.Empty
        CType(Me.PaletteCustomButton.Ribbon.RibbonGroupRadioButtonText, ComponentFactory.Krypton.Toolkit.KryptonPaletteRibbonGroupBaseText).StateDisabled.TextColor = System.Drawing.Color.Empty
        CType(Me.PaletteCustomButton.Ribbon.RibbonGroupRadioButtonText, ComponentFactory.Krypton.Toolkit.KryptonPaletteRibbonGroupBaseText).StateNormal.TextColor = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonQATFullbar.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonQATFullbar.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonQATFullbar.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonQATFullbar.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonQATFullbar.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonQATMinibar.StateActive.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonQATMinibar.StateActive.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonQATMinibar.StateActive.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonQATMinibar.StateActive.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonQATMinibar.StateActive.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonQATMinibar.StateCommon.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonQATMinibar.StateCommon.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonQATMinibar.StateCommon.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonQATMinibar.StateCommon.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonQATMinibar.StateCommon.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonQATMinibar.StateInactive.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonQATMinibar.StateInactive.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonQATMinibar.StateInactive.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonQATMinibar.StateInactive.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonQATMinibar.StateInactive.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonQATOverflow.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonQATOverflow.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonQATOverflow.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonQATOverflow.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonQATOverflow.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.OverrideFocus.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.OverrideFocus.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.OverrideFocus.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.OverrideFocus.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.OverrideFocus.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.OverrideFocus.TextColor = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateCheckedNormal.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateCheckedNormal.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateCheckedNormal.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateCheckedNormal.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateCheckedNormal.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateCheckedNormal.TextColor = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateCheckedTracking.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateCheckedTracking.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateCheckedTracking.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateCheckedTracking.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateCheckedTracking.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateCheckedTracking.TextColor = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateCommon.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateCommon.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateCommon.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateCommon.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateCommon.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateCommon.TextColor = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateContextCheckedNormal.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateContextCheckedNormal.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateContextCheckedNormal.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateContextCheckedNormal.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateContextCheckedNormal.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateContextCheckedNormal.TextColor = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateContextCheckedTracking.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateContextCheckedTracking.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateContextCheckedTracking.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateContextCheckedTracking.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateContextCheckedTracking.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateContextCheckedTracking.TextColor = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateContextTracking.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateContextTracking.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateContextTracking.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateContextTracking.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateContextTracking.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateContextTracking.TextColor = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateNormal.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateNormal.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateNormal.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateNormal.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateNormal.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateNormal.TextColor = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateTracking.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateTracking.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateTracking.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateTracking.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateTracking.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteCustomButton.Ribbon.RibbonTab.StateTracking.TextColor = System.Drawing.Color.Empty
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'txtCanPassword
        '
        Me.txtCanPassword.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCanPassword.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtCanPassword.Location = New System.Drawing.Point(190, 186)
        Me.txtCanPassword.Name = "txtCanPassword"
        Me.txtCanPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtCanPassword.Size = New System.Drawing.Size(185, 13)
        Me.txtCanPassword.TabIndex = 10
        '
        'txtCanCode
        '
        Me.txtCanCode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCanCode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtCanCode.Location = New System.Drawing.Point(190, 161)
        Me.txtCanCode.Name = "txtCanCode"
        Me.txtCanCode.Size = New System.Drawing.Size(185, 13)
        Me.txtCanCode.TabIndex = 9
        '
        'lblCopyrights
        '
        Me.lblCopyrights.BackColor = System.Drawing.Color.Transparent
        Me.lblCopyrights.Font = New System.Drawing.Font("Verdana", 6.5!)
        Me.lblCopyrights.Location = New System.Drawing.Point(41, 410)
        Me.lblCopyrights.Name = "lblCopyrights"
        Me.lblCopyrights.Size = New System.Drawing.Size(343, 29)
        Me.lblCopyrights.TabIndex = 16
        Me.lblCopyrights.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmLogin
        '
        Me.AcceptButton = Me.btnLogin
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.BackgroundImage = My.Resources.Resources.Login_Page_English
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(437, 457)
        Me.Controls.Add(Me.btnLogin)
        Me.Controls.Add(Me.lblCopyrights)
        Me.Controls.Add(Me.btnLanguage)
        Me.Controls.Add(Me.lblDragMe)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.lblErrors)
        Me.Controls.Add(Me.lblCenterName)
        Me.Controls.Add(Me.txtCanPassword)
        Me.Controls.Add(Me.txtCanCode)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLogin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "JalriRix"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KryptonManager As ComponentFactory.Krypton.Toolkit.KryptonManager
    Private WithEvents btnLanguage As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lblDragMe As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Private WithEvents btnClose As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lblErrors As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblCenterName As System.Windows.Forms.Label
    Friend WithEvents btnLogin As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents txtCanPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtCanCode As System.Windows.Forms.TextBox
    Friend WithEvents lblCopyrights As System.Windows.Forms.Label
    Public WithEvents PaletteCustomButton As ComponentFactory.Krypton.Toolkit.KryptonPalette
End Class
