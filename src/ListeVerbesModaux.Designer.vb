<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ListeVerbesModaux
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ListeVerbesModaux))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Need = New System.Windows.Forms.Button()
        Me.InfoNeed = New System.Windows.Forms.Button()
        Me.Dare = New System.Windows.Forms.Button()
        Me.Had = New System.Windows.Forms.Button()
        Me.Ought = New System.Windows.Forms.Button()
        Me.Will = New System.Windows.Forms.Button()
        Me.Shall = New System.Windows.Forms.Button()
        Me.Must = New System.Windows.Forms.Button()
        Me.May = New System.Windows.Forms.Button()
        Me.Can = New System.Windows.Forms.Button()
        Me.Fermer = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Info
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.Had)
        Me.GroupBox1.Controls.Add(Me.Ought)
        Me.GroupBox1.Controls.Add(Me.Will)
        Me.GroupBox1.Controls.Add(Me.Shall)
        Me.GroupBox1.Controls.Add(Me.Must)
        Me.GroupBox1.Controls.Add(Me.May)
        Me.GroupBox1.Controls.Add(Me.Can)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(348, 413)
        Me.GroupBox1.TabIndex = 91
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Choisir un verbe"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.GroupBox2.Controls.Add(Me.Need)
        Me.GroupBox2.Controls.Add(Me.InfoNeed)
        Me.GroupBox2.Controls.Add(Me.Dare)
        Me.GroupBox2.Location = New System.Drawing.Point(153, 311)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(177, 89)
        Me.GroupBox2.TabIndex = 17
        Me.GroupBox2.TabStop = False
        '
        'Need
        '
        Me.Need.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Need.Location = New System.Drawing.Point(7, 11)
        Me.Need.Name = "Need"
        Me.Need.Size = New System.Drawing.Size(60, 69)
        Me.Need.TabIndex = 14
        Me.Need.Text = "Need"
        Me.Need.UseVisualStyleBackColor = True
        '
        'InfoNeed
        '
        Me.InfoNeed.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoNeed.Location = New System.Drawing.Point(139, 12)
        Me.InfoNeed.Name = "InfoNeed"
        Me.InfoNeed.Size = New System.Drawing.Size(32, 68)
        Me.InfoNeed.TabIndex = 15
        Me.InfoNeed.Text = "?"
        Me.InfoNeed.UseVisualStyleBackColor = True
        '
        'Dare
        '
        Me.Dare.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dare.Location = New System.Drawing.Point(73, 11)
        Me.Dare.Name = "Dare"
        Me.Dare.Size = New System.Drawing.Size(60, 69)
        Me.Dare.TabIndex = 16
        Me.Dare.Text = "Dare"
        Me.Dare.UseVisualStyleBackColor = True
        '
        'Had
        '
        Me.Had.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Had.Location = New System.Drawing.Point(17, 323)
        Me.Had.Name = "Had"
        Me.Had.Size = New System.Drawing.Size(121, 69)
        Me.Had.TabIndex = 12
        Me.Had.Text = "Had better"
        Me.Had.UseVisualStyleBackColor = True
        '
        'Ought
        '
        Me.Ought.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ought.Location = New System.Drawing.Point(153, 226)
        Me.Ought.Name = "Ought"
        Me.Ought.Size = New System.Drawing.Size(121, 69)
        Me.Ought.TabIndex = 10
        Me.Ought.Text = "Ought to"
        Me.Ought.UseVisualStyleBackColor = True
        '
        'Will
        '
        Me.Will.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Will.Location = New System.Drawing.Point(17, 226)
        Me.Will.Name = "Will"
        Me.Will.Size = New System.Drawing.Size(121, 69)
        Me.Will.TabIndex = 8
        Me.Will.Text = "Will - would"
        Me.Will.UseVisualStyleBackColor = True
        '
        'Shall
        '
        Me.Shall.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shall.Location = New System.Drawing.Point(153, 129)
        Me.Shall.Name = "Shall"
        Me.Shall.Size = New System.Drawing.Size(121, 69)
        Me.Shall.TabIndex = 6
        Me.Shall.Text = "Shall - should"
        Me.Shall.UseVisualStyleBackColor = True
        '
        'Must
        '
        Me.Must.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Must.Location = New System.Drawing.Point(17, 129)
        Me.Must.Name = "Must"
        Me.Must.Size = New System.Drawing.Size(121, 69)
        Me.Must.TabIndex = 4
        Me.Must.Text = "Must"
        Me.Must.UseVisualStyleBackColor = True
        '
        'May
        '
        Me.May.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.May.Location = New System.Drawing.Point(153, 32)
        Me.May.Name = "May"
        Me.May.Size = New System.Drawing.Size(121, 69)
        Me.May.TabIndex = 2
        Me.May.Text = "May - might"
        Me.May.UseVisualStyleBackColor = True
        '
        'Can
        '
        Me.Can.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Can.Location = New System.Drawing.Point(17, 32)
        Me.Can.Name = "Can"
        Me.Can.Size = New System.Drawing.Size(121, 69)
        Me.Can.TabIndex = 0
        Me.Can.Text = "Can - could"
        Me.Can.UseVisualStyleBackColor = True
        '
        'Fermer
        '
        Me.Fermer.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fermer.Location = New System.Drawing.Point(96, 431)
        Me.Fermer.Name = "Fermer"
        Me.Fermer.Size = New System.Drawing.Size(178, 32)
        Me.Fermer.TabIndex = 93
        Me.Fermer.Text = "Fermer"
        Me.Fermer.UseVisualStyleBackColor = True
        '
        'ListeVerbesModaux
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(369, 468)
        Me.Controls.Add(Me.Fermer)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ListeVerbesModaux"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Verbes modaux"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents InfoNeed As System.Windows.Forms.Button
    Friend WithEvents Need As System.Windows.Forms.Button
    Friend WithEvents Had As System.Windows.Forms.Button
    Friend WithEvents Ought As System.Windows.Forms.Button
    Friend WithEvents Will As System.Windows.Forms.Button
    Friend WithEvents Shall As System.Windows.Forms.Button
    Friend WithEvents Must As System.Windows.Forms.Button
    Friend WithEvents May As System.Windows.Forms.Button
    Friend WithEvents Can As System.Windows.Forms.Button
    Friend WithEvents Dare As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Fermer As System.Windows.Forms.Button
End Class
