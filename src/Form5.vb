' Shows a screen of Flash movies where ten item movies can be toggled on and off, then opens
' another form depending on which items are on. Load builds each movie path from the application's
' startup folder and loads it. It also confines the cursor to the form, clears the shared dr
' flags, and reveals control 15 when all ten shared ff entries are nonzero. Each item's state is
' held twice, in a private f field and in a shared dr slot. The movie's "end"/"fin" commands, the
' select-all handler (control 12) and the clear-all handler (control 17) always update both of
' these together. Control 13 opens the form for the lowest set dr slot, or swaps control 16's
' movie when none is set; controls 14 and 15 open fixed forms, and every navigation clears flg
' before closing so the application keeps running.
Partial Public Class Form5
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' True from Load onward; each navigation handler sets it False just before Me.Close, so
    ''' Form5_Closed exits the application only when the form is closed some other way.
    ''' </summary>
    Dim flg As Boolean
    ''' <summary>
    ''' Gate for control 12's select-all: its body runs only while st is 0 and then sets it to 1,
    ''' and any FSCommand from controls 1–10 puts it back to 0. So a second Enter on control 12 with
    ''' no item event in between does nothing.
    ''' </summary>
    Dim st As Integer = 0
    Public Shared s5 As Form5
    ''' <summary>
    ''' Each staN starts as the startup folder, and Load appends one relative movie path to it; Load
    ''' runs once per instance, so no path is appended twice.
    ''' </summary>
    Dim sta As String = System.Windows.Forms.Application.StartupPath
    Dim sta2 As String = System.Windows.Forms.Application.StartupPath
    Dim sta3 As String = System.Windows.Forms.Application.StartupPath
    Dim sta4 As String = System.Windows.Forms.Application.StartupPath
    Dim sta5 As String = System.Windows.Forms.Application.StartupPath
    Dim sta6 As String = System.Windows.Forms.Application.StartupPath
    Dim sta7 As String = System.Windows.Forms.Application.StartupPath
    Dim sta8 As String = System.Windows.Forms.Application.StartupPath
    Dim sta9 As String = System.Windows.Forms.Application.StartupPath
    Dim sta10 As String = System.Windows.Forms.Application.StartupPath
    Dim sta11 As String = System.Windows.Forms.Application.StartupPath

    Dim sta12 As String = System.Windows.Forms.Application.StartupPath

    Dim sta13 As String = System.Windows.Forms.Application.StartupPath

    Dim sta14 As String = System.Windows.Forms.Application.StartupPath
    Dim sta15 As String = System.Windows.Forms.Application.StartupPath
    Dim sta16 As String = System.Windows.Forms.Application.StartupPath
    Dim sta17 As String = System.Windows.Forms.Application.StartupPath
    Dim sta18 As String = System.Windows.Forms.Application.StartupPath

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化処理を追加します。

    End Sub

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loop counter for clearing the shared dr array below.
        Dim i As Integer
        flg = True
        ' sta17 is built here but not loaded at startup; control 13 loads it into control 16 when
        ' nothing is selected.
        sta = sta & "\sotuken\アイコン\mi.swf"
        sta2 = sta2 & "\sotuken\アイコン\ni.swf"
        sta3 = sta3 & "\sotuken\アイコン\yatui.swf"
        sta4 = sta4 & "\sotuken\アイコン\keyi.swf"
        sta5 = sta5 & "\sotuken\アイコン\blocki.swf"
        sta6 = sta6 & "\sotuken\アイコン\m2i.swf"
        sta7 = sta7 & "\sotuken\アイコン\nanii.swf"
        sta8 = sta8 & "\sotuken\アイコン\kani.swf"
        sta9 = sta9 & "\sotuken\アイコン\sakasai.swf"
        sta10 = sta10 & "\sotuken\アイコン\kakui.swf"
        sta11 = sta11 & "\sotuken\アイコン\3sai.swf"
        sta12 = sta12 & "\sotuken\アイコン\zenbui.swf"
        sta13 = sta13 & "\sotuken\アイコン\hajimei.swf"
        sta14 = sta14 & "\sotuken\アイコン\modorui.swf"
        sta15 = sta15 & "\sotuken\アイコン\stb.swf"
        sta16 = sta16 & "\sotuken\gsentaku.swf"
        sta17 = sta17 & "\sotuken\nosen.swf"
        sta18 = sta18 & "\sotuken\アイコン\cani.swf"
        ' LoadMovie on level 0 replaces the control's root movie. Control 17 receives the sta18
        ' path, while control 16 starts with sta16 and has sta17 swapped in later.
        AxShockwaveFlash1.LoadMovie(0, sta)
        AxShockwaveFlash2.LoadMovie(0, sta2)
        AxShockwaveFlash3.LoadMovie(0, sta3)
        AxShockwaveFlash4.LoadMovie(0, sta4)
        AxShockwaveFlash5.LoadMovie(0, sta5)
        AxShockwaveFlash6.LoadMovie(0, sta6)
        AxShockwaveFlash7.LoadMovie(0, sta7)
        AxShockwaveFlash8.LoadMovie(0, sta8)
        AxShockwaveFlash9.LoadMovie(0, sta9)
        AxShockwaveFlash10.LoadMovie(0, sta10)
        AxShockwaveFlash11.LoadMovie(0, sta11)
        AxShockwaveFlash14.LoadMovie(0, sta14)
        AxShockwaveFlash15.LoadMovie(0, sta15)

        AxShockwaveFlash16.LoadMovie(0, sta16)
        AxShockwaveFlash12.LoadMovie(0, sta12)

        AxShockwaveFlash13.LoadMovie(0, sta13)
        AxShockwaveFlash17.LoadMovie(0, sta18)
        ' Cursor.Position is in screen coordinates, and so are a top-level form's Location and
        ' Size. The clip therefore keeps the pointer inside the window's outer bounds, title bar
        ' included.
        System.Windows.Forms.Cursor.Position = New Point(10, 30)
        System.Windows.Forms.Cursor.Clip = New Rectangle(Me.Location, Me.Size)

        ' dr is Shared, so flags left by an earlier Form5 instance would otherwise survive.
        ' Clearing it matches the new instance's f1–f10, which all start at 0, so each pair begins
        ' equal.
        For i = 0 To 9
            dr(i) = 0
        Next i
        Dim j As Integer
        ' Afterwards j is the first index with ff(j) = 0, or 10 when the loop finishes without
        ' Exit For. For example, ff(3) = 0 with ff(0)–ff(2) nonzero leaves j = 3, and control 15's
        ' visibility is left as it was.
        For j = 0 To 9
            If ff(j) = 0 Then
                Exit For
            End If
        Next j
        If j = 10 Then
            AxShockwaveFlash15.Visible = True

        End If
        ' Equal minimum and maximum sizes pin the form at 1048×510, which fixes the size used for
        ' later clip rectangles.
        Me.MaximumSize = New Size(1048, 510)
        Me.MinimumSize = New Size(1048, 510)

    End Sub
    Private Sub Form5_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' flg is still True here only when no navigation handler ran. Application.Exit then ends
        ' the program along with any other open forms.
        If flg = True Then
            Application.Exit()
        End If
    End Sub

    Private Sub Form5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        ' Wired to PictureBox1: recomputes the clip from the form's current Location on every move
        ' over it, so the confinement follows the form if it has moved.
        System.Windows.Forms.Cursor.Clip = New Rectangle(Me.Location, Me.Size)
    End Sub
    ''' <summary>
    ''' f1–f10 are this instance's copies of dr(0)–dr(9). Controls 12 and 17 test the f value, not
    ''' dr, to decide which movies to play.
    ''' </summary>
    Dim f1 As Integer = 0
    Dim f2 As Integer = 0
    Dim f3 As Integer = 0
    Dim f4 As Integer = 0
    Dim f5 As Integer = 0
    Dim f6 As Integer = 0
    Dim f7 As Integer = 0
    Dim f8 As Integer = 0
    Dim f9 As Integer = 0
    Dim f10 As Integer = 0
    ''' <summary>
    ''' dr(i) is the selection flag for item i+1 (controls 1–10). Control 13 reads it to choose the
    ''' next form; being Shared, it is not tied to one Form5 instance.
    ''' </summary>
    Public Shared dr(9) As Integer
    ''' <summary>
    ''' Only read here, at Load: all ten entries nonzero reveals control 15.
    ''' </summary>
    Public Shared ff(9) As Integer
    Private Sub AxShockwaveFlash1_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash1.FSCommand
        ' Any command from this movie reopens control 12's gate, even an argument other than "end"
        ' or "fin", which changes nothing else.
        st = 0
        ' "end" marks item 1 as selected and "fin" as unselected. Handlers for items 2–10 repeat
        ' this with fN and dr(N-1).
        If e.args = "end" Then
            f1 = 1
            dr(0) = 1
        ElseIf e.args = "fin" Then
            f1 = 0
            dr(0) = 0
        End If
    End Sub

    Private Sub AxShockwaveFlash2_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash2.FSCommand
        st = 0
        If e.args = "end" Then
            f2 = 1
            dr(1) = 1
        ElseIf e.args = "fin" Then
            f2 = 0
            dr(1) = 0

        End If
    End Sub

    Private Sub AxShockwaveFlash3_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash3.FSCommand
        st = 0
        If e.args = "end" Then
            f3 = 1
            dr(2) = 1

        ElseIf e.args = "fin" Then
            f3 = 0
            dr(2) = 0

        End If
    End Sub

    Private Sub AxShockwaveFlash4_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash4.FSCommand
        st = 0
        If e.args = "end" Then
            f4 = 1
            dr(3) = 1

        ElseIf e.args = "fin" Then
            f4 = 0
            dr(3) = 0

        End If
    End Sub

    Private Sub AxShockwaveFlash5_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash5.FSCommand
        st = 0
        If e.args = "end" Then
            f5 = 1
            dr(4) = 1

        ElseIf e.args = "fin" Then
            f5 = 0
            dr(4) = 0

        End If
    End Sub

    ''' <summary>
    ''' Item 10 uses f10 and dr(9), the last slot; the handlers for items 6–9 appear further down.
    ''' </summary>
    Private Sub AxShockwaveFlash10_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash10.FSCommand

        st = 0
        If e.args = "end" Then
            f10 = 1
            dr(9) = 1

        ElseIf e.args = "fin" Then
            f10 = 0
            dr(9) = 0

        End If

    End Sub

    Private Sub AxShockwaveFlash12_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxShockwaveFlash12.Enter

        ' For each item whose f is 0, both flags are set before Play. Selection therefore counts
        ' even if control 13 is entered before the movie sends "end". Items already selected are
        ' skipped, so their movies are not played again.
        If st = 0 Then
            If f1 = 0 Then
                dr(0) = 1
                f1 = 1

                AxShockwaveFlash1.Play()
            End If
            If f2 = 0 Then
                dr(1) = 1
                f2 = 1

                AxShockwaveFlash2.Play()
            End If
            If f3 = 0 Then
                dr(2) = 1
                f3 = 1

                AxShockwaveFlash3.Play()
            End If
            If f4 = 0 Then
                dr(3) = 1
                f4 = 1

                AxShockwaveFlash4.Play()
            End If
            If f5 = 0 Then
                dr(4) = 1
                f5 = 1

                AxShockwaveFlash5.Play()
            End If
            If f6 = 0 Then
                dr(5) = 1
                f6 = 1

                AxShockwaveFlash6.Play()
            End If
            If f7 = 0 Then
                dr(6) = 1
                f7 = 1

                AxShockwaveFlash7.Play()
            End If
            If f8 = 0 Then
                dr(7) = 1
                f8 = 1

                AxShockwaveFlash8.Play()
            End If
            If f9 = 0 Then
                dr(8) = 1
                f9 = 1

                AxShockwaveFlash9.Play()
            End If
            If f10 = 0 Then
                dr(9) = 1
                f10 = 1

                AxShockwaveFlash10.Play()

            End If

        End If
        ' Set even when the body was skipped, so the gate stays closed until an item movie sends a
        ' command.
        st = 1

    End Sub

    Private Sub AxShockwaveFlash13_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxShockwaveFlash13.Enter
        ' Proceeds when at least one of the ten slots is set; with all ten at 0 the Else branch
        ' runs instead.
        If dr(0) = 1 Or dr(1) = 1 Or dr(2) = 1 Or dr(3) = 1 Or dr(4) = 1 Or dr(5) = 1 Or dr(6) = 1 Or dr(7) = 1 Or dr(8) = 1 Or dr(9) = 1 Then
            ' Cleared before any Close so Form5_Closed does not exit the application once the next
            ' form is shown.
            flg = False
            ' The ElseIf chain gives priority to the lowest index, and the index-to-form map is
            ' 0→Form7, 1→Form8, 2→Form18, 3→Form14, 4→Form21, 5→Form30, 6→Form36, 7→Form35,
            ' 8→Form39, 9→Form23. For example, with dr(2) and dr(4) both set, dr(2) wins and
            ' Form18 opens.
            If dr(0) = 1 Then
                Dim frm7 As New Form7
                frm7.Visible = True
                Me.Close()
            ElseIf dr(1) = 1 Then
                Dim frm8 As New Form8
                frm8.Visible = True
                Me.Close()
            ElseIf dr(2) = 1 Then
                Dim frm18 As New Form18
                frm18.Visible = True
                Me.Close()
            ElseIf dr(3) = 1 Then
                Dim frm14 As New Form14
                frm14.Visible = True
                Me.Close()
            ElseIf dr(4) = 1 Then
                Dim frm21 As New Form21
                frm21.Visible = True
                Me.Close()
            ElseIf dr(5) = 1 Then
                Dim frm30 As New Form30
                frm30.Visible = True
                Me.Close()
            ElseIf dr(6) = 1 Then
                Dim frm36 As New Form36
                frm36.Visible = True
                Me.Close()
            ElseIf dr(7) = 1 Then
                Dim frm35 As New Form35
                frm35.Visible = True
                Me.Close()
            ElseIf dr(8) = 1 Then
                Dim frm39 As New Form39
                frm39.Visible = True
                Me.Close()
            ElseIf dr(9) = 1 Then
                Dim frm23 As New Form23
                frm23.Visible = True
                Me.Close()

            End If
        Else
            ' Nothing is selected, so control 16 switches to the sta17 movie. Its next FSCommand,
            ' handled below, loads sta16 back.
            AxShockwaveFlash16.LoadMovie(0, sta17)
        End If
    End Sub

    Private Sub AxShockwaveFlash14_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxShockwaveFlash14.Enter
        ' The new form is made visible before this one closes, with flg already False, so the
        ' application keeps running with Form1.
        flg = False
        Dim frm1 As New Form1
        frm1.Visible = True
        Me.Close()
    End Sub

    Private Sub AxShockwaveFlash6_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash6.FSCommand
        st = 0
        If e.args = "end" Then
            f6 = 1
            dr(5) = 1

        ElseIf e.args = "fin" Then
            f6 = 0
            dr(5) = 0

        End If
    End Sub

    Private Sub AxShockwaveFlash7_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash7.FSCommand
        st = 0
        If e.args = "end" Then
            f7 = 1
            dr(6) = 1

        ElseIf e.args = "fin" Then
            f7 = 0
            dr(6) = 0

        End If
    End Sub

    Private Sub AxShockwaveFlash8_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash8.FSCommand
        st = 0
        If e.args = "end" Then
            f8 = 1
            dr(7) = 1

        ElseIf e.args = "fin" Then
            f8 = 0
            dr(7) = 0

        End If
    End Sub

    Private Sub AxShockwaveFlash9_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash9.FSCommand

        st = 0
        If e.args = "end" Then
            f9 = 1
            dr(8) = 1

        ElseIf e.args = "fin" Then
            f9 = 0
            dr(8) = 0

        End If

    End Sub

    Private Sub AxShockwaveFlash15_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxShockwaveFlash15.Enter
        ' Reached from control 15, which Load shows when every ff entry is nonzero; same
        ' navigation pattern, opening Form49.
        flg = False
        Dim frm49 As New Form49
        frm49.Visible = True
        Me.Close()

    End Sub

    Private Sub AxShockwaveFlash16_FSCommand(ByVal sender As Object, ByVal e As AxShockwaveFlashObjects._IShockwaveFlashEvents_FSCommandEvent) Handles AxShockwaveFlash16.FSCommand
        ' Any command argument restores the sta16 movie, undoing the swap that control 13 makes
        ' when nothing is selected.
        AxShockwaveFlash16.LoadMovie(0, sta16)
    End Sub

    Private Sub AxShockwaveFlash17_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxShockwaveFlash17.Enter
        ' Reverse of control 12's handler: each selected item is cleared in both f and dr and its
        ' movie played, while unselected items are untouched. Unlike control 12, this handler
        ' neither checks nor changes st.
        If f1 = 1 Then
            dr(0) = 0
            f1 = 0

            AxShockwaveFlash1.Play()
        End If
        If f2 = 1 Then
            dr(1) = 0
            f2 = 0

            AxShockwaveFlash2.Play()
        End If
        If f3 = 1 Then
            dr(2) = 0
            f3 = 0

            AxShockwaveFlash3.Play()
        End If
        If f4 = 1 Then
            dr(3) = 0
            f4 = 0

            AxShockwaveFlash4.Play()
        End If
        If f5 = 1 Then
            dr(4) = 0
            f5 = 0

            AxShockwaveFlash5.Play()
        End If
        If f6 = 1 Then
            dr(5) = 0
            f6 = 0

            AxShockwaveFlash6.Play()
        End If
        If f7 = 1 Then
            dr(6) = 0
            f7 = 0

            AxShockwaveFlash7.Play()
        End If
        If f8 = 1 Then
            dr(7) = 0
            f8 = 0

            AxShockwaveFlash8.Play()
        End If
        If f9 = 1 Then
            dr(8) = 0
            f9 = 0

            AxShockwaveFlash9.Play()
        End If
        If f10 = 1 Then
            dr(9) = 0
            f10 = 0

            AxShockwaveFlash10.Play()
        End If

    End Sub

End Class
