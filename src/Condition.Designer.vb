<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Condition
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.run_date = New System.Windows.Forms.Label()
        Me.weather = New System.Windows.Forms.Label()
        Me.temp = New System.Windows.Forms.Label()
        Me.humi = New System.Windows.Forms.Label()
        Me.place = New System.Windows.Forms.Label()
        Me.name1 = New System.Windows.Forms.Label()
        Me.name2 = New System.Windows.Forms.Label()
        Me.name3 = New System.Windows.Forms.Label()
        Me.bikou = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'run_date
        '
        Me.run_date.AutoSize = True
        Me.run_date.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.run_date.Location = New System.Drawing.Point(12, 20)
        Me.run_date.Name = "run_date"
        Me.run_date.Size = New System.Drawing.Size(68, 17)
        Me.run_date.TabIndex = 0
        Me.run_date.Text = "走行日："
        '
        'weather
        '
        Me.weather.AutoSize = True
        Me.weather.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.weather.Location = New System.Drawing.Point(250, 20)
        Me.weather.Name = "weather"
        Me.weather.Size = New System.Drawing.Size(51, 17)
        Me.weather.TabIndex = 1
        Me.weather.Text = "天候："
        '
        'temp
        '
        Me.temp.AutoSize = True
        Me.temp.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.temp.Location = New System.Drawing.Point(380, 20)
        Me.temp.Name = "temp"
        Me.temp.Size = New System.Drawing.Size(51, 17)
        Me.temp.TabIndex = 2
        Me.temp.Text = "気温："
        '
        'humi
        '
        Me.humi.AutoSize = True
        Me.humi.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.humi.Location = New System.Drawing.Point(500, 20)
        Me.humi.Name = "humi"
        Me.humi.Size = New System.Drawing.Size(51, 17)
        Me.humi.TabIndex = 3
        Me.humi.Text = "湿度："
        '
        'place
        '
        Me.place.AutoSize = True
        Me.place.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.place.Location = New System.Drawing.Point(12, 60)
        Me.place.Name = "place"
        Me.place.Size = New System.Drawing.Size(51, 17)
        Me.place.TabIndex = 4
        Me.place.Text = "場所："
        '
        'name1
        '
        Me.name1.AutoSize = True
        Me.name1.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.name1.Location = New System.Drawing.Point(12, 100)
        Me.name1.Name = "name1"
        Me.name1.Size = New System.Drawing.Size(76, 17)
        Me.name1.TabIndex = 5
        Me.name1.Text = "ライダー1："
        '
        'name2
        '
        Me.name2.AutoSize = True
        Me.name2.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.name2.Location = New System.Drawing.Point(12, 130)
        Me.name2.Name = "name2"
        Me.name2.Size = New System.Drawing.Size(76, 17)
        Me.name2.TabIndex = 6
        Me.name2.Text = "ライダー2："
        '
        'name3
        '
        Me.name3.AutoSize = True
        Me.name3.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.name3.Location = New System.Drawing.Point(12, 160)
        Me.name3.Name = "name3"
        Me.name3.Size = New System.Drawing.Size(76, 17)
        Me.name3.TabIndex = 7
        Me.name3.Text = "ライダー3："
        '
        'bikou
        '
        Me.bikou.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.bikou.FormattingEnabled = True
        Me.bikou.ItemHeight = 17
        Me.bikou.Location = New System.Drawing.Point(15, 189)
        Me.bikou.Name = "bikou"
        Me.bikou.Size = New System.Drawing.Size(570, 208)
        Me.bikou.TabIndex = 8
        '
        'Condition
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.ClientSize = New System.Drawing.Size(597, 405)
        Me.Controls.Add(Me.bikou)
        Me.Controls.Add(Me.name3)
        Me.Controls.Add(Me.name2)
        Me.Controls.Add(Me.name1)
        Me.Controls.Add(Me.place)
        Me.Controls.Add(Me.humi)
        Me.Controls.Add(Me.temp)
        Me.Controls.Add(Me.weather)
        Me.Controls.Add(Me.run_date)
        Me.Name = "Condition"
        Me.Text = "Condition"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents run_date As System.Windows.Forms.Label
    Friend WithEvents weather As System.Windows.Forms.Label
    Friend WithEvents temp As System.Windows.Forms.Label
    Friend WithEvents humi As System.Windows.Forms.Label
    Friend WithEvents place As System.Windows.Forms.Label
    Friend WithEvents name1 As System.Windows.Forms.Label
    Friend WithEvents name2 As System.Windows.Forms.Label
    Friend WithEvents name3 As System.Windows.Forms.Label
    Friend WithEvents bikou As System.Windows.Forms.ListBox
End Class
