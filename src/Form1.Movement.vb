' Moves the pieces of the snake game on this form: a timer moves the four DodgeBox controls up and
' down, arrow keys set the head's heading, and recorded turns make each body segment turn where
' the head did. A heading is kept in each PictureBox's Tag as "L", "R", "U" or "D". Turn fills one
' of 16 shared slots (TagChangeLocation, turning, the sixteen tag fields and Checks). CheckForTurn
' reads and frees those slots, then calls MovePlayerSnake to step the segment.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Bounds for DodgeBox: touching PictureBox98 sends it up, and touching PictureBox99 sends it
    ''' down.
    ''' </summary>
    Friend WithEvents PictureBox98 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox99 As System.Windows.Forms.PictureBox
    Friend WithEvents DodgeBox As System.Windows.Forms.PictureBox
    Friend WithEvents DodgeBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents DodgeBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents DodgeBox4 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Shared bounds for DodgeBox2 to DodgeBox4: touching PictureBox179 sends a box up, and
    ''' touching PictureBox175 sends it down.
    ''' </summary>
    Friend WithEvents PictureBox175 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox179 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Each tick moves every dodge box one pixel, then checks its bounds. A direction of 1 lowers
    ''' Top (up), 2 raises it (down), and any other value leaves the box still. Because the move
    ''' comes before the check, a box that reaches a bound reverses on the next tick.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        Select Case boxDirection
            Case 1
                DodgeBox.Top -= 1
            Case 2
                DodgeBox.Top += 1
        End Select

        Select Case boxDirection2
            Case 1
                DodgeBox2.Top -= 1
            Case 2
                DodgeBox2.Top += 1
        End Select

        Select Case boxDirection3
            Case 1
                DodgeBox3.Top -= 1
            Case 2
                DodgeBox3.Top += 1
        End Select

        Select Case boxDirection4
            Case 1
                DodgeBox4.Top -= 1
            Case 2
                DodgeBox4.Top += 1
        End Select

        ' While a box still overlaps a bound, it is given the same direction again until it moves
        ' clear. If it overlaps both bounds, the first test wins.
        If DodgeBox.Bounds.IntersectsWith(PictureBox98.Bounds) Then
            boxDirection = 1
        ElseIf DodgeBox.Bounds.IntersectsWith(PictureBox99.Bounds) Then
            boxDirection = 2
        End If
        If DodgeBox2.Bounds.IntersectsWith(PictureBox179.Bounds) Then
            boxDirection2 = 1
        ElseIf DodgeBox2.Bounds.IntersectsWith(PictureBox175.Bounds) Then
            boxDirection2 = 2
        End If
        If DodgeBox3.Bounds.IntersectsWith(PictureBox179.Bounds) Then
            boxDirection3 = 1
        ElseIf DodgeBox3.Bounds.IntersectsWith(PictureBox175.Bounds) Then
            boxDirection3 = 2
        End If
        If DodgeBox4.Bounds.IntersectsWith(PictureBox179.Bounds) Then
            boxDirection4 = 1
        ElseIf DodgeBox4.Bounds.IntersectsWith(PictureBox175.Bounds) Then
            boxDirection4 = 2
        End If
    End Sub

    ''' <summary>
    ''' An arrow key is ignored when the head already moves that way or the opposite way, so the
    ''' snake cannot reverse onto itself. Otherwise the head's Tag changes at once and Turn records
    ''' the spot.
    ''' </summary>
    Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Left
                If PlayerSnake(0).Tag <> "L" And PlayerSnake(0).Tag <> "R" Then
                    PlayerSnake(0).Tag = "L"
                    Turn()
                End If
            Case Keys.Right
                If PlayerSnake(0).Tag <> "R" And PlayerSnake(0).Tag <> "L" Then
                    PlayerSnake(0).Tag = "R"
                    Turn()
                End If
            Case Keys.Up
                If PlayerSnake(0).Tag <> "U" And PlayerSnake(0).Tag <> "D" Then
                    PlayerSnake(0).Tag = "U"
                    Turn()
                End If
            Case Keys.Down
                If PlayerSnake(0).Tag <> "D" And PlayerSnake(0).Tag <> "U" Then
                    PlayerSnake(0).Tag = "D"
                    Turn()
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Stores the head's location and new heading in the first free of 16 slots; a location of
    ''' (0,0) marks a slot as free. Each branch also needs the previous slot to be taken, so slots
    ''' fill in order. If all 16 are taken, the call records nothing.
    ''' </summary>
    Public Sub Turn()
        Dim p As New Point(0, 0)

        If TagChangeLocation(0) = p Then
            TagChangeLocation(0) = PlayerSnake(0).Location
            turning(0) = True
            firstTag = PlayerSnake(0).Tag
        ElseIf TagChangeLocation(0) <> p And TagChangeLocation(1) = p Then
            TagChangeLocation(1) = PlayerSnake(0).Location
            turning(1) = True
            secondTag = PlayerSnake(0).Tag
        ElseIf TagChangeLocation(1) <> p And TagChangeLocation(2) = p Then
            TagChangeLocation(2) = PlayerSnake(0).Location
            turning(2) = True
            thirdTag = PlayerSnake(0).Tag
        ElseIf TagChangeLocation(2) <> p And TagChangeLocation(3) = p Then
            TagChangeLocation(3) = PlayerSnake(0).Location
            turning(3) = True
            fourthTag = PlayerSnake(0).Tag
        ElseIf TagChangeLocation(3) <> p And TagChangeLocation(4) = p Then
            TagChangeLocation(4) = PlayerSnake(0).Location
            turning(4) = True
            fifthTag = PlayerSnake(0).Tag
        ElseIf TagChangeLocation(4) <> p And TagChangeLocation(5) = p Then
            TagChangeLocation(5) = PlayerSnake(0).Location
            turning(5) = True
            sixthTag = PlayerSnake(0).Tag
        ElseIf TagChangeLocation(5) <> p And TagChangeLocation(6) = p Then
            TagChangeLocation(6) = PlayerSnake(0).Location
            turning(6) = True
            seventhTag = PlayerSnake(0).Tag
        ElseIf TagChangeLocation(6) <> p And TagChangeLocation(7) = p Then
            TagChangeLocation(7) = PlayerSnake(0).Location
            turning(7) = True
            eighthTag = PlayerSnake(0).Tag
        ElseIf TagChangeLocation(7) <> p And TagChangeLocation(8) = p Then
            TagChangeLocation(8) = PlayerSnake(0).Location
            turning(8) = True
            ninthTag = PlayerSnake(0).Tag
        ElseIf TagChangeLocation(8) <> p And TagChangeLocation(9) = p Then
            TagChangeLocation(9) = PlayerSnake(0).Location
            turning(9) = True
            tenthTag = PlayerSnake(0).Tag
        ElseIf TagChangeLocation(9) <> p And TagChangeLocation(10) = p Then
            TagChangeLocation(10) = PlayerSnake(0).Location
            turning(10) = True
            eleventhTag = PlayerSnake(0).Tag
        ElseIf TagChangeLocation(10) <> p And TagChangeLocation(11) = p Then
            TagChangeLocation(11) = PlayerSnake(0).Location
            turning(11) = True
            twelfthTag = PlayerSnake(0).Tag
        ElseIf TagChangeLocation(11) <> p And TagChangeLocation(12) = p Then
            TagChangeLocation(12) = PlayerSnake(0).Location
            turning(12) = True
            thirteenthTag = PlayerSnake(0).Tag
        ElseIf TagChangeLocation(12) <> p And TagChangeLocation(13) = p Then
            TagChangeLocation(13) = PlayerSnake(0).Location
            turning(13) = True
            fourteenthTag = PlayerSnake(0).Tag
        ElseIf TagChangeLocation(13) <> p And TagChangeLocation(14) = p Then
            TagChangeLocation(14) = PlayerSnake(0).Location
            turning(14) = True
            fifteenthTag = PlayerSnake(0).Tag
        ElseIf TagChangeLocation(14) <> p And TagChangeLocation(15) = p Then
            TagChangeLocation(15) = PlayerSnake(0).Location
            turning(15) = True
            sixteenthTag = PlayerSnake(0).Tag
        End If
    End Sub

    ''' <summary>
    ''' A segment that stands on a recorded turn takes that turn's heading; once all 14 segments have
    ''' passed it, the slot is freed for Turn. Then the segment moves one step.
    ''' </summary>
    Public Sub CheckForTurn(ByVal pb As PictureBox)
        ' The tag values are copied on each call, so a heading that Turn writes later applies from
        ' the next call.
        Dim tags() As String = {firstTag, secondTag, thirdTag, fourthTag, fifthTag, sixthTag, seventhTag, eighthTag, _
                                ninthTag, tenthTag, eleventhTag, twelfthTag, thirteenthTag, fourteenthTag, fifteenthTag, sixteenthTag}
        ' Every slot is tested; if two slots share one location, the later slot's heading stays.
        ' Checks counts calls, not distinct segments. For example, the first 13 calls that reach
        ' slot 0's location only count up, and the 14th frees the slot.
        For i As Integer = 0 To 15
            If turning(i) And TagChangeLocation(i) = pb.Location Then
                pb.Tag = tags(i)
                Checks(i) += 1
                If Checks(i) = 14 Then
                    TagChangeLocation(i) = New Point(0, 0)
                    turning(i) = False
                    Checks(i) = 0
                End If
            End If
        Next
        ' The step comes after the turn check, so a segment turns on the exact point where the
        ' head turned and then moves off it.
        MovePlayerSnake(pb)
    End Sub

    ''' <summary>
    ''' Moves a segment 7 pixels in its Tag's heading; any other Tag leaves it in place. Turn points
    ''' are matched by exact location, so a segment turns only if its 7-pixel steps land on the
    ''' recorded point.
    ''' </summary>
    Public Sub MovePlayerSnake(ByVal pb As PictureBox)
        Select Case pb.Tag
            Case "L"
                pb.Left -= 7
            Case "R"
                pb.Left += 7
            Case "U"
                pb.Top -= 7
            Case "D"
                pb.Top += 7
        End Select
    End Sub

End Class
