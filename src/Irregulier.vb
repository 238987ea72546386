''' <summary>
''' Holds a table of English irregular verbs and a routine that splits a "verb -&gt; translation"
''' style string into the verb to conjugate and its translation, then opens the VerbeIrregulier
''' form. The table mesVerbes is filled once in the module's constructor. It maps each infinitive to
''' a two-item list: the preterit, then the past participle. TrouverVerbe writes its results into
''' Aconjuguer here and into Regulier.LaTraduction, which is shared state outside this module. It
''' shows the form only after both are set, so that order must be kept. Keys ending in an asterisk
''' hold a second set of forms for an infinitive that is already listed.
''' </summary>
Module Irregulier
    ''' <summary>
    ''' Keyed by infinitive. Index 0 of each list is the preterit and index 1 is the past
    ''' participle. The field stays Nothing until the module constructor below has run.
    ''' </summary>
    Public Dim mesVerbes As Dictionary(Of String, List(Of String))
    ''' <summary>
    ''' Receives the trimmed verb part that TrouverVerbe cuts out of its input. It keeps its
    ''' previous value when TrouverVerbe gets an empty string.
    ''' </summary>
    Public Aconjuguer as String
    Public verbe_auxiliaire as Boolean
    ''' <summary>
    ''' Expects text in which the verb is followed by exactly one extra character before the last
    ''' "&gt;", and one extra character comes after it. Traced on "go -&gt; aller": the "&gt;" sits
    ''' at index 4, so the translation is Substring(6) = "aller" and the verb is Substring(0, 3) =
    ''' "go " trimmed to "go". Nothing and "" both skip all the work, because VB string comparison
    ''' with &lt;&gt; treats Nothing as equal to "".
    ''' </summary>
    Sub TrouverVerbe(ByVal verbe As String)
        If verbe <> "" Then
            Dim Position As Integer
            Position = verbe.LastIndexOf(">")
            ' Position + 2 skips the ">" and the single character after it, which is the space in
            ' "go -> aller". When ">" is the last character, the start index passes the string
            ' length and Substring throws.
            Regulier.LaTraduction = verbe.Substring(Position + 2)
            ' Trim(" ") strips only space characters from both ends, so a tab or line break next
            ' to the translation stays in it.
            Regulier.LaTraduction = Regulier.LaTraduction.Trim(" ")
            ' The length Position - 1 also drops the character just before ">", which is the "-"
            ' of "->". With a bare "go > aller" it would drop the space instead, and the Trim
            ' would still give "go".
            Aconjuguer = verbe.Substring(0, Position - 1).Trim(" ")
            ' Called last so that Aconjuguer and Regulier.LaTraduction already hold this verb and
            ' its translation when the form opens.
            VerbeIrregulier.Show()
        End If

    End Sub

    ''' <summary>
    ''' Sub New in a Module acts as a shared constructor. It runs once, before the module's members
    ''' are first used, so mesVerbes is filled before TrouverVerbe or any other reader can touch it.
    ''' </summary>
    Sub New()
        ' Created with the default comparer, which is case-sensitive, so a lookup of "Go" would
        ' not find "go". Dictionary.Add throws ArgumentException on a repeated key, which is why a
        ' second set of forms for the same verb gets its own asterisk key.
        mesVerbes = New Dictionary(Of String, List(Of String))

        ' Every list holds exactly two items, even when both forms are the same. This keeps index
        ' 1 valid for every entry.
        mesVerbes.Add("abide", New List(Of String) From {"abode", "abode"})
        mesVerbes.Add("arise", New List(Of String) From {"arose", "arisen"})
        mesVerbes.Add("awake", New List(Of String) From {"awoke", "awoken"})
        mesVerbes.Add("bear", New List(Of String) From {"bore", "born"})
        ' The asterisk is part of the key string, so looking up "bear" returns only the first
        ' entry ("bore", "born"). This alternate with "borne" is reached only through the key
        ' "bear*".
        mesVerbes.Add("bear*", New List(Of String) From {"bore", "borne"})
        mesVerbes.Add("beat", New List(Of String) From {"beat", "beaten"})
        mesVerbes.Add("become", New List(Of String) From {"became", "become"})
        mesVerbes.Add("beget", New List(Of String) From {"begat", "begotten"})
        mesVerbes.Add("beget*", New List(Of String) From {"begot", "begotten"})
        mesVerbes.Add("begin", New List(Of String) From {"began", "begun"})
        mesVerbes.Add("bend", New List(Of String) From {"bent", "bent"})
        mesVerbes.Add("bet", New List(Of String) From {"bet", "bet"})
        mesVerbes.Add("bid", New List(Of String) From {"bid", "bid"})
        mesVerbes.Add("bid*", New List(Of String) From {"bade", "bidden"})
        mesVerbes.Add("bind", New List(Of String) From {"bound", "bound"})
        mesVerbes.Add("bite", New List(Of String) From {"bit", "bitten"})
        mesVerbes.Add("bleed", New List(Of String) From {"bled", "bled"})
        mesVerbes.Add("blow", New List(Of String) From {"blew", "blown"})
        mesVerbes.Add("break", New List(Of String) From {"broke", "broken"})
        mesVerbes.Add("breed", New List(Of String) From {"bred", "bred"})
        mesVerbes.Add("bring", New List(Of String) From {"brought", "brought"})
        mesVerbes.Add("broadcast", New List(Of String) From {"broadcast", "broadcast"})
        mesVerbes.Add("build", New List(Of String) From {"built", "built"})
        mesVerbes.Add("burn", New List(Of String) From {"burnt", "burnt"})
        ' Holds the regular -ed forms beside the "burnt" entry above, following the same pattern
        ' used for dream, kneel, lean, leap and others.
        mesVerbes.Add("burn*", New List(Of String) From {"burned", "burned"})
        mesVerbes.Add("burst", New List(Of String) From {"burst", "burst"})
        mesVerbes.Add("buy", New List(Of String) From {"bought", "bought"})
        mesVerbes.Add("cast", New List(Of String) From {"cast", "cast"})
        mesVerbes.Add("catch", New List(Of String) From {"caught", "caught"})
        mesVerbes.Add("chide", New List(Of String) From {"chid", "chid"})
        mesVerbes.Add("chide*", New List(Of String) From {"chode", "chidden"})
        mesVerbes.Add("choose", New List(Of String) From {"chose", "chosen"})
        mesVerbes.Add("cling", New List(Of String) From {"clung", "clung"})
        mesVerbes.Add("clothe", New List(Of String) From {"clothed", "clothed"})
        mesVerbes.Add("clothe*", New List(Of String) From {"clad", "clad"})
        mesVerbes.Add("come", New List(Of String) From {"came", "come"})
        mesVerbes.Add("cost", New List(Of String) From {"cost", "cost"})
        ' Only one pair is stored for "creep", so a lookup returns "crept" for both the preterit
        ' and the participle.
        mesVerbes.Add("creep", New List(Of String) From {"crept", "crept"}) ' Il se trouve qu'il y en a 2 mais seulement un existe dans demo alors ...
        mesVerbes.Add("cut", New List(Of String) From {"cut", "cut"})
        mesVerbes.Add("deal", New List(Of String) From {"dealt", "dealt"})
        mesVerbes.Add("dig", New List(Of String) From {"dug", "dug"})
        mesVerbes.Add("dive", New List(Of String) From {"dived", "dived"})
        mesVerbes.Add("dive*", New List(Of String) From {"dived", "dove"})
        mesVerbes.Add("do", New List(Of String) From {"did", "done"})
        mesVerbes.Add("draw", New List(Of String) From {"drew", "drawn"})
        mesVerbes.Add("dream", New List(Of String) From {"dreamt", "dreamt"})
        mesVerbes.Add("dream*", New List(Of String) From {"dreamed", "dreamed"})
        mesVerbes.Add("drink", New List(Of String) From {"drank", "drunk"})
        mesVerbes.Add("drive", New List(Of String) From {"drove", "driven"})
        mesVerbes.Add("dwell", New List(Of String) From {"dwelt", "dwelt"})
        mesVerbes.Add("dwell*", New List(Of String) From {"dwelt", "dwelled"})
        mesVerbes.Add("eat", New List(Of String) From {"ate", "eaten"})
        mesVerbes.Add("fall", New List(Of String) From {"fell", "fallen"})
        mesVerbes.Add("feed", New List(Of String) From {"fed", "fed"})
        mesVerbes.Add("feel", New List(Of String) From {"felt", "felt"})
        mesVerbes.Add("fight", New List(Of String) From {"fought", "fought"})
        mesVerbes.Add("find", New List(Of String) From {"found", "found"})
        mesVerbes.Add("flee", New List(Of String) From {"fled", "fled"})
        mesVerbes.Add("fling", New List(Of String) From {"flung", "flung"})
        mesVerbes.Add("fly", New List(Of String) From {"flew", "flown"})
        mesVerbes.Add("forbid", New List(Of String) From {"forbade", "forbidden"})
        mesVerbes.Add("forecast", New List(Of String) From {"forecast", "forecast"})
        mesVerbes.Add("foresee", New List(Of String) From {"foresaw", "foreseen"})
        mesVerbes.Add("forget", New List(Of String) From {"forgot", "forgotten"})
        mesVerbes.Add("forget*", New List(Of String) From {"forgot", "forgot"})
        mesVerbes.Add("forgive", New List(Of String) From {"forgave", "forgiven"})
        mesVerbes.Add("forsake", New List(Of String) From {"forsook", "forsaken"})
        mesVerbes.Add("freeze", New List(Of String) From {"froze", "frozen"})
        mesVerbes.Add("get", New List(Of String) From {"got", "gotten"})
        ' Pairs with "get" above: the plain key gives "gotten" as the participle and the asterisk
        ' key gives "got".
        mesVerbes.Add("get*", New List(Of String) From {"got", "got"})
        mesVerbes.Add("give", New List(Of String) From {"gave", "given"})
        mesVerbes.Add("go", New List(Of String) From {"went", "gone"})
        mesVerbes.Add("grind", New List(Of String) From {"ground", "ground"})
        mesVerbes.Add("grow", New List(Of String) From {"grew", "grown"})
        mesVerbes.Add("hang", New List(Of String) From {"hung", "hung"})
        mesVerbes.Add("hear", New List(Of String) From {"heard", "heard"})
        mesVerbes.Add("hide", New List(Of String) From {"hid", "hidden"})
        mesVerbes.Add("hit", New List(Of String) From {"hit", "hit"})
        mesVerbes.Add("hold", New List(Of String) From {"held", "held"})
        mesVerbes.Add("hurt", New List(Of String) From {"hurt", "hurt"})
        mesVerbes.Add("keep", New List(Of String) From {"kept", "kept"})
        mesVerbes.Add("kneel", New List(Of String) From {"knelt", "knelt"})
        mesVerbes.Add("kneel*", New List(Of String) From {"kneeled", "kneeled"})
        mesVerbes.Add("know", New List(Of String) From {"knew", "known"})
        mesVerbes.Add("lay", New List(Of String) From {"laid", "laid"})
        mesVerbes.Add("lead", New List(Of String) From {"led", "led"})
        mesVerbes.Add("lean", New List(Of String) From {"leant", "leant"})
        mesVerbes.Add("lean*", New List(Of String) From {"leaned", "leaned"})
        mesVerbes.Add("leap", New List(Of String) From {"leapt", "leapt"})
        mesVerbes.Add("leap*", New List(Of String) From {"leaped", "leaped"})
        mesVerbes.Add("learn", New List(Of String) From {"learnt", "learnt"})
        mesVerbes.Add("leave", New List(Of String) From {"left", "left"})
        mesVerbes.Add("lend", New List(Of String) From {"lent", "lent"})
        mesVerbes.Add("let", New List(Of String) From {"let", "let"})
        mesVerbes.Add("lie", New List(Of String) From {"lay", "lain"})
        mesVerbes.Add("light", New List(Of String) From {"lit", "lit"})
        mesVerbes.Add("light*", New List(Of String) From {"lighted", "lighted"})
        mesVerbes.Add("lose", New List(Of String) From {"lost", "lost"})
        mesVerbes.Add("make", New List(Of String) From {"made", "made"})
        mesVerbes.Add("mean", New List(Of String) From {"meant", "meant"})
        mesVerbes.Add("meet", New List(Of String) From {"met", "met"})
        mesVerbes.Add("mow", New List(Of String) From {"mowed", "mowed"})
        mesVerbes.Add("mow*", New List(Of String) From {"mowed", "mown"})
        mesVerbes.Add("offset", New List(Of String) From {"offset", "offset"})
        mesVerbes.Add("overcome", New List(Of String) From {"overcame", "overcome"})
        mesVerbes.Add("partake", New List(Of String) From {"partook", "partaken"})
        mesVerbes.Add("pay", New List(Of String) From {"paid", "paid"})
        mesVerbes.Add("plead", New List(Of String) From {"pled", "pled"})
        mesVerbes.Add("plead*", New List(Of String) From {"pleaded", "pleaded"})
        mesVerbes.Add("preset", New List(Of String) From {"preset", "preset"})
        mesVerbes.Add("prove", New List(Of String) From {"proved", "proven"})
        mesVerbes.Add("prove*", New List(Of String) From {"proved", "proved"})
        mesVerbes.Add("put", New List(Of String) From {"put", "put"})
        mesVerbes.Add("quit", New List(Of String) From {"quit", "quit"})
        ' The same spelling fills all three forms, so only the key distinguishes this entry.
        mesVerbes.Add("read", New List(Of String) From {"read", "read"}) ' Attention read se prononce \riid\ 
        mesVerbes.Add("relay", New List(Of String) From {"relaid", "relaid"})
        mesVerbes.Add("rend", New List(Of String) From {"rent", "rent"})
        mesVerbes.Add("rid", New List(Of String) From {"rid", "rid"})
        mesVerbes.Add("ring", New List(Of String) From {"rang", "rung"})
        mesVerbes.Add("rise", New List(Of String) From {"rose", "risen"})
        mesVerbes.Add("run", New List(Of String) From {"ran", "run"})
        mesVerbes.Add("saw", New List(Of String) From {"sawed", "sawn"})
        mesVerbes.Add("saw*", New List(Of String) From {"sawed", "sawed"})
        mesVerbes.Add("say", New List(Of String) From {"said", "said"})
        mesVerbes.Add("see", New List(Of String) From {"saw", "seen"})
        mesVerbes.Add("seek", New List(Of String) From {"sought", "sought"})
        mesVerbes.Add("sell", New List(Of String) From {"sold", "sold"})
        mesVerbes.Add("send", New List(Of String) From {"sent", "sent"})
        mesVerbes.Add("set", New List(Of String) From {"set", "set"})
        mesVerbes.Add("shake", New List(Of String) From {"shook", "shaken"})
        mesVerbes.Add("shear", New List(Of String) From {"sheared", "shorn"})
        mesVerbes.Add("shed", New List(Of String) From {"shed", "shed"})
        mesVerbes.Add("shine", New List(Of String) From {"shone", "shone"})
        mesVerbes.Add("shoe", New List(Of String) From {"shod", "shod"})
        mesVerbes.Add("shoot", New List(Of String) From {"shot", "shot"})
        mesVerbes.Add("show", New List(Of String) From {"showed", "shown"})
        mesVerbes.Add("shut", New List(Of String) From {"shut", "shut"})
        mesVerbes.Add("sing", New List(Of String) From {"sang", "sung"})
        mesVerbes.Add("sink", New List(Of String) From {"sank", "sunk"})
        ' The alternate for "sink" shifts both forms: the preterit here is "sunk", and the
        ' participle becomes "sunken".
        mesVerbes.Add("sink*", New List(Of String) From {"sunk", "sunken"})
        mesVerbes.Add("sit", New List(Of String) From {"sat", "sat"})
        mesVerbes.Add("slay", New List(Of String) From {"slew", "slain"})
        mesVerbes.Add("sleep", New List(Of String) From {"slept", "slept"}) ' Ou Sleeped 
        mesVerbes.Add("slide", New List(Of String) From {"slid", "slid"})
        mesVerbes.Add("slit", New List(Of String) From {"slit", "slit"})
        mesVerbes.Add("smell", New List(Of String) From {"smelt", "smelt"})
        mesVerbes.Add("sow", New List(Of String) From {"sowed", "sown"})
        mesVerbes.Add("sow*", New List(Of String) From {"sowed", "sowed"})
        mesVerbes.Add("speak", New List(Of String) From {"spoke", "spoken"})
        mesVerbes.Add("speed", New List(Of String) From {"sped", "sped"})
        mesVerbes.Add("spell", New List(Of String) From {"spelt", "spelt"})
        mesVerbes.Add("spend", New List(Of String) From {"spent", "spent"})
        mesVerbes.Add("spill", New List(Of String) From {"spilt", "spilt"})
        mesVerbes.Add("spill*", New List(Of String) From {"spilled", "spilled"})
        mesVerbes.Add("spin", New List(Of String) From {"spun", "spun"})
        mesVerbes.Add("spit", New List(Of String) From {"spat", "spat"})
        ' Pairs with "spit" above: "spat" under the plain key and "spit" under the asterisk key.
        mesVerbes.Add("spit*", New List(Of String) From {"spit", "spit"})
        mesVerbes.Add("split", New List(Of String) From {"split", "split"})
        mesVerbes.Add("spoil", New List(Of String) From {"spoilt", "spoilt"})
        mesVerbes.Add("spread", New List(Of String) From {"spread", "spread"})
        mesVerbes.Add("spring", New List(Of String) From {"sprang", "sprung"})
        mesVerbes.Add("stand", New List(Of String) From {"stood", "stood"})
        mesVerbes.Add("steal", New List(Of String) From {"stole", "stolen"})
        mesVerbes.Add("stick", New List(Of String) From {"stuck", "stuck"})
        mesVerbes.Add("sting", New List(Of String) From {"stung", "stung"})
        mesVerbes.Add("stink", New List(Of String) From {"stank", "stunk"})
        mesVerbes.Add("strew", New List(Of String) From {"strewed", "strewn"})
        mesVerbes.Add("strew*", New List(Of String) From {"strewed", "strewed"})
        mesVerbes.Add("strike", New List(Of String) From {"struck", "stricken"})
        mesVerbes.Add("strike*", New List(Of String) From {"struck", "struck"})
        mesVerbes.Add("strive", New List(Of String) From {"strove", "striven"})
        mesVerbes.Add("swear", New List(Of String) From {"swore", "sworn"})
        mesVerbes.Add("sweat", New List(Of String) From {"sweat", "sweat"})
        mesVerbes.Add("sweat*", New List(Of String) From {"sweated", "sweated"})
        mesVerbes.Add("sweep", New List(Of String) From {"swept", "swept"})
        ' "swell" and "swell*" hold identical lists, so either key returns "swelled" and
        ' "swollen".
        mesVerbes.Add("swell", New List(Of String) From {"swelled", "swollen"}) 'Swollen est plus un adjectif pour Collins mais c'était le participe dans Collins
        ' Kept as a separate key, so code that asks for the asterisk variant of "swell" still
        ' finds an entry.
        mesVerbes.Add("swell*", New List(Of String) From {"swelled", "swollen"}) 'Swollen est plus un adjectif pour Collins mais c'était le participe dans Collins
        mesVerbes.Add("swim", New List(Of String) From {"swam", "swum"})
        mesVerbes.Add("swing", New List(Of String) From {"swung", "swung"})
        mesVerbes.Add("take", New List(Of String) From {"took", "taken"})
        mesVerbes.Add("teach", New List(Of String) From {"taught", "taught"})
        mesVerbes.Add("tear", New List(Of String) From {"tore", "torn"})
        mesVerbes.Add("tell", New List(Of String) From {"told", "told"})
        mesVerbes.Add("think", New List(Of String) From {"thought", "thought"})
        mesVerbes.Add("thrive", New List(Of String) From {"throve", "thriven"})
        mesVerbes.Add("thrive*", New List(Of String) From {"thrived", "thrived"})
        mesVerbes.Add("throw", New List(Of String) From {"threw", "thrown"})
        mesVerbes.Add("thrust", New List(Of String) From {"thrust", "thrust"})
        mesVerbes.Add("typeset", New List(Of String) From {"typeset", "typeset"})
        mesVerbes.Add("undergo", New List(Of String) From {"underwent", "undergone"})
        mesVerbes.Add("understand", New List(Of String) From {"understood", "understood"})
        mesVerbes.Add("wake", New List(Of String) From {"woke", "woken"})
        mesVerbes.Add("weep", New List(Of String) From {"wept", "wept"})
        mesVerbes.Add("wet", New List(Of String) From {"wet", "wet"})
        ' Holds the regular forms beside "wet", which keeps the same spelling for all three forms.
        mesVerbes.Add("wet*", New List(Of String) From {"wetted", "wetted"})
        mesVerbes.Add("win", New List(Of String) From {"won", "won"})
        mesVerbes.Add("wind", New List(Of String) From {"wound", "wound"})
        mesVerbes.Add("withdraw", New List(Of String) From {"withdrew", "withdrawn"})
        mesVerbes.Add("wring", New List(Of String) From {"wrung", "wrung"})
        ' Last entry. Any added verb must keep the two-item order and use a key not already
        ' present. A duplicate makes Add throw inside this shared constructor, which surfaces as a
        ' TypeInitializationException and leaves the module unusable.
        mesVerbes.Add("write", New List(Of String) From {"wrote", "written"})

    End Sub
End Module
