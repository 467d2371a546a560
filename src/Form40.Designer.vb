Partial Public Class Form40
    Inherits System.Windows.Forms.Form

    'フォームが dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents AxShockwaveFlash12 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents AxShockwaveFlash14 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents AxShockwaveFlash13 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents AxShockwaveFlash6 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents AxShockwaveFlash5 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents AxShockwaveFlash4 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents AxShockwaveFlash3 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents AxShockwaveFlash2 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents AxShockwaveFlash1 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents AxShockwaveFlash16 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents AxShockwaveFlash15 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents AxShockwaveFlash7 As AxShockwaveFlashObjects.AxShockwaveFlash
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form40))
        Me.AxShockwaveFlash12 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.AxShockwaveFlash14 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.AxShockwaveFlash13 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.AxShockwaveFlash6 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.AxShockwaveFlash5 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.AxShockwaveFlash4 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.AxShockwaveFlash3 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.AxShockwaveFlash2 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.AxShockwaveFlash1 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.AxShockwaveFlash16 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.AxShockwaveFlash15 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.AxShockwaveFlash7 = New AxShockwaveFlashObjects.AxShockwaveFlash
        CType(Me.AxShockwaveFlash12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxShockwaveFlash14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxShockwaveFlash13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.AxShockwaveFlash6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxShockwaveFlash5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxShockwaveFlash4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxShockwaveFlash3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxShockwaveFlash2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxShockwaveFlash1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxShockwaveFlash16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxShockwaveFlash15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxShockwaveFlash7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AxShockwaveFlash12
        '
        Me.AxShockwaveFlash12.Enabled = True
        Me.AxShockwaveFlash12.Location = New System.Drawing.Point(56, 320)
        Me.AxShockwaveFlash12.Name = "AxShockwaveFlash12"
        Me.AxShockwaveFlash12.OcxState = CType(resources.GetObject("AxShockwaveFlash12.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash12.Size = New System.Drawing.Size(136, 72)
        Me.AxShockwaveFlash12.TabIndex = 52
        '
        'AxShockwaveFlash14
        '
        Me.AxShockwaveFlash14.Enabled = True
        Me.AxShockwaveFlash14.Location = New System.Drawing.Point(776, 224)
        Me.AxShockwaveFlash14.Name = "AxShockwaveFlash14"
        Me.AxShockwaveFlash14.OcxState = CType(resources.GetObject("AxShockwaveFlash14.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash14.Size = New System.Drawing.Size(136, 72)
        Me.AxShockwaveFlash14.TabIndex = 51
        '
        'AxShockwaveFlash13
        '
        Me.AxShockwaveFlash13.Enabled = True
        Me.AxShockwaveFlash13.Location = New System.Drawing.Point(776, 136)
        Me.AxShockwaveFlash13.Name = "AxShockwaveFlash13"
        Me.AxShockwaveFlash13.OcxState = CType(resources.GetObject("AxShockwaveFlash13.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash13.Size = New System.Drawing.Size(136, 72)
        Me.AxShockwaveFlash13.TabIndex = 50
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.AxShockwaveFlash6)
        Me.GroupBox1.Controls.Add(Me.AxShockwaveFlash5)
        Me.GroupBox1.Controls.Add(Me.AxShockwaveFlash4)
        Me.GroupBox1.Controls.Add(Me.AxShockwaveFlash3)
        Me.GroupBox1.Controls.Add(Me.AxShockwaveFlash2)
        Me.GroupBox1.Controls.Add(Me.AxShockwaveFlash1)
        Me.GroupBox1.Controls.Add(Me.PictureBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(48, 72)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(704, 232)
        Me.GroupBox1.TabIndex = 47
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'AxShockwaveFlash6
        '
        Me.AxShockwaveFlash6.ContainingControl = Me
        Me.AxShockwaveFlash6.Enabled = True
        Me.AxShockwaveFlash6.Location = New System.Drawing.Point(368, 168)
        Me.AxShockwaveFlash6.Name = "AxShockwaveFlash6"
        Me.AxShockwaveFlash6.OcxState = CType(resources.GetObject("AxShockwaveFlash6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash6.Size = New System.Drawing.Size(300, 40)
        Me.AxShockwaveFlash6.TabIndex = 29
        '
        'AxShockwaveFlash5
        '
        Me.AxShockwaveFlash5.ContainingControl = Me
        Me.AxShockwaveFlash5.Enabled = True
        Me.AxShockwaveFlash5.Location = New System.Drawing.Point(368, 96)
        Me.AxShockwaveFlash5.Name = "AxShockwaveFlash5"
        Me.AxShockwaveFlash5.OcxState = CType(resources.GetObject("AxShockwaveFlash5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash5.Size = New System.Drawing.Size(300, 40)
        Me.AxShockwaveFlash5.TabIndex = 27
        '
        'AxShockwaveFlash4
        '
        Me.AxShockwaveFlash4.ContainingControl = Me
        Me.AxShockwaveFlash4.Enabled = True
        Me.AxShockwaveFlash4.Location = New System.Drawing.Point(368, 24)
        Me.AxShockwaveFlash4.Name = "AxShockwaveFlash4"
        Me.AxShockwaveFlash4.OcxState = CType(resources.GetObject("AxShockwaveFlash4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash4.Size = New System.Drawing.Size(300, 40)
        Me.AxShockwaveFlash4.TabIndex = 25
        '
        'AxShockwaveFlash3
        '
        Me.AxShockwaveFlash3.ContainingControl = Me
        Me.AxShockwaveFlash3.Enabled = True
        Me.AxShockwaveFlash3.Location = New System.Drawing.Point(16, 168)
        Me.AxShockwaveFlash3.Name = "AxShockwaveFlash3"
        Me.AxShockwaveFlash3.OcxState = CType(resources.GetObject("AxShockwaveFlash3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash3.Size = New System.Drawing.Size(300, 40)
        Me.AxShockwaveFlash3.TabIndex = 24
        '
        'AxShockwaveFlash2
        '
        Me.AxShockwaveFlash2.ContainingControl = Me
        Me.AxShockwaveFlash2.Enabled = True
        Me.AxShockwaveFlash2.Location = New System.Drawing.Point(16, 96)
        Me.AxShockwaveFlash2.Name = "AxShockwaveFlash2"
        Me.AxShockwaveFlash2.OcxState = CType(resources.GetObject("AxShockwaveFlash2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash2.Size = New System.Drawing.Size(300, 40)
        Me.AxShockwaveFlash2.TabIndex = 23
        '
        'AxShockwaveFlash1
        '
        Me.AxShockwaveFlash1.ContainingControl = Me
        Me.AxShockwaveFlash1.Enabled = True
        Me.AxShockwaveFlash1.Location = New System.Drawing.Point(16, 24)
        Me.AxShockwaveFlash1.Name = "AxShockwaveFlash1"
        Me.AxShockwaveFlash1.OcxState = CType(resources.GetObject("AxShockwaveFlash1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash1.Size = New System.Drawing.Size(300, 40)
        Me.AxShockwaveFlash1.TabIndex = 22
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(872, 400)
        Me.PictureBox2.TabIndex = 26
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(-88, -184)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1216, 848)
        Me.PictureBox1.TabIndex = 48
        Me.PictureBox1.TabStop = False
        '
        'AxShockwaveFlash16
        '
        Me.AxShockwaveFlash16.Enabled = True
        Me.AxShockwaveFlash16.Location = New System.Drawing.Point(144, 16)
        Me.AxShockwaveFlash16.Name = "AxShockwaveFlash16"
        Me.AxShockwaveFlash16.OcxState = CType(resources.GetObject("AxShockwaveFlash16.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash16.Size = New System.Drawing.Size(670, 41)
        Me.AxShockwaveFlash16.TabIndex = 53
        '
        'AxShockwaveFlash15
        '
        Me.AxShockwaveFlash15.Enabled = True
        Me.AxShockwaveFlash15.Location = New System.Drawing.Point(16, 16)
        Me.AxShockwaveFlash15.Name = "AxShockwaveFlash15"
        Me.AxShockwaveFlash15.OcxState = CType(resources.GetObject("AxShockwaveFlash15.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash15.Size = New System.Drawing.Size(96, 41)
        Me.AxShockwaveFlash15.TabIndex = 54
        '
        'AxShockwaveFlash7
        '
        Me.AxShockwaveFlash7.Enabled = True
        Me.AxShockwaveFlash7.Location = New System.Drawing.Point(248, 320)
        Me.AxShockwaveFlash7.Name = "AxShockwaveFlash7"
        Me.AxShockwaveFlash7.OcxState = CType(resources.GetObject("AxShockwaveFlash7.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxShockwaveFlash7.Size = New System.Drawing.Size(136, 72)
        Me.AxShockwaveFlash7.TabIndex = 55
        '
        'Form40
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(942, 406)
        Me.Controls.Add(Me.AxShockwaveFlash7)
        Me.Controls.Add(Me.AxShockwaveFlash15)
        Me.Controls.Add(Me.AxShockwaveFlash16)
        Me.Controls.Add(Me.AxShockwaveFlash12)
        Me.Controls.Add(Me.AxShockwaveFlash14)
        Me.Controls.Add(Me.AxShockwaveFlash13)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.MaximizeBox = False
        Me.Name = "Form40"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "お ま け と っ ぷ"
        CType(Me.AxShockwaveFlash12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxShockwaveFlash14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxShockwaveFlash13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.AxShockwaveFlash6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxShockwaveFlash5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxShockwaveFlash4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxShockwaveFlash3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxShockwaveFlash2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxShockwaveFlash1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxShockwaveFlash16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxShockwaveFlash15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxShockwaveFlash7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
