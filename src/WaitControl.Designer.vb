<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WaitControl
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox1.Image = My.Resources.Resources.loading
        Me.PictureBox1.Location = New System.Drawing.Point(132, 40)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(263, 69)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.KryptonLabel1.Location = New System.Drawing.Point(389, 115)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(118, 26)
        Me.KryptonLabel1.StateNormal.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.KryptonLabel1.StateNormal.ShortText.Color2 = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.KryptonLabel1.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 13.0!)
        Me.KryptonLabel1.TabIndex = 0
        Me.KryptonLabel1.Text = "Waiting . . . "
        Me.KryptonLabel1.Values.ExtraText = ""
        Me.KryptonLabel1.Values.Image = Nothing
        Me.KryptonLabel1.Values.Text = "Waiting . . . "
        Me.KryptonLabel1.Visible = False
        '
        'WaitControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.BackgroundImage = My.Resources.Resources.Shadow_BG
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.KryptonLabel1)
        Me.DoubleBuffered = True
        Me.Name = "WaitControl"
        Me.Size = New System.Drawing.Size(526, 144)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel

End Class
