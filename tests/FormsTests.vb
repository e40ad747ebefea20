' Drives the program's own forms as a user would, under Xvfb. A modal dialog is answered from a
' Windows Forms timer, which ticks inside the dialog's modal loop.
Public Class FormsTests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets its own empty folder under the temp path; Dispose deletes it
    ''' recursively.
    ''' </summary>
    Private ReadOnly folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName

    ' Runs click and hands the first form that it opens to answer; returns that form's caption.
    Private Shared Function AnswerDialog(ByVal click As Action, ByVal answer As Action(Of Form)) As String
        ' Forms already open are snapshotted so the tick handler can tell the newly opened one
        ' apart.
        Dim before = Application.OpenForms.Cast(Of Form)().ToList()
        Dim caption As String = Nothing
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   Dim dialog = Application.OpenForms.Cast(Of Form)().ToList().FirstOrDefault(Function(f) Not before.Contains(f))
                                   ' A tick that finds no new form yet returns and waits 200 ms
                                   ' for the next.
                                   If dialog Is Nothing Then Return
                                   ' Stopping before answer runs keeps a later tick from answering
                                   ' a second form, such as a message shown after this dialog
                                   ' closes.
                                   timer.Stop()
                                   caption = dialog.Text
                                   answer(dialog)
                               End Sub
        timer.Start()
        ' click blocks in the modal loop until answer closes the dialog; if it opens no form and
        ' returns, caption stays Nothing.
        click()
        timer.Dispose()
        Return caption
    End Function

    Private Function EntryFormWithLogs() As Global.Data_manager.Condition_dat
        ' Only a.dr and B.DR are expected in the list, so c.drd and d.txt check that other
        ' extensions are left out.
        For Each name In {"a.dr", "B.DR", "c.drd", "d.txt"}
            File.WriteAllText(Path.Combine(folder, name), "")
        Next
        Dim entry = MyProject.Forms.Condition_dat
        entry.Show()
        ' Presetting SelectedPath and accepting the folder dialog fills dr_file_check with this
        ' folder's logs.
        entry.log_folder.SelectedPath = folder
        AnswerDialog(AddressOf entry.Button1.PerformClick, Sub(d) d.AcceptButton.PerformClick())
        Return entry
    End Function

    ' Fills the entry form's fields in the order they are written, ticks a.dr and writes; returns
    ' the caption of the message that follows.
    Private Function WriteConditionsForLogA(ByVal values As String()) As String
        Dim entry = EntryFormWithLogs()
        ' This order must match the line order of the written companion file, which the Shift_JIS
        ' test rebuilds from values.
        Dim fields = {entry.place, entry.year, entry.month, entry.day, entry.weather, entry.temp, entry.humi, entry.name1, entry.name2, entry.name3, entry.other}
        For i = 0 To fields.Length - 1
            fields(i).Text = values(i)
        Next
        ' Items are full paths, so the tick is found by the combined path of a.dr.
        entry.dr_file_check.SetItemChecked(entry.dr_file_check.Items.IndexOf(Path.Combine(folder, "a.dr")), True)
        Return AnswerDialog(AddressOf entry.Button2.PerformClick, Sub(d) d.Close())
    End Function

    <Fact>
    Public Sub StartOpensTheMainWindow()
        Dim opened As Form = Nothing
        Dim app As New MyApplication()
        ' app.Run blocks in the message loop; closing the first form it shows ends the run.
        AnswerDialog(Sub() app.Run(New String() {}), Sub(f)
                                                         opened = f
                                                         f.Close()
                                                     End Sub)
        Assert.IsType(Of Global.Data_manager.Data_manager)(opened)
    End Sub

    <Fact>
    Public Sub MainWindowOpensTheLaidOutEntryForm()
        Dim main = MyProject.Forms.Data_manager
        main.Show()
        main.Button1.PerformClick()
        Dim entry = MyProject.Forms.Condition_dat
        Assert.True(entry.Visible)
        Assert.Equal({"晴れ", "曇り", "雨"}, entry.weather.Items.Cast(Of String)())
        Dim controls = entry.Controls.Cast(Of Control)().ToList()
        For Each c In controls
            ' Every direct control needs a nonzero size and no overlap with any sibling; labels
            ' and buttons must also carry text.
            If TypeOf c Is Label OrElse TypeOf c Is Button Then Assert.NotEqual("", c.Text)
            Assert.True(c.Width > 0 AndAlso c.Height > 0, c.Name)
            For Each other In controls.Where(Function(o) o IsNot c)
                Assert.False(c.Bounds.IntersectsWith(other.Bounds), c.Name & " overlaps " & other.Name)
            Next
        Next
    End Sub

    <Fact>
    Public Sub FolderListsOnlyDrLogsAndCancelKeepsTheList()
        Dim entry = EntryFormWithLogs()
        ' Ordinal sorting puts B.DR before a.dr, since uppercase letters sort first.
        Dim listed = {Path.Combine(folder, "B.DR"), Path.Combine(folder, "a.dr")}
        Assert.Equal(listed, entry.dr_file_check.Items.Cast(Of String)().OrderBy(Function(s) s, StringComparer.Ordinal))
        ' Pointing at another folder and then cancelling must leave the earlier list in place.
        entry.log_folder.SelectedPath = Path.GetTempPath()
        AnswerDialog(AddressOf entry.Button1.PerformClick, Sub(d) d.CancelButton.PerformClick())
        Assert.Equal(listed, entry.dr_file_check.Items.Cast(Of String)().OrderBy(Function(s) s, StringComparer.Ordinal))
    End Sub

    <Fact>
    Public Sub WriteGivesShiftJisDrdBesideEachTickedLog()
        Dim values = {"鈴鹿", "2026", "12", "16", "晴れ", "12.5", "", "田中", "佐藤", "", "ドライ"}
        Assert.Equal("Message", WriteConditionsForLogA(values))
        Dim expected = Text.Encoding.GetEncoding(932).GetBytes(String.Concat(values.Select(Function(v) v & Environment.NewLine)))
        Assert.Equal(expected, File.ReadAllBytes(Path.Combine(folder, "a.drd")))
        ' B.DR was not ticked, so no companion file may appear beside it.
        Assert.False(File.Exists(Path.Combine(folder, "B.DRd")))
    End Sub

    <Fact>
    Public Sub WriteWithNothingTickedWritesNothingAndFinishes()
        Dim entry = EntryFormWithLogs()
        Assert.Equal("Message", AnswerDialog(AddressOf entry.Button2.PerformClick, Sub(d) d.Close()))
        ' Four files means only those EntryFormWithLogs created remain; no companion file was
        ' written.
        Assert.Equal(4, Directory.GetFiles(folder).Length)
    End Sub

    <Fact>
    Public Sub ViewShowsTheConditionsWrittenForALog()
        WriteConditionsForLogA({"鈴鹿", "2026", "12", "16", "雨", "", "", "田中", "", "", "ドライ"})
        Dim main = MyProject.Forms.Data_manager
        main.Show()
        ' Cancelling first checks that no Condition form opens without a chosen log.
        AnswerDialog(AddressOf main.Button2.PerformClick, Sub(d) d.CancelButton.PerformClick())
        Assert.Empty(Application.OpenForms.OfType(Of Global.Data_manager.Condition)())
        main.log_file.InitialDirectory = folder
        ' With the name preset, accepting the dialog selects a.dr, so the view reads a.drd.
        main.log_file.FileName = "a.dr"
        AnswerDialog(AddressOf main.Button2.PerformClick, Sub(d) d.AcceptButton.PerformClick())
        Dim view = MyProject.Forms.Condition
        Assert.True(view.Visible)
        ' Empty fields still show their prefixes, e.g. an empty temp becomes "気温：".
        Assert.Equal({"走行日：2026/12/16", "天候：雨", "気温：", "湿度：", "場所：鈴鹿", "ライダー1：田中", "ライダー2：", "ライダー3："},
                     {view.run_date.Text, view.weather.Text, view.temp.Text, view.humi.Text, view.place.Text, view.name1.Text, view.name2.Text, view.name3.Text})
        Assert.Equal({"ドライ"}, view.bikou.Items.Cast(Of String)())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Forms are copied to a list first because closing one removes it from OpenForms during
        ' the loop.
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
        Directory.Delete(folder, True)
    End Sub
End Class
