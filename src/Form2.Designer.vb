<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form invalide le Dispose pour nettoyer la liste des composants.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.startapplication = New System.Windows.Forms.Button
        Me.about = New System.Windows.Forms.Button
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Quitter = New System.Windows.Forms.Button
        Me.info_chargement = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(425, 224)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'startapplication
        '
        Me.startapplication.Location = New System.Drawing.Point(12, 232)
        Me.startapplication.Name = "startapplication"
        Me.startapplication.Size = New System.Drawing.Size(115, 23)
        Me.startapplication.TabIndex = 1
        Me.startapplication.Text = "Lancer le programme"
        Me.startapplication.UseVisualStyleBackColor = True
        '
        'about
        '
        Me.about.Location = New System.Drawing.Point(177, 232)
        Me.about.Name = "about"
        Me.about.Size = New System.Drawing.Size(115, 23)
        Me.about.TabIndex = 2
        Me.about.Text = "À propos de..."
        Me.about.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(142, 235)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(18, 21)
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        '
        'Quitter
        '
        Me.Quitter.Image = CType(resources.GetObject("Quitter.Image"), System.Drawing.Image)
        Me.Quitter.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Quitter.Location = New System.Drawing.Point(298, 232)
        Me.Quitter.Name = "Quitter"
        Me.Quitter.Size = New System.Drawing.Size(115, 23)
        Me.Quitter.TabIndex = 3
        Me.Quitter.Text = "Quitter"
        Me.Quitter.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Quitter.UseVisualStyleBackColor = True
        '
        'info_chargement
        '
        Me.info_chargement.AutoSize = True
        Me.info_chargement.Location = New System.Drawing.Point(158, 121)
        Me.info_chargement.Name = "info_chargement"
        Me.info_chargement.Size = New System.Drawing.Size(0, 13)
        Me.info_chargement.TabIndex = 5
        Me.info_chargement.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(425, 265)
        Me.ControlBox = False
        Me.Controls.Add(Me.info_chargement)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Quitter)
        Me.Controls.Add(Me.about)
        Me.Controls.Add(Me.startapplication)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form2"
        Me.Opacity = 0.95
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZENRETIX Surveillance météorologique 3 Familiale Edition"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents startapplication As System.Windows.Forms.Button
    Friend WithEvents about As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Quitter As System.Windows.Forms.Button
    Friend WithEvents info_chargement As System.Windows.Forms.Label

End Class
