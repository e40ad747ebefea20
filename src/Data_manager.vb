''' <summary>
''' Main window: one button shows the condition entry form; the other lets the user pick a log file,
''' reads the conditions stored beside it and fills and shows the Condition form.
''' </summary>
Public Class Data_manager

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Condition_dat.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Cancelling the picker returns before anything is read, so the Condition form stays
        ' unopened and unchanged.
        If log_file.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If
        ' Condition_dat writes the companion file, the log's path plus "d", one field a line in
        ' Shift_JIS; every line after the riders belongs to the notes.
        Dim sr As New System.IO.StreamReader(log_file.FileName & "d", System.Text.Encoding.GetEncoding(932))
        ' Lines are read in file order, so place comes first even though it is shown after
        ' humidity.
        Dim place As String = sr.ReadLine()
        Dim year As String = sr.ReadLine()
        Dim month As String = sr.ReadLine()
        Dim day As String = sr.ReadLine()
        Condition.run_date.Text = "走行日：" & year & "/" & month & "/" & day
        Condition.weather.Text = "天候：" & sr.ReadLine()
        Condition.temp.Text = "気温：" & sr.ReadLine()
        Condition.humi.Text = "湿度：" & sr.ReadLine()
        Condition.place.Text = "場所：" & place
        Condition.name1.Text = "ライダー1：" & sr.ReadLine()
        Condition.name2.Text = "ライダー2：" & sr.ReadLine()
        Condition.name3.Text = "ライダー3：" & sr.ReadLine()
        ' Clearing keeps notes from a previously viewed log out of the list.
        Condition.bikou.Items.Clear()
        ' Peek returns -1 at end of file, so a file with no note lines leaves the list empty.
        While sr.Peek() <> -1
            Condition.bikou.Items.Add(sr.ReadLine())
        End While
        sr.Close()
        Condition.Show()
    End Sub
End Class
