''' <summary>
''' A maze game in which clicking Button1 arms a round by setting mode to 1. While the round is
''' armed, moving the pointer over Button2 reports a win and moving over any of Button3 to Button13
''' reports a loss. Each of these handlers clears mode after its message, so only the first contact
''' after a start counts. Timer1 keeps resizing Button13, whose reach therefore changes while the
''' player moves.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' mode is 1 only between a Start click and the next win or loss message; at 0 every pointer
    ''' handler does nothing, so touching walls before starting is harmless.
    ''' </summary>
    Dim mode As Integer = 0
    ''' <summary>
    ''' 0 makes the next Timer1 tick grow Button13 and 1 makes it shrink; only Timer1_Tick reads or
    ''' changes it.
    ''' </summary>
    Dim direction As Integer = 0
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Clicking again while a round is armed changes nothing; this click is the only way to arm
        ' a new round.
        mode = 1
    End Sub

    Private Sub Button2_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseMove
        If mode = 1 Then
            MsgBox("You Win!!!!")
            ' Clearing mode stops further movement over Button2 or any wall from showing another
            ' message until Start is clicked again.
            mode = 0
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MsgBox("Click ""Start"" to start. Roll over ""End"" to win. Don't hit the white wall.")
    End Sub

    Private Sub Button12_MouseMove(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.MouseMove
        If mode = 1 Then
            MsgBox("You Lose.")
            mode = 0
        End If
    End Sub

    Private Sub Button11_MouseMove(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.MouseMove
        If mode = 1 Then
            MsgBox("You Lose.")
            mode = 0
        End If
    End Sub

    Private Sub Button10_MouseMove(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.MouseMove
        If mode = 1 Then
            MsgBox("You Lose.")
            mode = 0
        End If
    End Sub

    Private Sub Button9_MouseMove(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.MouseMove
        If mode = 1 Then
            MsgBox("You Lose.")
            mode = 0
        End If
    End Sub

    Private Sub Button8_MouseMove(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.MouseMove
        If mode = 1 Then
            MsgBox("You Lose.")
            mode = 0
        End If
    End Sub

    Private Sub Button7_MouseMove(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.MouseMove
        If mode = 1 Then
            MsgBox("You Lose.")
            mode = 0
        End If
    End Sub

    Private Sub Button6_MouseMove(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.MouseMove
        If mode = 1 Then
            MsgBox("You Lose.")
            mode = 0
        End If
    End Sub

    Private Sub Button5_MouseMove(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.MouseMove
        If mode = 1 Then
            MsgBox("You Lose.")
            mode = 0
        End If
    End Sub

    Private Sub Button3_MouseMove(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.MouseMove
        If mode = 1 Then
            MsgBox("You Lose.")
            mode = 0
        End If
    End Sub

    Private Sub Button4_MouseMove(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.MouseMove
        If mode = 1 Then
            MsgBox("You Lose.")
            mode = 0
        End If

    End Sub

    ''' <summary>
    ''' Button13 is both a losing wall and the button Timer1 resizes.
    ''' </summary>
    Private Sub Button13_MouseMove(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.MouseMove
        If mode = 1 Then
            MsgBox("You Lose.")
            mode = 0
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Trace with direction 0 at height 10: ticks give 11, 12 … 53, where direction flips to 1,
        ' then 52 … 10, where it flips back, giving a cycle of 86 ticks.
        If direction = 0 Then
            Button13.Height = Button13.Height + 1
        ElseIf direction = 1 Then
            Button13.Height = Button13.Height - 1
        End If
        ' Height starts at 10 and moves by exactly 1, so it lands on 53 and 10. A start height
        ' outside 10..53, or a step other than 1, would never flip direction.
        If Button13.Height = 53 Then
            direction = 1
        ElseIf Button13.Height = 10 Then
            direction = 0

        End If

    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub
End Class
