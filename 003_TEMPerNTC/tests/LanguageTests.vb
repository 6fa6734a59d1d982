' The forms share languageConfig/ and My.Settings, so the tests run one at a time; each puts
' back LanguageDefine.xml, AppConfig.xml, AppResource_Chinese.xml and the first-run setting.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class LanguageTests
    Implements IDisposable

    Private ReadOnly configDir As String = Path.Combine(Application.StartupPath, "languageConfig")
    Private ReadOnly languageDefine As String = File.ReadAllText(Path.Combine(configDir, "LanguageDefine.xml"))
    Private ReadOnly appConfig As String = File.ReadAllText(Path.Combine(configDir, "AppConfig.xml"))
    Private ReadOnly chinese As String = File.ReadAllText(Path.Combine(configDir, "AppResource_Chinese.xml"))
    Private ReadOnly firstRun As Boolean = My.Settings.firstRunProgramer

    Public Sub Dispose() Implements IDisposable.Dispose
        File.WriteAllText(Path.Combine(configDir, "LanguageDefine.xml"), languageDefine)
        File.WriteAllText(Path.Combine(configDir, "AppConfig.xml"), appConfig)
        File.WriteAllText(Path.Combine(configDir, "AppResource_Chinese.xml"), chinese)
        My.Settings.firstRunProgramer = firstRun
        My.Settings.Save()
    End Sub

    Private Shared Function ShowMainWindow() As FormMain
        Dim form As New FormMain()
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub MainWindowShowsTheDefaultLanguage()
        LanguageSwitch.WriteDefaultLanguage("Chinese")
        Using form As FormMain = ShowMainWindow()
            Assert.Equal(6, form.TabControl1.TabPages.Count)
            Assert.NotNull(form.NotifyIcon1.Icon)
            Assert.Equal("Chinese", form.cboLuangeSet.SelectedValue)
            Assert.Equal("退出", form.BtnExit.Text)
            Assert.Equal("设置", form.tabSetting.Text)
            Assert.Equal("报警声音", form.gboxPlaySound.Text)
            Assert.Equal("下限:", form.labSoundOuterLower.Text)
            Assert.Equal("序号", form.No.HeaderText)
            Assert.Equal("还原", form.RestoreToolStripMenuItem.Text)
            Assert.Equal("退出", form.ExitToolStripMenuItem.Text)
        End Using

        ' An entry with no text, or one that repeats a name, is skipped and the rest still apply.
        File.WriteAllText(Path.Combine(configDir, "AppResource_Chinese.xml"), chinese _
            .Replace("<Control name=""BtnExit"" text=""退出"" />", "<Control name=""BtnExit"" /><Control name=""BtnExit"" text=""退出"" /><Control name=""BtnExit"" text=""离开"" />") _
            .Replace("<Item name=""No"" text=""序号"" />", "<Item name=""No"" /><Item name=""No"" text=""序号"" /><Item name=""No"" text=""编号"" />"))
        Using form As FormMain = ShowMainWindow()
            Assert.Equal("退出", form.BtnExit.Text)
            Assert.Equal("设置", form.tabSetting.Text)
            Assert.Equal("序号", form.No.HeaderText)
            Assert.Equal("退出", form.ExitToolStripMenuItem.Text)
        End Using
    End Sub

    Private Shared Sub AssertEnglishCaptions(ByVal form As FormMain)
        Assert.Equal("Exit", form.BtnExit.Text)
        Assert.Equal("Alarm Sound", form.gboxPlaySound.Text)
        Assert.Equal("No.", form.No.HeaderText)
        Assert.Equal("restore", form.RestoreToolStripMenuItem.Text)
    End Sub

    <Fact>
    Public Sub LanguageWithNoFileTakesTheEnglishCaptions()
        LanguageSwitch.WriteDefaultLanguage("French")
        Using form As FormMain = ShowMainWindow()
            AssertEnglishCaptions(form)
        End Using

        ' Picked after another language, it puts the English file's captions back.
        File.WriteAllText(Path.Combine(configDir, "AppConfig.xml"), appConfig.Replace("</LanguageList>", "<Item Language=""Français"" value=""French"" /></LanguageList>"))
        LanguageSwitch.WriteDefaultLanguage("Chinese")
        Using form As FormMain = ShowMainWindow()
            form.cboLuangeSet.SelectedValue = "French"
            AssertEnglishCaptions(form)
        End Using
    End Sub

    <Fact>
    Public Sub PickInTheSettingTabRecaptionsTheWindow()
        Using form As FormMain = ShowMainWindow()
            ' Binding and showing the current language at load write nothing.
            Assert.Equal("English", form.cboLuangeSet.SelectedValue)
            Assert.Equal(languageDefine, File.ReadAllText(Path.Combine(configDir, "LanguageDefine.xml")))

            form.cboLuangeSet.SelectedValue = "Chinese"
            Assert.Equal("Chinese", LanguageSwitch.ReadDefaultLanguage())
            Assert.Equal("退出", form.BtnExit.Text)
            Assert.Equal("时间", form.timer.HeaderText)
        End Using
    End Sub

    <Fact>
    Public Sub FirstRunDialogListsTheLanguagesAndWritesThePick()
        My.Settings.firstRunProgramer = True
        Using dialog As New FormFirsSelectLanguage()
            dialog.Show()
            Assert.False(My.Settings.firstRunProgramer)
            Dim names = From row In CType(dialog.cboLanguageList.DataSource, DataTable).Rows.Cast(Of DataRow)() Select CStr(row("languageName"))
            Assert.Equal({"English", "中文"}, names)
            Assert.Equal("English", LanguageSwitch.ReadDefaultLanguage())

            dialog.cboLanguageList.SelectedIndex = 1
            Assert.Equal("Chinese", LanguageSwitch.ReadDefaultLanguage())
            dialog.btnLanguageOk.PerformClick()
            Assert.False(dialog.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub LanguageListLeavesOutAnItemWithAnEmptyLanguage()
        File.WriteAllText(Path.Combine(configDir, "AppConfig.xml"), appConfig.Replace("</LanguageList>", "<Item Language="""" value=""Blank"" /></LanguageList>"))
        Dim values = From row In LanguageSwitch.GetLanguageList().Rows.Cast(Of DataRow)() Select CStr(row("languageValue"))
        Assert.Equal({"English", "Chinese"}, values)
    End Sub

    <Fact>
    Public Sub ExitAndRestore()
        Dim form As FormMain = ShowMainWindow()
        form.WindowState = FormWindowState.Minimized
        form.Hide()
        form.RestoreToolStripMenuItem.PerformClick()
        Assert.True(form.Visible)
        Assert.Equal(FormWindowState.Normal, form.WindowState)

        form.BtnExit.PerformClick()
        Assert.True(form.IsDisposed)

        form = ShowMainWindow()
        form.ExitToolStripMenuItem.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub
End Class
