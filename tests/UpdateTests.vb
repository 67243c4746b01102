Imports System.IO
Imports System.Reflection

Public Class UpdateTests
    ''' <summary>
    ''' The update accepts only a folder that holds this file; RefusesPathsItCannotUpdate shows a
    ''' folder without it is refused.
    ''' </summary>
    Const 主程式檔名 As String = "帳務小管家Emy.exe"

    ' A new folder that holds the main program file, as an installed program's folder does.
    Private Shared Function NewProgramFolder() As String
        Dim 資料夾 As String = NewFolder()
        ' The placeholder content "old" differs from the payload, so the byte comparison below
        ' proves the file was overwritten.
        File.WriteAllText(Path.Combine(資料夾, 主程式檔名), "old")
        Return 資料夾
    End Function

    ' From the welcome panel to the confirm step with the given folder.
    Private Shared Sub ToConfirm(ByVal form As 更新程式畫面, ByVal 資料夾 As String)
        ' Welcome panel first, then the location panel takes the path, then 下一步 moves on to the
        ' confirm panel.
        form.起始安裝.PerformClick()
        form.安裝位置.Text = 資料夾
        form.下一步.PerformClick()
    End Sub

    <Fact>
    Public Sub UpdateWritesPayloadAndStampsDates()
        Dim 資料夾 As String = NewProgramFolder()
        ' A dao.dll already present shows that the update overwrites it and still stamps its fixed
        ' date.
        File.WriteAllText(Path.Combine(資料夾, "dao.dll"), "dao")
        Dim 載入前 As Date = Now.AddSeconds(-1)
        Using form = Open()
            Dim 載入後 As Date = Now
            Dim 顯示進度 As Boolean = False
            ' The flag is ORed so that one moment of visibility is remembered even though the
            ' panel is hidden again by the end.
            AddHandler form.正在安裝框.VisibleChanged, Sub() 顯示進度 = 顯示進度 Or form.正在安裝框.Visible
            ToConfirm(form, 資料夾)
            Assert.Contains(資料夾, form.安裝清單.Text)
            form.開始安裝.PerformClick()

            Assert.True(顯示進度)
            Dim 程式 = GetType(更新程式畫面).Assembly
            Dim 檔案數 As Integer = 0
            For Each 名稱 As String In 程式.GetManifestResourceNames()
                If 名稱.EndsWith(".resources") Then Continue For
                ' A resource is named "App.<file name>"; the file takes the name after the first dot.
                Dim 檔名 As String = 名稱.Substring(名稱.IndexOf(".") + 1)
                ' Images go to the Image subfolder and everything else to the folder root, so
                ' "App.dao.dll" lands at dao.dll in the chosen folder.
                Dim 目的 As String = If(名稱.EndsWith(".png"), Path.Combine(資料夾, "Image", 檔名), Path.Combine(資料夾, 檔名))
                Using 來源 = 程式.GetManifestResourceStream(名稱), 內容 As New MemoryStream()
                    來源.CopyTo(內容)
                    Assert.Equal(內容.ToArray(), File.ReadAllBytes(目的))
                End Using
                檔案數 += 1
            Next
            ' The progress bar advances one step per payload file written, so its final value
            ' equals the count of non-.resources resources.
            Assert.Equal(檔案數, form.進度條.Value)
            ' The database did not exist before and is created; UpdateKeepsExistingData shows that
            ' an existing one is left untouched.
            Assert.True(File.Exists(Path.Combine(資料夾, "MyMoneyData.sdb")))
            Assert.NotEmpty(Directory.GetFiles(Path.Combine(資料夾, "Image"), "*.png"))
            ' dao.dll gets this fixed timestamp whatever time it was actually written.
            Assert.Equal(New Date(2007, 10, 10, 9, 49, 2), File.GetLastWriteTime(Path.Combine(資料夾, "dao.dll")))
            ' The main program's write time must fall between just before and just after Open, so
            ' it is stamped with a time taken during Load.
            Assert.InRange(File.GetLastWriteTime(Path.Combine(資料夾, 主程式檔名)), 載入前, 載入後)
            Assert.True(form.安裝完成框.Visible)
            Assert.False(form.正在安裝框.Visible)
            ' The displayed location gets a trailing backslash appended to the chosen folder.
            Assert.Equal(資料夾 & "\", form.安裝位置顯示.Text)
            form.完成.PerformClick()
            Assert.True(form.IsDisposed)
        End Using
        Directory.Delete(資料夾, True)
    End Sub

    <Fact>
    Public Sub UpdateKeepsExistingData()
        Dim 資料夾 As String = NewProgramFolder()
        File.WriteAllText(Path.Combine(資料夾, "MyMoneyData.sdb"), "data")
        Using form = Open()
            ToConfirm(form, 資料夾)
            form.開始安裝.PerformClick()
            Assert.True(form.安裝完成框.Visible)
        End Using
        Assert.Equal("data", File.ReadAllText(Path.Combine(資料夾, "MyMoneyData.sdb")))
        Directory.Delete(資料夾, True)
    End Sub

    <Fact>
    Public Sub RefusesPathsItCannotUpdate()
        Dim 空資料夾 As String = NewFolder()
        Dim 不存在 As String = Path.Combine(空資料夾, "不存在")
        Using form = Open()
            form.起始安裝.PerformClick()
            ' An empty location raises one message box and leaves the form on the location panel.
            form.安裝位置.Text = ""
            Dim 訊息 = Answer(DialogResult.OK)
            form.下一步.PerformClick()
            Assert.Single(訊息)
            Assert.True(form.安裝位置框.Visible)
            ' A missing folder, then one without the main program file; 上一步 leads back.
            For Each 資料夾 As String In {不存在, 空資料夾}
                form.安裝位置.Text = 資料夾
                form.下一步.PerformClick()
                訊息 = Answer(DialogResult.OK)
                ' The refusal comes at 開始安裝 rather than 下一步: after its one message box, the
                ' confirm panel is still showing.
                form.開始安裝.PerformClick()
                Assert.Single(訊息)
                Assert.True(form.確認安裝框.Visible)
                form.上一步.PerformClick()
                Assert.True(form.安裝位置框.Visible)
            Next
        End Using
        ' A refused update writes nothing: the missing folder is not created and the empty folder
        ' stays empty.
        Assert.False(Directory.Exists(不存在))
        Assert.Empty(Directory.GetFileSystemEntries(空資料夾))
        Directory.Delete(空資料夾)
    End Sub

    <Fact>
    Public Sub BrowseTakesSelectedPath()
        Dim 資料夾 As String = NewFolder()
        Using form = Open()
            form.起始安裝.PerformClick()
            form.瀏覽對話盒.SelectedPath = 資料夾
            ' The dialog is answered OK, so its preset SelectedPath is copied into the location
            ' box.
            Dim 對話盒 = Answer(DialogResult.OK)
            form.瀏覽.PerformClick()
            Assert.Single(對話盒)
            Assert.Equal(資料夾, form.安裝位置.Text)
        End Using
        Directory.Delete(資料夾)
    End Sub

    <Fact>
    Public Sub EscapeAndCancelAnsweredNoKeepTheForm()
        Using form = Open()
            form.起始安裝.PerformClick()
            form.安裝位置.Focus()
            Dim 訊息 = Answer(DialogResult.No)
            ' A key pressed in the text box, as its window receives it (WM_KEYDOWN).
            Dim 按鍵 = Message.Create(form.安裝位置.Handle, &H100, New IntPtr(Keys.Escape), IntPtr.Zero)
            ' ProcessKeyMessage is not public on Control, so reflection sends Escape through the
            ' same path a real key press takes.
            GetType(Control).GetMethod("ProcessKeyMessage", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.安裝位置, {按鍵})
            Assert.Single(訊息)
            訊息 = Answer(DialogResult.No)
            form.取消.PerformClick()
            Assert.Single(訊息)
            Assert.True(form.Visible)
        End Using
    End Sub
End Class
