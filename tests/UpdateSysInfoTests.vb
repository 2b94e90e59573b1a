Imports System.IO
Imports System.Windows.Forms
Imports Mono.Data.Sqlite
Imports Xunit

Public Class UpdateSysInfoTests
    ''' <summary>
    ''' Goes four directories up from the test output folder to the stubs folder, which holds
    ''' start.sh, the C: and z: trees and the commands put on PATH.
    ''' </summary>
    Private Shared ReadOnly Stubs As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs"))

    <Fact>
    Public Sub StartShowsTheNoticeAndKeepsRunning()
        Dim exe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "UpdateSysInfo.exe")
        Using program As Process = Process.Start(New ProcessStartInfo("sh", """" & Stubs & "/start.sh"" """ & exe & """") With {.UseShellExecute = False})
            ' WaitForExit returning False after 8 seconds means the program is still running,
            ' which is the pass condition; it is then killed.
            Assert.False(program.WaitForExit(8000), "the program ended at its start")
            program.Kill()
        End Using
    End Sub

    ''' <summary>
    ''' Each test gets a fresh temporary copy of both drive trees as its current directory, so paths
    ''' beginning with C: or z: resolve there as relative paths and leave the stubs unchanged.
    ''' </summary>
    Private Shared Function LayOutDrives() As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        My.Computer.FileSystem.CopyDirectory(Stubs & "/C:", dir & "/C:")
        My.Computer.FileSystem.CopyDirectory(Stubs & "/z:", dir & "/z:")
        Directory.SetCurrentDirectory(dir)
        Environment.SetEnvironmentVariable("PATH", Stubs & ":" & Environment.GetEnvironmentVariable("PATH"))
        Return dir
    End Function

    <Fact>
    Public Sub OkKeepsTheLocalDatabaseWhenTheRenewalCannotBeCopied()
        Dim dir As String = LayOutDrives()
        ' With the renewal file gone, the copy in the OK handler fails.
        File.Delete(dir & "/z:/Renewal.mdb")
        Dim form As New Global.UpdateSysInfo.UpdateSysInfo()
        form.Show()
        Assert.Throws(Of FileNotFoundException)(Sub() CType(form.Controls("OK"), Button).PerformClick())
        ' Comparing bytes with the untouched stub proves the local database was not replaced.
        Assert.Equal(File.ReadAllBytes(Stubs & "/C:/Act/Telberio_Act.mdb"), File.ReadAllBytes(dir & "/C:/Act/Telberio_Act.mdb"))
    End Sub

    <Fact>
    Public Sub OkReplacesTheLocalDatabaseWithTheRenewalAndMarksIt()
        Dim dir As String = LayOutDrives()

        ' Ticks run while the click's modal dialog is open; each tick records the caption of every
        ' form except the main one and closes it.
        Dim closer As New Timer With {.Interval = 500}
        Dim caption As String = Nothing
        AddHandler closer.Tick, Sub()
                                    For Each f As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form))
                                        If TypeOf f IsNot Global.UpdateSysInfo.UpdateSysInfo Then caption = f.Text : f.Close()
                                    Next
                                End Sub
        closer.Start()
        Dim form As New Global.UpdateSysInfo.UpdateSysInfo()
        form.Show()
        CType(form.Controls("OK"), Button).PerformClick()
        closer.Stop()

        Assert.Equal("訊息提示", caption)
        Assert.True(form.IsDisposed)
        Dim ini As String = File.ReadAllText(dir & "/C:/windows/winipt.ini")
        Dim rows As New List(Of String)
        Using con As New SqliteConnection("Data Source=" & dir & "/C:/Act/Telberio_Act.mdb")
            con.Open()
            ' Every user row must hold the ini file's text in field1 and 1 in exeOpen.
            Using reader = New SqliteCommand("SELECT 使用者, field1, exeOpen FROM 本機使用者資料表", con).ExecuteReader()
                While reader.Read()
                    rows.Add(reader.GetString(0))
                    Assert.Equal(ini, reader.GetString(1))
                    Assert.Equal(1L, reader.GetInt64(2))
                End While
            End Using
        End Using
        Assert.Equal({"會計", "出納"}, rows)
    End Sub
End Class
