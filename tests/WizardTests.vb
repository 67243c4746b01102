Imports System.IO

Public Class WizardTests
    <Fact>
    Public Sub StartsOnWelcomeAndStepOneShowsRegistryPath()
        ' The folder need not exist; it is only written to the registry value that the form reads
        ' at load.
        Dim 資料夾 As String = Path.Combine(Path.GetTempPath(), "更新測試")
        WithProgramPath(資料夾,
            Sub()
                Using form = Open()
                    Assert.True(form.安裝精靈框.Visible)
                    form.起始安裝.PerformClick()
                    Assert.False(form.安裝精靈框.Visible)
                    Assert.True(form.安裝位置框.Visible)
                    ' The location box is prefilled from the ProgramPath registry value, which
                    ' WithProgramPath set before Open ran Load.
                    Assert.Equal(資料夾, form.安裝位置.Text)
                End Using
            End Sub)
    End Sub
End Class
