''' <summary>
''' One class, so that no two forms run side by side and mix their message boxes.
''' </summary>
Public Class Form1Tests
    Private Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>
    ''' Runs the action and returns the text of each message box it shows, closing each box.
    ''' </summary>
    Private Function Messages(ByVal action As Action) As List(Of String)
        Dim shown As New List(Of String)
        ' A modal message box blocks the action in its own message loop, which still raises this
        ' timer's Tick every 10 ms, so each box's text is read and the box is closed, letting the
        ' action return.
        Using watcher As New Timer With {.Interval = 10}
            AddHandler watcher.Tick, Sub()
                                         ' The open forms are copied to a list first because
                                         ' closing a box changes Application.OpenForms during the
                                         ' loop.
                                         For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                             If box.GetType().Name = "MessageBoxForm" Then
                                                 ' The text is read by reflection from a non-public
                                                 ' field of the box's form.
                                                 shown.Add(CStr(box.GetType().GetField("msgbox_text", Hidden).GetValue(box)))
                                                 box.Close()
                                             End If
                                         Next
                                     End Sub
            watcher.Start()
            action()
        End Using
        ' The list is empty if the action showed no box.
        Return shown
    End Function

    Private Sub MoveOver(ByVal target As Control)
        ' Calling OnMouseMove raises the control's MouseMove handlers as if the pointer rested at
        ' (1, 1) with no button pressed, so no real mouse is needed.
        GetType(Control).GetMethod("OnMouseMove", Hidden).Invoke(target, {New MouseEventArgs(MouseButtons.None, 0, 1, 1, 0)})
    End Sub

    Private Function ShownForm() As Form1
        Dim game As New Form1
        ' Showing the form through Messages closes any box it shows on load, so each test begins
        ' with no box open.
        Messages(AddressOf game.Show)
        Return game
    End Function

    <Fact>
    Public Sub StartShowsTheInstructions()
        Using closer As New Timer With {.Interval = 50}
            ' Once the instructions box is closed, only the main form remains open, so closing it
            ' lets Main return.
            AddHandler closer.Tick, Sub() If Application.OpenForms.Count = 1 Then Application.OpenForms(0).Close()
            closer.Start()
            Assert.Equal({"Click ""Start"" to start. Roll over ""End"" to win. Don't hit the white wall."},
                         Messages(Sub() WindowsApplication1.My.MyApplication.Main({})))
        End Using
    End Sub

    <Fact>
    Public Sub EndWinsOnceAfterStart()
        Using game As Form1 = ShownForm()
            game.Button1.PerformClick()
            ' Exactly one message is expected, so the second move over End must show nothing.
            Assert.Equal({"You Win!!!!"}, Messages(Sub()
                                                      MoveOver(game.Button2)
                                                      MoveOver(game.Button2)
                                                  End Sub))
        End Using
    End Sub

    <Fact>
    Public Sub EachWallLosesOnceAfterStart()
        Using game As Form1 = ShownForm()
            For Each wall As Button In {game.Button3, game.Button4, game.Button5, game.Button6, game.Button7, game.Button8,
                                        game.Button9, game.Button10, game.Button11, game.Button12, game.Button13}
                ' Start is clicked again for each wall because each wall is expected to show its
                ' own loss message.
                game.Button1.PerformClick()
                Assert.Equal({"You Lose."}, Messages(Sub()
                                                         MoveOver(wall)
                                                         MoveOver(wall)
                                                     End Sub))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub NothingShowsBeforeStart()
        Using game As Form1 = ShownForm()
            Assert.Empty(Messages(Sub()
                                      MoveOver(game.Button2)
                                      MoveOver(game.Button3)
                                      MoveOver(game.Button13)
                                  End Sub))
        End Using
    End Sub

    <Fact>
    Public Sub MovingWallGrowsTo53AndShrinksTo10()
        Using game As Form1 = ShownForm()
            ' OnTick is invoked directly so that each tick happens when the test calls it, without
            ' waiting on the timer.
            Dim tick As MethodInfo = GetType(Timer).GetMethod("OnTick", Hidden)
            Dim height As Integer = game.Button13.Height
            tick.Invoke(game.Timer1, {EventArgs.Empty})
            Dim stepBy As Integer = game.Button13.Height - height
            ' The first tick shows the starting direction, one pixel up or down.
            Assert.Contains(stepBy, {1, -1})
            Dim seen As New HashSet(Of Integer)
            For i As Integer = 1 To 100
                height = game.Button13.Height
                ' At the bounds the expected step reverses, so a height of 52 growing by 1 reaches
                ' 53, and the next tick takes it back to 52.
                If height = 53 Then stepBy = -1
                If height = 10 Then stepBy = 1
                tick.Invoke(game.Timer1, {EventArgs.Empty})
                Assert.Equal(height + stepBy, game.Button13.Height)
                seen.Add(game.Button13.Height)
            Next
            ' A full sweep between 10 and 53 takes 43 ticks, so 100 ticks reach both bounds from
            ' any start height within that range.
            Assert.Contains(53, seen)
            Assert.Contains(10, seen)
        End Using
    End Sub
End Class
