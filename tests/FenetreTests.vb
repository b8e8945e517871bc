Imports GalreVia

''' <summary>The main window: saved settings, clock, refreshes, shortcuts, sounds and Quitter.</summary>
Public Class FenetreTests
    Inherits Scenario

    Private Function Ouvrir() As fenetre1
        Dim fenetre = Forms.fenetre1
        fenetre.Show()
        Return fenetre
    End Function

    ''' <summary>Closes the window and opens a new one as at the next start: with only what was saved.</summary>
    Private Function Redemarrer(ByVal fenetre As fenetre1) As fenetre1
        ' Closing is needed so that Ouvrir gets a fresh default instance and fenetre1_Load runs
        ' again.
        fenetre.Close()
        ' Reload drops settings changed in memory but not saved, so the new window sees only what
        ' Save wrote.
        GalreVia.My.Settings.Reload()
        Return Ouvrir()
    End Function

    Private Shared Function Cartes(ByVal fenetre As fenetre1) As PictureBox()
        Return {fenetre.cartemeteo_accueil, fenetre.PictureBox26, fenetre.PictureBox27, fenetre.Webbrowser_image_1, fenetre.Webbrowser_image_2, fenetre.Webbrowser_image_3}
    End Function

    ''' <summary>Counts the LoadCompleted events of each picture map.</summary>
    Private Shared Function Chargements(ByVal fenetre As fenetre1) As Dictionary(Of PictureBox, Integer)
        ' Each map starts at zero loads.
        Dim compte = Cartes(fenetre).ToDictionary(Function(carte) carte, Function(carte) 0)
        For Each carte In compte.Keys
            ' The lambda captures compte and counts by sender, so every map keeps its own total.
            AddHandler carte.LoadCompleted, Sub(sender, e) compte(sender) += 1
        Next
        Return compte
    End Function

    ''' <summary>Each map loads again, then temps_actualisation clears the indicator and its text.</summary>
    Private Sub RechargeesPuisEffacees(ByVal compte As Dictionary(Of PictureBox, Integer), ByVal indicateur As PictureBox, ByVal texte As Label)
        ' The label must hold its text right after the refresh, before the timer clears it.
        Assert.NotEqual("", texte.Text)
        ' Two loads per map are the first load at start and the reload.
        Attendre(Function() compte.Values.All(Function(n) n >= 2))
        ' Waiting on the indicator means temps_actualisation has ticked; the label is then
        ' checked, as both are cleared in the same tick.
        Attendre(Function() Not indicateur.Visible)
        Assert.Equal("", texte.Text)
    End Sub

    <Fact>
    Public Sub Les_choix_des_options_et_de_l_affichage_reviennent_dans_une_nouvelle_fenetre()
        Dim fenetre = Ouvrir()
        fenetre.OptionsAvancéesToolStripMenuItem.PerformClick()
        Dim options = Forms.Options
        ' The home page is chosen by tab name; it comes back through TabControl1_SelectedIndex.
        options.ComboBox2.Text = "Radar impacts de foudre"
        ' 5 minutes comes back as 300000 ms at the restart.
        options.ComboBox1.Text = "5"
        options.automatique.Checked = False
        options.OK_Button.PerformClick()
        ' The click toggles Checked before the handler reads and saves it, so the toolbar ends
        ' hidden.
        fenetre.BarreDoutilsToolStripMenuItem.PerformClick()
        fenetre.HorlogeToolStripMenuItem.PerformClick()
        fenetre = Redemarrer(fenetre)
        Assert.Equal("Radar impacts de foudre", fenetre.TabControl1.SelectedTab.Text)
        Assert.Equal(300000, fenetre.Timer2.Interval)
        Assert.False(fenetre.Timer2.Enabled)
        Assert.False(fenetre.ToolStrip1.Visible)
        Assert.False(fenetre.BarreDoutilsToolStripMenuItem.Checked)
        Assert.False(fenetre.heure.Visible)
        Assert.False(fenetre.heure_picture.Visible)
        Assert.False(fenetre.HorlogeToolStripMenuItem.Checked)
    End Sub

    <Fact>
    Public Sub Un_delai_qui_n_est_pas_un_nombre_de_minutes_ou_une_page_hors_de_la_liste_est_refuse_avant_tout_enregistrement()
        Dim fenetre = Ouvrir()
        fenetre.OptionsAvancéesToolStripMenuItem.PerformClick()
        Dim options = Forms.Options
        options.ComboBox2.Text = "Radar impacts de foudre"
        ' Neither a non-number nor zero is accepted as a delay, and each refusal adds a message.
        For Each delai In {"abc", "0"}
            options.ComboBox1.Text = delai
            options.OK_Button.PerformClick()
        Next
        options.ComboBox1.Text = "5"
        ' A name that matches no tab is refused, even with a valid delay.
        options.ComboBox2.Text = "Radar foudre"
        options.OK_Button.PerformClick()
        Assert.Equal(3, Messages.Count)
        Assert.All(Messages.Take(2), Sub(message) Assert.StartsWith("Erreur dans les options: Le délai de réactualisation", message))
        Assert.StartsWith("Erreur dans les options: La page d'accueil « Radar foudre » n'existe pas.", Messages(2))
        ' The dialog stays open after the refusals.
        Assert.True(options.Visible)
        ' Nothing was stored: the index and the interval keep their start values.
        Assert.Equal(0, GalreVia.My.Settings.TabControl1_SelectedIndex)
        Assert.Equal(900000, fenetre.Timer2.Interval)
    End Sub

    <Fact>
    Public Sub Les_parametres_d_usine_retablis_reviennent_dans_les_options_et_au_demarrage_suivant()
        ' Non-factory values are stored first so that the reset has something to change.
        GalreVia.My.Settings.TabControl1_SelectedIndex = 4
        GalreVia.My.Settings.Interval_Timer = 300000
        GalreVia.My.Settings.Timer2_Enabled = False
        ' 0 means hidden for these Integer settings.
        GalreVia.My.Settings.ToolStrip1_Visible = 0
        GalreVia.My.Settings.heure_Visible = 0
        GalreVia.My.Settings.heure_picture_Visible = 0
        Dim fenetre = Ouvrir()
        ' No menu item calls it: called here as its Click handler would be, with the options dialog closed.
        GetType(fenetre1).GetMethod("RétablirLesParamétresUsineDeLapplicationToolStripMenuItem_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(fenetre, {fenetre, EventArgs.Empty})
        ' Opening the options after the reset shows what the reset wrote into the dialog.
        fenetre.OptionsAvancéesToolStripMenuItem.PerformClick()
        Dim options = Forms.Options
        Assert.Equal({"Accueil", "15"}, {options.ComboBox2.Text, options.ComboBox1.Text})
        Assert.True(options.automatique.Checked)
        ' Toolbar and clock are visible at once, as the reset calls their handlers.
        Assert.True(fenetre.ToolStrip1.Visible)
        Assert.True(fenetre.heure.Visible)
        ' After the restart the saved factory values must come back from storage.
        fenetre = Redemarrer(fenetre)
        Assert.Equal("Accueil", fenetre.TabControl1.SelectedTab.Text)
        Assert.Equal(900000, fenetre.Timer2.Interval)
        Assert.True(fenetre.Timer2.Enabled)
        Assert.True(fenetre.BarreDoutilsToolStripMenuItem.Checked AndAlso fenetre.ToolStrip1.Visible)
        Assert.True(fenetre.HorlogeToolStripMenuItem.Checked AndAlso fenetre.heure.Visible AndAlso fenetre.heure_picture.Visible)
    End Sub

    <Fact>
    Public Sub L_horloge_affiche_l_heure_et_avance()
        Dim fenetre = Ouvrir()
        Attendre(Function() fenetre.heure.Text <> "15:15:15")
        Dim premiere = fenetre.heure.Text
        ' The label is parsed as a time of today and compared with Now in seconds.
        Dim ecart = (Date.Today.Add(TimeSpan.Parse(premiere)) - Now).TotalSeconds
        ' Beyond 86397 s means midnight fell between the tick and Now: a label of 23:59:59 read on
        ' the new day at 00:00:01 gives about +86398.
        Assert.True(Math.Abs(ecart) < 3 OrElse Math.Abs(ecart) > 86397, premiere & " n'est pas l'heure")
        ' The label must change again, so the clock advances.
        Attendre(Function() fenetre.heure.Text <> premiere)
    End Sub

    <Fact>
    Public Sub Reactualiser_recharge_les_cartes_et_montre_son_indicateur_que_temps_actualisation_efface()
        Dim fenetre = Ouvrir()
        Dim compte = Chargements(fenetre)
        ' Waiting for the first load of each map first makes a count of 2 mean a reload.
        Attendre(Function() compte.Values.All(Function(n) n >= 1))
        fenetre.RéatualiserToutesLesPagesToolStripMenuItem.PerformClick()
        Assert.True(fenetre.miseajour_manuel.Visible)
        RechargeesPuisEffacees(compte, fenetre.miseajour_manuel, fenetre.Label1)
    End Sub

    <Fact>
    Public Sub La_reactualisation_automatique_recharge_les_cartes_et_montre_son_indicateur_que_temps_actualisation_efface()
        ' A 1000 ms interval brings the automatic refresh within a second of opening.
        GalreVia.My.Settings.Interval_Timer = 1000
        Dim fenetre = Ouvrir()
        Dim compte = Chargements(fenetre)
        Attendre(Function() fenetre.miseajour_auto.Visible)
        ' Timer2 is stopped so that no later refresh shows the indicator again while the test
        ' waits for it to clear.
        fenetre.Timer2.Stop()
        RechargeesPuisEffacees(compte, fenetre.miseajour_auto, fenetre.Label2)
    End Sub

    <Fact>
    Public Sub Les_images_de_l_accueil_ouvrent_leur_onglet_et_Accueil_y_revient()
        Dim fenetre = Ouvrir()
        Dim pages = {"Bulletin de vigilance", "Prévisions de phénomènes dangereux", "Détection de cellules orageuses", "Radar impacts de foudre", "Animations radar impacts de foudre", "Image satellite fixe EUROPE", "Image satellite fixe FRANCE", "Images satellites animées FR/EU"}
        ' The pictures are paired by index with the tab names above; picture i opens tab i + 1.
        Dim images = {fenetre.PictureBox15, fenetre.PictureBox16, fenetre.PictureBox17, fenetre.PictureBox19, fenetre.PictureBox18, fenetre.PictureBox22, fenetre.PictureBox21, fenetre.PictureBox20}
        For i = 0 To images.Length - 1
            Cliquer(images(i))
            Assert.Equal(pages(i), fenetre.TabControl1.SelectedTab.Text)
        Next
        fenetre.AccueilToolStripMenuItem.PerformClick()
        Assert.Equal("Accueil", fenetre.TabControl1.SelectedTab.Text)
        ' The toolbar button is tried from a tab other than home.
        fenetre.TabControl1.SelectedIndex = 3
        fenetre.ToolStripButton6.PerformClick()
        Assert.Equal("Accueil", fenetre.TabControl1.SelectedTab.Text)
    End Sub

    <Fact>
    Public Sub L_icone_de_la_barre_d_informations_la_masque_et_decoche_son_menu()
        Dim fenetre = Ouvrir()
        ' The click hides the five controls of the bar, PictureBox1 included, and unchecks the
        ' menu.
        Cliquer(fenetre.PictureBox1)
        Assert.False(fenetre.InformationsDaffichagesToolStripMenuItem.Checked)
        For Each element As Control In {fenetre.PictureBox1, fenetre.PictureBox3, fenetre.PictureBox4, fenetre.previsions, fenetre.Observations}
            Assert.False(element.Visible, element.Name)
        Next
    End Sub

    <Fact>
    Public Sub Les_sons_de_demarrage_et_de_reactualisation_ne_jouent_que_si_leur_reglage_est_actif()
        GalreVia.My.Settings.Interval_Timer = 1000
        GalreVia.My.Settings.audio_play = True
        GalreVia.My.Settings.notification_reactualisation = False
        Dim fenetre = Ouvrir()
        ' With audio_play on, the startup sound must be heard.
        Attendre(Function() IO.File.Exists(IO.Path.Combine(Dossier, "son.raw")))
        Dim reactualisation = Son("reactualisation")
        Attendre(Function() fenetre.miseajour_auto.Visible)
        ' The pause gives a refresh sound time to play before its absence is checked.
        Patienter(500)
        Assert.False(IO.File.Exists(reactualisation))
        ' The first window is disposed so that its Timer2 stops.
        fenetre.Dispose()

        GalreVia.My.Settings.audio_play = False
        GalreVia.My.Settings.notification_reactualisation = True
        Dim demarrage = Son("demarrage")
        fenetre = Ouvrir()
        ' No sound file may appear within 500 ms, as audio_play is off at start.
        Patienter(500)
        Assert.False(IO.File.Exists(demarrage))
        ' A file appears later, with the automatic refresh, since notification_reactualisation is
        ' on.
        Attendre(Function() IO.File.Exists(demarrage))
        Assert.True(fenetre.miseajour_auto.Visible)
    End Sub

    <Fact>
    Public Sub Quitter_joue_le_son_de_fermeture_s_il_est_actif_puis_ferme_le_programme()
        ' Each value of audio_play is tried through a full start and quit.
        For Each actif In {False, True}
            GalreVia.My.Settings.audio_play = actif
            Dim demarrage = Son("demarrage-" & actif)
            Dim fermeture = IO.Path.Combine(Dossier, "fermeture-" & actif & ".raw")
            Lancer(Sub()
                       Forms.Form2.startapplication.PerformClick()
                       ' With the sound on, the startup sound is awaited before quitting.
                       If actif Then Attendre(Function() IO.File.Exists(demarrage))
                       Son("fermeture-" & actif)
                       Forms.fenetre1.QuitterToolStripMenuItem.PerformClick()
                       ' WaitToComplete means the closing sound has finished when the click
                       ' returns, so the file's presence can be checked at once.
                       Assert.Equal(actif, IO.File.Exists(fermeture))
                   End Sub)
            ' Quitter leaves no form open.
            Assert.Empty(Application.OpenForms)
        Next
    End Sub
End Class
