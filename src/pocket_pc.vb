' Lets the user pick a save path, then downloads a file from a URL in the application settings to
' that path asynchronously with a WebClient. The progress event only stores its latest arguments,
' and a timer copies them into the progress bar and label and enables or disables controls
' according to IsBusy. The start button also cancels a running download. The completion handler
' closes the form on success and deletes the partial file on error.
Imports System.Net
Public Class Pocket_pc
    Private WithEvents Client As New WebClient
    ''' <summary>
    ''' Latest progress snapshot, written by the progress event and read by Timer1_Tick, so the
    ''' display refreshes at the timer's pace rather than on every event.
    ''' </summary>
    Private Progress As DownloadProgressChangedEventArgs

    Private Sub Parcourir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Parcourir.Click
        SaveFileDialog1.FileName = "ZENRETIX_Surveillance_météo_pocket_pc.cab"
        If SaveFileDialog1.ShowDialog = DialogResult.OK Then
            enregistrer.Text = SaveFileDialog1.FileName
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' An empty path stops the start and tints the field red to show the user where the input
        ' is missing.
        If enregistrer.Text = "" Then
            MsgBox("Aucun dossier de destination n'a été spécifié pour le téléchargement du fichier d'installation." & vbCrLf & "Le processus de téléchargement va s'interrompre.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Erreur lors de l'initialisation du téléchargement")
            enregistrer.BackColor = Color.FromArgb(255, 102, 102)
            Return
        End If
        ' While a download runs, this button acts as cancel; the result arrives later through
        ' DownloadFileCompleted with e.Cancelled set.
        If Client.IsBusy Then
            Label3.Text = "Annulation en cours..."
            Client.CancelAsync()
            Return
        End If
        MsgBox("Vous êtes sur le point de télécharger ZENRETIX Surveillance météorologique pour Pocket PC" & vbCrLf & "L'Active'Sync 4.5 de Windows XP ou le gestionnaire d'appareil mobile de Windows Vista seront nécessaires pour envoyer le programme sur votre Pocket PC. L'installation de ZENRETIX Surveillance météorologique mobile ne pourra être exécutée depuis le PC.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Avertissement avant le téléchargement")
        ProgressBar1.Value = 0
        Label3.Text = "Démarrage du téléchargement..."
        Client.DownloadFileAsync(New System.Uri(My.Settings.url_pocket_pc), enregistrer.Text)
    End Sub

    Private Sub Client_DownloadFileCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles Client.DownloadFileCompleted
        ProgressBar1.Value = 100
        ' A cancelled download takes priority over the error text; otherwise the message depends
        ' on whether e.Error is set.
        Label3.Text = If(e.Cancelled, "Téléchargement annulé!", "Téléchargement terminé!" + vbCrLf + If(e.Error Is Nothing, "Vous pouvez à présent fermer la boîte de dialogue.", "Le téléchargement n'a pu se faire à cause d'erreures." + e.Error.GetType().ToString() + " was thrown.  " + e.Error.Message))
        If e.Error Is Nothing Then
            MsgBox("Téléchargement terminé!" & vbCrLf & "RAPPEL: L'Active'Sync 4.5 de Windows XP ou le gestionnaire d'appareil mobile de Windows Vista seront nécessaires pour envoyer le programme sur votre Pocket PC. L'installation de ZENRETIX Surveillance météorologique mobile ne pourra être exécutée depuis le PC.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Téléchargement terminé!")
            Me.Close()
        Else
            ' On error, any partly written file at the chosen path is removed so an incomplete
            ' file is not left behind.
            If My.Computer.FileSystem.FileExists(enregistrer.Text) Then
                My.Computer.FileSystem.DeleteFile(enregistrer.Text)
            End If
        End If
    End Sub

    Private Sub Client_DownloadProgressChanged(ByVal sender As Object, ByVal e As System.Net.DownloadProgressChangedEventArgs) Handles Client.DownloadProgressChanged
        Progress = e
    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Progress is not cleared between downloads, so the IsBusy check keeps an old snapshot
        ' from being shown after a download ends.
        If Not Progress Is Nothing AndAlso Client.IsBusy Then
            ProgressBar1.Value = Progress.ProgressPercentage
            ' TotalBytesToReceive is -1 when the total size is not known, which is shown as
            ' "inconnu" instead of a formatted size.
            Label3.Text = CType(Progress.ProgressPercentage, String) + "% terminés (" + FormatFileSize(Progress.BytesReceived, 1) + " reçus de " + If(Progress.TotalBytesToReceive = -1, "inconnu", FormatFileSize(Progress.TotalBytesToReceive, 1)) + ")"
        End If
        ' Recomputed on every tick, so the button caption and the locked path and browse controls
        ' follow the download state.
        Button1.Text = If(Client.IsBusy, "Annuler le téléchargement", "Commencer le téléchargement")
        enregistrer.ReadOnly = Client.IsBusy
        Parcourir.Enabled = Not Client.IsBusy
        Terminer_Button.Enabled = Not Client.IsBusy
        enregistrer.Enabled = Not Client.IsBusy
    End Sub

    Private Function FormatFileSize(ByVal FileBytes As Long, Optional ByVal DecimalDigits As Integer = 1) As String
        Dim Suffix() As String = {"bytes", "Ko", "Mo", "Go", "TB", "PB", "EB", "ZB", "YB"}
        ' The magnitude is the floor of the base-1024 logarithm; for example, 1536 bytes gives log
        ' 1.058, magnitude 1, and 1536/1024 = 1.5, shown as "1.5 Ko". Zero or negative sizes use
        ' magnitude 0.
        Dim nMagnitude As Integer = If(FileBytes > 0, CInt(Math.Floor(Math.Log(FileBytes, 1024))), 0)
        Dim ScaledFileSize As String = Format(FileBytes / (1024 ^ nMagnitude), "#." & StrDup(Math.Max(DecimalDigits, 0), "0"))
        Return ScaledFileSize & " " & Suffix(nMagnitude)
    End Function
    Private Sub Annuler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Annuler.Click
        ' Any running download is cancelled before the form closes.
        If Client.IsBusy Then Client.CancelAsync()
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Pocket_pc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
