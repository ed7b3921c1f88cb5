<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmQuestion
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

    Friend WithEvents KryptonManager As ComponentFactory.Krypton.Toolkit.KryptonManager
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmQuestion))
        Me.pnlContainer = New System.Windows.Forms.Panel
        Me.txtQuestionText = New System.Windows.Forms.RichTextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.btnActualSize = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnPrevious = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnZoom = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnNext = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btnFinishExam = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.pnlLogo = New System.Windows.Forms.Panel
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.lblPartID = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DontCopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DonCopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DontExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Button4 = New System.Windows.Forms.Button
        Me.pnlCanInfo = New System.Windows.Forms.Panel
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.lblCandidateName = New System.Windows.Forms.Label
        Me.lblPartNumber = New System.Windows.Forms.Label
        Me.lblTime = New System.Windows.Forms.Label
        Me.lblCurrentQuestionsNo = New System.Windows.Forms.Label
        Me.lblTotalQuestions = New System.Windows.Forms.Label
        Me.KryptonManager = New ComponentFactory.Krypton.Toolkit.KryptonManager(Me.components)
        Me.tmrWarning = New System.Windows.Forms.Timer(Me.components)
        Me.timExamTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tmrFinish = New System.Windows.Forms.Timer(Me.components)
        Me.tmrNext = New System.Windows.Forms.Timer(Me.components)
        Me.tmrPrintScreen = New System.Windows.Forms.Timer(Me.components)
        Me.pnlContainer.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.pnlLogo.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.pnlCanInfo.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlContainer
        '
        Me.pnlContainer.BackColor = System.Drawing.Color.Transparent
        Me.pnlContainer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlContainer.Controls.Add(Me.txtQuestionText)
        Me.pnlContainer.Controls.Add(Me.Panel1)
        Me.pnlContainer.Controls.Add(Me.pnlLogo)
        Me.pnlContainer.Controls.Add(Me.pnlCanInfo)
        Me.pnlContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlContainer.Location = New System.Drawing.Point(0, 0)
        Me.pnlContainer.Name = "pnlContainer"
        Me.pnlContainer.Size = New System.Drawing.Size(794, 158)
        Me.pnlContainer.TabIndex = 1
        '
        'txtQuestionText
        '
        Me.txtQuestionText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtQuestionText.BackColor = System.Drawing.Color.White
        Me.txtQuestionText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtQuestionText.HideSelection = False
        Me.txtQuestionText.Location = New System.Drawing.Point(137, 4)
        Me.txtQuestionText.Name = "txtQuestionText"
        Me.txtQuestionText.ReadOnly = True
        Me.txtQuestionText.ShortcutsEnabled = False
        Me.txtQuestionText.ShowSelectionMargin = True
        Me.txtQuestionText.Size = New System.Drawing.Size(492, 120)
        Me.txtQuestionText.TabIndex = 0
        Me.txtQuestionText.Text = ""
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Location = New System.Drawing.Point(136, 133)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(492, 19)
        Me.Panel1.TabIndex = 2
        '
        'Panel5
        '
        Me.Panel5.BackgroundImage = My.Resources.QuestionsLowerPanel2
        Me.Panel5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel5.Controls.Add(Me.btnActualSize)
        Me.Panel5.Controls.Add(Me.btnPrevious)
        Me.Panel5.Controls.Add(Me.btnZoom)
        Me.Panel5.Controls.Add(Me.btnNext)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel5.Location = New System.Drawing.Point(185, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(307, 19)
        Me.Panel5.TabIndex = 1
        '
        'btnActualSize
        '
        Me.btnActualSize.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnActualSize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnActualSize.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnActualSize.Location = New System.Drawing.Point(157, 0)
        Me.btnActualSize.Name = "btnActualSize"
        Me.btnActualSize.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.btnActualSize.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.btnActualSize.OverrideDefault.Border.Color1 = System.Drawing.Color.Black
        Me.btnActualSize.OverrideDefault.Border.Color2 = System.Drawing.Color.Black
        Me.btnActualSize.OverrideDefault.Border.DrawBorders = CType(0, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnActualSize.OverrideDefault.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnActualSize.OverrideDefault.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.btnActualSize.OverrideFocus.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.btnActualSize.OverrideFocus.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.btnActualSize.OverrideFocus.Border.Color1 = System.Drawing.Color.Black
        Me.btnActualSize.OverrideFocus.Border.Color2 = System.Drawing.Color.Black
        Me.btnActualSize.OverrideFocus.Border.DrawBorders = CType(0, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnActualSize.OverrideFocus.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnActualSize.OverrideFocus.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.btnActualSize.OverrideFocus.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnActualSize.Size = New System.Drawing.Size(88, 21)
        Me.btnActualSize.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.btnActualSize.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.btnActualSize.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnActualSize.StateNormal.Back.Image = My.Resources.Actual_Size_1
        Me.btnActualSize.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnActualSize.StateNormal.Border.Color1 = System.Drawing.Color.Black
        Me.btnActualSize.StateNormal.Border.Color2 = System.Drawing.Color.Black
        Me.btnActualSize.StateNormal.Border.DrawBorders = CType(0, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnActualSize.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnActualSize.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnActualSize.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnActualSize.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.btnActualSize.StatePressed.Back.Image = My.Resources.Actual_Size_1
        Me.btnActualSize.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnActualSize.StatePressed.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnActualSize.StatePressed.Border.Rounding = 5
        Me.btnActualSize.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnActualSize.StatePressed.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.btnActualSize.StateTracking.Back.Image = My.Resources.Actual_Size_2
        Me.btnActualSize.StateTracking.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnActualSize.StateTracking.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnActualSize.StateTracking.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnActualSize.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnActualSize.StateTracking.Content.ShortText.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnActualSize.StateTracking.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.btnActualSize.TabIndex = 2
        Me.btnActualSize.Text = "Actual Size"
        Me.btnActualSize.Values.ExtraText = ""
        Me.btnActualSize.Values.Image = Nothing
        Me.btnActualSize.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnActualSize.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnActualSize.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnActualSize.Values.Text = "Actual Size"
        '
        'btnPrevious
        '
        Me.btnPrevious.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrevious.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrevious.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnPrevious.Location = New System.Drawing.Point(2, 0)
        Me.btnPrevious.Margin = New System.Windows.Forms.Padding(0)
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.btnPrevious.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.btnPrevious.OverrideDefault.Border.Color1 = System.Drawing.Color.Black
        Me.btnPrevious.OverrideDefault.Border.Color2 = System.Drawing.Color.Black
        Me.btnPrevious.OverrideDefault.Border.DrawBorders = CType(0, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnPrevious.OverrideDefault.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnPrevious.OverrideDefault.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.btnPrevious.OverrideFocus.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.btnPrevious.OverrideFocus.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.btnPrevious.OverrideFocus.Border.Color1 = System.Drawing.Color.Black
        Me.btnPrevious.OverrideFocus.Border.Color2 = System.Drawing.Color.Black
        Me.btnPrevious.OverrideFocus.Border.DrawBorders = CType(0, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnPrevious.OverrideFocus.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnPrevious.OverrideFocus.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.btnPrevious.OverrideFocus.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnPrevious.Size = New System.Drawing.Size(72, 21)
        Me.btnPrevious.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.btnPrevious.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.btnPrevious.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnPrevious.StateNormal.Back.Image = My.Resources.Previous_1
        Me.btnPrevious.StateNormal.Back.ImageAlign = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign)
        Me.btnPrevious.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnPrevious.StateNormal.Border.Color1 = System.Drawing.Color.Black
        Me.btnPrevious.StateNormal.Border.Color2 = System.Drawing.Color.Black
        Me.btnPrevious.StateNormal.Border.DrawBorders = CType(0, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnPrevious.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnPrevious.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnPrevious.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnPrevious.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.btnPrevious.StatePressed.Back.Image = My.Resources.Previous_1
        Me.btnPrevious.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnPrevious.StatePressed.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnPrevious.StatePressed.Border.Rounding = 5
        Me.btnPrevious.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnPrevious.StatePressed.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.btnPrevious.StateTracking.Back.Image = My.Resources.Previous_2
        Me.btnPrevious.StateTracking.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnPrevious.StateTracking.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnPrevious.StateTracking.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnPrevious.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnPrevious.StateTracking.Content.ShortText.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnPrevious.StateTracking.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.btnPrevious.TabIndex = 0
        Me.btnPrevious.Text = "Previous"
        Me.btnPrevious.Values.ExtraText = ""
        Me.btnPrevious.Values.Image = Nothing
        Me.btnPrevious.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnPrevious.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnPrevious.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnPrevious.Values.Text = "Previous"
        '
        'btnZoom
        '
        Me.btnZoom.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnZoom.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnZoom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnZoom.Location = New System.Drawing.Point(248, 0)
        Me.btnZoom.Name = "btnZoom"
        Me.btnZoom.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.btnZoom.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.btnZoom.OverrideDefault.Border.Color1 = System.Drawing.Color.Black
        Me.btnZoom.OverrideDefault.Border.Color2 = System.Drawing.Color.Black
        Me.btnZoom.OverrideDefault.Border.DrawBorders = CType(0, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnZoom.OverrideDefault.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnZoom.OverrideDefault.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.btnZoom.OverrideFocus.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.btnZoom.OverrideFocus.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.btnZoom.OverrideFocus.Border.Color1 = System.Drawing.Color.Black
        Me.btnZoom.OverrideFocus.Border.Color2 = System.Drawing.Color.Black
        Me.btnZoom.OverrideFocus.Border.DrawBorders = CType(0, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnZoom.OverrideFocus.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnZoom.OverrideFocus.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.btnZoom.OverrideFocus.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnZoom.Size = New System.Drawing.Size(56, 21)
        Me.btnZoom.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.btnZoom.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.btnZoom.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnZoom.StateNormal.Back.Image = My.Resources.Zoom_1
        Me.btnZoom.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnZoom.StateNormal.Border.Color1 = System.Drawing.Color.Black
        Me.btnZoom.StateNormal.Border.Color2 = System.Drawing.Color.Black
        Me.btnZoom.StateNormal.Border.DrawBorders = CType(0, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnZoom.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnZoom.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnZoom.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnZoom.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.btnZoom.StatePressed.Back.Image = My.Resources.Zoom_1
        Me.btnZoom.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnZoom.StatePressed.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnZoom.StatePressed.Border.Rounding = 5
        Me.btnZoom.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnZoom.StatePressed.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.btnZoom.StateTracking.Back.Image = My.Resources.Zoom_2
        Me.btnZoom.StateTracking.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnZoom.StateTracking.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnZoom.StateTracking.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnZoom.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnZoom.StateTracking.Content.ShortText.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnZoom.StateTracking.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.btnZoom.TabIndex = 3
        Me.btnZoom.Text = "Zoom"
        Me.btnZoom.Values.ExtraText = ""
        Me.btnZoom.Values.Image = Nothing
        Me.btnZoom.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnZoom.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnZoom.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnZoom.Values.Text = "Zoom"
        '
        'btnNext
        '
        Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNext.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnNext.Location = New System.Drawing.Point(81, 0)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.btnNext.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.btnNext.OverrideDefault.Border.Color1 = System.Drawing.Color.Black
        Me.btnNext.OverrideDefault.Border.Color2 = System.Drawing.Color.Black
        Me.btnNext.OverrideDefault.Border.DrawBorders = CType(0, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnNext.OverrideDefault.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnNext.OverrideDefault.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.btnNext.OverrideFocus.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.btnNext.OverrideFocus.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.btnNext.OverrideFocus.Border.Color1 = System.Drawing.Color.Black
        Me.btnNext.OverrideFocus.Border.Color2 = System.Drawing.Color.Black
        Me.btnNext.OverrideFocus.Border.DrawBorders = CType(0, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnNext.OverrideFocus.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnNext.OverrideFocus.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.btnNext.OverrideFocus.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnNext.Size = New System.Drawing.Size(72, 21)
        Me.btnNext.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.btnNext.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.btnNext.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnNext.StateNormal.Back.Image = My.Resources.Next_1
        Me.btnNext.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnNext.StateNormal.Border.Color1 = System.Drawing.Color.Black
        Me.btnNext.StateNormal.Border.Color2 = System.Drawing.Color.Black
        Me.btnNext.StateNormal.Border.DrawBorders = CType(0, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnNext.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnNext.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnNext.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnNext.StateNormal.Content.ShortText.TextH = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.btnNext.StatePressed.Back.Image = My.Resources.Next_1
        Me.btnNext.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnNext.StatePressed.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnNext.StatePressed.Border.Rounding = 5
        Me.btnNext.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnNext.StatePressed.Content.ShortText.TextH = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.btnNext.StateTracking.Back.Image = My.Resources.Next_2
        Me.btnNext.StateTracking.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnNext.StateTracking.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnNext.StateTracking.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnNext.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnNext.StateTracking.Content.ShortText.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnNext.StateTracking.Content.ShortText.TextH = CType(1, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.btnNext.TabIndex = 1
        Me.btnNext.Text = "  Next"
        Me.btnNext.Values.ExtraText = ""
        Me.btnNext.Values.Image = Nothing
        Me.btnNext.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnNext.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnNext.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnNext.Values.Text = "  Next"
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = My.Resources.QuestionsLowerPanel1
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel2.Controls.Add(Me.btnFinishExam)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(98, 19)
        Me.Panel2.TabIndex = 0
        '
        'btnFinishExam
        '
        Me.btnFinishExam.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnFinishExam.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnFinishExam.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnFinishExam.Location = New System.Drawing.Point(0, 0)
        Me.btnFinishExam.Name = "btnFinishExam"
        Me.btnFinishExam.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.btnFinishExam.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.btnFinishExam.OverrideDefault.Border.Color1 = System.Drawing.Color.Black
        Me.btnFinishExam.OverrideDefault.Border.Color2 = System.Drawing.Color.Black
        Me.btnFinishExam.OverrideDefault.Border.DrawBorders = CType(0, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnFinishExam.OverrideDefault.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnFinishExam.OverrideDefault.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.btnFinishExam.OverrideFocus.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.btnFinishExam.OverrideFocus.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.btnFinishExam.OverrideFocus.Border.Color1 = System.Drawing.Color.Black
        Me.btnFinishExam.OverrideFocus.Border.Color2 = System.Drawing.Color.Black
        Me.btnFinishExam.OverrideFocus.Border.DrawBorders = CType(0, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnFinishExam.OverrideFocus.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnFinishExam.OverrideFocus.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.btnFinishExam.OverrideFocus.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnFinishExam.Size = New System.Drawing.Size(91, 21)
        Me.btnFinishExam.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.btnFinishExam.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.btnFinishExam.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnFinishExam.StateNormal.Back.Image = My.Resources.Next_Part_1
        Me.btnFinishExam.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnFinishExam.StateNormal.Border.Color1 = System.Drawing.Color.Black
        Me.btnFinishExam.StateNormal.Border.Color2 = System.Drawing.Color.Black
        Me.btnFinishExam.StateNormal.Border.DrawBorders = CType(0, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnFinishExam.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnFinishExam.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnFinishExam.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnFinishExam.StateNormal.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.btnFinishExam.StatePressed.Back.Image = My.Resources.Next_Part_1
        Me.btnFinishExam.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnFinishExam.StatePressed.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnFinishExam.StatePressed.Border.Rounding = 5
        Me.btnFinishExam.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnFinishExam.StatePressed.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.btnFinishExam.StateTracking.Back.Image = My.Resources.Next_Part_2
        Me.btnFinishExam.StateTracking.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnFinishExam.StateTracking.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnFinishExam.StateTracking.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnFinishExam.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnFinishExam.StateTracking.Content.ShortText.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnFinishExam.StateTracking.Content.ShortText.TextH = CType(2, ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign)
        Me.btnFinishExam.TabIndex = 0
        Me.btnFinishExam.Text = "Next Part"
        Me.btnFinishExam.Values.ExtraText = ""
        Me.btnFinishExam.Values.Image = Nothing
        Me.btnFinishExam.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnFinishExam.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnFinishExam.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnFinishExam.Values.Text = "Next Part"
        '
        'pnlLogo
        '
        Me.pnlLogo.BackgroundImage = My.Resources.QuestionsLogos
        Me.pnlLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pnlLogo.Controls.Add(Me.TableLayoutPanel2)
        Me.pnlLogo.Controls.Add(Me.MenuStrip1)
        Me.pnlLogo.Controls.Add(Me.Button4)
        Me.pnlLogo.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlLogo.Location = New System.Drawing.Point(0, 0)
        Me.pnlLogo.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlLogo.Name = "pnlLogo"
        Me.pnlLogo.Size = New System.Drawing.Size(136, 158)
        Me.pnlLogo.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 41.17647!))
        Me.TableLayoutPanel2.Controls.Add(Me.lblPartID, 1, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 129.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(136, 158)
        Me.TableLayoutPanel2.TabIndex = 25
        '
        'lblPartID
        '
        Me.lblPartID.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPartID.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblPartID.ForeColor = System.Drawing.Color.Maroon
        Me.lblPartID.Location = New System.Drawing.Point(82, 129)
        Me.lblPartID.Name = "lblPartID"
        Me.lblPartID.Size = New System.Drawing.Size(51, 26)
        Me.lblPartID.TabIndex = 0
        Me.lblPartID.Text = "120"
        Me.lblPartID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(2, 37)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(202, 24)
        Me.MenuStrip1.TabIndex = 21
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.MenuStrip1.Visible = False
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DontCopyToolStripMenuItem, Me.DonCopyToolStripMenuItem, Me.DontExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        Me.FileToolStripMenuItem.Visible = False
        '
        'DontCopyToolStripMenuItem
        '
        Me.DontCopyToolStripMenuItem.Name = "DontCopyToolStripMenuItem"
        Me.DontCopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.DontCopyToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.DontCopyToolStripMenuItem.Text = "Dont Copy"
        '
        'DonCopyToolStripMenuItem
        '
        Me.DonCopyToolStripMenuItem.Name = "DonCopyToolStripMenuItem"
        Me.DonCopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Insert), System.Windows.Forms.Keys)
        Me.DonCopyToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.DonCopyToolStripMenuItem.Text = "Dont Copy"
        '
        'DontExitToolStripMenuItem
        '
        Me.DontExitToolStripMenuItem.Name = "DontExitToolStripMenuItem"
        Me.DontExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.DontExitToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.DontExitToolStripMenuItem.Text = "Dont Exit"
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Button4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button4.Location = New System.Drawing.Point(0, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(20, 31)
        Me.Button4.TabIndex = 24
        Me.Button4.Text = "F"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'pnlCanInfo
        '
        Me.pnlCanInfo.BackgroundImage = My.Resources.QuestionsCandidatesInfos
        Me.pnlCanInfo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pnlCanInfo.Controls.Add(Me.TableLayoutPanel1)
        Me.pnlCanInfo.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlCanInfo.Location = New System.Drawing.Point(631, 0)
        Me.pnlCanInfo.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlCanInfo.Name = "pnlCanInfo"
        Me.pnlCanInfo.Size = New System.Drawing.Size(163, 158)
        Me.pnlCanInfo.TabIndex = 7
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 78.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblCandidateName, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPartNumber, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTime, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCurrentQuestionsNo, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTotalQuestions, 2, 4)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 7
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 8.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 53.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(163, 158)
        Me.TableLayoutPanel1.TabIndex = 6
        '
        'lblCandidateName
        '
        Me.lblCandidateName.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblCandidateName, 4)
        Me.lblCandidateName.Font = New System.Drawing.Font("Verdana", 10.0!)
        Me.lblCandidateName.ForeColor = System.Drawing.Color.Maroon
        Me.lblCandidateName.Location = New System.Drawing.Point(3, 0)
        Me.lblCandidateName.Name = "lblCandidateName"
        Me.lblCandidateName.Size = New System.Drawing.Size(157, 47)
        Me.lblCandidateName.TabIndex = 1
        Me.lblCandidateName.Text = "Jane Doe"
        Me.lblCandidateName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPartNumber
        '
        Me.lblPartNumber.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblPartNumber, 3)
        Me.lblPartNumber.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblPartNumber.ForeColor = System.Drawing.Color.Maroon
        Me.lblPartNumber.Location = New System.Drawing.Point(81, 47)
        Me.lblPartNumber.Name = "lblPartNumber"
        Me.lblPartNumber.Size = New System.Drawing.Size(79, 29)
        Me.lblPartNumber.TabIndex = 2
        Me.lblPartNumber.Text = "1"
        Me.lblPartNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTime
        '
        Me.lblTime.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblTime, 4)
        Me.lblTime.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblTime.ForeColor = System.Drawing.Color.Maroon
        Me.lblTime.Location = New System.Drawing.Point(3, 100)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(157, 30)
        Me.lblTime.TabIndex = 3
        Me.lblTime.Text = "45:00"
        Me.lblTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCurrentQuestionsNo
        '
        Me.lblCurrentQuestionsNo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCurrentQuestionsNo.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblCurrentQuestionsNo.ForeColor = System.Drawing.Color.Maroon
        Me.lblCurrentQuestionsNo.Location = New System.Drawing.Point(81, 130)
        Me.lblCurrentQuestionsNo.Name = "lblCurrentQuestionsNo"
        Me.lblCurrentQuestionsNo.Size = New System.Drawing.Size(28, 26)
        Me.lblCurrentQuestionsNo.TabIndex = 4
        Me.lblCurrentQuestionsNo.Text = "16"
        Me.lblCurrentQuestionsNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotalQuestions
        '
        Me.lblTotalQuestions.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotalQuestions.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblTotalQuestions.ForeColor = System.Drawing.Color.Maroon
        Me.lblTotalQuestions.Location = New System.Drawing.Point(115, 130)
        Me.lblTotalQuestions.Name = "lblTotalQuestions"
        Me.lblTotalQuestions.Size = New System.Drawing.Size(23, 26)
        Me.lblTotalQuestions.TabIndex = 5
        Me.lblTotalQuestions.Text = "20"
        Me.lblTotalQuestions.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tmrWarning
        '
        Me.tmrWarning.Interval = 500
        '
        'timExamTimer
        '
        Me.timExamTimer.Interval = 1000
        '
        'tmrFinish
        '
        Me.tmrFinish.Interval = 7000
        '
        'tmrNext
        '
        Me.tmrNext.Interval = 7000
        '
        'tmrPrintScreen
        '
        Me.tmrPrintScreen.Enabled = True
        Me.tmrPrintScreen.Interval = 1
        '
        'frmQuestion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.QuestionsBGLine
        Me.ClientSize = New System.Drawing.Size(794, 158)
        Me.Controls.Add(Me.pnlContainer)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmQuestion"
        Me.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.StateCommon.Back.ColorStyle = CType(14, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.StateCommon.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.StateCommon.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.StateCommon.Border.DrawBorders = CType(15, ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.Header.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.StateCommon.Header.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.StateCommon.Header.Back.ColorStyle = CType(17, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.StateCommon.Header.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.StateCommon.Header.Content.ShortText.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text = "Questions Screen"
        Me.pnlContainer.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.pnlLogo.ResumeLayout(False)
        Me.pnlLogo.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.pnlCanInfo.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlLogo As System.Windows.Forms.Panel
    Friend WithEvents lblPartID As System.Windows.Forms.Label
    Friend WithEvents pnlCanInfo As System.Windows.Forms.Panel
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents lblPartNumber As System.Windows.Forms.Label
    Friend WithEvents lblTotalQuestions As System.Windows.Forms.Label
    Friend WithEvents lblCurrentQuestionsNo As System.Windows.Forms.Label
    Friend WithEvents btnFinishExam As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtQuestionText As System.Windows.Forms.RichTextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnActualSize As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnZoom As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnNext As ComponentFactory.Krypton.Toolkit.KryptonButton
    Private WithEvents btnPrevious As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents tmrWarning As System.Windows.Forms.Timer
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DontCopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DonCopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DontExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents timExamTimer As System.Windows.Forms.Timer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents lblCandidateName As System.Windows.Forms.Label
    Friend WithEvents pnlContainer As System.Windows.Forms.Panel
    Friend WithEvents tmrFinish As System.Windows.Forms.Timer
    Friend WithEvents tmrNext As System.Windows.Forms.Timer
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tmrPrintScreen As System.Windows.Forms.Timer

End Class
