Imports GalreVia

''' <summary>Alerter, aide and links: each opens its outside program, whose stand-in (stubs/) logs its command line.</summary>
Public Class AlerterTests
    Inherits Scenario

    ''' <summary>
    ''' The window is taken from the project's default forms, so every test in this class works on
    ''' the same instance.
    ''' </summary>
    Private ReadOnly fenetre As fenetre1 = Forms.fenetre1
    ''' <summary>
    ''' Each launched program appends its command line to this file in the scenario folder.
    ''' </summary>
    Private ReadOnly journal As String = IO.Path.Combine(Dossier, "programmes.log")

    Public Sub New()
        ' The window is shown first so that its controls exist and its handlers run when clicked.
        fenetre.Show()
    End Sub

    ''' <summary>Waits until the stand-ins have logged that many command lines, and returns them.</summary>
    Private Function Lignes(ByVal nombre As Integer) As String()
        ' The wait ends only once the file exists and holds at least that many lines, so a caller
        ' may index the newest line directly.
        Attendre(Function() IO.File.Exists(journal) AndAlso IO.File.ReadAllLines(journal).Length >= nombre)
        Return IO.File.ReadAllLines(journal)
    End Function

    <Fact>
    Public Sub Chaque_element_ouvre_son_programme_avec_son_argument()
        Dim site = "explorer.exe http://www.editeur.example/"
        Dim meteoconsult = "explorer.exe http://www.meteoconsult.fr"
        ' Escaped in UTF-8: the space becomes %20 and each é becomes %C3%A9.
        Dim alerte = "explorer.exe mailto:?subject=Alerte%20m%C3%A9t%C3%A9orologique"
        ' The subject is the product name and the version cut to two fields, 3.8.
        Dim bug = "explorer.exe mailto:bug@editeur.example?subject=Bug%20ZENRETIX%20Surveillance%20m%C3%A9t%C3%A9orologique%203%20Familiale%20Edition%203.8"
        Dim aide = "explorer.exe http://www.editeur.example/aide/"
        ' Keys are typed Object because menu items, toolbar buttons and pictures share no common
        ' click method.
        Dim attendus As New List(Of KeyValuePair(Of Object, String)) From {
            New KeyValuePair(Of Object, String)(fenetre.DepuisLaMessagerieParDéfautToolStripMenuItem, alerte),
            New KeyValuePair(Of Object, String)(fenetre.ToolStripButton2, alerte),
            New KeyValuePair(Of Object, String)(fenetre.DepuisHotmailToolStripMenuItem, "explorer.exe http://www.hotmail.com"),
            New KeyValuePair(Of Object, String)(fenetre.DepuisOutlookToolStripMenuItem, "outlook.exe /c ipm.note"),
            New KeyValuePair(Of Object, String)(fenetre.DepuisWindowsLiveMailToolStripMenuItem, "wlmail.exe"),
            New KeyValuePair(Of Object, String)(fenetre.EditerUnRapportToolStripMenuItem, "notepad.exe"),
            New KeyValuePair(Of Object, String)(fenetre.ToolStripButton3, "notepad.exe"),
            New KeyValuePair(Of Object, String)(fenetre.ReporterUnBugToolStripMenuItem1, bug),
            New KeyValuePair(Of Object, String)(fenetre.ToolStripButton5, bug),
            New KeyValuePair(Of Object, String)(fenetre.ConsulterLaideToolStripMenuItem, aide),
            New KeyValuePair(Of Object, String)(fenetre.ToolStripButton4, aide),
            New KeyValuePair(Of Object, String)(fenetre.ConsulterNotreSiteWebToolStripMenuItem, site),
            New KeyValuePair(Of Object, String)(fenetre.pubs_accueil, site),
            New KeyValuePair(Of Object, String)(fenetre.PictureBox24, site),
            New KeyValuePair(Of Object, String)(fenetre.PictureBox28, site),
            New KeyValuePair(Of Object, String)(fenetre.PictureBox23, meteoconsult),
            New KeyValuePair(Of Object, String)(fenetre.PictureBox6, meteoconsult)}
        ' Each click adds one line, so after click i the log has i + 1 lines and line i is the one
        ' just written.
        For i = 0 To attendus.Count - 1
            Dim element = attendus(i).Key
            ' ToolStripItem has PerformClick, called late bound on the Object here; pictures have
            ' none and go through Cliquer.
            If TypeOf element Is ToolStripItem Then element.PerformClick() Else Cliquer(element)
            ' TrimEnd drops trailing whitespace left after the command line.
            Assert.Equal(attendus(i).Value, Lignes(i + 1)(i).TrimEnd())
        Next
    End Sub

    <Fact>
    Public Sub L_avis_part_par_mail_avec_son_texte_et_l_adresse_echappes()
        ' The text holds a space, &, ? and a line break, each of which must be escaped to stay in
        ' the body.
        fenetre.avis.Text = "Très bien & utile? Oui" & vbCrLf & "Merci"
        fenetre.votreadressemail.Text = "moi@exemple.fr"
        fenetre.envoyer.PerformClick()
        Dim ligne = Lignes(1).Single()
        Assert.StartsWith("explorer.exe mailto:avis@editeur.example?subject=Avis%20sur%20ZENRETIX", ligne)
        ' 6 is the length of &body=, so corps is everything after it.
        Dim corps = ligne.Substring(ligne.IndexOf("&body=") + 6)
        Assert.DoesNotContain(" ", corps)
        ' An unescaped & in the body would start a new field of the mailto link.
        Assert.DoesNotContain("&", corps)
        ' Unescaping gives back the text, a blank line and De: with the address.
        Assert.Equal("Très bien & utile? Oui" & vbCrLf & "Merci" & vbCrLf & vbCrLf & "De: moi@exemple.fr", Uri.UnescapeDataString(corps))
        ' A valid opinion raises no message box.
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub Un_avis_vide_est_refuse_et_Retablir_vide_le_formulaire()
        fenetre.votreadressemail.Text = "moi@exemple.fr"
        fenetre.envoyer.PerformClick()
        ' Message texts read as title, colon, then the message.
        Assert.StartsWith("Erreur lors de l'envoi de votre avis: Aucun avis", Assert.Single(Messages))
        Assert.Equal(Color.FromArgb(255, 102, 102), fenetre.avis.BackColor)
        ' The pause gives any wrongly started program time to write before the log's absence is
        ' checked.
        Patienter(500)
        Assert.False(IO.File.Exists(journal))

        ' Rétablir must undo both the text and the red colour.
        fenetre.rétablir.PerformClick()
        Assert.Equal("", fenetre.avis.Text)
        Assert.Equal("", fenetre.votreadressemail.Text)
        Assert.Equal(SystemColors.Window, fenetre.avis.BackColor)
        Assert.Equal(SystemColors.Window, fenetre.votreadressemail.BackColor)
    End Sub
End Class
