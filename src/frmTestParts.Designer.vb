<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTestParts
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTestParts))
        Me.KryptonManager = New ComponentFactory.Krypton.Toolkit.KryptonManager(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lstSelectedParts = New System.Windows.Forms.ListBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.btnClose = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnAdd = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnRemove = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnStartExam = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Exam_Exams_InfoTableAdapter = New JalriRix.dsDataQueriesTableAdapters.Exam_Exams_InfoTableAdapter
        Me.DsDataQueries = New JalriRix.dsDataQueries
        Me.ExamExamsInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ddlExams = New System.Windows.Forms.ComboBox
        Me.ddlLanguage = New System.Windows.Forms.ComboBox
        Me.ddlSelectedParts = New System.Windows.Forms.ComboBox
        CType(Me.DsDataQueries, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExamExamsInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(28, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(372, 45)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "This page aims to help the administrators to test the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "exams an" & _
            "d its parts as your needs."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(20, 124)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 13)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "Language:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(20, 98)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 13)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "Exam Name:"
        '
        'lstSelectedParts
        '
        Me.lstSelectedParts.FormattingEnabled = True
        Me.lstSelectedParts.Location = New System.Drawing.Point(95, 175)
        Me.lstSelectedParts.Name = "lstSelectedParts"
        Me.lstSelectedParts.Size = New System.Drawing.Size(243, 95)
        Me.lstSelectedParts.TabIndex = 31
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(20, 151)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(71, 13)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "Part Number:"
        '
        'btnClose
        '
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnClose.Location = New System.Drawing.Point(350, 7)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.btnClose.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.btnClose.OverrideDefault.Border.Color1 = System.Drawing.Color.Black
        Me.btnClose.OverrideDefault.Border.Color2 = System.Drawing.Color.Black
        Me.btnClose.OverrideDefault.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.btnClose.OverrideDefault.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnClose.OverrideDefault.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.btnClose.OverrideFocus.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.btnClose.OverrideFocus.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.btnClose.OverrideFocus.Border.Color1 = System.Drawing.Color.Black
        Me.btnClose.OverrideFocus.Border.Color2 = System.Drawing.Color.Black
        Me.btnClose.OverrideFocus.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.btnClose.OverrideFocus.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnClose.OverrideFocus.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.btnClose.OverrideFocus.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnClose.Size = New System.Drawing.Size(50, 25)
        Me.btnClose.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.btnClose.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.btnClose.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnClose.StateNormal.Back.Image = My.Resources.Resources.Close_1
        Me.btnClose.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.btnClose.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.btnClose.StateNormal.Border.Color1 = System.Drawing.Color.Black
        Me.btnClose.StateNormal.Border.Color2 = System.Drawing.Color.Black
        Me.btnClose.StateNormal.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.btnClose.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnClose.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnClose.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnClose.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnClose.StatePressed.Back.Image = My.Resources.Resources.Close_1
        Me.btnClose.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.btnClose.StatePressed.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnClose.StatePressed.Border.Rounding = 5
        Me.btnClose.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnClose.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnClose.StateTracking.Back.Image = My.Resources.Resources.Close_2
        Me.btnClose.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.btnClose.StateTracking.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnClose.StateTracking.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnClose.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnClose.StateTracking.Content.ShortText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.btnClose.StateTracking.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnClose.TabIndex = 38
        Me.btnClose.Text = "Close"
        Me.btnClose.Values.ExtraText = Nothing
        Me.btnClose.Values.Image = Nothing
        Me.btnClose.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnClose.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnClose.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnClose.Values.Text = "Close"
        '
        'btnAdd
        '
        Me.btnAdd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnAdd.Location = New System.Drawing.Point(350, 151)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.btnAdd.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.btnAdd.OverrideDefault.Border.Color1 = System.Drawing.Color.Black
        Me.btnAdd.OverrideDefault.Border.Color2 = System.Drawing.Color.Black
        Me.btnAdd.OverrideDefault.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.btnAdd.OverrideDefault.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnAdd.OverrideDefault.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.btnAdd.OverrideFocus.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.btnAdd.OverrideFocus.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.btnAdd.OverrideFocus.Border.Color1 = System.Drawing.Color.Black
        Me.btnAdd.OverrideFocus.Border.Color2 = System.Drawing.Color.Black
        Me.btnAdd.OverrideFocus.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.btnAdd.OverrideFocus.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnAdd.OverrideFocus.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.btnAdd.OverrideFocus.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnAdd.Size = New System.Drawing.Size(60, 20)
        Me.btnAdd.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.btnAdd.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.btnAdd.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnAdd.StateNormal.Back.Image = My.Resources.Resources.Add1
        Me.btnAdd.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.btnAdd.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.btnAdd.StateNormal.Border.Color1 = System.Drawing.Color.Black
        Me.btnAdd.StateNormal.Border.Color2 = System.Drawing.Color.Black
        Me.btnAdd.StateNormal.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.btnAdd.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnAdd.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnAdd.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnAdd.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnAdd.StatePressed.Back.Image = My.Resources.Resources.Add1
        Me.btnAdd.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.btnAdd.StatePressed.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnAdd.StatePressed.Border.Rounding = 5
        Me.btnAdd.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnAdd.StatePressed.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnAdd.StateTracking.Back.Image = My.Resources.Resources.Add2
        Me.btnAdd.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.btnAdd.StateTracking.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnAdd.StateTracking.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnAdd.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnAdd.StateTracking.Content.ShortText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.btnAdd.StateTracking.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnAdd.TabIndex = 39
        Me.btnAdd.Text = "     Add"
        Me.btnAdd.Values.ExtraText = Nothing
        Me.btnAdd.Values.Image = Nothing
        Me.btnAdd.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnAdd.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnAdd.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnAdd.Values.Text = "     Add"
        '
        'btnRemove
        '
        Me.btnRemove.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRemove.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnRemove.Location = New System.Drawing.Point(351, 250)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.btnRemove.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.btnRemove.OverrideDefault.Border.Color1 = System.Drawing.Color.Black
        Me.btnRemove.OverrideDefault.Border.Color2 = System.Drawing.Color.Black
        Me.btnRemove.OverrideDefault.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.btnRemove.OverrideDefault.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnRemove.OverrideDefault.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.btnRemove.OverrideFocus.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.btnRemove.OverrideFocus.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.btnRemove.OverrideFocus.Border.Color1 = System.Drawing.Color.Black
        Me.btnRemove.OverrideFocus.Border.Color2 = System.Drawing.Color.Black
        Me.btnRemove.OverrideFocus.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.btnRemove.OverrideFocus.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnRemove.OverrideFocus.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.btnRemove.OverrideFocus.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnRemove.Size = New System.Drawing.Size(60, 20)
        Me.btnRemove.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.btnRemove.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.btnRemove.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnRemove.StateNormal.Back.Image = My.Resources.Resources.Remove1
        Me.btnRemove.StateNormal.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Local
        Me.btnRemove.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.btnRemove.StateNormal.Border.Color1 = System.Drawing.Color.Black
        Me.btnRemove.StateNormal.Border.Color2 = System.Drawing.Color.Black
        Me.btnRemove.StateNormal.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.btnRemove.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnRemove.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnRemove.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnRemove.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnRemove.StatePressed.Back.Image = My.Resources.Resources.Remove1
        Me.btnRemove.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.btnRemove.StatePressed.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnRemove.StatePressed.Border.Rounding = 5
        Me.btnRemove.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnRemove.StatePressed.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnRemove.StateTracking.Back.Image = My.Resources.Resources.Remove2
        Me.btnRemove.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.btnRemove.StateTracking.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnRemove.StateTracking.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.btnRemove.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnRemove.StateTracking.Content.ShortText.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
        Me.btnRemove.StateTracking.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnRemove.TabIndex = 40
        Me.btnRemove.Text = "Remove"
        Me.btnRemove.Values.ExtraText = Nothing
        Me.btnRemove.Values.Image = Nothing
        Me.btnRemove.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnRemove.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnRemove.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnRemove.Values.Text = "Remove"
        '
        'btnStartExam
        '
        Me.btnStartExam.AccessibleDescription = "Custom"
        Me.btnStartExam.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnStartExam.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnStartExam.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnStartExam.Location = New System.Drawing.Point(249, 296)
        Me.btnStartExam.Name = "btnStartExam"
        Me.btnStartExam.Size = New System.Drawing.Size(90, 25)
        Me.btnStartExam.TabIndex = 41
        Me.btnStartExam.Text = "Start Exam"
        Me.btnStartExam.Values.ExtraText = ""
        Me.btnStartExam.Values.Image = Nothing
        Me.btnStartExam.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnStartExam.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnStartExam.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnStartExam.Values.Text = "Start Exam"
        '
        'Exam_Exams_InfoTableAdapter
        '
        Me.Exam_Exams_InfoTableAdapter.ClearBeforeFill = True
        '
        'DsDataQueries
        '
        Me.DsDataQueries.DataSetName = "dsDataQueries"
        Me.DsDataQueries.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ExamExamsInfoBindingSource
        '
        Me.ExamExamsInfoBindingSource.DataMember = "Exam_Exams_Info"
        Me.ExamExamsInfoBindingSource.DataSource = Me.DsDataQueries
        '
        'ddlExams
        '
        Me.ddlExams.DataSource = Me.ExamExamsInfoBindingSource
        Me.ddlExams.DisplayMember = "exam_english_name"
        Me.ddlExams.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlExams.FormattingEnabled = True
        Me.ddlExams.Location = New System.Drawing.Point(95, 95)
        Me.ddlExams.Name = "ddlExams"
        Me.ddlExams.Size = New System.Drawing.Size(243, 21)
        Me.ddlExams.TabIndex = 44
        Me.ddlExams.ValueMember = "exam_id"
        '
        'ddlLanguage
        '
        Me.ddlLanguage.DisplayMember = "part_id"
        Me.ddlLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlLanguage.FormattingEnabled = True
        Me.ddlLanguage.Items.AddRange(New Object() {"Arabic", "English"})
        Me.ddlLanguage.Location = New System.Drawing.Point(96, 121)
        Me.ddlLanguage.Name = "ddlLanguage"
        Me.ddlLanguage.Size = New System.Drawing.Size(243, 21)
        Me.ddlLanguage.TabIndex = 43
        Me.ddlLanguage.ValueMember = "part_id"
        '
        'ddlSelectedParts
        '
        Me.ddlSelectedParts.DisplayMember = "part_id"
        Me.ddlSelectedParts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlSelectedParts.FormattingEnabled = True
        Me.ddlSelectedParts.Location = New System.Drawing.Point(96, 148)
        Me.ddlSelectedParts.Name = "ddlSelectedParts"
        Me.ddlSelectedParts.Size = New System.Drawing.Size(243, 21)
        Me.ddlSelectedParts.TabIndex = 42
        Me.ddlSelectedParts.ValueMember = "part_id"
        '
        'frmTestParts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.Admin_Tested_Form
        Me.ClientSize = New System.Drawing.Size(419, 345)
        Me.ControlBox = False
        Me.Controls.Add(Me.ddlExams)
        Me.Controls.Add(Me.ddlLanguage)
        Me.Controls.Add(Me.ddlSelectedParts)
        Me.Controls.Add(Me.btnStartExam)
        Me.Controls.Add(Me.btnRemove)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lstSelectedParts)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmTestParts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.RoundedVertical
        Me.StateCommon.Border.Color1 = System.Drawing.Color.Sienna
        Me.StateCommon.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.Border.Rounding = 10
        Me.StateCommon.Header.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.StateCommon.Header.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.StateCommon.Header.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.SolidHorizontal
        Me.StateCommon.Header.Border.Color1 = System.Drawing.Color.Maroon
        Me.StateCommon.Header.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.StateCommon.Header.Border.ColorStyle = CType(3, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.StateCommon.Header.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.Header.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Text = "Test Parts"
        CType(Me.DsDataQueries, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExamExamsInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KryptonManager As ComponentFactory.Krypton.Toolkit.KryptonManager
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lstSelectedParts As System.Windows.Forms.ListBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Private WithEvents btnClose As ComponentFactory.Krypton.Toolkit.KryptonButton
    Private WithEvents btnAdd As ComponentFactory.Krypton.Toolkit.KryptonButton
    Private WithEvents btnRemove As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnStartExam As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Exam_Exams_InfoTableAdapter As JalriRix.dsDataQueriesTableAdapters.Exam_Exams_InfoTableAdapter
    Friend WithEvents DsDataQueries As JalriRix.dsDataQueries
    Friend WithEvents ExamExamsInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ddlExams As System.Windows.Forms.ComboBox
    Friend WithEvents ddlLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents ddlSelectedParts As System.Windows.Forms.ComboBox
End Class
