''' <summary>
''' Builds a menu screen of AxShockwaveFlash controls. On load it plays one large movie and six icon
''' movies from the sotuken folder beside the executable, and it confines the cursor to the form.
''' When focus enters an icon, the matching form opens and this one closes; the owa.swf control
''' instead ends the application. Resizing stretches the first control and shifts the icons to
''' follow its bottom edge and horizontal centre. Each navigation handler clears flg before Close so
''' that the Closed handler does not exit the whole program.
''' </summary>
Public Class Form1

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

#Region "フォームにflash再生フレーム作成"

    ''' <summary>
    ''' True from Load until a navigation handler clears it; while it is True, closing this form
    ''' ends the application.
    ''' </summary>
    Dim flg As Boolean         'flgは真偽値
    Public meh As Integer     'meh,mewはリサイズの際に
    Public mew As Integer     '必要な値

#Region "戻る（バック）ボタン一括配置"

    '-----------------------------------------------------------------
    '[名称] Form1_Load
    '[機能] フォームロード時に戻るボタンを呼び出し、表示
    '
    '
    '-----------------------------------------------------------------
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        flg = True
        ' Seeding the previous size here gives the first SizeChanged after load a real size to
        ' compare against.
        meh = Me.Height
        mew = Me.Width

        Dim flash2 As String     'flashメニュー配置での
        Dim flash3 As String     'ボタン一括作成
        Dim flash4 As String
        Dim flash5 As String
        Dim flash6 As String
        Dim flash7 As String
        Dim flbak As String

        ' Every path is built from the executable's folder, so the sotuken folder must sit next to
        ' the program.
        flash2 = Application.StartupPath
        flash3 = Application.StartupPath
        flash4 = Application.StartupPath
        flash5 = Application.StartupPath
        flash6 = Application.StartupPath
        flash7 = Application.StartupPath
        flbak = Application.StartupPath

        flash2 = flash2 & "\sotuken\top5.swf"
        flash3 = flash3 & "\sotuken\アイコン\5saii.swf"
        flash4 = flash4 & "\sotuken\アイコン\4saii.swf"
        flash5 = flash5 & "\sotuken\アイコン\3saii2.swf"
        flash6 = flash6 & "\sotuken\アイコン\oma.swf"
        flash7 = flash7 & "\sotuken\アイコン\setu.swf"
        flbak = flbak & "\sotuken\アイコン\owa.swf"
        Cursor.Position = New Point(5, 30)
        ' Cursor.Clip uses screen coordinates, and a top-level form's Location is also in screen
        ' coordinates, so this rectangle covers exactly the window.
        Cursor.Clip = New Rectangle(Me.Location, Me.Size)

        AxShockwaveFlash1.LoadMovie(0, flash2)
        AxShockwaveFlash1.Play()

        AxShockwaveFlash2.LoadMovie(0, flash3)
        AxShockwaveFlash2.Play()
        AxShockwaveFlash3.LoadMovie(0, flash4)
        AxShockwaveFlash3.Play()
        AxShockwaveFlash4.LoadMovie(0, flash5)
        AxShockwaveFlash4.Play()
        AxShockwaveFlash5.LoadMovie(0, flash6)
        AxShockwaveFlash5.Play()
        AxShockwaveFlash6.LoadMovie(0, flash7)
        AxShockwaveFlash6.Play()
        AxShockwaveFlash7.LoadMovie(0, flbak)
        AxShockwaveFlash7.Play()
    End Sub

#End Region

#End Region

#Region "終了ボタンの実装"

    '-----------------------------------------------------------------
    '[名称] Form1_Closed
    '[機能] 他のフォームからの閉じる動作を無視する
    '
    '
    '-----------------------------------------------------------------
    Private Sub Form1_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' The navigation handlers set flg to False first, so any other close, such as the
        ' title-bar button, exits the application.
        If flg = True Then
            Application.Exit()
        End If
    End Sub

#End Region

