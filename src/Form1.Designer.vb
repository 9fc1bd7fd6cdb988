Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    'デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        '親の Dispose コマンドを呼び出すことで、コンポーネントのクリーンアップ コードを配置します。
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents time As System.Windows.Forms.Label
    Friend WithEvents start As System.Windows.Forms.Button
    Friend WithEvents min As System.Windows.Forms.ComboBox
    Friend WithEvents ct As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer As System.Windows.Forms.Timer
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタは使わないでください。
    Private Sub InitializeComponent()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.time = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.start = New System.Windows.Forms.Button
        Me.InputPanel1 = New Microsoft.WindowsCE.Forms.InputPanel
        Me.Label5 = New System.Windows.Forms.Label
        Me.Timer = New System.Windows.Forms.Timer
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.min = New System.Windows.Forms.ComboBox
        Me.ct = New System.Windows.Forms.ProgressBar
        Me.MainMenu1.MenuItems.Add(Me.MenuItem1)
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Size = New System.Drawing.Size(224, 20)
        Me.Label1.Text = "ラーメンタイマー PocketPC"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(8, 40)
        Me.Label2.Size = New System.Drawing.Size(72, 32)
        Me.Label2.Text = "あと、"
        '
        'time
        '
        Me.time.Font = New System.Drawing.Font("MS UI Gothic", 72.0!, System.Drawing.FontStyle.Bold)
        Me.time.ForeColor = System.Drawing.Color.Red
        Me.time.Location = New System.Drawing.Point(8, 72)
        Me.time.Size = New System.Drawing.Size(192, 120)
        Me.time.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(192, 136)
        Me.Label4.Size = New System.Drawing.Size(40, 32)
        Me.Label4.Text = "秒"
        '
        'start
        '
        Me.start.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.start.Location = New System.Drawing.Point(8, 200)
        Me.start.Size = New System.Drawing.Size(224, 32)
        Me.start.Text = "TimerStart"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular)
        Me.Label5.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Location = New System.Drawing.Point(72, 240)
        Me.Label5.Size = New System.Drawing.Size(48, 32)
        Me.Label5.Text = "分"
        '
        'Timer
        '
        Me.Timer.Interval = 1000
        '
        'MenuItem1
        '
        Me.MenuItem1.MenuItems.Add(Me.MenuItem2)
        Me.MenuItem1.Text = "プログラムの終了(&X)"
        '
        'MenuItem2
        '
        Me.MenuItem2.Text = "プログラムを終了する(&X)"
        '
        'min
        '
        Me.min.Items.Add("1")
        Me.min.Items.Add("2")
        Me.min.Items.Add("3")
        Me.min.Items.Add("4")
        Me.min.Items.Add("5")
        Me.min.Items.Add("6")
        Me.min.Items.Add("7")
        Me.min.Items.Add("8")
        Me.min.Items.Add("9")
        Me.min.Items.Add("10")
        Me.min.Items.Add("11")
        Me.min.Items.Add("12")
        Me.min.Items.Add("13")
        Me.min.Items.Add("14")
        Me.min.Items.Add("15")
        Me.min.Items.Add("16")
        Me.min.Items.Add("17")
        Me.min.Items.Add("18")
        Me.min.Items.Add("19")
        Me.min.Items.Add("20")
        Me.min.Location = New System.Drawing.Point(8, 240)
        Me.min.Size = New System.Drawing.Size(48, 20)
        '
        'ct
        '
        Me.ct.Location = New System.Drawing.Point(8, 176)
        Me.ct.Size = New System.Drawing.Size(224, 20)
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(240, 272)
        Me.Controls.Add(Me.ct)
        Me.Controls.Add(Me.min)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.start)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.time)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.MainMenu1
        Me.Text = "ラーメンタイマー　PocketPC Editon"

    End Sub

End Class
