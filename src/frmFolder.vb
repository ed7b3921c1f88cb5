''' <summary>
''' Lets the user create a new folder under a chosen parent folder in a tree and stores it through
''' InsertOutlookFolder. On load, LoadFolders builds the tree from the GetOutFolders rows, and each
''' node's Tag holds the row's fld_ID. The first activation of each showing selects intNodeID. Each
''' selection then updates intParentFolder. OK trims the typed name, rejects an empty name or one
''' already used by a direct child of the selected node, and only then inserts the folder and
''' closes.
''' </summary>
Public Class frmFolder

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region "Button's Code"

    Private Sub btnCancle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancle.Click
        Me.Dispose(True)
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        strFolderName = txtFolderName.Text.Trim
        intParentFolder = CInt(trFolderSelect.SelectedNode.Tag)

        ' Trimming comes first, so a name made only of spaces counts as empty.
        If strFolderName = "" Then
            ' The "###" markers in the message text are turned into carriage returns so it shows
            ' on several lines.
            MessageBox.Show(objGlobalKeys.GetKey(32, TORVATECLanguage.[Nothing]).Replace("###", vbCr), "Outlook Express", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        ElseIf checkExisting(trFolderSelect.SelectedNode, strFolderName) = False Then
            MessageBox.Show(objGlobalKeys.GetKey(33, TORVATECLanguage.[Nothing]).Replace("###", vbCr), "Outlook Express", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            ' The new folder's parent is the fld_ID held in the selected node's Tag.
            InsertOutlookFolder(strFolderName, intParentFolder)
            ' Clearing the flag makes the next showing select intNodeID again.
            blnInitialSelectDone = False
            Me.Close()
        End If
    End Sub

    Private Sub frmFolder_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadFolders()
    End Sub

    Private Sub LoadFolders()
        Dim intCount As Integer

        Dim m_dt As DataTable

        trFolderSelect.Nodes.Clear()

        m_dt = GetOutFolders()
        For intCount = 0 To m_dt.Rows.Count - 1
            ' A row whose fld_Parent is 0 becomes a root. Any other row is added under the node
            ' GetParentNode finds by its fld_Parent, so the parent row must come earlier in the
            ' table than its children.
            If m_dt.Rows(intCount)("fld_Parent") = 0 Then
                Dim m_ParentNode As New TreeNode
                m_ParentNode = trFolderSelect.Nodes.Add(m_dt.Rows(intCount).Item("fld_Name"))
                m_ParentNode.Tag = m_dt.Rows(intCount).Item("fld_ID")

                m_ParentNode.ImageIndex = m_dt.Rows(intCount).Item("fld_img")
                m_ParentNode.SelectedImageIndex = m_dt.Rows(intCount).Item("fld_img")

            Else
                Dim m_getNode As New TreeNode
                m_getNode = GetParentNode(m_dt.Rows(intCount).Item("fld_Parent"), trFolderSelect)
                Dim m_ChildNode As New TreeNode
                m_ChildNode = m_getNode.Nodes.Add(m_dt.Rows(intCount).Item("fld_Name"))
                m_ChildNode.Tag = m_dt.Rows(intCount).Item("fld_ID")

                m_ChildNode.ImageIndex = m_dt.Rows(intCount).Item("fld_img")
                m_ChildNode.SelectedImageIndex = m_dt.Rows(intCount).Item("fld_img")
            End If
        Next

        If trFolderSelect.Nodes Is Nothing = False Then
            trFolderSelect.ExpandAll()
        End If

    End Sub

    Private Sub trFolderSelect_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles trFolderSelect.AfterSelect
        ' Selecting the node whose Tag is 2 disables OK, so no folder can be created under it.
        If e.Node.Tag = 2 Then
            btnOK.Enabled = False
        Else
            btnOK.Enabled = True
        End If

        intParentFolder = trFolderSelect.SelectedNode.Tag
    End Sub

    ''' <summary>
    ''' Returns True when the name is free, and False as soon as a matching child is found.
    ''' </summary>
    Private Function checkExisting(ByVal node As Windows.Forms.TreeNode, ByVal strName As String) As Boolean
        Dim blnCheck As Boolean = True
        For Each nodeX As TreeNode In node.Nodes
            ' Only direct children are checked, and the comparison is exact and case-sensitive.
            ' For example, "Work" and "work" are treated as different names.
            If nodeX.Text = strName Then
                blnCheck = False
                Exit For
            End If
        Next
        Return blnCheck
    End Function

    Private blnInitialSelectDone As Boolean = False

    ''' <summary>
    ''' Selects intNodeID on the first activation of each showing, so returning here keeps another
    ''' choice.
    ''' </summary>
    Private Sub frmFolder_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        If blnInitialSelectDone Then Return
        blnInitialSelectDone = True
        Dim m_Node As New TreeNode
        ' GetParentNode looks up the node whose Tag matches intNodeID.
        m_Node = GetParentNode(intNodeID, trFolderSelect)
        trFolderSelect.SelectedNode = m_Node
        trFolderSelect.Focus()
    End Sub

#End Region

End Class
