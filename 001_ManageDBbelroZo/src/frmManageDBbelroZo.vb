' Lets the user compact, back up and restore the application's Access database, together with its
' Picture folder, through a single form. Load first checks that the database file is present and
' that no process named "belroZo" is running; if one is, it locks the three actions and offers
' restart buttons instead. The folder and file pickers store paths in dir_backup and dir_restore,
' which the backup and restore handlers then read. Every action refuses to run while the file
' named by db_log_name exists beside the database, and each asks for confirmation first.
Imports System.IO
Public Class frmManageDBbelroZo
    Private Sub frmManageDBbelroZo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A missing database shows a message and then ends the whole application with End, so none
        ' of the code below runs.
        If System.IO.File.Exists(Application.StartupPath & "\" & db_name) = False Then
            MsgBox("ระบบไม่ค้นพบฐานข้อมูลจากเครื่องคอมพิวเตอร์นี้", MsgBoxStyle.OkOnly, "แจ้งผลการทำงาน ")
            End
        End If
        ' Sets the default state first; the loop below overrides it only when a matching process
        ' is found.
        bttnCompactDB.Enabled = True
        bttnBackupDB.Enabled = True
        bttnRestoreDB.Enabled = True
        bttnRefresh1.Enabled = False
        bttnRefresh2.Enabled = False
        bttnRefresh3.Enabled = False

        ' The loop body sets fixed values, so two or more matching processes give the same result
        ' as one. With none, the defaults above remain.
        Dim Process() As System.Diagnostics.Process = System.Diagnostics.Process.GetProcessesByName("belroZo")
        For Each P As System.Diagnostics.Process In Process
            bttnCompactDB.Enabled = False
            bttnBackupDB.Enabled = False
            bttnRestoreDB.Enabled = False

            bttnCompactDB.BackColor = Color.LightGray
            bttnBackupDB.BackColor = Color.LightGray
            bttnRestoreDB.BackColor = Color.LightGray

            bttnCompactDB.ForeColor = Color.White
            bttnBackupDB.ForeColor = Color.White
            bttnRestoreDB.ForeColor = Color.White


            bttnRefresh1.Enabled = True
            bttnRefresh2.Enabled = True
            bttnRefresh3.Enabled = True

            bttnRefresh1.BackColor = Color.LightGreen
            bttnRefresh1.ForeColor = Color.Green
            bttnRefresh2.BackColor = Color.LightGreen
            bttnRefresh2.ForeColor = Color.Green
            bttnRefresh3.BackColor = Color.LightGreen
            bttnRefresh3.ForeColor = Color.Green

            L1.Visible = True
            L2.Visible = True
            L3.Visible = True
        Next

        ToolStripLabel1.Text = program_name
    End Sub
    Private Sub bttnCompactDB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnCompactDB.Click
        Try
            ' The same guard appears in backup and restore: if the db_log_name file exists, the
            ' user is told the database is in use and nothing is changed.
            If File.Exists(Application.StartupPath & "\" & db_log_name) = False Then
                If MsgBox("ต้องการกระชับและซ่อมแซมฐานข้อมูล", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "โปรดยืนยัน") = MsgBoxResult.Yes Then
                    ' CreateDirectory does nothing when the folder already exists, so the Exists
                    ' check fails only if creation did not take effect.
                    Directory.CreateDirectory(Application.StartupPath & "\compactDB\")
                    If Directory.Exists(Application.StartupPath & "\compactDB\") = True Then
                        ' Compaction works on a copy, so a failure leaves the live database
                        ' untouched.
                        FileCopy(Application.StartupPath & "\" & db_name, Application.StartupPath & "\compactDB\" & temp_file1)
                        If File.Exists(Application.StartupPath & "\compactDB\" & temp_file1) = True Then
                            Try
                                Dim dbEngine As JRO.JetEngine
                                ' Creates JRO.JetEngine late-bound by its ProgID (creation by COM class ID aborts the runtime under Mono).
                                dbEngine = CreateObject("JRO.JetEngine")
                                ' Compacts the copy in temp_file1 into a new file, temp_file2,
                                ' with the same password and Jet engine type 5.
                                dbEngine.CompactDatabase("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\compactDB\" & temp_file1 & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD", "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\compactDB\" & temp_file2 & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;Jet OLEDB:Engine Type=5")
                                ' Swaps the compacted file into the database's place and moves the
                                ' previous database to the temp_file1 path, overwriting the copy
                                ' made above. After this, temp_file2 no longer exists.
                                File.Replace(Application.StartupPath & "\compactDB\" & temp_file2, Application.StartupPath & "\" & db_name, Application.StartupPath & "\compactDB\" & temp_file1)
                                MsgBox("การกระชับและซ่อมแซมฐานข้อมูลเสร็จสมบูรณ์", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
                            Catch ex As Exception
                                MsgBox("การกระชับและซ่อมแซมฐานข้อมูลล้มเหลว!!!  " & ex.Message, MsgBoxStyle.Critical, "แจ้งผลการทำงาน")
                                ' Removes any partial output so that a later attempt does not meet
                                ' a leftover temp_file2.
                                If File.Exists(Application.StartupPath & "\compactDB\" & temp_file2) = True Then
                                    File.Delete(Application.StartupPath & "\compactDB\" & temp_file2)
                                End If
                            End Try
                        Else
                            MsgBox("การกระชับและซ่อมแซมฐานข้อมูลล้มเหลว!!!  ", MsgBoxStyle.Critical, "แจ้งผลการทำงาน")
                        End If
                    Else
                        MsgBox("ไม่มีโฟลเดอร์ compactDB อยู่ในระบบ", MsgBoxStyle.Critical, "แจ้งผลการทำงาน")
                    End If
                Else
                End If
            Else
                MsgBox("ฐานข้อมูลกำลังเปิดใช้งานอยู่ ปิดไฟล์ฐานข้อมูลก่อนดำเนินการ", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "แจ้งผลการทำงาน")
            End If
        Catch ex As Exception
            MsgBox("การกระชับและซ่อมแซมฐานข้อมูลล้มเหลว!!!  " & ex.Message, MsgBoxStyle.Critical, "แจ้งผลการทำงาน")
        End Try
    End Sub

    ''' <summary>
    ''' Handles all three refresh buttons. Restarting reruns Load, which checks again for a running
    ''' "belroZo" process and unlocks the actions if none is found.
    ''' </summary>
    Private Sub bttnRefresh1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnRefresh1.Click, bttnRefresh2.Click, bttnRefresh3.Click
        Application.Restart()
    End Sub

    Private Sub bttnsavepath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnsavepath.Click
        Try
            If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim dir_name As String

                dir_name = FolderBrowserDialog1.SelectedPath
                ' The backup target always keeps the database's own file name inside the chosen
                ' folder, and dir_backup records the folder so the Picture folder can be copied
                ' alongside it.
                txtfileto.Text = dir_name & "\" & db_name
                dir_backup = dir_name
            End If

        Catch ex As Exception
        End Try
    End Sub
    Private Sub bttnBackupDB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnBackupDB.Click
        Try
            If File.Exists(Application.StartupPath & "\" & db_log_name) = False Then
                If txtfileto.Text <> "" Then

                    If MsgBox("ต้องการสำรองฐานข้อมูล", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "โปรดยืนยัน") = MsgBoxResult.Yes Then
                        Try
                            ' Refresh repaints the form so the progress label is drawn before the
                            ' copy blocks the UI thread.
                            Lbackup_processing.Visible = True
                            Me.Refresh()
                            ' FileCopy replaces any existing file at the target path, so an older
                            ' backup in that folder is overwritten.
                            FileCopy(Application.StartupPath & "\" & db_name, txtfileto.Text)
                            If Directory.Exists(Application.StartupPath & "\Picture\") = True Then
                                ' The Picture folder is optional. When it exists, it is merged
                                ' into dir_backup\Picture with overwriting on, and files that
                                ' exist only in the target are left in place.
                                My.Computer.FileSystem.CopyDirectory(Application.StartupPath & "\Picture\", dir_backup & "\Picture\", True)
                            End If
                            Lbackup_processing.Visible = False
                            MsgBox("ทำการสำรองฐานข้อมูลไว้ที่ " & txtfileto.Text & " เสร็จสมบูรณ์", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
                        Catch ex As Exception
                            Lbackup_processing.Visible = False
                            MsgBox("การสำรองฐานข้อมูลผิดพลาด  " & ex.Message, MsgBoxStyle.Critical, "แจ้งผลการทำงาน")
                        End Try
                    Else
                    End If
                Else
                    MsgBox("กรุณาเลือกที่เก็บฐานข้อมูล", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
                End If
            Else
                MsgBox("ฐานข้อมูลกำลังเปิดใช้งานอยู่ ปิดไฟล์ฐานข้อมูลก่อนดำเนินการ", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "แจ้งผลการทำงาน")
            End If
        Catch ex As Exception
            Lbackup_processing.Visible = False
        End Try
    End Sub

    Private Sub bttnselectpath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnselectpath.Click
        ' ctr starts at 0 on every call, so the first separator met while scanning backwards stops
        ' the loop.
        Dim ctr As Integer
        Dim OFD As New OpenFileDialog()
        OFD.Filter = "Microsoft Access Database|*.mdb"
        OFD.Title = "เลือกฐานข้อมูลที่ต้องการเรียกคืน"
        ' Checked on a newly created dialog before it is shown.
        If OFD.FileName <> "" Then
            Exit Sub
        End If

        If OFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtfilesource.Text = OFD.FileName
            ' Scans from the end for the last backslash or slash and keeps the path up to and including it.
            ' For example, "D:\bak\shop.mdb" gives dir_restore "D:\bak\". With no separator,
            ' dir_restore keeps its previous value.
            For i As Integer = Len(txtfilesource.Text) To 1 Step -1
                If Mid(txtfilesource.Text, i, 1) = "\" Or Mid(txtfilesource.Text, i, 1) = "/" Then
                    ctr += 1
                End If
                If ctr = 1 Then
                    dir_restore = Mid(txtfilesource.Text, 1, i)
                    Exit For
                End If
            Next

        End If
    End Sub

    ''' <summary>
    ''' Mirrors the backup: the selected file overwrites the live database, and a Picture folder
    ''' next to it is merged into the application's Picture folder.
    ''' </summary>
    Private Sub bttnRestoreDB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnRestoreDB.Click
        Try
            If File.Exists(Application.StartupPath & "\" & db_log_name) = False Then
                If txtfilesource.Text <> "" Then

                    If MsgBox("ต้องการเรียกคืนฐานข้อมูล", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "โปรดยืนยัน") = MsgBoxResult.Yes Then
                        Try
                            Lrestore_processing.Visible = True
                            Me.Refresh()
                            FileCopy(txtfilesource.Text, Application.StartupPath & "\" & db_name)
                            ' dir_restore already ends in a separator, for example "D:\bak\", so
                            ' "Picture\" is appended directly to give "D:\bak\Picture\".
                            If Directory.Exists(dir_restore & "Picture\") = True Then
                                My.Computer.FileSystem.CopyDirectory(dir_restore & "Picture\", Application.StartupPath & "\Picture\", True)
                            End If
                            Lrestore_processing.Visible = False
                            MsgBox("ทำการเรียกคืนฐานข้อมูลเสร็จสมบูรณ์", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
                        Catch ex As Exception
                            Lrestore_processing.Visible = False
                            MsgBox("การเรียกคืนฐานข้อมูลผิดพลาด  " & ex.Message, MsgBoxStyle.Critical, "แจ้งผลการทำงาน")
                        End Try
                    Else
                    End If
                Else
                    MsgBox("กรุณาเลือกฐานข้อมูล", MsgBoxStyle.Information, "แจ้งผลการทำงาน")
                End If
            Else
                MsgBox("ฐานข้อมูลกำลังเปิดใช้งานอยู่ ปิดไฟล์ฐานข้อมูลก่อนดำเนินการ", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "แจ้งผลการทำงาน")
            End If
        Catch ex As Exception
            Lrestore_processing.Visible = False
        End Try
    End Sub
End Class
