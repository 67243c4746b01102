' Updates an already installed copy of the program through a wizard. The user picks the existing
' install folder and confirms it; the form then writes every embedded manifest resource into that
' folder and stamps the listed files with fixed last-write times. The step counter 安裝序 drives
' 畫面處理, which stacks all panels at the form origin and shows the one for the current step. 下一步 and
' 上一步 move the counter within 1..3, and 開始安裝_Click advances it before copying. Files are written
' first (釋放資源檔案) and timestamped second (設定檔案修改日期), so the stamps are not lost to the writes.
Imports System.IO
Imports System.Reflection
Public Class 更新程式畫面
    Dim 主程式名稱 As String = "帳務小管家E-Money"
    Dim 主程式檔名 As String = "帳務小管家Emy.exe"
    ''' <summary>
    ''' 安裝序 is the wizard step: 1 picks the location, 2 confirms, 3 shows progress. 複製檔案數 becomes
    ''' the progress bar's Maximum.
    ''' </summary>
    Dim 安裝序, 複製檔案數 As Integer
    ''' <summary>
    ''' End stops the whole application, not only this form, once the user confirms.
    ''' </summary>
    Private Sub 取消_Click(sender As Object, e As EventArgs) Handles 取消.Click
        If MsgBox("您的安裝尚未完成，您確定要結束安裝程式嗎?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, Trim(主程式名稱) & " 安裝程式") = vbYes Then
            Me.Close()
            End
        End If
    End Sub
    ''' <summary>
    ''' Each list entry is "year,month,day,hour,minute,second|filename", which 設定檔案修改日期 parses
    ''' later. The last entry uses the time the form loaded, so the main executable is stamped with
    ''' that moment. Str puts a leading space before positive numbers, e.g. " 2024", which Val later
    ''' ignores.
    ''' </summary>
    Private Sub 更新程式畫面_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim 程式執行路徑 As String, 完成時間 As Date
        完成時間 = Now
        Dim 現在年 As Integer = Year(完成時間)  ' 取得現在年份。
        Dim 現在月 As Integer = Month(完成時間)  ' 取得現在月份。
        Dim 現在日 As Integer = Microsoft.VisualBasic.DateAndTime.Day(完成時間)  ' 取得現在日。
        Dim 現在時 As Integer = Hour(完成時間)  ' 取得現在小時。
        Dim 現在分 As Integer = Minute(完成時間) ' 取得現在分鐘。
        Dim 現在秒 As Integer = Second(完成時間) ' 取得現在秒。
        檔案名稱列表.Items.Clear()
        檔案名稱列表.Items.Add("2007,10,10,9,49,2|dao.dll")
        檔案名稱列表.Items.Add("2009,12,08,11,41,0|Interop.MSScriptControl.dll")
        檔案名稱列表.Items.Add("2007,10,10,9,49,5|Microsoft.Office.Interop.Excel.dll")
        檔案名稱列表.Items.Add("2007,10,10,9,49,5|Microsoft.Vbe.Interop.dll")
        檔案名稱列表.Items.Add("2023,04,13,8,52,12|Microsoft.Web.WebView2.Core.dll")
        檔案名稱列表.Items.Add("2023,04,13,8,52,14|Microsoft.Web.WebView2.WinForms.dll")
        檔案名稱列表.Items.Add("2022,06,28,9,56,0|Microsoft.Web.WebView2.WinForms.xml")
        檔案名稱列表.Items.Add("2023,04,13,8,52,12|Microsoft.Web.WebView2.Wpf.dll")
        檔案名稱列表.Items.Add("2007,11,08,3,2,25|msdatasrc.dll")
        檔案名稱列表.Items.Add("2007,10,10,9,49,18|office.dll")
        檔案名稱列表.Items.Add("2009,07,19,12,3,0|shdocvw.dll")
        檔案名稱列表.Items.Add("2008,08,25,16,56,13|System.Windows.Forms.DataVisualization.dll")
        檔案名稱列表.Items.Add("2022,06,28,20,3,11|WebView2Loader.dll")
        檔案名稱列表.Items.Add("2019,03,02,14,56,12|SQLite.Interop.dll")
        檔案名稱列表.Items.Add("2019,03,02,15,0,12|System.Data.SQLite.dll")
        檔案名稱列表.Items.Add("2023,06,10,15,0,12|System.Data.SQLite.xml")
        檔案名稱列表.Items.Add(Str(現在年) & "," & Str(現在月) & "," & Str(現在日) & "," & Str(現在時) & "," & Str(現在分) & "," & Str(現在秒) & "|帳務小管家Emy.exe")
        安裝序 = 1
        複製檔案數 = 16
        ' If the read throws, the default folder is used. If the value is simply absent, GetValue
        ' returns Nothing and Trim turns it into an empty text box.
        Try
            程式執行路徑 = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\MyMoneyEmy", "ProgramPath", Nothing)
        Catch ex As Exception
            程式執行路徑 = "C:\帳務小管家E-Money"
        End Try
        安裝位置.Text = Trim(程式執行路徑)
        畫面處理()
    End Sub
    Private Sub 下一步_Click(sender As Object, e As EventArgs) Handles 下一步.Click
        If 安裝序 = 1 Then
            Try
                ' The result is discarded: the call only validates syntax, throwing for malformed
                ' or empty paths. Whether the folder exists is checked only in 開始安裝_Click.
                Path.GetFullPath(安裝位置.Text)
            Catch ex As Exception
                MsgBox("不正確的安裝路徑或安裝路徑不合法!", MsgBoxStyle.Critical)
                Exit Sub
            End Try
        End If
        安裝序 = 安裝序 + 1
        ' Clamps so repeated clicks never move past the progress step.
        If 安裝序 > 3 Then 安裝序 = 3
        畫面處理()
    End Sub
    Private Sub 上一步_Click(sender As Object, e As EventArgs) Handles 上一步.Click
        安裝序 = 安裝序 - 1
        ' Clamps at the first step, where 上一步 is disabled anyway.
        If 安裝序 < 1 Then 安裝序 = 1
        畫面處理()
    End Sub
    ''' <summary>
    ''' Puts every panel at (0,0) so they overlap, then sets visibility and buttons for step 1, 2 or
    ''' 3; any other value leaves them unchanged. The failure panel is only positioned here, never
    ''' shown or hidden.
    ''' </summary>
    Public Sub 畫面處理()
        安裝位置框.Left = 0
        安裝位置框.Top = 0
        確認安裝框.Left = 0
        確認安裝框.Top = 0
        正在安裝框.Left = 0
        正在安裝框.Top = 0
        安裝完成框.Left = 0
        安裝完成框.Top = 0
        安裝失敗框.Left = 0
        安裝失敗框.Top = 0
        ' Step 3, set by 開始安裝_Click, shows the running update. That handler shows the done panel
        ' itself once the copy has ended.
        If 安裝序 = 1 Then
            安裝位置框.Visible = True
            確認安裝框.Visible = False
            正在安裝框.Visible = False
            安裝完成框.Visible = False
            安裝位置框.Focus()
            安裝位置.SelectAll()
            上一步.Enabled = False
            下一步.Visible = True
            開始安裝.Visible = False
            完成.Visible = False
        End If
        ' The summary is rebuilt from scratch on each visit, and 開始安裝 takes the place of the
        ' hidden 下一步.
        If 安裝序 = 2 Then
            安裝清單.Text = ""
            安裝清單.Text = 安裝清單.Text & "程式更新目的資料夾:" & vbCrLf & "   " & Trim(安裝位置.Text) & vbCrLf & vbCrLf
            安裝位置框.Visible = False
            確認安裝框.Visible = True
            正在安裝框.Visible = False
            安裝完成框.Visible = False
            確認安裝框.Focus()
            上一步.Enabled = True
            下一步.Visible = False
            開始安裝.Left = 下一步.Left
            開始安裝.Top = 下一步.Top
            開始安裝.Visible = True
        End If
        ' 完成 appears where 下一步 was; 開始安裝_Click keeps it disabled until the copy ends.
        If 安裝序 = 3 Then
            安裝位置框.Visible = False
            確認安裝框.Visible = False
            正在安裝框.Visible = True
            安裝完成框.Visible = False
            上一步.Enabled = True
            上一步.Visible = False
            下一步.Visible = False
            開始安裝.Visible = False
            取消.Visible = True
            完成.Left = 下一步.Left
            完成.Top = 下一步.Top
            完成.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Requires both the folder and the main executable inside it. A backslash is added only when
    ''' missing, so "C:\App" and "C:\App\" produce the same full file name.
    ''' </summary>
    Private Sub 開始安裝_Click(sender As Object, e As EventArgs) Handles 開始安裝.Click
        Dim 執行路徑儲存, 主程式完整檔名 As String
        If Not Directory.Exists(Trim(安裝位置.Text)) Then MsgBox("您所選擇的更新程式位置中未發現 帳務小管家E-Money 的程式檔案，請按「上一步」重新選擇您的更新位置!", MsgBoxStyle.Information) : Exit Sub
        If Module1.StrRight(安裝位置.Text, 1) <> "\" Then
            主程式完整檔名 = Trim(安裝位置.Text) & "\" & Trim(主程式檔名)
        Else
            主程式完整檔名 = Trim(安裝位置.Text) & Trim(主程式檔名)
        End If
        If Not File.Exists(主程式完整檔名) Then MsgBox("您所選擇的更新程式位置中未發現 帳務小管家E-Money 的程式檔案，請按「上一步」重新選擇您的更新位置!", MsgBoxStyle.Information) : Exit Sub

        取消.Top = 上一步.Top
        取消.Left = 上一步.Left
        取消.Visible = True
        完成.Enabled = False

        安裝序 = 安裝序 + 1
        If 安裝序 > 4 Then 安裝序 = 4
        畫面處理()
        ' Lets the progress panel paint before the copy loop blocks the UI thread.
        Application.DoEvents()
        執行路徑儲存 = Trim(安裝位置.Text)
        If Module1.StrRight(執行路徑儲存, 1) <> "\" Then
            執行路徑儲存 = 執行路徑儲存 & "\"
        End If
        安裝位置顯示.Text = Trim(執行路徑儲存)
        進度條.Minimum = 0
        進度條.Maximum = 複製檔案數
        ' On failure the failure panel is already shown by 釋放資源檔案, so returning here leaves it up
        ' and skips the timestamps.
        If 釋放資源檔案(執行路徑儲存) = False Then Exit Sub
        設定檔案修改日期(執行路徑儲存)
        安裝位置框.Visible = False
        確認安裝框.Visible = False
        正在安裝框.Visible = False
        安裝完成框.Visible = True
        取消.Visible = False
        完成.Enabled = True
    End Sub
    ''' <summary>
    ''' Writes each manifest resource to disk and returns True, or False after showing the failure
    ''' panel. The file name is what follows the resource name's first dot: for a 10-character name
    ''' whose first dot is at position 5, the last 5 characters are kept. A name with no dot is kept
    ''' whole.
    ''' </summary>
    Function 釋放資源檔案(ByVal 儲存路徑 As String) As Boolean
        On Error GoTo errHandler

        Dim tmpFileName, MyFilename, Tmp資料夾, TmpImage資料夾 As String
        Dim Tmp存在 As Boolean = False
        If Module1.StrRight(儲存路徑, 1) <> "\" Then 儲存路徑 = 儲存路徑 & "\"
        ' 取得現有正在執行的「組件」，亦即我們的主程式
        Dim current As Assembly = Assembly.GetExecutingAssembly()

        ' 釋放資源檔案至主程式所在的資料夾內 
        Tmp資料夾 = Trim(儲存路徑)
        ' .JPG and .PNG resources go to this Image subfolder.
        TmpImage資料夾 = Trim(儲存路徑) & "Image\"
        If Not Directory.Exists(Tmp資料夾) Then Directory.CreateDirectory(Tmp資料夾)
        If Not Directory.Exists(TmpImage資料夾) Then Directory.CreateDirectory(TmpImage資料夾)

        ' Checked once before the loop so a bundled .SDB resource never overwrites existing data.
        ' Only this one file name is tested.
        If File.Exists(儲存路徑 & "MyMoneyData.sdb") Then
            Tmp存在 = True
        Else
            Tmp存在 = False
        End If
        ' 取出所有資源(Resource)內容
        Dim resNames() As String = current.GetManifestResourceNames
        For Each resName As String In resNames

            '   取得完整檔名
            tmpFileName = resName

            ' 取得第一個「.」之後的名稱
            MyFilename = StrRight(tmpFileName, Len(tmpFileName) - InStr(tmpFileName, ".", CompareMethod.Binary))

            ' 目前不釋放關鍵字含有resources的檔案
            If InStr(LCase(MyFilename), "resources") = 0 Then
                ' 取檔案內容
                Using resFilestream As Stream = current.GetManifestResourceStream(resName)
                    ' 釋放檔案
                    If StrRight(UCase(resName), 4) = ".JPG" Or StrRight(UCase(resName), 4) = ".PNG" Then
                        Using resFile As FileStream = File.Create(Trim(TmpImage資料夾) & MyFilename)
                            resFilestream.CopyTo(resFile)
                        End Using
                    Else
                        ' When the data file already exists, the .SDB resource is skipped, though
                        ' the bar still advances.
                        If StrRight(UCase(resName), 4) = ".SDB" Then
                            If Not Tmp存在 Then
                                Using resFile As FileStream = File.Create(Trim(儲存路徑) & MyFilename)
                                    resFilestream.CopyTo(resFile)
                                End Using
                            End If
                        Else
                            ' File.Create truncates any existing file, so every other resource
                            ' replaces the installed copy.
                            Using resFile As FileStream = File.Create(Trim(儲存路徑) & MyFilename)
                                resFilestream.CopyTo(resFile)
                            End Using
                        End If
                    End If
                    ' The guard keeps Value from exceeding Maximum (16), which would throw, if
                    ' there are more resources than that.
                    If 進度條.Value < 進度條.Maximum Then 進度條.Value = 進度條.Value + 1
                    Application.DoEvents()
                    ' Each resource adds a 25 ms pause after repainting, so 16 resources take at
                    ' least 0.4 s.
                    Threading.Thread.Sleep(25)
                End Using
            End If

        Next
        ' Returning here keeps control from falling into the handler.
        Return True
