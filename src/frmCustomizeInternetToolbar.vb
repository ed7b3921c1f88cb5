' Constructs the form by calling InitializeComponent first, before anything else touches its
' controls.
Partial Class frmCustomizeInternetToolbar

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
