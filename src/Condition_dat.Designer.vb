<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Condition_dat
    Inherits System.Windows.Forms.Form

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Condition_dat))
        Me.Label1 = New System.Windows.Forms.Label
        Me.year = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.day = New System.Windows.Forms.TextBox
        Me.month = New System.Windows.Forms.TextBox
        Me.name3 = New System.Windows.Forms.TextBox
        Me.name2 = New System.Windows.Forms.TextBox
        Me.name1 = New System.Windows.Forms.TextBox
        Me.weather = New System.Windows.Forms.ComboBox
        Me.humi = New System.Windows.Forms.TextBox
        Me.temp = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.place = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.log_folder = New System.Windows.Forms.FolderBrowserDialog
        Me.other = New System.Windows.Forms.TextBox
        Me.dr_file_check = New System.Windows.Forms.CheckedListBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'year
        '
        resources.ApplyResources(Me.year, "year")
        Me.year.Name = "year"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'day
        '
        resources.ApplyResources(Me.day, "day")
        Me.day.Name = "day"
        '
        'month
        '
        resources.ApplyResources(Me.month, "month")
        Me.month.Name = "month"
        '
        'name3
        '
        resources.ApplyResources(Me.name3, "name3")
        Me.name3.Name = "name3"
        '
        'name2
        '
        resources.ApplyResources(Me.name2, "name2")
        Me.name2.Name = "name2"
        '
        'name1
        '
        resources.ApplyResources(Me.name1, "name1")
        Me.name1.Name = "name1"
        '
        'weather
        '
        Me.weather.FormattingEnabled = True
        resources.ApplyResources(Me.weather, "weather")
        Me.weather.Name = "weather"
        '
        'humi
        '
        resources.ApplyResources(Me.humi, "humi")
        Me.humi.Name = "humi"
        '
        'temp
        '
        resources.ApplyResources(Me.temp, "temp")
        Me.temp.Name = "temp"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'place
        '
        resources.ApplyResources(Me.place, "place")
        Me.place.Name = "place"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'log_folder
        '
        Me.log_folder.ShowNewFolderButton = False
        '
        'other
        '
        resources.ApplyResources(Me.other, "other")
        Me.other.Name = "other"
        '
        'dr_file_check
        '
        Me.dr_file_check.FormattingEnabled = True
        resources.ApplyResources(Me.dr_file_check, "dr_file_check")
        Me.dr_file_check.Name = "dr_file_check"
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Condition_dat
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.dr_file_check)
        Me.Controls.Add(Me.other)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.place)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.temp)
        Me.Controls.Add(Me.humi)
        Me.Controls.Add(Me.weather)
        Me.Controls.Add(Me.name1)
        Me.Controls.Add(Me.name2)
        Me.Controls.Add(Me.name3)
        Me.Controls.Add(Me.month)
        Me.Controls.Add(Me.day)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.year)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Condition_dat"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents year As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents day As System.Windows.Forms.TextBox
    Friend WithEvents month As System.Windows.Forms.TextBox
    Friend WithEvents name3 As System.Windows.Forms.TextBox
    Friend WithEvents name2 As System.Windows.Forms.TextBox
    Friend WithEvents name1 As System.Windows.Forms.TextBox
    Friend WithEvents weather As System.Windows.Forms.ComboBox
    Friend WithEvents humi As System.Windows.Forms.TextBox
    Friend WithEvents temp As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents place As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents log_folder As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents other As System.Windows.Forms.TextBox
    Friend WithEvents dr_file_check As System.Windows.Forms.CheckedListBox
    Friend WithEvents Button2 As System.Windows.Forms.Button

End Class
