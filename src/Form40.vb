' Shows a screen of Shockwave Flash movies where six items can be marked, then opens a follow-up
' form or returns to Form1. Each mark is kept twice: the private f1–f6 flags steer this form's
' handlers, and the public shared cr array holds the same marks, with index 0–5 matching movies
' 1–6. Control 12 marks all items, control 7 unmarks all of them, and each movie's FSCommand "end"
' or "fin" changes only its own item. Control 13 opens the form for the first marked item, and flg
' decides whether closing this form ends the application or hands over to the newly shown form.
Partial Public Class Form40

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows Form デザイナで必要です。
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Shared at class level and public, so the marks outlive this instance. Entries 0–5 are used
    ''' here, and 1 means the item is marked. A new Form40 starts with f1–f6 at 0 whatever cr
    ''' already holds.
    ''' </summary>
    Public Shared cr(9) As Integer
    Public Shared ff(9) As Integer
    ''' <summary>
    ''' Per-instance mark for movie 1, always set together with cr(0). f2–f6 do the same for movies
    ''' 2–6 with cr(1)–cr(5).
    ''' </summary>
    Private f1 As Integer = 0
    Private f2 As Integer = 0
    Private f3 As Integer = 0
    Private f4 As Integer = 0
    Private f5 As Integer = 0
    Private f6 As Integer = 0
    Private f7 As Integer = 0
    Private f8 As Integer = 0
    Private f9 As Integer = 0
    Private f10 As Integer = 0
    ''' <summary>
    ''' Gate for the mark-all handler. At 0, control 12 may mark items. At 1 it is blocked until one
    ''' of movies 1–6 sends an FSCommand, which sets it back to 0.
    ''' </summary>
    Private st As Integer = 0
    ''' <summary>
    ''' True means closing this form exits the application. The navigation handlers set it False
    ''' first, so the newly shown form keeps the program running.
    ''' </summary>
    Private flg As Boolean
    Public Shared mes As Size
    ''' <summary>
    ''' Every sta field starts as the startup folder, and the Load handler appends one relative .swf
    ''' path to each.
    ''' </summary>
    Private sta As String = System.Windows.Forms.Application.StartupPath
    Private sta2 As String = System.Windows.Forms.Application.StartupPath
    Private sta3 As String = System.Windows.Forms.Application.StartupPath
    Private sta4 As String = System.Windows.Forms.Application.StartupPath
    Private sta5 As String = System.Windows.Forms.Application.StartupPath
    Private sta6 As String = System.Windows.Forms.Application.StartupPath
    Private sta11 As String = System.Windows.Forms.Application.StartupPath
    Private sta12 As String = System.Windows.Forms.Application.StartupPath
    Private sta13 As String = System.Windows.Forms.Application.StartupPath
    Private sta14 As String = System.Windows.Forms.Application.StartupPath
    Private sta15 As String = System.Windows.Forms.Application.StartupPath
    Private sta16 As String = System.Windows.Forms.Application.StartupPath
    Private sta17 As String = System.Windows.Forms.Application.StartupPath
    Private sta18 As String = System.Windows.Forms.Application.StartupPath


    Private Sub Form40_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sta = sta & "\sotuken\おまけ\katai.swf"
        sta2 = sta2 & "\sotuken\おまけ\ringoi.swf"
        sta3 = sta3 & "\sotuken\おまけ\hurai.swf"
        sta4 = sta4 & "\sotuken\おまけ\katakanai.swf"
        sta5 = sta5 & "\sotuken\おまけ\bloi.swf"
        sta6 = sta6 & "\sotuken\おまけ\nanigai.swf"

        sta15 = sta15 & "\sotuken\おまけ\omai.swf"

        sta11 = sta11 & "\sotuken\アイコン\zenbui.swf"
        sta12 = sta12 & "\sotuken\アイコン\zenbui.swf"
        sta13 = sta13 & "\sotuken\アイコン\hajimei.swf"
        sta14 = sta14 & "\sotuken\アイコン\modorui.swf"

        sta16 = sta16 & "\sotuken\gsentaku.swf"
        sta17 = sta17 & "\sotuken\nosen.swf"

        sta18 = sta18 & "\sotuken\アイコン\cani.swf"

        ' LoadMovie on layer 0 replaces whatever the control was showing.
        AxShockwaveFlash1.LoadMovie(0, sta)
        AxShockwaveFlash2.LoadMovie(0, sta2)
        AxShockwaveFlash3.LoadMovie(0, sta3)
        AxShockwaveFlash4.LoadMovie(0, sta4)
        AxShockwaveFlash5.LoadMovie(0, sta5)
        AxShockwaveFlash6.LoadMovie(0, sta6)

        AxShockwaveFlash12.LoadMovie(0, sta12)
        AxShockwaveFlash13.LoadMovie(0, sta13)
        AxShockwaveFlash14.LoadMovie(0, sta14)
        AxShockwaveFlash15.LoadMovie(0, sta15)
        AxShockwaveFlash16.LoadMovie(0, sta16)

        AxShockwaveFlash7.LoadMovie(0, sta18)

        flg = True

        ' Cursor.Position and Cursor.Clip use screen coordinates, and Me.Location of a top-level
        ' form is already in screen coordinates, so the clip rectangle matches the window's outer
        ' bounds.
        Cursor.Position = New Point(10, 30)
        Cursor.Clip = New Rectangle(Me.Location, Me.Size)

        ' Equal minimum and maximum sizes hold the window at exactly 950 by 440.
        Me.MaximumSize = New Size(950, 440)
        Me.MinimumSize = New Size(950, 440)
    End Sub

    ''' <summary>
    ''' Runs on every close, including those triggered by navigation. Only flg tells them apart.
    ''' </summary>
    Private Sub Form40_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        If flg = True Then
            Application.Exit()
        End If

    End Sub

    Private Sub PictureBox1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        ' Re-applies the pointer clip from the form's current position each time the pointer moves
        ' over PictureBox1.
        Cursor.Clip = New Rectangle(Me.Location, Me.Size)

    End Sub

    ''' <summary>
    ''' Enter fires when focus moves into the control, such as on a click. When anything is marked,
    ''' the first marked item in index order wins. For example, cr = {0, 1, 0, 1, 0, 0} opens
    ''' Form42, because cr(0) is 0 and cr(1) is checked before cr(3).
    ''' </summary>
    Private Sub AxShockwaveFlash13_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxShockwaveFlash13.Enter
        flg = False

        If cr(0) = 1 Or cr(1) = 1 Or cr(2) = 1 Or cr(3) = 1 Or cr(4) = 1 Or cr(5) = 1 Then
            flg = False
            If cr(0) = 1 Then
                Dim frm41 As New Form41
                frm41.Visible = True
                Me.Close()
            ElseIf cr(1) = 1 Then
                Dim frm42 As New Form42
                frm42.Visible = True
                Me.Close()
            ElseIf cr(2) = 1 Then
                Dim frm43 As New Form43
                frm43.Visible = True
                Me.Close()
            ElseIf cr(3) = 1 Then
                Dim frm44 As New Form44
                frm44.Visible = True
                Me.Close()
            ElseIf cr(4) = 1 Then
                Dim frm45 As New Form45
                frm45.Visible = True
                Me.Close()
            ElseIf cr(5) = 1 Then
                Dim frm50 As New Form50
                frm50.Visible = True
                Me.Close()
            End If
        Else
            ' With nothing marked, control 16 switches to the sta17 movie and flg returns to True,
            ' so the form stays open and closing it still exits. Control 16's FSCommand later
            ' restores sta16.
            AxShockwaveFlash16.LoadMovie(0, sta17)
            flg = True
        End If
    End Sub

    ''' <summary>
    ''' Returns to Form1. flg is cleared before Me.Close so the Closed handler does not exit the
    ''' application.
    ''' </summary>
    Private Sub AxShockwaveFlash14_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxShockwaveFlash14.Enter
        flg = False
        Dim frm1 As New Form1
        frm1.Visible = True
        Me.Close()
    End Sub
    ''' <summary>
    ''' Marks every item not yet marked and restarts its movie from the beginning by reloading it
    ''' before Play. Items already marked are left alone.
    ''' </summary>
    Private Sub AxShockwaveFlash12_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxShockwaveFlash12.Enter
        If st = 0 Then
            If f1 = 0 Then
                cr(0) = 1
                f1 = 1
                AxShockwaveFlash1.LoadMovie(0, sta)
                AxShockwaveFlash1.Play()
            End If
            If f2 = 0 Then
                cr(1) = 1
                f2 = 1
                AxShockwaveFlash2.LoadMovie(0, sta2)
                AxShockwaveFlash2.Play()
            End If
            If f3 = 0 Then
                cr(2) = 1
                f3 = 1
                AxShockwaveFlash3.LoadMovie(0, sta3)
                AxShockwaveFlash3.Play()
            End If
            If f4 = 0 Then
                cr(3) = 1
                f4 = 1
                AxShockwaveFlash4.LoadMovie(0, sta4)
                AxShockwaveFlash4.Play()
            End If
            If f5 = 0 Then
                cr(4) = 1
                f5 = 1
                AxShockwaveFlash5.LoadMovie(0, sta5)
                AxShockwaveFlash5.Play()
            End If
            If f6 = 0 Then
                cr(5) = 1
                f6 = 1
                AxShockwaveFlash6.LoadMovie(0, sta6)
                AxShockwaveFlash6.Play()
            End If
        End If
        ' Set even when st was already 1, so further entries do nothing until a movie's FSCommand
        ' resets st.
        st = 1
    End Sub

    ''' <summary>
    ''' Movie 2 reports its own state: "end" marks item 2 and "fin" unmarks it. Any other argument
    ''' changes no mark but still reopens the mark-all gate. Movies 1 and 3–6 follow the same shape
    ''' with their own flag and cr index.
    ''' </summary>
    Private Sub AxShockwaveFlash2_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash2.FSCommand
        st = 0
        If e.args = "end" Then
            f2 = 1
            cr(1) = 1
        ElseIf e.args = "fin" Then
            f2 = 0
            cr(1) = 0
        End If
    End Sub

    Private Sub AxShockwaveFlash1_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash1.FSCommand
        st = 0
        If e.args = "end" Then
            f1 = 1
            cr(0) = 1
        ElseIf e.args = "fin" Then
            f1 = 0
            cr(0) = 0
        End If
    End Sub

    Private Sub AxShockwaveFlash3_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash3.FSCommand
        st = 0
        If e.args = "end" Then
            f3 = 1
            cr(2) = 1
        ElseIf e.args = "fin" Then
            f3 = 0
            cr(2) = 0
        End If
    End Sub

    Private Sub AxShockwaveFlash4_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash4.FSCommand
        st = 0
        If e.args = "end" Then
            f4 = 1
            cr(3) = 1
        ElseIf e.args = "fin" Then
            f4 = 0
            cr(3) = 0
        End If
    End Sub

    Private Sub AxShockwaveFlash5_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash5.FSCommand
        st = 0
        If e.args = "end" Then
            f5 = 1
            cr(4) = 1
        ElseIf e.args = "fin" Then
            f5 = 0
            cr(4) = 0
        End If
    End Sub

    Private Sub AxShockwaveFlash6_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash6.FSCommand
        st = 0
        If e.args = "end" Then
            f6 = 1
            cr(5) = 1
        ElseIf e.args = "fin" Then
            f6 = 0
            cr(5) = 0
        End If
    End Sub

    ''' <summary>
    ''' Any command from control 16, whatever its arguments, reloads sta16. So the sta17 movie shown
    ''' after an empty selection stays only until it sends a command.
    ''' </summary>
    Private Sub AxShockwaveFlash16_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash16.FSCommand
        AxShockwaveFlash16.LoadMovie(0, sta16)
    End Sub

    ''' <summary>
    ''' Unmarks every marked item and calls Play without reloading, so each movie continues from its
    ''' current frame instead of restarting. Unmarked items are skipped.
    ''' </summary>
    Private Sub AxShockwaveFlash7_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxShockwaveFlash7.Enter
        If f1 = 1 Then
            cr(0) = 0
            f1 = 0
            AxShockwaveFlash1.Play()
        End If
        If f2 = 1 Then
            cr(1) = 0
            f2 = 0
            AxShockwaveFlash2.Play()
        End If
        If f3 = 1 Then
            cr(2) = 0
            f3 = 0
            AxShockwaveFlash3.Play()
        End If
        If f4 = 1 Then
            cr(3) = 0
            f4 = 0
            AxShockwaveFlash4.Play()
        End If
        If f5 = 1 Then
            cr(4) = 0
            f5 = 0
            AxShockwaveFlash5.Play()
        End If
        If f6 = 1 Then
            cr(5) = 0
            f6 = 0
            AxShockwaveFlash6.Play()
        End If

    End Sub
End Class
