<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomizeInternetToolbar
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
    Friend WithEvents lblAvalibleToolbar As System.Windows.Forms.Label
    Friend WithEvents lblCurrentToolbarButtons As System.Windows.Forms.Label
    Friend WithEvents lstAvailbleToolbar As System.Windows.Forms.ListView
    Friend WithEvents imgCustomize As System.Windows.Forms.ImageList
    Friend WithEvents lstCurrentToolbarButtons As System.Windows.Forms.ListView
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents btnMoveDown As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Copy", 15)
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Cut", 16)
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Disconnect", 20)
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Encoding", 13)
        Dim ListViewItem5 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Folders", 19)
        Dim ListViewItem6 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Full Screen", 18)
        Dim ListViewItem7 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Map Drive", 21)
        Dim ListViewItem8 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Paste", 14)
        Dim ListViewItem9 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Print Preview", 12)
        Dim ListViewItem10 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Separator")
        Dim ListViewItem11 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Size", 17)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomizeInternetToolbar))
        Dim ListViewItem12 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Back", 0)
        Dim ListViewItem13 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Forward", 15)
        Dim ListViewItem14 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Stop", 11)
        Dim ListViewItem15 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Refresh", 10)
        Dim ListViewItem16 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Home", 9)
        Dim ListViewItem17 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Separator")
        Dim ListViewItem18 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Search", 8)
        Dim ListViewItem19 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Favorites", 7)
        Dim ListViewItem20 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Media", 6)
        Dim ListViewItem21 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("History", 5)
        Dim ListViewItem22 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Separator")
        Dim ListViewItem23 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Mail", 4)
        Dim ListViewItem24 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Print", 3)
        Dim ListViewItem25 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Discuss", 1)
        Dim ListViewItem26 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Research", 0)
        Dim ListViewItem27 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Separator")
        Me.lblAvalibleToolbar = New System.Windows.Forms.Label
        Me.lblCurrentToolbarButtons = New System.Windows.Forms.Label
        Me.lstAvailbleToolbar = New System.Windows.Forms.ListView
        Me.imgCustomize = New System.Windows.Forms.ImageList(Me.components)
        Me.lstCurrentToolbarButtons = New System.Windows.Forms.ListView
        Me.btnAdd = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.btnMoveDown = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblAvalibleToolbar
        '
        Me.lblAvalibleToolbar.Location = New System.Drawing.Point(4, 10)
        Me.lblAvalibleToolbar.Name = "lblAvalibleToolbar"
        Me.lblAvalibleToolbar.Size = New System.Drawing.Size(140, 16)
        Me.lblAvalibleToolbar.TabIndex = 0
        Me.lblAvalibleToolbar.Text = "Availble Toolbar buttons:"
        '
        'lblCurrentToolbarButtons
        '
        Me.lblCurrentToolbarButtons.Location = New System.Drawing.Point(272, 10)
        Me.lblCurrentToolbarButtons.Name = "lblCurrentToolbarButtons"
        Me.lblCurrentToolbarButtons.Size = New System.Drawing.Size(144, 16)
        Me.lblCurrentToolbarButtons.TabIndex = 1
        Me.lblCurrentToolbarButtons.Text = "Current toolbar buttons:"
        '
        'lstAvailbleToolbar
        '
        Me.lstAvailbleToolbar.Alignment = System.Windows.Forms.ListViewAlignment.[Default]
        Me.lstAvailbleToolbar.AllowDrop = True
        Me.lstAvailbleToolbar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lstAvailbleToolbar.HoverSelection = True
        Me.lstAvailbleToolbar.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem2, ListViewItem3, ListViewItem4, ListViewItem5, ListViewItem6, ListViewItem7, ListViewItem8, ListViewItem9, ListViewItem10, ListViewItem11})
        Me.lstAvailbleToolbar.LargeImageList = Me.imgCustomize
        Me.lstAvailbleToolbar.Location = New System.Drawing.Point(8, 30)
        Me.lstAvailbleToolbar.MultiSelect = False
        Me.lstAvailbleToolbar.Name = "lstAvailbleToolbar"
        Me.lstAvailbleToolbar.Size = New System.Drawing.Size(176, 160)
        Me.lstAvailbleToolbar.SmallImageList = Me.imgCustomize
        Me.lstAvailbleToolbar.TabIndex = 2
        Me.lstAvailbleToolbar.UseCompatibleStateImageBehavior = False
        Me.lstAvailbleToolbar.View = System.Windows.Forms.View.SmallIcon
        '
        'imgCustomize
        '
        Me.imgCustomize.ImageStream = CType(resources.GetObject("imgCustomize.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgCustomize.TransparentColor = System.Drawing.Color.Transparent
        Me.imgCustomize.Images.SetKeyName(0, "")
        Me.imgCustomize.Images.SetKeyName(1, "")
        Me.imgCustomize.Images.SetKeyName(2, "")
        Me.imgCustomize.Images.SetKeyName(3, "")
        Me.imgCustomize.Images.SetKeyName(4, "")
        Me.imgCustomize.Images.SetKeyName(5, "")
        Me.imgCustomize.Images.SetKeyName(6, "")
        Me.imgCustomize.Images.SetKeyName(7, "")
        Me.imgCustomize.Images.SetKeyName(8, "")
        Me.imgCustomize.Images.SetKeyName(9, "")
        Me.imgCustomize.Images.SetKeyName(10, "")
        Me.imgCustomize.Images.SetKeyName(11, "")
        Me.imgCustomize.Images.SetKeyName(12, "")
        Me.imgCustomize.Images.SetKeyName(13, "")
        Me.imgCustomize.Images.SetKeyName(14, "")
        Me.imgCustomize.Images.SetKeyName(15, "")
        Me.imgCustomize.Images.SetKeyName(16, "")
        Me.imgCustomize.Images.SetKeyName(17, "")
        Me.imgCustomize.Images.SetKeyName(18, "")
        Me.imgCustomize.Images.SetKeyName(19, "")
        Me.imgCustomize.Images.SetKeyName(20, "")
        Me.imgCustomize.Images.SetKeyName(21, "")
        '
        'lstCurrentToolbarButtons
        '
        Me.lstCurrentToolbarButtons.Alignment = System.Windows.Forms.ListViewAlignment.[Default]
        Me.lstCurrentToolbarButtons.AllowDrop = True
        Me.lstCurrentToolbarButtons.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lstCurrentToolbarButtons.HoverSelection = True
        Me.lstCurrentToolbarButtons.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem12, ListViewItem13, ListViewItem14, ListViewItem15, ListViewItem16, ListViewItem17, ListViewItem18, ListViewItem19, ListViewItem20, ListViewItem21, ListViewItem22, ListViewItem23, ListViewItem24, ListViewItem25, ListViewItem26, ListViewItem27})
        Me.lstCurrentToolbarButtons.LargeImageList = Me.imgCustomize
        Me.lstCurrentToolbarButtons.Location = New System.Drawing.Point(274, 30)
        Me.lstCurrentToolbarButtons.MultiSelect = False
        Me.lstCurrentToolbarButtons.Name = "lstCurrentToolbarButtons"
        Me.lstCurrentToolbarButtons.Size = New System.Drawing.Size(180, 160)
        Me.lstCurrentToolbarButtons.SmallImageList = Me.imgCustomize
        Me.lstCurrentToolbarButtons.TabIndex = 2
        Me.lstCurrentToolbarButtons.UseCompatibleStateImageBehavior = False
        Me.lstCurrentToolbarButtons.View = System.Windows.Forms.View.SmallIcon
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(198, 68)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(64, 22)
        Me.btnAdd.TabIndex = 3
        Me.btnAdd.Text = "Add->"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(198, 102)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(66, 22)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "<-Remove"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button4.Location = New System.Drawing.Point(462, 120)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(73, 22)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "Move Up"
        '
        'btnMoveDown
        '
        Me.btnMoveDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnMoveDown.Location = New System.Drawing.Point(462, 148)
        Me.btnMoveDown.Name = "btnMoveDown"
        Me.btnMoveDown.Size = New System.Drawing.Size(73, 22)
        Me.btnMoveDown.TabIndex = 3
        Me.btnMoveDown.Text = "Move Down"
        Me.btnMoveDown.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnClose.Location = New System.Drawing.Point(464, 204)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(64, 22)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "Close"
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button3.Location = New System.Drawing.Point(464, 232)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(64, 22)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "Reset"
        '
        'ComboBox1
        '
        Me.ComboBox1.Items.AddRange(New Object() {"No text labels", "Show text labels", "Selective text on right"})
        Me.ComboBox1.Location = New System.Drawing.Point(78, 204)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(184, 21)
        Me.ComboBox1.TabIndex = 4
        Me.ComboBox1.Text = "No text labels"
        '
        'ComboBox2
        '
        Me.ComboBox2.Items.AddRange(New Object() {"Small Icone", "Large Icone"})
        Me.ComboBox2.Location = New System.Drawing.Point(78, 232)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(184, 21)
        Me.ComboBox2.TabIndex = 4
        Me.ComboBox2.Text = "Large Icone"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(0, 208)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 16)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Text options:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(0, 232)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 18)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Icone options:"
        '
        'frmCustomizeInternetToolbar
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(542, 255)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.lstAvailbleToolbar)
        Me.Controls.Add(Me.lblCurrentToolbarButtons)
        Me.Controls.Add(Me.lblAvalibleToolbar)
        Me.Controls.Add(Me.lstCurrentToolbarButtons)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.btnMoveDown)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCustomizeInternetToolbar"
        Me.ShowInTaskbar = False
        Me.Text = "Customize Toolbar"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub

End Class
