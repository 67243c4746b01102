Imports System.IO

Public Class ShortcutTests
    ' Points the Desktop folder (Mono reads XDG_DESKTOP_DIR) and the current folder, where the empty
    ' Start-menu path leads, at a new temporary folder, then puts both back.
    Private Shared Sub InTempFolders(ByVal body As Action(Of String, String))
        Dim 資料夾 As String = NewFolder()
        Dim 桌面 As String = Path.Combine(資料夾, "Desktop")
        Dim 原桌面 As String = Environment.GetEnvironmentVariable("XDG_DESKTOP_DIR")
        Dim 原目錄 As String = Directory.GetCurrentDirectory()
        Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", 桌面)
        Directory.SetCurrentDirectory(資料夾)
        Try
            body(資料夾, 桌面)
        Finally
            Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", 原桌面)
            Directory.SetCurrentDirectory(原目錄)
            ' The current folder is restored before the recursive delete, so the process no longer
            ' sits inside the folder it removes.
            Directory.Delete(資料夾, True)
        End Try
    End Sub

    <Fact>
    Public Sub MakesShortcutsToExistingFiles()
        InTempFolders(
            Sub(資料夾, 桌面)
                ' The Desktop folder is created here, unlike in FailedSaveShowsFailedPanel, where
                ' its absence is what makes the save fail.
                Directory.CreateDirectory(桌面)
                Dim 來源 As String = Path.Combine(資料夾, "帳務小管家Emy.exe")
                ' An empty file is enough, since the saved shortcut only holds the target path as
                ' text.
                File.WriteAllText(來源, "")
                Using form = Open()
                    Assert.True(form.建立桌面截徑(來源, "帳務小管家"))
                    Assert.Equal(來源, File.ReadAllText(Path.Combine(桌面, "帳務小管家.lnk")))
                    ' A missing target still returns True, yet no shortcut file is written for it.
                    Assert.True(form.建立桌面截徑(Path.Combine(資料夾, "不存在.exe"), "不存在"))
                    Assert.False(File.Exists(Path.Combine(桌面, "不存在.lnk")))
                    Assert.True(form.建立開始截徑(來源, "開始"))
                    ' The start-menu folder is read back the same way the form resolves it, so the
                    ' check follows it into the temporary current folder.
                    Dim 開始功能表 As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonStartMenu)
                    Assert.Equal(來源, File.ReadAllText(Path.Combine(開始功能表, "開始.lnk")))
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub FailedSaveShowsFailedPanel()
        InTempFolders(
            Sub(資料夾, 桌面)
                Dim 來源 As String = Path.Combine(資料夾, "帳務小管家Emy.exe")
                File.WriteAllText(來源, "")
                Using form = Open()
                    ' The timer is armed before the call so it can dismiss the error box from
                    ' inside its modal loop; Assert.Single then proves exactly one box appeared.
                    Dim 訊息 = Answer(DialogResult.OK)
                    ' No Desktop folder exists under the temporary folder, so saving the shortcut
                    ' fails and the method reports False.
                    Assert.False(form.建立桌面截徑(來源, "帳務小管家"))
                    Assert.Single(訊息)
                    Assert.True(form.安裝失敗框.Visible)
                    Assert.Contains(桌面, form.更新失敗原因.Text)
                End Using
            End Sub)
    End Sub
End Class
