<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMessageRules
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMessageRules))
        Me.tcMessageRules = New System.Windows.Forms.TabControl
        Me.tpMailRules = New System.Windows.Forms.TabPage
        Me.Label1 = New System.Windows.Forms.Label
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.lstMailRules = New System.Windows.Forms.ListView
        Me.btnMailMoveDown = New System.Windows.Forms.Button
        Me.btnMailMoveUp = New System.Windows.Forms.Button
        Me.btnApplyNow = New System.Windows.Forms.Button
        Me.btnRemove = New System.Windows.Forms.Button
        Me.btnCopy = New System.Windows.Forms.Button
        Me.btnModify = New System.Windows.Forms.Button
        Me.btnNew = New System.Windows.Forms.Button
        Me.lblMailRulesInfo = New System.Windows.Forms.Label
        Me.TpNewsRules = New System.Windows.Forms.TabPage
        Me.lblRuledescription = New System.Windows.Forms.Label
        Me.lstvRuleDescryption = New System.Windows.Forms.ListView
        Me.lstvNewsRule = New System.Windows.Forms.ListView
        Me.btnNewsMoveUP = New System.Windows.Forms.Button
        Me.btnNewsUp = New System.Windows.Forms.Button
        Me.btnNewsApply = New System.Windows.Forms.Button
        Me.btnNewsRemove = New System.Windows.Forms.Button
        Me.btnNewsCopy = New System.Windows.Forms.Button
        Me.btnNewsModify = New System.Windows.Forms.Button
        Me.btnNewsNew = New System.Windows.Forms.Button
        Me.lblNewsRules = New System.Windows.Forms.Label
        Me.tpBlockedSender = New System.Windows.Forms.TabPage
        Me.ListView2 = New System.Windows.Forms.ListView
        Me.ColMail = New System.Windows.Forms.ColumnHeader
        Me.ColHNews = New System.Windows.Forms.ColumnHeader
        Me.colHEmail = New System.Windows.Forms.ColumnHeader
        Me.btnBlockedSenderRemove = New System.Windows.Forms.Button
        Me.btnBlockedSenderModify = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.lblMessageFrom = New System.Windows.Forms.Label
        Me.btnOk = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.tcMessageRules.SuspendLayout()
        Me.tpMailRules.SuspendLayout()
        Me.TpNewsRules.SuspendLayout()
        Me.tpBlockedSender.SuspendLayout()
        Me.SuspendLayout()
        '
        'tcMessageRules
        '
        Me.tcMessageRules.AccessibleDescription = Nothing
        Me.tcMessageRules.AccessibleName = Nothing
        resources.ApplyResources(Me.tcMessageRules, "tcMessageRules")
        Me.tcMessageRules.BackgroundImage = Nothing
        Me.tcMessageRules.Controls.Add(Me.tpMailRules)
        Me.tcMessageRules.Controls.Add(Me.TpNewsRules)
        Me.tcMessageRules.Controls.Add(Me.tpBlockedSender)
        Me.tcMessageRules.Font = Nothing
        Me.tcMessageRules.Name = "tcMessageRules"
        Me.tcMessageRules.SelectedIndex = 0
        '
        'tpMailRules
        '
        Me.tpMailRules.AccessibleDescription = Nothing
        Me.tpMailRules.AccessibleName = Nothing
        resources.ApplyResources(Me.tpMailRules, "tpMailRules")
        Me.tpMailRules.BackgroundImage = Nothing
        Me.tpMailRules.Controls.Add(Me.Label1)
        Me.tpMailRules.Controls.Add(Me.ListView1)
        Me.tpMailRules.Controls.Add(Me.lstMailRules)
        Me.tpMailRules.Controls.Add(Me.btnMailMoveDown)
        Me.tpMailRules.Controls.Add(Me.btnMailMoveUp)
        Me.tpMailRules.Controls.Add(Me.btnApplyNow)
        Me.tpMailRules.Controls.Add(Me.btnRemove)
        Me.tpMailRules.Controls.Add(Me.btnCopy)
        Me.tpMailRules.Controls.Add(Me.btnModify)
        Me.tpMailRules.Controls.Add(Me.btnNew)
        Me.tpMailRules.Controls.Add(Me.lblMailRulesInfo)
        Me.tpMailRules.Font = Nothing
        Me.tpMailRules.Name = "tpMailRules"
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = Nothing
        Me.Label1.AccessibleName = Nothing
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Font = Nothing
        Me.Label1.Name = "Label1"
        '
        'ListView1
        '
        Me.ListView1.AccessibleDescription = Nothing
        Me.ListView1.AccessibleName = Nothing
        resources.ApplyResources(Me.ListView1, "ListView1")
        Me.ListView1.BackgroundImage = Nothing
        Me.ListView1.Font = Nothing
        Me.ListView1.Name = "ListView1"
        Me.ListView1.UseCompatibleStateImageBehavior = False
        '
        'lstMailRules
        '
        Me.lstMailRules.AccessibleDescription = Nothing
        Me.lstMailRules.AccessibleName = Nothing
        resources.ApplyResources(Me.lstMailRules, "lstMailRules")
        Me.lstMailRules.BackgroundImage = Nothing
        Me.lstMailRules.Font = Nothing
        Me.lstMailRules.Name = "lstMailRules"
        Me.lstMailRules.UseCompatibleStateImageBehavior = False
        '
        'btnMailMoveDown
        '
        Me.btnMailMoveDown.AccessibleDescription = Nothing
        Me.btnMailMoveDown.AccessibleName = Nothing
        resources.ApplyResources(Me.btnMailMoveDown, "btnMailMoveDown")
        Me.btnMailMoveDown.BackgroundImage = Nothing
        Me.btnMailMoveDown.Font = Nothing
        Me.btnMailMoveDown.Name = "btnMailMoveDown"
        '
        'btnMailMoveUp
        '
        Me.btnMailMoveUp.AccessibleDescription = Nothing
        Me.btnMailMoveUp.AccessibleName = Nothing
        resources.ApplyResources(Me.btnMailMoveUp, "btnMailMoveUp")
        Me.btnMailMoveUp.BackgroundImage = Nothing
        Me.btnMailMoveUp.Font = Nothing
        Me.btnMailMoveUp.Name = "btnMailMoveUp"
        '
        'btnApplyNow
        '
        Me.btnApplyNow.AccessibleDescription = Nothing
        Me.btnApplyNow.AccessibleName = Nothing
        resources.ApplyResources(Me.btnApplyNow, "btnApplyNow")
        Me.btnApplyNow.BackgroundImage = Nothing
        Me.btnApplyNow.Font = Nothing
        Me.btnApplyNow.Name = "btnApplyNow"
        '
        'btnRemove
        '
        Me.btnRemove.AccessibleDescription = Nothing
        Me.btnRemove.AccessibleName = Nothing
        resources.ApplyResources(Me.btnRemove, "btnRemove")
        Me.btnRemove.BackgroundImage = Nothing
        Me.btnRemove.Font = Nothing
        Me.btnRemove.Name = "btnRemove"
        '
        'btnCopy
        '
        Me.btnCopy.AccessibleDescription = Nothing
        Me.btnCopy.AccessibleName = Nothing
        resources.ApplyResources(Me.btnCopy, "btnCopy")
        Me.btnCopy.BackgroundImage = Nothing
        Me.btnCopy.Font = Nothing
        Me.btnCopy.Name = "btnCopy"
        '
        'btnModify
        '
        Me.btnModify.AccessibleDescription = Nothing
        Me.btnModify.AccessibleName = Nothing
        resources.ApplyResources(Me.btnModify, "btnModify")
        Me.btnModify.BackgroundImage = Nothing
        Me.btnModify.Font = Nothing
        Me.btnModify.Name = "btnModify"
        '
        'btnNew
        '
        Me.btnNew.AccessibleDescription = Nothing
        Me.btnNew.AccessibleName = Nothing
        resources.ApplyResources(Me.btnNew, "btnNew")
        Me.btnNew.BackgroundImage = Nothing
        Me.btnNew.Font = Nothing
        Me.btnNew.Name = "btnNew"
        '
        'lblMailRulesInfo
        '
        Me.lblMailRulesInfo.AccessibleDescription = Nothing
        Me.lblMailRulesInfo.AccessibleName = Nothing
        resources.ApplyResources(Me.lblMailRulesInfo, "lblMailRulesInfo")
        Me.lblMailRulesInfo.Font = Nothing
        Me.lblMailRulesInfo.Name = "lblMailRulesInfo"
        '
        'TpNewsRules
        '
        Me.TpNewsRules.AccessibleDescription = Nothing
        Me.TpNewsRules.AccessibleName = Nothing
        resources.ApplyResources(Me.TpNewsRules, "TpNewsRules")
        Me.TpNewsRules.BackgroundImage = Nothing
        Me.TpNewsRules.Controls.Add(Me.lblRuledescription)
        Me.TpNewsRules.Controls.Add(Me.lstvRuleDescryption)
        Me.TpNewsRules.Controls.Add(Me.lstvNewsRule)
        Me.TpNewsRules.Controls.Add(Me.btnNewsMoveUP)
        Me.TpNewsRules.Controls.Add(Me.btnNewsUp)
        Me.TpNewsRules.Controls.Add(Me.btnNewsApply)
        Me.TpNewsRules.Controls.Add(Me.btnNewsRemove)
        Me.TpNewsRules.Controls.Add(Me.btnNewsCopy)
        Me.TpNewsRules.Controls.Add(Me.btnNewsModify)
        Me.TpNewsRules.Controls.Add(Me.btnNewsNew)
        Me.TpNewsRules.Controls.Add(Me.lblNewsRules)
        Me.TpNewsRules.Font = Nothing
        Me.TpNewsRules.Name = "TpNewsRules"
        '
        'lblRuledescription
        '
        Me.lblRuledescription.AccessibleDescription = Nothing
        Me.lblRuledescription.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRuledescription, "lblRuledescription")
        Me.lblRuledescription.Font = Nothing
        Me.lblRuledescription.Name = "lblRuledescription"
        '
        'lstvRuleDescryption
        '
        Me.lstvRuleDescryption.AccessibleDescription = Nothing
        Me.lstvRuleDescryption.AccessibleName = Nothing
        resources.ApplyResources(Me.lstvRuleDescryption, "lstvRuleDescryption")
        Me.lstvRuleDescryption.BackgroundImage = Nothing
        Me.lstvRuleDescryption.Font = Nothing
        Me.lstvRuleDescryption.Name = "lstvRuleDescryption"
        Me.lstvRuleDescryption.UseCompatibleStateImageBehavior = False
        '
        'lstvNewsRule
        '
        Me.lstvNewsRule.AccessibleDescription = Nothing
        Me.lstvNewsRule.AccessibleName = Nothing
        resources.ApplyResources(Me.lstvNewsRule, "lstvNewsRule")
        Me.lstvNewsRule.BackgroundImage = Nothing
        Me.lstvNewsRule.Font = Nothing
        Me.lstvNewsRule.Name = "lstvNewsRule"
        Me.lstvNewsRule.UseCompatibleStateImageBehavior = False
        '
        'btnNewsMoveUP
        '
        Me.btnNewsMoveUP.AccessibleDescription = Nothing
        Me.btnNewsMoveUP.AccessibleName = Nothing
        resources.ApplyResources(Me.btnNewsMoveUP, "btnNewsMoveUP")
        Me.btnNewsMoveUP.BackgroundImage = Nothing
        Me.btnNewsMoveUP.Font = Nothing
        Me.btnNewsMoveUP.Name = "btnNewsMoveUP"
        '
        'btnNewsUp
        '
        Me.btnNewsUp.AccessibleDescription = Nothing
        Me.btnNewsUp.AccessibleName = Nothing
        resources.ApplyResources(Me.btnNewsUp, "btnNewsUp")
        Me.btnNewsUp.BackgroundImage = Nothing
        Me.btnNewsUp.Font = Nothing
        Me.btnNewsUp.Name = "btnNewsUp"
        '
        'btnNewsApply
        '
        Me.btnNewsApply.AccessibleDescription = Nothing
        Me.btnNewsApply.AccessibleName = Nothing
        resources.ApplyResources(Me.btnNewsApply, "btnNewsApply")
        Me.btnNewsApply.BackgroundImage = Nothing
        Me.btnNewsApply.Font = Nothing
        Me.btnNewsApply.Name = "btnNewsApply"
        '
        'btnNewsRemove
        '
        Me.btnNewsRemove.AccessibleDescription = Nothing
        Me.btnNewsRemove.AccessibleName = Nothing
        resources.ApplyResources(Me.btnNewsRemove, "btnNewsRemove")
        Me.btnNewsRemove.BackgroundImage = Nothing
        Me.btnNewsRemove.Font = Nothing
        Me.btnNewsRemove.Name = "btnNewsRemove"
        '
        'btnNewsCopy
        '
        Me.btnNewsCopy.AccessibleDescription = Nothing
        Me.btnNewsCopy.AccessibleName = Nothing
        resources.ApplyResources(Me.btnNewsCopy, "btnNewsCopy")
        Me.btnNewsCopy.BackgroundImage = Nothing
        Me.btnNewsCopy.Font = Nothing
        Me.btnNewsCopy.Name = "btnNewsCopy"
        '
        'btnNewsModify
        '
        Me.btnNewsModify.AccessibleDescription = Nothing
        Me.btnNewsModify.AccessibleName = Nothing
        resources.ApplyResources(Me.btnNewsModify, "btnNewsModify")
        Me.btnNewsModify.BackgroundImage = Nothing
        Me.btnNewsModify.Font = Nothing
        Me.btnNewsModify.Name = "btnNewsModify"
        '
        'btnNewsNew
        '
        Me.btnNewsNew.AccessibleDescription = Nothing
        Me.btnNewsNew.AccessibleName = Nothing
        resources.ApplyResources(Me.btnNewsNew, "btnNewsNew")
        Me.btnNewsNew.BackgroundImage = Nothing
        Me.btnNewsNew.Font = Nothing
        Me.btnNewsNew.Name = "btnNewsNew"
        '
        'lblNewsRules
        '
        Me.lblNewsRules.AccessibleDescription = Nothing
        Me.lblNewsRules.AccessibleName = Nothing
        resources.ApplyResources(Me.lblNewsRules, "lblNewsRules")
        Me.lblNewsRules.Font = Nothing
        Me.lblNewsRules.Name = "lblNewsRules"
        '
        'tpBlockedSender
        '
        Me.tpBlockedSender.AccessibleDescription = Nothing
        Me.tpBlockedSender.AccessibleName = Nothing
        resources.ApplyResources(Me.tpBlockedSender, "tpBlockedSender")
        Me.tpBlockedSender.BackgroundImage = Nothing
        Me.tpBlockedSender.Controls.Add(Me.ListView2)
        Me.tpBlockedSender.Controls.Add(Me.btnBlockedSenderRemove)
        Me.tpBlockedSender.Controls.Add(Me.btnBlockedSenderModify)
        Me.tpBlockedSender.Controls.Add(Me.btnAdd)
        Me.tpBlockedSender.Controls.Add(Me.lblMessageFrom)
        Me.tpBlockedSender.Font = Nothing
        Me.tpBlockedSender.Name = "tpBlockedSender"
        '
        'ListView2
        '
        Me.ListView2.AccessibleDescription = Nothing
        Me.ListView2.AccessibleName = Nothing
        resources.ApplyResources(Me.ListView2, "ListView2")
        Me.ListView2.BackgroundImage = Nothing
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColMail, Me.ColHNews, Me.colHEmail})
        Me.ListView2.Font = Nothing
        Me.ListView2.Name = "ListView2"
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        'ColMail
        '
        resources.ApplyResources(Me.ColMail, "ColMail")
        '
        'ColHNews
        '
        resources.ApplyResources(Me.ColHNews, "ColHNews")
        '
        'colHEmail
        '
        resources.ApplyResources(Me.colHEmail, "colHEmail")
        '
        'btnBlockedSenderRemove
        '
        Me.btnBlockedSenderRemove.AccessibleDescription = Nothing
        Me.btnBlockedSenderRemove.AccessibleName = Nothing
        resources.ApplyResources(Me.btnBlockedSenderRemove, "btnBlockedSenderRemove")
        Me.btnBlockedSenderRemove.BackgroundImage = Nothing
        Me.btnBlockedSenderRemove.Font = Nothing
        Me.btnBlockedSenderRemove.Name = "btnBlockedSenderRemove"
        '
        'btnBlockedSenderModify
        '
        Me.btnBlockedSenderModify.AccessibleDescription = Nothing
        Me.btnBlockedSenderModify.AccessibleName = Nothing
        resources.ApplyResources(Me.btnBlockedSenderModify, "btnBlockedSenderModify")
        Me.btnBlockedSenderModify.BackgroundImage = Nothing
        Me.btnBlockedSenderModify.Font = Nothing
        Me.btnBlockedSenderModify.Name = "btnBlockedSenderModify"
        '
        'btnAdd
        '
        Me.btnAdd.AccessibleDescription = Nothing
        Me.btnAdd.AccessibleName = Nothing
        resources.ApplyResources(Me.btnAdd, "btnAdd")
        Me.btnAdd.BackgroundImage = Nothing
        Me.btnAdd.Font = Nothing
        Me.btnAdd.Name = "btnAdd"
        '
        'lblMessageFrom
        '
        Me.lblMessageFrom.AccessibleDescription = Nothing
        Me.lblMessageFrom.AccessibleName = Nothing
        resources.ApplyResources(Me.lblMessageFrom, "lblMessageFrom")
        Me.lblMessageFrom.Font = Nothing
        Me.lblMessageFrom.Name = "lblMessageFrom"
        '
        'btnOk
        '
        Me.btnOk.AccessibleDescription = Nothing
        Me.btnOk.AccessibleName = Nothing
        resources.ApplyResources(Me.btnOk, "btnOk")
        Me.btnOk.BackgroundImage = Nothing
        Me.btnOk.Font = Nothing
        Me.btnOk.Name = "btnOk"
        '
        'btnCancel
        '
        Me.btnCancel.AccessibleDescription = Nothing
        Me.btnCancel.AccessibleName = Nothing
        resources.ApplyResources(Me.btnCancel, "btnCancel")
        Me.btnCancel.BackgroundImage = Nothing
        Me.btnCancel.Font = Nothing
        Me.btnCancel.Name = "btnCancel"
        '
        'frmMessageRules
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.tcMessageRules)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.Icon = Nothing
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMessageRules"
        Me.ShowInTaskbar = False
        Me.TopMost = True
        Me.tcMessageRules.ResumeLayout(False)
        Me.tpMailRules.ResumeLayout(False)
        Me.tpMailRules.PerformLayout()
        Me.TpNewsRules.ResumeLayout(False)
        Me.TpNewsRules.PerformLayout()
        Me.tpBlockedSender.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tpMailRules As System.Windows.Forms.TabPage
    Friend WithEvents TpNewsRules As System.Windows.Forms.TabPage
    Friend WithEvents tpBlockedSender As System.Windows.Forms.TabPage
    Friend WithEvents lblMailRulesInfo As System.Windows.Forms.Label
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents btnModify As System.Windows.Forms.Button
    Friend WithEvents btnCopy As System.Windows.Forms.Button
    Friend WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents btnApplyNow As System.Windows.Forms.Button
    Friend WithEvents lstMailRules As System.Windows.Forms.ListView
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblRuledescription As System.Windows.Forms.Label
    Friend WithEvents lstvRuleDescryption As System.Windows.Forms.ListView
    Friend WithEvents lstvNewsRule As System.Windows.Forms.ListView
    Friend WithEvents btnNewsMoveUP As System.Windows.Forms.Button
    Friend WithEvents btnNewsUp As System.Windows.Forms.Button
    Friend WithEvents btnNewsApply As System.Windows.Forms.Button
    Friend WithEvents btnNewsRemove As System.Windows.Forms.Button
    Friend WithEvents btnNewsCopy As System.Windows.Forms.Button
    Friend WithEvents btnNewsModify As System.Windows.Forms.Button
    Friend WithEvents btnNewsNew As System.Windows.Forms.Button
    Friend WithEvents lblNewsRules As System.Windows.Forms.Label
    Friend WithEvents btnMailMoveUp As System.Windows.Forms.Button
    Friend WithEvents btnMailMoveDown As System.Windows.Forms.Button
    Friend WithEvents lblMessageFrom As System.Windows.Forms.Label
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnBlockedSenderModify As System.Windows.Forms.Button
    Friend WithEvents btnBlockedSenderRemove As System.Windows.Forms.Button
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents ColMail As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColHNews As System.Windows.Forms.ColumnHeader
    Friend WithEvents colHEmail As System.Windows.Forms.ColumnHeader
    Friend WithEvents tcMessageRules As System.Windows.Forms.TabControl
End Class
