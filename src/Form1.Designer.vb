Partial Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents AxShockwaveFlash1 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents AxShockwaveFlash2 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents AxShockwaveFlash3 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents AxShockwaveFlash4 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents AxShockwaveFlash5 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents AxShockwaveFlash6 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents AxShockwaveFlash7 As AxShockwaveFlashObjects.AxShockwaveFlash

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナでこのプロシージャは変更できます。
    'コード エディタは使用しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.AxShockwaveFlash1 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.AxShockwaveFlash2 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.AxShockwaveFlash3 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.AxShockwaveFlash4 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.AxShockwaveFlash5 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.AxShockwaveFlash6 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.AxShockwaveFlash7 = New AxShockwaveFlashObjects.AxShockwaveFlash
        CType(Me.AxShockwaveFlash1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxShockwaveFlash2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxShockwaveFlash3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxShockwaveFlash4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxShockwaveFlash5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxShockwaveFlash6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxShockwaveFlash7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AxShockwaveFlash1
        '
        Me.AxShockwaveFlash1.Enabled = True
        Me.AxShockwaveFlash1.Location = New System.Drawing.Point(48, 16)
        Me.AxShockwaveFlash1.Name = "AxShockwaveFlash1"
        Me.AxShockwaveFlash1.OcxState = CType(resources.GetObject("AxShockwaveFlash1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash1.Size = New System.Drawing.Size(640, 480)
        Me.AxShockwaveFlash1.TabIndex = 1
        '
        'AxShockwaveFlash2
        '
        Me.AxShockwaveFlash2.Enabled = True
        Me.AxShockwaveFlash2.Location = New System.Drawing.Point(488, 512)
        Me.AxShockwaveFlash2.Name = "AxShockwaveFlash2"
        Me.AxShockwaveFlash2.OcxState = CType(resources.GetObject("AxShockwaveFlash2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash2.Size = New System.Drawing.Size(180, 90)
        Me.AxShockwaveFlash2.TabIndex = 5
        '
        'AxShockwaveFlash3
        '
        Me.AxShockwaveFlash3.Enabled = True
        Me.AxShockwaveFlash3.Location = New System.Drawing.Point(280, 512)
        Me.AxShockwaveFlash3.Name = "AxShockwaveFlash3"
        Me.AxShockwaveFlash3.OcxState = CType(resources.GetObject("AxShockwaveFlash3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash3.Size = New System.Drawing.Size(180, 90)
        Me.AxShockwaveFlash3.TabIndex = 6
        '
        'AxShockwaveFlash4
        '
        Me.AxShockwaveFlash4.Enabled = True
        Me.AxShockwaveFlash4.Location = New System.Drawing.Point(72, 512)
        Me.AxShockwaveFlash4.Name = "AxShockwaveFlash4"
        Me.AxShockwaveFlash4.OcxState = CType(resources.GetObject("AxShockwaveFlash4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash4.Size = New System.Drawing.Size(180, 90)
        Me.AxShockwaveFlash4.TabIndex = 7
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(750, 780)
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'AxShockwaveFlash5
        '
        Me.AxShockwaveFlash5.Enabled = True
        Me.AxShockwaveFlash5.Location = New System.Drawing.Point(72, 624)
        Me.AxShockwaveFlash5.Name = "AxShockwaveFlash5"
        Me.AxShockwaveFlash5.OcxState = CType(resources.GetObject("AxShockwaveFlash5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash5.Size = New System.Drawing.Size(180, 90)
        Me.AxShockwaveFlash5.TabIndex = 9
        '
        'AxShockwaveFlash6
        '
        Me.AxShockwaveFlash6.Enabled = True
        Me.AxShockwaveFlash6.Location = New System.Drawing.Point(280, 624)
        Me.AxShockwaveFlash6.Name = "AxShockwaveFlash6"
        Me.AxShockwaveFlash6.OcxState = CType(resources.GetObject("AxShockwaveFlash6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash6.Size = New System.Drawing.Size(180, 90)
        Me.AxShockwaveFlash6.TabIndex = 10
        '
        'AxShockwaveFlash7
        '
        Me.AxShockwaveFlash7.Enabled = True
        Me.AxShockwaveFlash7.Location = New System.Drawing.Point(488, 624)
        Me.AxShockwaveFlash7.Name = "AxShockwaveFlash7"
        Me.AxShockwaveFlash7.OcxState = CType(resources.GetObject("AxShockwaveFlash7.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash7.Size = New System.Drawing.Size(180, 90)
        Me.AxShockwaveFlash7.TabIndex = 11
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(742, 746)
        Me.Controls.Add(Me.AxShockwaveFlash7)
        Me.Controls.Add(Me.AxShockwaveFlash6)
        Me.Controls.Add(Me.AxShockwaveFlash5)
        Me.Controls.Add(Me.AxShockwaveFlash4)
        Me.Controls.Add(Me.AxShockwaveFlash3)
        Me.Controls.Add(Me.AxShockwaveFlash2)
        Me.Controls.Add(Me.AxShockwaveFlash1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "キ ッ ズ ス タ デ ィ"
        CType(Me.AxShockwaveFlash1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxShockwaveFlash2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxShockwaveFlash3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxShockwaveFlash4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxShockwaveFlash5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxShockwaveFlash6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxShockwaveFlash7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
