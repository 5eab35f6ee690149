''' <summary>Each job of the database tool, through the form's own handlers.</summary>
Public Class frmManageDBbelroZoTests
    Implements IDisposable

    Private ReadOnly app As String = Application.StartupPath
    Private ReadOnly work As String = Path.Combine(Path.GetTempPath(), "managedb-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly frm As New frmManageDBbelroZo

    Public Sub New()
        Directory.CreateDirectory(work)
        File.WriteAllText(Path.Combine(app, db_name), "live database")
        For Each d In {"compactDB", "Picture"}
            If Directory.Exists(Path.Combine(app, d)) Then Directory.Delete(Path.Combine(app, d), True)
        Next
        File.Delete(Path.Combine(app, db_log_name))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        frm.Dispose()
        File.Delete(Path.Combine(app, db_log_name))
        Directory.Delete(work, True)
    End Sub

    Private Function Click(ByVal handler As String, ByVal reply As DialogResult, Optional ByVal other As Action(Of Form) = Nothing) As List(Of String)
        Dim m As MethodInfo = GetType(frmManageDBbelroZo).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance)
        Return Dialogs.Answer(reply, Sub() m.Invoke(frm, {Nothing, EventArgs.Empty}), other)
    End Function

    Private Shared Sub PressButton(ByVal f As Form, ByVal caption As String)
        f.Controls.OfType(Of Button)().First(Function(b) b.Text = caption).PerformClick()
    End Sub

    <Fact>
    Public Sub Compact_replaces_the_live_database_and_keeps_the_old_one()
        Dim texts = Click("bttnCompactDB_Click", DialogResult.Yes)

        Assert.Equal("การกระชับและซ่อมแซมฐานข้อมูลเสร็จสมบูรณ์", texts.Last())
        Assert.Equal("live database", File.ReadAllText(Path.Combine(app, db_name)))
        Assert.Equal("live database", File.ReadAllText(Path.Combine(app, "compactDB", temp_file1)))
        Assert.False(File.Exists(Path.Combine(app, "compactDB", temp_file2)))
    End Sub

    <Fact>
    Public Sub Backup_copies_the_database_and_the_Picture_folder_to_the_chosen_folder()
        Directory.CreateDirectory(Path.Combine(app, "Picture"))
        File.WriteAllText(Path.Combine(app, "Picture", "p1.jpg"), "picture")
        frm.FolderBrowserDialog1.SelectedPath = work
        Click("bttnsavepath_Click", DialogResult.OK, Sub(f) PressButton(f, "OK"))

        Dim texts = Click("bttnBackupDB_Click", DialogResult.Yes)

        Assert.StartsWith("ทำการสำรองฐานข้อมูลไว้ที่ ", texts.Last())
        Assert.Equal("live database", File.ReadAllText(Path.Combine(work, db_name)))
        Assert.Equal("picture", File.ReadAllText(Path.Combine(work, "Picture", "p1.jpg")))
    End Sub

    <Fact>
    Public Sub Restore_copies_the_chosen_file_and_the_Picture_folder_beside_it_back()
        File.WriteAllText(Path.Combine(work, "backup.mdb"), "backed up database")
        Directory.CreateDirectory(Path.Combine(work, "Picture"))
        File.WriteAllText(Path.Combine(work, "Picture", "p2.jpg"), "backed up picture")
        Click("bttnselectpath_Click", DialogResult.OK,
              Sub(f)
                  f.Controls.OfType(Of ComboBox)().First(Function(c) c.Text = "").Text = Path.Combine(work, "backup.mdb")
                  PressButton(f, "Open")
              End Sub)

        Dim texts = Click("bttnRestoreDB_Click", DialogResult.Yes)

        Assert.Equal("ทำการเรียกคืนฐานข้อมูลเสร็จสมบูรณ์", texts.Last())
        Assert.Equal("backed up database", File.ReadAllText(Path.Combine(app, db_name)))
        Assert.Equal("backed up picture", File.ReadAllText(Path.Combine(app, "Picture", "p2.jpg")))
    End Sub

    <Fact>
    Public Sub Every_action_is_refused_while_the_lock_file_exists()
        File.WriteAllText(Path.Combine(app, db_log_name), "")
        frm.txtfileto.Text = Path.Combine(work, db_name)
        frm.txtfilesource.Text = Path.Combine(work, "backup.mdb")

        For Each handler In {"bttnCompactDB_Click", "bttnBackupDB_Click", "bttnRestoreDB_Click"}
            Assert.Equal({"ฐานข้อมูลกำลังเปิดใช้งานอยู่ ปิดไฟล์ฐานข้อมูลก่อนดำเนินการ"}, Click(handler, DialogResult.OK))
        Next
        Assert.False(Directory.Exists(Path.Combine(app, "compactDB")))
        Assert.False(File.Exists(Path.Combine(work, db_name)))
    End Sub

    <Fact>
    Public Sub Backup_and_restore_ask_for_a_path_when_none_is_chosen()
        Assert.Equal({"กรุณาเลือกที่เก็บฐานข้อมูล"}, Click("bttnBackupDB_Click", DialogResult.OK))
        Assert.Equal({"กรุณาเลือกฐานข้อมูล"}, Click("bttnRestoreDB_Click", DialogResult.OK))
    End Sub

    <Fact>
    Public Sub The_actions_lock_while_a_process_named_belroZo_runs()
        Dim exe As String = Path.Combine(work, "belroZo")
        File.Copy("/bin/sleep", exe)
        Dim p As Process = Process.Start(New ProcessStartInfo("/bin/chmod", "+x " & exe) With {.UseShellExecute = False})
        p.WaitForExit()
        Dim running As Process = Process.Start(New ProcessStartInfo(exe, "30") With {.UseShellExecute = False})
        Try
            Threading.Thread.Sleep(300)
            frm.Show()

            Assert.False(frm.bttnCompactDB.Enabled)
            Assert.False(frm.bttnBackupDB.Enabled)
            Assert.False(frm.bttnRestoreDB.Enabled)
            Assert.True(frm.bttnRefresh1.Enabled)
        Finally
            running.Kill()
        End Try
    End Sub
End Class
