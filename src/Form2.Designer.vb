<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.lblscheduleTime = New System.Windows.Forms.Label()
        Me.lblScheduleNextMes = New System.Windows.Forms.Label()
        Me.lblScheduleNextTime = New System.Windows.Forms.Label()
        Me.lblScheduleNextTime_title = New System.Windows.Forms.Label()
        Me.lblScheduleNextMes_title = New System.Windows.Forms.Label()
        Me.lblTimeNow = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(348, 316)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(156, 19)
        Me.TextBox1.TabIndex = 0
        '
        'lblscheduleTime
        '
        Me.lblscheduleTime.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblscheduleTime.Font = New System.Drawing.Font("MS UI Gothic", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblscheduleTime.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblscheduleTime.Location = New System.Drawing.Point(49, 30)
        Me.lblscheduleTime.Name = "lblscheduleTime"
        Me.lblscheduleTime.Size = New System.Drawing.Size(733, 166)
        Me.lblscheduleTime.TabIndex = 107
        Me.lblscheduleTime.Text = "スケジュール経過時間"
        Me.lblscheduleTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblScheduleNextMes
        '
        Me.lblScheduleNextMes.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblScheduleNextMes.Font = New System.Drawing.Font("MS UI Gothic", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblScheduleNextMes.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblScheduleNextMes.Location = New System.Drawing.Point(352, 310)
        Me.lblScheduleNextMes.Name = "lblScheduleNextMes"
        Me.lblScheduleNextMes.Size = New System.Drawing.Size(528, 93)
        Me.lblScheduleNextMes.TabIndex = 108
        Me.lblScheduleNextMes.Text = "メッセージ"
        Me.lblScheduleNextMes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblScheduleNextTime
        '
        Me.lblScheduleNextTime.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblScheduleNextTime.Font = New System.Drawing.Font("MS UI Gothic", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblScheduleNextTime.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblScheduleNextTime.Location = New System.Drawing.Point(1, 310)
        Me.lblScheduleNextTime.Name = "lblScheduleNextTime"
        Me.lblScheduleNextTime.Size = New System.Drawing.Size(323, 93)
        Me.lblScheduleNextTime.TabIndex = 109
        Me.lblScheduleNextTime.Text = "Time"
        Me.lblScheduleNextTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblScheduleNextTime_title
        '
        Me.lblScheduleNextTime_title.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblScheduleNextTime_title.Font = New System.Drawing.Font("MS UI Gothic", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblScheduleNextTime_title.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblScheduleNextTime_title.Location = New System.Drawing.Point(58, 207)
        Me.lblScheduleNextTime_title.Name = "lblScheduleNextTime_title"
        Me.lblScheduleNextTime_title.Size = New System.Drawing.Size(323, 93)
        Me.lblScheduleNextTime_title.TabIndex = 111
        Me.lblScheduleNextTime_title.Text = "アラーム発生時間"
        Me.lblScheduleNextTime_title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblScheduleNextMes_title
        '
        Me.lblScheduleNextMes_title.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblScheduleNextMes_title.Font = New System.Drawing.Font("MS UI Gothic", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblScheduleNextMes_title.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblScheduleNextMes_title.Location = New System.Drawing.Point(420, 207)
        Me.lblScheduleNextMes_title.Name = "lblScheduleNextMes_title"
        Me.lblScheduleNextMes_title.Size = New System.Drawing.Size(528, 93)
        Me.lblScheduleNextMes_title.TabIndex = 110
        Me.lblScheduleNextMes_title.Text = "アラームメッセージ"
        Me.lblScheduleNextMes_title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTimeNow
        '
        Me.lblTimeNow.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lblTimeNow.Font = New System.Drawing.Font("MS UI Gothic", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTimeNow.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblTimeNow.Location = New System.Drawing.Point(709, 9)
        Me.lblTimeNow.Name = "lblTimeNow"
        Me.lblTimeNow.Size = New System.Drawing.Size(285, 93)
        Me.lblTimeNow.TabIndex = 112
        Me.lblTimeNow.Text = "現在時刻"
        Me.lblTimeNow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(910, 412)
        Me.Controls.Add(Me.lblTimeNow)
        Me.Controls.Add(Me.lblScheduleNextTime_title)
        Me.Controls.Add(Me.lblScheduleNextMes_title)
        Me.Controls.Add(Me.lblScheduleNextTime)
        Me.Controls.Add(Me.lblScheduleNextMes)
        Me.Controls.Add(Me.lblscheduleTime)
        Me.Controls.Add(Me.TextBox1)
        Me.Name = "Form2"
        Me.Text = "Form2"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents lblscheduleTime As Label
    Friend WithEvents lblScheduleNextMes As Label
    Friend WithEvents lblScheduleNextTime As Label
    Friend WithEvents lblScheduleNextTime_title As Label
    Friend WithEvents lblScheduleNextMes_title As Label
    Friend WithEvents lblTimeNow As Label
End Class
