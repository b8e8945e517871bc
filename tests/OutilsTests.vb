Imports GalreVia

''' <summary>The Outils menu: Pocket PC download, connection test, update check.</summary>
Public Class OutilsTests
    Inherits Scenario

    ''' <summary>
    ''' The local server serves the files the tests register and records the request headers.
    ''' </summary>
    Private ReadOnly serveur As New Serveur
    Private ReadOnly fenetre As fenetre1 = Forms.fenetre1
    Private ReadOnly destination As String = IO.Path.Combine(Dossier, "Pocket_pc.cab")

    Public Sub New()
        ' Both addresses point at the local server so no outside site is contacted.
        GalreVia.My.Settings.url_pocket_pc = serveur.Adresse & "telechargements/Pocket_pc.cab"
        GalreVia.My.Settings.url_mise_a_jour = serveur.Adresse & "version.txt"
        fenetre.Show()
    End Sub

    ''' <summary>Opens the dialog from the menu, plays the step in it, and returns once it is closed.</summary>
    Private Sub DansLeDialogue(ByVal etape As Action(Of Pocket_pc))
        ' The step is queued before the menu click because ShowDialog blocks until the dialog
        ' closes; it then runs inside the dialog.
        Pendant(Sub()
                    Dim dialogue = Forms.Pocket_pc
                    Try
                        Assert.True(dialogue.Visible)
                        etape(dialogue)
                    Finally
                        ' Annuler closes the dialog even when the step fails, so ShowDialog
                        ' returns and the test can end.
                        If dialogue.Visible Then dialogue.Annuler.PerformClick()
                    End Try
                End Sub)
        fenetre.TéléchargerLaVersionPocketPCToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>Starts the download and waits for its end, whatever it is.</summary>
    Private Sub Telecharger(ByVal dialogue As Pocket_pc)
        dialogue.enregistrer.Text = destination
        dialogue.Button1.PerformClick()
        ' The done, cancelled and failed reports all begin with this word, so the wait ends
        ' whatever the outcome.
        Attendre(Function() dialogue.Label3.Text.StartsWith("Téléchargement"))
    End Sub

    <Fact>
    Public Sub Le_menu_ouvre_le_dialogue_qui_telecharge_le_fichier_entier()
        ' 300 KiB of bytes seeded with 1, so each run sends the same content, compared byte for
        ' byte at the end.
        Dim contenu(300 * 1024 - 1) As Byte
        Call New Random(1).NextBytes(contenu)
        serveur.Fichiers("/telechargements/Pocket_pc.cab") = contenu
        Dim rapport = ""
        DansLeDialogue(Sub(dialogue)
                           Telecharger(dialogue)
                           rapport = dialogue.Label3.Text
                       End Sub)
        Assert.Equal(contenu, IO.File.ReadAllBytes(destination))
        Assert.StartsWith("Téléchargement terminé!" & vbCrLf & "Vous pouvez", rapport)
        ' The second of the two messages reports the end of the download.
        Assert.Equal(2, Messages.Count)
        Assert.StartsWith("Téléchargement terminé!: ", Messages(1))
    End Sub

    <Fact>
    Public Sub Une_destination_vide_est_refusee()
        serveur.Fichiers("/telechargements/Pocket_pc.cab") = {1, 2, 3}
        Dim couleur As Color
        DansLeDialogue(Sub(dialogue)
                           dialogue.enregistrer.Text = ""
                           dialogue.Button1.PerformClick()
                           couleur = dialogue.enregistrer.BackColor
                       End Sub)
        Assert.StartsWith("Erreur lors de l'initialisation du téléchargement: Aucun dossier de destination", Assert.Single(Messages))
        ' The destination box turns light red, as the opinion box does in the main window.
        Assert.Equal(Color.FromArgb(255, 102, 102), couleur)
        ' No request reached the server, so the refusal comes before any download starts.
        Assert.Null(serveur.Entetes)
    End Sub

    <Fact>
    Public Sub Un_fichier_absent_du_serveur_laisse_l_erreur_et_aucun_fichier()
        ' No file is registered, so the server answers 404.
        Dim rapport = ""
        DansLeDialogue(Sub(dialogue)
                           Telecharger(dialogue)
                           rapport = dialogue.Label3.Text
                       End Sub)
        Assert.Contains("Le téléchargement n'a pu se faire à cause d'erreures.", rapport)
        Assert.Contains("404", rapport)
        ' A failed download leaves no file behind.
        Assert.False(IO.File.Exists(destination))
    End Sub

    <Fact>
    Public Sub Annuler_pendant_l_envoi_arrete_le_telechargement()
        serveur.Fichiers("/telechargements/Pocket_pc.cab") = New Byte(4095) {}
        ' The slow server keeps the transfer open long enough to cancel it midway.
        serveur.Lent = True
        Dim rapport = ""
        DansLeDialogue(Sub(dialogue)
                           dialogue.enregistrer.Text = destination
                           dialogue.Button1.PerformClick()
                           Attendre(Function() dialogue.Label3.Text.Contains("% terminés"))
                           ' While a download runs, the same button is relabelled to cancel it.
                           Assert.Equal("Annuler le téléchargement", dialogue.Button1.Text)
                           dialogue.Button1.PerformClick()
                           Attendre(Function() dialogue.Label3.Text.StartsWith("Téléchargement"))
                           rapport = dialogue.Label3.Text
                       End Sub)
        Assert.Equal("Téléchargement annulé!", rapport)
    End Sub

    <Fact>
    Public Sub Le_test_de_connexion_dit_si_l_ordinateur_est_connecte()
        fenetre.TesterVotreConnexionInternetToolStripMenuItem.PerformClick()
        Connecte(False)
        fenetre.TesterVotreConnexionInternetToolStripMenuItem.PerformClick()
        ' The machine counts as connected until Connecte(False); the two results arrive in that
        ' order.
        Assert.Equal({"Test de la connexion internet: Votre ordinateur est connecté à Internet.",
                      "Test de la connexion internet: Votre ordinateur n'est pas connecté à Internet." & vbCrLf & "Vérifiez votre connexion internet."}, Messages)
    End Sub

    <Fact>
    Public Sub La_recherche_de_mise_a_jour_compare_la_version_du_serveur_a_celle_du_programme()
        ' The trailing CRLF checks that the handler trims before parsing; 3.9 is above 3.8.
        serveur.Fichiers("/version.txt") = Text.Encoding.ASCII.GetBytes("3.9" & vbCrLf)
        fenetre.RechercherLesMisesÀJourDisponiblesToolStripMenuItem.PerformClick()
        Assert.StartsWith("Mozilla/4.0 (compatible; MSIE 7.0; Windows NT 5.1;", serveur.Entetes("User-Agent"))
        Assert.StartsWith("image/gif, image/x-xbitmap,", serveur.Entetes("Accept"))
        ' An equal version must report the current one as the latest.
        serveur.Fichiers("/version.txt") = Text.Encoding.ASCII.GetBytes("3.8")
        fenetre.RechercherLesMisesÀJourDisponiblesToolStripMenuItem.PerformClick()
        ' With the server gone, the request fails and the handler shows its error.
        serveur.Dispose()
        fenetre.RechercherLesMisesÀJourDisponiblesToolStripMenuItem.PerformClick()
        Assert.Equal(3, Messages.Count)
        Assert.Equal("Recherche des mises à jour: Une nouvelle version (3.9) est disponible sur notre site web.", Messages(0))
        Assert.Equal("Recherche des mises à jour: Vous disposez de la dernière version.", Messages(1))
        Assert.StartsWith("Erreur lors de la recherche des mises à jour: Le serveur des mises à jour n'a pu être joint.", Messages(2))
    End Sub

    Public Overrides Sub Dispose()
        ' The server is stopped before the base cleanup runs.
        serveur.Dispose()
        MyBase.Dispose()
    End Sub
End Class
