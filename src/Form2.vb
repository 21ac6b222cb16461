''' <summary>
''' Fills the primary screen with a borderless window whose labels are placed by fractions of the
''' screen size, and closes it on Escape. setDispDesin, when called from outside, copies Form1's
''' background colour and the shared schedule font and label colour onto those labels.
''' </summary>
Public Class Form2

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' カーソル（キーボード入力フォーカス）の設定
        Me.ActiveControl = TextBox1

        ' ウィンドウの外枠に表示されるコントロールボックスを非表示になる。
        ' コントロールボックス(システムメニュー)は「閉じるボタン」も削除される。
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None

        ' スクリーンのサイズ取得・設定
        Dim screenWidth As Integer
        Dim screenHeight As Integer

        screenHeight = Screen.PrimaryScreen.Bounds.Height
        screenWidth = Screen.PrimaryScreen.Bounds.Width

        Me.Size = New Size(screenWidth, screenHeight)  ' //クライアント領域

        Me.Location = New Point(0, 0)


        BackColor = Form1.schedule.colForm2Back
        ' Pushed past the right edge so the focused box stays invisible yet still receives
        ' keystrokes for the Escape handler.
        TextBox1.Location = New Point(screenWidth + 100, 0)

        'Label表示座標設定
        Dim pos As Point
        ' Division results are rounded to Integer; on a 1920x1080 screen Y is 216 and X centres
        ' the label, e.g. 960 - 150 = 810 for a 300-pixel width.
        pos.Y = screenHeight / 5
        pos.X = screenWidth / 2 - lblscheduleTime.Size.Width / 2
        lblscheduleTime.Location = New Point(pos.X, pos.Y)

        lblScheduleNextTime_title.Location = New Point(screenWidth / 4, screenHeight / 2)
        lblScheduleNextMes_title.Location = New Point(screenWidth / 2, screenHeight / 2)

        ' Each value label sits 30 pixels below its title, so the titles must be positioned first.
        lblScheduleNextTime.Location = New Point(lblScheduleNextTime_title.Location.X, lblScheduleNextTime_title.Location.Y + lblScheduleNextTime_title.Size.Height + 30)
        lblScheduleNextMes.Location = New Point(lblScheduleNextMes_title.Location.X, lblScheduleNextMes_title.Location.Y + lblScheduleNextMes_title.Size.Height + 30)
        ' On a 1920x1080 screen this is (1600, 90), near the top-right corner.
        lblTimeNow.Location = New Point(screenWidth * 5 / 6, screenHeight / 12)


    End Sub

    Private Sub form2_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown, TextBox1.KeyDown
        ' KeyData must equal Escape exactly, so Escape pressed with any modifier key does not
        ' close the form.
        If e.KeyData = Keys.Escape Then
            Me.Close()
        End If
    End Sub
    Public Sub setDispDesin()
        Try

            ' Only RGB is copied, so the background is always fully opaque.
            BackColor = Color.FromArgb(Form1.BackColor.R, Form1.BackColor.G, Form1.BackColor.B)
            lblTimeNow.Font = Form1.schedule.fontLabl
            lblscheduleTime.Font = Form1.schedule.fontLabl
            lblScheduleNextMes.Font = Form1.schedule.fontLabl

            lblScheduleNextMes_title.Font = Form1.schedule.fontLabl
            lblScheduleNextTime.Font = Form1.schedule.fontLabl
            lblScheduleNextTime_title.Font = Form1.schedule.fontLabl

            ' Alpha is dropped here too, forcing opaque label text.
            lblscheduleTime.ForeColor = Color.FromArgb(Form1.schedule.colLabelFont.R, Form1.schedule.colLabelFont.G, Form1.schedule.colLabelFont.B)
            lblScheduleNextMes.ForeColor = Color.FromArgb(Form1.schedule.colLabelFont.R, Form1.schedule.colLabelFont.G, Form1.schedule.colLabelFont.B)
            lblScheduleNextMes_title.ForeColor = Color.FromArgb(Form1.schedule.colLabelFont.R, Form1.schedule.colLabelFont.G, Form1.schedule.colLabelFont.B)
            lblScheduleNextTime.ForeColor = Color.FromArgb(Form1.schedule.colLabelFont.R, Form1.schedule.colLabelFont.G, Form1.schedule.colLabelFont.B)
            lblScheduleNextTime_title.ForeColor = Color.FromArgb(Form1.schedule.colLabelFont.R, Form1.schedule.colLabelFont.G, Form1.schedule.colLabelFont.B)
        Catch ex As Exception
            '例外が発生した時の処理     

        Finally
        End Try
    End Sub

End Class
