Public Class config
    ''' <summary>
    ''' The saved season: 0 is summer (leave by 18:00), 1 is winter (17:30), -1 not chosen yet.
    ''' Load fills it from the saved setting, and Form0 reads it when the window closes.
    ''' </summary>
    Public st1 As Integer

    Private Sub config_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        st1 = Settings.Default.st1
        Rdo_summer.Checked = (st1 = 0)
        Rdo_winter.Checked = (st1 = 1)
        ' Item 0 of each drop-down is なし, followed by the keys A to Z.
        For k = Keys.A To Keys.Z
            Cmb_key1.Items.Add(k)
            Cmb_key2.Items.Add(k)
        Next
        Cmb_key1.SelectedIndex = 0
        Cmb_key2.SelectedIndex = 0
    End Sub

    Private Function SelectedKey(cmb As ComboBox) As Keys
        If cmb.SelectedIndex > 0 Then Return cmb.SelectedItem
        Return Keys.None
    End Function

    Private Sub Btn_apply_Click(sender As Object, e As EventArgs) Handles Btn_apply.Click
        If Rdo_summer.Checked Then st1 = 0
        If Rdo_winter.Checked Then st1 = 1
        Settings.Default.st1 = st1
        Settings.Default.Save()
        Form0.makekey(SelectedKey(Cmb_key1), SelectedKey(Cmb_key2))
    End Sub
End Class
