<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFindMessage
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblLookIn As System.Windows.Forms.Label
    Friend WithEvents cmbLookIn As System.Windows.Forms.ComboBox
    Friend WithEvents chkSubfolders As System.Windows.Forms.CheckBox
    Friend WithEvents lblFrom As System.Windows.Forms.Label
    Friend WithEvents txtFrom As System.Windows.Forms.TextBox
    Friend WithEvents lblTo As System.Windows.Forms.Label
    Friend WithEvents txtTo As System.Windows.Forms.TextBox
    Friend WithEvents lblSubject As System.Windows.Forms.Label
    Friend WithEvents txtSubject As System.Windows.Forms.TextBox
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents txtMessage As System.Windows.Forms.TextBox
    Friend WithEvents btnFindNow As System.Windows.Forms.Button
    Friend WithEvents btnNewSearch As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lstViewResults As System.Windows.Forms.ListView
    Friend WithEvents colFrom As System.Windows.Forms.ColumnHeader
    Friend WithEvents colSubject As System.Windows.Forms.ColumnHeader
    Friend WithEvents colFolder As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblFound As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblLookIn = New System.Windows.Forms.Label
        Me.cmbLookIn = New System.Windows.Forms.ComboBox
        Me.chkSubfolders = New System.Windows.Forms.CheckBox
        Me.lblFrom = New System.Windows.Forms.Label
        Me.txtFrom = New System.Windows.Forms.TextBox
        Me.lblTo = New System.Windows.Forms.Label
        Me.txtTo = New System.Windows.Forms.TextBox
        Me.lblSubject = New System.Windows.Forms.Label
        Me.txtSubject = New System.Windows.Forms.TextBox
        Me.lblMessage = New System.Windows.Forms.Label
        Me.txtMessage = New System.Windows.Forms.TextBox
        Me.btnFindNow = New System.Windows.Forms.Button
        Me.btnNewSearch = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.lstViewResults = New System.Windows.Forms.ListView
        Me.colFrom = New System.Windows.Forms.ColumnHeader
        Me.colSubject = New System.Windows.Forms.ColumnHeader
        Me.colFolder = New System.Windows.Forms.ColumnHeader
        Me.lblFound = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblLookIn
        '
        Me.lblLookIn.AutoSize = True
        Me.lblLookIn.Location = New System.Drawing.Point(12, 15)
        Me.lblLookIn.Name = "lblLookIn"
        Me.lblLookIn.Text = "&Look in:"
        '
        'cmbLookIn
        '
        Me.cmbLookIn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLookIn.Location = New System.Drawing.Point(90, 12)
        Me.cmbLookIn.Name = "cmbLookIn"
        Me.cmbLookIn.Size = New System.Drawing.Size(200, 21)
        Me.cmbLookIn.TabIndex = 0
        '
        'chkSubfolders
        '
        Me.chkSubfolders.AutoSize = True
        Me.chkSubfolders.Checked = True
        Me.chkSubfolders.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSubfolders.Location = New System.Drawing.Point(300, 14)
        Me.chkSubfolders.Name = "chkSubfolders"
        Me.chkSubfolders.TabIndex = 1
        Me.chkSubfolders.Text = "Include &subfolders"
        '
        'lblFrom
        '
        Me.lblFrom.AutoSize = True
        Me.lblFrom.Location = New System.Drawing.Point(12, 45)
        Me.lblFrom.Name = "lblFrom"
        Me.lblFrom.Text = "&From:"
        '
        'txtFrom
        '
        Me.txtFrom.Location = New System.Drawing.Point(90, 42)
        Me.txtFrom.Name = "txtFrom"
        Me.txtFrom.Size = New System.Drawing.Size(330, 20)
        Me.txtFrom.TabIndex = 2
        '
        'lblTo
        '
        Me.lblTo.AutoSize = True
        Me.lblTo.Location = New System.Drawing.Point(12, 71)
        Me.lblTo.Name = "lblTo"
        Me.lblTo.Text = "&To:"
        '
        'txtTo
        '
        Me.txtTo.Location = New System.Drawing.Point(90, 68)
        Me.txtTo.Name = "txtTo"
        Me.txtTo.Size = New System.Drawing.Size(330, 20)
        Me.txtTo.TabIndex = 3
        '
        'lblSubject
        '
        Me.lblSubject.AutoSize = True
        Me.lblSubject.Location = New System.Drawing.Point(12, 97)
        Me.lblSubject.Name = "lblSubject"
        Me.lblSubject.Text = "S&ubject:"
        '
        'txtSubject
        '
        Me.txtSubject.Location = New System.Drawing.Point(90, 94)
        Me.txtSubject.Name = "txtSubject"
        Me.txtSubject.Size = New System.Drawing.Size(330, 20)
        Me.txtSubject.TabIndex = 4
        '
        'lblMessage
        '
        Me.lblMessage.AutoSize = True
        Me.lblMessage.Location = New System.Drawing.Point(12, 123)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Text = "&Message:"
        '
        'txtMessage
        '
        Me.txtMessage.Location = New System.Drawing.Point(90, 120)
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.Size = New System.Drawing.Size(330, 20)
        Me.txtMessage.TabIndex = 5
        '
        'btnFindNow
        '
        Me.btnFindNow.Location = New System.Drawing.Point(432, 10)
        Me.btnFindNow.Name = "btnFindNow"
        Me.btnFindNow.Size = New System.Drawing.Size(90, 25)
        Me.btnFindNow.TabIndex = 6
        Me.btnFindNow.Text = "Find &Now"
        '
        'btnNewSearch
        '
        Me.btnNewSearch.Location = New System.Drawing.Point(432, 41)
        Me.btnNewSearch.Name = "btnNewSearch"
        Me.btnNewSearch.Size = New System.Drawing.Size(90, 25)
        Me.btnNewSearch.TabIndex = 7
        Me.btnNewSearch.Text = "New Sea&rch"
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(432, 72)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 25)
        Me.btnClose.TabIndex = 8
        Me.btnClose.Text = "Close"
        '
        'lstViewResults
        '
        Me.lstViewResults.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstViewResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colFrom, Me.colSubject, Me.colFolder})
        Me.lstViewResults.FullRowSelect = True
        Me.lstViewResults.HideSelection = False
        Me.lstViewResults.Location = New System.Drawing.Point(12, 152)
        Me.lstViewResults.MultiSelect = False
        Me.lstViewResults.Name = "lstViewResults"
        Me.lstViewResults.Size = New System.Drawing.Size(510, 180)
        Me.lstViewResults.TabIndex = 9
        Me.lstViewResults.View = System.Windows.Forms.View.Details
        '
        'colFrom
        '
        Me.colFrom.Text = "From"
        Me.colFrom.Width = 170
        '
        'colSubject
        '
        Me.colSubject.Text = "Subject"
        Me.colSubject.Width = 210
        '
        'colFolder
        '
        Me.colFolder.Text = "In Folder"
        Me.colFolder.Width = 110
        '
        'lblFound
        '
        Me.lblFound.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblFound.Location = New System.Drawing.Point(12, 338)
        Me.lblFound.Name = "lblFound"
        Me.lblFound.Size = New System.Drawing.Size(300, 18)
        '
        'frmFindMessage
        '
        Me.AcceptButton = Me.btnFindNow
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(534, 362)
        Me.Controls.Add(Me.lblLookIn)
        Me.Controls.Add(Me.cmbLookIn)
        Me.Controls.Add(Me.chkSubfolders)
        Me.Controls.Add(Me.lblFrom)
        Me.Controls.Add(Me.txtFrom)
        Me.Controls.Add(Me.lblTo)
        Me.Controls.Add(Me.txtTo)
        Me.Controls.Add(Me.lblSubject)
        Me.Controls.Add(Me.txtSubject)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.txtMessage)
        Me.Controls.Add(Me.btnFindNow)
        Me.Controls.Add(Me.btnNewSearch)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.lstViewResults)
        Me.Controls.Add(Me.lblFound)
        Me.MinimizeBox = False
        Me.Name = "frmFindMessage"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Find Message"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
