<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ListeVerbesReguliers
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ListeVerbesReguliers))
        Me.ListeVerbesA = New System.Windows.Forms.ComboBox()
        Me.ListeVerbesC = New System.Windows.Forms.ComboBox()
        Me.ListeVerbesD = New System.Windows.Forms.ComboBox()
        Me.ListeVerbesE = New System.Windows.Forms.ComboBox()
        Me.ListeVerbesF = New System.Windows.Forms.ComboBox()
        Me.ListeVerbesIJKL = New System.Windows.Forms.ComboBox()
        Me.ListeVerbesPQ = New System.Windows.Forms.ComboBox()
        Me.ListeVerbesR = New System.Windows.Forms.ComboBox()
        Me.ListeVerbesS = New System.Windows.Forms.ComboBox()
        Me.ListeVerbesT = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ListeVerbesB = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ListeVerbesGH = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ListeVerbesMNO = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ListeVerbesUVZ = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Fermer = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ListeVerbesA
        '
        Me.ListeVerbesA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ListeVerbesA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ListeVerbesA.BackColor = System.Drawing.SystemColors.Info
        Me.ListeVerbesA.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListeVerbesA.FormattingEnabled = True
        Me.ListeVerbesA.Items.AddRange(New Object() {"abandon > abandonner - déserter", "abase > s'humilier - s'abaisser", "abate > s'apaiser - baisser", "abbreviate > abréger", "abdicate > renoncer à", "abduct > enlever - kidnapper", "abet* > aider - encourager", "abhor* > détester", "abjure > renier - abjurer", "abnegate > renoncer à", "abolish > abolir - supprimer", "abort > avoter - interrompre", "abound > abonder - foisonner", "abridge > abréger - écourter", "abrogate > abroger - abolir", "abscond > s'enfuir", "abseil > descendre en rappel", "absolve > absoudre - acquitter", "absorb > absorber - amortir", "abstain > s'abstenir", "abuse > abuser de - injurier", "abut* > être adjacent à quelque chose", "accede > agréer - accéder", "accelerate > accélérer", "accent > accentuer - mettre en valeur", "accept > accepter", "access > accéder à", "accession > enregistrer", "acclaim > acclamer - proclamer", "accomodate > loger", "accompany > accompagner - escorter", "accomplish > accomplir - venir à bout de", "accord > accorder - s'accorder", "accost > accoster - racoler", "account > considérer", "accredit > créditer - accréditer", "accrue > s'accroïtre - accumuler", "accumulate > accumuler", "accuse > accuser", "accustom > habituer - accoutumer", "ache > faire mal - avoir très envie", "achieve > accomplir - réaliser", "acknowledge > reconnaître - répondre à", "acquaint > aviser - renseigner", "acquiesce > acquiescer - consentir", "acquire > acquérir - apprendre", "acquit* > acquitter", "act > agir - jouer", "activate > activer", "actuate > mettre en marche - faire agir", "ad-lib > improviser", "adapt > adapter", "add > ajouter - additionner", "address > adresser", "adduce > fournir - invoquer", "adhere > coller - adhérer", "adjoin > être contigu", "adjourn > suspendre - ajourner", "adjudge > déclarer - prononcer", "adjust > ajuster - s'adapter", "administrate > administrer", "admire > admirer", "admit* > avouer - admettre", "admonish > réprimander - avertir", "adopt > adopter", "adore > adorer", "adorn > orner - embellir", "adulterate > frelater", "adumbrate > ébaucher - faire pressentir", "advance > faire avancer - avancer", "advert > se rapporter - se référer", "advise > conseiller - aviser", "advocate > prôner - préconiser", "aerate > gazéifier - retourner", "affect > affecter", "affiliate > affilier", "affirm > affirmer", "affix > apposer - coller", "afflict > affecter", "afford > avoir les moyens de payer ", "affront > insulter", "age > vieillir", "agglomerate > agglomérer", "aggravate > aggraver - agacer", "agitate > remuer", "agonize > se tourmenter", "agree > admettre - être d'accord", "aid > aider", "ail > affliger - être souffrant", "aim > braquer - viser", "alarm > alarmer - alerter", "alert > alerter", "alienate > aliéner", "alight > se poser - descendre", "align > aligner", "allay > apaiser - dissiper ", "allege > alléguer - prétendre", "alleviate > alléger - limiter", "allocate > allouer - répartir", "allot* > allouer - répartir", "allow > permettre - accorder", "alloy > allier - faire un alliage", "allure > attirer - séduire", "ally > allier", "alter > changer", "alternate > alterner", "amass > amasser - accumuler", "amaze > stupéfier - ahurir", "amble > marcher d'un pas tranquille", "ambush > attirer dans une embuscade", "ameliorate > améliorer", "amend > rectifier - amender", "amplify > amplifier - développer", "amputate > amputer", "amuse > divertir - amuser", "anger > mettre en colère - énerver", "angle > orienter", "anguish > angoisser - inquiéter énormément", "animate > animer - motiver", "anneal > recuire - tremper", "annex > annexer", "annihilate > anéantir - écraser", "annotate > annoter", "announce > annoncer - se déclarer", "annoy > ennuyer - agacer", "annul > abroger - résilier", "anoint > oindre - consacrer par l'onction", "answer > répondre", "ante > faire une mise", "antedate > précéder - antidater", "anticipate > prévoir - anticiper", "ape > singer", "apologize > s'excuser", "appoint > nommer - fixer", "apportion > répartir - partager", "appraise > estimer - évaluer", "appreciate > apprécier", "apprehend > arrêter - comprendre", "apprise > informer - prévenir", "approach > s'approcher", "appropriate > s'approprier - affecter", "approve > approuver - ratifier", "arbitrate > arbitrer - décider", "arc > décrire un arc - projeter des étincelles", "archive > archiver", "argue > se disputer - discuter", "arm > armer", "arraign > traduire en justice - accuser", "arrange > ranger - prendre des dispositions", "array > disposer - habiller", "arrest > arrêter - attirer", "arrive > arriver", "arrogate > revendiquer à tort - attribuer injustement", "arrow > cocher - indiquer au moyen d'un flèche", "articulate > articuler", "ascend > monter", "ascertain > établir - constater", "ascribe > attribuer - imputer", "ask > demander", "aspire > aspirer - monter", "assail > attaquer - assaillir", "assault > agresser", "assay > essayer - tenter", "assemble > assembler", "assent > consentir - acquiescer", "assert > affirmer - défendre", "assess > estimer - fixer la valeur de", "assign > assigner - nommer", "assimilate > assimiler", "assist > aider", "associate > associer - fréquenter", "assort > classer - s'assortir", "assuage > soulager - assouvir", "assume > supposer - assumer", "astonish > étonner - stupéfier", "astound > stupéfier - abasourdir", "atone > expier", "atrophy > atrophier ", "attach > attacher - être attribué", "attack > attaquer", "attain > réaliser - atteindre", "attempt > tenter - entreprendre", "attenuate > attébuer", "attest > attester - témoigner", "attire > vêtir - habiller", "attract > attirer", "attribute > attribuer - imputer", "attune > accorder - habituer", "auction > vendre aux enchères", "audit > vérifier - apurer", "audition > auditionner", "augment > augmenter", "augur > prédire - augurer", "authenticate > légaliser - établir l'authenticité", "authorize > autoriser - sanctionner", "autograph > dédicacer - signer", "automatize > automatiser", "avail > servir", "avalanche > tomber en avalanche", "average > faire la moyenne de", "avert > prévenir - détourner", "avoid > éviter - annuler", "await > attendre - être réservé à", "awaken > éveiller", "award > accorder - décerner"})
        Me.ListeVerbesA.Location = New System.Drawing.Point(15, 42)
        Me.ListeVerbesA.Name = "ListeVerbesA"
        Me.ListeVerbesA.Size = New System.Drawing.Size(244, 26)
        Me.ListeVerbesA.Sorted = True
        Me.ListeVerbesA.TabIndex = 0
        '
        'ListeVerbesC
        '
        Me.ListeVerbesC.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ListeVerbesC.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ListeVerbesC.BackColor = System.Drawing.SystemColors.Info
        Me.ListeVerbesC.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListeVerbesC.FormattingEnabled = True
        Me.ListeVerbesC.Items.AddRange(New Object() {"cable > câbler - télégraphier", "cache > mettre dans une cachette", "cackle > caqueter - glousser", "cadge > se procurer en quémandant - se faire inviter", "cage > mettre en cage", "cajole > enjôler", "cake > durcir - former une croûte", "calcify > calcifier", "calculate > calculer", "calendar > noter dans son agenda", "calibrate > étalonner - calibrer", "calm > calmer - apaiser", "calve > vêler", "camber > bomber - être cambré", "camouflage > camoufler", "camp > camper", "campaign > faire campagne", "cancel > annuler - résilier", "candy > confire", "cane > donner des coup de bâton - battre à plate couture", "cannon > caramboler", "canoe > faire du canoë", "canonize > cannoniser", "cant > parler avec hypocrisie - pencher", "canter > aller au petit galop", "canvass > faire un sondage - sonder", "capture > capturer - conquérir", "carry > porter", "carve > tailler - découper", "cash > encaisser - toucher", "caution > avertir - déconseiller", "celebrate > fêter", "characterize > caractériser", "charge > faire payer - demander", "chasten > corriger - châtier", "chatter > papoter - cliqueter", "cheat > escroquer - tricher", "check > contrôler - vérifier", "cheer > remonter le moral - pousser des acclamations", "chirp > pépier - chanter", "chock > caler - mettre sur cales", "choke > étouffer - étrangler", "chop* > couper - varier", "circle > entourer d'un cercle", "clatter > heurter bryamment - cliqueter", "clean > nettoyer", "clear > débarrasser - s'éclaircir", "click > faire claquer ", "climb > monter", "clone > cloner", "coast > avancer en roue libre - caboter", "coincide > coïncider - s'accorder", "collect > ramasser - se rassembler", "collide > entrer en collision, en conflit", "combat > combattre", "combine > combiner - s'unir", "comfort > consoler - réconforter", "command > ordonner - commander", "commandeer > réquisitionner - accaparer", "commence > commencer", "comment > faire une remarque", "commit > commettre - confier", "communicate > communiquer", "compare > comparer", "compel* > contraindre - imposer", "compensate > dédommager ", "compile > compiler - dresser", "complain > se plaindre", "complete > compléter - achever", "compress > comprimer", "compute > calculer", "concern > inquiéter - concerner", "conclude > conclure", "condition > condidionner - mettre en forme", "conduct > diriger - conduire", "confer* > conférer", "confirm > confirmer - assurer", "confiscate > confisquer", "congratulate > féliciter - complimenter", "conjugate > conjuger", "connect > raccorder ", "consider > considérer - réfléchir", "consult > consulter", "contact > prendre contact avec", "contain > contenir - circonvenir", "contaminate > contaminer - souiller", "contend > combattre - soutenir", "contest > contester - disputer", "continue > continuer - poursuivre", "contribute > donner - contribuer", "control > diriger - régler", "convey > transporter - transmettre", "convict > déclarer coupable", "convince > convaincre - persuader", "coo > roucouler - babiller", "cook > cuisiner", "copy > copier", "correct > corriger - rectifier", "corrupt > corrompre - dépraver", "cough > tousser- cracher", "count > compter", "couple > s'accoupler - atteler", "cover > couvrir - remplacer", "covet > convoiter", "crab* > maugréer - rouspéter", "crash > avoir un accident - planter", "crawl > ramper - avancer au ralenti", "create > créer", "credit > créditer - croire", "crook > courber - plier", "cross > traverser", "crown > couronner", "cry > pleurer", "cultivate > cultiver - exploiter", "curb > refréner - mettre un mors à", "cure > guérir - traiter", "curl > friser", "customize > babriquer sur commande - personnaliser", "", ""})
        Me.ListeVerbesC.Location = New System.Drawing.Point(15, 107)
        Me.ListeVerbesC.Name = "ListeVerbesC"
        Me.ListeVerbesC.Size = New System.Drawing.Size(244, 26)
        Me.ListeVerbesC.TabIndex = 2
        '
        'ListeVerbesD
        '
        Me.ListeVerbesD.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ListeVerbesD.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ListeVerbesD.BackColor = System.Drawing.SystemColors.Info
        Me.ListeVerbesD.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListeVerbesD.FormattingEnabled = True
        Me.ListeVerbesD.Items.AddRange(New Object() {"dam* > construire un barrage sur", "damage > endommager", "dance > danser", "dare > oser", "date > dater - se démoder", "deaden > assourdir - calmer ", "debit > débiter - porter au débit de quelqu'un", "decay > pourrir", "decide > décider", "declare > déclarer - faire l'annonce", "decommission > déclasser - mettre hors service", "decorate > peindre", "decree > décréter - ordonner (par jugement)", "decrypt > décrypter", "dedicate > consacrer - dédier", "deem > juger - considérer", "defeat > vaincre - battre", "defend > défendre - justifier", "define > définir - délimiter", "deform > déformer - défigurer", "defy > s'opposer à - défier", "delay > retarder", "delete > supprimer - effacer", "delever > remettre - livrer", "demand > exiger - réclamer", "demonstrate > démontrer - manifester", "deploy > déployer", "deposit > déposer", "derive > dériver de - provenir de", "descend > descendre - tomber", "describe > décrire - définir", "desert > abandonner - déserter", "deserve > mériter", "design > concevoir - dessiner", "designate > désigner - indiquer", "desire > désirer", "destroy > détruire - anéantir", "detail > raconter en détail - détacher", "detain > retenir - garder à vue", "determine > déterminer - décider de", "detest > détester", "develop > développer", "devolve > incomber - déléguer", "devote > consacrer", "dial* > faire - composer", "die > mourir", "differ > différer - être en désaccord", "dine > dîner", "direct > diriger", "disagree > ne pas être d'accord", "disappear > disparaître - s'égarer", "disapprove > désapprouver", "discard > se débarrasser de - se défausser", "discharge > laisser sortir - décharger", "disconnect > détacher - couper", "discover > découvrir - se rendre compte", "discuss > discuter de - examiner", "disgust > dégoûter - écoeurer", "dislike > ne pas aimer", "dismiss > licencier - rompre les rangs", "display > exposer", "distinguish > distinguer", "distribute > distribuer - répartir", "disturb > déranger - troubler", "diverge > diverger - se séparer", "divide > diviser", "divorce > divorcer", "dog* > duivre de près", "donate > faire un don", "doom > condamner", "dot* > cailler", "double > doubler", "doubt > douter", "download > télécharger", "draft > faire le brouillon de - détacher", "drag* > trainer (par terre)", "dress > habiller", "drop > laisser tomber - jeter", "drow > noyer", "dry > sécher", "dull > assourdir - se ternir", "dye > teindre"})
        Me.ListeVerbesD.Location = New System.Drawing.Point(274, 107)
        Me.ListeVerbesD.Name = "ListeVerbesD"
        Me.ListeVerbesD.Size = New System.Drawing.Size(244, 26)
        Me.ListeVerbesD.Sorted = True
        Me.ListeVerbesD.TabIndex = 3
        '
        'ListeVerbesE
        '
        Me.ListeVerbesE.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ListeVerbesE.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ListeVerbesE.BackColor = System.Drawing.SystemColors.Info
        Me.ListeVerbesE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListeVerbesE.FormattingEnabled = True
        Me.ListeVerbesE.Items.AddRange(New Object() {"earn > gagner (de l'argent)", "echo > répéter - résonner", "edge > border - avancer lentement", "educate > instruire - éduquer", "effectuate > effectuer - réaliser", "elect > élire - choisir", "elude > échapper à - éluder", "emcee > animer", "enable > permettre", "encompass > englober - entourer", "encounter > rencontrer - se heurter à", "encourage > encourager - inciter", "end > terminer - finir", "endeavor > s'évertuer à", "endure > endurer - durer", "engage > engager", "enjoy > aimer - s'amuser", "enrich > enrichier - fertiliser", "ensure > assurer - protéger", "entail > entraîner - comporter", "enter > entrer", "entertain > amuser - recevoir", "entitle > autoriser - intituler", "envisage > envisager - prévoir", "envy > envier", "equal* > égaler", "escalate > intensifier", "escape > échapper", "establish > fonder - affermir", "etch > graver - graver à l'eau forte", "evacuate > évacuer", "evaluate > évaluer - déterminer le montant de", "evolve > évoluer - développer", "exaggerate > exagérer", "examine > examiner - faire passer un examen", "exchange > échanger", "excite > exciter - enthousiasmer", "exclaim > s'exclamer", "exclude > exclure", "execute > exécuter", "exhaust > épuiser - exténuer", "exist > exister", "expect > s'attendre à", "explain > expliquer", "explode > faire exploser ou sauter - exploser", "exploit > exploiter", "explore > explorer", "express > exprimer - extraire", "extend > étendre - avancer", "extract > extraire - soutirer"})
        Me.ListeVerbesE.Location = New System.Drawing.Point(15, 172)
        Me.ListeVerbesE.Name = "ListeVerbesE"
        Me.ListeVerbesE.Size = New System.Drawing.Size(244, 26)
        Me.ListeVerbesE.TabIndex = 4
        '
        'ListeVerbesF
        '
        Me.ListeVerbesF.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ListeVerbesF.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ListeVerbesF.BackColor = System.Drawing.SystemColors.Info
        Me.ListeVerbesF.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListeVerbesF.FormattingEnabled = True
        Me.ListeVerbesF.Items.AddRange(New Object() {"face > faire face à - se tourner", "fail > échouer", "faint > s'évanouir", "facinate > faciner - captiver", "fast > jeûner - rester à jeun", "fasten > attacher", "fault > critiquer - commettre une faute", "fear > craindre", "feast > festoyer", "fend > se débrouiller", "fill > remplir", "film > filmer", "finalize > mettre au point - mener à bonne fin", "fine > condamner à une amende", "finish > finir", "fish > pêcher (poisson)", "fix > fixer - s'occuper de", "flag* > marquer - faiblir", "flap* > battre", "flirt > flirter", "float > flotter - mettre à flot", "flock > affluer - aller ou venir en foule", "flood > inonder - être en crue", "flow > couler - circuler", "flush > rougir - empourprer", "fluster > troubler - rendre nerveux", "fold > plier", "force > forcer - arracher", "forme > former", "forward > faire suivre - avancer", "found > fonder - fondre", "founder > sombrer - s'effondrer", "free > libérer - dégager", "frighten > effrayer - faire peur à", "fulfill > remplir", "fund > financer - consolider", "furnish > fournir - meubler", "gab* > papoter", "gain > gagner - profiter", "gallicize > franciser", "garden > jardiner", "gather > ramasser - se regrouper", "generate > produire - générer", "gift > donner - faire don de", "giggle > rire bêtement ou nerveusement", "goad > aiguillonner - harceler", "govern > gouverner", "grab* > saisir", "grade > classer - noter", "graduate > être promu - graduer", "grant > accorder - accéder à", "greet > saluer - accueillir", "grit* > gravillonner - répandre du gravillon", "grope > tâtonner - tripoter", "growl > grogner - grommeler", "guarantee > garantir - certifier", "guess > deviner", "guide > guider - diriger"})
        Me.ListeVerbesF.Location = New System.Drawing.Point(274, 172)
        Me.ListeVerbesF.Name = "ListeVerbesF"
        Me.ListeVerbesF.Size = New System.Drawing.Size(244, 26)
        Me.ListeVerbesF.TabIndex = 5
        '
        'ListeVerbesIJKL
        '
        Me.ListeVerbesIJKL.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ListeVerbesIJKL.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ListeVerbesIJKL.BackColor = System.Drawing.SystemColors.Info
        Me.ListeVerbesIJKL.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListeVerbesIJKL.FormattingEnabled = True
        Me.ListeVerbesIJKL.Items.AddRange(New Object() {"jail > emprisonner - mettre en prison", "japan > laquer", "jar* > grincer - secouer", "jaunt > balader", "jeer > railler - huer", "jest > plaisanter", "job* > travailler une pièce - négocier", "jog* > courir à petites foulées - donner un léger coup à", "join > adhérer à - devenir membre", "joke > plaisanter", "judge > juger", "jump > sauter", "justify > justifier", "keen > pleurer", "kick > donner un coup de pied", "kidnap* > enlever - kidnapper", "kill > tuer", "kiss > embrasser", "knock > frapper à la porte", "ko > mettre KO", "label* > étiqueter - cataloguer", "lack > manquer de", "lam* > rosser", "lame > estropier", "land > atterrir - poser", "last > durer - tenir", "laugh > rire", "launch > mettre à la mer - lancer", "launder > laver - blanchir", "leach > lessiver", "leak > fuir - répandre", "lengthen > allonger", "lessen > diminuer - s'atténuer", "level > aplanir - être franc avec quelqu'un", "lever > manoeuvrer à l'aide d'un levier", "lift > soulever - se lever", "like > aimer", "limit > limiter", "list > dresser la liste de - pencher", "listen > écouter", "load > charger", "loan > prêter", "locate > repérer - s'établir", "lock > fermer à clef", "lodge > héberger - loger", "log* > consigner - exploiter une forêt", "look > paraître - avoir l'air", "loot > piller", "love > aimer (beaucoup)", "lubricate > lubrifier - graisser", "lunch > déjeuner"})
        Me.ListeVerbesIJKL.Location = New System.Drawing.Point(274, 237)
        Me.ListeVerbesIJKL.Name = "ListeVerbesIJKL"
        Me.ListeVerbesIJKL.Size = New System.Drawing.Size(244, 26)
        Me.ListeVerbesIJKL.TabIndex = 7
        '
        'ListeVerbesPQ
        '
        Me.ListeVerbesPQ.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ListeVerbesPQ.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ListeVerbesPQ.BackColor = System.Drawing.SystemColors.Info
        Me.ListeVerbesPQ.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListeVerbesPQ.FormattingEnabled = True
        Me.ListeVerbesPQ.Items.AddRange(New Object() {"paint > peindre", "paper > tapisser", "park > garer - se garer", "participate > participer - prendre part", "party > faire la fête", "pass > passer - passer devant", "paste > coller - recouvrir", "pedal > pédaler", "peddle > colporter - faire du comportage", "peel > peler", "pen* > écrire", "perform > exécuter - jouer", "permit* > permettre", "persist > persister", "pet* > chouchouter - se caresser", "phone > téléphoner", "photograph > photographier", "pick > choisir", "picnic > pique-niquer", "pillot > piloter - tester", "ping > faire ding - cliqueter", "pirate > pirater - s'approprier", "place > placer - être placé", "plan > élaborer - faire des projets", "play > jouer", "pledge > promettre - engager", "plot > comploter", "plug* > boucher - enficher", "plunge > plonger", "pocket > mettre dans sa poche ", "pod* > écosser", "point > tendre le doigt - diriger", "polish > cirer - polir", "pollute > polluer", "position > mettre en place - situer", "possess > posséder - obséder", "post > poster", "postpone > remettre à plus tard - reporter", "pot* > mettre en pot - faire de la poterie", "pour > verser - se déverser", "power > faire fonctionner - avancer à toute vitesse", "practise > s'exercer - pratiquer", "pray > prier", "prepare > préparer - se préparer à quelque chose", "present > donner - présenter", "preserve > conserver - préserver", "press > appuyer", "prevent > éviter - prévenir", "prick > piquer", "privilege > privilégier", "proceed > continuer - se passer", "process > traiter - défiler", "produce > produire", "profit > profiter", "program > programmer", "progress > progresser - avancer", "promote > promouvoir - favoriser", "prompt > pousser - souffler", "proof > imperméabiliser - corriger les épreuves de", "protect > protéger", "provide > pourvoir - se prémunir contre quelque chose", "provoke > provoquer - enrager", "publish > publier - paraître", "punish > punir - malmener", "purify > épurer - purifier", "pursue > poursuivre - exécuter", "push > pousser", "qualify > obtenir son diplôme - qualifier", "quarel* > se disputer - se quereller", "querry > mettre en doute - demander", "question > interroger - mettre en doute", "", ""})
        Me.ListeVerbesPQ.Location = New System.Drawing.Point(274, 302)
        Me.ListeVerbesPQ.Name = "ListeVerbesPQ"
        Me.ListeVerbesPQ.Size = New System.Drawing.Size(244, 26)
        Me.ListeVerbesPQ.TabIndex = 9
        '
        'ListeVerbesR
        '
        Me.ListeVerbesR.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ListeVerbesR.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ListeVerbesR.BackColor = System.Drawing.SystemColors.Info
        Me.ListeVerbesR.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListeVerbesR.FormattingEnabled = True
        Me.ListeVerbesR.Items.AddRange(New Object() {"rage > être furieux - se déchaîner", "raid > faire un raid ou une incirsion", "rain > pleuvoir", "range > aller - parcourir", "rank > classer - figurer", "rap* > frapper sur - frapper", "rape > violer", "rat* > retourner sa veste", "rate > considérer - se classer", "reach > arriver à - tendre la main", "ready > préparer", "realise > se rendre compte de - réaliser", "rear > élever - se cabrer", "rearrange > réarranger - changer la date/l'heure de", "rebel* > se rebeller", "receipt > acquitter", "receive > recevoir", "recognize > reconnaître", "recommend > recommander - conseiller", "reconcile > réconcilier - régler", "reconstruct > reconstruire - reconstituer", "record > noter - enregistrer", "recover > récupérer - se remettre", "redirect > faire suivre - réorienter", "redress > réparer - rattraper", "reduce > réduire", "refer > soumettre - refuser", "refill > remplir à nouveau - recharger", "refine > raffiner - améliorer", "refresh > rafraichir - revigorer", "refuel* > ravitailler en carburant", "refund > rembourser - restituer", "refute > réfuter - nier", "regain > reconquérir - regagner", "regard > considérer - regarder", "register > enregistrer - s'inscrire", "regress > régresser - reculer", "regret > regretter", "regulate > régler - réguler", "relax > se détendre", "relearn > réapprendre", "relent > se laisser fléchir ou toucher - s'apaiser", "relive > revivre", "relocate > installer ailleurs ", "remain > rester - demeurer", "remark > remarquer", "remarry > se remarier", "remember > se souvenir", "remind > rappeler à", "remove > enlever - déménager", "rent > louer - prendre en location", "repaint > repeindre", "repair > réparer", "repeat > répéter", "replace > replacer - remplacer", "reply > répondre", "report > annoncer - faire un rapport", "represent > représenter - présenter", "reproach > faire des reproches à", "request > demander", "require > exiger - nécessiter", "resemble > ressembler", "reserve > réserver - mettre de côté", "resign > démissionner - renoncer à", "resist > résister ", "resolve > résoudre", "respect > respecter", "respond > répondre", "rest > se reposer - laisser reposer", "restart > reprendre", "restore > rendre - restaurer", "result > résulter", "resume > reprendre", "retire > prendre sa retraite - mettre à la retraite", "return > retourner - rendre", "reunify > réunifier", "reveal > révéler - découvrir", "revert > retourner - revenir", "review > examiner - faire la critique de", "revolve > tourner - faire tourner", "reward > récompenser", "right > redresser", "ripen > mûrir", "risk > risquer - hasarder", "roam > parcourir - errer", "roll > rouler - faire rouler", "rot* > pourrir", "row > ramer - faire avancer à la rame", "rush > se précipiter - expédier"})
        Me.ListeVerbesR.Location = New System.Drawing.Point(17, 367)
        Me.ListeVerbesR.Name = "ListeVerbesR"
        Me.ListeVerbesR.Size = New System.Drawing.Size(242, 26)
        Me.ListeVerbesR.TabIndex = 10
        '
        'ListeVerbesS
        '
        Me.ListeVerbesS.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ListeVerbesS.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ListeVerbesS.BackColor = System.Drawing.SystemColors.Info
        Me.ListeVerbesS.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListeVerbesS.FormattingEnabled = True
        Me.ListeVerbesS.Items.AddRange(New Object() {"sacrifice > sacrifier", "sail > naviguer - commander", "sanction > sanctionner - approuver", "sate > rassasier - assouvir", "satisfy > satisfaire - donner satisfaction", "save > sauver - faire des économies", "scale > escalader - s'écailler", "scan > scruter - se scander", "scare > effrayer", "scent > flairer - parfumer", "scold > gronder - rouspéter", "score > marquer (un point)", "scream > crier - hurler", "scribe > graver", "seal > apposer son sceau à - chasser le phoque", "search > chercher", "seat > faire asseoir - se déformer (à l'arrière)", "secure > se procurer - attacher", "seed > ensemencer - monter en graine", "select > choisir - sélectionner", "separate > séparer - se quitter", "serve > servir", "settle > régler - s'installer", "shame > être la honte de - faire honte à", "shape > façonner - prendre forme ou tournure", "share > partager", "shift > déplacer", "ship* > expédier par bateau - embarquer", "shock > stupéfier - choquer", "shoo > chasser", "shop* > faire les courses - donner", "short > court-circuiter", "shout > crier", "shovel > pelleter - déblayer à la pelle", "shrill > retentir - crier d'une voix perçante", "sigh > soupirer", "sign > signer", "simmer > frémir - laisser frémir", "sin > pécher", "sip* > siroter - boire à petites gorgées", "sire > engendrer", "site > placer - situer", "situate > situer", "sketch > faire un croquis - ébaucher", "ski > faire du ski - skier", "skid* > déraper - glisser (ski)", "skip* > sauter", "slice > couper (en tranches)", "slim* > maigrir - faire maigrir", "slip* > glisser", "slow > ralentir", "slumber > dormir", "smile > sourire", "smoke > fumer", "snake > serpenter - sinuer", "snap* > casser net", "snore > ronfler", "snow > neiger - baratiner", "solder > souder", "sole > ressemeler", "solicit > solliciter - racoler", "solve > résoudre - élucider", "sort > classer - trier", "sough > murmurer - susurrer", "span* > couvrir - enjamber", "specialize > se spécialiser", "spike > garnir de pointes", "splatter > éclabousser - crépiter", "spot* > repérer - se tacher", "sprawl > se vautrer - être affalé", "spray > jaillir - faire des pulvérisations", "spy > espionner - apercevoir", "stack > empiler", "stain > tacher", "stake > jouer - financer", "stale > perdre son charme", "staple > agrafer", "star* > avoir comme vedette - être la vedette", "stare > regarder fixement", "start > commencer", "starve > souffrir de la faim - affamer", "state > déclarer - formuler", "stay > rester - aller jusqu'au bout", "step* > faire un pas - mesurer", "still > faire taire - apaiser", "stipulate > stipuler", "stir* > remuer - bouger", "stock > stocker", "stop* > arrêter", "store > emmagasiner - conserver", "strap* > sangler - attacher", "strengthen > se fortifier", "stretch > tendre - s'étirer", "stripe > rayer", "stroke > caresser - être chef de nage (aviron)", "stroll > se balader - balader", "strut > se pavaner ", "study > étudier", "stuff > fourrer - bourrer", "stupefy > abrutir - stupéfier", "subject > soumettre - assujettir", "submit > soumettre - se rendre", "succeed > réussir - succéder à", "suck > sucer", "suffer > souffrir", "suggest > suggérer - proposer", "suit > convenir", "sum* > additionner - calculer", "sunbathe > prendre un bain de soleil", "supersede > supplanter - remplacer", "supply > fournir - munir", "support > soutenir - supporter", "suppress > supprimer - réprimer", "surcharge > surtaxer ", "surpass > surpasser - dépasser", "surrender > se rendre - livrer", "surround > entourer - encercler", "survey > contempler - dresser le bilan de", "survive > survivre - douter de", "swap > échanger", "sway > se balancer - faire balancer", "swerve > faire une embardée - faire virer", "switch > changer", "", "", "", ""})
        Me.ListeVerbesS.Location = New System.Drawing.Point(274, 367)
        Me.ListeVerbesS.Name = "ListeVerbesS"
        Me.ListeVerbesS.Size = New System.Drawing.Size(243, 26)
        Me.ListeVerbesS.TabIndex = 11
        '
        'ListeVerbesT
        '
        Me.ListeVerbesT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ListeVerbesT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ListeVerbesT.BackColor = System.Drawing.SystemColors.Info
        Me.ListeVerbesT.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListeVerbesT.FormattingEnabled = True
        Me.ListeVerbesT.Items.AddRange(New Object() {"table > présenter - ajourner", "talk > discuter", "tally > pointer - correspondre", "tame > apprivoiser - mater", "tangle > emmêler ", "tap* > tapoter", "tape > enregistrer - attacher avec du ruban adhésif", "taste > avoir goût - goûter", "teem > grouiller - fourmiller", "telephone > téléphoner", "tend > tendre - garder", "terrify > terrifier - effrayer", "test > tester", "thank > remercier", "threaten > menacer", "tidy > ranger - mettre de l'ordre", "tie > attacher", "tolerate > tolérer", "toll > sonner", "touch > toucher", "tough > tenir bon", "train > former - recevoir une formation", "transfer > transférer - être transféré", "transform > transformer - métamorphoser", "translate > traduire", "transmit* > transmettre - émettre", "trash > jeter - débiner", "travel* > voyager ", "treat > traiter", "tree > forcer ou obliger à se réfugier dans un arbre", "tremble > trembler - frémir", "trim* > tailler - orner", "trip* > trébucher - faire trébucher", "trust > faire confiance à", "try > essayer", "tuck > rentrer - mettre", "turn > tourner", "twist > serpenter - tourner", "type > taper à la machine", "uncover > découvrir", "underline > souligner", "unpack > défaire ses bagages", "up* > augmenter - faire quelque chose tout d'un coup", "update > mettre à jour - moderniser", "upload > télécharger", "urge > exhorter", "utilize > utiliser - exploiter"})
        Me.ListeVerbesT.Location = New System.Drawing.Point(17, 432)
        Me.ListeVerbesT.Name = "ListeVerbesT"
        Me.ListeVerbesT.Size = New System.Drawing.Size(244, 26)
        Me.ListeVerbesT.TabIndex = 12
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
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(122, 150)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(20, 19)
        Me.Label4.TabIndex = 70
        Me.Label4.Text = "E"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(375, 150)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 19)
        Me.Label5.TabIndex = 71
        Me.Label5.Text = "F - G"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(347, 213)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(70, 19)
        Me.Label6.TabIndex = 72
        Me.Label6.Text = "J - K - L "
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(366, 279)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(45, 19)
        Me.Label7.TabIndex = 73
        Me.Label7.Text = "P - Q"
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
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(119, 410)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(44, 19)
        Me.Label10.TabIndex = 76
        Me.Label10.Text = "T - U"
        '
        'ListeVerbesB
        '
        Me.ListeVerbesB.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ListeVerbesB.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ListeVerbesB.BackColor = System.Drawing.SystemColors.Info
        Me.ListeVerbesB.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListeVerbesB.FormattingEnabled = True
        Me.ListeVerbesB.Items.AddRange(New Object() {"babble > gazouiller - bredouiller", "backdate > antidater", "backfire > pétarader", "backpedal > rétropédaler", "backslide > retomber - récidiver", "backspace > faire un retour arrière - rappeler", "backstich > coudre en point arrière", "backtrack > revenir sur ses pas - faire marche arrière", "badger > harceler - persécuter", "badmouth > médire - dénigrer", "baffle > déconcerter - faire échouer", "bag* > mettre dans un sac", "bail > payer une caution - vider", "bait > amorcer - harceler", "bake > cuire au four", "ballance > mettre en équilibre", "balk > refuser - hésiter - contrecarrer", "ballast > lester - empierrer", "balloon > gonfler", "ballot > sonder au moyen d'un vote", "ban* > interdire ", "bandy > échanger", "bang > frapper violemment - claquer", "banish > exiler - bannir", "bank > relever (dans un virage)", "bankrupt > mettre en faillite - ruiner", "banter > badiner", "baptise > baptiser", "bar* > munir de barreaux - barrer", "bard > barder", "bare > découvrir - dégainer", "bargain > marchander - négocier", "barge > bousculer", "bark > aboyer", "barrack > caserner", "barrel > mettre en tonneau - foncer", "barricade > barricader", "barter > échanger", "base > baser - fonder", "bash > frapper - entailler", "bask > se réjouir - se délecter", "baste > arroser - bâtir", "bat* > donner un coup", "batch > grouper", "bathe > se baigner - laver", "batten > mettre un plancher", "batter > battre - frapper à coups redoublés", "battle > se battre - combattre", "bawl > brailler", "bay > aboyer", "bead > perler - décorer de perles", "beam > briller - transmettre", "beard > affronter - braver", "bed* > fixer - repiquer", "bedazzle > éblouir - aveugler", "bedeck > orner - parer", "bedevil* > déranger - embrouiller", "beef > râler", "beep > klaxonner", "befriend > prendre en amitié - venir en aide", "befuddle > griser - brouiller l'esprit", "beg* > mendier", "beggar > appauvrir", "begrudge > envier - donner à regret", "beguile > envoûter - enjôler", "behave > se comporter", "behead > décapiter", "belay > amarrer - assurer", "belch > roter - cracher", "beleaguer > harceler - assiéger", "belie > démentir - donner une fausse impression", "believe > croire", "belittle > rabaisser - dénigrer", "bell > bramer ", "bellow > beugler - brailler", "belly > enfler", "belong > appartenir", "belt > ceinturer", "bemoan > pleurer - se lamenter", "benefit > profiter", "bequeath > transmettre - léguer", "berate > réprimander", "berry > produire, cueillir des baies", "besiege > assiéger - assaillir", "besmirch > souiller", "bespatter > éclabousser - souiller", "best > vaincre", "bestir* > s'activer", "bestow > accorder - conférer", "betide > advenir", "betoken > présager - être l'indice de", "betray > trahir - tromper", "better > améliorer - dépasser", "bevel* > biseauter", "bewail > pleurer", "beware > prendre garde", "bewilder > dérouter - rendre perplexe", "bewitch > ensorceler", "bias > influencer - prévenir", "bicker > se chamailler", "bicycle > faire du vélo", "bike > faire du vélo, de la moto", "bilk > contrecarrer - escroquer", "bill > facturer - becqueter", "billet > loger - cantonner", "billow > onduler - se gonfler", "bin > mettre dans un coffre, dans une poubelle", "binge > faire des folies, des excès de nourriture", "bisect > couper en deux", "bitch > râler - rouspéter", "bivouac > bivouaquer", "blab* > vendre la mèche - laisser échapper", "blabber > jaser - babiller", "blacken > noircir - s'assombrir", "blacklist > mettre sur la liste noire", "blackmail > faire chanter", "blame > critiquer - blamer", "blanch > décolorer - blêmir", "blanquet > recouvrir - étouffer", "blare > beugler - brailler", "blast > faire sauter - beugler", "blaze > flamber - proclamer", "blazon > proclamer - marquer", "bleach > blanchir", "bleat > bêler", "bleep > émettre un bip-bip", "blench > reculer - blêmir", "blend > mélanger", "bless > bénir", "blight > rouiller - gâcher", "blind > aveugler", "blindfold > bander les yeux", "blink > cligner des yeux", "blinker > mettre des oeuillères", "blip > faire bip-bip", "blister > se couvrir d'ampoules", "blitz > pilonner - bombarder", "blood > acharner - donner le baptême du feu", "bloody > ensanglanter", "bloom > éclore - être en pleine forme", "blossom > éclore - s'épanouir", "blotch > se couvrir de taches ou de marbrures - tacher", "blubber > pleurer comme un veau, comme une madeleine", "bludgeon > matraquer - contraindre", "bluff > bluffer", "blunder > faire une gaffe, un impair - avancer à l'aveuglette", "blunt > émousser - épointer", "blur* > estomper", "blurt > lâcher - jeter", "blush > rougir", "bluster > faire rage - intimider", "board > monter à bord - être en pension", "boast > se vanter", "bob* > faire une petite révérence", "bode > augurer", "boil > bouillir - faire bouillir", "bomb > bombarder - filer à toute vitesse", "bombard > bombarder", "bond > lier - former des liens affectifs", "bone > désosser - ôter les arêtes", "boo > huer", "boogie > danser - faire la fête", "book > réserver", "boom > retentir - tonner", "boost > faire monter - survolter", "boot > botter - donner des coups de pied", "bootleg* > faire de la contrebande - fabriquer illicitement", "booz > picoler", "bore > ennuyer - forer", "borrow > emprunter", "boss > commander - diriger", "bother > prendre la peine - ennuyer", "bottle > mettre en bouteille, en bocal, en conserve", "bottleneck > ralentir - bloquer", "bottom > toucher le fond", "bounce > rebondir", "bound > sauter - borner", "bow > incliner", "bowl > jouer aux boules - lancer", "box > boxer - faire de la boxe", "boycott > boycotter", "brace > renforcer - consolider", "bracket > mettre entre parenthèses", "brag* > se vanter", "braid > tresser", "brainstorm > plancher sur", "brainwash > faire un lavage de cerveau", "braise > braiser", "brake > freiner - mettre le frein", "branch > se ramifier - bifurquer", "brand > marquer (au fer rouge) - étiqueter", "brandish > brandir", "brave > braver - défier", "brawl > se bagarrer", "bray > braire - brailler", "breach > ouvrir une brèche - sauter hors de l'eau", "breakfast > déjeuner", "breast-feed > allaiter", "breathe > respirer", "breeze > aller vite", "brew > préparer - infuser", "bribe > soudoyer - suborner", "bridge > construire, jeter un pont sur", "bridle > brider - se rebiffer", "brief > mettre au courant ", "brighten > s'améliorer - égayer", "brim* > déborder", "bristle > se redresser - s'irriter", "broach > aborder - venir ou tomber en travers", "broadcast > diffuser - émettre", "broaden > s'élarger - élargir", "brocade > brocher", "broil > griller", "bronze > bronzer", "brook > supporter - admettre", "brown > dorer", "browse > regarder - parcourir", "bruise > se taler - faire un bleu à", "brush > brosser - effleurer", "bubble > bouillonner - gargouiller", "buck > ruer - désarçonner", "bucket > mettre dans un seau - pleuvoir à seaux", "buckle > boucler", "bud* > bourgeonner - greffer", "budge > bouger", "budget > préparer un budget", "buffet > balloter", "bug* > taper sur les nerfs - poser des appareils d'écoute", "bugle > sonner le clairon", "bulge > se gonfler - faire saillie", "bulk > occuper une place importante", "bull > pousser à la hausse", "bully > malmener", "bum* > taper - vivre de la manche", "bumble > bafouiller", "bump > heurter - cahoter", "bunch > mettre en bottes", "bundle > empaqueter", "bung > boucher", "bungle > gâcher", "bunk > coucher - se tailler", "bunker > mettre en soute", "buoy > baliser - marquer d'une bouée", "burble > glouglouter - jacasser", "burden > charger", "burgeon > bourgeonner - éclore", "burgle > cambrioler", "burr > ébarber - grasseyer", "burrow > creuser", "bury > enterrer - ensevelir", "bus* > acheminer en autobus", "bust > bousiller", "bustle > s'affaisser", "busy > s'occuper à", "button > boutonner", "buttonhole > faire une boutonnière - retenir", "buzz > boudonner", "bypass > contourner - éviter"})
        Me.ListeVerbesB.Location = New System.Drawing.Point(274, 42)
        Me.ListeVerbesB.Name = "ListeVerbesB"
        Me.ListeVerbesB.Size = New System.Drawing.Size(244, 26)
        Me.ListeVerbesB.TabIndex = 1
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
        'ListeVerbesGH
        '
        Me.ListeVerbesGH.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ListeVerbesGH.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ListeVerbesGH.BackColor = System.Drawing.SystemColors.Info
        Me.ListeVerbesGH.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListeVerbesGH.FormattingEnabled = True
        Me.ListeVerbesGH.Items.AddRange(New Object() {"hand > passer - donner", "handle > toucher à - répondre", "happen > arriver - se passer", "harm > abîmer - faire du mal à", "hate > détester - haïr", "head > être à la tête de - aller", "heat > chauffer", "help > aider - être utile", "hesitate > hésiter", "highlight > souligner - surligner", "hijack > détourner - voler", "hint > insinuer - faire allusion à", "hollow > creuser", "honor > saluer - honorer", "hop* > zapper", "hope > espérer", "hospitalize > hospitaliser", "host > animer - héberger", "hug* > serrer dans ses bras - tenir à", "humiliate > humilier", "hunt > chasser", "hurry > se dépêcher ", "identify > identifier", "imagine > imaginer - supposer", "imitate > imiter", "implement > exécuter - mettre en oeuvre", "imply > insinuer - impliquer", "import > importer - signifier", "impresse > imprimer - faire impression sur", "imprison > condamner - mettre en prison", "improve > améliorer", "incline > disposer - tendre", "include > inclure - comprendre", "incur* > contracter - s'exposer à", "index > indexer", "indicate > indiquer - mettre son clignotant", "infer* > conclure - suggérer", "inflate > gonfler", "influence > influencer - influer sur", "inform > informer - dénoncer", "initialize > initialiser", "inject > faire une piqûre de - injecter", "insert > introduire - insérer", "insist > insister", "install > installer - nommer", "insure > assurer", "intend > destiner", "intensify > renforcer - s'intensifier", "interest > intéresser", "interfere > s'immiscer - interférer", "interpret > interpréter", "interview > avoir une entrevue - faire passer un entretien", "introduce > présenter - introduire", "invade > envahir", "invent > inventer", "invert > inverser - renverser", "invest > investir", "investigate > enquêter ", "invite > inviter - demander", "involve > impliquer - concerner", "iron > repasser avec un fer à repasser", "issue > publier - sortir", ""})
        Me.ListeVerbesGH.Location = New System.Drawing.Point(15, 237)
        Me.ListeVerbesGH.Name = "ListeVerbesGH"
        Me.ListeVerbesGH.Size = New System.Drawing.Size(244, 26)
        Me.ListeVerbesGH.TabIndex = 6
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(108, 213)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(42, 19)
        Me.Label12.TabIndex = 83
        Me.Label12.Text = "H - I "
        '
        'ListeVerbesMNO
        '
        Me.ListeVerbesMNO.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ListeVerbesMNO.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ListeVerbesMNO.BackColor = System.Drawing.SystemColors.Info
        Me.ListeVerbesMNO.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListeVerbesMNO.FormattingEnabled = True
        Me.ListeVerbesMNO.Items.AddRange(New Object() {"mail > poster", "maim > mutiler - blesser", "man* > armer - faire tourner", "manage > gérer - se débrouiller", "manipulate > manoeuvrer - manipuler", "manifacture > fabriquer - inventer", "mar* > gâter - gâcher", "mark > marquer - être salissant", "market > vendre", "marry > marier", "master > maîtriser - dompter", "mat* > s'emmêler - feutrer", "match > être l'égal de - aller (bien) ensemble", "matter > importer - avoir de l'importance", "measure > mesurer", "melt > fondre - faire fondre", "menace > menacer", "mend > réparer - se remettre", "mention > mentionner - signaler", "mess > salir - manger au mess (militaire)", "mind > garder - faire attention", "miss > manquer - rater son coup", "mistreat > maltraiter", "mix > mélanger", "mock > se moquer", "model > modeler - poser", "modify > modifier - modérer", "monitor > suivre - écouter", "mosh > danser de façon agressive", "motivate > motiver", "mount > monter", "move > déplacer - bouger", "muss > friper - salir", "nail > clouer - pincer", "name > nommer - désigner", "need > avoir besoin de", "negative > annuler - rejeter", "neglect > négliger - manquer à", "neigh > hennir", "net* > prendre ou attraper avec un filet - ramasser", "note > remarquer - noter", "notice > remarquer - faire attention à", "obey > obéir", "observe > observer - faire remarquer", "obtain > obtenir - avoir cours", "occupy > occuper", "occur* > arriver - se trouver", "offer > offrir - proposer", "oil > lubrifier - huiler", "omit* > omettre", "open > ouvrir - casser", "operate > faire fonctionner - marcher", "ordain > ordonner - décréter", "order > ordonner - commander", "organize > organiser - se syndiquer", "orient > orienter", "overfill > trop remplir", "owe > devoir - être endetté", "own > posséder - admettre"})
        Me.ListeVerbesMNO.Location = New System.Drawing.Point(15, 302)
        Me.ListeVerbesMNO.Name = "ListeVerbesMNO"
        Me.ListeVerbesMNO.Size = New System.Drawing.Size(244, 26)
        Me.ListeVerbesMNO.TabIndex = 8
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(98, 279)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 19)
        Me.Label13.TabIndex = 85
        Me.Label13.Text = "M - N - O"
        '
        'ListeVerbesUVZ
        '
        Me.ListeVerbesUVZ.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ListeVerbesUVZ.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ListeVerbesUVZ.BackColor = System.Drawing.SystemColors.Info
        Me.ListeVerbesUVZ.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListeVerbesUVZ.FormattingEnabled = True
        Me.ListeVerbesUVZ.Items.AddRange(New Object() {"validate > confirmer - valider", "value > expertiser - apprécier", "vary > varier", "verify > vérifier", "vibrate > vibrer - osciller", "vie > rivaliser - lutter", "visit > visiter - rendre visite", "void > vider - annuler", "volunteer > donner spontanément - se porter volontaire", "voyage > traverser - voyager par mer", "wad* > faire un tampon - boucher avec un tampon", "wade > patauger - passer à gué", "wait > attendre", "waive > ne pas insister sur - déroger à", "walk > marcher (à pied)", "want > vouloir", "warm > réchauffer - se prendre de sympathie pour", "warn > avertir - conseiller", "wash > laver", "watch > regarder", "water > arroser - larmoyer", "wave > faire un brushing", "wax > cirer", "weasel > ruser - s'insinuer dans", "weigh > peser", "welcome > accueillir - être heureux d'avoir", "weld > souder", "wend > s'acheminer", "whine > gémir", "whip* > fouetter", "whisper > chuchoter", "whore > se prostituer - fréquenter des prostituées", "widen > élargir", "wipe > essuyer", "wish > souhaiter - vouloir", "witness > témoigner", "wonder > se demander - penser", "woo > courtiser - chercher à plaire à", "work > travailler - faire travailler", "worry > inquiéter - s'inquiéter", "writhe > se tordre - se contorsionner", "yell > crier - hurler", "yield > céder - produire"})
        Me.ListeVerbesUVZ.Location = New System.Drawing.Point(274, 432)
        Me.ListeVerbesUVZ.Name = "ListeVerbesUVZ"
        Me.ListeVerbesUVZ.Size = New System.Drawing.Size(242, 26)
        Me.ListeVerbesUVZ.Sorted = True
        Me.ListeVerbesUVZ.TabIndex = 13
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(347, 410)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(79, 19)
        Me.Label14.TabIndex = 87
        Me.Label14.Text = "  V - W - Y"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ListeVerbesB)
        Me.GroupBox1.Controls.Add(Me.ListeVerbesA)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ListeVerbesUVZ)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.ListeVerbesT)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.ListeVerbesC)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.ListeVerbesS)
        Me.GroupBox1.Controls.Add(Me.ListeVerbesMNO)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ListeVerbesR)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.ListeVerbesD)
        Me.GroupBox1.Controls.Add(Me.ListeVerbesGH)
        Me.GroupBox1.Controls.Add(Me.ListeVerbesPQ)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.ListeVerbesE)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.ListeVerbesF)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.ListeVerbesIJKL)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(531, 479)
        Me.GroupBox1.TabIndex = 91
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Choisir un verbe"
        '
        'Fermer
        '
        Me.Fermer.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fermer.Location = New System.Drawing.Point(191, 497)
        Me.Fermer.Name = "Fermer"
        Me.Fermer.Size = New System.Drawing.Size(178, 32)
        Me.Fermer.TabIndex = 92
        Me.Fermer.Text = "Fermer"
        Me.Fermer.UseVisualStyleBackColor = True
        '
        'ListeVerbesReguliers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(554, 541)
        Me.Controls.Add(Me.Fermer)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ListeVerbesReguliers"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Verbes réguliers"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ListeVerbesA As ComboBox
    Friend WithEvents ListeVerbesC As ComboBox
    Friend WithEvents ListeVerbesD As ComboBox
    Friend WithEvents ListeVerbesE As ComboBox
    Friend WithEvents ListeVerbesF As ComboBox
    Friend WithEvents ListeVerbesIJKL As ComboBox
    Friend WithEvents ListeVerbesPQ As ComboBox
    Friend WithEvents ListeVerbesR As ComboBox
    Friend WithEvents ListeVerbesS As ComboBox
    Friend WithEvents ListeVerbesT As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents ListeVerbesB As ComboBox
    Friend WithEvents Label11 As Label
    Friend WithEvents ListeVerbesGH As ComboBox
    Friend WithEvents Label12 As Label
    Friend WithEvents ListeVerbesMNO As ComboBox
    Friend WithEvents Label13 As Label
    Friend WithEvents ListeVerbesUVZ As ComboBox
    Friend WithEvents Label14 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Fermer As Button
End Class