#Region "リサイズに対応したフレームサイズ変更"

    '-----------------------------------------------------------------
    '[名称] Form1_SizeChanged()
    '[機能] フォームのサイズ変更に対応してFLASH配置をサイズ変更する
    '
    '
    '-----------------------------------------------------------------
    Private Sub Form1_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.SizeChanged
        Dim l_w As Integer 'l_w,l_hは入れるタイミングが与えられない

        Dim l_h As Integer 'ため、ローカル変数として関数内部で宣言・初期化

        ' The old size is captured before resizing so that the difference can be applied to the
        ' icons.
        l_w = AxShockwaveFlash1.Width
        l_h = AxShockwaveFlash1.Height
        ' For a form 900 wide and 700 high, this gives a control 790 by 400.
        AxShockwaveFlash1.Size = New Size(Width - 110, Height - 300)

        ' If control 1 grows from 790 by 400 to 890 by 500, l_w and l_h are both 100, so every
        ' icon moves 100 down and 50 right and stays centred under it.
        l_w = AxShockwaveFlash1.Width - l_w
        l_h = AxShockwaveFlash1.Height - l_h
        AxShockwaveFlash2.Top += l_h
        ' l_w / 2 is floating division and the sum is rounded back to Integer; an odd delta of 101
        ' adds 50.5, so a Left of 200 becomes 250 under banker's rounding.
        AxShockwaveFlash2.Left += l_w / 2
        AxShockwaveFlash3.Top += l_h
        AxShockwaveFlash3.Left += l_w / 2
        AxShockwaveFlash4.Top += l_h
        AxShockwaveFlash4.Left += l_w / 2
        AxShockwaveFlash5.Top += l_h
        AxShockwaveFlash5.Left += l_w / 2
        AxShockwaveFlash6.Top += l_h
        AxShockwaveFlash6.Left += l_w / 2
        AxShockwaveFlash7.Top += l_h
        AxShockwaveFlash7.Left += l_w / 2
        PictureBox1.Size = Size
        ' The cursor is clipped again only when both width and height shrank; meh and mew hold the
        ' previous size for this check. A minimized window's bounds lie off the screen, so
        ' minimizing sets no clip.
        If mew > Me.Width Then
            If meh > Me.Height And Me.WindowState <> FormWindowState.Minimized Then
                Cursor.Clip = New Rectangle(Me.Location, Me.Size) '画面縮小の際に画面外へカーソルが飛ばないよう設定
            End If
        End If
        ' These are stored after the check so the next resize compares against this size; while
        ' both are still 0, before Load runs, the check cannot pass.
        meh = Me.Height
        mew = Me.Width
    End Sub

#End Region

#Region "FLASH作動後の処理（意味は上と同じ）"

#Region "テキストフラッシュアイコン"

    '-----------------------------------------------------------------
    '[名称] Form1_MouseMove
    '[機能] FLASH作動開始時にカーソルの動きを制限
    '
    '
    '-----------------------------------------------------------------
    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        ' Reapplied on every pointer move over PictureBox1, so the clip follows the form's current
        ' screen position after the form is moved.
        Cursor.Clip = New Rectangle(Me.Location, Me.Size)
    End Sub
    '-----------------------------------------------------------------
    '[名称] AxShockwaveFlash2_Enter
    '[機能] FLASH作動後処理
    '
    '
    '-----------------------------------------------------------------
    Private Sub AxShockwaveFlash2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxShockwaveFlash2.Enter
        ' This must come before Close, which raises Form1_Closed; with flg still True, that
        ' handler would end the application and the new form with it.
        flg = False
        Dim f As Form3 = New Form3
        f.Visible = True
        Me.Close()

        'ジャンプのため上にもし構造を作った場合（）が複数に
    End Sub

    Private Sub AxShockwaveFlash3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxShockwaveFlash3.Enter
        flg = False
        Dim f As Form4 = New Form4
        f.Visible = True
        Me.Close()

        'ジャンプのため上にもし構造を作った場合（）が複数に
    End Sub
    Private Sub AxShockwaveFlash4_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxShockwaveFlash4.Enter
        flg = False
        Dim f As Form5 = New Form5
        f.Visible = True
        Me.Close()

        'ジャンプのため上にもし構造を作った場合（）が複数に
    End Sub

#End Region

#Region "戻る（バック）アイコン処理"

    Private Sub AxShockwaveFlash7_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxShockwaveFlash7.Enter
        ' Exits directly, so flg and the Closed check play no part here.
        Application.Exit()
    End Sub

#End Region

#Region "テキストフラッシュアイコン"

    Private Sub AxShockwaveFlash6_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxShockwaveFlash6.Enter
        flg = False
        Dim f As Form28 = New Form28
        f.Visible = True
        Me.Close()
        'ジャンプのため上にもし構造を作った場合（）が複数に
    End Sub

#Region "カルタアイコン"

    ''' <summary>
    ''' Follows the same order as the other icons: clear flg, show Form40, then close this form.
    ''' </summary>
    Private Sub AxShockwaveFlash5_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxShockwaveFlash5.Enter
        flg = False
        Dim f As Form40 = New Form40
        f.Visible = True
        Me.Close()
    End Sub

#End Region

#End Region

#End Region

End Class
