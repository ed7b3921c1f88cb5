<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInternetPageSetup
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents grpPager As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents comSize As System.Windows.Forms.ComboBox
    Friend WithEvents comSource As System.Windows.Forms.ComboBox
    Friend WithEvents grpHeaderFooter As System.Windows.Forms.GroupBox
    Friend WithEvents txtHeader As System.Windows.Forms.TextBox
    Friend WithEvents txtFooter As System.Windows.Forms.TextBox
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents lblFooter As System.Windows.Forms.Label
    Friend WithEvents grpMargins As System.Windows.Forms.GroupBox
    Friend WithEvents lblLeft As System.Windows.Forms.Label
    Friend WithEvents lblTop As System.Windows.Forms.Label
    Friend WithEvents lblRight As System.Windows.Forms.Label
    Friend WithEvents lblBottom As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents grpOperation As System.Windows.Forms.GroupBox
    Friend WithEvents rdPortrait As System.Windows.Forms.RadioButton
    Friend WithEvents rdLandscape As System.Windows.Forms.RadioButton
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnPrinter As System.Windows.Forms.Button
    Friend WithEvents picTemplate As System.Windows.Forms.PictureBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInternetPageSetup))
        Me.grpPager = New System.Windows.Forms.GroupBox
        Me.comSource = New System.Windows.Forms.ComboBox
        Me.comSize = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.grpHeaderFooter = New System.Windows.Forms.GroupBox
        Me.lblFooter = New System.Windows.Forms.Label
        Me.lblHeader = New System.Windows.Forms.Label
        Me.txtFooter = New System.Windows.Forms.TextBox
        Me.txtHeader = New System.Windows.Forms.TextBox
        Me.grpMargins = New System.Windows.Forms.GroupBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.lblBottom = New System.Windows.Forms.Label
        Me.lblRight = New System.Windows.Forms.Label
        Me.lblTop = New System.Windows.Forms.Label
        Me.lblLeft = New System.Windows.Forms.Label
        Me.grpOperation = New System.Windows.Forms.GroupBox
        Me.rdPortrait = New System.Windows.Forms.RadioButton
        Me.rdLandscape = New System.Windows.Forms.RadioButton
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnPrinter = New System.Windows.Forms.Button
        Me.picTemplate = New System.Windows.Forms.PictureBox
        Me.grpPager.SuspendLayout()
        Me.grpHeaderFooter.SuspendLayout()
        Me.grpMargins.SuspendLayout()
        Me.grpOperation.SuspendLayout()
        CType(Me.picTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpPager
        '
        Me.grpPager.AccessibleDescription = Nothing
        Me.grpPager.AccessibleName = Nothing
        resources.ApplyResources(Me.grpPager, "grpPager")
        Me.grpPager.BackgroundImage = Nothing
        Me.grpPager.Controls.Add(Me.comSource)
        Me.grpPager.Controls.Add(Me.comSize)
        Me.grpPager.Controls.Add(Me.Label2)
        Me.grpPager.Controls.Add(Me.Label1)
        Me.grpPager.Font = Nothing
        Me.grpPager.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.grpPager.Name = "grpPager"
        Me.grpPager.TabStop = False
        '
        'comSource
        '
        Me.comSource.AccessibleDescription = Nothing
        Me.comSource.AccessibleName = Nothing
        resources.ApplyResources(Me.comSource, "comSource")
        Me.comSource.BackgroundImage = Nothing
        Me.comSource.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comSource.Font = Nothing
        Me.comSource.Items.AddRange(New Object() {resources.GetString("comSource.Items"), resources.GetString("comSource.Items1")})
        Me.comSource.Name = "comSource"
        '
        'comSize
        '
        Me.comSize.AccessibleDescription = Nothing
        Me.comSize.AccessibleName = Nothing
        resources.ApplyResources(Me.comSize, "comSize")
        Me.comSize.BackgroundImage = Nothing
        Me.comSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comSize.Font = Nothing
        Me.comSize.Items.AddRange(New Object() {resources.GetString("comSize.Items"), resources.GetString("comSize.Items1"), resources.GetString("comSize.Items2"), resources.GetString("comSize.Items3"), resources.GetString("comSize.Items4"), resources.GetString("comSize.Items5"), resources.GetString("comSize.Items6"), resources.GetString("comSize.Items7"), resources.GetString("comSize.Items8"), resources.GetString("comSize.Items9"), resources.GetString("comSize.Items10"), resources.GetString("comSize.Items11"), resources.GetString("comSize.Items12"), resources.GetString("comSize.Items13"), resources.GetString("comSize.Items14"), resources.GetString("comSize.Items15"), resources.GetString("comSize.Items16"), resources.GetString("comSize.Items17")})
        Me.comSize.Name = "comSize"
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = Nothing
        Me.Label2.AccessibleName = Nothing
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Font = Nothing
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Name = "Label2"
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = Nothing
        Me.Label1.AccessibleName = Nothing
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Font = Nothing
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Name = "Label1"
        '
        'grpHeaderFooter
        '
        Me.grpHeaderFooter.AccessibleDescription = Nothing
        Me.grpHeaderFooter.AccessibleName = Nothing
        resources.ApplyResources(Me.grpHeaderFooter, "grpHeaderFooter")
        Me.grpHeaderFooter.BackgroundImage = Nothing
        Me.grpHeaderFooter.Controls.Add(Me.lblFooter)
        Me.grpHeaderFooter.Controls.Add(Me.lblHeader)
        Me.grpHeaderFooter.Controls.Add(Me.txtFooter)
        Me.grpHeaderFooter.Controls.Add(Me.txtHeader)
        Me.grpHeaderFooter.Font = Nothing
        Me.grpHeaderFooter.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.grpHeaderFooter.Name = "grpHeaderFooter"
        Me.grpHeaderFooter.TabStop = False
        '
        'lblFooter
        '
        Me.lblFooter.AccessibleDescription = Nothing
        Me.lblFooter.AccessibleName = Nothing
        resources.ApplyResources(Me.lblFooter, "lblFooter")
        Me.lblFooter.Font = Nothing
        Me.lblFooter.Name = "lblFooter"
        '
        'lblHeader
        '
        Me.lblHeader.AccessibleDescription = Nothing
        Me.lblHeader.AccessibleName = Nothing
        resources.ApplyResources(Me.lblHeader, "lblHeader")
        Me.lblHeader.Font = Nothing
        Me.lblHeader.Name = "lblHeader"
        '
        'txtFooter
        '
        Me.txtFooter.AccessibleDescription = Nothing
        Me.txtFooter.AccessibleName = Nothing
        resources.ApplyResources(Me.txtFooter, "txtFooter")
        Me.txtFooter.BackgroundImage = Nothing
        Me.txtFooter.Font = Nothing
        Me.txtFooter.Name = "txtFooter"
        '
        'txtHeader
        '
        Me.txtHeader.AccessibleDescription = Nothing
        Me.txtHeader.AccessibleName = Nothing
        resources.ApplyResources(Me.txtHeader, "txtHeader")
        Me.txtHeader.BackgroundImage = Nothing
        Me.txtHeader.Font = Nothing
        Me.txtHeader.Name = "txtHeader"
        '
        'grpMargins
        '
        Me.grpMargins.AccessibleDescription = Nothing
        Me.grpMargins.AccessibleName = Nothing
        resources.ApplyResources(Me.grpMargins, "grpMargins")
        Me.grpMargins.BackgroundImage = Nothing
        Me.grpMargins.Controls.Add(Me.TextBox4)
        Me.grpMargins.Controls.Add(Me.TextBox3)
        Me.grpMargins.Controls.Add(Me.TextBox2)
        Me.grpMargins.Controls.Add(Me.TextBox1)
        Me.grpMargins.Controls.Add(Me.lblBottom)
        Me.grpMargins.Controls.Add(Me.lblRight)
        Me.grpMargins.Controls.Add(Me.lblTop)
        Me.grpMargins.Controls.Add(Me.lblLeft)
        Me.grpMargins.Font = Nothing
        Me.grpMargins.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.grpMargins.Name = "grpMargins"
        Me.grpMargins.TabStop = False
        '
        'TextBox4
        '
        Me.TextBox4.AccessibleDescription = Nothing
        Me.TextBox4.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox4, "TextBox4")
        Me.TextBox4.BackgroundImage = Nothing
        Me.TextBox4.Font = Nothing
        Me.TextBox4.Name = "TextBox4"
        '
        'TextBox3
        '
        Me.TextBox3.AccessibleDescription = Nothing
        Me.TextBox3.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox3, "TextBox3")
        Me.TextBox3.BackgroundImage = Nothing
        Me.TextBox3.Font = Nothing
        Me.TextBox3.Name = "TextBox3"
        '
        'TextBox2
        '
        Me.TextBox2.AccessibleDescription = Nothing
        Me.TextBox2.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.BackgroundImage = Nothing
        Me.TextBox2.Font = Nothing
        Me.TextBox2.Name = "TextBox2"
        '
        'TextBox1
        '
        Me.TextBox1.AccessibleDescription = Nothing
        Me.TextBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.BackgroundImage = Nothing
        Me.TextBox1.Font = Nothing
        Me.TextBox1.Name = "TextBox1"
        '
        'lblBottom
        '
        Me.lblBottom.AccessibleDescription = Nothing
        Me.lblBottom.AccessibleName = Nothing
        resources.ApplyResources(Me.lblBottom, "lblBottom")
        Me.lblBottom.Font = Nothing
        Me.lblBottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBottom.Name = "lblBottom"
        '
        'lblRight
        '
        Me.lblRight.AccessibleDescription = Nothing
        Me.lblRight.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRight, "lblRight")
        Me.lblRight.Font = Nothing
        Me.lblRight.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRight.Name = "lblRight"
        '
        'lblTop
        '
        Me.lblTop.AccessibleDescription = Nothing
        Me.lblTop.AccessibleName = Nothing
        resources.ApplyResources(Me.lblTop, "lblTop")
        Me.lblTop.Font = Nothing
        Me.lblTop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTop.Name = "lblTop"
        '
        'lblLeft
        '
        Me.lblLeft.AccessibleDescription = Nothing
        Me.lblLeft.AccessibleName = Nothing
        resources.ApplyResources(Me.lblLeft, "lblLeft")
        Me.lblLeft.Font = Nothing
        Me.lblLeft.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLeft.Name = "lblLeft"
        '
        'grpOperation
        '
        Me.grpOperation.AccessibleDescription = Nothing
        Me.grpOperation.AccessibleName = Nothing
        resources.ApplyResources(Me.grpOperation, "grpOperation")
        Me.grpOperation.BackgroundImage = Nothing
        Me.grpOperation.Controls.Add(Me.rdPortrait)
        Me.grpOperation.Controls.Add(Me.rdLandscape)
        Me.grpOperation.Font = Nothing
        Me.grpOperation.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.grpOperation.Name = "grpOperation"
        Me.grpOperation.TabStop = False
        '
        'rdPortrait
        '
        Me.rdPortrait.AccessibleDescription = Nothing
        Me.rdPortrait.AccessibleName = Nothing
        resources.ApplyResources(Me.rdPortrait, "rdPortrait")
        Me.rdPortrait.BackgroundImage = Nothing
        Me.rdPortrait.Checked = True
        Me.rdPortrait.Font = Nothing
        Me.rdPortrait.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdPortrait.Name = "rdPortrait"
        Me.rdPortrait.TabStop = True
        '
        'rdLandscape
        '
        Me.rdLandscape.AccessibleDescription = Nothing
        Me.rdLandscape.AccessibleName = Nothing
        resources.ApplyResources(Me.rdLandscape, "rdLandscape")
        Me.rdLandscape.BackgroundImage = Nothing
        Me.rdLandscape.Font = Nothing
        Me.rdLandscape.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdLandscape.Name = "rdLandscape"
        '
        'btnOK
        '
        Me.btnOK.AccessibleDescription = Nothing
        Me.btnOK.AccessibleName = Nothing
        resources.ApplyResources(Me.btnOK, "btnOK")
        Me.btnOK.BackgroundImage = Nothing
        Me.btnOK.Font = Nothing
        Me.btnOK.Name = "btnOK"
        '
        'btnCancel
        '
        Me.btnCancel.AccessibleDescription = Nothing
        Me.btnCancel.AccessibleName = Nothing
        resources.ApplyResources(Me.btnCancel, "btnCancel")
        Me.btnCancel.BackgroundImage = Nothing
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = Nothing
        Me.btnCancel.Name = "btnCancel"
        '
        'btnPrinter
        '
        Me.btnPrinter.AccessibleDescription = Nothing
        Me.btnPrinter.AccessibleName = Nothing
        resources.ApplyResources(Me.btnPrinter, "btnPrinter")
        Me.btnPrinter.BackgroundImage = Nothing
        Me.btnPrinter.Font = Nothing
        Me.btnPrinter.Name = "btnPrinter"
        '
        'picTemplate
        '
        Me.picTemplate.AccessibleDescription = Nothing
        Me.picTemplate.AccessibleName = Nothing
        resources.ApplyResources(Me.picTemplate, "picTemplate")
        Me.picTemplate.BackgroundImage = Nothing
        Me.picTemplate.Font = Nothing
        Me.picTemplate.ImageLocation = Nothing
        Me.picTemplate.Name = "picTemplate"
        Me.picTemplate.TabStop = False
        '
        'frmInternetPageSetup
        '
        Me.AcceptButton = Me.btnOK
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.BackgroundImage = Nothing
        Me.CancelButton = Me.btnCancel
        Me.Controls.Add(Me.picTemplate)
        Me.Controls.Add(Me.btnPrinter)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.grpOperation)
        Me.Controls.Add(Me.grpMargins)
        Me.Controls.Add(Me.grpHeaderFooter)
        Me.Controls.Add(Me.grpPager)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = Nothing
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInternetPageSetup"
        Me.ShowInTaskbar = False
        Me.grpPager.ResumeLayout(False)
        Me.grpPager.PerformLayout()
        Me.grpHeaderFooter.ResumeLayout(False)
        Me.grpHeaderFooter.PerformLayout()
        Me.grpMargins.ResumeLayout(False)
        Me.grpMargins.PerformLayout()
        Me.grpOperation.ResumeLayout(False)
        CType(Me.picTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
