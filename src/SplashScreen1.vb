' Gives the splash form rounded corners when it loads and closes the form when the timer ticks.
' The Load handler calls adjustForm, which traces four corner arcs into a path and sets that path
' as the form's clipping Region.
Public NotInheritable Partial Class SplashScreen1

    Private Sub timer1_Tick(ByVal sender As Object, ByVal e As EventArgs)

        Me.Close()

    End Sub

    Private Sub SplashScreen1_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        adjustForm()
    End Sub

    Private Sub adjustForm()
        Dim path = New Drawing2D.GraphicsPath()
        Const left As Single = 0
        Const top As Single = 0
        Dim width As Single = Me.Size.Width
        Dim height As Single = Me.Size.Height
        ' Diameter of each corner arc, so the corner radius is 7.5 pixels.
        Dim curveSize As Single = 15.0!

        ' Build the path
        path.AddArc(left, top, curveSize, curveSize, 180, 90)
        ' Arcs run clockwise from the top-left, and AddArc links each new arc to the previous one
        ' with a straight edge.
        path.AddArc(width - curveSize, top, curveSize, curveSize, 270, 90)
        path.AddArc(width - curveSize, height - curveSize, curveSize, curveSize, 0, 90)
        path.AddArc(left, height - curveSize, curveSize, curveSize, 90, 90)
        ' Adds the remaining left edge from the bottom-left arc back up to the first arc.
        path.CloseAllFigures()

        ' Set the resulting path as the form's region.
        Me.Region = New Region(path)
        path.Dispose()
    End Sub
End Class
