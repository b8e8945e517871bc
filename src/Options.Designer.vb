<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Options
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Options))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.option_interval_timer = New System.Windows.Forms.GroupBox
        Me.notify = New System.Windows.Forms.CheckBox
        Me.minutes = New System.Windows.Forms.Label
        Me.automatique = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.musique = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.navigateurdefaut = New System.Windows.Forms.CheckBox
        Me.TableLayoutPanel1.SuspendLayout()
        Me.option_interval_timer.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(346, 294)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Annuler"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox1.Items.AddRange(New Object() {"1", "2", "5", "10", "15", "30", "60"})
        Me.ComboBox1.Location = New System.Drawing.Point(19, 38)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(57, 21)
        Me.ComboBox1.TabIndex = 1
        '
        'option_interval_timer
        '
        Me.option_interval_timer.Controls.Add(Me.notify)
        Me.option_interval_timer.Controls.Add(Me.minutes)
        Me.option_interval_timer.Controls.Add(Me.automatique)
        Me.option_interval_timer.Controls.Add(Me.ComboBox1)
        Me.option_interval_timer.Controls.Add(Me.Label5)
        Me.option_interval_timer.Location = New System.Drawing.Point(12, 134)
        Me.option_interval_timer.Name = "option_interval_timer"
        Me.option_interval_timer.Size = New System.Drawing.Size(477, 104)
        Me.option_interval_timer.TabIndex = 52
        Me.option_interval_timer.TabStop = False
        Me.option_interval_timer.Text = "Réactualisation automatique des données"
        '
        'notify
        '
        Me.notify.AutoSize = True
        Me.notify.Checked = True
        Me.notify.CheckState = System.Windows.Forms.CheckState.Checked
        Me.notify.Location = New System.Drawing.Point(19, 81)
        Me.notify.Name = "notify"
        Me.notify.Size = New System.Drawing.Size(287, 17)
        Me.notify.TabIndex = 56
        Me.notify.Text = "Emettre un son lorsqu'une réactualisation est effectuée."
        Me.notify.UseVisualStyleBackColor = True
        '
        'minutes
        '
        Me.minutes.AutoSize = True
        Me.minutes.Location = New System.Drawing.Point(82, 41)
        Me.minutes.Name = "minutes"
        Me.minutes.Size = New System.Drawing.Size(46, 13)
        Me.minutes.TabIndex = 55
        Me.minutes.Text = "minutes."
        '
        'automatique
        '
        Me.automatique.AutoSize = True
        Me.automatique.Checked = True
        Me.automatique.CheckState = System.Windows.Forms.CheckState.Checked
        Me.automatique.Location = New System.Drawing.Point(19, 65)
        Me.automatique.Name = "automatique"
        Me.automatique.Size = New System.Drawing.Size(277, 17)
        Me.automatique.TabIndex = 54
        Me.automatique.Text = "Autoriser la réactualisation automatique des données."
        Me.automatique.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(401, 13)
        Me.Label5.TabIndex = 53
        Me.Label5.Text = "Délais entre les réactualisations automatiques des données des cartes. (En minute" & _
            "s)"
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button1.Location = New System.Drawing.Point(12, 297)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(186, 23)
        Me.Button1.TabIndex = 53
        Me.Button1.Text = "Rétablir les paramétres d'origines"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(477, 67)
        Me.GroupBox1.TabIndex = 56
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Page d'accueil"
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ComboBox2.Items.AddRange(New Object() {"Accueil", "Bulletin de vigilance", "Prévisions de phénomènes dangereux", "Détection de cellules orageuses", "Radar impacts de foudre", "Animations radar impacts de foudre", "Image satellite fixe EUROPE", "Image satellite fixe FRANCE", "Images satellites animées FRANCE/EUROPE"})
        Me.ComboBox2.Location = New System.Drawing.Point(19, 38)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(229, 21)
        Me.ComboBox2.TabIndex = 1
        Me.ComboBox2.Text = "Sélectionner une page..."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(381, 13)
        Me.Label2.TabIndex = 53
        Me.Label2.Text = "Cette page est celle qui s'affichera en premier lors du démarrage du programme."
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.musique)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 85)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(477, 43)
        Me.GroupBox2.TabIndex = 56
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ouverture et fermeture du programme"
        '
        'musique
        '
        Me.musique.AutoSize = True
        Me.musique.Checked = True
        Me.musique.CheckState = System.Windows.Forms.CheckState.Checked
        Me.musique.Location = New System.Drawing.Point(19, 20)
        Me.musique.Name = "musique"
        Me.musique.Size = New System.Drawing.Size(287, 17)
        Me.musique.TabIndex = 54
        Me.musique.Text = "Emettre un son au démarrage et à l'arrêt du programme."
        Me.musique.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.navigateurdefaut)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 244)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(477, 43)
        Me.GroupBox3.TabIndex = 57
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Navigation sur internet depuis ZENRETIX Surveillance météorologique"
        '
        'navigateurdefaut
        '
        Me.navigateurdefaut.AutoSize = True
        Me.navigateurdefaut.Checked = True
        Me.navigateurdefaut.CheckState = System.Windows.Forms.CheckState.Checked
        Me.navigateurdefaut.Location = New System.Drawing.Point(19, 20)
        Me.navigateurdefaut.Name = "navigateurdefaut"
        Me.navigateurdefaut.Size = New System.Drawing.Size(441, 17)
        Me.navigateurdefaut.TabIndex = 54
        Me.navigateurdefaut.Text = "Utiliser le navigateur internet integré ZENRETIX SmartNavigator pour visiter des pages " & _
            "internet."
        Me.navigateurdefaut.UseVisualStyleBackColor = True
        '
        'Options
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(504, 335)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.option_interval_timer)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Options"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Options avancées"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.option_interval_timer.ResumeLayout(False)
        Me.option_interval_timer.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents option_interval_timer As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents automatique As System.Windows.Forms.CheckBox
    Friend WithEvents minutes As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents musique As System.Windows.Forms.CheckBox
    Friend WithEvents notify As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents navigateurdefaut As System.Windows.Forms.CheckBox

End Class
