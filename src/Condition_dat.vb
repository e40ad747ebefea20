' Writes the conditions entered on the form into companion files for chosen .dr logs. Button1
' fills the checked list with .dr files from a chosen folder. Button2 then writes the same field
' values to one new file per checked entry, so Button1 must run first for anything to be written.
Imports System.IO

Public Class Condition_dat

    Private Sub Condition_dat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        weather.Items.Add("晴れ")
        weather.Items.Add("曇り")
        weather.Items.Add("雨")

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        log_folder.Description = "Select folder"
        Dim folderpath As String
        Dim ReadDr As DialogResult = log_folder.ShowDialog()
        Dim file_path As String
        Dim file_extension As String
        If ReadDr = Windows.Forms.DialogResult.OK Then
            folderpath = log_folder.SelectedPath
            ' Clearing first means a newly chosen folder replaces the list rather than adding to
            ' it.
            dr_file_check.Items.Clear()
            ' GetFiles returns only the folder's top level, so .dr files in subfolders are not
            ' listed.
            For Each file_path In System.IO.Directory.GetFiles(folderpath)
                file_extension = System.IO.Path.GetExtension(file_path)
                ' The comparison ignores case, so both "a.dr" and "b.DR" are listed.
                If String.Compare(file_extension, ".dr", True) = 0 Then
                    dr_file_check.Items.Add(file_path)
                End If
            Next
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim checked_count As Integer = 0
        Dim checked_index As Object
        For Each checked_index In dr_file_check.CheckedIndices
            checked_count += 1
        Next
        Dim index = 0
        Dim file As String
        Dim sw As System.IO.StreamWriter
        While index <> checked_count
            ' Appending "d" to the full path turns "log\a.dr" into "log\a.drd", placed beside the
            ' source file.
            file = dr_file_check.CheckedItems.Item(index) & "d"
            index += 1

            ' FileMode.Create overwrites any existing output file, and code page 932 (Shift_JIS)
            ' stores the Japanese text, such as the weather values.
            sw = New System.IO.StreamWriter(New System.IO.FileStream(file, IO.FileMode.Create), System.Text.Encoding.GetEncoding(932))

            'ファイルに書き込む
            ' Each field takes one line in this fixed order. An empty field still writes an empty
            ' line, so positions never shift.
            sw.WriteLine(place.Text)
            sw.WriteLine(year.Text)
            sw.WriteLine(month.Text)
            sw.WriteLine(day.Text)
            sw.WriteLine(weather.Text)
            sw.WriteLine(temp.Text)
            sw.WriteLine(humi.Text)
            sw.WriteLine(name1.Text)
            sw.WriteLine(name2.Text)
            sw.WriteLine(name3.Text)
            sw.WriteLine(other.Text)
            'ファイルを閉じる

            sw.Close()
        End While
        MessageBox.Show("Finished", "Message")
    End Sub
End Class
