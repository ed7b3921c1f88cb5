<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmResult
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmResult))
        Me.KryptonManager = New ComponentFactory.Krypton.Toolkit.KryptonManager(Me.components)
        Me.btnClose = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.lblCanName = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lblCanNameH = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lblMark = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lblErrors = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lblExamNameH = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.lblResultDesc = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonHeaderGroup2 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.lblPassMark = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lblCenterName = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonHeaderGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.lblYourMarkH = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lblExamName = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lblPassMarkH = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lblDragMe = New System.Windows.Forms.Label
        Me.lblCopyrights = New System.Windows.Forms.Label
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.KryptonHeaderGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonHeaderGroup2.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonHeaderGroup2.Panel.SuspendLayout()
        Me.KryptonHeaderGroup2.SuspendLayout()
        CType(Me.KryptonHeaderGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonHeaderGroup1.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonHeaderGroup1.Panel.SuspendLayout()
        Me.KryptonHeaderGroup1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnClose.Location = New System.Drawing.Point(355, 102)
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
        Me.btnClose.Size = New System.Drawing.Size(52, 21)
        Me.btnClose.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.btnClose.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.btnClose.StateNormal.Back.ColorStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.btnClose.StateNormal.Back.Image = My.Resources.Resources.Close_1
        Me.btnClose.StateNormal.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnClose.StateNormal.Border.Color1 = System.Drawing.Color.Black
        Me.btnClose.StateNormal.Border.Color2 = System.Drawing.Color.Black
        Me.btnClose.StateNormal.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.btnClose.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnClose.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnClose.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnClose.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnClose.StatePressed.Back.Image = My.Resources.Resources.Close_1
        Me.btnClose.StatePressed.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnClose.StatePressed.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnClose.StatePressed.Border.Rounding = 5
        Me.btnClose.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnClose.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnClose.StateTracking.Back.Image = My.Resources.Resources.Close_2
        Me.btnClose.StateTracking.Back.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnClose.StateTracking.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnClose.StateTracking.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnClose.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnClose.StateTracking.Content.ShortText.ImageStyle = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.btnClose.StateTracking.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnClose.TabIndex = 24
        Me.btnClose.Text = "Close"
        Me.btnClose.Values.ExtraText = ""
        Me.btnClose.Values.Image = Nothing
        Me.btnClose.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnClose.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnClose.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnClose.Values.Text = "Close"
        '
        'lblCanName
        '
        Me.lblCanName.AutoSize = False
        Me.lblCanName.Location = New System.Drawing.Point(117, 3)
        Me.lblCanName.Name = "lblCanName"
        Me.lblCanName.Size = New System.Drawing.Size(251, 16)
        Me.lblCanName.StateNormal.Padding = New System.Windows.Forms.Padding(0)
        Me.lblCanName.StateNormal.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.lblCanName.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCanName.StateNormal.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.lblCanName.TabIndex = 1
        Me.lblCanName.Tag = ""
        Me.lblCanName.Text = "[No Name]"
        Me.lblCanName.Values.ExtraText = ""
        Me.lblCanName.Values.Image = Nothing
        Me.lblCanName.Values.Text = "[No Name]"
        '
        'lblCanNameH
        '
        Me.lblCanNameH.Location = New System.Drawing.Point(3, 3)
        Me.lblCanNameH.Name = "lblCanNameH"
        Me.lblCanNameH.Size = New System.Drawing.Size(103, 15)
        Me.lblCanNameH.StateNormal.Padding = New System.Windows.Forms.Padding(0)
        Me.lblCanNameH.StateNormal.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.lblCanNameH.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblCanNameH.TabIndex = 0
        Me.lblCanNameH.Tag = "Candidate Name: "
        Me.lblCanNameH.Text = "Candidate Name: "
        Me.lblCanNameH.Values.ExtraText = ""
        Me.lblCanNameH.Values.Image = Nothing
        Me.lblCanNameH.Values.Text = "Candidate Name: "
        '
        'lblMark
        '
        Me.lblMark.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMark.AutoSize = False
        Me.lblMark.Location = New System.Drawing.Point(83, 28)
        Me.lblMark.Name = "lblMark"
        Me.lblMark.Size = New System.Drawing.Size(287, 19)
        Me.lblMark.StateNormal.Padding = New System.Windows.Forms.Padding(0)
        Me.lblMark.StateNormal.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.lblMark.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMark.StateNormal.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.lblMark.TabIndex = 5
        Me.lblMark.Tag = ""
        Me.lblMark.Text = "[Zero]"
        Me.lblMark.Values.ExtraText = ""
        Me.lblMark.Values.Image = Nothing
        Me.lblMark.Values.Text = "[Zero]"
        '
        'lblErrors
        '
        Me.lblErrors.AutoSize = False
        Me.lblErrors.Location = New System.Drawing.Point(16, 357)
        Me.lblErrors.Name = "lblErrors"
        Me.lblErrors.Size = New System.Drawing.Size(388, 22)
        Me.lblErrors.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.lblErrors.StateNormal.ShortText.Color2 = System.Drawing.Color.Red
        Me.lblErrors.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblErrors.TabIndex = 28
        Me.lblErrors.Text = "Network error has occured , Please contact the adminstrator."
        Me.lblErrors.Values.ExtraText = ""
        Me.lblErrors.Values.Image = My.Resources.Resources.Exclamation_sm
        Me.lblErrors.Values.Text = "Network error has occured , Please contact the adminstrator."
        Me.lblErrors.Visible = False
        '
        'lblExamNameH
        '
        Me.lblExamNameH.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblExamNameH.AutoSize = False
        Me.lblExamNameH.Location = New System.Drawing.Point(3, 3)
        Me.lblExamNameH.Name = "lblExamNameH"
        Me.lblExamNameH.Size = New System.Drawing.Size(74, 15)
        Me.lblExamNameH.StateNormal.Padding = New System.Windows.Forms.Padding(0)
        Me.lblExamNameH.StateNormal.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.lblExamNameH.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExamNameH.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblExamNameH.TabIndex = 0
        Me.lblExamNameH.Tag = ""
        Me.lblExamNameH.Text = "Exam Name:"
        Me.lblExamNameH.Values.ExtraText = ""
        Me.lblExamNameH.Values.Image = Nothing
        Me.lblExamNameH.Values.Text = "Exam Name:"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 114.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.lblCanNameH, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblCanName, 1, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(371, 22)
        Me.TableLayoutPanel2.TabIndex = 24
        '
        'lblResultDesc
        '
        Me.lblResultDesc.AutoSize = False
        Me.lblResultDesc.Location = New System.Drawing.Point(24, 306)
        Me.lblResultDesc.Name = "lblResultDesc"
        Me.lblResultDesc.Size = New System.Drawing.Size(373, 50)
        Me.lblResultDesc.StateNormal.Padding = New System.Windows.Forms.Padding(0)
        Me.lblResultDesc.StateNormal.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.lblResultDesc.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblResultDesc.StateNormal.ShortText.MultiLine = ComponentFactory.Krypton.Toolkit.InheritBool.[True]
        Me.lblResultDesc.StateNormal.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.lblResultDesc.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.lblResultDesc.TabIndex = 25
        Me.lblResultDesc.Tag = ""
        Me.lblResultDesc.Text = "Unfortunately" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "you passed this exam successfuly"
        Me.lblResultDesc.Values.ExtraText = ""
        Me.lblResultDesc.Values.Image = Nothing
        Me.lblResultDesc.Values.Text = "Unfortunately" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "you passed this exam successfuly"
        '
        'KryptonHeaderGroup2
        '
        Me.KryptonHeaderGroup2.HeaderVisiblePrimary = False
        Me.KryptonHeaderGroup2.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup2.Location = New System.Drawing.Point(22, 161)
        Me.KryptonHeaderGroup2.Name = "KryptonHeaderGroup2"
        '
        'KryptonHeaderGroup2.Panel
        '
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.TableLayoutPanel2)
        Me.KryptonHeaderGroup2.Size = New System.Drawing.Size(375, 26)
        Me.KryptonHeaderGroup2.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.KryptonHeaderGroup2.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(69, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.KryptonHeaderGroup2.StateNormal.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.KryptonHeaderGroup2.StateNormal.Border.ColorStyle = CType(12, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.KryptonHeaderGroup2.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup2.StateNormal.Border.Rounding = 3
        Me.KryptonHeaderGroup2.TabIndex = 26
        Me.KryptonHeaderGroup2.Text = "Heading"
        Me.KryptonHeaderGroup2.ValuesPrimary.Description = ""
        Me.KryptonHeaderGroup2.ValuesPrimary.Heading = "Heading"
        Me.KryptonHeaderGroup2.ValuesPrimary.Image = CType(resources.GetObject("KryptonHeaderGroup2.ValuesPrimary.Image"), System.Drawing.Image)
        Me.KryptonHeaderGroup2.ValuesSecondary.Description = ""
        Me.KryptonHeaderGroup2.ValuesSecondary.Heading = "Description"
        Me.KryptonHeaderGroup2.ValuesSecondary.Image = Nothing
        '
        'lblPassMark
        '
        Me.lblPassMark.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPassMark.AutoSize = False
        Me.lblPassMark.Location = New System.Drawing.Point(83, 53)
        Me.lblPassMark.Name = "lblPassMark"
        Me.lblPassMark.Size = New System.Drawing.Size(287, 19)
        Me.lblPassMark.StateNormal.Padding = New System.Windows.Forms.Padding(0)
        Me.lblPassMark.StateNormal.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.lblPassMark.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPassMark.StateNormal.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.lblPassMark.TabIndex = 3
        Me.lblPassMark.Tag = ""
        Me.lblPassMark.Text = "[Zero]"
        Me.lblPassMark.Values.ExtraText = ""
        Me.lblPassMark.Values.Image = Nothing
        Me.lblPassMark.Values.Text = "[Zero]"
        '
        'lblCenterName
        '
        Me.lblCenterName.AutoSize = False
        Me.lblCenterName.Location = New System.Drawing.Point(24, 130)
        Me.lblCenterName.Name = "lblCenterName"
        Me.lblCenterName.Size = New System.Drawing.Size(380, 25)
        Me.lblCenterName.StateNormal.Padding = New System.Windows.Forms.Padding(0)
        Me.lblCenterName.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.lblCenterName.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblCenterName.TabIndex = 29
        Me.lblCenterName.Tag = ""
        Me.lblCenterName.Text = "Center Name:"
        Me.lblCenterName.Values.ExtraText = ""
        Me.lblCenterName.Values.Image = Nothing
        Me.lblCenterName.Values.Text = "Center Name:"
        '
        'KryptonHeaderGroup1
        '
        Me.KryptonHeaderGroup1.HeaderVisiblePrimary = False
        Me.KryptonHeaderGroup1.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup1.Location = New System.Drawing.Point(20, 200)
        Me.KryptonHeaderGroup1.Name = "KryptonHeaderGroup1"
        '
        'KryptonHeaderGroup1.Panel
        '
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.TableLayoutPanel1)
        Me.KryptonHeaderGroup1.Size = New System.Drawing.Size(377, 81)
        Me.KryptonHeaderGroup1.StateNormal.Back.Color1 = System.Drawing.Color.Transparent
        Me.KryptonHeaderGroup1.StateNormal.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(69, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(26, Byte), Integer))
        Me.KryptonHeaderGroup1.StateNormal.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.KryptonHeaderGroup1.StateNormal.Border.ColorStyle = CType(12, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.KryptonHeaderGroup1.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup1.StateNormal.Border.Rounding = 3
        Me.KryptonHeaderGroup1.TabIndex = 27
        Me.KryptonHeaderGroup1.Text = "Heading"
        Me.KryptonHeaderGroup1.ValuesPrimary.Description = ""
        Me.KryptonHeaderGroup1.ValuesPrimary.Heading = "Heading"
        Me.KryptonHeaderGroup1.ValuesPrimary.Image = CType(resources.GetObject("KryptonHeaderGroup1.ValuesPrimary.Image"), System.Drawing.Image)
        Me.KryptonHeaderGroup1.ValuesSecondary.Description = ""
        Me.KryptonHeaderGroup1.ValuesSecondary.Heading = "Description"
        Me.KryptonHeaderGroup1.ValuesSecondary.Image = Nothing
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 53.96341!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblExamNameH, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblYourMarkH, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPassMark, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblExamName, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblMark, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPassMarkH, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(373, 77)
        Me.TableLayoutPanel1.TabIndex = 24
        '
        'lblYourMarkH
        '
        Me.lblYourMarkH.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblYourMarkH.AutoSize = False
        Me.lblYourMarkH.Location = New System.Drawing.Point(3, 28)
        Me.lblYourMarkH.Name = "lblYourMarkH"
        Me.lblYourMarkH.Size = New System.Drawing.Size(74, 19)
        Me.lblYourMarkH.StateNormal.Padding = New System.Windows.Forms.Padding(0)
        Me.lblYourMarkH.StateNormal.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.lblYourMarkH.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblYourMarkH.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblYourMarkH.TabIndex = 4
        Me.lblYourMarkH.Tag = "Candidate Name: "
        Me.lblYourMarkH.Text = "Your Mark:"
        Me.lblYourMarkH.Values.ExtraText = ""
        Me.lblYourMarkH.Values.Image = Nothing
        Me.lblYourMarkH.Values.Text = "Your Mark:"
        '
        'lblExamName
        '
        Me.lblExamName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblExamName.AutoSize = False
        Me.lblExamName.Location = New System.Drawing.Point(83, 3)
        Me.lblExamName.Name = "lblExamName"
        Me.lblExamName.Size = New System.Drawing.Size(287, 19)
        Me.lblExamName.StateNormal.Padding = New System.Windows.Forms.Padding(0)
        Me.lblExamName.StateNormal.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.lblExamName.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExamName.StateNormal.ShortText.MultiLineH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.lblExamName.TabIndex = 1
        Me.lblExamName.Tag = ""
        Me.lblExamName.Text = "[No Name]"
        Me.lblExamName.Values.ExtraText = ""
        Me.lblExamName.Values.Image = Nothing
        Me.lblExamName.Values.Text = "[No Name]"
        '
        'lblPassMarkH
        '
        Me.lblPassMarkH.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPassMarkH.AutoSize = False
        Me.lblPassMarkH.Location = New System.Drawing.Point(3, 53)
        Me.lblPassMarkH.Name = "lblPassMarkH"
        Me.lblPassMarkH.Size = New System.Drawing.Size(74, 21)
        Me.lblPassMarkH.StateNormal.Padding = New System.Windows.Forms.Padding(0)
        Me.lblPassMarkH.StateNormal.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.lblPassMarkH.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblPassMarkH.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblPassMarkH.TabIndex = 2
        Me.lblPassMarkH.Tag = "Candidate Name: "
        Me.lblPassMarkH.Text = "Pass Mark:"
        Me.lblPassMarkH.Values.ExtraText = ""
        Me.lblPassMarkH.Values.Image = Nothing
        Me.lblPassMarkH.Values.Text = "Pass Mark:"
        '
        'lblDragMe
        '
        Me.lblDragMe.BackColor = System.Drawing.Color.Transparent
        Me.lblDragMe.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDragMe.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblDragMe.Location = New System.Drawing.Point(356, 32)
        Me.lblDragMe.Name = "lblDragMe"
        Me.lblDragMe.Size = New System.Drawing.Size(40, 39)
        Me.lblDragMe.TabIndex = 30
        '
        'lblCopyrights
        '
        Me.lblCopyrights.BackColor = System.Drawing.Color.Transparent
        Me.lblCopyrights.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCopyrights.Location = New System.Drawing.Point(18, 391)
        Me.lblCopyrights.Name = "lblCopyrights"
        Me.lblCopyrights.Size = New System.Drawing.Size(378, 29)
        Me.lblCopyrights.TabIndex = 31
        '
        'frmResult
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.BackgroundImage = My.Resources.Resources.Result_Screen_Eng
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(422, 441)
        Me.Controls.Add(Me.lblCopyrights)
        Me.Controls.Add(Me.lblDragMe)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.lblErrors)
        Me.Controls.Add(Me.lblResultDesc)
        Me.Controls.Add(Me.KryptonHeaderGroup2)
        Me.Controls.Add(Me.lblCenterName)
        Me.Controls.Add(Me.KryptonHeaderGroup1)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmResult"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.StateCommon.Back.ColorStyle = CType(22, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.StateCommon.Border.Color1 = System.Drawing.Color.Sienna
        Me.StateCommon.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.Border.Rounding = 10
        Me.StateCommon.Header.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.StateCommon.Header.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.StateCommon.Header.Back.ColorStyle = CType(17, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.StateCommon.Header.Border.Color1 = System.Drawing.Color.Maroon
        Me.StateCommon.Header.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.StateCommon.Header.Border.ColorStyle = CType(3, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.StateCommon.Header.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.Header.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Text = "Result"
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.KryptonHeaderGroup2.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup2.Panel.ResumeLayout(False)
        CType(Me.KryptonHeaderGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup2.ResumeLayout(False)
        CType(Me.KryptonHeaderGroup1.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup1.Panel.ResumeLayout(False)
        CType(Me.KryptonHeaderGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KryptonManager As ComponentFactory.Krypton.Toolkit.KryptonManager
    Friend WithEvents btnClose As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lblCanName As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblCanNameH As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblMark As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblErrors As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblExamNameH As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblResultDesc As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonHeaderGroup2 As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents lblPassMark As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblCenterName As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonHeaderGroup1 As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblYourMarkH As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblExamName As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblPassMarkH As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblDragMe As System.Windows.Forms.Label
    Friend WithEvents lblCopyrights As System.Windows.Forms.Label
End Class
