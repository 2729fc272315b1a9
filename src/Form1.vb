' A snake game form whose body is fifteen picture boxes, with the head first. Load gathers the
' designer boxes into PlayerSnake, remembers where the head began and starts both timers. Restart
' lines the body up again from a checkpoint label or that start point and clears the per-segment
' turn records. The checkpoint flags decide where Restart puts the snake.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Index 0 is the head. Load replaces this array with the designer's boxes.
    ''' </summary>
    Public PlayerSnake(0 To 14) As PictureBox
    ''' <summary>
    ''' These per-segment arrays have sixteen slots, while the snake has fifteen segments.
    ''' </summary>
    Public TagChangeLocation(0 To 15) As Point
    Public Checks(0 To 15) As Integer
    Public turning(0 To 15) As Boolean
    Public firstTag As String = ""
    Public secondTag As String = ""
    Public thirdTag As String = ""
    Public fourthTag As String = ""
    Public fifthTag As String = ""
    Public sixthTag As String = ""
    Public seventhTag As String = ""
    Public eighthTag As String = ""
    Public ninthTag As String = ""
    Public tenthTag As String = ""
    Public eleventhTag As String = ""
    Public twelfthTag As String = ""
    Public thirteenthTag As String = ""
    Public fourteenthTag As String = ""
    Public fifteenthTag As String = ""
    Public sixteenthTag As String = ""
    Public boxDirection As Integer = 1
    Public boxDirection2 As Integer = 1
    Public boxDirection3 As Integer = 1
    Public boxDirection4 As Integer = 1
    ''' <summary>
    ''' Restart reads these two flags. chk2Reached wins when both are set.
    ''' </summary>
    Public chk1Reached As Boolean = False
    Public chk2Reached As Boolean = False
    Public goal1Reached As Boolean = False
    Public goal2Reached As Boolean = False
    Public goal3Reached As Boolean = False
    Public goal4Reached As Boolean = False
    Public goal5Reached As Boolean = False
    ''' <summary>
    ''' This is set from FrontBox in Load. Restart uses it when no checkpoint has been reached.
    ''' </summary>
    Private startLocation As Point

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The order here is the body order: each box trails the one before it.
        PlayerSnake = New PictureBox() {FrontBox, Box1, Box2, Box3, Box4, Box5, Box6, Box7, Box8, Box9, Box10, Box11, Box12, Box13, Box14}
        startLocation = FrontBox.Location
        Timer1.Enabled = True
        Timer2.Enabled = True
    End Sub

    ''' <summary>
    ''' Puts the snake back, heading right, on the last checkpoint reached (else where it started),
    ''' forgets the recorded turns and starts both timers again.
    ''' </summary>
    Public Sub Restart()
        Dim start As Point = startLocation
        If chk2Reached Then
            start = Label7.Location
        ElseIf chk1Reached Then
            start = Label6.Location
        End If
        For i As Integer = 0 To 14
            ' Each segment sits 7 pixels left of the one ahead. For example, a start of (100,50)
            ' puts segment 14 at (2,50).
            PlayerSnake(i).Location = New Point(start.X - 7 * i, start.Y)
            ' "R" matches the rightward line the segments were just placed on.
            PlayerSnake(i).Tag = "R"
        Next
        ' The loop runs to 15 so that all sixteen slots are cleared.
        For i As Integer = 0 To 15
            TagChangeLocation(i) = New Point(0, 0)
            turning(i) = False
            Checks(i) = 0
        Next
        Timer1.Enabled = True
        Timer2.Enabled = True
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
