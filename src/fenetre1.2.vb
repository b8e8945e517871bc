Partial Class fenetre1
    Inherits System.Windows.Forms.Form

    Private Sub ÀProposDeCeLogicielToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÀProposDeCeLogicielToolStripMenuItem1.Click
        AboutBox1.Show()
    End Sub

    'BARRE D'OUTILS DE L'APPLICATION
    Private Sub BarreDoutilsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BarreDoutilsToolStripMenuItem.Click
        ' Checked is Boolean but the setting is Integer, so True is stored as -1, not the default
        ' 1. Treat any nonzero value as visible.
        My.Settings.ToolStrip1_Visible = BarreDoutilsToolStripMenuItem.Checked
        ' Saved at once rather than only at shutdown, so the choice is kept at the next start.
        My.Settings.Save()
        ToolStrip1.Visible = My.Settings.ToolStrip1_Visible
    End Sub

    'AFFICHAGES BULLES ET GIF ANIMATIONS...
    Private Sub InformationsDaffichagesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InformationsDaffichagesToolStripMenuItem.Click
        ' Unlike the toolbar and clock, this choice is not written to My.Settings.
        PictureBox1.Visible = InformationsDaffichagesToolStripMenuItem.Checked
        PictureBox3.Visible = InformationsDaffichagesToolStripMenuItem.Checked
        PictureBox4.Visible = InformationsDaffichagesToolStripMenuItem.Checked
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
        miseajour_auto.Visible = False
        miseajour_manuel.Visible = False
        temps_actualisation.Stop()
    End Sub

    Private Sub OptionsAvancéesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsAvancéesToolStripMenuItem.Click
        Options.Show()
    End Sub

    ''' <summary>
    ''' Integer 1 converts to True. Setting Checked from code does not raise Click, so these lines
    ''' change only the check marks, not visibility or saved settings.
    ''' </summary>
    Private Sub RétablirLesParamétresUsineDeLapplicationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Options.ComboBox2.Text = "Accueil"
        Options.ComboBox1.Text = "15"
        Options.automatique.Checked = 1
        HorlogeToolStripMenuItem.Checked = 1
        BarreDoutilsToolStripMenuItem.Checked = 1
        InformationsDaffichagesToolStripMenuItem.Checked = 1
    End Sub
End Class
