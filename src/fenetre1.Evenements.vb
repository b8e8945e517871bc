Partial Class fenetre1
    Inherits System.Windows.Forms.Form

    Private Sub ÀProposDeCeLogicielToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÀProposDeCeLogicielToolStripMenuItem1.Click
        ' Show acts on the default instance: an open box is reused, and after OK has closed and
        ' disposed it, the next access builds a new one.
        AboutBox1.Show()
    End Sub

    'BARRE D'OUTILS DE L'APPLICATION
    Private Sub BarreDoutilsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BarreDoutilsToolStripMenuItem.Click
        ' Checked is Boolean but the setting is Integer, so True is stored as -1, not the default
        ' 1. Treat any nonzero value as visible.
        My.Settings.ToolStrip1_Visible = BarreDoutilsToolStripMenuItem.Checked
        ' Saved at once rather than only at shutdown, so the choice is kept at the next start.
        My.Settings.Save()
        ' Visibility is read back from the setting just saved rather than from Checked, so the
        ' toolbar shows exactly what fenetre1_Load will restore at the next start.
        ToolStrip1.Visible = My.Settings.ToolStrip1_Visible
    End Sub

    'AFFICHAGES BULLES ET GIF ANIMATIONS...
    Private Sub InformationsDaffichagesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InformationsDaffichagesToolStripMenuItem.Click
        ' Unlike the toolbar and clock, this choice is not written to My.Settings.
        PictureBox1.Visible = InformationsDaffichagesToolStripMenuItem.Checked
        PictureBox3.Visible = InformationsDaffichagesToolStripMenuItem.Checked
        PictureBox4.Visible = InformationsDaffichagesToolStripMenuItem.Checked
        ' The two labels follow the same flag as the three pictures, so the five controls are
        ' shown or hidden as one block; PictureBox1_Click relies on this to hide the whole bar,
        ' itself included.
        previsions.Visible = InformationsDaffichagesToolStripMenuItem.Checked
        Observations.Visible = InformationsDaffichagesToolStripMenuItem.Checked
    End Sub

    'HORLOGE PRÉSENTE SUR ACCUEIL
    Private Sub HorlogeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HorlogeToolStripMenuItem.Click
        ' Label and image share one menu item and are written together, so the clock never shows
        ' half visible.
        My.Settings.heure_Visible = HorlogeToolStripMenuItem.Checked
        My.Settings.heure_picture_Visible = HorlogeToolStripMenuItem.Checked
        My.Settings.Save()
        ' Both controls take their visibility from the stored values, as fenetre1_Load does, so a
        ' click and a restart give the same result.
        heure.Visible = My.Settings.heure_Visible
        heure_picture.Visible = My.Settings.heure_picture_Visible
    End Sub

    ''' <summary>
    ''' This timer fires only once: it stops itself after clearing the update labels and icons, so
    ''' it runs once per Start.
    ''' </summary>
    Private Sub temps_actualisation_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles temps_actualisation.Tick
        'Ce code se trouve ici pour pallier à un problème d'image qui faisait que l'image s'affichait alors qu'elle devait être masquée.
        Label1.Text = ""
        Label2.Text = ""
        ' Both indicators are hidden whichever refresh started the timer, since Timer2_Tick and
        ' the manual refresh share this one timer.
        miseajour_auto.Visible = False
        miseajour_manuel.Visible = False
        ' Stopping leaves the timer ready for the next Start from either refresh; without it the
        ' labels would be cleared again on every interval.
        temps_actualisation.Stop()
    End Sub

    'PARAMÈTRES ENREGISTRÉS, RELUS AU CHARGEMENT
    Private Sub fenetre1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Toolbar and clock come back from Integer settings where any nonzero value means visible;
        ' the menu checks are set to match, so the next click toggles from the state on screen.
        ToolStrip1.Visible = My.Settings.ToolStrip1_Visible
        BarreDoutilsToolStripMenuItem.Checked = My.Settings.ToolStrip1_Visible
        heure.Visible = My.Settings.heure_Visible
        heure_picture.Visible = My.Settings.heure_picture_Visible
        HorlogeToolStripMenuItem.Checked = My.Settings.heure_Visible
        ' The saved index chooses the tab shown first, 0 being the home tab.
        TabControl1.SelectedIndex = My.Settings.TabControl1_SelectedIndex
        ' The interval is in milliseconds: the factory 900000 is 15 minutes, and a 5 minute choice
        ' is stored as 300000.
        Timer2.Interval = My.Settings.Interval_Timer
        ' When this is off, Timer2_Tick never runs and the maps reload only through the manual
        ' refresh.
        Timer2.Enabled = My.Settings.Timer2_Enabled
        ' Background lets the window finish loading while the logon sound plays.
        If My.Settings.audio_play Then My.Computer.Audio.Play(My.Resources.Logon, AudioPlayMode.Background)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' HH is the 24 hour clock, so 3 pm shows as 15:00:00; the label is rewritten on each
        ' Timer1 tick.
        heure.Text = Format(Now, "HH:mm:ss")
    End Sub

    'RÉACTUALISATION DE TOUTES LES CARTES
    Private Sub Reactualiser()
        ' Refresh reloads each page in place; a browser left out of this array is not refreshed by
        ' either the automatic or the manual refresh.
        For Each navigateur As WebBrowser In New WebBrowser() {WebBrowser1, WebBrowser2, WebBrowser3, WebBrowser4, WebBrowser5, WebBrowser6, WebBrowser7, WebBrowser8, WebBrowser9, WebBrowser10, WebBrowser11, WebBrowser12, WebBrowser13}
            navigateur.Refresh()
        Next
        ' LoadAsync reloads each picture from its image location without blocking the interface,
        ' and each finished load raises LoadCompleted, which FenetreTests counts.
        For Each carte As PictureBox In New PictureBox() {cartemeteo_accueil, PictureBox26, PictureBox27, Webbrowser_image_1, Webbrowser_image_2, Webbrowser_image_3}
            carte.LoadAsync()
        Next
    End Sub

    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' The automatic and manual refreshes share this reload and differ only in their indicator,
        ' label and sound.
        Reactualiser()
        ' miseajour_auto and Label2 belong to the automatic refresh, miseajour_manuel and Label1
        ' to the manual one; temps_actualisation clears all four.
        miseajour_auto.Visible = True
        Label2.Text = "Mise à jour"
        ' This sound depends on notification_reactualisation alone; audio_play governs only the
        ' logon and logoff sounds.
        If My.Settings.notification_reactualisation Then My.Computer.Audio.Play(My.Resources.Notify, AudioPlayMode.Background)
        ' The indicator stays up for one interval of temps_actualisation and is then cleared by
        ' its single tick.
        temps_actualisation.Start()
    End Sub

    ''' <summary>
    ''' One handler serves both the menu item and the toolbar button.
    ''' </summary>
    Private Sub RéatualiserToutesLesPagesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RéatualiserToutesLesPagesToolStripMenuItem.Click, ToolStripButton1.Click
        Reactualiser()
        miseajour_manuel.Visible = True
        Label1.Text = "Réactualisé"
        temps_actualisation.Start()
    End Sub

    Private Sub AccueilToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccueilToolStripMenuItem.Click, ToolStripButton6.Click
        ' Index 0 is the home tab; the toolbar button uses the same handler.
        TabControl1.SelectedIndex = 0
    End Sub

    'RACCOURCIS DE L'ACCUEIL, DANS L'ORDRE DES ONGLETS
    Private Sub PictureBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox15.Click, PictureBox16.Click, PictureBox17.Click, PictureBox19.Click, PictureBox18.Click, PictureBox22.Click, PictureBox21.Click, PictureBox20.Click
        ' The picture at index i opens tab i + 1, so the array must follow the tab order:
        ' PictureBox15 at index 0 opens tab 1, and PictureBox20 at index 7 opens tab 8; a sender
        ' not in the array gives -1 + 1 = 0, the home tab.
        TabControl1.SelectedIndex = Array.IndexOf(New PictureBox() {PictureBox15, PictureBox16, PictureBox17, PictureBox19, PictureBox18, PictureBox22, PictureBox21, PictureBox20}, sender) + 1
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Checked is cleared before the menu handler is called directly, because that handler
        ' reads Checked and setting it from code raises no Click; the call then hides the bar,
        ' this picture included.
        InformationsDaffichagesToolStripMenuItem.Checked = False
        InformationsDaffichagesToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub QuitterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuitterToolStripMenuItem.Click
        ' WaitToComplete blocks until the logoff sound ends, so Application.Exit cannot cut it
        ' short.
        If My.Settings.audio_play Then My.Computer.Audio.Play(My.Resources.logoff, AudioPlayMode.WaitToComplete)
        Application.Exit()
    End Sub

    'OUTILS
    Private Sub TéléchargerLaVersionPocketPCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TéléchargerLaVersionPocketPCToolStripMenuItem.Click
        ' ShowDialog keeps the main window blocked until the download dialog closes.
        Pocket_pc.ShowDialog()
    End Sub

    Private Sub TesterVotreConnexionInternetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TesterVotreConnexionInternetToolStripMenuItem.Click
        Dim internet_access As Integer = 0 'Contrôle internet
        ' Only the return value is tested, and zero is read as no connection; the flags left in
        ' internet_access are not used.
        If (InternetGetConnectedState(internet_access, 0) = 0) Then
            MsgBox("Votre ordinateur n'est pas connecté à Internet." & vbCrLf & "Vérifiez votre connexion internet.", vbCritical, "Test de la connexion internet")
        Else
            MsgBox("Votre ordinateur est connecté à Internet.", vbInformation, "Test de la connexion internet")
        End If
    End Sub

    Private Sub RechercherLesMisesÀJourDisponiblesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RechercherLesMisesÀJourDisponiblesToolStripMenuItem.Click
        Dim client As New System.Net.WebClient
        ' Both headers are set before the request; OutilsTests checks that the server receives
        ' them.
        client.Headers.Add(System.Net.HttpRequestHeader.UserAgent, USER_AGENT)
        client.Headers.Add(System.Net.HttpRequestHeader.Accept, ACCEPT)
        Try
            ' Trim strips surrounding whitespace such as a trailing line break, so a file holding
            ' 3.9 followed by CRLF parses as 3.9.
            Dim derniere_version As New Version(client.DownloadString(My.Settings.url_mise_a_jour).Trim())
            If derniere_version > My.Application.Info.Version Then
                MsgBox("Une nouvelle version (" & derniere_version.ToString() & ") est disponible sur notre site web.", vbInformation, "Recherche des mises à jour")
            Else
                MsgBox("Vous disposez de la dernière version.", vbInformation, "Recherche des mises à jour")
            End If
        Catch ex As System.Net.WebException
            ' Only network failures are caught here; the server's error text follows on a new
            ' line.
            MsgBox("Le serveur des mises à jour n'a pu être joint." & vbCrLf & ex.Message, vbCritical, "Erreur lors de la recherche des mises à jour")
        End Try
    End Sub

    'ALERTER, AIDE ET LIENS: PROGRAMMES PAR DÉFAUT DE WINDOWS
    Private Sub DepuisLaMessagerieParDéfautToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DepuisLaMessagerieParDéfautToolStripMenuItem.Click, ToolStripButton2.Click
        ' explorer.exe hands the mailto link to the default mail program; EscapeDataString encodes
        ' the subject as UTF-8, the space becoming %20 and each é becoming %C3%A9.
        Process.Start("explorer.exe", "mailto:?subject=" & Uri.EscapeDataString("Alerte météorologique"))
    End Sub

    Private Sub DepuisHotmailToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DepuisHotmailToolStripMenuItem.Click
        ' explorer.exe opens the address in the default browser, as the other web links below do.
        Process.Start("explorer.exe", "http://www.hotmail.com")
    End Sub

    Private Sub DepuisOutlookToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DepuisOutlookToolStripMenuItem.Click
        ' /c ipm.note asks the mail program to open a new message window.
        Process.Start("outlook.exe", "/c ipm.note")
    End Sub

    Private Sub DepuisWindowsLiveMailToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DepuisWindowsLiveMailToolStripMenuItem.Click
        Process.Start("wlmail.exe")
    End Sub

    Private Sub EditerUnRapportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditerUnRapportToolStripMenuItem.Click, ToolStripButton3.Click
        Process.Start("notepad.exe")
    End Sub

    Private Sub ReporterUnBugToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReporterUnBugToolStripMenuItem1.Click, ToolStripButton5.Click
        ' The subject carries the product name and the two-field version, for example 3.8, so
        ' every report names the build.
        Process.Start("explorer.exe", "mailto:bug@editeur.example?subject=" & Uri.EscapeDataString("Bug " & My.Application.Info.ProductName & " " & My.Application.Info.Version.ToString(2)))
    End Sub

    Private Sub ConsulterLaideToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConsulterLaideToolStripMenuItem.Click, ToolStripButton4.Click
        Process.Start("explorer.exe", "http://www.editeur.example/aide/")
    End Sub

    Private Sub ConsulterNotreSiteWebToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConsulterNotreSiteWebToolStripMenuItem.Click, pubs_accueil.Click, PictureBox24.Click, PictureBox28.Click
        ' Bound to the menu item and three pictures on the home page.
        Process.Start("explorer.exe", "http://www.editeur.example/")
    End Sub

    Private Sub PictureBox23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox23.Click, PictureBox6.Click
        ' Two pictures share this link.
        Process.Start("explorer.exe", "http://www.meteoconsult.fr")
    End Sub

    'AVIS SUR LE LOGICIEL
    Private Sub envoyer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles envoyer.Click
        ' Only an exactly empty text is refused; the box turns light red and no mail program is
        ' started.
        If avis.Text = "" Then
            MsgBox("Aucun avis n'a été écrit." & vbCrLf & "Écrivez votre avis avant de l'envoyer.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Erreur lors de l'envoi de votre avis")
            avis.BackColor = Color.FromArgb(255, 102, 102)
            Return
        End If
        ' Subject and body are escaped separately, so spaces, & and line breaks in the user's text
        ' cannot end the body or start another field; the body is the text, a blank line, then De:
        ' and the address.
        Process.Start("explorer.exe", "mailto:avis@editeur.example?subject=" & Uri.EscapeDataString("Avis sur " & My.Application.Info.ProductName) & "&body=" & Uri.EscapeDataString(avis.Text & vbCrLf & vbCrLf & "De: " & votreadressemail.Text))
    End Sub

    Private Sub rétablir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rétablir.Click
        ' Both fields are emptied and both colours reset to the system window colour, which undoes
        ' the red set by envoyer_Click.
        avis.Text = ""
        votreadressemail.Text = ""
        avis.BackColor = SystemColors.Window
        votreadressemail.BackColor = SystemColors.Window
    End Sub

    Private Sub OptionsAvancéesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsAvancéesToolStripMenuItem.Click
        ' Show, unlike ShowDialog, keeps the main window usable while the options are open.
        Options.Show()
    End Sub

    ''' <summary>
    ''' Setting Checked from code does not raise Click, so each menu's
    ''' handler is called to apply and save it; the options are stored too, as Options_Load reads them.
    ''' </summary>
    Private Sub RétablirLesParamétresUsineDeLapplicationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Options.ComboBox2.Text = "Accueil"
        Options.ComboBox1.Text = "15"
        Options.automatique.Checked = True
        ' These three values are not saved here; the Save in HorlogeToolStripMenuItem_Click writes
        ' them along with the clock, and fenetre1_Load applies them at the next start.
        My.Settings.TabControl1_SelectedIndex = 0
        ' 900000 ms is 15 minutes, matching the 15 put in ComboBox1.
        My.Settings.Interval_Timer = 900000
        My.Settings.Timer2_Enabled = True
        HorlogeToolStripMenuItem.Checked = True
        BarreDoutilsToolStripMenuItem.Checked = True
        InformationsDaffichagesToolStripMenuItem.Checked = True
        ' Each handler applies its menu's Checked value; the clock and toolbar handlers also save,
        ' while the information bar's state is not stored.
        HorlogeToolStripMenuItem_Click(sender, e)
        BarreDoutilsToolStripMenuItem_Click(sender, e)
        InformationsDaffichagesToolStripMenuItem_Click(sender, e)
    End Sub
End Class
