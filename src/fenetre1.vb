' Defines the designer-held part of a form built around a tab control with nine pages, holding
' labels, picture boxes, links, thirteen embedded web browsers and thirteen buttons, all as
' WithEvents fields so event handlers can attach through Handles clauses. The constructor creates
' every control, and the Dispose override releases the designer's component container before the
' base form's own cleanup. The class also declares a native call that asks the system whether an
' Internet connection is present, plus two constants holding HTTP request header values for web
' requests.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fenetre1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds every control through InitializeComponent; until it has run, each WithEvents field
    ''' below is Nothing, so no code may reach those fields before this call returns.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base form is disposed even if disposing the component
        ' container throws.
        Try
            ' When disposing is False, the call comes from the finalizer, so managed objects such
            ' as the container must not be touched. The Nothing check covers a form whose
            ' container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Dispose destroys the window handle and the child controls, so it has to run
            ' last, after the container is released.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, assigning a new control to one unhooks the
    ''' Handles handlers from the old control and hooks them to the new one.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents previsions As System.Windows.Forms.Label
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents version_produit As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Observations As System.Windows.Forms.Label
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser3 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser5 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser4 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser7 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser6 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser8 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser9 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser10 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser11 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser12 As System.Windows.Forms.WebBrowser
    Friend WithEvents actualisation2 As System.Windows.Forms.Button
    Friend WithEvents actualisation3 As System.Windows.Forms.Button
    Friend WithEvents actualisation1 As System.Windows.Forms.Button
    Friend WithEvents actualisation4 As System.Windows.Forms.Button
    Friend WithEvents actualisation5 As System.Windows.Forms.Button
    Friend WithEvents actualisation7 As System.Windows.Forms.Button
    Friend WithEvents actualisation6 As System.Windows.Forms.Button
    Friend WithEvents actualisation9 As System.Windows.Forms.Button
    Friend WithEvents actualisation8 As System.Windows.Forms.Button
    Friend WithEvents actualisation10 As System.Windows.Forms.Button
    Friend WithEvents actualisation11 As System.Windows.Forms.Button
    Friend WithEvents actualisation12 As System.Windows.Forms.Button
    Friend WithEvents actualisation13 As System.Windows.Forms.Button
    Friend WithEvents WebBrowser13 As System.Windows.Forms.WebBrowser
    Friend WithEvents texteweb4 As System.Windows.Forms.Label
    Friend WithEvents texteweb5 As System.Windows.Forms.Label
    Friend WithEvents texteweb6 As System.Windows.Forms.Label
    Friend WithEvents texteweb7 As System.Windows.Forms.Label
    Friend WithEvents texteweb8 As System.Windows.Forms.Label
    Friend WithEvents texteweb9 As System.Windows.Forms.Label
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Apropos_preambule As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Apropos_contenu As System.Windows.Forms.Label
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents infos_produit As System.Windows.Forms.Label
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents infos_produit2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents about As System.Windows.Forms.Button
    Friend WithEvents Copyright As System.Windows.Forms.Label
    Friend WithEvents miseajour_auto As System.Windows.Forms.PictureBox
    Friend WithEvents miseajour_manuel As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel

#Region "Voir si on est connecté à Internet ou pas..."
    ''' <summary>
    ''' InternetGetConnectedState returns nonzero when a connection is reported and zero otherwise.
    ''' lpdwFlags is passed ByRef because the native function writes the connection-type flags into
    ''' it, and dwReserved has to be 0.
    ''' </summary>
    Private Declare Function InternetGetConnectedState Lib "wininet.dll" (ByRef lpdwFlags As Integer, ByVal dwReserved As Integer) As Integer
#End Region
    ''' <summary>
    ''' User-Agent header value that makes requests present themselves as a desktop browser. It is a
    ''' constant, so the value is fixed at compile time for every request that uses it.
    ''' </summary>
    Const USER_AGENT As String = "Mozilla/4.0 (compatible; MSIE 7.0; Windows NT 5.1; InfoPath.2; .NET CLR 2.0.50727; .NET CLR 3.0.04506.648; .NET CLR 3.5.21022; .NET CLR 3.0.4506.2152; .NET CLR 3.5.30729)"
    Const ACCEPT As String = "image/gif, image/x-xbitmap, image/jpeg, image/pjpeg, application/x-shockwave-flash, application/vnd.ms-excel, application/vnd.ms-powerpoint, application/msword, application/x-ms-application, application/x-ms-xbap, application/vnd.ms-xpsdocument, application/xaml+xml, application/x-silverlight, */*"
End Class
