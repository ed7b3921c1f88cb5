Partial Class frmITExam
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        ' PaletteUnaswerd: its remaining Ribbon colours stay at their default (Color.Empty).
        '
        'btnNextQuestion
        '
        Me.TableLayoutMain.SetColumnSpan(Me.btnNextQuestion, 3)
        Me.btnNextQuestion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNextQuestion.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnNextQuestion.Location = New System.Drawing.Point(116, 348)
        Me.btnNextQuestion.Name = "btnNextQuestion"
        Me.btnNextQuestion.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnNextQuestion.OverrideDefault.Back.Color2 = System.Drawing.Color.Silver
        Me.btnNextQuestion.OverrideDefault.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnNextQuestion.OverrideDefault.Border.Color1 = System.Drawing.Color.Black
        Me.btnNextQuestion.OverrideDefault.Border.Color2 = System.Drawing.Color.Black
        Me.btnNextQuestion.OverrideDefault.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnNextQuestion.OverrideDefault.Border.Rounding = 4
        Me.btnNextQuestion.OverrideDefault.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNextQuestion.OverrideFocus.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
        Me.btnNextQuestion.OverrideFocus.Border.Color1 = System.Drawing.Color.Black
        Me.btnNextQuestion.OverrideFocus.Border.Color2 = System.Drawing.Color.Black
        Me.btnNextQuestion.OverrideFocus.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnNextQuestion.OverrideFocus.Border.Rounding = 4
        Me.btnNextQuestion.OverrideFocus.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnNextQuestion.OverrideFocus.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.btnNextQuestion.OverrideFocus.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNextQuestion.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.btnNextQuestion.Size = New System.Drawing.Size(103, 25)
        Me.btnNextQuestion.StateDisabled.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnNextQuestion.StateDisabled.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnNextQuestion.StateDisabled.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.ExpertSquareHighlight2
        Me.btnNextQuestion.StateDisabled.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
        Me.btnNextQuestion.StateDisabled.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnNextQuestion.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnNextQuestion.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.btnNextQuestion.StateDisabled.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.btnNextQuestion.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnNextQuestion.StateNormal.Back.Color2 = System.Drawing.Color.Silver
        Me.btnNextQuestion.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnNextQuestion.StateNormal.Border.Color1 = System.Drawing.Color.Black
        Me.btnNextQuestion.StateNormal.Border.Color2 = System.Drawing.Color.Black
        Me.btnNextQuestion.StateNormal.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear
        Me.btnNextQuestion.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnNextQuestion.StateNormal.Border.Rounding = 4
        Me.btnNextQuestion.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnNextQuestion.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNextQuestion.StateNormal.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.btnNextQuestion.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.btnNextQuestion.StatePressed.Back.Color1 = System.Drawing.Color.DarkGray
        Me.btnNextQuestion.StatePressed.Back.Color2 = System.Drawing.Color.Silver
        Me.btnNextQuestion.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnNextQuestion.StatePressed.Border.Color1 = System.Drawing.Color.Black
        Me.btnNextQuestion.StatePressed.Border.Color2 = System.Drawing.Color.Black
        Me.btnNextQuestion.StatePressed.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnNextQuestion.StatePressed.Border.Rounding = 4
        Me.btnNextQuestion.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnNextQuestion.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.btnNextQuestion.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.btnNextQuestion.StateTracking.Back.Color1 = System.Drawing.Color.Gainsboro
        Me.btnNextQuestion.StateTracking.Back.Color2 = System.Drawing.Color.Silver
        Me.btnNextQuestion.StateTracking.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnNextQuestion.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Stretch
        Me.btnNextQuestion.StateTracking.Border.Color1 = System.Drawing.Color.Black
        Me.btnNextQuestion.StateTracking.Border.Color2 = System.Drawing.Color.Black
        Me.btnNextQuestion.StateTracking.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnNextQuestion.StateTracking.Border.Rounding = 4
        Me.btnNextQuestion.StateTracking.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnNextQuestion.StateTracking.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.btnNextQuestion.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.btnNextQuestion.StateTracking.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.btnNextQuestion.StateTracking.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.btnNextQuestion.TabIndex = 12
        Me.btnNextQuestion.Text = "Next Question"
        Me.btnNextQuestion.Values.ExtraText = ""
        Me.btnNextQuestion.Values.Image = Nothing
        Me.btnNextQuestion.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnNextQuestion.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnNextQuestion.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnNextQuestion.Values.Text = "Next Question"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutMain.SetColumnSpan(Me.TableLayoutPanel1, 7)
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        ' The answer labels fill their row without a vertical margin (45,37 beside the radio at 3,40).
        Me.lblAtext.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.lblBtext.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.lblCtext.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.lblDtext.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblQuestionText, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.radQ1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblAtext, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.radQ2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblBtext, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.radQ3, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCtext, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.radQ4, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDtext, 1, 4)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 32)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(634, 310)
        Me.TableLayoutPanel1.TabIndex = 13
        '
        'lblQuestionText
        '
        Me.lblQuestionText.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblQuestionText.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblQuestionText, 2)
        Me.lblQuestionText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblQuestionText.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.lblQuestionText.Location = New System.Drawing.Point(3, 0)
        Me.lblQuestionText.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.lblQuestionText.Name = "lblQuestionText"
        Me.lblQuestionText.Padding = New System.Windows.Forms.Padding(0, 11, 0, 12)
        Me.lblQuestionText.Size = New System.Drawing.Size(628, 37)
        Me.lblQuestionText.TabIndex = 16
        Me.lblQuestionText.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PaletteAnswered
        '
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.OverrideDefault.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.OverrideDefault.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.OverrideDefault.Back.Image = Global.JalriRix.My.Resources.Resources.Answered_Icon
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.OverrideDefault.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.OverrideDefault.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.OverrideDefault.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.OverrideDefault.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.OverrideDefault.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.OverrideDefault.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.OverrideFocus.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.OverrideFocus.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.OverrideFocus.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.OverrideFocus.Back.Image = Global.JalriRix.My.Resources.Resources.Answered_Icon
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.OverrideFocus.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.OverrideFocus.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.OverrideFocus.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.OverrideFocus.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateCheckedNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateCheckedNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateCheckedNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateCheckedNormal.Back.Image = Global.JalriRix.My.Resources.Resources.Answered_Icon
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateCheckedNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateCheckedNormal.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateCheckedNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateCheckedNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateCheckedPressed.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateCheckedPressed.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateCheckedPressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateCheckedPressed.Back.Image = Global.JalriRix.My.Resources.Resources.Answered_Icon
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateCheckedPressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateCheckedPressed.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateCheckedPressed.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateCheckedPressed.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateCheckedTracking.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateCheckedTracking.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateCheckedTracking.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateCheckedTracking.Back.Image = Global.JalriRix.My.Resources.Resources.Answered_Icon
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateCheckedTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateCheckedTracking.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateCheckedTracking.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateCheckedTracking.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateNormal.Back.Image = Global.JalriRix.My.Resources.Resources.Answered_Icon
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateNormal.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateNormal.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StatePressed.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StatePressed.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StatePressed.Back.Image = Global.JalriRix.My.Resources.Resources.Answered_Icon
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StatePressed.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StatePressed.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateTracking.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateTracking.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateTracking.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateTracking.Back.Image = Global.JalriRix.My.Resources.Resources.Answered_Icon
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.Tile
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateTracking.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.PaletteAnswered.ButtonStyles.ButtonStandalone.StateTracking.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
    End Sub

End Class
