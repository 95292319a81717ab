<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.WheightUnder = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Wind = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.WSwell = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PeriodSwell = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PeriodUnder = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Distance = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.tarrive = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(100, 9)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(271, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "湧浪推算    陳志明  2022/06/08  2026/01/03更新"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(132, 37)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "波浪條件"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(316, 37)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "計算結果"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(57, 69)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(116, 15)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "風域下端波高(m)H="
        '
        'WheightUnder
        '
        Me.WheightUnder.BackColor = System.Drawing.SystemColors.Info
        Me.WheightUnder.Location = New System.Drawing.Point(171, 68)
        Me.WheightUnder.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.WheightUnder.Name = "WheightUnder"
        Me.WheightUnder.Size = New System.Drawing.Size(61, 23)
        Me.WheightUnder.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(81, 135)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(91, 15)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "風速(m/sec)U="
        '
        'Wind
        '
        Me.Wind.BackColor = System.Drawing.SystemColors.Info
        Me.Wind.Location = New System.Drawing.Point(172, 135)
        Me.Wind.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Wind.Name = "Wind"
        Me.Wind.Size = New System.Drawing.Size(61, 23)
        Me.Wind.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(245, 70)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(119, 15)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "湧浪波高(m)Hwsell="
        '
        'WSwell
        '
        Me.WSwell.BackColor = System.Drawing.SystemColors.Window
        Me.WSwell.Location = New System.Drawing.Point(358, 67)
        Me.WSwell.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.WSwell.Name = "WSwell"
        Me.WSwell.Size = New System.Drawing.Size(57, 23)
        Me.WSwell.TabIndex = 8
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(247, 102)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(118, 15)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "湧浪週期(秒)Tswell="
        '
        'PeriodSwell
        '
        Me.PeriodSwell.BackColor = System.Drawing.SystemColors.Window
        Me.PeriodSwell.Location = New System.Drawing.Point(361, 100)
        Me.PeriodSwell.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.PeriodSwell.Name = "PeriodSwell"
        Me.PeriodSwell.Size = New System.Drawing.Size(54, 23)
        Me.PeriodSwell.TabIndex = 10
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button1.Location = New System.Drawing.Point(160, 222)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(71, 22)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "確    定"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button2.Location = New System.Drawing.Point(261, 222)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(71, 22)
        Me.Button2.TabIndex = 12
        Me.Button2.Text = "重新輸入"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(57, 105)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(115, 15)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "風域下端週期(秒)T="
        '
        'PeriodUnder
        '
        Me.PeriodUnder.BackColor = System.Drawing.SystemColors.Info
        Me.PeriodUnder.Location = New System.Drawing.Point(172, 102)
        Me.PeriodUnder.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.PeriodUnder.Name = "PeriodUnder"
        Me.PeriodUnder.Size = New System.Drawing.Size(61, 23)
        Me.PeriodUnder.TabIndex = 14
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(18, 170)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(158, 15)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "風域下端至觀測距離(km)D="
        '
        'Distance
        '
        Me.Distance.BackColor = System.Drawing.SystemColors.Info
        Me.Distance.Location = New System.Drawing.Point(174, 170)
        Me.Distance.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Distance.Name = "Distance"
        Me.Distance.Size = New System.Drawing.Size(59, 23)
        Me.Distance.TabIndex = 16
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(243, 135)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(121, 15)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "到達時間(hr)Tarrive="
        '
        'tarrive
        '
        Me.tarrive.Location = New System.Drawing.Point(363, 135)
        Me.tarrive.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.tarrive.Name = "tarrive"
        Me.tarrive.Size = New System.Drawing.Size(52, 23)
        Me.tarrive.TabIndex = 18
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(477, 397)
        Me.Controls.Add(Me.tarrive)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Distance)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.PeriodUnder)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PeriodSwell)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.WSwell)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Wind)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.WheightUnder)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents WheightUnder As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Wind As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents WSwell As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents PeriodSwell As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Label8 As Label
    Friend WithEvents PeriodUnder As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Distance As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents tarrive As TextBox
End Class
