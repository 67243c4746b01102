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