' Any error in creating folders, reading or writing lands here. Files written before the error
' stay on disk; 完成 is enabled so the user can close.
errHandler:
        釋放資源檔案 = False
        取消.Visible = False
        上一步.Visible = False
        下一步.Visible = False
        完成.Visible = True
        完成.Enabled = True
        安裝位置框.Visible = False
        確認安裝框.Visible = False
        正在安裝框.Visible = False
        安裝完成框.Visible = False

        安裝失敗框.Visible = True
        ' A description containing "找不到路徑" gets a friendlier missing-folder message; any other
        ' error is shown verbatim.
        If InStr(Err.Description, "找不到路徑") > 0 Then
            更新失敗原因.Text = "應用程式安裝路徑 " & Trim(安裝位置.Text) & " 不存在!"
            MsgBox("應用程式安裝路徑 " & Trim(安裝位置.Text) & " 不存在!", MsgBoxStyle.Critical)
        Else
            更新失敗原因.Text = Err.Description
            MsgBox(Err.Description)
        End If
    End Function
    ''' <summary>
    ''' Errors do not stop the loop, so a missing file or bad entry moves on to the next one.
    ''' Entries with fewer than six comma fields are skipped; Val reads " 2024" as 2024.
    ''' </summary>
    Sub 設定檔案修改日期(ByVal 儲存路徑 As String)
        On Error Resume Next
        If Module1.StrRight(儲存路徑, 1) <> "\" Then 儲存路徑 = 儲存路徑 & "\"
        Dim 分割結果 As String()
        Dim 檔案完整路徑名, tmp檔案名, 修改日期String As String
        Dim 日期組列() As String
        Dim i, 檔案總數 As Integer
        Dim 新修改日期 As Date
        檔案總數 = 檔案名稱列表.Items.Count - 1
        For i = 0 To 檔案總數
            分割結果 = Split(檔案名稱列表.Items(i).ToString, "|")
            修改日期String = Trim(分割結果(0))
            日期組列 = Split(修改日期String, ",")
            tmp檔案名 = Trim(分割結果(1))
            檔案完整路徑名 = 儲存路徑 & tmp檔案名
            If UBound(日期組列) >= 5 Then
                新修改日期 = New Date(CInt(Val(日期組列(0))), CInt(Val(日期組列(1))), CInt(Val(日期組列(2))), CInt(Val(日期組列(3))), CInt(Val(日期組列(4))), CInt(Val(日期組列(5))))
                File.SetLastWriteTime(檔案完整路徑名, 新修改日期)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Creates a desktop .lnk through the late-bound WScript.Shell object. If the source file is
    ''' missing, nothing is created but True is still returned.
    ''' </summary>
    Function 建立桌面截徑(ByVal sourceFilePath As String, ByVal shortcutName As String) As Boolean
        On Error GoTo errHandler
        Dim desktopPath As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.Desktop)

        If File.Exists(sourceFilePath) Then
            Dim shortcutPath As String = Path.Combine(desktopPath, String.Format("{0}.lnk", shortcutName))

            Dim wsh As Object = CreateObject("WScript.Shell")
            Dim shortcut As Object = wsh.CreateShortcut(shortcutPath)
            shortcut.TargetPath = sourceFilePath
            shortcut.Save()
        End If
        Return True
