Imports System.Speech.Synthesis
Imports System.Speech.Recognition
Public Class Voice
    Public Commands() As String = {"下一", "上一", "下一个", "上一个", "下一张", "上一张", "全屏", "最大化", "删除", "前进", "后退", "你好", "报时", "信息", "打开"}
    Private sr As New SRecognition
    Private m_MouseOffset As Point
    Private m_IsMouseDown As Boolean = False

    Public Property MouseOffset As Point
        Get
            Return m_MouseOffset
        End Get
        Set(value As Point)
            m_MouseOffset = value
        End Set
    End Property

    Public Property IsMouseDown As Boolean
        Get
            Return m_IsMouseDown
        End Get
        Set(value As Boolean)
            m_IsMouseDown = value
        End Set
    End Property

    ''' <summary>
    ''' Clears the main form's TextBox2 first, then passes that same box to BeginRec, so each click
    ''' starts from an empty box.
    ''' </summary>
    Friend Sub BtnVoice_Click(sender As Object, e As EventArgs) Handles BtnVoice.Click
        Frmmain.TextBox2.Text = ""
        sr.BeginRec(Frmmain.TextBox2)
    End Sub
    ''' <summary>
    ''' Handles both the button and the form. Any mouse button dims the form to 0.9 opacity, but
    ''' only the left button sets the pressed flag.
    ''' </summary>
    Private Sub Voice_MouseDown(sender As Object, e As MouseEventArgs) Handles BtnVoice.MouseDown, Me.MouseDown
        Me.Opacity = 0.9
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.IsMouseDown = True
        End If
    End Sub
    Private Sub Voice_MouseMove(sender As Object, e As MouseEventArgs) Handles BtnVoice.MouseMove, Me.MouseMove
        If Me.IsMouseDown Then
        End If
    End Sub
    ''' <summary>
    ''' Only a left release clears the pressed flag, while focus returns to the main form on every
    ''' release.
    ''' </summary>
    Private Sub Voice_MouseUp(sender As Object, e As MouseEventArgs) Handles BtnVoice.MouseUp, Me.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.IsMouseDown = False
        End If
        Frmmain.Focus()
    End Sub
    ''' <summary>
    ''' Places the form at the working area's bottom-right, 30 pixels above its bottom edge: a
    ''' 1920x1040 area and 200x100 form give Left 1720, Top 910.
    ''' </summary>
    Private Sub Voice_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Left = My.Computer.Screen.WorkingArea.Width - Me.Width
        Me.Top = My.Computer.Screen.WorkingArea.Height - Me.Height - 30
    End Sub
End Class
