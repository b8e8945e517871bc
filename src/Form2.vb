''' <summary>
''' Startup window that asks wininet's InternetGetConnectedState whether a connection exists, first
''' when it loads and again when the start button is clicked. Loading only warns, so the form opens
''' either way. Starting repeats the check: with no connection it exits the whole application,
''' otherwise it shows fenetre1 and closes itself. Other buttons quit or show AboutBox1.
''' </summary>
Public Class Form2

    ''' <summary>
    ''' Returns zero when no connection is detected; the reserved argument is passed as 0 at both
    ''' call sites.
    ''' </summary>
    Private Declare Function InternetGetConnectedState Lib "wininet.dll" (ByRef lpdwFlags As Integer, ByVal dwReserved As Integer) As Integer

    Private Sub startapplication_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles startapplication.Click
        info_chargement.Text = "Chargement en cours" & vbCrLf & "Patientez..."
        'Contrôle internet avant d'essayer un chargement de l'application
        Dim internet_access As Integer = 0 'Contrôle internet
        ' Only the return value decides; the flags written into internet_access are never read.
        If (InternetGetConnectedState(internet_access, 0) = 0) Then
            MsgBox("Vous n'êtes pas connecté à Internet." & vbCrLf & "Vérifiez votre connexion internet, puis relancer l'application." & vbCrLf & vbCrLf & "ZENRETIX Surveillance météorologique 3 va se fermer!", vbCritical, "Erreur lors du lancement de l'application")
            Application.Exit()
        Else
            fenetre1.Show()
            Me.Close()
        End If
    End Sub

    Private Sub Quitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Quitter.Click
        Application.Exit()
    End Sub

    Private Sub about_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles about.Click
        AboutBox1.Show()
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim internet_access As Integer = 0 'Contrôle internet
        ' Both branches call Me.Show, so a missing connection only produces a warning here and
        ' startapplication_Click checks again.
        If (InternetGetConnectedState(internet_access, 0) = 0) Then
            MsgBox("Attention, vous n'êtes pas connecté à internet." & vbCrLf & "Veuillez vous connecter avant de lancer l'application.", vbCritical, "Erreur lors du lancement de l'application")
            Me.Show()
        Else
            Me.Show()
        End If
    End Sub
End Class
