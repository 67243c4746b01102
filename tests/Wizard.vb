Imports System.IO
Imports Microsoft.Win32

' The form is shown from one thread at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Wizard
    Const 登錄機碼 As String = "HKEY_CURRENT_USER\Software\MyMoneyEmy"

    ' Shows the form as the application framework does with its main form, so that Load runs.
    Function Open() As 更新程式畫面
        Dim form As New 更新程式畫面()
        form.Show()
        Return form
    End Function

    Function NewFolder() As String
        Dim 資料夾 As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(資料夾)
        Return 資料夾
    End Function

    ' Answers the next modal window (a MsgBox or the folder dialog) from inside its modal loop;
    ' the list returned holds the title of each window answered.
    Function Answer(ByVal 回答 As DialogResult) As List(Of String)
        Dim 已答 As New List(Of String)
        Dim 計時器 As New Timer With {.Interval = 50}
        AddHandler 計時器.Tick,
            Sub()
                For Each 視窗 As Form In Application.OpenForms
                    If 視窗.Modal Then
                        計時器.Stop()
                        已答.Add(視窗.Text)
                        視窗.DialogResult = 回答
                        Exit For
                    End If
                Next
            End Sub
        計時器.Start()
        Return 已答
    End Function

    ' Sets the registry value that the form reads at load, runs the body, and puts back what was there.
    Sub WithProgramPath(ByVal 路徑 As String, ByVal body As Action)
        Dim 原值 As Object = Registry.GetValue(登錄機碼, "ProgramPath", Nothing)
        Registry.SetValue(登錄機碼, "ProgramPath", 路徑)
        Try
            body()
        Finally
            If 原值 Is Nothing Then
                Registry.CurrentUser.OpenSubKey("Software\MyMoneyEmy", True).DeleteValue("ProgramPath", False)
            Else
                Registry.SetValue(登錄機碼, "ProgramPath", 原值)
            End If
        End Try
    End Sub
End Module
