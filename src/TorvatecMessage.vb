''' <summary>
''' The program's message dialog.
''' </summary>
Public Class TorvatecMessage

    Public Shared Function Show(ByVal strText As String, ByVal objButtons As MessageBoxButtons, ByVal objIcon As MessageBoxIcon, Optional ByVal objPosition As FormStartPosition = FormStartPosition.CenterScreen, Optional ByVal bolFlag As Boolean = False) As DialogResult
        Return MessageBox.Show(strText, Application.ProductName, objButtons, objIcon)
    End Function

    ''' <summary>
    ''' The caption form: intStyle carries the MessageBox style number (48 = exclamation).
    ''' </summary>
    Public Shared Function Show(ByVal strText As String, ByVal strCaption As String, ByVal objIcon As MessageBoxIcon, ByVal intStyle As Integer, ByVal bolFlag As Boolean) As DialogResult
        Return MessageBox.Show(strText, strCaption, MessageBoxButtons.OK, CType(intStyle, MessageBoxIcon) Or objIcon)
    End Function

End Class
