<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Préférences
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Préférences))
        Me.Label4 = New System.Windows.Forms.Label()
        Me.KryptonGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.ChargerPageDémarrage = New System.Windows.Forms.CheckBox()
        Me.MémoriserTailleFenêtre = New System.Windows.Forms.CheckBox()
        Me.MémoriserPositionFenêtre = New System.Windows.Forms.CheckBox()
        Me.KryptonGroup2 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CouleurFondEditeur = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CouleurFondTexteEditeur = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.CouleurTexteEditeur = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Valider = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Annuler = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup1.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup1.Panel.SuspendLayout()
        Me.KryptonGroup1.SuspendLayout()
        CType(Me.KryptonGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup2.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup2.Panel.SuspendLayout()
        Me.KryptonGroup2.SuspendLayout()
        CType(Me.CouleurFondEditeur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CouleurFondTexteEditeur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CouleurTexteEditeur, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(117, 135)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(97, 13)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Couleur par defaut:"
        '
        'KryptonGroup1
        '
        Me.KryptonGroup1.Location = New System.Drawing.Point(12, 27)
        Me.KryptonGroup1.Name = "KryptonGroup1"
        '
        'KryptonGroup1.Panel
        '
        Me.KryptonGroup1.Panel.Controls.Add(Me.ChargerPageDémarrage)
        Me.KryptonGroup1.Panel.Controls.Add(Me.MémoriserTailleFenêtre)
        Me.KryptonGroup1.Panel.Controls.Add(Me.MémoriserPositionFenêtre)
        Me.KryptonGroup1.Size = New System.Drawing.Size(309, 93)
        Me.KryptonGroup1.TabIndex = 21
        '
        'ChargerPageDémarrage
        '
        Me.ChargerPageDémarrage.AutoSize = True
        Me.ChargerPageDémarrage.BackColor = System.Drawing.Color.Transparent
        Me.ChargerPageDémarrage.Checked = True
        Me.ChargerPageDémarrage.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChargerPageDémarrage.Location = New System.Drawing.Point(11, 11)
        Me.ChargerPageDémarrage.Margin = New System.Windows.Forms.Padding(0)
        Me.ChargerPageDémarrage.Name = "ChargerPageDémarrage"
        Me.ChargerPageDémarrage.Size = New System.Drawing.Size(292, 17)
        Me.ChargerPageDémarrage.TabIndex = 16
        Me.ChargerPageDémarrage.Text = "Charger la page de démarrage à l'ouverture de la fenêtre"
        Me.ChargerPageDémarrage.UseVisualStyleBackColor = False
        '
        'MémoriserTailleFenêtre
        '
        Me.MémoriserTailleFenêtre.AutoSize = True
        Me.MémoriserTailleFenêtre.BackColor = System.Drawing.Color.Transparent
        Me.MémoriserTailleFenêtre.Location = New System.Drawing.Point(11, 64)
        Me.MémoriserTailleFenêtre.Margin = New System.Windows.Forms.Padding(0)
        Me.MémoriserTailleFenêtre.Name = "MémoriserTailleFenêtre"
        Me.MémoriserTailleFenêtre.Size = New System.Drawing.Size(241, 17)
        Me.MémoriserTailleFenêtre.TabIndex = 15
        Me.MémoriserTailleFenêtre.Text = "Mémoriser la taille de la fenêtre à sa fermeture"
        Me.MémoriserTailleFenêtre.UseVisualStyleBackColor = False
        '
        'MémoriserPositionFenêtre
        '
        Me.MémoriserPositionFenêtre.AutoSize = True
        Me.MémoriserPositionFenêtre.BackColor = System.Drawing.Color.Transparent
        Me.MémoriserPositionFenêtre.Location = New System.Drawing.Point(11, 46)
        Me.MémoriserPositionFenêtre.Margin = New System.Windows.Forms.Padding(1)
        Me.MémoriserPositionFenêtre.Name = "MémoriserPositionFenêtre"
        Me.MémoriserPositionFenêtre.Size = New System.Drawing.Size(256, 17)
        Me.MémoriserPositionFenêtre.TabIndex = 14
        Me.MémoriserPositionFenêtre.Text = "Mémoriser la position de la fenêtre à sa fermeture"
        Me.MémoriserPositionFenêtre.UseVisualStyleBackColor = False
        '
        'KryptonGroup2
        '
        Me.KryptonGroup2.Location = New System.Drawing.Point(12, 154)
        Me.KryptonGroup2.Name = "KryptonGroup2"
        '
        'KryptonGroup2.Panel
        '
        Me.KryptonGroup2.Panel.Controls.Add(Me.Label1)
        Me.KryptonGroup2.Panel.Controls.Add(Me.CouleurFondEditeur)
        Me.KryptonGroup2.Panel.Controls.Add(Me.Label2)
        Me.KryptonGroup2.Panel.Controls.Add(Me.Label3)
        Me.KryptonGroup2.Panel.Controls.Add(Me.CouleurFondTexteEditeur)
        Me.KryptonGroup2.Panel.Controls.Add(Me.CouleurTexteEditeur)
        Me.KryptonGroup2.Size = New System.Drawing.Size(309, 87)
        Me.KryptonGroup2.TabIndex = 22
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(49, 13)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 13)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Fond de l'éditeur:"
        '
        'CouleurFondEditeur
        '
        Me.CouleurFondEditeur.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CouleurFondEditeur.DropDownHeight = 182
        Me.CouleurFondEditeur.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CouleurFondEditeur.DropDownWidth = 121
        Me.CouleurFondEditeur.Items.AddRange(New Object() {"Noir", "Blanc", "Jaune Clair", "Jaune Foncé", "Rouge Clair", "Rouge Foncé", "Vert Clair", "Vert Foncé", "Bleu Clair", "Bleu Foncé", "Gris Clair", "Gris Foncé", "Magenta Clair", "Magenta Foncé", "Cyan Clair", "Cyan Foncé"})
        Me.CouleurFondEditeur.Location = New System.Drawing.Point(140, 9)
        Me.CouleurFondEditeur.Name = "CouleurFondEditeur"
        Me.CouleurFondEditeur.Size = New System.Drawing.Size(154, 21)
        Me.CouleurFondEditeur.TabIndex = 23
        Me.CouleurFondEditeur.Text = "Blanc"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(47, 35)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 13)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Texte de l'éditeur:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(8, 57)
        Me.Label3.Margin = New System.Windows.Forms.Padding(3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(129, 13)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Fond du texte de l'éditeur:"
        '
        'CouleurFondTexteEditeur
        '
        Me.CouleurFondTexteEditeur.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CouleurFondTexteEditeur.DropDownHeight = 182
        Me.CouleurFondTexteEditeur.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CouleurFondTexteEditeur.DropDownWidth = 121
        Me.CouleurFondTexteEditeur.Items.AddRange(New Object() {"Noir", "Blanc", "Jaune Clair", "Jaune Foncé", "Rouge Clair", "Rouge Foncé", "Vert Clair", "Vert Foncé", "Bleu Clair", "Bleu Foncé", "Gris Clair", "Gris Foncé", "Magenta Clair", "Magenta Foncé", "Cyan Clair", "Cyan Foncé"})
        Me.CouleurFondTexteEditeur.Location = New System.Drawing.Point(140, 53)
        Me.CouleurFondTexteEditeur.Name = "CouleurFondTexteEditeur"
        Me.CouleurFondTexteEditeur.Size = New System.Drawing.Size(154, 21)
        Me.CouleurFondTexteEditeur.TabIndex = 25
        Me.CouleurFondTexteEditeur.Text = "Blanc"
        '
        'CouleurTexteEditeur
        '
        Me.CouleurTexteEditeur.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CouleurTexteEditeur.DropDownHeight = 182
        Me.CouleurTexteEditeur.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CouleurTexteEditeur.DropDownWidth = 121
        Me.CouleurTexteEditeur.Items.AddRange(New Object() {"Noir", "Blanc", "Jaune Clair", "Jaune Foncé", "Rouge Clair", "Rouge Foncé", "Vert Clair", "Vert Foncé", "Bleu Clair", "Bleu Foncé", "Gris Clair", "Gris Foncé", "Magenta Clair", "Magenta Foncé", "Cyan Clair", "Cyan Foncé"})
        Me.CouleurTexteEditeur.Location = New System.Drawing.Point(140, 31)
        Me.CouleurTexteEditeur.Name = "CouleurTexteEditeur"
        Me.CouleurTexteEditeur.Size = New System.Drawing.Size(154, 21)
        Me.CouleurTexteEditeur.TabIndex = 24
        Me.CouleurTexteEditeur.Text = "Noir"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(117, 8)
        Me.Label5.Margin = New System.Windows.Forms.Padding(3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(95, 13)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Options générales:"
        '
        'Valider
        '
        Me.Valider.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Valider.Location = New System.Drawing.Point(64, 260)
        Me.Valider.Name = "Valider"
        Me.Valider.Size = New System.Drawing.Size(95, 42)
        Me.Valider.StatePressed.Content.Padding = New System.Windows.Forms.Padding(3, 3, -1, -1)
        Me.Valider.TabIndex = 24
        Me.Valider.Values.Image = CType(resources.GetObject("Valider.Values.Image"), System.Drawing.Image)
        Me.Valider.Values.Text = " Valider"
        '
        'Annuler
        '
        Me.Annuler.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Annuler.Location = New System.Drawing.Point(169, 260)
        Me.Annuler.Name = "Annuler"
        Me.Annuler.Size = New System.Drawing.Size(95, 42)
        Me.Annuler.StatePressed.Content.Padding = New System.Windows.Forms.Padding(3, 3, -1, -1)
        Me.Annuler.TabIndex = 25
        Me.Annuler.Values.Image = CType(resources.GetObject("Annuler.Values.Image"), System.Drawing.Image)
        Me.Annuler.Values.Text = "Annuler"
        '
        'Préférences
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(334, 316)
        Me.Controls.Add(Me.Annuler)
        Me.Controls.Add(Me.Valider)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.KryptonGroup2)
        Me.Controls.Add(Me.KryptonGroup1)
        Me.Controls.Add(Me.Label4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Préférences"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Préférences"
        CType(Me.KryptonGroup1.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup1.Panel.ResumeLayout(False)
        Me.KryptonGroup1.Panel.PerformLayout()
        CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup1.ResumeLayout(False)
        CType(Me.KryptonGroup2.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup2.Panel.ResumeLayout(False)
        Me.KryptonGroup2.Panel.PerformLayout()
        CType(Me.KryptonGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup2.ResumeLayout(False)
        CType(Me.CouleurFondEditeur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CouleurFondTexteEditeur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CouleurTexteEditeur, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents KryptonGroup1 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents ChargerPageDémarrage As System.Windows.Forms.CheckBox
    Friend WithEvents MémoriserTailleFenêtre As System.Windows.Forms.CheckBox
    Friend WithEvents MémoriserPositionFenêtre As System.Windows.Forms.CheckBox
    Friend WithEvents KryptonGroup2 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CouleurFondEditeur As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CouleurFondTexteEditeur As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents CouleurTexteEditeur As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Valider As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Annuler As ComponentFactory.Krypton.Toolkit.KryptonButton
End Class
