''' <summary>
''' Lookup tables, one String array per map region, each named after the region whose list it is. An
''' array holds every region name a piece there can reach within two moves, with the region's own
''' name among them. Nothing in an array separates one-move entries from two-move ones, so callers
''' cannot recover distance from these lists. Every field is Friend and not ReadOnly, and a module
''' field exists as one copy shared by all callers. Assigning a new array, or writing to an element
''' from anywhere in the assembly, changes the table for every other reader. The arrays are built by
''' the module's field initializers before any of its fields is first read. No code runs between
''' that and a caller's first lookup.
''' </summary>
Module twoMoves
    ''' <summary>
    ''' Worked count: this array has 9 entries, eight other regions plus "serdylosk" itself, so
    ''' Length is one more than the number of places a piece can move to. Each continued line ends
    ''' in a comma followed by " _". When adding a name in the middle of the braces, keep both, or
    ''' the initializer no longer parses as one statement.
    ''' </summary>
    Friend serdyloskTwo() As String = New String() _
        {"verkuta", "ikonirsk", "syrgut", "inta", _
        "berezova", "igram", "selekhard", "tara", "serdylosk"}
    ''' <summary>
    ''' Worked count: 12 entries, 11 destinations plus "verkuta". It names "serdylosk" first, and
    ''' serdyloskTwo names "verkuta" first, so this pair reach each other in both directions.
    ''' </summary>
    Friend verkutaTwo() As String = New String() _
        {"serdylosk", "ikonirsk", "igram", "berezova", _
        "inta", "pechora", "ovdel", "pionersky", "serov", _
        "selekhard", "syrgut", "verkuta"}
    ''' <summary>
    ''' Worked count: 11 entries. Array.IndexOf(intaTwo, "inta") returns 10, the last slot, because
    ''' the region's own name closes this list.
    ''' </summary>
    Friend intaTwo() As String = New String() _
        {"verkuta", "berezova", "pechora", "naryanmar", _
        "voyvoz", "ovdel", "pionersky", "igram", _
        "ikonirsk", "serdylosk", "inta"}
    ''' <summary>
    ''' Worked count: 14 entries. "truitskodechorska" is a separate region from "truitsk". Only an
    ''' exact text match keeps them apart, since a StartsWith or Contains test on "truitsk" would
    ''' also match this entry. Array.IndexOf(pechoraTwo, "usinsk") returns 5.
    ''' </summary>
    Friend pechoraTwo() As String = New String() _
        {"inta", "berezova", "ovdel", "voyvoz", "naryanmar", _
        "usinsk", "irayel", "truitskodechorska", "nyrob", _
        "ivdel", "pionersky", "igram", "verkuta", "pechora"}
    ''' <summary>
    ''' Worked count: 11 entries. "nizhnyayaPesha" keeps its capital P, the same spelling as its own
    ''' field and as Names.pnames.
    ''' </summary>
    Friend naryanmarTwo() As String = New String() _
        {"usinsk", "voyvoz", "pechora", "nizhnyayaPesha", "irayel", _
        "truitskodechorska", "nyrob", "ovdel", "berezova", _
        "inta", "naryanmar"}
    ''' <summary>
    ''' Worked count: 15 entries, 14 destinations plus "voyvoz", reaching west as far as "ustkulom"
    ''' and "perm".
    ''' </summary>
    Friend voyvozTwo() As String = New String() _
        {"usinsk", "irayel", "truitskodechorska", "nyrob", _
        "pechora", "naryanmar", "nizhnyayaPesha", "yarega", _
        "ustkulom", "perm", "ovdel", "pionersky", _
        "berezova", "inta", "voyvoz"}
    ''' <summary>
    ''' Worked count: 20 entries, which is 19 destinations plus "ovdel". Larger inland regions like
    ''' this one carry long lists because two moves fan out through every neighbour's neighbours.
    ''' </summary>
    Friend ovdelTwo() As String = New String() _
        {"voyvoz", "nyrob", "ivdel", "pionersky", "berezova", _
        "pechora", "naryanmar", "usinsk", "irayel", _
        "truitskodechorska", "ustkulom", "perm", "nizhniytagil", _
        "tavia", "uray", "serov", "igram", "verkuta", _
        "inta", "ovdel"}
    ''' <summary>
    ''' Worked count: 17 entries, 16 destinations plus "berezova".
    ''' </summary>
    Friend berezovaTwo() As String = New String() _
        {"verkuta", "inta", "pechora", "ovdel", _
        "pionersky", "igram", "naryanmar", "voyvoz", "nyrob", _
        "ivdel", "tavia", "uray", "serov", "selekhard", _
        "ikonirsk", "serdylosk", "berezova"}
    ''' <summary>
    ''' Worked count: 20 entries. Array.IndexOf(pionerskyTwo, "tara") returns 15, counting from
    ''' "igram" at 0.
    ''' </summary>
    Friend pionerskyTwo() As String = New String() _
        {"igram", "berezova", "ovdel", "ivdel", "tavia", _
        "uray", "serov", "inta", "pechora", "voyvoz", _
        "nyrob", "perm", "nizhniytagil", "turinsk", _
        "mezhdurechensky", "tara", "selekhard", "ikonirsk", _
        "verkuta", "pionersky"}
    ''' <summary>
    ''' Worked count: 17 entries, 16 destinations plus "igram".
    ''' </summary>
    Friend igramTwo() As String = New String() _
        {"ikonirsk", "verkuta", "berezova", "pionersky", _
        "serov", "selekhard", "inta", "pechora", "ovdel", _
        "ivdel", "tavia", "uray", "mezhdurechensky", _
        "tara", "syrgut", "serdylosk", "igram"}
    ''' <summary>
    ''' Worked count: 11 entries, 10 destinations plus "ikonirsk".
    ''' </summary>
    Friend ikonirskTwo() As String = New String() _
        {"serdylosk", "verkuta", "igram", "selekhard", _
        "syrgut", "inta", "berezova", "pionersky", "serov", _
        "tara", "ikonirsk"}
    ''' <summary>
    ''' Worked count: 10 entries, 9 destinations plus "syrgut", which sits last.
    ''' </summary>
    Friend syrgutTwo() As String = New String() _
        {"serdylosk", "ikonirsk", "selekhard", "tara", _
        "verkuta", "igram", "serov", "mezhdurechensky", _
        "omsk", "syrgut"}
    ''' <summary>
    ''' Worked count: 13 entries, 12 destinations plus "selekhard".
    ''' </summary>
    Friend selekhardTwo() As String = New String() _
        {"syrgut", "ikonirsk", "igram", "serov", "tara", _
        "serdylosk", "verkuta", "berezova", "pionersky", _
        "uray", "mezhdurechensky", "omsk", "selekhard"}
    ''' <summary>
    ''' Worked count: 14 entries, 13 destinations plus "serov".
    ''' </summary>
    Friend serovTwo() As String = New String() _
        {"selekhard", "igram", "pionersky", "uray", _
        "mezhdurechensky", "tara", "verkuta", "ovdel", _
        "ivdel", "tavia", "turinsk", "kupeysk", "omsk", _
        "serov"}
    ''' <summary>
    ''' Worked count: 14 entries, 13 destinations plus "tara".
    ''' </summary>
    Friend taraTwo() As String = New String() _
        {"syrgut", "selekhard", "serov", "mezhdurechensky", _
        "omsk", "serdylosk", "ikonirsk", "igram", "pionersky", _
        "uray", "turinsk", "kupeysk", "atabasar", "tara"}
    ''' <summary>
    ''' Worked count: 18 entries. The long name is spelled "mezhdurechensky" here, in its field name
    ''' and in Names.pnames alike.
    ''' </summary>
    Friend mezhdurechenskyTwo() As String = New String() _
        {"tara", "serov", "uray", "turinsk", "kupeysk", _
        "omsk", "syrgut", "selekhard", "igram", "pionersky", _
        "tavia", "nizhniytagil", "revda", "sverdlovsk", "irbit", _
        "truitsk", "atabasar", "mezhdurechensky"}
    ''' <summary>
    ''' Worked count: 13 entries, 12 destinations plus "omsk".
    ''' </summary>
    Friend omskTwo() As String = New String() _
        {"tara", "mezhdurechensky", "kupeysk", "atabasar", _
        "syrgut", "selekhard", "serov", "uray", "turinsk", _
        "irbit", "truitsk", "saryshagen", "omsk"}
    ''' <summary>
    ''' Worked count: 17 entries, 16 destinations plus "kupeysk".
    ''' </summary>
    Friend kupeyskTwo() As String = New String() _
        {"mezhdurechensky", "turinsk", "irbit", "truitsk", _
        "atabasar", "omsk", "tara", "serov", "uray", _
        "tavia", "nizhniytagil", "revda", "sverdlovsk", _
        "bashkir", "atkas", "saryshagen", "kupeysk"}
    ''' <summary>
    ''' Worked count: 12 entries, 11 destinations plus "atabasar".
    ''' </summary>
    Friend atabasarTwo() As String = New String() _
        {"omsk", "kupeysk", "truitsk", "saryshagen", "tara", _
        "mezhdurechensky", "turinsk", "irbit", "bashkir", _
        "atkas", "chilli", "atabasar"}
    ''' <summary>
    ''' Both "truitsk" and "truitskodechorska" are region names. Code that finds this list by
    ''' building the field or key name from "truitsk" must compare whole strings, or it can pick up
    ''' the longer one.
    ''' </summary>
    Friend truitskTwo() As String = New String() _
        {"kupeysk", "irbit", "bashkir", "atkas", _
        "saryshagen", "atabasar", "omsk", "mezhdurechensky", _
        "turinsk", "irbit", "sverdlovsk", "orsk", _
        "magnitogorsk", "bayhonyr", "chilli", "truitsk"}
    ''' <summary>
    ''' Worked count: 12 entries, 11 destinations plus "saryshagen".
    ''' </summary>
    Friend saryshagenTwo() As String = New String() _
        {"atabasar", "truitsk", "atkas", "chilli", "omsk", _
        "kupeysk", "irbit", "bashkir", "magnitogorsk", _
        "bayhonyr", "tashkent", "saryshagen"}
    ''' <summary>
    ''' Worked count: 16 entries, 15 destinations plus "atkas".
    ''' </summary>
    Friend atkasTwo() As String = New String() _
        {"saryshagen", "truitsk", "bashkir", "magnitogorsk", _
        "bayhonyr", "chilli", "atabasar", "kupeysk", "irbit", _
        "sverdlovsk", "orsk", "dzusaly", "kental", "samarkand", _
        "tashkent", "atkas"}
    ''' <summary>
    ''' Worked count: 13 entries, 12 destinations plus "chilli".
    ''' </summary>
    Friend chilliTwo() As String = New String() _
        {"atkas", "bayhonyr", "tashkent", "saryshagen", "atabasar", _
        "truitsk", "bashkir", "magnitogorsk", "dzusaly", _
        "kental", "samarkand", "osh", "chilli"}
    ''' <summary>
    ''' Worked count: 18 entries, 17 destinations plus "bayhonyr".
    ''' </summary>
    Friend bayhonyrTwo() As String = New String() _
        {"atkas", "magnitogorsk", "dzusaly", "kental", _
        "samarkand", "tashkent", "chilli", "saryshagen", _
        "truitsk", "bashkir", "orsk", "nukus", "zarafshan", _
        "karshi", "dushanbe", "khorog", "osh", "bayhonyr"}
    ''' <summary>
    ''' Worked count: 18 entries, 17 destinations plus "dzusaly".
    ''' </summary>
    Friend dzusalyTwo() As String = New String() _
        {"magnitogorsk", "nukus", "zarafshan", "kental", _
        "bayhonyr", "chilli", "atkas", "bashkir", "orsk", _
        "muryiak", "nibitdag", "mary", "herat", "karshi", _
        "dushanbe", "samarkand", "tashkent", "dzusaly"}
    ''' <summary>
    ''' Worked count: 19 entries. It is one of the longer lists in this central block, running south
    ''' to "kabul" and "kerit".
    ''' </summary>
    Friend kentalTwo() As String = New String() _
        {"bayhonyr", "dzusaly", "zarafshan", "karshi", _
        "dushanbe", "samarkand", "chilli", "atkas", _
        "magnitogorsk", "nukus", "mary", "herat", _
        "kerit", "kabul", "kulyab", "khorog", "osh", _
        "tashkent", "kental"}
    ''' <summary>
    ''' Worked count: 12 entries, 11 destinations plus "tashkent".
    ''' </summary>
    Friend tashkentTwo() As String = New String() _
        {"chilli", "bayhonyr", "samarkand", "osh", "saryshagen", _
        "atkas", "magnitogorsk", "dzusaly", "kental", "dushanbe", _
        "khorog", "tashkent"}
    ''' <summary>
    ''' Worked count: 16 entries. Array.IndexOf(samarkandTwo, "kush") returns 13.
    ''' </summary>
    Friend samarkandTwo() As String = New String() _
        {"tashkent", "bayhonyr", "kental", "dushanbe", "khorog", _
        "osh", "chilli", "atkas", "magnitogorsk", "dzusaly", _
        "zarafshan", "karshi", "kabul", "kush", "kashmir", "samarkand"}
    ''' <summary>
    ''' Worked count: 11 entries, 10 destinations plus "osh".
    ''' </summary>
    Friend oshTwo() As String = New String() _
        {"tashkent", "samarkand", "khorog", "chilli", "bayhonyr", _
        "kental", "dushanbe", "kush", "kashmir", _
        "kulyab", "osh"}
    ''' <summary>
    ''' Worked count: 16 entries, 15 destinations plus "dushanbe".
    ''' </summary>
    Friend dushanbeTwo() As String = New String() _
        {"kental", "karshi", "kabul", "kulyab", "khorog", _
        "samarkand", "tashkent", "bayhonyr", "dzusaly", _
        "zarafshan", "herat", "kerit", "quandahar", _
        "kush", "kashmir", "dushanbe"}
    ''' <summary>
    ''' Worked count: 13 entries, 12 destinations plus "kulyab".
    ''' </summary>
    Friend kulyabTwo() As String = New String() _
        {"dushanbe", "kabul", "kush", "khorog", "osh", _
        "samarkand", "kental", "karshi", "kerit", _
        "quandahar", "lahore", "jammu", "kulyab"}
    ''' <summary>
    ''' Worked count: 14 entries, 13 destinations plus "khorog".
    ''' </summary>
    Friend khorogTwo() As String = New String() _
        {"osh", "samarkand", "dushanbe", "kulyab", "kush", _
        "kashmir", "tashkent", "bayhonyr", "kental", _
        "karshi", "kabul", "lahore", "jammu", "khorog"}
    ''' <summary>
    ''' Worked count: 11 entries, 10 destinations plus "kashmir".
    ''' </summary>
    Friend kashmirTwo() As String = New String() _
        {"khorog", "kush", "jammu", "osh", "samarkand", _
        "dushanbe", "kulyab", "kabul", "lahore", _
        "delhi", "kashmir"}
    ''' <summary>
    ''' Worked count: 12 entries, 11 destinations plus "jammu".
    ''' </summary>
    Friend jammuTwo() As String = New String() _
        {"kashmir", "kush", "lahore", "delhi", "khorog", _
        "kulyab", "kabul", "quandahar", "punjab", _
        "ajmermerwara", "rampur", "jammu"}
    ''' <summary>
    ''' Worked count: 15 entries, 14 destinations plus "kush".
    ''' </summary>
    Friend kushTwo() As String = New String() _
        {"khorog", "kulyab", "kabul", "lahore", "jammu", _
        "kashmir", "osh", "samarkand", "dushanbe", _
        "karshi", "kerit", "quandahar", "punjab", "delhi", "kush"}
    ''' <summary>
    ''' Worked count: 17 entries, 16 destinations plus "lahore".
    ''' </summary>
    Friend lahoreTwo() As String = New String() _
        {"kush", "kabul", "quandahar", "punjab", "delhi", _
        "jammu", "khorog", "kulyab", "karshi", "kerit", _
        "istal", "karachi", "anmadabad", "ajmermerwara", _
        "rampur", "dushanbe", "lahore"}
    ''' <summary>
    ''' Worked count: 16 entries, 15 destinations plus "punjab".
    ''' </summary>
    Friend punjabTwo() As String = New String() _
        {"lahore", "quandahar", "karachi", "anmadabad", _
        "ajmermerwara", "delhi", "kush", "jammu", "kabul", _
        "kerit", "istal", "lar", "ahmeanagar", "berar", _
        "rampur", "punjab"}
    ''' <summary>
    ''' Worked count: 15 entries. It reaches west to "yazd" and "shiraz".
    ''' </summary>
    Friend karachiTwo() As String = New String() _
        {"quandahar", "istal", "lar", "anmadabad", "punjab", _
        "kabul", "kerit", "tedzhen", "yazd", "shiraz", _
        "ahmeanagar", "ajmermerwara", "delhi", "lahore", "karachi"}
    ''' <summary>
    ''' Worked count: 14 entries. The region is spelled "anmadabad" here and in every list that
    ''' names it in this block.
    ''' </summary>
    Friend anmadabadTwo() As String = New String() _
        {"punjab", "karachi", "ahmeanagar", "ajmermerwara", _
        "lahore", "quandahar", "istal", "lar", "rampur", "berar", _
        "bombay", "bidar", "delhi", "anmadabad"}
    ''' <summary>
    ''' Worked count: 15 entries, 14 destinations plus "delhi".
    ''' </summary>
    Friend delhiTwo() As String = New String() _
        {"lahore", "punjab", "ajmermerwara", "rampur", _
        "jammu", "kashmir", "kush", "kabul", "quandahar", _
        "karachi", "anmadabad", "ahmeanagar", "berar", _
        "gundvan", "delhi"}
    ''' <summary>
    ''' Worked count: 14 entries, 13 destinations plus "ajmermerwara".
    ''' </summary>
    Friend ajmermerwaraTwo() As String = New String() _
        {"delhi", "punjab", "anmadabad", "ahmeanagar", _
        "berar", "rampur", "jammu", "lahore", _
        "quandahar", "karachi", "bombay", "bidar", _
        "gundvan", "ajmermerwara"}
    ''' <summary>
    ''' Worked count: 11 entries, 10 destinations plus "rampur".
    ''' </summary>
    Friend rampurTwo() As String = New String() _
        {"delhi", "ajmermerwara", "berar", "gundvan", "jammu", _
        "lahore", "punjab", "anmadabad", "ahmeanagar", _
        "bidar", "rampur"}
    ''' <summary>
    ''' Worked count: 8 entries, 7 destinations plus "gundvan".
    ''' </summary>
    Friend gundvanTwo() As String = New String() _
        {"rampur", "berar", "bidar", "delhi", "ajmermerwara", _
        "ahmeanagar", "bombay", "gundvan"}
    ''' <summary>
    ''' Worked count: 10 entries, 9 destinations plus "berar".
    ''' </summary>
    Friend berarTwo() As String = New String() _
        {"rampur", "ajmermerwara", "ahmeanagar", "bidar", _
        "gundvan", "delhi", "punjab", "anmadabad", _
        "bombay", "berar"}
    ''' <summary>
    ''' Worked count: 11 entries. The region is spelled "ahmeanagar", so a lookup must use that
    ''' exact text.
    ''' </summary>
    Friend ahmeanagarTwo() As String = New String() _
        {"ajmermerwara", "anmadabad", "bombay", "bidar", _
        "berar", "rampur", "delhi", "punjab", "karachi", _
        "gundvan", "ahmeanagar"}
    ''' <summary>
    ''' Worked count: 8 entries, 7 destinations plus "bidar".
    ''' </summary>
    Friend bidarTwo() As String = New String() _
        {"gundvan", "berar", "ahmeanagar", "bombay", _
        "rampur", "ajmermerwara", "anmadabad", "bidar"}
    ''' <summary>
    ''' Worked count: 7 entries. Each of its six neighbours (ahmeanagar, bidar, gundvan, berar,
    ''' ajmermerwara, anmadabad) names "bombay" in its own list.
    ''' </summary>
    Friend bombayTwo() As String = New String() _
        {"ahmeanagar", "bidar", "gundvan", "berar", _
        "ajmermerwara", "anmadabad", "bombay"}
    ''' <summary>
    ''' The mixed-case names "nizhnyayaPesha" and "ustTsilMa" keep their capitals inside the string.
    ''' Under Visual Basic's default Option Compare Binary, a lookup spelled all lowercase would not
    ''' equal these entries.
    ''' </summary>
    Friend truitskodechorskaTwo() As String = New String() _
        {"irayel", "yarega", "ustkulom", "nyrob", _
        "voyvoz", "naryanmar", "pechora", "ovdel", _
        "usinsk", "nizhnyayaPesha", "ustTsilMa", "koslan", _
        "kirov", "kochevo", "perm", "ivdel", _
        "truitskodechorska"}
    ''' <summary>
    ''' Worked count: 20 entries. Both mixed-case names, "nizhnyayaPesha" and "ustTsilMa", appear
    ''' here, as do both "nizhniy" and "nizhniytagil".
    ''' </summary>
    Friend ustkulomTwo() As String = New String() _
        {"truitskodechorska", "yarega", "kirov", "kochevo", _
        "perm", "nyrob", "voyvoz", "irayel", "nizhnyayaPesha", _
        "ustTsilMa", "koslan", "maturovo", "nizhniy", "igra", _
        "vereshchagin", "osa", "nizhniytagil", "ivdel", _
        "ovdel", "ustkulom"}
    ''' <summary>
    ''' Worked count: 20 entries, 19 destinations plus "nyrob".
    ''' </summary>
    Friend nyrobTwo() As String = New String() _
        {"ovdel", "voyvoz", "truitskodechorska", "ustkulom", _
        "perm", "ivdel", "pionersky", "berezova", "pechora", _
        "naryanmar", "usinsk", "irayel", "yarega", "kirov", _
        "kochevo", "vereshchagin", "osa", "nizhniytagil", _
        "tavia", "nyrob"}
    ''' <summary>
    ''' Worked count: 19 entries, 18 destinations plus "ivdel".
    ''' </summary>
    Friend ivdelTwo() As String = New String() _
        {"pionersky", "ovdel", "nyrob", "perm", _
        "nizhniytagil", "tavia", "serov", "igram", _
        "berezova", "pechora", "voyvoz", "truitskodechorska", _
        "ustkulom", "vereshchagin", "osa", "revda", _
        "turinsk", "uray", "ivdel"}
    ''' <summary>
    ''' Worked count: 17 entries, 16 destinations plus "tavia".
    ''' </summary>
    Friend taviaTwo() As String = New String() _
        {"pionersky", "ivdel", "nizhniytagil", "turinsk", "uray", _
        "serov", "igram", "berezova", "ovdel", "nyrob", _
        "perm", "revda", "sverdlovsk", "irbit", "kupeysk", _
        "mezhdurechensky", "tavia"}
    ''' <summary>
    ''' Worked count: 17 entries, 16 destinations plus "uray".
    ''' </summary>
    Friend urayTwo() As String = New String() _
        {"serov", "tavia", "turinsk", "mezhdurechensky", _
        "selekhard", "igram", "berezova", "ivdel", _
        "nizhniytagil", "revda", "sverdlovsk", "irbit", _
        "kupeysk", "omsk", "tara", "pionersky", "uray"}
    ''' <summary>
    ''' Worked count: 22 entries, which is 21 destinations plus "turinsk", spread over six physical
    ''' lines joined by " _".
    ''' </summary>
    Friend turinskTwo() As String = New String() _
        {"uray", "tavia", "nizhniytagil", "revda", _
        "sverdlovsk", "irbit", "kupeysk", "mezhdurechensky", _
        "serov", "pionersky", "ivdel", "perm", "osa", _
        "zlatoust", "orenburg", "orsk", "bashkir", _
        "truitsk", "atabasar", "omsk", "tara", "turinsk"}
    ''' <summary>
    ''' "nizhniy" and "nizhniytagil" both appear and are different regions, so only a whole-string
    ''' match picks the right one.
    ''' </summary>
    Friend kochevoTwo() As String = New String() _
        {"ustkulom", "kirov", "igra", "vereshchagin", "perm", _
        "yarega", "koslan", "maturovo", "nizhniy", "vereshchagin", _
        "osa", "nizhniytagil", "ivdel", "nyrob", _
        "truitskodechorska", "kazan", "ufa", "samara", "kochevo"}
    ''' <summary>
    ''' Worked count: 22 entries, 21 destinations plus "perm". This ties turinskTwo for the longest
    ''' list in this part of the module.
    ''' </summary>
    Friend permTwo() As String = New String() _
        {"nyrob", "ustkulom", "kochevo", "vereshchagin", _
        "osa", "nizhniytagil", "ivdel", "pionersky", "ovdel", _
        "voyvoz", "truitskodechorska", "yarega", "kirov", _
        "igra", "kazan", "samara", "ufa", "zlatoust", _
        "revda", "turinsk", "tavia", "perm"}
    ''' <summary>
    ''' Worked count: 20 entries, 19 destinations plus "nizhniytagil".
    ''' </summary>
    Friend nizhniytagilTwo() As String = New String() _
        {"ivdel", "perm", "osa", "revda", "turinsk", "tavia", _
        "pionersky", "ovdel", "nyrob", "ustkulom", "kochevo", _
        "vereshchagin", "ufa", "zlatoust", "sverdlovsk", "irbit", _
        "kupeysk", "mezhdurechensky", "uray", "nizhniytagil"}
    ''' <summary>
    ''' Worked count: 21 entries, written as one long third line instead of being wrapped like its
    ''' neighbours.
    ''' </summary>
    Friend vereshchaginTwo() As String = New String() _
        {"kochevo", "igra", "kazan", "samara", "ufa", _
        "osa", "perm", "nizhniytagil", "ivdel", "nyrob", _
        "ustkulom", "kirov", "nizhniy", "alatyr", "penza", "sarai", "itil", "makat", "zlatoust", "revda", "vereshchagin"}
    ''' <summary>
    ''' Worked count: 19 entries, 18 destinations plus "osa".
    ''' </summary>
    Friend osaTwo() As String = New String() _
        {"perm", "vereshchagin", "ufa", "zlatoust", "revda", _
        "nizhniytagil", "ivdel", "nyrob", "ustkulom", "kochevo", _
        "igra", "kazan", "samara", "itil", "makat", _
        "orenburg", "sverdlovsk", "turinsk", "osa"}
    ''' <summary>
    ''' Worked count: 19 entries, 18 destinations plus "revda".
    ''' </summary>
    Friend revdaTwo() As String = New String() _
        {"nizhniytagil", "osa", "zlatoust", "sverdlovsk", "turinsk", _
        "kupeysk", "mezhdurechensky", "uray", "tavia", "ivdel", _
        "perm", "vereshchagin", "ufa", "makat", "orenburg", _
        "orsk", "bashkir", "irbit", "revda"}
    ''' <summary>
    ''' Worked count: 19 entries. Array.IndexOf(irbitTwo, "truitsk") returns 3.
    ''' </summary>
    Friend irbitTwo() As String = New String() _
        {"turinsk", "sverdlovsk", "bashkir", "truitsk", "kupeysk", "atkas", _
        "saryshagen", "atabasar", "omsk", "mezhdurechensky", "uray", "tavia", _
        "nizhniytagil", "revda", "zlatoust", "orenburg", "orsk", "magnitogorsk", "irbit"}
    ''' <summary>
    ''' Worked count: 19 entries, reaching south-west to "astrakhan" and "sarai".
    ''' </summary>
    Friend ufaTwo() As String = New String() _
        {"vereshchagin", "samara", "osa", "itil", "makat", _
        "zlatoust", "perm", "kochevo", "igra", "kazan", _
        "penza", "sarai", "astrakhan", "novyy", "orenburg", _
        "sverdlovsk", "revda", "nizhniytagil", "ufa"}
    ''' <summary>
    ''' Worked count: 18 entries, 17 destinations plus "zlatoust".
    ''' </summary>
    Friend zlatoustTwo() As String = New String() _
        {"osa", "ufa", "makat", "orenburg", "sverdlovsk", _
        "revda", "turinsk", "nizhniytagil", "perm", "vereshchagin", _
        "samara", "itil", "novyy", "muryiak", "orsk", _
        "bashkir", "irbit", "zlatoust"}
    ''' <summary>
    ''' Worked count: 21 entries, 20 destinations plus "sverdlovsk".
    ''' </summary>
    Friend sverdlovskTwo() As String = New String() _
        {"irbit", "turinsk", "revda", "zlatoust", "orenburg", _
        "orsk", "bashkir", "truitsk", "kupeysk", "mezhdurechensky", _
        "uray", "tavia", "nizhniytagil", "osa", "ufa", "makat", _
        "novyy", "muryiak", "magnitogorsk", "atkas", "sverdlovsk"}
    ''' <summary>
    ''' Worked count: 18 entries, 17 destinations plus "bashkir".
    ''' </summary>
    Friend bashkirTwo() As String = New String() _
        {"irbit", "sverdlovsk", "orsk", "magnitogorsk", _
        "atkas", "truitsk", "saryshagen", "atabasar", _
        "kupeysk", "turinsk", "revda", "zlatoust", _
        "orenburg", "muryiak", "dzusaly", "bayhonyr", _
        "chilli", "bashkir"}
    ''' <summary>
    ''' Worked count: 16 entries, 15 destinations plus "makat".
    ''' </summary>
    Friend makatTwo() As String = New String() _
        {"ufa", "itil", "novyy", "orenburg", "zlatoust", _
        "sverdlovsk", "revda", "osa", "vereshchagin", _
        "samara", "sarai", "astrakhan", "nibitdag", _
        "muryiak", "orsk", "makat"}
    ''' <summary>
    ''' Worked count: 17 entries, 16 destinations plus "orenburg".
    ''' </summary>
    Friend orenburgTwo() As String = New String() _
        {"zlatoust", "makat", "novyy", "muryiak", _
        "orsk", "sverdlovsk", "irbit", "turinsk", _
        "revda", "osa", "ufa", "itil", "nibitdag", "nukus", "magnitogorsk", _
        "bashkir", "orenburg"}
    ''' <summary>
    ''' Worked count: 17 entries, 16 destinations plus "orsk".
    ''' </summary>
    Friend orskTwo() As String = New String() _
        {"sverdlovsk", "orenburg", "muryiak", "magnitogorsk", _
        "bashkir", "truitsk", "irbit", "turinsk", "revda", _
        "zlatoust", "makat", "novyy", "nukus", "dzusaly", "bayhonyr", "atkas", "orsk"}
    ''' <summary>
    ''' Worked count: 18 entries, 17 destinations plus "magnitogorsk".
    ''' </summary>
    Friend magnitogorskTwo() As String = New String() _
        {"bashkir", "orsk", "dzusaly", "bayhonyr", "atkas", _
        "saryshagen", "truitsk", "irbit", "sverdlovsk", _
        "orenburg", "muryiak", "nukus", "zarafshan", "kental", _
        "samarkand", "tashkent", "chilli", "magnitogorsk"}
    ''' <summary>
    ''' Reaches south to "mary" and "zarafshan" through the steppe names above.
    ''' </summary>
    Friend muryiakTwo() As String = New String() _
        {"orsk", "orenburg", "novyy", "nibitdag", "nukus", _
        "magnitogorsk", "bashkir", "sverdlovsk", "zlatoust", _
        "makat", "nibitdag", "mary", "zarafshan", _
        "dzusaly", "muryiak"}
    ''' <summary>
    ''' Worked count: 14 entries. "novyy" is second to last and "nukus" follows it, so the region's
    ''' own name cannot be found by position alone.
    ''' </summary>
    Friend novyyTwo() As String = New String() _
        {"muryiak", "orenburg", "makat", "nibitdag", "orsk", _
        "sverdlovsk", "zlatoust", "ufa", "itil", _
        "gasankuli", "mary", "zarafshan", "novyy", "nukus"}
    ''' <summary>
    ''' Worked count: 15 entries, 14 destinations plus "nukus".
    ''' </summary>
    Friend nukusTwo() As String = New String() _
        {"muryiak", "nibitdag", "mary", "zarafshan", _
        "dzusaly", "kental", "bayhonyr", "magnitogorsk", _
        "orsk", "orenburg", "novyy", "gasankuli", "herat", _
        "karshi", "nukus"}
    ''' <summary>
    ''' Worked count: 15 entries. It bridges into the Persian lists through "sari" and "isfahan".
    ''' </summary>
    Friend nibitdagTwo() As String = New String() _
        {"novyy", "muryiak", "gasankuli", "mary", _
        "nukus", "dzusaly", "orsk", "orenburg", "makat", _
        "sari", "isfahan", "tedzhen", "herat", "zarafshan", "nibitdag"}

    ''' <summary>
    ''' This block and the ones after it are indented differently and separated by blank lines. The
    ''' extra whitespace inside the braces has no effect on the array contents.
    ''' </summary>
    Friend zarafshanTwo() As String = New String() _
        {"dzusaly", "nukus", "mary", "herat", "karshi", _
            "kental", "dushanbe", "samarkand", "bayhonyr", _
            "magnitogorsk", "muryiak", "nibitdag", "gasankuli", _
            "tedzhen", "kerit", "kabul", "zarafshan"}

    ''' <summary>
    ''' Worked count: 15 entries, 14 destinations plus "mary". The braces are indented further than
    ''' the field line; that spacing does not change the array.
    ''' </summary>
    Friend maryTwo() As String = New String() _
             {"nukus", "nibitdag", "gasankuli", "herat", _
             "zarafshan", "kental", "dzusaly", "muryiak", _
             "novyy", "sari", "tedzhen", "isfahan", "kerit", "karshi", "mary"}

    ''' <summary>
    ''' Worked count: 19 entries. It reaches the far side of the Persian block, as far as "mosul"
    ''' and "shiraz".
    ''' </summary>
    Friend gasankuliTwo() As String = New String() _
        {"nibitdag", "sari", "isfahan", "tedzhen", "herat", _
        "mary", "istal", "kerit", "karshi", "zarafshan", _
        "nukus", "muryiak", "novyy", "rasht", "mosul", "hamadan", "shiraz", "yazd", "gasankuli"}

    ''' <summary>
    ''' Worked count: 18 entries, all but the first five on one long line.
    ''' </summary>
    Friend heratTwo() As String = New String() _
        {"zarafshan", "mary", "gasankuli", "tedzhen", "kerit", _
        "karshi", "dushanbe", "kental", "dzusaly", "nukus", "nibitdag", "sari", "isfahan", "yazd", "istal", "quandahar", "kabul", "herat"}

    ''' <summary>
    ''' Worked count: 20 entries, 19 destinations plus "karshi".
    ''' </summary>
    Friend karshiTwo() As String = New String() _
        {"dushanbe", "kental", "zarafshan", "herat", "kerit", "kabul", "kulyab", "khorog", "samarkand", _
         "bayhonyr", "dzusaly", "nukus", "mary", "gasankuli", "tedzhen", "istal", "quandahar", "lahore", "kush", "karshi"}

    ''' <summary>
    ''' Worked count: 18 entries, 17 destinations plus "tedzhen".
    ''' </summary>
    Friend tedzhenTwo() As String = New String() _
        {"gasankuli", "isfahan", "yazd", "istal", "kerit", "herat", "karachi", _
        "quandahar", "kabul", "karshi", "zarafshan", "mary", "nibitdag", "sari", "hamadan", "shiraz", "lar", "tedzhen"}

    ''' <summary>
    ''' Worked count: 20 entries. It reaches the Indian block through "punjab" and "lahore".
    ''' </summary>
    Friend keritTwo() As String = New String() _
        {"karshi", "herat", "tedzhen", "istal", "quandahar", "kabul", "kulyab", "dushanbe", "kental", _
         "zarafshan", "mary", "gasankuli", "isfahan", "yazd", "lar", "karachi", "punjab", "lahore", "kush", "kerit"}

    ''' <summary>
    ''' Worked count: 20 entries, 19 destinations plus "kabul".
    ''' </summary>
    Friend kabulTwo() As String = New String() _
        {"karshi", "kerit", "quandahar", "lahore", "kush", "kulyab", "dushanbe", "khorog", "samarkand", "kental", _
         "zarafshan", "herat", "tedzhen", "istal", "karachi", "punjab", "delhi", "jammu", "kashmir", "kabul"}

    ''' <summary>
    ''' Worked count: 19 entries, 18 destinations plus "quandahar".
    ''' </summary>
    Friend quandaharTwo() As String = New String() _
        {"kerit", "istal", "karachi", "punjab", "lahore", "kabul", "kulyab", "dushanbe", "karshi", "herat", _
         "tedzhen", "yazd", "lar", "anmadabad", "ajmermerwara", "delhi", "jammu", "kashmir", "quandahar"}

    ''' <summary>
    ''' Worked count: 16 entries, 15 destinations plus "istal".
    ''' </summary>
    Friend istalTwo() As String = New String() _
        {"kerit", "tedzhen", "yazd", "lar", "karachi", "quandahar", "kabul", "karshi", "herat", _
         "gasankuli", "isfahan", "shiraz", "anmadabad", "punjab", "lahore", "istal"}

    ''' <summary>
    ''' "kirov" and "kirovsk" are distinct regions. A key built by trimming or matching on a prefix
    ''' would confuse them.
    ''' </summary>
    Friend kirovTwo() As String = New String() _
        {"yarega", "koslan", "maturovo", "nizhniy", "igra", "kochevo", "ustkulom", "irayel", "nizhnyayaPesha", _
         "ustTsilMa", "vazhgort", "vologda", "yaroslavi", "vladimir", "alatyr", "kazan", "vereshchagin", "perm", "nyrob", "kirov", _
         "truitskodechorska", "kirov"}

    ''' <summary>
    ''' "nizhniy", "nizhniytagil" and "nizhnyayaPesha" are three separate regions, so a lookup must
    ''' compare the full string.
    ''' </summary>
    Friend nizhniyTwo() As String = New String() _
        {"maturovo", "vladimir", "alatyr", "kazan", "igra", "kirov", "yarega", "koslan", "vologda", "yaroslavi", _
         "moscow", "kolomno", "tambov", "penza", "samara", "vereshchagin", "kochevo", "ustkulom", "truitskodechorska", _
         "kirov", "nizhniy"}

    ''' <summary>
    ''' Worked count: 17 entries, 16 destinations plus "igra".
    ''' </summary>
    Friend igraTwo() As String = New String() _
        {"kirov", "nizhniy", "kazan", "vereshchagin", "kochevo", "ufa", "osa", "perm", "ustkulom", "yarega", "koslan", _
         "maturovo", "vladimir", "alatyr", "penza", "samara", "igra"}

    ''' <summary>
    ''' Worked count: 19 entries. The region is spelled "raizan" here, as in Names.pnames.
    ''' </summary>
    Friend alatyrTwo() As String = New String() _
        {"vladimir", "kolomno", "tambov", "penza", "kazan", "nizhniy", "kirov", "maturovo", "yaroslavi", "moscow", _
         "podolsk", "raizan", "gryazi", "yelan", "sarai", "samara", "vereshchagin", "igra", "alatyr"}

    ''' <summary>
    ''' Worked count: 20 entries, 19 destinations plus "kazan".
    ''' </summary>
    Friend kazanTwo() As String = New String() _
        {"igra", "nizhniy", "alatyr", "penza", "samara", "vereshchagin", "kirov", "maturovo", "vladimir", "kolomno", _
         "tambov", "gryazi", "yelan", "sarai", "itil", "ufa", "osa", "perm", "kochevo", "kazan"}

    ''' <summary>
    ''' Worked count: 17 entries, 16 destinations plus "tambov".
    ''' </summary>
    Friend tambovTwo() As String = New String() _
        {"alatyr", "kolomno", "raizan", "gryazi", "penza", "kazan", "nizhniy", "vladimir", "moscow", _
         "podolsk", "tula", "orel", "kramatorsk", "yelan", "sarai", "samara", "tambov"}

    ''' <summary>
    ''' Worked count: 21 entries. It reaches from "vereshchagin" in the north to "kizlyar" and
    ''' "krasnodar" in the south.
    ''' </summary>
    Friend penzaTwo() As String = New String() _
        {"kazan", "alatyr", "tambov", "gryazi", "yelan", "sarai", "samara", "vereshchagin", _
         "igra", "nizhniy", "vladimir", "kolomno", "raizan", "orel", "kramatorsk", "krasnodar", _
         "kizlyar", "astrakhan", "itil", "ufa", "penza"}

    ''' <summary>
    ''' Worked count: 19 entries, 18 destinations plus "samara".
    ''' </summary>
    Friend samaraTwo() As String = New String() _
        {"kazan", "penza", "sarai", "itil", "ufa", "vereshchagin", "makat", "zlatoust", "osa", "perm", _
         "kochevo", "igra", "nizhniy", "alatyr", "tambov", "gryazi", "yelan", "astrakhan", "samara"}

    ''' <summary>
    ''' Worked count: 16 entries, 15 destinations plus "sarai".
    ''' </summary>
    Friend saraiTwo() As String = New String() _
        {"samara", "penza", "yelan", "astrakhan", "itil", "makat", "ufa", "vereshchagin", _
         "kazan", "alatyr", "tambov", "gryazi", "kramatorsk", "krasnodar", "kizlyar", _
         "sarai"}

    ''' <summary>
    ''' It spans from "kolomno" to the Black Sea names "caffa" and "tana".
    ''' </summary>
    Friend gryaziTwo() As String = New String() _
        {"tambov", "raizan", "orel", "kramatorsk", "yelan", "penza", "kazan", "alatyr", "kolomno", _
         "podolsk", "tula", "orel", "caffa", "tana", "krasnodar", "kizlyar", "astrakhan", "sarai", "samara", _
         "kharkov", "bryansk", "gryazi"}

    ''' <summary>
    ''' Worked count: 20 entries, reaching "tblilisi" and "derbent".
    ''' </summary>
    Friend yelanTwo() As String = New String() _
        {"sarai", "penza", "gryazi", "kramatorsk", "krasnodar", "kizlyar", "astrakhan", "itil", "samara", _
         "kazan", "alatyr", "tambov", "raizan", "orel", "kharkov", "caffa", "tana", "tblilisi", "derbent", "yelan"}

    ''' <summary>
    ''' Worked count: 15 entries, written on a single line.
    ''' </summary>
    Friend itilTwo() As String = New String() _
        {"ufa", "samara", "sarai", "astrakhan", "makat", "novyy", "orenburg", "zlatoust", "osa", "vereshchagin", "kazan", "penza", "yelan", "kizlyar", "itil"}

    ''' <summary>
    ''' Worked count: 12 entries, 11 destinations plus "astrakhan".
    ''' </summary>
    Friend astrakhanTwo() As String = New String() _
        {"sarai", "yelan", "kizlyar", "itil", "makat", "ufa", "samara", "penza", "gryazi", "kramatorsk", "krasnodar", "astrakhan"}

    ''' <summary>
    ''' Worked count: 18 entries, 17 destinations plus "raizan".
    ''' </summary>
    Friend raizanTwo() As String = New String() _
        {"kolomno", "podolsk", "tula", "orel", "gryazi", "tambov", "vladimir", "moscow", "tver", "smolensk", "bryansk", "kharkov", "kramatorsk", "yelan", _
         "minsk", "penza", "alatyr", "raizan"}

    ''' <summary>
    ''' Worked count: 13 entries, 12 destinations plus "kizlyar".
    ''' </summary>
    Friend kizlyarTwo() As String = New String() _
        {"astrakhan", "yelan", "krasnodar", "derbent", "itil", "sarai", "penza", "gryazi", "kramatorsk", "tana", "tblilisi", "baku", "kizlyar"}

    ''' <summary>
    ''' Worked count: 18 entries, 17 destinations plus "krasnodar".
    ''' </summary>
    Friend krasnodarTwo() As String = New String() _
        {"yelan", "kramatorsk", "tana", "tblilisi", "derbent", "kizlyar", "astrakhan", "sarai", "penza", "gryazi", "orel", _
         "kharkov", "caffa", "trebizond", "mardin", "tabriz", "baku", "krasnodar"}

    ''' <summary>
    ''' Worked count: 13 entries, 12 destinations plus "derbent".
    ''' </summary>
    Friend derbentTwo() As String = New String() _
        {"kizlyar", "krasnodar", "tblilisi", "baku", "astrakhan", "yelan", "kramatorsk", "tana", "trebizond", "mardin", "tabriz", "rasht", "derbent"}

    ''' <summary>
    ''' Worked count: 17 entries. The region is spelled "tblilisi", the same text as in
    ''' Names.pnames.
    ''' </summary>
    Friend tblilisiTwo() As String = New String() _
        {"derbent", "krasnodar", "trebizond", "mardin", "tabriz", "baku", "kizlyar", "yelan", "kramatorsk", "tana", "samsun", "kayseri", "dulgadir", "nineveh", "mosul", "rasht", "tblilisi"}

    ''' <summary>
    ''' Worked count: 13 entries, 12 destinations plus "dulgadir".
    ''' </summary>
    Friend dulgadirTwo() As String = New String() _
        {"trebizond", "kayseri", "sis", "nineveh", "mardin", "tblilisi", "samsun", "konya", "aleppo", "baghdad", "mosul", "tabriz", "dulgadir"}

    ''' <summary>
    ''' Worked count: 12 entries, 11 destinations plus "baku".
    ''' </summary>
    Friend bakuTwo() As String = New String() _
        {"derbent", "tblilisi", "tabriz", "rasht", "kizlyar", "krasnodar", "trebizond", "mardin", "nineveh", "mosul", "sari", "baku"}

    ''' <summary>
    ''' Worked count: 17 entries, 16 destinations plus "tabriz".
    ''' </summary>
    Friend tabrizTwo() As String = New String() _
        {"tblilisi", "mardin", "nineveh", "mosul", "rasht", "baku", "derbent", "krasnodar", "trebizond", "dulgadir", "sis", "aleppo", "baghdad", "basra", "hamadan", "sari", "tabriz"}

    ''' <summary>
    ''' Worked count: 16 entries, 15 destinations plus "mardin".
    ''' </summary>
    Friend mardinTwo() As String = New String() _
        {"tblilisi", "trebizond", "dulgadir", "nineveh", "tabriz", "derbent", "krasnodar", "samsun", "kayseri", "sis", "aleppo", "baghdad", "mosul", "rasht", "baku", "mardin"}

    ''' <summary>
    ''' Worked count: 19 entries, 18 destinations plus "nineveh".
    ''' </summary>
    Friend ninevehTwo() As String = New String() _
        {"tabriz", "mardin", "dulgadir", "sis", "aleppo", "baghdad", "mosul", "tblilisi", "trebizond", "kayseri", "konya", "damascus", "sakaka", "basra", "hamadan", "sari", "rasht", "baku", "nineveh"}

    ''' <summary>
    ''' Worked count: 14 entries, 13 destinations plus "rasht".
    ''' </summary>
    Friend rashtTwo() As String = New String() _
        {"baku", "tabriz", "mosul", "sari", "derbent", "tblilisi", "mardin", "nineveh", "baghdad", "basra", "hamadan", "isfahan", "gasankuli", "rasht"}

    ''' <summary>
    ''' Worked count: 20 entries, reaching from "tblilisi" to "riyadh".
    ''' </summary>
    Friend mosulTwo() As String = New String() _
        {"rasht", "tabriz", "nineveh", "baghdad", "basra", "hamadan", "sari", "baku", "tblilisi", "mardin", "dulgadir", "sis", "aleppo", "damascus", "sakaka", "riyadh", "shiraz", "isfahan", "gasankuli", "mosul"}

    ''' <summary>
    ''' Worked count: 17 entries, 16 destinations plus "sari".
    ''' </summary>
    Friend sariTwo() As String = New String() _
        {"rasht", "mosul", "hamadan", "isfahan", "gasankuli", "nibitdag", "mary", "herat", "tedzhen", _
         "yazd", "shiraz", "basra", "baghdad", "nineveh", "tabriz", "baku", "sari"}

    ''' <summary>
    ''' Worked count: 16 entries, 15 destinations plus "hamadan".
    ''' </summary>
    Friend hamadanTwo() As String = New String() _
        {"sari", "mosul", "basra", "shiraz", "isfahan", "gasankuli", "tedzhen", "yazd", "lar", _
         "riyadh", "sakaka", "baghdad", "nineveh", "tabriz", "rasht", "hamadan"}

    ''' <summary>
    ''' Worked count: 16 entries, 15 destinations plus "isfahan".
    ''' </summary>
    Friend isfahanTwo() As String = New String() _
        {"gasankuli", "sari", "hamadan", "shiraz", "yazd", "tedzhen", "nibitdag", "mary", "herat", "kerit", _
         "istal", "lar", "basra", "mosul", "rasht", "isfahan"}

    ''' <summary>
    ''' Worked count: 20 entries. Array.IndexOf(baghdadTwo, "jerusalem") returns 11.
    ''' </summary>
    Friend baghdadTwo() As String = New String() _
        {"nineveh", "aleppo", "damascus", "sakaka", "basra", "mosul", "rasht", "tabriz", "mardin", "dulgadir", "sis", "jerusalem", "maan", "khairbar", _
         "jabrin", "riyadh", "shiraz", "hamadan", "sari", "baghdad"}

    ''' <summary>
    ''' Worked count: 21 entries, 20 destinations plus "basra".
    ''' </summary>
    Friend basraTwo() As String = New String() _
        {"mosul", "baghdad", "sakaka", "riyadh", "shiraz", "hamadan", "sari", "rasht", "tabriz", "nineveh", "aleppo", "damascus", "jerusalem", "maan", "khairbar", _
         "jabrin", "qutif", "lar", "yazd", "isfahan", "basra"}

    ''' <summary>
    ''' Worked count: 15 entries, 14 destinations plus "shiraz".
    ''' </summary>
    Friend shirazTwo() As String = New String() _
        {"isfahan", "hamadan", "basra", "lar", "yazd", "karachi", "istal", "tedzhen", "gasankuli", "sari", _
         "mosul", "baghdad", "sakaka", "riyadh", "shiraz"}

    ''' <summary>
    ''' Worked count: 14 entries, 13 destinations plus "yazd".
    ''' </summary>
    Friend yazdTwo() As String = New String() _
        {"isfahan", "shiraz", "lar", "istal", "tedzhen", "gasankuli", "herat", "kerit", "quandahar", _
         "karachi", "basra", "hamadan", "sari", "yazd"}

    ''' <summary>
    ''' Worked count: 13 entries, 12 destinations plus "lar".
    ''' </summary>
    Friend larTwo() As String = New String() _
        {"yazd", "shiraz", "karachi", "istal", "anmadabad", "punjab", "quandahar", "kerit", _
         "tedzhen", "isfahan", "hamadan", "basra", "lar"}

    ''' <summary>
    ''' A one-element array: a piece here has no destination but its own region within two moves,
    ''' and Length is 1. No other list in this module names "cyprus", so nothing else reaches it
    ''' either.
    ''' </summary>
    Friend cyprusTwo() As String = New String() _
        {"cyprus"}

    ''' <summary>
    ''' Worked count: 20 entries. It reaches west to "alexandria" as well as across Arabia.
    ''' </summary>
    Friend sakakaTwo() As String = New String() _
        {"baghdad", "damascus", "jerusalem", "maan", "khairbar", "jabrin", "riyadh", "basra", "shiraz", "hamadan", "mosul", "nineveh", "aleppo", "alexandria", _
         "yenbo", "hamda", "abaili", "jebeldhanna", "qutif", "sakaka"}

    ''' <summary>
    ''' Worked count: 14 entries, 13 destinations plus "riyadh".
    ''' </summary>
    Friend riyadhTwo() As String = New String() _
        {"basra", "sakaka", "jabrin", "qutif", "shiraz", "hamadan", "mosul", "baghdad", "damascus", "jerusalem", "maan", "khairbar", "jebeldhanna", "riyadh"}

    ''' <summary>
    ''' Worked count: 18 entries, 17 destinations plus "khairbar".
    ''' </summary>
    Friend khairbarTwo() As String = New String() _
        {"sakaka", "maan", "yenbo", "hamda", "abaili", "jebeldhanna", "jabrin", "basra", "baghdad", "damascus", "jerusalem", "alexandria", "mecca", "oman", "sharjah", "qutif", "riyadh", "khairbar"}

    ''' <summary>
    ''' Worked count: 16 entries, 15 destinations plus "jabrin".
    ''' </summary>
    Friend jabrinTwo() As String = New String() _
        {"riyadh", "sakaka", "khairbar", "jebeldhanna", "qutif", "basra", "baghdad", "damascus", "jerusalem", "maan", "yenbo", "hamda", "abaili", "oman", "sharjah", "jabrin"}

    ''' <summary>
    ''' Worked count: 10 entries, 9 destinations plus "qutif".
    ''' </summary>
    Friend qutifTwo() As String = New String() _
        {"riyadh", "jabrin", "jebeldhanna", "basra", "sakaka", "khairbar", "abaili", "oman", "sharjah", "qutif"}

    ''' <summary>
    ''' Worked count: 12 entries, 11 destinations plus "jebeldhanna".
    ''' </summary>
    Friend jebeldhannaTwo() As String = New String() _
        {"qutif", "jabrin", "khairbar", "abaili", "oman", "sharjah", "riyadh", "sakaka", "maan", "yenbo", "hamda", "jebeldhanna"}

    ''' <summary>
    ''' Worked count: 7 entries, 6 destinations plus "sharjah".
    ''' </summary>
    Friend sharjahTwo() As String = New String() _
        {"jebeldhanna", "oman", "abaili", "khairbar", "jabrin", "qutif", "sharjah"}

    ''' <summary>
    ''' Worked count: 12 entries, 11 destinations plus "abaili".
    ''' </summary>
    Friend abailiTwo() As String = New String() _
        {"jebeldhanna", "khairbar", "hamda", "oman", "sharjah", "qutif", "jabrin", "sakaka", "maan", "yenbo", "mecca", "abaili"}

    ''' <summary>
    ''' Worked count: 10 entries, 9 destinations plus "hamda".
    ''' </summary>
    Friend hamdaTwo() As String = New String() _
        {"khairbar", "yenbo", "mecca", "abaili", "oman", "jebeldhanna", "jabrin", "sakaka", "maan", "hamda"}

    ''' <summary>
    ''' Worked count: 8 entries, 7 destinations plus "oman".
    ''' </summary>
    Friend omanTwo() As String = New String() _
        {"sharjah", "jebeldhanna", "abaili", "qutif", "jabrin", "khairbar", "hamda", "oman"}

    ''' <summary>
    ''' Worked count: 15 entries, 14 destinations plus "sis".
    ''' </summary>
    Friend sisTwo() As String = New String() _
        {"kayseri", "konya", "aleppo", "nineveh", "dulgadir", "trebizond", "samsun", "bursa", "germiyan", "damascus", "baghdad", "mosul", "tabriz", "mardin", "sis"}

    ''' <summary>
    ''' Worked count: 14 entries, 13 destinations plus "aleppo".
    ''' </summary>
    Friend aleppoTwo() As String = New String() _
        {"nineveh", "sis", "damascus", "baghdad", "konya", "kayseri", "dulgadir", "mardin", "tabriz", "mosul", "basra", "sakaka", "jerusalem", "aleppo"}

    ''' <summary>
    ''' The list is wrapped after "khairbar", and the second line continues the same array.
    ''' </summary>
    Friend damascusTwo() As String = New String() _
        {"aleppo", "jerusalem", "sakaka", "baghdad", "sis", "nineveh", "mosul", "basra", "jerusalem", "damascus", "khairbar", _
         "jabrin", "maan", "alexandria", "riyadh"}

    ''' <summary>
    ''' Worked count: 14 entries. It links the Levant lists to the Egyptian ones through "cairo" and
    ''' "elalamein".
    ''' </summary>
    Friend jerusalemTwo() As String = New String() _
        {"aleppo", "alexandria", "maan", "sakaka", "baghdad", "basra", "riyadh", "jabrin", "damascus", "khairbar", "yenbo", "cairo", "elalamein", "jerusalem"}

    ''' <summary>
    ''' Worked count: 17 entries, 16 destinations plus "maan".
    ''' </summary>
    Friend maanTwo() As String = New String() _
        {"sakaka", "jerusalem", "alexandria", "yenbo", "khairbar", "basra", "baghdad", "damascus", "elalamein", "cairo", "mecca", "hamda", "jebeldhanna", "abaili", "jabrin", "riyadh", "maan"}

    ''' <summary>
    ''' Worked count: 11 entries, 10 destinations plus "yenbo".
    ''' </summary>
    Friend yenboTwo() As String = New String() _
        {"maan", "mecca", "hamda", "khairbar", "abaili", "jebeldhanna", "jabrin", "sakaka", "jerusalem", "alexandria", "yenbo"}

    ''' <summary>
    ''' The list stays within the Arabian names and ends with "mecca" itself.
    ''' </summary>
    Friend meccaTwo() As String = New String() _
        {"yenbo", "hamda", "khairbar", "abaili", "khairbar", "maan", "mecca"}

    ''' <summary>
    ''' Worked count: 12 entries, 11 destinations plus "alexandria".
    ''' </summary>
    Friend alexandriaTwo() As String = New String() _
        {"jerusalem", "maan", "cairo", "elalamein", "yenbo", "khairbar", "sakaka", "damascus", "sohag", "asyut", "mersamatruh", "alexandria"}

    ''' <summary>
    ''' Worked count: 11 entries, 10 destinations plus "elalamein".
    ''' </summary>
    Friend elalameinTwo() As String = New String() _
        {"mersamatruh", "asyut", "cairo", "alexandria", "barce", "jalo", "jebelabyad", "sohag", "maan", "jerusalem", "elalamein"}

    ''' <summary>
    ''' Worked count: 11 entries, 10 destinations plus "mersamatruh".
    ''' </summary>
    Friend mersamatruhTwo() As String = New String() _
        {"barce", "jalo", "asyut", "elalamein", "essidr", "aozao", "jebelabyad", "sohag", "cairo", "alexandria", "mersamatruh"}

    ''' <summary>
    ''' Worked count: 10 entries, 9 destinations plus "cairo".
    ''' </summary>
    Friend cairoTwo() As String = New String() _
        {"alexandria", "elalamein", "asyut", "sohag", "maan", "jerusalem", "mersamatruh", "jalo", "jebelabyad", "cairo"}

    ''' <summary>
    ''' Worked count: 8 entries, 7 destinations plus "sohag".
    ''' </summary>
    Friend sohagTwo() As String = New String() _
        {"cairo", "asyut", "alexandria", "elalamein", "mersamatruh", "jalo", "jebelabyad", "sohag"}

    ''' <summary>
    ''' Worked count: 11 entries, 10 destinations plus "asyut".
    ''' </summary>
    Friend asyutTwo() As String = New String() _
        {"elalamein", "mersamatruh", "jalo", "jebelabyad", "sohag", "cairo", "alexandria", "barce", "essidr", "aozao", "asyut"}

    ''' <summary>
    ''' Worked count: 11 entries, 10 destinations plus "jebelabyad".
    ''' </summary>
    Friend jebelabyadTwo() As String = New String() _
        {"asyut", "jalo", "aozao", "sohag", "cairo", "elalamein", "mersamatruh", "barce", "essidr", "toummo", "jebelabyad"}

    ''' <summary>
    ''' Worked count: 12 entries, 11 destinations plus "jalo".
    ''' </summary>
    Friend jaloTwo() As String = New String() _
        {"jebelabyad", "asyut", "mersamatruh", "barce", "essidr", "aozao", "sohag", "cairo", "elalamein", "zwara", "toummo", "jalo"}

    ''' <summary>
    ''' Worked count: 10 entries, 9 destinations plus "barce".
    ''' </summary>
    Friend barceTwo() As String = New String() _
        {"essidr", "jalo", "mersamatruh", "elalamein", "asyut", "jebelabyad", "aozao", "toummo", "zwara", "barce"}

    ''' <summary>
    ''' Worked count: 12 entries. It reaches west to "kairouan" and "illizi".
    ''' </summary>
    Friend essidrTwo() As String = New String() _
        {"zwara", "toummo", "aozao", "jalo", "barce", "mersamatruh", "asyut", "jebelabyad", "ghat", "illizi", "kairouan", "essidr"}

    ''' <summary>
    ''' Worked count: 10 entries, 9 destinations plus "aozao".
    ''' </summary>
    Friend aozaoTwo() As String = New String() _
        {"jebelabyad", "jalo", "essidr", "toummo", "asyut", "mersamatruh", "barce", "zwara", "ghat", "aozao"}

    ''' <summary>
    ''' Worked count: 10 entries, 9 destinations plus "toummo".
    ''' </summary>
    Friend toummoTwo() As String = New String() _
        {"aozao", "essidr", "zwara", "ghat", "jebelabyad", "jalo", "barce", "kairouan", "illizi", "toummo"}

    ''' <summary>
    ''' Worked count: 8 entries, 7 destinations plus "ghat".
    ''' </summary>
    Friend ghatTwo() As String = New String() _
        {"zwara", "toummo", "illizi", "aozao", "essidr", "kairouan", "borjaomar", "ghat"}

    ''' <summary>
    ''' Worked count: 13 entries, 12 destinations plus "zwara".
    ''' </summary>
    Friend zwaraTwo() As String = New String() _
        {"kairouan", "illizi", "ghat", "toummo", "essidr", "barce", "jalo", "aozao", "borjaomar", "djelfa", "kabylia", "tunis", "zwara"}

    ''' <summary>
    ''' Worked count: 13 entries, 12 destinations plus "kairouan".
    ''' </summary>
    Friend kairouanTwo() As String = New String() _
        {"tunis", "kabylia", "djelfa", "borjaomar", "illizi", "zwara", "essidr", "toummo", "elgolea", "mecheria", "ghat", "elasnam", "kairouan"}

    ''' <summary>
    ''' Worked count: 8 entries, 7 destinations plus "tunis".
    ''' </summary>
    Friend tunisTwo() As String = New String() _
        {"kabylia", "kairouan", "zwara", "illizi", "borjaomar", "djelfa", "elasnam", "tunis"}

    ''' <summary>
    ''' Worked count: 11 entries, 10 destinations plus "kabylia".
    ''' </summary>
    Friend kabyliaTwo() As String = New String() _
        {"tunis", "elasnam", "djelfa", "kairouan", "zwara", "illizi", "borjaomar", "elgolea", "mecheria", "mostaganem", "kabylia"}

    ''' <summary>
    ''' Worked count: 14 entries, 13 destinations plus "djelfa".
    ''' </summary>
    Friend djelfaTwo() As String = New String() _
        {"kabylia", "elasnam", "mecheria", "elgolea", "borjaomar", "kairouan", "zwara", "tunis", "illizi", "mostaganem", "melilla", "timimoun", "berga", "djelfa"}

    ''' <summary>
    ''' Worked count: 11 entries, 10 destinations plus "illizi".
    ''' </summary>
    Friend illiziTwo() As String = New String() _
        {"zwara", "kairouan", "borjaomar", "toummo", "essidr", "tunis", "kabylia", "djelfa", "elgolea", "ghat", "illizi"}

    ''' <summary>
    ''' Worked count: 13 entries, 12 destinations plus "borjaomar".
    ''' </summary>
    Friend borjaomarTwo() As String = New String() _
        {"kairouan", "djelfa", "elgolea", "zwara", "ghat", "tunis", "kabylia", "elasnam", "mecheria", "timimoun", "berga", "illizi", "borjaomar"}

    ''' <summary>
    ''' It reaches "reggane" to the south-west and "kairouan" to the east.
    ''' </summary>
    Friend elgoleaTwo() As String = New String() _
        {"djelfa", "mecheria", "timimoun", "berga", "borjaomar", "illizi", "kairouan", "djelfa", "elasnam", "mostaganem", "melilla", "reggane", "elgolea"}

    ''' <summary>
    ''' Worked count: 14 entries, reaching the Moroccan names "meknes" to "zagora".
    ''' </summary>
    Friend timimounTwo() As String = New String() _
        {"mecheria", "melilla", "reggane", "berga", "elgolea", "borjaomar", "djelfa", "elasnam", "mostaganem", "meknes", "rabitsal", "marrakesh", "zagora", "timimoun"}

    ''' <summary>
    ''' Worked count: 9 entries, 8 destinations plus "berga".
    ''' </summary>
    Friend bergaTwo() As String = New String() _
        {"timimoun", "reggane", "elgolea", "borjaomar", "djelfa", "mecheria", "melilla", "zagora", "berga"}

    ''' <summary>
    ''' Worked count: 12 entries, 11 destinations plus "reggane".
    ''' </summary>
    Friend regganeTwo() As String = New String() _
        {"melilla", "zagora", "berga", "timimoun", "elgolea", "mecheria", "mostaganem", "meknes", "rabitsal", "marrakesh", "agadir", "reggane"}

    ''' <summary>
    ''' Worked count: 13 entries. It links to Iberia only through "tangier".
    ''' </summary>
    Friend mostaganemTwo() As String = New String() _
        {"elasnam", "mecheria", "melilla", "meknes", "kabylia", "djelfa", "elgolea", "timimoun", "reggane", "zagora", "rabitsal", "tangier", "mostaganem"}

    ''' <summary>
    ''' Worked count: 12 entries, 11 destinations plus "elasnam".
    ''' </summary>
    Friend elasnamTwo() As String = New String() _
        {"mostaganem", "mecheria", "djelfa", "kabylia", "tunis", "kairouan", "borjaomar", "elgolea", "timimoun", "melilla", "meknes", "elasnam"}

    ''' <summary>
    ''' Worked count: 16 entries, 15 destinations plus "mecheria".
    ''' </summary>
    Friend mecheriaTwo() As String = New String() _
        {"elasnam", "mostaganem", "melilla", "timimoun", "elgolea", "djelfa", "kabylia", "kairouan", "borjaomar", "berga", "reggane", "zagora", "marrakesh", "rabitsal", "meknes", "mecheria"}

    ''' <summary>
    ''' Worked count: 12 entries, 11 destinations plus "usinsk".
    ''' </summary>
    Friend usinskTwo() As String = New String() _
        {"naryanmar", "voyvoz", "irayel", "nizhnyayaPesha", "pechora", "ovdel", "nyrob", "truitskodechorska", _
         "yarega", "ustTsilMa", "olindiga", "usinsk"}

    ''' <summary>
    ''' The field name and the string both keep the capital "P". Code that builds a lookup key by
    ''' lowercasing a region name would not find "nizhnyayaPesha" under the default binary
    ''' comparison.
    ''' </summary>
    Friend nizhnyayaPeshaTwo() As String = New String() _
        {"olindiga", "ustTsilMa", "yarega", "irayel", "usinsk", "naryanmar", "voyvoz", "truitskodechorska", _
         "ustkulom", "kirov", "koslan", "vazhgort", "mezen", "nizhnyayaPesha"}

    ''' <summary>
    ''' Worked count: 12 entries, 11 destinations plus "olindiga".
    ''' </summary>
    Friend olindigaTwo() As String = New String() _
        {"mezen", "vazhgort", "ustTsilMa", "nizhnyayaPesha", "usinsk", "irayel", "yarega", "koslan", "vologda", "rybinsk", "arkhangelsk", "olindiga"}

    ''' <summary>
    ''' Worked count: 16 entries. "ustTsilMa" keeps its capitals T and M in both the field name and
    ''' the string.
    ''' </summary>
    Friend ustTsilMaTwo() As String = New String() _
        {"olindiga", "vazhgort", "koslan", "yarega", "nizhnyayaPesha", "usinsk", "irayel", "truitskodechorska", _
         "ustkulom", "kirov", "maturovo", "vologda", "rybinsk", "arkhangelsk", "mezen", "ustTsilMa"}

    ''' <summary>
    ''' Worked count: 15 entries, 14 destinations plus "irayel".
    ''' </summary>
    Friend irayelTwo() As String = New String() _
        {"usinsk", "nizhnyayaPesha", "yarega", "truitskodechorska", "voyvoz", "naryanmar", "pechora", "ovdel", "nyrob", _
         "ustkulom", "kirov", "koslan", "ustTsilMa", "olindiga", "irayel"}

    ''' <summary>
    ''' Worked count: 19 entries, 18 destinations plus "yarega".
    ''' </summary>
    Friend yaregaTwo() As String = New String() _
        {"nizhnyayaPesha", "ustTsilMa", "koslan", "ustkulom", "truitskodechorska", "irayel", "usinsk", "olindiga", "vazhgort", _
         "vologda", "maturovo", "nizhniy", "igra", "kochevo", "perm", "nyrob", "voyvoz", "kirov", "yarega"}

    ''' <summary>
    ''' Worked count: 20 entries, 19 destinations plus "koslan".
    ''' </summary>
    Friend koslanTwo() As String = New String() _
        {"ustTsilMa", "vazhgort", "vologda", "maturovo", "kirov", "yarega", "irayel", "nizhnyayaPesha", "olindiga", _
         "mezen", "arkhangelsk", "rybinsk", "yaroslavi", "vladimir", "nizhniy", "igra", "kochevo", "ustkulom", _
         "truitskodechorska", "koslan"}

    ''' <summary>
    ''' Worked count: 15 entries, 14 destinations plus "vazhgort".
    ''' </summary>
    Friend vazhgortTwo() As String = New String() _
        {"olindiga", "mezen", "arkhangelsk", "rybinsk", "vologda", "koslan", "ustTsilMa", "yarega", "nizhnyayaPesha", _
         "onega", "kirovsk", "kirov", "yaroslavi", "maturovo", "vazhgort"}

    ''' <summary>
    ''' Worked count: 11 entries, 10 destinations plus "mezen".
    ''' </summary>
    Friend mezenTwo() As String = New String() _
        {"olindiga", "arkhangelsk", "vazhgort", "nizhnyayaPesha", "ustTsilMa", "koslan", "vologda", "rybinsk", _
         "onega", "kirovsk", "mezen"}

    ''' <summary>
    ''' Worked count: 15 entries. It reaches north-west to "kerets" and "kirovsk".
    ''' </summary>
    Friend arkhangelskTwo() As String = New String() _
        {"mezen", "onega", "rybinsk", "vazhgort", "olindiga", "ustTsilMa", "koslan", "vologda", "yaroslavi", "volochek", _
         "serdobol", "lendery", "kirovsk", "kerets", "arkhangelsk"}

    ''' <summary>
    ''' Worked count: 15 entries, 14 destinations plus "rybinsk".
    ''' </summary>
    Friend rybinskTwo() As String = New String() _
        {"vazhgort", "arkhangelsk", "onega", "yaroslavi", "vologda", "olindiga", "ustTsilMa", "koslan", "maturovo", _
         "vladimir", "serdobol", "lendery", "moscow", "volochek", "rybinsk"}

    ''' <summary>
    ''' Worked count: 19 entries, reaching Finland through "kotka" and "koupio".
    ''' </summary>
    Friend onegaTwo() As String = New String() _
        {"arkhangelsk", "lendery", "serdobol", "volochek", "yaroslavi", "rybinsk", "mezen", "vazhgort", "vologda", _
         "maturovo", "vladimir", "moscow", "tver", "pskov", "novgorod", "kotka", "koupio", "kerets", "onega"}

    ''' <summary>
    ''' Worked count: 21 entries, 20 destinations plus "yaroslavi".
    ''' </summary>
    Friend yaroslaviTwo() As String = New String() _
        {"rybinsk", "onega", "volochek", "moscow", "vladimir", "maturovo", "vologda", "arkhangelsk", "vazhgort", _
         "koslan", "kirov", "nizhniy", "alatyr", "kolomno", "podolsk", "tver", "pskov", "novgorod", _
         "serdobol", "lendery", "yaroslavi"}

    ''' <summary>
    ''' Worked count: 20 entries. The two blank lines after it do not affect the module.
    ''' </summary>
    Friend maturovoTwo() As String = New String() _
        {"koslan", "vologda", "yaroslavi", "vladimir", "nizhniy", "kirov", "yarega", "ustTsilMa", "vazhgort", _
         "rybinsk", "onega", "volochek", "moscow", "kolomno", "alatyr", "kazan", "igra", "kochevo", "ustkulom", "maturovo"}


    ''' <summary>
    ''' Worked count: 17 entries, 16 destinations plus "vologda".
    ''' </summary>
    Friend vologdaTwo() As String = New String() _
        {"koslan", "vazhgort", "rybinsk", "yaroslavi", "maturovo", "yarega", "ustTsilMa", "olindiga", "mezen", "arkhangelsk", _
         "onega", "volochek", "moscow", "vladimir", "nizhniy", "kirov", "vologda"}

    ''' <summary>
    ''' Worked count: 20 entries, 19 destinations plus "vladimir".
    ''' </summary>
    Friend vladimirTwo() As String = New String() _
        {"maturovo", "yaroslavi", "moscow", "kolomno", "alatyr", "nizhniy", "koslan", "vologda", "rybinsk", "onega", _
         "volochek", "tver", "podolsk", "raizan", "tambov", "penza", "kazan", "igra", "kirov", "vladimir"}

    ''' <summary>
    ''' Worked count: 20 entries, 19 destinations plus "moscow".
    ''' </summary>
    Friend moscowTwo() As String = New String() _
        {"yaroslavi", "volochek", "tver", "podolsk", "kolomno", "vladimir", "maturovo", "vologda", "rybinsk", "onega", "serdobol", "novgorod", _
         "pskov", "smolensk", "tula", "raizan", "tambov", "alatyr", "nizhniy", "moscow"}

    ''' <summary>
    ''' Worked count: 17 entries, 16 destinations plus "kolomno".
    ''' </summary>
    Friend kolomnoTwo() As String = New String() _
        {"vladimir", "moscow", "podolsk", "raizan", "tambov", "alatyr", "kazan", "nizhniy", "maturovo", "yaroslavi", _
         "volochek", "tver", "tula", "orel", "gryazi", "penza", "kolomno"}

    ''' <summary>
    ''' Worked count: 17 entries, 16 destinations plus "podolsk".
    ''' </summary>
    Friend podolskTwo() As String = New String() _
        {"moscow", "tver", "tula", "raizan", "kolomno", "vladimir", "yaroslavi", "volochek", "pskov", "smolensk", _
         "minsk", "bryansk", "orel", "gryazi", "tambov", "alatyr", "podolsk"}

    ''' <summary>
    ''' Worked count: 21 entries, reaching "teutonicOrder" with its capital O.
    ''' </summary>
    Friend volochekTwo() As String = New String() _
        {"onega", "serdobol", "novgorod", "pskov", "tver", "moscow", "yaroslavi", "vladimir", "maturovo", _
         "vologda", "rybinsk", "arkhangelsk", "lendery", "koupio", "kotka", "teutonicOrder", "smolensk", "tula", _
         "podolsk", "kolomno", "volochek"}

    ''' <summary>
    ''' Worked count: 20 entries, 19 destinations plus "tver".
    ''' </summary>
    Friend tverTwo() As String = New String() _
        {"volochek", "pskov", "smolensk", "tula", "podolsk", "moscow", "kolomno", "vladimir", "yaroslavi", "onega", _
         "serdobol", "novgorod", "teutonicOrder", "kaunas", "warsaw", "minsk", "bryansk", "orel", "raizan", "tver"}

    ''' <summary>
    ''' Worked count: 17 entries, 16 destinations plus "pskov".
    ''' </summary>
    Friend pskovTwo() As String = New String() _
        {"novgorod", "teutonicOrder", "smolensk", "tver", "volochek", "podolsk", "moscow", "yaroslavi", "onega", "serdobol", "kotka", _
         "saarema", "kaunas", "warsaw", "minsk", "tula", "pskov"}

    ''' <summary>
    ''' Worked count: 16 entries, 15 destinations plus "novgorod".
    ''' </summary>
    Friend novgorodTwo() As String = New String() _
        {"kotka", "teutonicOrder", "pskov", "volochek", "serdobol", "tver", "moscow", "yaroslavi", "onega", "lendery", _
         "koupio", "helsinki", "saarema", "kaunas", "smolensk", "novgorod"}

    ''' <summary>
    ''' Worked count: 18 entries, 17 destinations plus "serdobol".
    ''' </summary>
    Friend serdobolTwo() As String = New String() _
        {"lendery", "koupio", "kotka", "novgorod", "volochek", "onega", "teutonicOrder", "pskov", "tver", "moscow", _
         "yaroslavi", "rybinsk", "arkhangelsk", "kerets", "vaasa", "helsinki", "lappi", "serdobol"}

    ''' <summary>
    ''' Worked count: 16 entries, 15 destinations plus "lendery".
    ''' </summary>
    Friend lenderyTwo() As String = New String() _
        {"kerets", "koupio", "serdobol", "onega", "arkhangelsk", "rybinsk", "yaroslavi", "volochek", "novgorod", "kotka", "helsinki", "vaasa", _
         "lappi", "nikel", "kirovsk", "lendery"}

    ''' <summary>
    ''' Worked count: 14 entries, 13 destinations plus "kerets".
    ''' </summary>
    Friend keretsTwo() As String = New String() _
        {"nikel", "norbotten", "lappi", "koupio", "lendery", "kirovsk", "finnmark", "vaasa", "helsinki", "kotka", "serdobol", _
         "onega", "arkhangelsk", "kerets"}

    ''' <summary>
    ''' Worked count: 13 entries, 12 destinations plus "kirovsk".
    ''' </summary>
    Friend kirovskTwo() As String = New String() _
        {"nikel", "kerets", "lendery", "koupio", "lappi", "norbotten", "finnmark", "arkhangelsk", "onega", "rybinsk", "vazhgort", "mezen", "kirovsk"}

    ''' <summary>
    ''' Worked count: 13 entries. It reaches the Swedish and Norwegian lists through "vasterbotten",
    ''' "kiruna" and "trons".
    ''' </summary>
    Friend nikelTwo() As String = New String() _
        {"finnmark", "norbotten", "kerets", "kirovsk", "lendery", "koupio", "lappi", "vaasa", "vasterbotten", "kiruna", "arkhangelsk", "trons", "nikel"}

    ''' <summary>
    ''' Worked count: 11 entries, 10 destinations plus "finnmark".
    ''' </summary>
    Friend finnmarkTwo() As String = New String() _
        {"trons", "kiruna", "norbotten", "nikel", "kirovsk", "kerets", "lappi", "vasterbotten", "vasternorrland", "nordland", "finnmark"}

    ''' <summary>
    ''' Worked count: 9 entries, 8 destinations plus "kiruna".
    ''' </summary>
    Friend kirunaTwo() As String = New String() _
        {"trons", "vasterbotten", "norbotten", "finnmark", "nordland", "vasternorrland", "lappi", "nikel", "kiruna"}

    ''' <summary>
    ''' Worked count: 13 entries. It reaches across the strait to "seville".
    ''' </summary>
    Friend meknesTwo() As String = New String() _
        {"mostaganem", "melilla", "rabitsal", "tangier", "elasnam", "mecheria", "timimoun", "reggane", "zagora", "marrakesh", "seville", "djelfa", "meknes"}

    ''' <summary>
    ''' Worked count: 15 entries, 14 destinations plus "melilla".
    ''' </summary>
    Friend melillaTwo() As String = New String() _
        {"meknes", "rabitsal", "marrakesh", "zagora", "reggane", "timimoun", "mecheria", "mostaganem", "elasnam", "djelfa", "elgolea", "berga", "agadir", "tangier", "melilla"}

    ''' <summary>
    ''' Worked count: 12 entries, 11 destinations plus "rabitsal".
    ''' </summary>
    Friend rabitsalTwo() As String = New String() _
        {"tangier", "marrakesh", "melilla", "meknes", "seville", "mostaganem", "mecheria", "timimoun", "reggane", "zagora", "agadir", "rabitsal"}

    ''' <summary>
    ''' Worked count: 11 entries, 10 destinations plus "marrakesh".
    ''' </summary>
    Friend marrakeshTwo() As String = New String() _
        {"rabitsal", "agadir", "zagora", "melilla", "tangier", "meknes", "mecheria", "timimoun", "reggane", "tarfava", "marrakesh"}

    ''' <summary>
    ''' Worked count: 12 entries, 11 destinations plus "zagora".
    ''' </summary>
    Friend zagoraTwo() As String = New String() _
        {"marrakesh", "agadir", "reggane", "melilla", "rabitsal", "meknes", "mostaganem", "mecheria", "timimoun", "berga", "tarfava", "zagora"}

    ''' <summary>
    ''' Worked count: 7 entries. Each of its six neighbours names "agadir" back in its own list.
    ''' </summary>
    Friend agadirTwo() As String = New String() _
        {"marrakesh", "zagora", "tarfava", "rabitsal", "melilla", "reggane", "agadir"}

    ''' <summary>
    ''' Worked count: 4 entries, which is agadir, marrakesh and zagora plus "tarfava" itself, so a
    ''' piece here has three destinations within two moves.
    ''' </summary>
    Friend tarfavaTwo() As String = New String() _
        {"agadir", "marrakesh", "zagora", "tarfava"}

    ''' <summary>
    ''' Worked count: 12 entries. It names Iberian regions (seville, grenada, cordoba, toledo,
    ''' portugal) beside North African ones, and sevilleTwo names "tangier" back.
    ''' </summary>
    Friend tangierTwo() As String = New String() _
        {"meknes", "rabitsal", "seville", "grenada", "cordoba", "toledo", "portugal", "mostaganem", "melilla", "marrakesh", "mecheria", "tangier"}

    ''' <summary>
    ''' Worked count: 20 entries, 19 destinations plus "orel".
    ''' </summary>
    Friend orelTwo() As String = New String() _
        {"tula", "bryansk", "kharkov", "kramatorsk", "gryazi", "raizan", "kolomno", "podolsk", "tver", _
         "smolensk", "minsk", "kiev", "moldavia", "caffa", "tana", _
         "krasnodar", "yelan", "penza", "tambov", "orel"}

    ''' <summary>
    ''' Worked count: 21 entries, 20 destinations plus "tula".
    ''' </summary>
    Friend tulaTwo() As String = New String() _
        {"tver", "smolensk", "bryansk", "orel", "podolsk", "minsk", "raizan", "kolomno", "moscow", "volochek", "pskov", _
         "teutonicOrder", "kaunas", "warsaw", "lvov", "kiev", "kharkov", "kramatorsk", "gryazi", "tambov", "tula"}

    ''' <summary>
    ''' Worked count: 16 entries, 15 destinations plus "bryansk".
    ''' </summary>
    Friend bryanskTwo() As String = New String() _
        {"tula", "orel", "kharkov", "kiev", "minsk", "raizan", "podolsk", "tver", "smolensk", "warsaw", "lvov", "moldavia", _
         "caffa", "kramatorsk", "gryazi", "bryansk"}

    ''' <summary>
    ''' Worked count: 18 entries, 17 destinations plus "kharkov".
    ''' </summary>
    Friend kharkovTwo() As String = New String() _
        {"orel", "bryansk", "kiev", "moldavia", "caffa", "kramatorsk", "gryazi", "tula", "minsk", "lvov", "bekesca", _
         "wallachia", "tana", "krasnodar", "yelan", "raizan", "wroclaw", "kharkov"}

    ''' <summary>
    ''' Worked count: 20 entries. It reaches from "caffa" to "constantinople" and west to "lusatia".
    ''' </summary>
    Friend moldaviaTwo() As String = New String() _
        {"caffa", "kharkov", "kiev", "lvov", "wroclaw", "bekesca", _
        "wallachia", "tana", "kramatorsk", "orel", "bryansk", "minsk", "warsaw", "poznan", "lusatia", _
        "banska", "buda", "serbia", "constantinople", "moldavia"}

    ''' <summary>
    ''' Worked count: 16 entries, 15 destinations plus "kiev".
    ''' </summary>
    Friend kievTwo() As String = New String() _
        {"bryansk", "minsk", "lvov", "moldavia", "kharkov", "caffa", "kramatorsk", "orel", "tula", "smolensk", _
        "warsaw", "poznan", "wroclaw", "bekesca", "wallachia", "kiev"}

    ''' <summary>
    ''' Worked count: 20 entries, 19 destinations plus "smolensk".
    ''' </summary>
    Friend smolenskTwo() As String = New String() _
        {"tula", "minsk", "warsaw", "kaunas", "teutonicOrder", "pskov", "tver", "raizan", "podolsk", "moscow", _
        "volochek", "novgorod", "saarema", "prussia", "poznan", "lvov", "kiev", "bryansk", "orel", "smolensk"}

    ''' <summary>
    ''' Worked count: 14 entries. The spelling "szezcein" must match Names.pnames exactly.
    ''' </summary>
    Friend kaunasTwo() As String = New String() _
        {"teutonicOrder", "prussia", "warsaw", "smolensk", "pskov", "novgorod", "saarema", _
         "szezcein", "poznan", "lvov", "minsk", "tula", "tver", "kaunas"}

    ''' <summary>
    ''' Worked count: 18 entries, 17 destinations plus "warsaw".
    ''' </summary>
    Friend warsawTwo() As String = New String() _
        {"kaunas", "prussia", "poznan", "lvov", "minsk", "tula", "bryansk", "kiev", _
         "moldavia", "wroclaw", "lusatia", "silesia", "szezcein", "teutonicOrder", _
         "pskov", "tver", "smolensk", "warsaw"}

    ''' <summary>
    ''' Worked count: 19 entries, 18 destinations plus "minsk".
    ''' </summary>
    Friend minskTwo() As String = New String() _
        {"smolensk", "warsaw", "lvov", "kiev", "bryansk", "tula", _
        "raizan", "podolsk", "tver", "pskov", "teutonicOrder", "kaunas", "prussia", _
         "poznan", "wroclaw", "moldavia", "kharkov", "orel", "minsk"}

    ''' <summary>
    ''' Worked count: 13 entries, 12 destinations plus "szezcein".
    ''' </summary>
    Friend szezceinTwo() As String = New String() _
        {"magdeburg", "poznan", "silesia", "prussia", "kaunas", "warsaw", "lvov", "wroclaw", "lusatia", _
         "bohemia", "nurenburg", "rostok", "szezcein"}

    ''' <summary>
    ''' Worked count: 20 entries, 19 destinations plus "poznan".
    ''' </summary>
    Friend poznanTwo() As String = New String() _
        {"silesia", "szezcein", "prussia", "warsaw", "lvov", "wroclaw", _
        "lusatia", "smolensk", "kaunas", "magdeburg", "nurenburg", "bohemia", "vienna", _
        "buda", "banska", "bekesca", "moldavia", "kiev", "minsk", "poznan"}

    ''' <summary>
    ''' Worked count: 20 entries, 19 destinations plus "lvov".
    ''' </summary>
    Friend lvovTwo() As String = New String() _
        {"minsk", "warsaw", "poznan", "wroclaw", "moldavia", "kiev", "kharkov", _
         "bryansk", "tula", "smolensk", "kaunas", "prussia", "szezcein", "silesia", _
         "lusatia", "banska", "bekesca", "wallachia", "caffa", "lvov"}

    ''' <summary>
    ''' Worked count: 20 entries, 19 destinations plus "wroclaw".
    ''' </summary>
    Friend wroclawTwo() As String = New String() _
        {"poznan", "lusatia", "banska", "bekesca", "moldavia", "lvov", "warsaw", _
        "prussia", "szezcein", "silesia", "bohemia", "vienna", "buda", "serbia", _
        "wallachia", "caffa", "kiev", "minsk", "kharkov", "wroclaw"}

    ''' <summary>
    ''' Worked count: 19 entries, 18 destinations plus "kramatorsk".
    ''' </summary>
    Friend kramatorskTwo() As String = New String() _
        {"yelan", "gryazi", "orel", "kharkov", "caffa", "tana", "krasnodar", "raizan", _
        "tula", "bryansk", "kiev", "moldavia", "tblilisi", "derbent", "astrakhan", _
        "sarai", "penza", "tambov", "kramatorsk"}

    ''' <summary>
    ''' Worked count: 15 entries, 14 destinations plus "caffa".
    ''' </summary>
    Friend caffaTwo() As String = New String() _
        {"kramatorsk", "kharkov", "tana", "wallachia", "bekesca", "wroclaw", "lvov", "kiev", "bryansk", _
         "orel", "gryazi", "yelan", "krasnodar", "moldavia", "caffa"}

    ''' <summary>
    ''' Worked count: 12 entries, 11 destinations plus "tana".
    ''' </summary>
    Friend tanaTwo() As String = New String() _
        {"kramatorsk", "caffa", "krasnodar", "moldavia", "kharkov", "orel", "gryazi", "yelan", "kizlyar", "derbent", "tblilisi", "tana"}

    ''' <summary>
    ''' Worked count: 14 entries, 13 destinations plus "trebizond".
    ''' </summary>
    Friend trebizondTwo() As String = New String() _
        {"tblilisi", "mardin", "dulgadir", "kayseri", "samsun", "krasnodar", "derbent", "baku", "tabriz", _
         "nineveh", "sis", "konya", "bursa", "trebizond"}

    ''' <summary>
    ''' Worked count: 12 entries, 11 destinations plus "samsun".
    ''' </summary>
    Friend samsunTwo() As String = New String() _
        {"bursa", "konya", "kayseri", "trebizond", "tblilisi", "mardin", "dulgadir", "sis", "germiyan", "smyrna", "constantinople", "samsun"}

    ''' <summary>
    ''' Worked count: 12 entries, 11 destinations plus "kayseri".
    ''' </summary>
    Friend kayseriTwo() As String = New String() _
        {"trebizond", "samsun", "konya", "sis", "dulgadir", "tblilisi", "mardin", "nineveh", "aleppo", "germiyan", "bursa", "kayseri"}

    ''' <summary>
    ''' Worked count: 12 entries, 11 destinations plus "konya".
    ''' </summary>
    Friend konyaTwo() As String = New String() _
        {"samsun", "bursa", "germiyan", "sis", "kayseri", "aleppo", "nineveh", "dulgadir", "trebizond", "constantinople", "smyrna", "konya"}

    ''' <summary>
    ''' Worked count: 13 entries. It links the Anatolian lists to the Balkan names "wallachia",
    ''' "serbia" and "macedonia".
    ''' </summary>
    Friend bursaTwo() As String = New String() _
        {"samsun", "konya", "germiyan", "smyrna", "constantinople", "wallachia", "serbia", "macedonia", "sis", "dulgadir", "trebizond", "kayseri", "bursa"}

    ''' <summary>
    ''' Worked count: 8 entries, 7 destinations plus "germiyan".
    ''' </summary>
    Friend germiyanTwo() As String = New String() _
        {"konya", "bursa", "smyrna", "sis", "kayseri", "samsun", "constantinople", "germiyan"}

    ''' <summary>
    ''' Worked count: 9 entries, 8 destinations plus "smyrna".
    ''' </summary>
    Friend smyrnaTwo() As String = New String() _
        {"germiyan", "bursa", "constantinople", "konya", "samsun", "wallachia", "serbia", "macedonia", "smyrna"}

    ''' <summary>
    ''' Worked count: 14 entries, 13 destinations plus "constantinople".
    ''' </summary>
    Friend constantinopleTwo() As String = New String() _
        {"wallachia", "serbia", "macedonia", "smyrna", "bursa", "samsun", "konya", "germiyan", "moldavia", "bekesca", "buda", "bosnia", "greece", "constantinople"}

    ''' <summary>
    ''' Worked count: 16 entries, 15 destinations plus "wallachia".
    ''' </summary>
    Friend wallachiaTwo() As String = New String() _
        {"moldavia", "bekesca", "serbia", "constantinople", _
        "bursa", "smyrna", "macedonia", "bosnia", "buda", "banska", "wroclaw", "lvov", "kiev", "kharkov", _
        "caffa", "wallachia"}

    ''' <summary>
    ''' Worked count: 16 entries, 15 destinations plus "serbia".
    ''' </summary>
    Friend serbiaTwo() As String = New String() _
        {"bekesca", "buda", "bosnia", "macedonia", "constantinople", "wallachia", "moldavia", "wroclaw", _
         "banska", "lusatia", "vienna", "zagreb", "greece", "smyrna", "bursa", "serbia"}

    ''' <summary>
    ''' Worked count: 15 entries, 14 destinations plus "bosnia".
    ''' </summary>
    Friend bosniaTwo() As String = New String() _
        {"buda", "zagreb", "macedonia", "serbia", "venice", "vienna", "lusatia", "greece", _
        "banska", "wroclaw", "moldavia", "wallachia", "constantinople", "bekesca", "bosnia"}

    ''' <summary>
    ''' Worked count: 11 entries, 10 destinations plus "macedonia".
    ''' </summary>
    Friend macedoniaTwo() As String = New String() _
        {"serbia", "bosnia", "greece", "constantinople", "wallachia", "bekesca", _
        "buda", "zagreb", "smyrna", "bursa", "macedonia"}

    ''' <summary>
    ''' Worked count: 5 entries, macedonia, constantinople, serbia and bosnia plus "greece" itself.
    ''' </summary>
    Friend greeceTwo() As String = New String() _
        {"macedonia", "constantinople", "serbia", "bosnia", "greece"}

    ''' <summary>
    ''' Worked count: 3 entries. "sicily" appears elsewhere only in the naples and papal lists, so
    ''' those two regions are its sole links to the rest of the table in either direction.
    ''' </summary>
    Friend sicilyTwo() As String = New String() _
        {"naples", "papal", "sicily"}

    ''' <summary>
    ''' Worked count: 5 entries. Each of its four neighbours (sicily, papal, nitaly, venice) names
    ''' "naples" in its own list.
    ''' </summary>
    Friend naplesTwo() As String = New String() _
        {"sicily", "papal", "nitaly", "venice", "naples"}

    ''' <summary>
    ''' Worked count: 10 entries, 9 destinations plus "papal".
    ''' </summary>
    Friend papalTwo() As String = New String() _
        {"naples", "nitaly", "venice", "sicily", "savoy", _
         "switzerland", "munich", "vienna", "zagreb", "papal"}

    ''' <summary>
    ''' Worked count: 15 entries, 14 destinations plus "venice".
    ''' </summary>
    Friend veniceTwo() As String = New String() _
        {"vienna", "munich", "nitaly", "papal", "naples", "savoy", "switzerland", "cologne", _
        "nurenburg", "bohemia", "lusatia", "buda", "bosnia", "zagreb", "venice"}

    ''' <summary>
    ''' This list and the next name only each other and themselves, and no other list names
    ''' "corsica" or "sardinia". The pair forms a closed group with no route to or from any other
    ''' region in this table.
    ''' </summary>
    Friend corsicaTwo() As String = New String() _
        {"sardinia", "corsica"}

    ''' <summary>
    ''' Worked count: 2 entries, so Length is 2 and "corsica" is its only destination.
    ''' </summary>
    Friend sardiniaTwo() As String = New String() _
        {"corsica", "sardinia"}

    ''' <summary>
    ''' "teutonicOrder" keeps its capital "O" in the string as well as in the field name. Every list
    ''' that refers to it spells it the same way, and a lowercase key would not match under binary
    ''' comparison.
    ''' </summary>
    Friend teutonicOrderTwo() As String = New String() _
        {"novgorod", "pskov", "smolensk", "kaunas", "saarema", "prussia", "warsaw", "minsk", "tula", "tver", "volochek", "serdobol", "kotka", "teutonicOrder"}

    ''' <summary>
    ''' Worked count: 6 entries. Each of its five neighbours names "saarema" back in its own list.
    ''' </summary>
    Friend saaremaTwo() As String = New String() _
        {"teutonicOrder", "novgorod", "pskov", "smolensk", "kaunas", "saarema"}

    ''' <summary>
    ''' Worked count: 13 entries, 12 destinations plus "prussia".
    ''' </summary>
    Friend prussiaTwo() As String = New String() _
        {"kaunas", "warsaw", "poznan", "szezcein", "teutonicOrder", "smolensk", "minsk", "lvov", "wroclaw", _
         "lusatia", "silesia", "magdeburg", "prussia"}

    ''' <summary>
    ''' Worked count: 13 entries, 12 destinations plus "kotka".
    ''' </summary>
    Friend kotkaTwo() As String = New String() _
        {"novgorod", "serdobol", "koupio", "helsinki", "teutonicOrder", "pskov", "volochek", "onega", "lendery", "lappi", "kerets", _
         "vaasa", "kotka"}

    ''' <summary>
    ''' Worked count: 9 entries, 8 destinations plus "helsinki".
    ''' </summary>
    Friend helsinkiTwo() As String = New String() _
        {"kotka", "koupio", "vaasa", "novgorod", "serdobol", "lendery", _
         "kerets", "lappi", "helsinki"}

    ''' <summary>
    ''' Worked count: 14 entries. The second line is indented less than the first; that has no
    ''' effect on the array.
    ''' </summary>
    Friend koupioTwo() As String = New String() _
        {"lappi", "vaasa", "helsinki", "kotka", "serdobol", "lendery", "kerets", "novgorod", "volochek", "onega", _
     "kirovsk", "nikel", "norbotten", "koupio"}

    ''' <summary>
    ''' Worked count: 10 entries, 9 destinations plus "vaasa".
    ''' </summary>
    Friend vaasaTwo() As String = New String() _
        {"lappi", "koupio", "helsinki", "novgorod", "serdobol", _
        "lendery", "kerets", "norbotten", "nikel", "vaasa"}

    ''' <summary>
    ''' Worked count: 14 entries, 13 destinations plus "lappi".
    ''' </summary>
    Friend lappiTwo() As String = New String() _
        {"kerets", "norbotten", "vaasa", "koupio", "helsinki", "kotka", "serdobol", "lendery", "kirovsk", "nikel", _
         "finnmark", "kiruna", "vasterbotten", "lappi"}

    ''' <summary>
    ''' Worked count: 12 entries, 11 destinations plus "norbotten".
    ''' </summary>
    Friend norbottenTwo() As String = New String() _
        {"nikel", "finnmark", "kiruna", "vasterbotten", "vasternorrland", "lappi", "kerets", _
         "vaasa", "koupio", "kirovsk", "trons", "norbotten"}

    ''' <summary>
    ''' Worked count: 12 entries, 11 destinations plus "vasterbotten".
    ''' </summary>
    Friend vasterbottenTwo() As String = New String() _
        {"kiruna", "trons", "vasternorrland", "norbotten", "lappi", "nikel", "finnmark", _
         "nordland", "trondelag", "kopparberg", "stockholm", "vasterbotten"}

    ''' <summary>
    ''' Worked count: 14 entries, 13 destinations plus "vasternorrland".
    ''' </summary>
    Friend vasternorrlandTwo() As String = New String() _
        {"trons", "nordland", "kopparberg", "stockholm", "vasterbotten", _
        "norbotten", "kiruna", "finnmark", "ramsdal", "trondelag", "oslo", "alwsborg", "norkoping", "vasternorrland"}

    ''' <summary>
    ''' Worked count: 12 entries, 11 destinations plus "kopparberg".
    ''' </summary>
    Friend kopparbergTwo() As String = New String() _
        {"vasternorrland", "nordland", "trondelag", "oslo", "alwsborg", "stockholm", "vasterbotten", "trons", _
         "ramsdal", "halland", "norkoping", "kopparberg"}

    ''' <summary>
    ''' Worked count: 11 entries, 10 destinations plus "stockholm".
    ''' </summary>
    Friend stockholmTwo() As String = New String() _
        {"vasternorrland", "kopparberg", "alwsborg", "norkoping", "vasterbotten", "trons", "nordland", "trondelag", "oslo", "halland", "stockholm"}

    ''' <summary>
    ''' Worked count: 9 entries, 8 destinations plus "alwsborg".
    ''' </summary>
    Friend alwsborgTwo() As String = New String() _
        {"kopparberg", "oslo", "halland", "norkoping", "stockholm", "vasternorrland", "nordland", "ramsdal", "alwsborg"}

    ''' <summary>
    ''' Worked count: 7 entries, 6 destinations plus "norkoping".
    ''' </summary>
    Friend norkopingTwo() As String = New String() _
        {"stockholm", "alwsborg", "halland", "vasternorrland", "kopparberg", "oslo", "norkoping"}

    ''' <summary>
    ''' Worked count: 12 entries, 11 destinations plus "trons".
    ''' </summary>
    Friend tronsTwo() As String = New String() _
        {"finnmark", "kiruna", "vasterbotten", "vasternorrland", "nordland", "nikel", "norbotten", "stockholm", "kopparberg", "trondelag", "ramsdal", "trons"}

    ''' <summary>
    ''' Worked count: 12 entries, 11 destinations plus "nordland".
    ''' </summary>
    Friend nordlandTwo() As String = New String() _
        {"vasternorrland", "kopparberg", "trondelag", "ramsdal", "trons", "finnmark", "kiruna", "vasterbotten", _
         "stockholm", "alwsborg", "oslo", "nordland"}

    ''' <summary>
    ''' Worked count: 9 entries, 8 destinations plus "trondelag".
    ''' </summary>
    Friend trondelagTwo() As String = New String() _
        {"nordland", "ramsdal", "oslo", "kopparberg", "trons", "vasternorrland", "stockholm", "alwsborg", "trondelag"}

    ''' <summary>
    ''' Worked count: 8 entries, 7 destinations plus "ramsdal".
    ''' </summary>
    Friend ramsdalTwo() As String = New String() _
        {"nordland", "trondelag", "oslo", "alwsborg", "kopparberg", "vasternorrland", "trons", "ramsdal"}

    ''' <summary>
    ''' Worked count: 10 entries, 9 destinations plus "oslo".
    ''' </summary>
    Friend osloTwo() As String = New String() _
        {"ramsdal", "trondelag", "kopparberg", "alwsborg", "halland", "norkoping", "stockholm", _
         "vasternorrland", "nordland", "oslo"}

    ''' <summary>
    ''' Worked count: 6 entries. Each of its five neighbours names "halland" back in its own list.
    ''' </summary>
    Friend hallandTwo() As String = New String() _
        {"norkoping", "alwsborg", "oslo", "kopparberg", "stockholm", "halland"}

    ''' <summary>
    ''' Worked count: 7 entries. Its six neighbours (rostok, bremen, holland, cologne, nurenburg,
    ''' magdeburg) each name "denmark" in their own lists.
    ''' </summary>
    Friend denmarkTwo() As String = New String() _
        {"rostok", "bremen", "holland", "cologne", "nurenburg", "magdeburg", "denmark"}

    ''' <summary>
    ''' Worked count: 9 entries, 8 destinations plus "grenada".
    ''' </summary>
    Friend grenadaTwo() As String = New String() _
        {"seville", "cordoba", "tangier", "portugal", "toledo", "leon", "zaragoza", "barcelona", "grenada"}

    ''' <summary>
    ''' Worked count: 12 entries. It reaches Morocco through "rabitsal" and "meknes".
    ''' </summary>
    Friend sevilleTwo() As String = New String() _
        {"tangier", "portugal", "toledo", "cordoba", "grenada", "rabitsal", "meknes", "galicia", _
        "leon", "zaragoza", "barcelona", "seville"}

    ''' <summary>
    ''' Worked count: 12 entries. It reaches France through "toulouse" and "bordeaux".
    ''' </summary>
    Friend cordobaTwo() As String = New String() _
        {"barcelona", "zaragoza", "leon", "toledo", "seville", "grenada", "toulouse", "bordeaux", "galicia", "portugal", _
         "tangier", "cordoba"}

    ''' <summary>
    ''' Worked count: 10 entries, 9 destinations plus "toledo".
    ''' </summary>
    Friend toledoTwo() As String = New String() _
        {"galicia", "portugal", "seville", "cordoba", "leon", "tangier", "grenada", "zaragoza", "barcelona", "toledo"}

    ''' <summary>
    ''' Worked count: 7 entries, 6 destinations plus "galicia".
    ''' </summary>
    Friend galiciaTwo() As String = New String() _
        {"portugal", "toledo", "leon", "seville", "cordoba", "zaragoza", "galicia"}

    ''' <summary>
    ''' Worked count: 10 entries, 9 destinations plus "leon".
    ''' </summary>
    Friend leonTwo() As String = New String() _
        {"galicia", "toledo", "cordoba", "zaragoza", "portugal", "seville", "grenada", "barcelona", "bordeaux", "leon"}

    ''' <summary>
    ''' Worked count: 12 entries, 11 destinations plus "zaragoza".
    ''' </summary>
    Friend zaragozaTwo() As String = New String() _
        {"leon", "cordoba", "barcelona", "bordeaux", "galicia", "toledo", "seville", "grenada", "toulouse", "lyon", "aquitaine", "zaragoza"}

    ''' <summary>
    ''' Worked count: 12 entries, 11 destinations plus "barcelona".
    ''' </summary>
    Friend barcelonaTwo() As String = New String() _
        {"toulouse", "bordeaux", "zaragoza", "cordoba", "aquitaine", "lyon", "savoy", "grenada", "seville", "leon", "toledo", "barcelona"}

    ''' <summary>
    ''' Worked count: 8 entries, 7 destinations plus "portugal".
    ''' </summary>
    Friend portugalTwo() As String = New String() _
        {"galicia", "toledo", "seville", "tangier", "grenada", "cordoba", "leon", "portugal"}

    ''' <summary>
    ''' Worked count: 14 entries, 13 destinations plus "zagreb".
    ''' </summary>
    Friend zagrebTwo() As String = New String() _
        {"vienna", "bosnia", "buda", "venice", "macedonia", "serbia", "bekesca", "banska", "lusatia", "bohemia", "munich", "nitaly", "papal", "zagreb"}

    ''' <summary>
    ''' Worked count: 18 entries, all on one line.
    ''' </summary>
    Friend budaTwo() As String = New String() _
        {"vienna", "zagreb", "bosnia", "serbia", "bekesca", "banska", "lusatia", "macedonia", "constantinople", "wallachia", "moldavia", "wroclaw", "poznan", "silesia", "bohemia", "munich", "venice", "buda"}

    ''' <summary>
    ''' Worked count: 18 entries, 17 destinations plus "bekesca".
    ''' </summary>
    Friend bekescaTwo() As String = New String() _
        {"moldavia", "wallachia", "serbia", "buda", "banska", "wroclaw", "zagreb", "bosnia", "macedonia", "constantinople", "caffa", "kharkov", "kiev", "lvov", "poznan", "lusatia", "vienna", "bekesca"}

    ''' <summary>
    ''' Worked count: 15 entries, 14 destinations plus "banska".
    ''' </summary>
    Friend banskaTwo() As String = New String() _
        {"wroclaw", "lusatia", "buda", "bekesca", "zagreb", "bosnia", "serbia", "wallachia", "moldavia", "lvov", "poznan", "silesia", "bohemia", "vienna", "banska"}

    ''' <summary>
    ''' Written on one long line that reaches from "szezcein" to "venice".
    ''' </summary>
    Friend lusatiaTwo() As String = New String() _
        {"silesia", "bohemia", "vienna", "buda", "banska", "wroclaw", "poznan", "zagreb", "bosnia", "serbia", "bekesca", "moldavia", "lvov", "poznan", "szezcein", "magdeburg", "nurenburg", "warsaw", "munich", "venice", "lusatia"}

    ''' <summary>
    ''' Worked count: 17 entries, 16 destinations plus "silesia".
    ''' </summary>
    Friend silesiaTwo() As String = New String() _
        {"szezcein", "magdeburg", "nurenburg", "bohemia", "lusatia", "poznan", "wroclaw", "lvov", "warsaw", "prussia", _
         "rostok", "cologne", "munich", "vienna", "buda", "banska", "silesia"}

    ''' <summary>
    ''' Worked count: 18 entries, 17 destinations plus "bohemia".
    ''' </summary>
    Friend bohemiaTwo() As String = New String() _
        {"silesia", "nurenburg", "munich", "vienna", "lusatia", "wroclaw", "poznan", "szezcein", "magdeburg", "rostok", "cologne", "switzerland", "nitaly", "venice", "buda", "zagreb", "banska", "bohemia"}

    ''' <summary>
    ''' Also written on one long line, running from "bohemia" to "bosnia" and ending with "vienna".
    ''' </summary>
    Friend viennaTwo() As String = New String() _
        {"bohemia", "munich", "venice", "zagreb", "buda", "lusatia", "papal", "nitaly", "switzerland", "cologne", "nurenburg", "silesia", "lusatia", "banska", "bekesca", "poznan", "wroclaw", "serbia", "bosnia", "vienna"}

    ''' <summary>
    ''' Worked count: 20 entries. "munich" is second to last, with "bohemia" after it, so the own
    ''' name is not always the final slot.
    ''' </summary>
    Friend munichTwo() As String = New String() _
        {"nurenburg", "cologne", "switzerland", "nitaly", "venice", "vienna", "zagreb", "buda", "lusatia", "silesia", "magdeburg", "rostok", "bremen", "holland", "brussels", "troyes", "savoy", "papal", "munich", "bohemia"}

    ''' <summary>
    ''' Worked count: 17 entries, 16 destinations plus "nitaly".
    ''' </summary>
    Friend nitalyTwo() As String = New String() _
        {"switzerland", "bohemia", "savoy", "papal", "venice", "munich", "naples", "zagreb", "vienna", "nurenburg", "cologne", "holland", "brussels", "troyes", "lyon", "toulouse", "nitaly"}

    ''' <summary>
    ''' Worked count: 19 entries, 18 destinations plus "switzerland".
    ''' </summary>
    Friend switzerlandTwo() As String = New String() _
        {"brussels", "troyes", "savoy", "nitaly", "munich", "cologne", "holland", "papal", "venice", "vienna", "bohemia", "nurenburg", "rostok", "bremen", "rouen", "paris", "lyon", "toulouse", "switzerland"}

    ''' <summary>
    ''' It reaches north to "denmark" and east to "prussia".
    ''' </summary>
    Friend magdeburgTwo() As String = New String() _
        {"szezcein", "silesia", "nurenburg", "rostok", "prussia", "poznan", "silesia", "bohemia", "munich", "cologne", "bremen", "denmark", "magdeburg"}

    ''' <summary>
    ''' It reaches south as far as "switzerland".
    ''' </summary>
    Friend rostokTwo() As String = New String() _
        {"magdeburg", "nurenburg", "cologne", "bremen", "denmark", "szezcein", "silesia", "bohemia", "munich", "switzerland", "holland", "denmark", "rostok"}

    ''' <summary>
    ''' It reaches from "poznan" in the east to "holland" in the west.
    ''' </summary>
    Friend nurenburgTwo() As String = New String() _
        {"magdeburg", "rostok", "cologne", "munich", "bohemia", "silesia", "szezcein", "poznan", "lusatia", "vienna", "venice", "nitaly", "switzerland", "cologne", "holland", "denmark", "bremen", "nurenburg"}

    ''' <summary>
    ''' Worked count: 10 entries, 9 destinations plus "bremen".
    ''' </summary>
    Friend bremenTwo() As String = New String() _
        {"denmark", "holland", "cologne", "rostok", "magdeburg", _
         "nurenburg", "munich", "switzerland", "brussels", "bremen"}

    ''' <summary>
    ''' Worked count: 17 entries, 16 destinations plus "cologne".
    ''' </summary>
    Friend cologneTwo() As String = New String() _
        {"bremen", "holland", "switzerland", _
         "munich", "nurenburg", "rostok", "magdeburg", _
         "silesia", "bohemia", "vienna", "venice", "nitaly", _
         "savoy", "troyes", "brussels", "denmark", "cologne"}

    ''' <summary>
    ''' Worked count: 14 entries, 13 destinations plus "holland".
    ''' </summary>
    Friend hollandTwo() As String = New String() _
        {"bremen", "brussels", "switzerland", "cologne", _
          "denmark", "rostok", "nurenburg", "munich", "nitaly", _
         "savoy", "troyes", "paris", "rouen", "holland"}

    ''' <summary>
    ''' Worked count: 16 entries, 15 destinations plus "brussels".
    ''' </summary>
    Friend brusselsTwo() As String = New String() _
        {"holland", "switzerland", "troyes", "paris", "rouen", "denmark", _
         "rostok", "nurenburg", "cologne", "munich", "nitaly", _
         "savoy", "lyon", "aquitaine", "britanny", "brussels"}

    ''' <summary>
    ''' Worked count: 15 entries, 14 destinations plus "troyes".
    ''' </summary>
    Friend troyesTwo() As String = New String() _
         {"brussels", "paris", "lyon", "savoy", _
          "switzerland", "holland", "cologne", "munich", "nitaly", _
          "toulouse", "bordeaux", "aquitaine", "britanny", "rouen", "troyes"}

    ''' <summary>
    ''' Worked count: 16 entries spread over six physical lines.
    ''' </summary>
    Friend savoyTwo() As String = New String() _
        {"troyes", "lyon", "toulouse", _
         "nitaly", "switzerland", "holland", _
         "cologne", "munich", "venice", "papal", _
         "barcelona", "bordeaux", "aquitaine", _
         "paris", "brussels", "savoy"}

    ''' <summary>
    ''' Worked count: 9 entries, 8 destinations plus "rouen".
    ''' </summary>
    Friend rouenTwo() As String = New String() _
         {"brussels", "paris", "britanny", "holland", "switzerland", _
          "troyes", "lyon", "aquitaine", "rouen"}

    ''' <summary>
    ''' Worked count: 8 entries, 7 destinations plus "britanny".
    ''' </summary>
    Friend britannyTwo() As String = New String() _
        {"rouen", "paris", "aquitaine", "brussels", _
         "troyes", "lyon", "bordeaux", "britanny"}

    ''' <summary>
    ''' Worked count: 12 entries, 11 destinations plus "paris".
    ''' </summary>
    Friend parisTwo() As String = New String() _
        {"brussels", "rouen", "britanny", "aquitaine", "lyon", _
         "troyes", "holland", "switzerland", "savoy", "toulouse", _
         "bordeaux", "paris"}

    ''' <summary>
    ''' Worked count: 12 entries, 11 destinations plus "aquitaine".
    ''' </summary>
    Friend aquitaineTwo() As String = New String() _
        {"britanny", "paris", "lyon", "bordeaux", "rouen", _
        "brussels", "troyes", "savoy", "toulouse", "barcelona", "zaragoza", "aquitaine"}

    ''' <summary>
    ''' The declaration is split after the equals sign instead of after "New String()". It still
    ''' produces the same kind of String array as the other fields.
    ''' </summary>
    Friend lyonTwo() As String = _
        New String() {"paris", "aquitaine", "bordeaux", "toulouse", _
                      "savoy", "troyes", "brussels", "switzerland", "nitaly", "barcelona", "zaragoza", "britanny", "rouen", "lyon"}

    ''' <summary>
    ''' Worked count: 12 entries, 11 destinations plus "toulouse".
    ''' </summary>
    Friend toulouseTwo() As String = New String() _
        {"savoy", "lyon", "bordeaux", "barcelona", "nitaly", "switzerland", _
         "troyes", "paris", "aquitaine", "zaragoza", "cordoba", "toulouse"}

    ''' <summary>
    ''' Worked count: 12 entries. It reaches Iberia through "cordoba" and "leon".
    ''' </summary>
    Friend bordeauxTwo() As String = New String() _
        {"aquitaine", "lyon", "toulouse", "barcelona", "zaragoza", _
         "savoy", "troyes", "paris", "britanny", "cordoba", "leon", "bordeaux"}

    ''' <summary>
    ''' The lists from here through dublinTwo name only london, birmingham, wales, numbria,
    ''' edinburgh, highlands, belfast and dublin. No list outside this group names any of them, so
    ''' these eight regions form a separate component that no other region reaches through this
    ''' table.
    ''' </summary>
    Friend londonTwo() As String = New String() _
        {"birmingham", "wales", "numbria", "london"}

    ''' <summary>
    ''' The closing brace sits alone on the next line after " _". When adding a name here, place it
    ''' before "wales" with its comma, or after "wales" by adding a comma first.
    ''' </summary>
    Friend walesTwo() As String = New String() _
        {"numbria", "birmingham", "london", "edinburgh", "wales" _
        }

    ''' <summary>
    ''' Worked count: 5 entries. As in walesTwo, the closing brace sits alone after a trailing " _".
    ''' </summary>
    Friend birminghamTwo() As String = New String() _
        {"london", "wales", "numbria", "edinburgh", _
         "birmingham" _
        }

    ''' <summary>
    ''' Worked count: 7 entries, 6 destinations plus "numbria".
    ''' </summary>
    Friend numbriaTwo() As String = New String() _
        {"wales", "birmingham", "edinburgh", _
         "london", "highlands", "belfast", _
         "numbria"}

    ''' <summary>
    ''' Worked count: 7 entries, 6 destinations plus "edinburgh".
    ''' </summary>
    Friend edinburghTwo() As String = New String() _
        {"numbria", "highlands", "belfast", "birmingham", "wales", "dublin", "edinburgh" _
        }

    ''' <summary>
    ''' Worked count: 5 entries. "highlands" sits fourth, before "belfast".
    ''' </summary>
    Friend highlandsTwo() As String = New String() _
        {"edinburgh", "numbria", "dublin", "highlands", "belfast"}

    ''' <summary>
    ''' Worked count: 5 entries, 4 destinations plus "belfast".
    ''' </summary>
    Friend belfastTwo() As String = New String() _
        {"dublin", "edinburgh", "highlands", "numbria", "belfast"}

    ''' <summary>
    ''' Worked count: 3 entries, "belfast", "edinburgh" and "dublin" itself. This is the shortest
    ''' list in the group above that has more than one entry.
    ''' </summary>
    Friend dublinTwo() As String = New String() _
        {"belfast", "edinburgh", "dublin"}

    ''' <summary>
    ''' A one-element array. No other list names "crete", so a piece here neither leaves nor is
    ''' reached within two moves according to this table.
    ''' </summary>
    Friend creteTwo() As String = New String() _
        {"crete"}


    ''' <summary>
    ''' These four fields use the single-line initializer form but build the same kind of array as
    ''' the rest. Each holds only its own region's name, so Length is 1. None of these four names
    ''' appears in any other list in this module.
    ''' </summary>
    Friend gotlandTwo() As String = New String() {"gotland"}
    ''' <summary>
    ''' One element, so Length is 1 and "palma" is its only entry.
    ''' </summary>
    Friend palmaTwo() As String = New String() {"palma"}
    ''' <summary>
    ''' One element; "canaryislands" is a land region, not the sea "canary" used in fourmoves.
    ''' </summary>
    Friend canaryislandsTwo() As String = New String() {"canaryislands"}
    ''' <summary>
    ''' One element, spelled "madiera" as in Names.pnames.
    ''' </summary>
    Friend madieraTwo() As String = New String() {"madiera"}

End Module