errHandler:
        建立桌面截徑 = False
        安裝位置框.Visible = False
        確認安裝框.Visible = False
        正在安裝框.Visible = False
        安裝完成框.Visible = False

        安裝失敗框.Visible = True
        If InStr(Err.Description, "找不到路徑") > 0 Then
            更新失敗原因.Text = "應用程式安裝路徑 " & Trim(安裝位置.Text) & " 不存在!"
            MsgBox("應用程式安裝路徑 " & Trim(安裝位置.Text) & " 不存在!", MsgBoxStyle.Critical)
        Else
            更新失敗原因.Text = Err.Description
            MsgBox(Err.Description)
        End If
    End Function

    ''' <summary>
    ''' Same as the desktop version but targets the Start Menu folder shared by all users.
    ''' </summary>
    Function 建立開始截徑(ByVal sourceFilePath As String, ByVal shortcutName As String) As Boolean
        On Error GoTo errHandler
        Dim startMenuPath As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.CommonStartMenu)

        If File.Exists(sourceFilePath) Then
            Dim shortcutPath As String = Path.Combine(startMenuPath, String.Format("{0}.lnk", shortcutName))

            Dim wsh As Object = CreateObject("WScript.Shell")
            Dim shortcut As Object = wsh.CreateShortcut(shortcutPath)
            shortcut.TargetPath = sourceFilePath
            shortcut.Save()
        End If
        Return True
errHandler:
        建立開始截徑 = False
        安裝位置框.Visible = False
        確認安裝框.Visible = False
        正在安裝框.Visible = False
        安裝完成框.Visible = False

        安裝失敗框.Visible = True
        If InStr(Err.Description, "找不到路徑") > 0 Then
            更新失敗原因.Text = "應用程式安裝路徑 " & Trim(安裝位置.Text) & " 不存在!"
            MsgBox("應用程式安裝路徑 " & Trim(安裝位置.Text) & " 不存在!", MsgBoxStyle.Critical)
        Else
            更新失敗原因.Text = Err.Description
            MsgBox(Err.Description)
        End If
    End Function
    Private Sub 安裝位置_TextChanged(sender As Object, e As EventArgs) Handles 安裝位置.TextChanged

    End Sub
    ''' <summary>
    ''' Trimming on leave keeps the path checks in 下一步 and 開始安裝 from seeing stray spaces.
    ''' </summary>
    Private Sub 安裝位置_LostFocus(sender As Object, e As EventArgs) Handles 安裝位置.LostFocus
        安裝位置.Text = Trim(安裝位置.Text)
    End Sub

    ''' <summary>
    ''' Only closes the form, unlike the cancel paths that also call End.
    ''' </summary>
    Private Sub 完成_Click(sender As Object, e As EventArgs) Handles 完成.Click
        Me.Close()
    End Sub

    Private Sub 在桌面上建立圖示_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' The dialog result is ignored; any non-empty SelectedPath is copied and the caret is put at
    ''' the end.
    ''' </summary>
    Private Sub 瀏覽_Click(sender As Object, e As EventArgs) Handles 瀏覽.Click
        安裝位置.Focus()
        瀏覽對話盒.ShowDialog()
        If Trim(瀏覽對話盒.SelectedPath) <> "" Then
            安裝位置.Text = Trim(瀏覽對話盒.SelectedPath)
            安裝位置.Focus()
            安裝位置.SelectionStart = Len(安裝位置.Text)
            安裝位置.SelectionLength = 0
        End If
    End Sub

    Private Sub 更新程式畫面_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Escape asks the same confirmation as 取消 and ends the application on Yes.
        If e.KeyCode = Keys.Escape Then
            If MsgBox("您的安裝尚未完成，您確定要結束安裝程式嗎?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, Trim(主程式名稱) & " 安裝程式") = vbYes Then
                Me.Close()
                End
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hides the welcome panel and restarts the wizard at the location step.
    ''' </summary>
    Private Sub 起始安裝_Click(sender As Object, e As EventArgs) Handles 起始安裝.Click
        安裝精靈框.Visible = False
        安裝序 = 1
        畫面處理()
    End Sub

    Private Sub 起始取消_Click(sender As Object, e As EventArgs) Handles 起始取消.Click
        If MsgBox("您的安裝尚未完成，您確定要結束安裝程式嗎?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, Trim(主程式名稱) & " 安裝程式") = vbYes Then
            Me.Close()
            End
        End If
    End Sub
End Class
