<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExamsList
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
        Me.KryptonManager = New ComponentFactory.Krypton.Toolkit.KryptonManager(Me.components)
        Me.lblCanNameH = New System.Windows.Forms.Label
        Me.lblCanName = New System.Windows.Forms.Label
        Me.lblExamNameH = New System.Windows.Forms.Label
        Me.lstExams = New System.Windows.Forms.ListBox
        Me.btnStartExam = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.SuspendLayout()
        '
        'lblCanNameH
        '
        Me.lblCanNameH.AutoSize = True
        Me.lblCanNameH.BackColor = System.Drawing.Color.Transparent
        Me.lblCanNameH.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblCanNameH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.lblCanNameH.Location = New System.Drawing.Point(20, 20)
        Me.lblCanNameH.Name = "lblCanNameH"
        Me.lblCanNameH.Size = New System.Drawing.Size(105, 13)
        Me.lblCanNameH.TabIndex = 0
        Me.lblCanNameH.Text = "Candidate Name:"
        '
        'lblCanName
        '
        Me.lblCanName.BackColor = System.Drawing.Color.Transparent
        Me.lblCanName.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblCanName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.lblCanName.Location = New System.Drawing.Point(135, 20)
        Me.lblCanName.Name = "lblCanName"
        Me.lblCanName.Size = New System.Drawing.Size(264, 13)
        Me.lblCanName.TabIndex = 1
        '
        'lblExamNameH
        '
        Me.lblExamNameH.AutoSize = True
        Me.lblExamNameH.BackColor = System.Drawing.Color.Transparent
        Me.lblExamNameH.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblExamNameH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.lblExamNameH.Location = New System.Drawing.Point(20, 48)
        Me.lblExamNameH.Name = "lblExamNameH"
        Me.lblExamNameH.Size = New System.Drawing.Size(75, 13)
        Me.lblExamNameH.TabIndex = 2
        Me.lblExamNameH.Text = "Exam Name:"
        '
        'lstExams
        '
        Me.lstExams.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lstExams.FormattingEnabled = True
        Me.lstExams.IntegralHeight = False
        Me.lstExams.ItemHeight = 14
        Me.lstExams.Location = New System.Drawing.Point(20, 68)
        Me.lstExams.Name = "lstExams"
        Me.lstExams.Size = New System.Drawing.Size(379, 180)
        Me.lstExams.TabIndex = 3
        '
        'btnStartExam
        '
        Me.btnStartExam.AccessibleDescription = "Custom"
        Me.btnStartExam.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnStartExam.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnStartExam.Location = New System.Drawing.Point(309, 262)
        Me.btnStartExam.Name = "btnStartExam"
        Me.btnStartExam.Size = New System.Drawing.Size(90, 25)
        Me.btnStartExam.TabIndex = 4
        Me.btnStartExam.Text = "Start Exam"
        Me.btnStartExam.Values.ExtraText = ""
        Me.btnStartExam.Values.Image = Nothing
        Me.btnStartExam.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnStartExam.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnStartExam.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnStartExam.Values.Text = "Start Exam"
        '
        'frmExamsList
        '
        Me.AcceptButton = Me.btnStartExam
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(419, 305)
        Me.Controls.Add(Me.btnStartExam)
        Me.Controls.Add(Me.lstExams)
        Me.Controls.Add(Me.lblExamNameH)
        Me.Controls.Add(Me.lblCanName)
        Me.Controls.Add(Me.lblCanNameH)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmExamsList"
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
        Me.StateCommon.Header.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.Header.Content.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Text = "Exams"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KryptonManager As ComponentFactory.Krypton.Toolkit.KryptonManager
    Friend WithEvents lblCanNameH As System.Windows.Forms.Label
    Friend WithEvents lblCanName As System.Windows.Forms.Label
    Friend WithEvents lblExamNameH As System.Windows.Forms.Label
    Friend WithEvents lstExams As System.Windows.Forms.ListBox
    Friend WithEvents btnStartExam As ComponentFactory.Krypton.Toolkit.KryptonButton
End Class
