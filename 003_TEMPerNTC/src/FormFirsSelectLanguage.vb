''' <summary>
''' First-run language picker: loading clears and saves the first-run flag and binds the language
''' list, each later selection is saved as the default language, and OK only hides the form.
''' </summary>
Public Class FormFirsSelectLanguage


    ''' <summary>
    ''' Stays False until binding ends, so selection events raised while the list is bound save
    ''' nothing.
    ''' </summary>
    Dim isLoad As Boolean = False

    Private Sub FormFirsSelectLanguage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Cleared at load, before any choice is made.
        My.Settings.firstRunProgramer = False
        My.Settings.Save()

        cboLanguageList.DataSource = LanguageSwitch.GetLanguageList
        cboLanguageList.DisplayMember = "languageName"          ' 设定中文名字段(ComboBox上看到的文字)
        cboLanguageList.ValueMember = "languageValue"          ' 设定英文名字段(ComboBox的内部值)

        isLoad = True
    End Sub

    Private Sub cboLanguageList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLanguageList.SelectedIndexChanged
        If isLoad Then
            LanguageSwitch.WriteDefaultLanguage(CStr(cboLanguageList.SelectedValue))
        End If
    End Sub

    Private Sub btnLanguageOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLanguageOk.Click
        Me.Hide()
    End Sub
End Class
