''' <summary>
''' Options dialog for the refresh delay, automatic refresh, sound, notification, default-browser
''' and start-page settings. Options_Load fills the controls from My.Settings, showing the stored
''' tab index as a page name and the stored millisecond interval as minutes. OK_Button_Click
''' validates the controls, turns the page name back into an index, saves every setting, and applies
''' the tab, interval and timer state to fenetre1 at once. Cancel closes without saving, and Button1
''' only resets the controls, so its defaults are kept only if OK follows.
''' </summary>
Public Class Options


    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' ComboBox1 accepts typed text: nothing is saved until it holds a number of minutes of at least 1.
        If Not IsNumeric(ComboBox1.Text) OrElse CInt(ComboBox1.Text) < 1 Then
            MsgBox("Le délai de réactualisation doit être un nombre de minutes supérieur ou égal à 1." & vbCrLf & "Corrigez-le avant de valider les options.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Erreur dans les options")
            Return
        End If

        ' When the placeholder is still shown, the stored index is kept rather than rejected.
        If ComboBox2.Text = "Sélectionner une page..." Then ComboBox2.Text = My.Settings.TabControl1_SelectedIndex
        ' Each page name maps to its tab index. The names must match those in Options_Load
        ' exactly, or they fall through to the numeric check below.
        If ComboBox2.Text = "Bulletin de vigilance" Then ComboBox2.Text = "1"
        If ComboBox2.Text = "Prévisions de phénomènes dangereux" Then ComboBox2.Text = "2"
        If ComboBox2.Text = "Détection de cellules orageuses" Then ComboBox2.Text = "3"
        If ComboBox2.Text = "Radar impacts de foudre" Then ComboBox2.Text = "4"
        If ComboBox2.Text = "Animations radar impacts de foudre" Then ComboBox2.Text = "5"
        If ComboBox2.Text = "Image satellite fixe EUROPE" Then ComboBox2.Text = "6"
        If ComboBox2.Text = "Image satellite fixe FRANCE" Then ComboBox2.Text = "7"
        If ComboBox2.Text = "Images satellites animées FRANCE/EUROPE" Then ComboBox2.Text = "8"
        If ComboBox2.Text = "Accueil" Then ComboBox2.Text = "0"
        ' ComboBox2 accepts typed text too: a name that is not in its list is refused, as nothing is saved yet.
        If Not IsNumeric(ComboBox2.Text) Then
            MsgBox("La page d'accueil « " & ComboBox2.Text & " » n'existe pas." & vbCrLf & "Choisissez-la dans la liste avant de valider les options.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Erreur dans les options")
            Return
        End If
        ' The index is saved first, and the main window's tab is then set from the saved value.
        My.Settings.TabControl1_SelectedIndex = ComboBox2.Text : My.Settings.Save()
        fenetre1.TabControl1.SelectedIndex = My.Settings.TabControl1_SelectedIndex
        ' Checked above. Example: 15 becomes 900000 ms.
        My.Settings.Interval_Timer = CInt(ComboBox1.Text) * 60000
        My.Settings.Save()
        ' The new interval takes effect on the running timer without a restart.
        fenetre1.Timer2.Interval = My.Settings.Interval_Timer
        My.Settings.Timer2_Enabled = automatique.Checked
        My.Settings.Save()
        ' Applying Enabled after the interval means a timer switched on starts with the new delay.
        fenetre1.Timer2.Enabled = My.Settings.Timer2_Enabled
        My.Settings.audio_play = musique.Checked
        My.Settings.notification_reactualisation = notify.Checked
        My.Settings.Navigateur_Show = navigateurdefaut.Checked
        My.Settings.Save()
        ' Setting DialogResult tells a caller using ShowDialog that the settings were saved.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Options_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The "/" operator gives a Double, so 900000 ms shows as 15, while an interval that is not
        ' a whole number of minutes shows a fraction.
        ComboBox1.Text = (My.Settings.Interval_Timer / 60000)
        automatique.Checked = My.Settings.Timer2_Enabled
        musique.Checked = My.Settings.audio_play
        notify.Checked = My.Settings.notification_reactualisation
        navigateurdefaut.Checked = My.Settings.Navigateur_Show
        ComboBox2.Text = My.Settings.TabControl1_SelectedIndex
        ' This is the reverse of the mapping in OK_Button_Click. Any other stored value stays
        ' shown as digits.
        If ComboBox2.Text = "0" Then ComboBox2.Text = "Accueil"
        If ComboBox2.Text = "1" Then ComboBox2.Text = "Bulletin de vigilance"
        If ComboBox2.Text = "2" Then ComboBox2.Text = "Prévisions de phénomènes dangereux"
        If ComboBox2.Text = "3" Then ComboBox2.Text = "Détection de cellules orageuses"
        If ComboBox2.Text = "4" Then ComboBox2.Text = "Radar impacts de foudre"
        If ComboBox2.Text = "5" Then ComboBox2.Text = "Animations radar impacts de foudre"
        If ComboBox2.Text = "6" Then ComboBox2.Text = "Image satellite fixe EUROPE"
        If ComboBox2.Text = "7" Then ComboBox2.Text = "Image satellite fixe FRANCE"
        If ComboBox2.Text = "8" Then ComboBox2.Text = "Images satellites animées FRANCE/EUROPE"
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' These defaults are not saved here. On OK, 15 becomes 900000 ms and "Accueil" becomes
        ' index 0.
        ComboBox2.Text = "Accueil"
        ComboBox1.Text = 15
        automatique.Checked = True
        musique.Checked = True
        notify.Checked = True
        navigateurdefaut.Checked = True
    End Sub
End Class
