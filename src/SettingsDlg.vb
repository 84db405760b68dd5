''' <summary>
''' Lets the user choose a default view kept in application settings. Loading shows the version and
''' the saved choice, OK stores and saves the new choice, and Cancel closes without writing
''' anything.
''' </summary>
Public Class SettingsDlg
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' The list position is stored as is, so the item order in DefaultView must stay in step
        ' with the stored numbers.
        My.Settings.DefaultView = DefaultView.SelectedIndex
        ' Without Save the new choice would last only for this run.
        My.Settings.Save()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub SettingsDlg_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        VersionLabel.Text = "Version " & SW_VERSION
        DefaultView.SelectedIndex = My.Settings.DefaultView
    End Sub

End Class
