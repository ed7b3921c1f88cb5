Partial Class frmITExam
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(frmITExam))
        Me.PaletteFlag.Ribbon.RibbonTab.StateNormal.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteFlag.Ribbon.RibbonTab.StateNormal.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteFlag.Ribbon.RibbonTab.StateNormal.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteFlag.Ribbon.RibbonTab.StateNormal.TextColor = System.Drawing.Color.Empty
        Me.PaletteFlag.Ribbon.RibbonTab.StateTracking.BackColor1 = System.Drawing.Color.Empty
        Me.PaletteFlag.Ribbon.RibbonTab.StateTracking.BackColor2 = System.Drawing.Color.Empty
        Me.PaletteFlag.Ribbon.RibbonTab.StateTracking.BackColor3 = System.Drawing.Color.Empty
        Me.PaletteFlag.Ribbon.RibbonTab.StateTracking.BackColor4 = System.Drawing.Color.Empty
        Me.PaletteFlag.Ribbon.RibbonTab.StateTracking.BackColor5 = System.Drawing.Color.Empty
        Me.PaletteFlag.Ribbon.RibbonTab.StateTracking.TextColor = System.Drawing.Color.Empty
        Me.picFlag.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.picFlag.BackColor = System.Drawing.Color.Transparent
        Me.picFlag.Image = Global.JalriRix.My.Resources.Resources.Set_Flag_Icon
        Me.picFlag.Location = New System.Drawing.Point(139, 3)
        Me.picFlag.Name = "picFlag"
        Me.picFlag.Size = New System.Drawing.Size(31, 23)
        Me.picFlag.TabIndex = 28
        Me.picFlag.TabStop = False
        '
        'pnlButtons
        '
        Me.pnlButtons.BackgroundImage = Global.JalriRix.My.Resources.Resources.Questions_BG_Line
        Me.pnlButtons.Controls.Add(Me.btnFinishExam)
        Me.pnlButtons.Controls.Add(Me.Panel3)
        Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlButtons.Location = New System.Drawing.Point(661, 89)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(133, 438)
        Me.pnlButtons.TabIndex = 3
        '
        'btnFinishExam
        '
        Me.btnFinishExam.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnFinishExam.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnFinishExam.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnFinishExam.Location = New System.Drawing.Point(15, 405)
        Me.btnFinishExam.Name = "btnFinishExam"
        Me.btnFinishExam.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnFinishExam.OverrideDefault.Back.Color2 = System.Drawing.Color.Silver
        Me.btnFinishExam.OverrideDefault.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnFinishExam.OverrideDefault.Back.Image = Global.JalriRix.My.Resources.Resources.ITFinish_Exam_2
        Me.btnFinishExam.OverrideDefault.Border.Color1 = System.Drawing.Color.Black
        Me.btnFinishExam.OverrideDefault.Border.Color2 = System.Drawing.Color.Black
        Me.btnFinishExam.OverrideDefault.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnFinishExam.OverrideDefault.Border.Rounding = 4
        Me.btnFinishExam.OverrideDefault.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFinishExam.OverrideFocus.Back.Image = Global.JalriRix.My.Resources.Resources.ITFinish_Exam_2
        Me.btnFinishExam.OverrideFocus.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopLeft
        Me.btnFinishExam.OverrideFocus.Border.Color1 = System.Drawing.Color.Black
        Me.btnFinishExam.OverrideFocus.Border.Color2 = System.Drawing.Color.Black
        Me.btnFinishExam.OverrideFocus.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnFinishExam.OverrideFocus.Border.Rounding = 4
        Me.btnFinishExam.OverrideFocus.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnFinishExam.OverrideFocus.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.btnFinishExam.OverrideFocus.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFinishExam.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Silver
        Me.btnFinishExam.Size = New System.Drawing.Size(103, 25)
        Me.btnFinishExam.StateDisabled.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnFinishExam.StateDisabled.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnFinishExam.StateDisabled.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.GlassNormalFull
        Me.btnFinishExam.StateDisabled.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.LinearShadow
        Me.btnFinishExam.StateDisabled.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnFinishExam.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnFinishExam.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.btnFinishExam.StateDisabled.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.btnFinishExam.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnFinishExam.StateNormal.Back.Color2 = System.Drawing.Color.Silver
        Me.btnFinishExam.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnFinishExam.StateNormal.Back.Image = Global.JalriRix.My.Resources.Resources.ITFinish_Exam_2
        Me.btnFinishExam.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopLeft
        Me.btnFinishExam.StateNormal.Border.Color1 = System.Drawing.Color.Black
        Me.btnFinishExam.StateNormal.Border.Color2 = System.Drawing.Color.Black
        Me.btnFinishExam.StateNormal.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.LinearShadow
        Me.btnFinishExam.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnFinishExam.StateNormal.Border.Rounding = 4
        Me.btnFinishExam.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnFinishExam.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFinishExam.StatePressed.Back.Color1 = System.Drawing.Color.DarkGray
        Me.btnFinishExam.StatePressed.Back.Color2 = System.Drawing.Color.Silver
        Me.btnFinishExam.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnFinishExam.StatePressed.Back.Image = Global.JalriRix.My.Resources.Resources.ITFinish_Exam_2
        Me.btnFinishExam.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopLeft
        Me.btnFinishExam.StatePressed.Border.Color1 = System.Drawing.Color.Black
        Me.btnFinishExam.StatePressed.Border.Color2 = System.Drawing.Color.Black
        Me.btnFinishExam.StatePressed.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnFinishExam.StatePressed.Border.Rounding = 4
        Me.btnFinishExam.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnFinishExam.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.btnFinishExam.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.btnFinishExam.StateTracking.Back.Color1 = System.Drawing.Color.Gainsboro
        Me.btnFinishExam.StateTracking.Back.Color2 = System.Drawing.Color.Silver
        Me.btnFinishExam.StateTracking.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnFinishExam.StateTracking.Back.Image = Global.JalriRix.My.Resources.Resources.ITFinish_Exam_2
        Me.btnFinishExam.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopLeft
        Me.btnFinishExam.StateTracking.Border.Color1 = System.Drawing.Color.Black
        Me.btnFinishExam.StateTracking.Border.Color2 = System.Drawing.Color.Black
        Me.btnFinishExam.StateTracking.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnFinishExam.StateTracking.Border.Rounding = 4
        Me.btnFinishExam.StateTracking.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnFinishExam.StateTracking.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.btnFinishExam.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.btnFinishExam.StateTracking.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.btnFinishExam.StateTracking.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.btnFinishExam.TabIndex = 32
        Me.btnFinishExam.Text = "Finish Exam"
        Me.btnFinishExam.Values.ExtraText = ""
        Me.btnFinishExam.Values.Image = Nothing
        Me.btnFinishExam.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnFinishExam.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnFinishExam.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnFinishExam.Values.Text = "Finish Exam"
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = Global.JalriRix.My.Resources.Resources.Questions_Table
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel3.Controls.Add(Me.TableLayoutButtons)
        Me.Panel3.Controls.Add(Me.TableLayoutLegend)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(133, 224)
        Me.Panel3.TabIndex = 2
        '
        'TableLayoutButtons
        '
        Me.TableLayoutButtons.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutButtons.ColumnCount = 5
        Me.TableLayoutButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutButtons.Location = New System.Drawing.Point(1, 83)
        Me.TableLayoutButtons.Name = "TableLayoutButtons"
        Me.TableLayoutButtons.RowCount = 4
        Me.TableLayoutButtons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutButtons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutButtons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutButtons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 13.0!))
        Me.TableLayoutButtons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutButtons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutButtons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutButtons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutButtons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutButtons.Size = New System.Drawing.Size(131, 141)
        Me.TableLayoutButtons.TabIndex = 0
        '
        'TableLayoutLegend
        '
        Me.TableLayoutLegend.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutLegend.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutLegend.ColumnCount = 2
        Me.TableLayoutLegend.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 75.59055!))
        Me.TableLayoutLegend.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.40945!))
        Me.TableLayoutLegend.Controls.Add(Me.lblUnanswered, 1, 0)
        Me.TableLayoutLegend.Controls.Add(Me.lblFlags, 1, 2)
        Me.TableLayoutLegend.Controls.Add(Me.lblAnswered, 1, 1)
        Me.TableLayoutLegend.Location = New System.Drawing.Point(3, 22)
        Me.TableLayoutLegend.Name = "TableLayoutLegend"
        Me.TableLayoutLegend.RowCount = 4
        Me.TableLayoutLegend.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutLegend.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 17.0!))
        Me.TableLayoutLegend.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 17.0!))
        Me.TableLayoutLegend.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutLegend.Size = New System.Drawing.Size(127, 55)
        Me.TableLayoutLegend.TabIndex = 4
        '
        'lblUnanswered
        '
        Me.lblUnanswered.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUnanswered.BackColor = System.Drawing.Color.Transparent
        Me.lblUnanswered.Location = New System.Drawing.Point(99, 0)
        Me.lblUnanswered.Name = "lblUnanswered"
        Me.lblUnanswered.Size = New System.Drawing.Size(25, 24)
        Me.lblUnanswered.TabIndex = 1
        Me.lblUnanswered.Text = "20"
        Me.lblUnanswered.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFlags
        '
        Me.lblFlags.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFlags.BackColor = System.Drawing.Color.Transparent
        Me.lblFlags.Location = New System.Drawing.Point(99, 36)
        Me.lblFlags.Name = "lblFlags"
        Me.lblFlags.Size = New System.Drawing.Size(25, 17)
        Me.lblFlags.TabIndex = 3
        Me.lblFlags.Text = "0"
        Me.lblFlags.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAnswered
        '
        Me.lblAnswered.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAnswered.BackColor = System.Drawing.Color.Transparent
        Me.lblAnswered.Location = New System.Drawing.Point(99, 24)
        Me.lblAnswered.Name = "lblAnswered"
        Me.lblAnswered.Size = New System.Drawing.Size(25, 17)
        Me.lblAnswered.TabIndex = 2
        Me.lblAnswered.Text = "0"
        Me.lblAnswered.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BackgroundImage = Global.JalriRix.My.Resources.Resources.Footer_BG_Line
        Me.Panel2.Controls.Add(Me.TableLayoutCopyrights)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 527)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(794, 47)
        Me.Panel2.TabIndex = 1
        '
        'TableLayoutCopyrights
        '
        Me.TableLayoutCopyrights.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutCopyrights.ColumnCount = 2
        Me.TableLayoutCopyrights.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutCopyrights.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 38.0!))
        Me.TableLayoutCopyrights.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 693.0!))
        Me.TableLayoutCopyrights.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutCopyrights.Controls.Add(Me.lblCopyrights, 2, 0)
        Me.TableLayoutCopyrights.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutCopyrights.Name = "TableLayoutCopyrights"
        Me.TableLayoutCopyrights.RowCount = 1
        Me.TableLayoutCopyrights.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutCopyrights.Size = New System.Drawing.Size(789, 42)
        Me.TableLayoutCopyrights.TabIndex = 2
        '
        'lblCopyrights
        '
        Me.lblCopyrights.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCopyrights.BackColor = System.Drawing.Color.Transparent
        Me.lblCopyrights.Font = New System.Drawing.Font("Verdana", 7.25!)
        Me.lblCopyrights.Location = New System.Drawing.Point(42, 0)
        Me.lblCopyrights.Name = "lblCopyrights"
        Me.lblCopyrights.Size = New System.Drawing.Size(744, 42)
        Me.lblCopyrights.TabIndex = 17
        Me.lblCopyrights.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BackgroundImage = Global.JalriRix.My.Resources.Resources.Header_BG_Line
        Me.Panel1.Controls.Add(Me.TableLayoutInfo)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(794, 89)
        Me.Panel1.TabIndex = 0
        '
        'TableLayoutInfo
        '
        Me.TableLayoutInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutInfo.ColumnCount = 2
        Me.TableLayoutInfo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutInfo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutInfo.Controls.Add(Me.lblCanNameH, 0, 0)
        Me.TableLayoutInfo.Controls.Add(Me.lblTime, 1, 1)
        Me.TableLayoutInfo.Controls.Add(Me.lblCanName, 1, 0)
        Me.TableLayoutInfo.Controls.Add(Me.lblTimeH, 0, 1)
        Me.TableLayoutInfo.Location = New System.Drawing.Point(469, 21)
        Me.TableLayoutInfo.Name = "TableLayoutInfo"
        Me.TableLayoutInfo.RowCount = 2
        Me.TableLayoutInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 47.05882!))
        Me.TableLayoutInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 52.94118!))
        Me.TableLayoutInfo.Size = New System.Drawing.Size(322, 51)
        Me.TableLayoutInfo.TabIndex = 6
        '
        'lblCanNameH
        '
        Me.lblCanNameH.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCanNameH.AutoSize = True
        Me.lblCanNameH.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblCanNameH.Location = New System.Drawing.Point(3, 0)
        Me.lblCanNameH.Name = "lblCanNameH"
        Me.lblCanNameH.Size = New System.Drawing.Size(117, 23)
        Me.lblCanNameH.TabIndex = 1
        Me.lblCanNameH.Text = "Candidate Name:"
        Me.lblCanNameH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTime
        '
        Me.lblTime.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTime.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblTime.ForeColor = System.Drawing.Color.Red
        Me.lblTime.Location = New System.Drawing.Point(126, 23)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(193, 28)
        Me.lblTime.TabIndex = 4
        Me.lblTime.Text = "38:12"
        Me.lblTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCanName
        '
        Me.lblCanName.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCanName.AutoSize = False
        Me.lblCanName.Location = New System.Drawing.Point(126, 3)
        Me.lblCanName.Name = "lblCanName"
        Me.lblCanName.Size = New System.Drawing.Size(193, 17)
        Me.lblCanName.StateNormal.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.lblCanName.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.lblCanName.TabIndex = 5
        Me.lblCanName.Text = "Jane Doe"
        Me.lblCanName.Values.ExtraText = ""
        Me.lblCanName.Values.Image = Nothing
        Me.lblCanName.Values.Text = "Jane Doe"
        '
        'lblTimeH
        '
        Me.lblTimeH.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTimeH.AutoSize = True
        Me.lblTimeH.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblTimeH.Location = New System.Drawing.Point(3, 23)
        Me.lblTimeH.Name = "lblTimeH"
        Me.lblTimeH.Size = New System.Drawing.Size(117, 28)
        Me.lblTimeH.TabIndex = 2
        Me.lblTimeH.Text = "Remaining Time:"
        Me.lblTimeH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = Global.JalriRix.My.Resources.Resources.Header_L
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(250, 89)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'tmrWarning
        '
        Me.tmrWarning.Interval = 500
        '
        'timExamTimer
        '
        Me.timExamTimer.Interval = 1000
        '
        'TableLayoutMain
        '
        Me.TableLayoutMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutMain.ColumnCount = 7
        Me.TableLayoutMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 78.0!))
        Me.TableLayoutMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 57.0!))
        Me.TableLayoutMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 400.0!))
        Me.TableLayoutMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutMain.Controls.Add(Me.lblQuestion, 0, 0)
        Me.TableLayoutMain.Controls.Add(Me.TableLayoutPanel1, 0, 1)
        Me.TableLayoutMain.Controls.Add(Me.btnSaveAnswer, 0, 2)
        Me.TableLayoutMain.Controls.Add(Me.btnNextQuestion, 2, 2)
        Me.TableLayoutMain.Controls.Add(Me.lblQuestionNo, 1, 0)
        Me.TableLayoutMain.Controls.Add(Me.picFlag, 3, 0)
        Me.TableLayoutMain.Controls.Add(Me.KryptonLabel3, 2, 0)
        Me.TableLayoutMain.Controls.Add(Me.btnFlag, 5, 2)
        Me.TableLayoutMain.Controls.Add(Me.lblErrors, 0, 3)
        Me.TableLayoutMain.Location = New System.Drawing.Point(12, 115)
        Me.TableLayoutMain.Name = "TableLayoutMain"
        Me.TableLayoutMain.RowCount = 5
        Me.TableLayoutMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 316.0!))
        Me.TableLayoutMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.80645!))
        Me.TableLayoutMain.Size = New System.Drawing.Size(640, 412)
        Me.TableLayoutMain.TabIndex = 2
        '
        'btnFlag
        '
        Me.btnFlag.AccessibleDescription = ""
        Me.btnFlag.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnFlag.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnFlag.Location = New System.Drawing.Point(233, 348)
        Me.btnFlag.Name = "btnFlag"
        Me.btnFlag.OverrideDefault.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnFlag.OverrideDefault.Back.Color2 = System.Drawing.Color.Silver
        Me.btnFlag.OverrideDefault.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnFlag.OverrideDefault.Border.Color1 = System.Drawing.Color.Black
        Me.btnFlag.OverrideDefault.Border.Color2 = System.Drawing.Color.Black
        Me.btnFlag.OverrideDefault.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnFlag.OverrideDefault.Border.Rounding = 4
        Me.btnFlag.OverrideDefault.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFlag.OverrideFocus.Back.Image = Global.JalriRix.My.Resources.Resources.Flag_Icon
        Me.btnFlag.OverrideFocus.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopLeft
        Me.btnFlag.OverrideFocus.Border.Color1 = System.Drawing.Color.Black
        Me.btnFlag.OverrideFocus.Border.Color2 = System.Drawing.Color.Black
        Me.btnFlag.OverrideFocus.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnFlag.OverrideFocus.Border.Rounding = 4
        Me.btnFlag.OverrideFocus.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnFlag.OverrideFocus.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.btnFlag.OverrideFocus.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFlag.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Silver
        Me.btnFlag.Size = New System.Drawing.Size(103, 25)
        Me.btnFlag.StateDisabled.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnFlag.StateDisabled.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnFlag.StateDisabled.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.GlassNormalFull
        Me.btnFlag.StateDisabled.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.LinearShadow
        Me.btnFlag.StateDisabled.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnFlag.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnFlag.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.btnFlag.StateDisabled.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.btnFlag.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnFlag.StateNormal.Back.Color2 = System.Drawing.Color.Silver
        Me.btnFlag.StateNormal.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnFlag.StateNormal.Back.Image = Global.JalriRix.My.Resources.Resources.Flag_Icon
        Me.btnFlag.StateNormal.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopLeft
        Me.btnFlag.StateNormal.Border.Color1 = System.Drawing.Color.Black
        Me.btnFlag.StateNormal.Border.Color2 = System.Drawing.Color.Black
        Me.btnFlag.StateNormal.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.LinearShadow
        Me.btnFlag.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnFlag.StateNormal.Border.Rounding = 4
        Me.btnFlag.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnFlag.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFlag.StatePressed.Back.Color1 = System.Drawing.Color.DarkGray
        Me.btnFlag.StatePressed.Back.Color2 = System.Drawing.Color.Silver
        Me.btnFlag.StatePressed.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnFlag.StatePressed.Back.Image = Global.JalriRix.My.Resources.Resources.Flag_Icon
        Me.btnFlag.StatePressed.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopLeft
        Me.btnFlag.StatePressed.Border.Color1 = System.Drawing.Color.Black
        Me.btnFlag.StatePressed.Border.Color2 = System.Drawing.Color.Black
        Me.btnFlag.StatePressed.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnFlag.StatePressed.Border.Rounding = 4
        Me.btnFlag.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnFlag.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.btnFlag.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.btnFlag.StateTracking.Back.Color1 = System.Drawing.Color.Gainsboro
        Me.btnFlag.StateTracking.Back.Color2 = System.Drawing.Color.Silver
        Me.btnFlag.StateTracking.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.btnFlag.StateTracking.Back.Image = Global.JalriRix.My.Resources.Resources.Flag_Icon
        Me.btnFlag.StateTracking.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TopLeft
        Me.btnFlag.StateTracking.Border.Color1 = System.Drawing.Color.Black
        Me.btnFlag.StateTracking.Border.Color2 = System.Drawing.Color.Black
        Me.btnFlag.StateTracking.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnFlag.StateTracking.Border.Rounding = 4
        Me.btnFlag.StateTracking.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnFlag.StateTracking.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.btnFlag.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.btnFlag.StateTracking.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.btnFlag.StateTracking.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.btnFlag.TabIndex = 31
        Me.btnFlag.Text = "Set Flag"
        Me.btnFlag.Values.ExtraText = ""
        Me.btnFlag.Values.Image = Nothing
        Me.btnFlag.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnFlag.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnFlag.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnFlag.Values.Text = "Set Flag"
        '
        'lblErrors
        '
        Me.lblErrors.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblErrors.AutoSize = False
        Me.TableLayoutMain.SetColumnSpan(Me.lblErrors, 7)
        Me.lblErrors.Location = New System.Drawing.Point(3, 379)
        Me.lblErrors.Name = "lblErrors"
        Me.lblErrors.Size = New System.Drawing.Size(634, 22)
        Me.lblErrors.StateNormal.ShortText.Color1 = System.Drawing.Color.Maroon
        Me.lblErrors.StateNormal.ShortText.Color2 = System.Drawing.Color.Maroon
        Me.lblErrors.StateNormal.ShortText.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.lblErrors.StateNormal.ShortText.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErrors.TabIndex = 33
        Me.lblErrors.Values.ExtraText = ""
        Me.lblErrors.Values.Image = Global.JalriRix.My.Resources.Resources.Exclamation_sm
        Me.lblErrors.Values.Text = ""
        Me.lblErrors.Visible = False
        '
        'frmITExam
        '
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(794, 574)
        Me.Controls.Add(Me.TableLayoutMain)
        Me.Controls.Add(Me.pnlButtons)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmITExam"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.GlassCheckedFull
        Me.StateCommon.Border.Color1 = System.Drawing.Color.Sienna
        Me.StateCommon.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.Border.Rounding = 10
        Me.StateCommon.Header.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.StateCommon.Header.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.StateCommon.Header.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Rounding5
        Me.StateCommon.Header.Border.Color1 = System.Drawing.Color.Maroon
        Me.StateCommon.Header.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.StateCommon.Header.Border.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Switch33
        Me.StateCommon.Header.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.Header.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Text = "IT Test"
        CType(Me.KryptonPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.picFlag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlButtons.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.TableLayoutLegend.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.TableLayoutCopyrights.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutInfo.ResumeLayout(False)
        Me.TableLayoutInfo.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
