Imports System.Reflection

''' <summary>
''' Base of the tests: drives the program's own forms on the test's thread, as a user would, answers
''' its message boxes, and leaves nothing behind (forms, timers, settings, environment) for the next test.
''' </summary>
Public MustInherit Class Scenario
    Implements IDisposable

    ''' <summary>Caption and text ("caption: text") of each message box, in order; each is closed as it opens.</summary>
    Protected ReadOnly Messages As New List(Of String)
    Protected ReadOnly Dossier As String = IO.Path.Combine(IO.Path.GetTempPath(), "galrevia-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly minuteries As New List(Of Timer)
    Private erreur As Exception

    Protected Sub New()
        IO.Directory.CreateDirectory(Dossier)
        GalreVia.My.Settings.Reset()
        Connecte(True)
        Son("son")
        Environment.SetEnvironmentVariable("GALREVIA_JOURNAL", IO.Path.Combine(Dossier, "programmes.log"))
        AddHandler Application.ThreadException, AddressOf Retenir
        Dim repondeur As New Timer With {.Interval = 100}
        minuteries.Add(repondeur)
        AddHandler repondeur.Tick, AddressOf Repondre
        repondeur.Start()
    End Sub

    Private Sub Retenir(ByVal sender As Object, ByVal e As Threading.ThreadExceptionEventArgs)
        If erreur Is Nothing Then erreur = e.Exception
    End Sub

    Private Sub Repondre(ByVal sender As Object, ByVal e As EventArgs)
        For Each boite In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
            Messages.Add(boite.Text & ": " & CStr(boite.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(boite)))
            boite.Close()
        Next
    End Sub

    ''' <summary>Points the wininet stand-in at a routing table with, or without, a default route.</summary>
    Protected Sub Connecte(ByVal oui As Boolean)
        Dim table = IO.Path.Combine(Dossier, "route")
        IO.File.WriteAllText(table, "Iface" & vbTab & "Destination" & vbLf & If(oui, "eth0" & vbTab & "00000000" & vbLf, ""))
        Environment.SetEnvironmentVariable("WININET_ROUTE_TABLE", table)
    End Sub

    ''' <summary>Clicks a control that has no PerformClick (a PictureBox), as the mouse would.</summary>
    Protected Shared Sub Cliquer(ByVal controle As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(controle, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Where the sound card stand-in writes what is played from now on.</summary>
    Protected Function Son(ByVal nom As String) As String
        Dim fichier = IO.Path.Combine(Dossier, nom & ".raw")
        Environment.SetEnvironmentVariable("GALREVIA_SON", fichier)
        Return fichier
    End Function

    ''' <summary>Runs the message loop for a while, so that what should not happen has had the time to.</summary>
    Protected Sub Patienter(ByVal millisecondes As Integer)
        Dim fin = Now.AddMilliseconds(millisecondes)
        Attendre(Function() Now > fin)
    End Sub

    ''' <summary>Runs the action once, at a tick of whichever message loop the thread is in, a modal one included.</summary>
    Protected Sub Pendant(ByVal action As Action, Optional ByVal delai As Integer = 200)
        Dim minuterie As New Timer With {.Interval = delai}
        minuteries.Add(minuterie)
        AddHandler minuterie.Tick, Sub()
                                       minuterie.Stop()
                                       Try
                                           action()
                                       Catch ex As Exception
                                           Retenir(Nothing, New Threading.ThreadExceptionEventArgs(ex))
                                       End Try
                                   End Sub
        minuterie.Start()
    End Sub

    ''' <summary>Runs the message loop until the condition holds; fails after 20 seconds.</summary>
    Protected Sub Attendre(ByVal condition As Func(Of Boolean))
        Dim limite = Now.AddSeconds(20)
        Do Until condition()
            If erreur IsNot Nothing Then Throw New Exception("Erreur pendant l'attente", erreur)
            If Now > limite Then Throw New TimeoutException("Condition jamais remplie")
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Starts the program as its start does (My.Application), plays the step on its message loop, and returns when the program ends.</summary>
    Protected Sub Lancer(ByVal etape As Action)
        Pendant(etape)
        Pendant(Sub()
                    Application.Exit()
                    Throw New TimeoutException("Le programme ne s'est pas terminé")
                End Sub, 30000)
        Dim programme As New GalreVia.My.MyApplication
        programme.Run(New String() {})
        Verifier()
    End Sub

    Private Sub Verifier()
        If erreur IsNot Nothing Then
            Dim ex = erreur
            erreur = Nothing
            Throw New Exception("Erreur dans le programme", ex)
        End If
    End Sub

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        For Each minuterie In minuteries
            minuterie.Dispose()
        Next
        For Each fenetre In Application.OpenForms.Cast(Of Form)().ToList()
            fenetre.Dispose()
        Next
        RemoveHandler Application.ThreadException, AddressOf Retenir
        For Each variable In {"WININET_ROUTE_TABLE", "GALREVIA_SON", "GALREVIA_JOURNAL"}
            Environment.SetEnvironmentVariable(variable, Nothing)
        Next
        GalreVia.My.Settings.Reset()
        IO.Directory.Delete(Dossier, True)
        Verifier()
    End Sub
End Class

Friend Module Programme
    ''' <summary>The program's default form instances (My.Forms) on this thread, the ones its own code opens.</summary>
    Friend ReadOnly Property Forms As GalreVia.My.MyProject.MyForms
        Get
            Return GalreVia.My.MyProject.Forms
        End Get
    End Property
End Module
