' Runs one step of a snake game on each Timer1 tick: PlayerSnake(0) goes to MovePlayerSnake and
' PlayerSnake(1) through PlayerSnake(14) each go to CheckForTurn, and then the new positions are
' tested against the form's controls. If the head (FrontBox) or any of Box1 to Box14 overlaps
' another PictureBox, both timers stop and Form2 is shown. If FrontBox touches a label, that label
' is removed and a class-level goal or checkpoint flag is set. When all five goal flags are true,
' both timers stop and a win message appears.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any of these PictureBoxes that sit in Me.Controls count as obstacles, because the collision
    ''' loops below treat every PictureBox except the snake's own boxes as a hit.
    ''' </summary>
    Friend WithEvents PictureBox237 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox238 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox239 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox240 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox241 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox242 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox243 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox244 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox245 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox246 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox247 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox248 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox249 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox222 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox223 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox224 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox225 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox226 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox227 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox228 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox229 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox230 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox231 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox233 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox234 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox235 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox250 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox251 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox252 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox253 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox254 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Labels are pickups rather than obstacles: the PictureBox type check excludes them from
    ''' collision, and touching one with the head removes it and sets a flag.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox255 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Movement and turns run before any collision test, so the tests always see this tick's
        ' positions.
        MovePlayerSnake(PlayerSnake(0))
        CheckForTurn(PlayerSnake(1))
        CheckForTurn(PlayerSnake(2))
        CheckForTurn(PlayerSnake(3))
        CheckForTurn(PlayerSnake(4))
        CheckForTurn(PlayerSnake(5))
        CheckForTurn(PlayerSnake(6))
        CheckForTurn(PlayerSnake(7))
        CheckForTurn(PlayerSnake(8))
        CheckForTurn(PlayerSnake(9))
        CheckForTurn(PlayerSnake(10))
        CheckForTurn(PlayerSnake(11))
        CheckForTurn(PlayerSnake(12))
        CheckForTurn(PlayerSnake(13))
        CheckForTurn(PlayerSnake(14))
        'Check if you hit an obsticle'
        For Each Object1 In Me.Controls
            ' FrontBox always overlaps its own bounds, so the name test below stops the head from
            ' colliding with itself.
            If FrontBox.Bounds.IntersectsWith(Object1.Bounds) AndAlso TypeOf Object1 Is PictureBox Then
                If Object1.Name <> "FrontBox" Then
                    Timer1.Enabled = False
                    Timer2.Enabled = False
                    Form2.Show()
                End If
            End If
        Next
        For Each Object1 In Me.Controls
            ' Or does not short-circuit, so all fourteen segment rectangles are tested against
            ' each control. A control is a hit if any segment overlaps it.
            If (Box1.Bounds.IntersectsWith(Object1.Bounds) Or _
               Box2.Bounds.IntersectsWith(Object1.Bounds) Or _
               Box3.Bounds.IntersectsWith(Object1.Bounds) Or _
               Box4.Bounds.IntersectsWith(Object1.Bounds) Or _
               Box5.Bounds.IntersectsWith(Object1.Bounds) Or _
               Box6.Bounds.IntersectsWith(Object1.Bounds) Or _
               Box7.Bounds.IntersectsWith(Object1.Bounds) Or _
               Box8.Bounds.IntersectsWith(Object1.Bounds) Or _
               Box9.Bounds.IntersectsWith(Object1.Bounds) Or _
               Box10.Bounds.IntersectsWith(Object1.Bounds) Or _
               Box11.Bounds.IntersectsWith(Object1.Bounds) Or _
               Box12.Bounds.IntersectsWith(Object1.Bounds) Or _
               Box13.Bounds.IntersectsWith(Object1.Bounds) Or _
               Box14.Bounds.IntersectsWith(Object1.Bounds)) AndAlso TypeOf Object1 Is PictureBox Then
                ' Only Box1 to Box14 are excluded, so segments overlapping each other are ignored.
                ' FrontBox is not in the list, so a segment overlapping the head ends the game.
                If Object1.Name <> "Box1" And Object1.Name <> "Box2" And Object1.Name <> "Box3" And Object1.Name <> "Box4" And Object1.Name <> "Box5" And Object1.Name <> "Box6" And Object1.Name <> "Box7" And Object1.Name <> "Box8" And Object1.Name <> "Box9" And Object1.Name <> "Box10" And Object1.Name <> "Box11" And Object1.Name <> "Box12" And Object1.Name <> "Box13" And Object1.Name <> "Box14" Then
                    Timer1.Enabled = False
                    Timer2.Enabled = False
                    Form2.Show()
                End If
            End If
        Next
        ' After removal, the Label1 field still holds the label and its Bounds, so a later overlap
        ' only sets the same flag to True again.
        If FrontBox.Bounds.IntersectsWith(Label1.Bounds) Then
            Label1.Visible = False
            Me.Controls.Remove(Label1)
            goal1Reached = True
        End If
        If FrontBox.Bounds.IntersectsWith(Label2.Bounds) Then
            Label2.Visible = False
            Me.Controls.Remove(Label2)
            goal2Reached = True
        End If
        ' The flags do not follow the label numbers: Label3 sets goal4Reached and Label5 sets
        ' goal3Reached. Keep this mapping in mind when moving labels.
        If FrontBox.Bounds.IntersectsWith(Label3.Bounds) Then
            Label3.Visible = False
            Me.Controls.Remove(Label3)
            goal4Reached = True
        End If
        If FrontBox.Bounds.IntersectsWith(Label4.Bounds) Then
            Label4.Visible = False
            Me.Controls.Remove(Label4)
            goal5Reached = True
        End If
        If FrontBox.Bounds.IntersectsWith(Label5.Bounds) Then
            Label5.Visible = False
            Me.Controls.Remove(Label5)
            goal3Reached = True
        End If
        ' The checkpoint flags set here play no part in the win test below.
        If FrontBox.Bounds.IntersectsWith(Label6.Bounds) Then
            Label6.Visible = False
            Me.Controls.Remove(Label6)
            chk1Reached = True
        End If
        If FrontBox.Bounds.IntersectsWith(Label7.Bounds) Then
            Label7.Visible = False
            Me.Controls.Remove(Label7)
            chk2Reached = True
        End If
        ' All five goal flags must be true; the two checkpoint flags are not required. Because And
        ' is used, every flag is evaluated.
        If goal1Reached = True And goal2Reached = True And goal3Reached = True And _
            goal4Reached = True And goal5Reached = True Then
            ' Both timers are disabled before the modal MsgBox, so no further tick runs while the
            ' message is open.
            Timer1.Enabled = False
            Timer2.Enabled = False
            MsgBox("You won!", , "You won")
        End If
    End Sub

End Class
