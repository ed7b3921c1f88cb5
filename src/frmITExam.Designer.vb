Partial Class frmITExam
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.KryptonPanel = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonManager = New ComponentFactory.Krypton.Toolkit.KryptonManager(Me.components)
        Me.btnSaveAnswer = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.radQ1 = New System.Windows.Forms.RadioButton
        Me.radQ2 = New System.Windows.Forms.RadioButton
        Me.radQ3 = New System.Windows.Forms.RadioButton
        Me.radQ4 = New System.Windows.Forms.RadioButton
        Me.lblAtext = New System.Windows.Forms.Label
        Me.lblBtext = New System.Windows.Forms.Label
        Me.lblCtext = New System.Windows.Forms.Label
        Me.lblDtext = New System.Windows.Forms.Label
        Me.lblQuestion = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lblQuestionNo = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.PaletteUnaswerd = New ComponentFactory.Krypton.Toolkit.KryptonPalette(Me.components)
        Me.btnNextQuestion = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.lblQuestionText = New System.Windows.Forms.Label
        Me.PaletteAnswered = New ComponentFactory.Krypton.Toolkit.KryptonPalette(Me.components)
        Me.PaletteFlag = New ComponentFactory.Krypton.Toolkit.KryptonPalette(Me.components)
        Me.picFlag = New System.Windows.Forms.PictureBox
        Me.pnlButtons = New System.Windows.Forms.Panel
        Me.btnFinishExam = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.TableLayoutButtons = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutLegend = New System.Windows.Forms.TableLayoutPanel
        Me.lblUnanswered = New System.Windows.Forms.Label
        Me.lblFlags = New System.Windows.Forms.Label
        Me.lblAnswered = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.TableLayoutCopyrights = New System.Windows.Forms.TableLayoutPanel
        Me.lblCopyrights = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TableLayoutInfo = New System.Windows.Forms.TableLayoutPanel
        Me.lblCanNameH = New System.Windows.Forms.Label
        Me.lblTime = New System.Windows.Forms.Label
        Me.lblCanName = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lblTimeH = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.tmrWarning = New System.Windows.Forms.Timer(Me.components)
        Me.timExamTimer = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutMain = New System.Windows.Forms.TableLayoutPanel
        Me.btnFlag = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.lblErrors = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        CType(Me.KryptonPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.picFlag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlButtons.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TableLayoutLegend.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TableLayoutCopyrights.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutInfo.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'KryptonPanel
        '
        Me.KryptonPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel.Name = "KryptonPanel"
        Me.KryptonPanel.Size = New System.Drawing.Size(292, 266)
        Me.KryptonPanel.TabIndex = 0
        '
        'btnSaveAnswer
        '
        Me.TableLayoutMain.SetColumnSpan(Me.btnSaveAnswer, 2)
        Me.btnSaveAnswer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSaveAnswer.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnSaveAnswer.Location = New System.Drawing.Point(3, 348)
        Me.btnSaveAnswer.Name = "btnSaveAnswer"
        Me.btnSaveAnswer.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSaveAnswer.OverrideDefault.Back.Color2 = System.Drawing.Color.Silver
        Me.btnSaveAnswer.OverrideDefault.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnSaveAnswer.OverrideDefault.Border.Color1 = System.Drawing.Color.Black
        Me.btnSaveAnswer.OverrideDefault.Border.Color2 = System.Drawing.Color.Black
        Me.btnSaveAnswer.OverrideDefault.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnSaveAnswer.OverrideDefault.Border.Rounding = 4
        Me.btnSaveAnswer.OverrideDefault.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveAnswer.OverrideFocus.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
        Me.btnSaveAnswer.OverrideFocus.Border.Color1 = System.Drawing.Color.Black
        Me.btnSaveAnswer.OverrideFocus.Border.Color2 = System.Drawing.Color.Black
        Me.btnSaveAnswer.OverrideFocus.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnSaveAnswer.OverrideFocus.Border.Rounding = 4
        Me.btnSaveAnswer.OverrideFocus.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnSaveAnswer.OverrideFocus.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.btnSaveAnswer.OverrideFocus.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveAnswer.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.btnSaveAnswer.Size = New System.Drawing.Size(96, 25)
        Me.btnSaveAnswer.StateDisabled.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSaveAnswer.StateDisabled.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSaveAnswer.StateDisabled.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.ExpertSquareHighlight2
        Me.btnSaveAnswer.StateDisabled.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
        Me.btnSaveAnswer.StateDisabled.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnSaveAnswer.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnSaveAnswer.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.btnSaveAnswer.StateDisabled.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.btnSaveAnswer.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnSaveAnswer.StateNormal.Back.Color2 = System.Drawing.Color.Silver
        Me.btnSaveAnswer.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnSaveAnswer.StateNormal.Border.Color1 = System.Drawing.Color.Black
        Me.btnSaveAnswer.StateNormal.Border.Color2 = System.Drawing.Color.Black
        Me.btnSaveAnswer.StateNormal.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
        Me.btnSaveAnswer.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnSaveAnswer.StateNormal.Border.Rounding = 4
        Me.btnSaveAnswer.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnSaveAnswer.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveAnswer.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.btnSaveAnswer.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.btnSaveAnswer.StatePressed.Back.Color1 = System.Drawing.Color.DarkGray
        Me.btnSaveAnswer.StatePressed.Back.Color2 = System.Drawing.Color.Silver
        Me.btnSaveAnswer.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnSaveAnswer.StatePressed.Border.Color1 = System.Drawing.Color.Black
        Me.btnSaveAnswer.StatePressed.Border.Color2 = System.Drawing.Color.Black
        Me.btnSaveAnswer.StatePressed.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnSaveAnswer.StatePressed.Border.Rounding = 4
        Me.btnSaveAnswer.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnSaveAnswer.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.btnSaveAnswer.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.btnSaveAnswer.StateTracking.Back.Color1 = System.Drawing.Color.Gainsboro
        Me.btnSaveAnswer.StateTracking.Back.Color2 = System.Drawing.Color.Silver
        Me.btnSaveAnswer.StateTracking.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnSaveAnswer.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
        Me.btnSaveAnswer.StateTracking.Border.Color1 = System.Drawing.Color.Black
        Me.btnSaveAnswer.StateTracking.Border.Color2 = System.Drawing.Color.Black
        Me.btnSaveAnswer.StateTracking.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnSaveAnswer.StateTracking.Border.Rounding = 4
        Me.btnSaveAnswer.StateTracking.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnSaveAnswer.StateTracking.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.btnSaveAnswer.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.btnSaveAnswer.StateTracking.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.btnSaveAnswer.StateTracking.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.btnSaveAnswer.TabIndex = 11
        Me.btnSaveAnswer.Text = "Save Answer"
        Me.btnSaveAnswer.Values.ExtraText = ""
        Me.btnSaveAnswer.Values.Image = Nothing
        Me.btnSaveAnswer.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnSaveAnswer.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnSaveAnswer.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnSaveAnswer.Values.Text = "Save Answer"
        '
        'radQ1
        '
        Me.radQ1.AutoSize = True
        Me.radQ1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radQ1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.radQ1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.radQ1.Location = New System.Drawing.Point(3, 40)
        Me.radQ1.Name = "radQ1"
        Me.radQ1.Size = New System.Drawing.Size(36, 17)
        Me.radQ1.TabIndex = 17
        Me.radQ1.TabStop = True
        Me.radQ1.Text = "a. "
        Me.radQ1.UseVisualStyleBackColor = True
        '
        'radQ2
        '
        Me.radQ2.AutoSize = True
        Me.radQ2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radQ2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.radQ2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.radQ2.Location = New System.Drawing.Point(3, 63)
        Me.radQ2.Name = "radQ2"
        Me.radQ2.Size = New System.Drawing.Size(36, 17)
        Me.radQ2.TabIndex = 18
        Me.radQ2.TabStop = True
        Me.radQ2.Text = "b. "
        Me.radQ2.UseVisualStyleBackColor = True
        '
        'radQ3
        '
        Me.radQ3.AutoSize = True
        Me.radQ3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radQ3.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.radQ3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.radQ3.Location = New System.Drawing.Point(3, 86)
        Me.radQ3.Name = "radQ3"
        Me.radQ3.Size = New System.Drawing.Size(36, 17)
        Me.radQ3.TabIndex = 19
        Me.radQ3.TabStop = True
        Me.radQ3.Text = "c. "
        Me.radQ3.UseVisualStyleBackColor = True
        '
        'radQ4
        '
        Me.radQ4.AutoSize = True
        Me.radQ4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radQ4.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.radQ4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.radQ4.Location = New System.Drawing.Point(3, 109)
        Me.radQ4.Name = "radQ4"
        Me.radQ4.Size = New System.Drawing.Size(34, 17)
        Me.radQ4.TabIndex = 20
        Me.radQ4.TabStop = True
        Me.radQ4.Text = "d."
        Me.radQ4.UseVisualStyleBackColor = True
        '
        'lblAtext
        '
        Me.lblAtext.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblAtext.AutoSize = True
        Me.lblAtext.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblAtext.Location = New System.Drawing.Point(45, 37)
        Me.lblAtext.Name = "lblAtext"
        Me.lblAtext.Padding = New System.Windows.Forms.Padding(0, 4, 0, 5)
        Me.lblAtext.Size = New System.Drawing.Size(586, 23)
        Me.lblAtext.TabIndex = 21
        '
        'lblBtext
        '
        Me.lblBtext.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblBtext.AutoSize = True
        Me.lblBtext.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblBtext.Location = New System.Drawing.Point(45, 60)
        Me.lblBtext.Name = "lblBtext"
        Me.lblBtext.Padding = New System.Windows.Forms.Padding(0, 4, 0, 5)
        Me.lblBtext.Size = New System.Drawing.Size(586, 23)
        Me.lblBtext.TabIndex = 22
        Me.lblBtext.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCtext
        '
        Me.lblCtext.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblCtext.AutoSize = True
        Me.lblCtext.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblCtext.Location = New System.Drawing.Point(45, 83)
        Me.lblCtext.Name = "lblCtext"
        Me.lblCtext.Padding = New System.Windows.Forms.Padding(0, 4, 0, 5)
        Me.lblCtext.Size = New System.Drawing.Size(586, 23)
        Me.lblCtext.TabIndex = 23
        Me.lblCtext.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDtext
        '
        Me.lblDtext.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblDtext.AutoSize = True
        Me.lblDtext.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblDtext.Location = New System.Drawing.Point(45, 106)
        Me.lblDtext.Name = "lblDtext"
        Me.lblDtext.Padding = New System.Windows.Forms.Padding(0, 4, 0, 5)
        Me.lblDtext.Size = New System.Drawing.Size(586, 23)
        Me.lblDtext.TabIndex = 24
        Me.lblDtext.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQuestion
        '
        Me.lblQuestion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblQuestion.AutoSize = False
        Me.lblQuestion.Location = New System.Drawing.Point(0, 0)
        Me.lblQuestion.Margin = New System.Windows.Forms.Padding(0)
        Me.lblQuestion.Name = "lblQuestion"
        Me.lblQuestion.Size = New System.Drawing.Size(78, 29)
        Me.lblQuestion.StateNormal.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.lblQuestion.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblQuestion.TabIndex = 25
        Me.lblQuestion.Text = "Question:"
        Me.lblQuestion.Values.ExtraText = ""
        Me.lblQuestion.Values.Image = Nothing
        Me.lblQuestion.Values.Text = "Question:"
        '
        'lblQuestionNo
        '
        Me.lblQuestionNo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblQuestionNo.AutoSize = False
        Me.lblQuestionNo.Location = New System.Drawing.Point(81, 3)
        Me.lblQuestionNo.Name = "lblQuestionNo"
        Me.lblQuestionNo.Size = New System.Drawing.Size(29, 23)
        Me.lblQuestionNo.StateNormal.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.lblQuestionNo.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblQuestionNo.TabIndex = 26
        Me.lblQuestionNo.Text = "44"
        Me.lblQuestionNo.Values.ExtraText = ""
        Me.lblQuestionNo.Values.Image = Nothing
        Me.lblQuestionNo.Values.Text = "44"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel3.AutoSize = False
        Me.KryptonLabel3.Location = New System.Drawing.Point(116, 3)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Orientation = ComponentFactory.Krypton.Toolkit.VisualOrientation.Right
        Me.KryptonLabel3.Size = New System.Drawing.Size(17, 23)
        Me.KryptonLabel3.StateNormal.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.KryptonLabel3.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.KryptonLabel3.TabIndex = 27
        Me.KryptonLabel3.Text = "....."
        Me.KryptonLabel3.Values.ExtraText = ""
        Me.KryptonLabel3.Values.Image = Nothing
        Me.KryptonLabel3.Values.Text = "....."
        '
        'PaletteUnaswerd
        '
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.OverrideDefault.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.OverrideDefault.Back.Image = Global.JalriRix.My.Resources.Resources.Un_Answered_Icon
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.OverrideDefault.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.OverrideDefault.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.OverrideDefault.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.OverrideDefault.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.OverrideDefault.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.OverrideDefault.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.OverrideFocus.Back.Color1 = System.Drawing.Color.Silver
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.OverrideFocus.Back.Color2 = System.Drawing.Color.Silver
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.OverrideFocus.Back.Image = Global.JalriRix.My.Resources.Resources.Un_Answered_Icon
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.OverrideFocus.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.OverrideFocus.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.OverrideFocus.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.OverrideFocus.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StateCheckedNormal.Back.Color1 = System.Drawing.Color.Silver
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StateCheckedNormal.Back.Color2 = System.Drawing.Color.Silver
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StateCheckedNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StateCheckedNormal.Back.Image = Global.JalriRix.My.Resources.Resources.Un_Answered_Icon
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StateCheckedNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StateCheckedNormal.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StateCheckedNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StateCheckedNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StateCheckedPressed.Back.Color1 = System.Drawing.Color.Silver
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StateCheckedPressed.Back.Color2 = System.Drawing.Color.Silver
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StateCheckedPressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StateCheckedPressed.Back.Image = Global.JalriRix.My.Resources.Resources.Un_Answered_Icon
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StateCheckedPressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StateCheckedPressed.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StateCheckedPressed.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StateCheckedTracking.Back.Image = Global.JalriRix.My.Resources.Resources.Un_Answered_Icon
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StateCheckedTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StateNormal.Back.Image = Global.JalriRix.My.Resources.Resources.Un_Answered_Icon
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StateNormal.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StatePressed.Back.Image = Global.JalriRix.My.Resources.Resources.Un_Answered_Icon
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StatePressed.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StatePressed.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StateTracking.Back.Image = Global.JalriRix.My.Resources.Resources.Un_Answered_Icon
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StateTracking.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.PaletteUnaswerd.ButtonStyles.ButtonStandalone.StateTracking.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PaletteUnaswerd.GridStyles.GridCommon.StateCommon.BackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.PaletteUnaswerd.GridStyles.GridCustom1.StateCommon.BackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.PaletteUnaswerd.GridStyles.GridList.StateCommon.BackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.PaletteUnaswerd.GridStyles.GridSheet.StateCommon.BackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.PaletteUnaswerd.Ribbon.RibbonAppButton.StateCommon.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonAppButton.StateCommon.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonAppButton.StateCommon.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonAppButton.StateCommon.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonAppButton.StateCommon.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonAppButton.StateNormal.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonAppButton.StateNormal.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonAppButton.StateNormal.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonAppButton.StateNormal.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonAppButton.StateNormal.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonAppButton.StatePressed.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonAppButton.StatePressed.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonAppButton.StatePressed.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonAppButton.StatePressed.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonAppButton.StatePressed.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonAppButton.StateTracking.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonAppButton.StateTracking.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonAppButton.StateTracking.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonAppButton.StateTracking.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonAppButton.StateTracking.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonAppMenuDocs.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonAppMenuDocs.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonAppMenuDocs.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonAppMenuDocs.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonAppMenuDocs.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonAppMenuDocsEntry.TextColor = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonAppMenuDocsTitle.TextColor = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonAppMenuInner.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonAppMenuInner.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonAppMenuInner.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonAppMenuInner.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonAppMenuInner.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonAppMenuOuter.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonAppMenuOuter.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonAppMenuOuter.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonAppMenuOuter.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonAppMenuOuter.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGalleryBack.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGalleryBack.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGalleryBack.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGalleryBack.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGalleryBack.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGalleryBorder.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGalleryBorder.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGalleryBorder.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGalleryBorder.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGalleryBorder.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGeneral.DisabledDark = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGeneral.DisabledLight = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGeneral.GroupDialogDark = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGeneral.GroupDialogLight = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGeneral.GroupSeparatorDark = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGeneral.GroupSeparatorLight = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGeneral.MinimizeBarDarkColor = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGeneral.MinimizeBarLightColor = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGeneral.QATButtonDarkColor = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGeneral.QATButtonLightColor = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGeneral.TabSeparatorColor = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGeneral.TabSeparatorContextColor = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupArea.StateCheckedNormal.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupArea.StateCheckedNormal.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupArea.StateCheckedNormal.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupArea.StateCheckedNormal.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupArea.StateCheckedNormal.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupArea.StateCommon.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupArea.StateCommon.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupArea.StateCommon.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupArea.StateCommon.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupArea.StateCommon.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupArea.StateContextCheckedNormal.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupArea.StateContextCheckedNormal.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupArea.StateContextCheckedNormal.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupArea.StateContextCheckedNormal.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupArea.StateContextCheckedNormal.BackColor5 = System.Drawing.Color.Empty
        DirectCast(Me.PaletteUnaswerd.Ribbon.RibbonGroupButtonText, ComponentFactory.Krypton.Toolkit.KryptonPaletteRibbonGroupBaseText).StateCommon.TextColor = System.Drawing.Color.Empty
        DirectCast(Me.PaletteUnaswerd.Ribbon.RibbonGroupButtonText, ComponentFactory.Krypton.Toolkit.KryptonPaletteRibbonGroupBaseText).StateDisabled.TextColor = System.Drawing.Color.Empty
        DirectCast(Me.PaletteUnaswerd.Ribbon.RibbonGroupButtonText, ComponentFactory.Krypton.Toolkit.KryptonPaletteRibbonGroupBaseText).StateNormal.TextColor = System.Drawing.Color.Empty
        DirectCast(Me.PaletteUnaswerd.Ribbon.RibbonGroupCheckBoxText, ComponentFactory.Krypton.Toolkit.KryptonPaletteRibbonGroupBaseText).StateCommon.TextColor = System.Drawing.Color.Empty
        DirectCast(Me.PaletteUnaswerd.Ribbon.RibbonGroupCheckBoxText, ComponentFactory.Krypton.Toolkit.KryptonPaletteRibbonGroupBaseText).StateDisabled.TextColor = System.Drawing.Color.Empty
        DirectCast(Me.PaletteUnaswerd.Ribbon.RibbonGroupCheckBoxText, ComponentFactory.Krypton.Toolkit.KryptonPaletteRibbonGroupBaseText).StateNormal.TextColor = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBack.StateCommon.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBack.StateCommon.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBack.StateCommon.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBack.StateCommon.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBack.StateCommon.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBack.StateContextNormal.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBack.StateContextNormal.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBack.StateContextNormal.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBack.StateContextNormal.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBack.StateContextNormal.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBack.StateContextTracking.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBack.StateContextTracking.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBack.StateContextTracking.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBack.StateContextTracking.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBack.StateContextTracking.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBack.StateNormal.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBack.StateNormal.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBack.StateNormal.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBack.StateNormal.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBack.StateNormal.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBack.StateTracking.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBack.StateTracking.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBack.StateTracking.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBack.StateTracking.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBack.StateTracking.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBorder.StateCommon.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBorder.StateCommon.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBorder.StateCommon.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBorder.StateCommon.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBorder.StateCommon.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBorder.StateContextNormal.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBorder.StateContextNormal.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBorder.StateContextNormal.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBorder.StateContextNormal.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBorder.StateContextNormal.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBorder.StateContextTracking.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBorder.StateContextTracking.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBorder.StateContextTracking.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBorder.StateContextTracking.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBorder.StateContextTracking.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBorder.StateNormal.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBorder.StateNormal.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBorder.StateNormal.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBorder.StateNormal.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBorder.StateNormal.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBorder.StateTracking.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBorder.StateTracking.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBorder.StateTracking.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBorder.StateTracking.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedBorder.StateTracking.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBack.StateCommon.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBack.StateCommon.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBack.StateCommon.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBack.StateCommon.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBack.StateCommon.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBack.StateContextNormal.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBack.StateContextNormal.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBack.StateContextNormal.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBack.StateContextNormal.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBack.StateContextNormal.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBack.StateContextTracking.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBack.StateContextTracking.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBack.StateContextTracking.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBack.StateContextTracking.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBack.StateContextTracking.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBack.StateNormal.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBack.StateNormal.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBack.StateNormal.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBack.StateNormal.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBack.StateNormal.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBack.StateTracking.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBack.StateTracking.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBack.StateTracking.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBack.StateTracking.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBack.StateTracking.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBorder.StateCommon.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBorder.StateCommon.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBorder.StateCommon.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBorder.StateCommon.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBorder.StateCommon.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBorder.StateContextNormal.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBorder.StateContextNormal.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBorder.StateContextNormal.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBorder.StateContextNormal.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBorder.StateContextNormal.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBorder.StateContextTracking.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBorder.StateContextTracking.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBorder.StateContextTracking.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBorder.StateContextTracking.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBorder.StateContextTracking.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBorder.StateNormal.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBorder.StateNormal.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBorder.StateNormal.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBorder.StateNormal.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBorder.StateNormal.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBorder.StateTracking.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBorder.StateTracking.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBorder.StateTracking.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBorder.StateTracking.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedFrameBorder.StateTracking.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedText.StateCommon.TextColor = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedText.StateContextNormal.TextColor = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedText.StateContextTracking.TextColor = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedText.StateNormal.TextColor = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupCollapsedText.StateTracking.TextColor = System.Drawing.Color.Empty
        DirectCast(Me.PaletteUnaswerd.Ribbon.RibbonGroupLabelText, ComponentFactory.Krypton.Toolkit.KryptonPaletteRibbonGroupBaseText).StateCommon.TextColor = System.Drawing.Color.Empty
        DirectCast(Me.PaletteUnaswerd.Ribbon.RibbonGroupLabelText, ComponentFactory.Krypton.Toolkit.KryptonPaletteRibbonGroupBaseText).StateDisabled.TextColor = System.Drawing.Color.Empty
        DirectCast(Me.PaletteUnaswerd.Ribbon.RibbonGroupLabelText, ComponentFactory.Krypton.Toolkit.KryptonPaletteRibbonGroupBaseText).StateNormal.TextColor = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupNormalBorder.StateCommon.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupNormalBorder.StateCommon.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupNormalBorder.StateCommon.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupNormalBorder.StateCommon.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupNormalBorder.StateCommon.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupNormalBorder.StateContextNormal.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupNormalBorder.StateContextNormal.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupNormalBorder.StateContextNormal.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupNormalBorder.StateContextNormal.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupNormalBorder.StateContextNormal.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupNormalBorder.StateContextTracking.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupNormalBorder.StateContextTracking.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupNormalBorder.StateContextTracking.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupNormalBorder.StateContextTracking.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupNormalBorder.StateContextTracking.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupNormalBorder.StateNormal.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupNormalBorder.StateNormal.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupNormalBorder.StateNormal.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupNormalBorder.StateNormal.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupNormalBorder.StateNormal.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupNormalBorder.StateTracking.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupNormalBorder.StateTracking.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupNormalBorder.StateTracking.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupNormalBorder.StateTracking.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupNormalBorder.StateTracking.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupNormalTitle.StateCommon.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteUnaswerd.Ribbon.RibbonGroupNormalTitle.StateCommon.BackColor2 = System.Drawing.Color.Empty
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub

End Class
