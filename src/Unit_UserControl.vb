Public Class Unit_UserControl

    Private Const WM_HSCROLL As Integer = &H114
    Private Const WM_VSCROLL As Integer = &H115
    Protected Overrides Sub WndProc(ByRef msg As Message)
        If msg.Msg = WM_VSCROLL OrElse msg.Msg = WM_HSCROLL Then
            ' Scrolling alone doesn't move focus here, so take it first.
            Me.Focus()
        End If

        ' Runs for every message; skipping it would stop scrolling.
        MyBase.WndProc(msg)
    End Sub

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

End Class
