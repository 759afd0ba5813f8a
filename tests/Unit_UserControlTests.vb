<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Unit_UserControlTests

    ' Hands messages to the list's own WndProc, as the window would.
    Private Class ScrolledList
        Inherits Global.Teldalor.Unit_UserControl
        Public Sub Hand(msg As Integer)
            WndProc(Message.Create(Handle, msg, IntPtr.Zero, IntPtr.Zero))
        End Sub
    End Class

    <Fact>
    Public Sub ScrollingTakesTheFocus()
        Using form As New Form()
            Dim box As New TextBox()
            Dim list As New ScrolledList() With {.Top = 30}
            form.Controls.AddRange({box, list})
            form.Show()
            ' Each message is handed in turn: the two nonzero ones must move focus to the list,
            ' while 0 must leave it on the box.
            For Each msg In {&H115, &H114, 0}
                ' Focus returns to the box before each message, so every case starts from the same
                ' state.
                box.Focus()
                ' DoEvents lets the focus change be processed before Focused is read.
                Application.DoEvents()
                Assert.True(box.Focused)
                list.Hand(msg)
                Application.DoEvents()
                Assert.Equal(msg <> 0, list.Focused)
                Assert.Equal(msg = 0, box.Focused)
            Next
        End Using
    End Sub

End Class
