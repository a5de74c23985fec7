''' <summary>
''' Tests the maze through real behaviour: they build the main form the way the application does, by
''' reflection on My.MyApplication, and raise PictureBox1 mouse moves through Control.OnMouseMove.
''' They check the title and the real screen Cursor.Position. They expect these pixels on every
''' level: (35,35) is path, (0,0) is wall and (270,270) is the finish.
''' </summary>
Public Class MazeTests

    ' Starts the program as My.MyApplication does and shows its main form.
    Private Shared Function StartForm() As MouseMazeDemo.Form1
        Dim app As New Global.My.MyApplication()
        ' OnCreateMainForm fills MainForm, so it must run before the property is read.
        GetType(Global.My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Dim form As MouseMazeDemo.Form1 = GetType(Global.My.MyApplication).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app)
        form.Show()
        Return form
    End Function

    ' Moves the mouse over the maze as a real mouse move reaches it.
    Private Shared Sub MoveMouse(ByVal form As MouseMazeDemo.Form1, ByVal x As Integer, ByVal y As Integer)
        ' OnMouseMove is protected on Control, so it is called by reflection, and it raises the
        ' MouseMove event that Form1 handles.
        GetType(Control).GetMethod("OnMouseMove", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.PictureBox1, {New MouseEventArgs(MouseButtons.None, 0, x, y, 0)})
    End Sub

    <Fact>
    Public Sub StartShowsLevelOneWithPointerAtStart()
        Using form = StartForm()
            Assert.Equal("Mouse Maze - Level 1", form.Text)
            Assert.NotNull(form.PictureBox1.Image)
            Assert.Equal(form.PictureBox1.PointToScreen(New Point(30, 30)), Cursor.Position)
        End Using
    End Sub

    <Fact>
    Public Sub PathAndOutsideChangeNothing_WallPutsPointerBackAtStart()
        Using form = StartForm()
            Dim onPath = form.PictureBox1.PointToScreen(New Point(35, 35))
            ' The pointer starts off StartPoint, so an unchanged position proves that the path,
            ' the outside point and the negative x each left it alone.
            Cursor.Position = onPath
            MoveMouse(form, 35, 35)
            MoveMouse(form, 320, 320)
            MoveMouse(form, -1, 10)
            Assert.Equal(onPath, Cursor.Position)
            Assert.Equal("Mouse Maze - Level 1", form.Text)
            MoveMouse(form, 0, 0)
            Assert.Equal(form.PictureBox1.PointToScreen(New Point(30, 30)), Cursor.Position)
        End Using
    End Sub

    <Fact>
    Public Sub FinishShowsNextLevel_SixthFinishWinsAndStops()
        Using form = StartForm()
            ' Each finish advances one level, so five moves reach level 6.
            For level = 2 To 6
                MoveMouse(form, 270, 270)
                Assert.Equal("Mouse Maze - Level " & level, form.Text)
            Next
            MoveMouse(form, 270, 270)
            Assert.Equal("Mouse Maze - You won!", form.Text)
            ' After the win, a wall move must leave this position, because the handler returns
            ' early.
            Cursor.Position = form.PictureBox1.PointToScreen(New Point(35, 35))
            MoveMouse(form, 0, 0)
            Assert.Equal(form.PictureBox1.PointToScreen(New Point(35, 35)), Cursor.Position)
        End Using
    End Sub

End Class
