Namespace MouseMazeDemo

    Public Class Form1

        Private ReadOnly StartPoint As New Point(30, 30)
        ''' <summary>
        ''' Order sets play order, and the last entry is the final level. In each bitmap a black
        ''' pixel is a wall and a red pixel is the finish.
        ''' </summary>
        Private ReadOnly Levels As Bitmap() = {My.Resources.BitmapOne, My.Resources.BitmapTwo, My.Resources.BitmapThree,
                                               My.Resources.BitmapFortyFour, My.Resources.BitmapFive, My.Resources.BitmapSix}
        Private Level As Integer
        ''' <summary>
        ''' Once set, Won is never cleared, so every later mouse move is ignored.
        ''' </summary>
        Private Won As Boolean

        Private Sub Form1_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Shown
            My.Computer.Audio.Play(My.Resources.title__2_, AudioPlayMode.BackgroundLoop)
            ShowLevel(0)
        End Sub

        Private Sub ShowLevel(ByVal index As Integer)
            Level = index
            PictureBox1.Image = Levels(index)
            Text = "Mouse Maze - Level " & (index + 1)
            ' StartPoint is in PictureBox1 client coordinates, so it is converted to screen
            ' coordinates before the real pointer is moved.
            Cursor.Position = PictureBox1.PointToScreen(StartPoint)
        End Sub

        Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PictureBox1.MouseMove
            Dim map As Bitmap = Levels(Level)
            ' GetPixel throws on coordinates outside the bitmap, and the box can report points
            ' beyond the image, such as negative ones.
            If Won OrElse e.X < 0 OrElse e.Y < 0 OrElse e.X >= map.Width OrElse e.Y >= map.Height Then Return
            ' ToArgb compares colour values only, so a pixel read from a bitmap matches
            ' Color.Black even though it is not a named colour.
            Dim colour As Integer = map.GetPixel(e.X, e.Y).ToArgb()
            If colour = Color.Black.ToArgb() Then
                Cursor.Position = PictureBox1.PointToScreen(StartPoint)
            ElseIf colour = Color.Red.ToArgb() Then
                ' With six bitmaps, red on index 5 ends the game instead of calling ShowLevel(6),
                ' which would index past the array.
                If Level = Levels.Length - 1 Then
                    Won = True
                    Text = "Mouse Maze - You won!"
                Else
                    ShowLevel(Level + 1)
                End If
            End If
        End Sub

    End Class

End Namespace
