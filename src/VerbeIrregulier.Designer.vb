<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VerbeIrregulier
    Inherits System.Windows.Forms.Form

    'La méthode substituée Dispose du formulaire pour nettoyer la liste des composants.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VerbeIrregulier))
        Me.FuturAnterieurContinu = New System.Windows.Forms.Button()
        Me.futurAnterieur = New System.Windows.Forms.Button()
        Me.PluperfectContinu = New System.Windows.Forms.Button()
        Me.FuturContinu = New System.Windows.Forms.Button()
        Me.futur = New System.Windows.Forms.Button()
        Me.pluperfect = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BtnConditionnel = New System.Windows.Forms.Button()
        Me.participe2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PresentPerfectContinu = New System.Windows.Forms.Button()
        Me.PreteritContinu = New System.Windows.Forms.Button()
        Me.PresentContinu = New System.Windows.Forms.Button()
        Me.presentPerfect = New System.Windows.Forms.Button()
        Me.preterit = New System.Windows.Forms.Button()
        Me.Conjugaison = New System.Windows.Forms.RichTextBox()
        Me.present = New System.Windows.Forms.Button()
        Me.participe1 = New System.Windows.Forms.Label()
        Me.infinitif = New System.Windows.Forms.Label()
        Me.traduction = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'FuturAnterieurContinu
        '
        Me.FuturAnterieurContinu.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FuturAnterieurContinu.Location = New System.Drawing.Point(582, 304)
        Me.FuturAnterieurContinu.Name = "FuturAnterieurContinu"
        Me.FuturAnterieurContinu.Size = New System.Drawing.Size(175, 30)
        Me.FuturAnterieurContinu.TabIndex = 165
        Me.FuturAnterieurContinu.Text = "Futur antérieur continu"
        Me.FuturAnterieurContinu.UseVisualStyleBackColor = True
        '
        'futurAnterieur
        '
        Me.futurAnterieur.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.futurAnterieur.Location = New System.Drawing.Point(456, 304)
        Me.futurAnterieur.Name = "futurAnterieur"
        Me.futurAnterieur.Size = New System.Drawing.Size(120, 30)
        Me.futurAnterieur.TabIndex = 164
        Me.futurAnterieur.Text = "Futur antérieur"
        Me.futurAnterieur.UseVisualStyleBackColor = True
        '
        'PluperfectContinu
        '
        Me.PluperfectContinu.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PluperfectContinu.Location = New System.Drawing.Point(582, 232)
        Me.PluperfectContinu.Name = "PluperfectContinu"
        Me.PluperfectContinu.Size = New System.Drawing.Size(175, 30)
        Me.PluperfectContinu.TabIndex = 163
        Me.PluperfectContinu.Text = "Pluperfect continu"
        Me.PluperfectContinu.UseVisualStyleBackColor = True
        '
        'FuturContinu
        '
        Me.FuturContinu.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FuturContinu.Location = New System.Drawing.Point(582, 268)
        Me.FuturContinu.Name = "FuturContinu"
        Me.FuturContinu.Size = New System.Drawing.Size(175, 30)
        Me.FuturContinu.TabIndex = 162
        Me.FuturContinu.Text = "Futur continu"
        Me.FuturContinu.UseVisualStyleBackColor = True
        '
        'futur
        '
        Me.futur.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.futur.Location = New System.Drawing.Point(456, 268)
        Me.futur.Name = "futur"
        Me.futur.Size = New System.Drawing.Size(120, 30)
        Me.futur.TabIndex = 161
        Me.futur.Text = "Futur"
        Me.futur.UseVisualStyleBackColor = True
        '
        'pluperfect
        '
        Me.pluperfect.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pluperfect.Location = New System.Drawing.Point(456, 232)
        Me.pluperfect.Name = "pluperfect"
        Me.pluperfect.Size = New System.Drawing.Size(120, 30)
        Me.pluperfect.TabIndex = 160
        Me.pluperfect.Text = "Pluperfect"
        Me.pluperfect.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label6.Location = New System.Drawing.Point(506, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(97, 25)
        Me.Label6.TabIndex = 158
        Me.Label6.Text = "Traduction"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FloralWhite
        Me.Button1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(521, 343)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(157, 37)
        Me.Button1.TabIndex = 157
        Me.Button1.Text = "Fermer le verbe"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(457, 91)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(300, 30)
        Me.Label4.TabIndex = 156
        Me.Label4.Text = "Indicatif"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnConditionnel
        '
        Me.BtnConditionnel.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnConditionnel.ForeColor = System.Drawing.Color.Green
        Me.BtnConditionnel.Location = New System.Drawing.Point(14, 343)
        Me.BtnConditionnel.Name = "BtnConditionnel"
        Me.BtnConditionnel.Size = New System.Drawing.Size(390, 36)
        Me.BtnConditionnel.TabIndex = 155
        Me.BtnConditionnel.Text = "Conditionnel"
        Me.BtnConditionnel.UseVisualStyleBackColor = True
        '
        'participe2
        '
        Me.participe2.AutoSize = True
        Me.participe2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.participe2.Location = New System.Drawing.Point(326, 41)
        Me.participe2.Name = "participe2"
        Me.participe2.Size = New System.Drawing.Size(140, 22)
        Me.participe2.TabIndex = 154
        Me.participe2.Text = "ccccccccccccc"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label3.Location = New System.Drawing.Point(326, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(134, 25)
        Me.Label3.TabIndex = 153
        Me.Label3.Text = "Participe passé"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label2.Location = New System.Drawing.Point(164, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(146, 25)
        Me.Label2.TabIndex = 152
        Me.Label2.Text = "Participe présent"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label1.Location = New System.Drawing.Point(10, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 24)
        Me.Label1.TabIndex = 151
        Me.Label1.Text = "Verbe"
        '
        'PresentPerfectContinu
        '
        Me.PresentPerfectContinu.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PresentPerfectContinu.Location = New System.Drawing.Point(582, 196)
        Me.PresentPerfectContinu.Name = "PresentPerfectContinu"
        Me.PresentPerfectContinu.Size = New System.Drawing.Size(175, 30)
        Me.PresentPerfectContinu.TabIndex = 150
        Me.PresentPerfectContinu.Text = "Present perfect continu"
        Me.PresentPerfectContinu.UseVisualStyleBackColor = True
        '
        'PreteritContinu
        '
        Me.PreteritContinu.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreteritContinu.Location = New System.Drawing.Point(582, 160)
        Me.PreteritContinu.Name = "PreteritContinu"
        Me.PreteritContinu.Size = New System.Drawing.Size(175, 30)
        Me.PreteritContinu.TabIndex = 149
        Me.PreteritContinu.Text = "Prétérit continu"
        Me.PreteritContinu.UseVisualStyleBackColor = True
        '
        'PresentContinu
        '
        Me.PresentContinu.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PresentContinu.Location = New System.Drawing.Point(582, 124)
        Me.PresentContinu.Name = "PresentContinu"
        Me.PresentContinu.Size = New System.Drawing.Size(175, 30)
        Me.PresentContinu.TabIndex = 148
        Me.PresentContinu.Text = "Présent continu"
        Me.PresentContinu.UseVisualStyleBackColor = True
        '
        'presentPerfect
        '
        Me.presentPerfect.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.presentPerfect.Location = New System.Drawing.Point(456, 196)
        Me.presentPerfect.Name = "presentPerfect"
        Me.presentPerfect.Size = New System.Drawing.Size(120, 30)
        Me.presentPerfect.TabIndex = 146
        Me.presentPerfect.Text = "Present P"
        Me.presentPerfect.UseVisualStyleBackColor = True
        '
        'preterit
        '
        Me.preterit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.preterit.Location = New System.Drawing.Point(456, 160)
        Me.preterit.Name = "preterit"
        Me.preterit.Size = New System.Drawing.Size(120, 30)
        Me.preterit.TabIndex = 145
        Me.preterit.Text = "Prétérit"
        Me.preterit.UseVisualStyleBackColor = True
        '
        'Conjugaison
        '
        Me.Conjugaison.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Conjugaison.Location = New System.Drawing.Point(3, 90)
        Me.Conjugaison.Name = "Conjugaison"
        Me.Conjugaison.Size = New System.Drawing.Size(450, 220)
        Me.Conjugaison.TabIndex = 144
        Me.Conjugaison.Text = ""
        '
        'present
        '
        Me.present.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.present.Location = New System.Drawing.Point(457, 124)
        Me.present.Name = "present"
        Me.present.Size = New System.Drawing.Size(120, 30)
        Me.present.TabIndex = 143
        Me.present.Text = "Présent"
        Me.present.UseVisualStyleBackColor = True
        '
        'participe1
        '
        Me.participe1.AutoSize = True
        Me.participe1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.participe1.Location = New System.Drawing.Point(164, 41)
        Me.participe1.Name = "participe1"
        Me.participe1.Size = New System.Drawing.Size(164, 22)
        Me.participe1.TabIndex = 142
        Me.participe1.Text = "bbbbbbbbbbbbbb"
        '
        'infinitif
        '
        Me.infinitif.AutoSize = True
        Me.infinitif.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.infinitif.Location = New System.Drawing.Point(10, 41)
        Me.infinitif.Name = "infinitif"
        Me.infinitif.Size = New System.Drawing.Size(130, 22)
        Me.infinitif.TabIndex = 141
        Me.infinitif.Text = "aaaaaaaaaaaa"
        '
        'traduction
        '
        Me.traduction.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.traduction.Location = New System.Drawing.Point(486, 37)
        Me.traduction.Multiline = True
        Me.traduction.Name = "traduction"
        Me.traduction.Size = New System.Drawing.Size(271, 50)
        Me.traduction.TabIndex = 166
        '
        'VerbeIrregulier
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(765, 391)
        Me.Controls.Add(Me.traduction)
        Me.Controls.Add(Me.FuturAnterieurContinu)
        Me.Controls.Add(Me.futurAnterieur)
        Me.Controls.Add(Me.PluperfectContinu)
        Me.Controls.Add(Me.FuturContinu)
        Me.Controls.Add(Me.futur)
        Me.Controls.Add(Me.pluperfect)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.BtnConditionnel)
        Me.Controls.Add(Me.participe2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PresentPerfectContinu)
        Me.Controls.Add(Me.PreteritContinu)
        Me.Controls.Add(Me.PresentContinu)
        Me.Controls.Add(Me.presentPerfect)
        Me.Controls.Add(Me.preterit)
        Me.Controls.Add(Me.Conjugaison)
        Me.Controls.Add(Me.present)
        Me.Controls.Add(Me.participe1)
        Me.Controls.Add(Me.infinitif)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(5, 5)
        Me.Name = "VerbeIrregulier"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Verbes irréguliers"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents FuturAnterieurContinu As Button
    Friend WithEvents futurAnterieur As Button
    Friend WithEvents PluperfectContinu As Button
    Friend WithEvents FuturContinu As Button
    Friend WithEvents futur As Button
    Friend WithEvents pluperfect As Button
    Friend WithEvents Label6 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents BtnConditionnel As Button
    Friend WithEvents participe2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents PresentPerfectContinu As Button
    Friend WithEvents PreteritContinu As Button
    Friend WithEvents PresentContinu As Button
    Friend WithEvents presentPerfect As Button
    Friend WithEvents preterit As Button
    Friend WithEvents Conjugaison As RichTextBox
    Friend WithEvents present As Button
    Friend WithEvents participe1 As Label
    Friend WithEvents infinitif As Label
    Friend WithEvents traduction As TextBox
End Class
