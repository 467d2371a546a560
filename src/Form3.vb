' Builds a full-screen-style menu form from Flash movies and turns clicks on them into a choice of
' which form to open next. Ten selectable movies each report through FSCommand, and those reports
' update a shared slot in br plus a private fN flag. Other Flash controls act as buttons.
' AxShockwaveFlash11 plays every unselected movie, AxShockwaveFlash17 replays the finished ones,
' and AxShockwaveFlash12 opens the form for the lowest selected slot. The flg field decides
' whether closing this form also ends the application, so every navigation path clears it before
' calling Close.
Option Strict Off
Option Explicit On 
Imports AxShockwaveFlashObjects
Public Class Form3

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化処理を追加する場合、この処理を追加してください。

    End Sub

    ''' <summary>
    ''' f1 to f10 are set to 1 when the matching movie sends "end" and back to 0 on "fin" or on a
    ''' replay from AxShockwaveFlash17; they record which movies finished, and AxShockwaveFlash17
    ''' reads them to know which to replay.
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
    ''' Gate for AxShockwaveFlash11: it only plays movies while this is 0, sets it to 1 afterwards,
    ''' and any FSCommand from movies 1 to 10 resets it to 0.
    ''' </summary>
    Private st As Integer = 0

    ''' <summary>
    ''' br(i) is the selection slot for movie i+1 (AxShockwaveFlash1 uses br(0), AxShockwaveFlash10
    ''' uses br(9)). Being Shared, br and ff outlive a single instance of this form; br is zeroed in
    ''' Load, but ff is not.
    ''' </summary>
    Public Shared br(9), ff(9) As Integer
    Public Shared qw As Form3
    ''' <summary>
    ''' Each path starts as the startup folder, and Load appends one relative movie path to it;
    ''' sta17 is only loaded later, on demand.
    ''' </summary>
    Private sta As String = System.Windows.Forms.Application.StartupPath
    Private sta2 As String = System.Windows.Forms.Application.StartupPath
    Private sta3 As String = System.Windows.Forms.Application.StartupPath
    Private sta4 As String = System.Windows.Forms.Application.StartupPath
    Private sta5 As String = System.Windows.Forms.Application.StartupPath
    Private sta6 As String = System.Windows.Forms.Application.StartupPath
    Private sta7 As String = System.Windows.Forms.Application.StartupPath
    Private sta8 As String = System.Windows.Forms.Application.StartupPath
    Private sta9 As String = System.Windows.Forms.Application.StartupPath
    Private sta10 As String = System.Windows.Forms.Application.StartupPath
    Private sta11 As String = System.Windows.Forms.Application.StartupPath
    Private sta12 As String = System.Windows.Forms.Application.StartupPath
    Private sta13 As String = System.Windows.Forms.Application.StartupPath
    Private sta14 As String = System.Windows.Forms.Application.StartupPath
    Private sta15 As String = System.Windows.Forms.Application.StartupPath
    Private sta16 As String = System.Windows.Forms.Application.StartupPath
    Private sta17 As String = System.Windows.Forms.Application.StartupPath
    Private sta18 As String = System.Windows.Forms.Application.StartupPath

    ''' <summary>
    ''' True while closing this form should exit the application; navigation handlers set it False
    ''' so the next form keeps the process alive.
    ''' </summary>
    Private flg As Boolean
    ''' <summary>
    ''' Load runs once per instance, so each sta path gets its suffix appended exactly once.
    ''' </summary>
    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sta += ("\sotuken\アイコン\ti.swf")
        sta2 += ("\sotuken\アイコン\natei.swf")
        sta3 += ("\sotuken\アイコン\yasai.swf")
        sta4 += ("\sotuken\アイコン\hirai.swf")
        sta5 += ("\sotuken\アイコン\cupi.swf")
        sta6 += ("\sotuken\アイコン\mukii.swf")
        sta7 += ("\sotuken\アイコン\sirii.swf")
        sta8 += ("\sotuken\アイコン\kisoi.swf")
        sta9 += ("\sotuken\アイコン\koutui.swf")
        sta10 += ("\sotuken\アイコン\seichoui.swf")
        sta11 += ("\sotuken\アイコン\zenbui.swf")
        sta12 += ("\sotuken\アイコン\hajimei.swf")
        sta13 += ("\sotuken\アイコン\modorui.swf")
        sta14 += ("\sotuken\アイコン\stb.swf")
        sta15 += ("\sotuken\アイコン\5sai.swf")
        sta16 += ("\sotuken\gsentaku.swf")
        sta17 += ("\sotuken\nosen.swf")
        sta18 += ("\sotuken\アイコン\cani.swf")
        ' Control numbers do not follow the sta numbers, for example AxShockwaveFlash9 gets sta3
        ' and AxShockwaveFlash5 gets sta2; keep this pairing when adding movies. Layer 0 replaces
        ' whatever movie the control held.
        AxShockwaveFlash1.LoadMovie(0, sta)
        AxShockwaveFlash5.LoadMovie(0, sta2)
        AxShockwaveFlash2.LoadMovie(0, sta4)
        AxShockwaveFlash3.LoadMovie(0, sta5)
        AxShockwaveFlash4.LoadMovie(0, sta6)
        AxShockwaveFlash11.LoadMovie(0, sta11)
        AxShockwaveFlash12.LoadMovie(0, sta12)
        AxShockwaveFlash13.LoadMovie(0, sta13)
        AxShockwaveFlash14.LoadMovie(0, sta14)
        AxShockwaveFlash6.LoadMovie(0, sta7)
        AxShockwaveFlash7.LoadMovie(0, sta8)
        AxShockwaveFlash8.LoadMovie(0, sta9)
        AxShockwaveFlash9.LoadMovie(0, sta3)
        AxShockwaveFlash10.LoadMovie(0, sta10)
        AxShockwaveFlash15.LoadMovie(0, sta15)
        AxShockwaveFlash16.LoadMovie(0, sta16)
        AxShockwaveFlash17.LoadMovie(0, sta18)
        Dim I As Integer

        ' Start with nothing selected, so AxShockwaveFlash12 has no stale selection from an
        ' earlier instance.
        For I = 0 To 9
            br(I) = 0
        Next

        ' Marks entries 6 to 8 as set; the remaining entries keep whatever value was stored in
        ' this Shared array before.
        ff(6) = 1
        ff(7) = 1
        ff(8) = 1
        For I = 0 To 9
            If ff(I) = 0 Then
                Exit For
            End If
        Next
        If I = 10 Then
            Me.AxShockwaveFlash14.Visible = True
        End If
        flg = True
        ' Puts the pointer at screen point (10, 30), then confines it to the form's current screen
        ' rectangle.
        Cursor.Position = New Point(10, 30)
        Cursor.Clip = New Rectangle(Me.Location, Me.Size)
        ' Equal minimum and maximum sizes fix the form at 1048 by 510, which also fixes gb1
        ' through SizeChanged.
        Me.MaximumSize = New Size(1048, 510)
        Me.MinimumSize = New Size(1048, 510)
    End Sub

    ''' <summary>
    ''' Only a close that no navigation handler started, with flg still True, shuts the whole
    ''' application down.
    ''' </summary>
    Private Sub Form3_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        If flg Then
            Application.Exit()
        End If
    End Sub

    Private Sub Form3_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.SizeChanged
        ' With the fixed 1048 by 510 size, gb1 becomes 792 by 296 (1048 minus 256, 510 minus 214).
        gb1.Size = New Size(Me.Width - 256, Me.Height - 214)

    End Sub

    Private Sub Form3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        ' Reapplies the clip from the form's current Location so the confinement rectangle matches
        ' the form's current position.
        Cursor.Clip = New Rectangle(Me.Location, Me.Size)
    End Sub

    ''' <summary>
    ''' Every movie handler follows this pattern: any command clears st so AxShockwaveFlash11 can
    ''' act again, "end" selects the slot and marks the movie finished, "fin" clears both, and other
    ''' arguments change nothing else.
    ''' </summary>
    Private Sub AxShockwaveFlash1_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash1.FSCommand
        st = 0
        If e.args = "end" Then
            f1 = 1
            br(0) = 1

        ElseIf e.args = "fin" Then
            f1 = 0
            br(0) = 0
        End If
    End Sub

    Private Sub AxShockwaveFlash2_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash2.FSCommand
        st = 0
        If e.args = "end" Then
            f2 = 1
            br(1) = 1

        ElseIf e.args = "fin" Then
            f2 = 0
            br(1) = 0
        End If
    End Sub

    Private Sub AxShockwaveFlash3_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash3.FSCommand
        st = 0
        If e.args = "end" Then
            f3 = 1
            br(2) = 1

        ElseIf e.args = "fin" Then
            f3 = 0
            br(2) = 0
        End If
    End Sub

    ''' <summary>
    ''' AxShockwaveFlash5 owns slot br(4) and flag f5, matching its control number rather than the
    ''' sta2 movie it was given.
    ''' </summary>
    Private Sub AxShockwaveFlash5_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash5.FSCommand
        st = 0
        If e.args = "end" Then
            f5 = 1
            br(4) = 1

        ElseIf e.args = "fin" Then
            f5 = 0
            br(4) = 0
        End If
    End Sub

    Private Sub AxShockwaveFlash10_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent)
        st = 0
        If e.args = "end" Then
            f10 = 1
            br(9) = 1

        ElseIf e.args = "fin" Then
            f10 = 0
            br(9) = 0
        End If
    End Sub

    Private Sub AxShockwaveFlash4_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash4.FSCommand
        st = 0
        If e.args = "end" Then
            f4 = 1
            br(3) = 1

        ElseIf e.args = "fin" Then
            f4 = 0
            br(3) = 0
        End If
    End Sub

    ''' <summary>
    ''' Plays each movie whose slot is still 0 and marks that slot as 1 at once. For example, with
    ''' only br(2) = 1, every movie except AxShockwaveFlash3 plays and all ten slots end up 1.
    ''' </summary>
    Private Sub AxShockwaveFlash11_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxShockwaveFlash11.Enter
        If st = 0 Then

            If br(0) = 0 Then
                br(0) = 1
                AxShockwaveFlash1.Play()
            End If
            If br(1) = 0 Then
                br(1) = 1
                AxShockwaveFlash2.Play()
            End If
            If br(2) = 0 Then
                br(2) = 1
                AxShockwaveFlash3.Play()
            End If
            If br(3) = 0 Then
                br(3) = 1
                AxShockwaveFlash4.Play()
            End If
            If br(4) = 0 Then
                br(4) = 1
                AxShockwaveFlash5.Play()
            End If
            If br(5) = 0 Then
                br(5) = 1
                AxShockwaveFlash6.Play()
            End If
            If br(6) = 0 Then
                br(6) = 1
                AxShockwaveFlash7.Play()
            End If
            If br(7) = 0 Then
                br(7) = 1
                AxShockwaveFlash8.Play()
            End If
            If br(8) = 0 Then
                br(8) = 1
                AxShockwaveFlash9.Play()
            End If
            If br(9) = 0 Then
                br(9) = 1
                AxShockwaveFlash10.Play()
            End If
        End If
        ' Set even when nothing was played, so a second focus does nothing until some movie sends
        ' an FSCommand.
        st = 1
    End Sub

    Private Sub AxShockwaveFlash12_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxShockwaveFlash12.Enter
        ' The Or chain is true when any of the ten slots is 1; with none selected the Else branch
        ' shows the sta17 movie instead of navigating.
        If br(0) = 1 Or br(1) = 1 Or br(2) = 1 Or br(3) = 1 Or br(4) = 1 Or br(5) = 1 Or br(6) = 1 Or br(7) = 1 Or br(8) = 1 Or br(9) = 1 Then

            ' Cleared before Close so Form3_Closed does not exit the application while the new
            ' form is open.
            flg = False
            ' Slots are tested from br(0) upward and only the first selected one opens a form. For
            ' example, with br(3) and br(7) both 1, Form20 opens and the br(7) selection is
            ' ignored.
            If br(0) = 1 Then
                Dim frm2 As New Form2()
                frm2.Visible = True
                Me.Close()

            ElseIf br(1) = 1 Then

                Dim frm19 As New Form19()
                frm19.Visible = True
                Me.Close()
            ElseIf br(2) = 1 Then
                Dim frm16 As New Form16()
                frm16.Visible = True
                Me.Close()
            ElseIf br(3) = 1 Then
                Dim frm20 As New Form20()
                frm20.Visible = True
                Me.Close()
            ElseIf br(4) = 1 Then

                Dim frm26 As New Form26()
                frm26.Visible = True
                Me.Close()
            ElseIf br(5) = 1 Then
                Dim frm25 As New Form25
                frm25.Visible = True
                Me.Close()
            ElseIf br(6) = 1 Then
                Dim frm32 As New Form32
                frm32.Visible = True
                Me.Close()
            ElseIf br(7) = 1 Then
                Dim frm33 As New Form33
                frm33.Visible = True
                Me.Close()
            ElseIf br(8) = 1 Then
                Dim frm34 As New Form34
                frm34.Visible = True
                Me.Close()
            ElseIf br(9) = 1 Then
                Dim frm37 As New Form37
                frm37.Visible = True
                Me.Close()
            End If
        Else
            ' AxShockwaveFlash16 keeps showing sta17 until it raises an FSCommand, when its
            ' handler restores sta16.
            AxShockwaveFlash16.LoadMovie(0, sta17)
        End If
    End Sub

    Private Sub AxShockwaveFlash13_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxShockwaveFlash13.Enter
        ' Same hand-off pattern as AxShockwaveFlash12: clear flg, show the target form, then close
        ' this one.
        flg = False
        Dim frm1 As New Form1()
        frm1.Visible = True
        Me.Close()
    End Sub

    Private Sub AxShockwaveFlash6_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash6.FSCommand
        st = 0
        If e.args = "end" Then
            f6 = 1
            br(5) = 1
        ElseIf e.args = "fin" Then
            f6 = 0
            br(5) = 0

        End If
    End Sub

    Private Sub AxShockwaveFlash7_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash7.FSCommand
        st = 0
        If e.args = "end" Then
            f7 = 1
            br(6) = 1
        ElseIf e.args = "fin" Then
            f7 = 0
            br(6) = 0

        End If
    End Sub

    Private Sub AxShockwaveFlash8_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash8.FSCommand
        st = 0
        If e.args = "end" Then
            f8 = 1
            br(7) = 1
        ElseIf e.args = "fin" Then
            f8 = 0
            br(7) = 0

        End If
    End Sub

    Private Sub AxShockwaveFlash9_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash9.FSCommand
        st = 0
        If e.args = "end" Then
            f9 = 1
            br(8) = 1
        ElseIf e.args = "fin" Then
            f9 = 0
            br(8) = 0
        End If
    End Sub

    Private Sub AxShockwaveFlash10_FSCommand1(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash10.FSCommand
        st = 0
        If e.args = "end" Then
            f10 = 1
            br(9) = 1

        ElseIf e.args = "fin" Then
            f10 = 0
            br(9) = 0
        End If
    End Sub

    Private Sub AxShockwaveFlash14_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxShockwaveFlash14.Enter
        ' Reachable only when Load made AxShockwaveFlash14 visible, that is, when every ff entry
        ' was nonzero.
        flg = False
        Dim frm48 As New Form48()
        frm48.Visible = True
        Me.Close()
    End Sub

    Private Sub AxShockwaveFlash16_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash16.FSCommand
        ' Any command from the sta17 movie swaps the control back to the sta16 movie.
        AxShockwaveFlash16.LoadMovie(0, sta16)
    End Sub

    ''' <summary>
    ''' For each movie that reported "end", clears its slot and flag before calling Play, so the
    ''' movie is no longer selected while it replays. For example, f3 = 1 sets br(2) and f3 to 0 and
    ''' replays AxShockwaveFlash3, while movies with a flag of 0 are left alone.
    ''' </summary>
    Private Sub AxShockwaveFlash17_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxShockwaveFlash17.Enter
        If f1 = 1 Then
            br(0) = 0
            f1 = 0
            AxShockwaveFlash1.Play()
        End If
        If f2 = 1 Then
            br(1) = 0
            f2 = 0
            AxShockwaveFlash2.Play()
        End If
        If f3 = 1 Then
            br(2) = 0
            f3 = 0
            AxShockwaveFlash3.Play()
        End If
        If f4 = 1 Then
            br(3) = 0
            f4 = 0
            AxShockwaveFlash4.Play()
        End If
        If f5 = 1 Then
            br(4) = 0
            f5 = 0
            AxShockwaveFlash5.Play()
        End If
        If f6 = 1 Then
            br(5) = 0
            f6 = 0
            AxShockwaveFlash6.Play()
        End If
        If f7 = 1 Then
            br(6) = 0
            f7 = 0
            AxShockwaveFlash7.Play()
        End If
        If f8 = 1 Then
            br(7) = 0
            f8 = 0
            AxShockwaveFlash8.Play()
        End If
        If f9 = 1 Then
            br(8) = 0
            f9 = 0
            AxShockwaveFlash9.Play()
        End If
        If f10 = 1 Then
            br(9) = 0
            f10 = 0
            AxShockwaveFlash10.Play()
        End If
    End Sub
End Class
