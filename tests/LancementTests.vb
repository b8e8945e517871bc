''' <summary>The launcher (Form2) as the program starts it: connection check, start, quit, About box.</summary>
Public Class LancementTests
    Inherits Scenario

    <Fact>
    Public Sub Lancer_ouvre_la_fenetre_principale_ferme_le_lanceur_et_le_programme_continue()
        Dim lanceur As GalreVia.Form2 = Nothing
        Dim principaleOuverte = False
        Lancer(Sub()
                   lanceur = Forms.Form2
                   Assert.True(lanceur.Visible)
                   lanceur.startapplication.PerformClick()
                   ' Checked later, once the launcher's closing has gone through the message loop.
                   Pendant(Sub()
                               principaleOuverte = Forms.fenetre1.Visible
                               Forms.fenetre1.Close()
                           End Sub, 500)
               End Sub)
        ' Closing the launcher disposes it, as it was not shown modally.
        Assert.True(lanceur.IsDisposed)
        Assert.True(principaleOuverte)
        ' A normal start shows no message box.
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub Sans_connexion_le_lanceur_previent_et_Lancer_ferme_le_programme()
        ' Without a connection the launcher warns at start, and Lancer then ends the program.
        Connecte(False)
        Lancer(Sub()
                   Attendre(Function() Messages.Count = 1)
                   Assert.StartsWith("Erreur lors du lancement de l'application: Attention, vous n'êtes pas connecté", Messages(0))
                   Assert.True(Forms.Form2.Visible)
                   Forms.Form2.startapplication.PerformClick()
               End Sub)
        ' The second message announces the closing.
        Assert.Equal(2, Messages.Count)
        Assert.Contains("va se fermer!", Messages(1))
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Public Sub Quitter_ferme_le_programme()
        Lancer(Sub() Forms.Form2.Quitter.PerformClick())
        Assert.Empty(Application.OpenForms)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub A_propos_ouvre_la_boite_avec_la_version()
        Lancer(Sub()
                   Forms.Form2.about.PerformClick()
                   Dim boite = Forms.AboutBox1
                   Assert.True(boite.Visible)
                   ' ToString(2) keeps only the first two fields of the version.
                   Assert.Equal("Version: 3.8", boite.LabelVersion.Text)
                   boite.OKButton.PerformClick()
                   ' Close disposes a box shown with Show.
                   Assert.True(boite.IsDisposed)
                   Forms.Form2.Quitter.PerformClick()
               End Sub)
    End Sub
End Class
