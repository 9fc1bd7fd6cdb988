''' <summary>
''' A countdown form: start turns the minutes typed into min into seconds, which become ct's maximum
''' and the shown time. It then zeroes ct and enables Timer. Each tick adds one to ct and shows the
''' seconds left, and at the maximum the timer stops and a finished message appears.
''' </summary>
Public Class Form1

#Region " Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        '初期化後、コードを追加します。

    End Sub

    Public Shared Sub Main()
        Application.Run(New Form1())
    End Sub

#End Region

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MessageBox.Show("正常に起動することができました。", "ラーメンタイマー PocketPC Edition")
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Me.Close()
    End Sub

    Private Sub start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles start.Click
        If min.Text = "" Then
            MessageBox.Show("時間を指定してください。", "エラー")
        Else
            ' The minutes text is converted to a number implicitly, so "3" gives 180, and ct will
            ' count from 0 to 180.
            ct.Maximum = min.Text * 60
            time.Text = min.Text * 60
            ct.Value = 0
            Timer.Enabled = True
        End If
    End Sub

    Private Sub Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer.Tick
        ct.Value = ct.Value + 1
        ' Remaining seconds are derived from the bar rather than kept separately: after 30 of 180
        ' ticks this shows 150.
        time.Text = ct.Maximum - ct.Value
        ' Disabling here stops ticks exactly at the maximum, so Value never exceeds Maximum.
        If ct.Value = ct.Maximum Then
            Timer.Enabled = False
            MsgBox("指定された時間がたちました。ラーメンができました。", vbInformation, "ラーメンタイマー")
        End If
    End Sub

    Private Sub reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click

    End Sub
End Class
