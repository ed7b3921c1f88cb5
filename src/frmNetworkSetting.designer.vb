<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNetworkSetting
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNetworkSetting))
        Me.KryptonManager = New ComponentFactory.Krypton.Toolkit.KryptonManager(Me.components)
        Me.btnClose = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.btnSave = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.txtAdminName = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnClose.Location = New System.Drawing.Point(319, 3)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.btnClose.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.btnClose.OverrideDefault.Border.Color1 = System.Drawing.Color.Black
        Me.btnClose.OverrideDefault.Border.Color2 = System.Drawing.Color.Black
        Me.btnClose.OverrideDefault.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.btnClose.OverrideDefault.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnClose.OverrideDefault.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.btnClose.OverrideFocus.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.btnClose.OverrideFocus.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.btnClose.OverrideFocus.Border.Color1 = System.Drawing.Color.Black
        Me.btnClose.OverrideFocus.Border.Color2 = System.Drawing.Color.Black
        Me.btnClose.OverrideFocus.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.btnClose.OverrideFocus.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnClose.OverrideFocus.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.btnClose.OverrideFocus.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnClose.Size = New System.Drawing.Size(48, 25)
        Me.btnClose.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.btnClose.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.btnClose.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnClose.StateNormal.Back.Image = My.Resources.Resources.Close_1
        Me.btnClose.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.btnClose.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnClose.StateNormal.Border.Color1 = System.Drawing.Color.Black
        Me.btnClose.StateNormal.Border.Color2 = System.Drawing.Color.Black
        Me.btnClose.StateNormal.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.btnClose.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnClose.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnClose.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnClose.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.btnClose.StatePressed.Back.Image = My.Resources.Resources.Close_1
        Me.btnClose.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnClose.StatePressed.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.btnClose.StatePressed.Border.Rounding = 5
        Me.btnClose.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnClose.StatePressed.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.btnClose.StateTracking.Back.Image = My.Resources.Resources.Close_2
        Me.btnClose.StateTracking.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnClose.StateTracking.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnClose.StateTracking.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnClose.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnClose.StateTracking.Content.ShortText.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnClose.StateTracking.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.btnClose.TabIndex = 10
        Me.btnClose.Text = "Close"
        Me.btnClose.Values.ExtraText = Nothing
        Me.btnClose.Values.Image = Nothing
        Me.btnClose.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnClose.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnClose.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnClose.Values.Text = "Close"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'btnSave
        '
        Me.btnSave.AccessibleDescription = "Custom"
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSave.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnSave.Location = New System.Drawing.Point(260, 73)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(90, 24)
        Me.btnSave.TabIndex = 9
        Me.btnSave.Text = "OK"
        Me.btnSave.Values.ExtraText = ""
        Me.btnSave.Values.Image = Nothing
        Me.btnSave.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnSave.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnSave.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnSave.Values.Text = "OK"
        '
        'txtAdminName
        '
        Me.txtAdminName.BackColor = System.Drawing.Color.White
        Me.txtAdminName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAdminName.Location = New System.Drawing.Point(133, 54)
        Me.txtAdminName.Name = "txtAdminName"
        Me.txtAdminName.Size = New System.Drawing.Size(215, 13)
        Me.txtAdminName.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(18, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Server Name or IP:"
        '
        'frmNetworkSetting
        '
        Me.AcceptButton = Me.btnSave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.BackgroundImage = My.Resources.Resources.Administrator_Screen2
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(386, 112)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.txtAdminName)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNetworkSetting"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.StateCommon.Back.ColorStyle = CType(22, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.StateCommon.Border.Color1 = System.Drawing.Color.Sienna
        Me.StateCommon.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.StateCommon.Border.Rounding = 10
        Me.StateCommon.Header.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.StateCommon.Header.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.StateCommon.Header.Back.ColorStyle = CType(17, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.StateCommon.Header.Border.Color1 = System.Drawing.Color.Maroon
        Me.StateCommon.Header.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.StateCommon.Header.Border.ColorStyle = CType(3, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.StateCommon.Header.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.StateCommon.Header.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Text = "Network Setting"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents KryptonManager As ComponentFactory.Krypton.Toolkit.KryptonManager
    Private WithEvents btnClose As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents btnSave As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtAdminName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
