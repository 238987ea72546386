<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ListeVerbesIrreguliers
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ListeVerbesIrreguliers))
        Me.ListeVerbesLM = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ListeVerbesFGHIJ = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ListeVerbesE = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ListeVerbesP = New System.Windows.Forms.ComboBox()
        Me.ListeVerbesIJ = New System.Windows.Forms.ComboBox()
        Me.ListeVerbesD = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ListeVerbesR = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ListeVerbesNO = New System.Windows.Forms.ComboBox()
        Me.ListeVerbesS = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ListeVerbesC = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ListeVerbesT = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ListeVerbesV = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ListeVerbesA = New System.Windows.Forms.ComboBox()
        Me.ListeVerbesB = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Fermer = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ListeVerbesLM
        '
        Me.ListeVerbesLM.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ListeVerbesLM.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ListeVerbesLM.BackColor = System.Drawing.SystemColors.Info
        Me.ListeVerbesLM.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListeVerbesLM.FormattingEnabled = True
        Me.ListeVerbesLM.Items.AddRange(New Object() {"lay > poser", "lead > mener - guider", "lean > s'incliner - se pencher", "lean* > s'incliner - se pencher", "leap > sauter - bondir", "leap* > sauter - bondir", "learn > apprendre", "leave > laisser - quitter - partir", "lend > prêter", "let > permettre - louer", "lie > s'allonger", "light > allumer", "light* > allumer", "lose > perdre"})
        Me.ListeVerbesLM.Location = New System.Drawing.Point(274, 237)
        Me.ListeVerbesLM.Name = "ListeVerbesLM"
        Me.ListeVerbesLM.Size = New System.Drawing.Size(244, 26)
        Me.ListeVerbesLM.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(376, 150)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(21, 19)
        Me.Label5.TabIndex = 71
        Me.Label5.Text = "G"
        '
        'ListeVerbesFGHIJ
        '
        Me.ListeVerbesFGHIJ.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ListeVerbesFGHIJ.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ListeVerbesFGHIJ.BackColor = System.Drawing.SystemColors.Info
        Me.ListeVerbesFGHIJ.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListeVerbesFGHIJ.FormattingEnabled = True
        Me.ListeVerbesFGHIJ.Items.AddRange(New Object() {"get > obtenir", "get* > obtenir", "give > donner", "go > aller", "grind > moudre - opprimer", "grow > grandir - pousser"})
        Me.ListeVerbesFGHIJ.Location = New System.Drawing.Point(274, 172)
        Me.ListeVerbesFGHIJ.Name = "ListeVerbesFGHIJ"
        Me.ListeVerbesFGHIJ.Size = New System.Drawing.Size(244, 26)
        Me.ListeVerbesFGHIJ.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(122, 150)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 19)
        Me.Label4.TabIndex = 70
        Me.Label4.Text = "E - F"
        '
        'ListeVerbesE
        '
        Me.ListeVerbesE.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ListeVerbesE.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ListeVerbesE.BackColor = System.Drawing.SystemColors.Info
        Me.ListeVerbesE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListeVerbesE.FormattingEnabled = True
        Me.ListeVerbesE.Items.AddRange(New Object() {"eat > manger", "fall > tomber", "feed > nourrir", "feel > se sentir - ressentir", "fight > se battre - combattre", "find > trouver", "flee > s'enfuir", "fling > lancer", "fly > voler", "forbid > interdire", "forecast > prévoir", "foresee > prévoir  - présentir", "forget > oublier", "forget* > oublier", "forgive > pardonner", "forsake > abandonner", "freeze > geler"})
        Me.ListeVerbesE.Location = New System.Drawing.Point(15, 172)
        Me.ListeVerbesE.Name = "ListeVerbesE"
        Me.ListeVerbesE.Size = New System.Drawing.Size(244, 26)
        Me.ListeVerbesE.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(378, 213)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(19, 19)
        Me.Label6.TabIndex = 72
        Me.Label6.Text = "L"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(378, 85)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(21, 19)
        Me.Label3.TabIndex = 69
        Me.Label3.Text = "D"
        '
        'ListeVerbesP
        '
        Me.ListeVerbesP.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ListeVerbesP.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ListeVerbesP.BackColor = System.Drawing.SystemColors.Info
        Me.ListeVerbesP.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListeVerbesP.FormattingEnabled = True
        Me.ListeVerbesP.Items.AddRange(New Object() {"partake > prendre part à", "pay > payer", "plead > supplier - plaider", "plead* > supplier - plaider", "preset > programmer", "prove > prouver", "put > mettre", "quit > quitter"})
        Me.ListeVerbesP.Location = New System.Drawing.Point(274, 302)
        Me.ListeVerbesP.Name = "ListeVerbesP"
        Me.ListeVerbesP.Size = New System.Drawing.Size(244, 26)
        Me.ListeVerbesP.TabIndex = 9
        '
        'ListeVerbesIJ
        '
        Me.ListeVerbesIJ.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ListeVerbesIJ.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ListeVerbesIJ.BackColor = System.Drawing.SystemColors.Info
        Me.ListeVerbesIJ.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListeVerbesIJ.FormattingEnabled = True
        Me.ListeVerbesIJ.Items.AddRange(New Object() {"hang > tenir - pendre", "hear > entendre", "hide > cacher", "hit > taper - appuyer", "hold > tenir", "hurt > blesser", "keep > garder", "kneel > s'agenouiller", "kneel* > s'agenouiller", "know > connaître - savoir"})
        Me.ListeVerbesIJ.Location = New System.Drawing.Point(15, 237)
        Me.ListeVerbesIJ.Name = "ListeVerbesIJ"
        Me.ListeVerbesIJ.Size = New System.Drawing.Size(244, 26)
        Me.ListeVerbesIJ.TabIndex = 6
        '
        'ListeVerbesD
        '
        Me.ListeVerbesD.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ListeVerbesD.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ListeVerbesD.BackColor = System.Drawing.SystemColors.Info
        Me.ListeVerbesD.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListeVerbesD.FormattingEnabled = True
        Me.ListeVerbesD.Items.AddRange(New Object() {"deal > distribuer", "dig > creuser", "dive > plonger", "do > faire", "draw > dessiner - tirer", "dream > rêver", "dream* > rêver", "drink > boire", "drive > conduire", "dwell > habiter", "dwell* > habiter"})
        Me.ListeVerbesD.Location = New System.Drawing.Point(274, 107)
        Me.ListeVerbesD.Name = "ListeVerbesD"
        Me.ListeVerbesD.Size = New System.Drawing.Size(244, 26)
        Me.ListeVerbesD.Sorted = True
        Me.ListeVerbesD.TabIndex = 3
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(108, 213)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(46, 19)
        Me.Label12.TabIndex = 83
        Me.Label12.Text = "H - K"
        '
        'ListeVerbesR
        '
        Me.ListeVerbesR.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ListeVerbesR.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ListeVerbesR.BackColor = System.Drawing.SystemColors.Info
        Me.ListeVerbesR.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListeVerbesR.FormattingEnabled = True
        Me.ListeVerbesR.Items.AddRange(New Object() {"read > lire", "relay > relayer", "rend > déchirer", "rid > débarrasser", "ring > sonner - téléphoner", "rise > lever", "run > courir"})
        Me.ListeVerbesR.Location = New System.Drawing.Point(17, 367)
        Me.ListeVerbesR.Name = "ListeVerbesR"
        Me.ListeVerbesR.Size = New System.Drawing.Size(242, 26)
        Me.ListeVerbesR.TabIndex = 10
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(122, 85)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(21, 19)
        Me.Label2.TabIndex = 68
        Me.Label2.Text = "C"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(378, 279)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(45, 19)
        Me.Label7.TabIndex = 73
        Me.Label7.Text = "P - Q"
        '
        'ListeVerbesNO
        '
        Me.ListeVerbesNO.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ListeVerbesNO.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ListeVerbesNO.BackColor = System.Drawing.SystemColors.Info
        Me.ListeVerbesNO.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListeVerbesNO.FormattingEnabled = True
        Me.ListeVerbesNO.Items.AddRange(New Object() {"make > fabriquer", "mean > signifier", "meet > rencontrer", "mow > tondre", "mow* > tondre", "offset > compenser", "overcome > surmonter"})
        Me.ListeVerbesNO.Location = New System.Drawing.Point(15, 302)
        Me.ListeVerbesNO.Name = "ListeVerbesNO"
        Me.ListeVerbesNO.Size = New System.Drawing.Size(244, 26)
        Me.ListeVerbesNO.TabIndex = 8
        '
        'ListeVerbesS
        '
        Me.ListeVerbesS.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ListeVerbesS.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ListeVerbesS.BackColor = System.Drawing.SystemColors.Info
        Me.ListeVerbesS.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListeVerbesS.FormattingEnabled = True
        Me.ListeVerbesS.Items.AddRange(New Object() {"saw > scier", "saw* > scier", "say > dire", "see > voir", "seek > chercher", "sell > vendre", "send > envoyer", "set > fixer", "shake > secouer", "shear > tondre (animal)", "shed > répandre - laisser tomber", "shine > briller", "shoe > chausser", "shoot > tirer - fusiller", "show > montrer", "shut > fermer", "sing > chanter", "sink > couler", "sink* > couler", "sit > s'asseoir", "slay > tuer", "sleep > dormir", "slide > glisser", "slit > fendre", "smell > sentir", "sow > semer", "sow* > semer", "speak > parler", "speed > aller vite", "spell > épeler - orthographier", "spend > dépenser - passer du temps", "spill > renverser", "spill* > renverser", "spin > tourner - faire tourner", "spit > cracher", "spit* > cracher", "split > fendre", "spoil > gâcher", "spread > répandre", "spring > surgir - jaillir - bondir", "stand > être debout", "steal > voler - dérober", "stick > coller", "sting > piquer", "stink > puer", "strew > éparpiller", "strew* > éparpiller", "strike > frapper", "strike* > frapper", "strive > s'efforcer", "swear > jurer", "sweat > suer", "sweat* > suer", "sweep > balayer", "swell > gonfler - enfler", "swell* > gonfler - enfler", "swim > nager", "swing > se balancer"})
        Me.ListeVerbesS.Location = New System.Drawing.Point(274, 367)
        Me.ListeVerbesS.Name = "ListeVerbesS"
        Me.ListeVerbesS.Size = New System.Drawing.Size(243, 26)
        Me.ListeVerbesS.TabIndex = 11
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(122, 345)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(21, 19)
        Me.Label8.TabIndex = 74
        Me.Label8.Text = "R"
        '
        'ListeVerbesC
        '
        Me.ListeVerbesC.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ListeVerbesC.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ListeVerbesC.BackColor = System.Drawing.SystemColors.Info
        Me.ListeVerbesC.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListeVerbesC.FormattingEnabled = True
        Me.ListeVerbesC.Items.AddRange(New Object() {"cast > jeter", "catch > attraper", "chide > gronder", "chide* > gronder", "choose > choisir", "cling > s'accrocher", "clothe > habiller ", "clothe* > habiller", "come > venir", "cost > coûter", "creep > ramper", "cut > couper"})
        Me.ListeVerbesC.Location = New System.Drawing.Point(15, 107)
        Me.ListeVerbesC.Name = "ListeVerbesC"
        Me.ListeVerbesC.Size = New System.Drawing.Size(244, 26)
        Me.ListeVerbesC.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(378, 345)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(20, 19)
        Me.Label9.TabIndex = 75
        Me.Label9.Text = "S"
        '
        'ListeVerbesT
        '
        Me.ListeVerbesT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ListeVerbesT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ListeVerbesT.BackColor = System.Drawing.SystemColors.Info
        Me.ListeVerbesT.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListeVerbesT.FormattingEnabled = True
        Me.ListeVerbesT.Items.AddRange(New Object() {"take > prendre", "teach > enseigner", "tear > déchirer", "tell > dire - raconter", "think > penser", "thrive > prospérer", "thrive* > prospérer", "throw > jeter", "thrust > enfoncer", "typeset > composer", "undergo > subir", "understand > comprendre"})
        Me.ListeVerbesT.Location = New System.Drawing.Point(17, 432)
        Me.ListeVerbesT.Name = "ListeVerbesT"
        Me.ListeVerbesT.Size = New System.Drawing.Size(244, 26)
        Me.ListeVerbesT.TabIndex = 12
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(108, 279)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(47, 19)
        Me.Label13.TabIndex = 85
        Me.Label13.Text = "M - O"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(122, 410)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(44, 19)
        Me.Label10.TabIndex = 76
        Me.Label10.Text = "T - U"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(378, 21)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(21, 19)
        Me.Label11.TabIndex = 81
        Me.Label11.Text = "B"
        '
        'ListeVerbesV
        '
        Me.ListeVerbesV.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ListeVerbesV.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ListeVerbesV.BackColor = System.Drawing.SystemColors.Info
        Me.ListeVerbesV.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListeVerbesV.FormattingEnabled = True
        Me.ListeVerbesV.Items.AddRange(New Object() {"wake > réveiller", "weep > pleurer", "wet > mouiller", "wet* > mouiller", "win > gagner", "wind > enrouler - remonter", "withdraw > se retirer", "wring > tordre", "write > écrire"})
        Me.ListeVerbesV.Location = New System.Drawing.Point(274, 432)
        Me.ListeVerbesV.Name = "ListeVerbesV"
        Me.ListeVerbesV.Size = New System.Drawing.Size(242, 26)
        Me.ListeVerbesV.Sorted = True
        Me.ListeVerbesV.TabIndex = 13
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(122, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 19)
        Me.Label1.TabIndex = 67
        Me.Label1.Text = "A"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(378, 410)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(28, 19)
        Me.Label14.TabIndex = 87
        Me.Label14.Text = " W"
        '
        'ListeVerbesA
        '
        Me.ListeVerbesA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ListeVerbesA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ListeVerbesA.BackColor = System.Drawing.SystemColors.Info
        Me.ListeVerbesA.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListeVerbesA.FormattingEnabled = True
        Me.ListeVerbesA.Items.AddRange(New Object() {"abide > respecter", "arise > survenir", "awake > se réveiller"})
        Me.ListeVerbesA.Location = New System.Drawing.Point(15, 42)
        Me.ListeVerbesA.Name = "ListeVerbesA"
        Me.ListeVerbesA.Size = New System.Drawing.Size(244, 26)
        Me.ListeVerbesA.Sorted = True
        Me.ListeVerbesA.TabIndex = 0
        '
        'ListeVerbesB
        '
        Me.ListeVerbesB.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ListeVerbesB.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ListeVerbesB.BackColor = System.Drawing.SystemColors.Info
        Me.ListeVerbesB.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListeVerbesB.FormattingEnabled = True
        Me.ListeVerbesB.Items.AddRange(New Object() {"bear > porter - naître", "bear* > porter - naître", "beat > battre", "become > devenir", "beget > engendrer", "beget* > engendrer", "begin > commencer", "bend > plier - se courber", "bet > parier", "bid > offrir", "bid* > offrir", "bind > lier - relier", "bite > mordre", "bleed > saigner", "blow > souffler - gonfler", "break > casser", "breed > élever (animaux)", "bring > apporter", "broadcast > diffuser - émettre", "build > construire", "burn > brûler", "burn* > brûler", "burst > éclater", "buy > acheter"})
        Me.ListeVerbesB.Location = New System.Drawing.Point(274, 42)
        Me.ListeVerbesB.Name = "ListeVerbesB"
        Me.ListeVerbesB.Size = New System.Drawing.Size(244, 26)
        Me.ListeVerbesB.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ListeVerbesB)
        Me.GroupBox1.Controls.Add(Me.ListeVerbesA)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ListeVerbesV)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.ListeVerbesT)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.ListeVerbesC)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.ListeVerbesS)
        Me.GroupBox1.Controls.Add(Me.ListeVerbesNO)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ListeVerbesR)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.ListeVerbesD)
        Me.GroupBox1.Controls.Add(Me.ListeVerbesIJ)
        Me.GroupBox1.Controls.Add(Me.ListeVerbesP)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.ListeVerbesE)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.ListeVerbesFGHIJ)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.ListeVerbesLM)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(531, 469)
        Me.GroupBox1.TabIndex = 91
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Choisir un verbe"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(12, 487)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(530, 68)
        Me.TextBox1.TabIndex = 92
        Me.TextBox1.Text = "Les verbes marqués d'une étoile offrent une variante du verbe le précédent,  soit " &
    "du prétérit, soit du participe passé, soit des deux."
        '
        'Fermer
        '
        Me.Fermer.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fermer.Location = New System.Drawing.Point(190, 561)
        Me.Fermer.Name = "Fermer"
        Me.Fermer.Size = New System.Drawing.Size(178, 32)
        Me.Fermer.TabIndex = 93
        Me.Fermer.Text = "Fermer"
        Me.Fermer.UseVisualStyleBackColor = True
        '
        'ListeVerbesIrreguliers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(554, 598)
        Me.Controls.Add(Me.Fermer)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ListeVerbesIrreguliers"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Verbes irréguliers"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ListeVerbesLM As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents ListeVerbesFGHIJ As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents ListeVerbesE As ComboBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents ListeVerbesP As ComboBox
    Friend WithEvents ListeVerbesIJ As ComboBox
    Friend WithEvents ListeVerbesD As ComboBox
    Friend WithEvents Label12 As Label
    Friend WithEvents ListeVerbesR As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents ListeVerbesNO As ComboBox
    Friend WithEvents ListeVerbesS As ComboBox
    Friend WithEvents Label8 As Label
    Friend WithEvents ListeVerbesC As ComboBox
    Friend WithEvents Label9 As Label
    Friend WithEvents ListeVerbesT As ComboBox
    Friend WithEvents Label13 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents ListeVerbesV As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents ListeVerbesA As ComboBox
    Friend WithEvents ListeVerbesB As ComboBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Fermer As Button
End Class
