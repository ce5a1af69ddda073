''' <summary>
''' Stores a fixed neighbour table: each Friend string array, named after a place plus the suffix
''' One, lists the places one step away from that place and usually ends with that place's own name.
''' The arrays live in a Module, so they are shared, built once by their field initialisers and
''' readable anywhere in the assembly without an instance. No method here reads or changes them, so
''' every lookup over the table happens in callers. Links are normally written in both directions,
''' e.g. serdylosk lists verkuta and verkuta lists serdylosk, so adding or removing a link means
''' editing both arrays.
''' </summary>
Module oneMoves
    ''' <summary>
    ''' Four entries: three neighbours, then serdylosk itself at index 3, the UBound. A walk over
    ''' indices 0 to UBound-1 (0 to 2 here) sees only the neighbours, while a plain membership test
    ''' such as Array.IndexOf(serdyloskOne, "serdylosk") also succeeds and returns 3, so the place
    ''' counts as reachable from itself.
    ''' </summary>
    Friend serdyloskOne() As String = {"verkuta", "ikonirsk", "syrgut", "serdylosk"}
    ''' <summary>
    ''' verkuta, ikonirsk and serdylosk each list the other two, so those three arrays form a
    ''' triangle of mutual links; dropping one name from any of them breaks the symmetry for that
    ''' pair only.
    ''' </summary>
    Friend verkutaOne() As String = {"serdylosk", "ikonirsk", "igram", "berezova", "inta", "verkuta"}
    Friend intaOne() As String = {"verkuta", "berezova", "pechora", "inta"}
    Friend pechoraOne() As String = {"inta", "berezova", "ovdel", "voyvoz", "naryanmar", "pechora"}
    Friend naryanmarOne() As String = {"usinsk", "voyvoz", "pechora", "naryanmar"}
    ''' <summary>
    ''' Eight entries, so voyvoz has seven neighbours; wherever an array ends with its own name,
    ''' Length is the neighbour count plus one. The entry truitskodechorska is a separate key from
    ''' truitsk, not a longer form of it.
    ''' </summary>
    Friend voyvozOne() As String = {"usinsk", "irayel", "pechora", "naryanmar", "truitskodechorska", "nyrob", "ovdel", "voyvoz"}
    Friend ovdelOne() As String = {"voyvoz", "nyrob", "ivdel", "pionersky", "berezova", "pechora", "ovdel"}
    Friend berezovaOne() As String = {"verkuta", "inta", "pechora", "ovdel", "pionersky", "igram", "berezova"}
    ''' <summary>
    ''' Neighbours are not in alphabetical order (igram comes before berezova), so a lookup has to
    ''' scan the whole array; Array.BinarySearch needs sorted input and would give wrong answers
    ''' here.
    ''' </summary>
    Friend pionerskyOne() As String = {"igram", "berezova", "ovdel", "ivdel", "tavia", "uray", "serov", "pionersky"}
    Friend igramOne() As String = {"ikonirsk", "verkuta", "berezova", "pionersky", "serov", "selekhard", "igram"}
    Friend ikonirskOne() As String = {"serdylosk", "verkuta", "igram", "selekhard", "syrgut", "ikonirsk"}
    ''' <summary>
    ''' tara is named here and taraOne names syrgut back, which joins these arrays to the chain that
    ''' carries on through taraOne, mezhdurechenskyOne and omskOne.
    ''' </summary>
    Friend syrgutOne() As String = {"serdylosk", "ikonirsk", "selekhard", "tara", "syrgut"}
    Friend selekhardOne() As String = {"syrgut", "ikonirsk", "igram", "serov", "tara", "selekhard"}
    Friend serovOne() As String = {"selekhard", "igram", "pionersky", "uray", "mezhdurechensky", "tara", "serov"}
    Friend taraOne() As String = {"syrgut", "selekhard", "serov", "mezhdurechensky", "omsk", "tara"}
    Friend mezhdurechenskyOne() As String = {"tara", "serov", "uray", "turinsk", "kupeysk", "omsk", "mezhdurechensky"}
    Friend omskOne() As String = {"tara", "mezhdurechensky", "kupeysk", "atabasar", "omsk"}
    Friend kupeyskOne() As String = {"mezhdurechensky", "turinsk", "irbit", "atabasar", "omsk", "truitsk", "kupeysk"}
    Friend atabasarOne() As String = {"omsk", "kupeysk", "truitsk", "saryshagen", "atabasar"}
    ''' <summary>
    ''' "truitsk" is also the start of "truitskodechorska", so only whole-string equality tells them
    ''' apart; a StartsWith or Contains test on "truitsk" would match both keys.
    ''' </summary>
    Friend truitskOne() As String = {"kupeysk", "irbit", "bashkir", "atkas", "saryshagen", "atabasar", "truitsk"}
    Friend saryshagenOne() As String = {"atabasar", "truitsk", "atkas", "chilli", "saryshagen"}
    Friend atkasOne() As String = {"saryshagen", "truitsk", "bashkir", "magnitogorsk", "bayhonyr", "chilli", "atkas"}
    Friend chilliOne() As String = {"atkas", "bayhonyr", "tashkent", "saryshagen", "chilli"}
    ''' <summary>
    ''' Eight entries, seven neighbours. magnitogorsk is defined in the next block; because
    ''' initialisers only store strings and hold no references between fields, naming a place whose
    ''' array is declared later puts no order on the declarations.
    ''' </summary>
    Friend bayhonyrOne() As String = {"atkas", "magnitogorsk", "dzusaly", "kental", "samarkand", "tashkent", "chilli", "bayhonyr"}
    Friend dzusalyOne() As String = {"magnitogorsk", "nukus", "zarafshan", "kental", "bayhonyr", "dzusaly"}
    Friend kentalOne() As String = {"bayhonyr", "dzusaly", "zarafshan", "karshi", "dushanbe", "samarkand", "kental"}
    Friend tashkentOne() As String = {"chilli", "bayhonyr", "samarkand", "osh", "tashkent"}
    Friend samarkandOne() As String = {"tashkent", "bayhonyr", "kental", "dushanbe", "khorog", "osh", "samarkand"}
    ''' <summary>
    ''' osh has three neighbours: tashkent, samarkand and khorog, each of which names osh in return.
    ''' </summary>
    Friend oshOne() As String = {"tashkent", "samarkand", "khorog", "osh"}
    Friend dushanbeOne() As String = {"kental", "karshi", "kabul", "kulyab", "khorog", "samarkand", "dushanbe"}
    Friend kulyabOne() As String = {"dushanbe", "kabul", "kush", "khorog", "kulyab"}
    Friend khorogOne() As String = {"osh", "samarkand", "dushanbe", "kulyab", "kush", "kashmir", "khorog"}
    Friend kashmirOne() As String = {"khorog", "kush", "jammu", "kashmir"}
    ''' <summary>
    ''' jammu links kashmir and kush to lahore and delhi; each of those four arrays lists jammu
    ''' back.
    ''' </summary>
    Friend jammuOne() As String = {"kashmir", "kush", "lahore", "delhi", "jammu"}
    Friend kushOne() As String = {"khorog", "kulyab", "kabul", "lahore", "jammu", "kashmir", "kush"}
    Friend lahoreOne() As String = {"kush", "kabul", "quandahar", "punjab", "delhi", "jammu", "lahore"}
    ''' <summary>
    ''' Only identical spelling ties an entry to the array of the same name: "anmadabad" and
    ''' "ahmeanagar" are written the same way here, in their own fields and in every array that
    ''' names them, so a respelling has to be applied everywhere at once.
    ''' </summary>
    Friend punjabOne() As String = {"lahore", "quandahar", "karachi", "anmadabad", "ajmermerwara", "delhi", "punjab"}
    Friend karachiOne() As String = {"quandahar", "istal", "lar", "anmadabad", "punjab", "karachi"}
    Friend anmadabadOne() As String = {"punjab", "karachi", "ahmeanagar", "ajmermerwara", "anmadabad"}
    Friend delhiOne() As String = {"lahore", "punjab", "ajmermerwara", "rampur", "jammu", "delhi"}
    Friend ajmermerwaraOne() As String = {"delhi", "punjab", "anmadabad", "ahmeanagar", "berar", "rampur", "ajmermerwara"}
    Friend rampurOne() As String = {"delhi", "ajmermerwara", "berar", "gundvan", "rampur"}
    Friend gundvanOne() As String = {"rampur", "berar", "bidar", "gundvan"}
    Friend berarOne() As String = {"rampur", "ajmermerwara", "ahmeanagar", "bidar", "gundvan", "berar"}
    Friend ahmeanagarOne() As String = {"ajmermerwara", "anmadabad", "bombay", "bidar", "berar", "ahmeanagar"}
    Friend bidarOne() As String = {"gundvan", "berar", "ahmeanagar", "bombay", "bidar"}
    ''' <summary>
    ''' Only ahmeanagar and bidar are neighbours, and those are the only other arrays naming bombay,
    ''' so bombay is reachable solely through them.
    ''' </summary>
    Friend bombayOne() As String = {"ahmeanagar", "bidar", "bombay"}

    ''' <summary>
    ''' A second block starts here whose places link back into the first: this array names voyvoz
    ''' and nyrob, and voyvozOne and nyrobOne both name truitskodechorska.
    ''' </summary>
    Friend truitskodechorskaOne() As String = {"irayel", "yarega", "ustkulom", "nyrob", "voyvoz", "truitskodechorska"}
    Friend ustkulomOne() As String = {"truitskodechorska", "yarega", "kirov", "kochevo", "perm", "nyrob", "ustkulom"}
    Friend nyrobOne() As String = {"ovdel", "voyvoz", "truitskodechorska", "ustkulom", "perm", "ivdel", "nyrob"}
    Friend ivdelOne() As String = {"pionersky", "ovdel", "nyrob", "perm", "nizhniytagil", "tavia", "ivdel"}
    Friend taviaOne() As String = {"pionersky", "ivdel", "nizhniytagil", "turinsk", "uray", "tavia"}
    Friend urayOne() As String = {"serov", "tavia", "turinsk", "mezhdurechensky", "pionersky", "uray"}
    ''' <summary>
    ''' Nine entries, so eight neighbours plus turinsk itself, the longest array in this block;
    ''' turinsk reaches mezhdurechensky and kupeysk from the first block as well as revda,
    ''' sverdlovsk and irbit from this one.
    ''' </summary>
    Friend turinskOne() As String = {"uray", "tavia", "nizhniytagil", "revda", "sverdlovsk", "irbit", "kupeysk", "mezhdurechensky", "turinsk"}
    Friend kochevoOne() As String = {"ustkulom", "kirov", "igra", "vereshchagin", "perm", "kochevo"}
    Friend permOne() As String = {"nyrob", "ustkulom", "kochevo", "vereshchagin", "osa", "nizhniytagil", "ivdel", "perm"}
    ''' <summary>
    ''' nizhniytagil, nizhniy and nizhnyayaPesha are three separate keys with shared beginnings;
    ''' prefix matching would mix them up.
    ''' </summary>
    Friend nizhniytagilOne() As String = {"ivdel", "perm", "osa", "revda", "turinsk", "tavia", "nizhniytagil"}
    ''' <summary>
    ''' kazan and samara are defined in the next block, and kazanOne and samaraOne both list
    ''' vereshchagin, so the two blocks are joined through this array.
    ''' </summary>
    Friend vereshchaginOne() As String = {"kochevo", "igra", "kazan", "samara", "ufa", "osa", "perm", "vereshchagin"}
    Friend osaOne() As String = {"perm", "vereshchagin", "ufa", "zlatoust", "revda", "nizhniytagil", "osa"}
    Friend revdaOne() As String = {"nizhniytagil", "osa", "zlatoust", "sverdlovsk", "turinsk", "revda"}
    Friend irbitOne() As String = {"turinsk", "sverdlovsk", "bashkir", "truitsk", "kupeysk", "irbit"}
    Friend ufaOne() As String = {"vereshchagin", "samara", "itil", "makat", "zlatoust", "osa", "ufa"}
    Friend zlatoustOne() As String = {"osa", "ufa", "makat", "orenburg", "sverdlovsk", "revda", "zlatoust"}
    ''' <summary>
    ''' Eight entries, seven neighbours; every one of them names sverdlovsk in its own array.
    ''' </summary>
    Friend sverdlovskOne() As String = {"irbit", "turinsk", "revda", "zlatoust", "orenburg", "orsk", "bashkir", "sverdlovsk"}
    Friend bashkirOne() As String = {"irbit", "sverdlovsk", "orsk", "magnitogorsk", "atkas", "truitsk", "bashkir"}
    Friend makatOne() As String = {"ufa", "itil", "novyy", "orenburg", "zlatoust", "makat"}
    Friend orenburgOne() As String = {"zlatoust", "makat", "novyy", "muryiak", "orsk", "sverdlovsk", "orenburg"}
    Friend orskOne() As String = {"sverdlovsk", "orenburg", "muryiak", "magnitogorsk", "bashkir", "orsk"}
    Friend magnitogorskOne() As String = {"bashkir", "orsk", "dzusaly", "bayhonyr", "atkas", "magnitogorsk"}
    Friend muryiakOne() As String = {"orsk", "orenburg", "novyy", "nibitdag", "nukus", "muryiak"}
    Friend novyyOne() As String = {"muryiak", "orenburg", "makat", "nibitdag", "novyy"}
    Friend nukusOne() As String = {"muryiak", "nibitdag", "mary", "zarafshan", "dzusaly", "nukus"}
    Friend nibitdagOne() As String = {"novyy", "muryiak", "gasankuli", "mary", "nukus", "nibitdag"}
    Friend zarafshanOne() As String = {"dzusaly", "nukus", "mary", "herat", "karshi", "kental", "zarafshan"}
    Friend maryOne() As String = {"nukus", "nibitdag", "gasankuli", "herat", "zarafshan", "mary"}
    ''' <summary>
    ''' sari and isfahan are defined further down, and sariOne and isfahanOne both list gasankuli in
    ''' return, joining this block to those arrays.
    ''' </summary>
    Friend gasankuliOne() As String = {"nibitdag", "sari", "isfahan", "tedzhen", "herat", "mary", "gasankuli"}
    Friend heratOne() As String = {"zarafshan", "mary", "gasankuli", "tedzhen", "kerit", "karshi", "herat"}
    Friend karshiOne() As String = {"dushanbe", "kental", "zarafshan", "herat", "kerit", "kabul", "karshi"}
    Friend tedzhenOne() As String = {"gasankuli", "isfahan", "yazd", "istal", "kerit", "herat", "tedzhen"}
    Friend keritOne() As String = {"karshi", "herat", "tedzhen", "istal", "quandahar", "kabul", "kerit"}
    ''' <summary>
    ''' Eight entries, seven neighbours; each of karshi, kerit, quandahar, lahore, kush, kulyab and
    ''' dushanbe lists kabul back, so every link from kabul is mutual.
    ''' </summary>
    Friend kabulOne() As String = {"karshi", "kerit", "quandahar", "lahore", "kush", "kulyab", "dushanbe", "kabul"}
    Friend quandaharOne() As String = {"kerit", "istal", "karachi", "punjab", "lahore", "kabul", "quandahar"}
    ''' <summary>
    ''' karachi and lar are the links from istal into other groups of arrays, and karachiOne and
    ''' larOne both name istal.
    ''' </summary>
    Friend istalOne() As String = {"kerit", "tedzhen", "yazd", "lar", "karachi", "quandahar", "istal"}

    ''' <summary>
    ''' kirov and kirovsk are distinct keys; kirovskOne is in a later block and neither array names
    ''' the other.
    ''' </summary>
    Friend kirovOne() As String = {"yarega", "koslan", "maturovo", "nizhniy", "igra", "kochevo", "ustkulom", "kirov"}
    Friend nizhniyOne() As String = {"maturovo", "vladimir", "alatyr", "kazan", "igra", "kirov", "nizhniy"}
    Friend igraOne() As String = {"kirov", "nizhniy", "kazan", "vereshchagin", "kochevo", "igra"}
    Friend alatyrOne() As String = {"vladimir", "kolomno", "tambov", "penza", "kazan", "nizhniy", "alatyr"}
    Friend kazanOne() As String = {"igra", "nizhniy", "alatyr", "penza", "samara", "vereshchagin", "kazan"}
    Friend tambovOne() As String = {"alatyr", "kolomno", "raizan", "gryazi", "penza", "tambov"}
    Friend penzaOne() As String = {"kazan", "alatyr", "tambov", "gryazi", "yelan", "sarai", "samara", "penza"}
    Friend samaraOne() As String = {"kazan", "penza", "sarai", "itil", "ufa", "vereshchagin", "samara"}
    Friend saraiOne() As String = {"samara", "penza", "yelan", "astrakhan", "itil", "sarai"}
    Friend gryaziOne() As String = {"tambov", "raizan", "orel", "kramatorsk", "yelan", "penza", "gryazi"}
    ''' <summary>
    ''' Eight entries, seven neighbours, reaching from sarai and astrakhan through kramatorsk and
    ''' krasnodar to kizlyar.
    ''' </summary>
    Friend yelanOne() As String = {"sarai", "penza", "gryazi", "kramatorsk", "krasnodar", "kizlyar", "astrakhan", "yelan"}
    Friend itilOne() As String = {"ufa", "samara", "sarai", "astrakhan", "makat", "itil"}
    Friend astrakhanOne() As String = {"sarai", "yelan", "kizlyar", "itil", "astrakhan"}
    Friend raizanOne() As String = {"kolomno", "podolsk", "tula", "orel", "gryazi", "tambov", "raizan"}
    Friend kizlyarOne() As String = {"astrakhan", "yelan", "krasnodar", "derbent", "kizlyar"}
    Friend krasnodarOne() As String = {"yelan", "kramatorsk", "tana", "tblilisi", "derbent", "kizlyar", "krasnodar"}
    Friend derbentOne() As String = {"kizlyar", "krasnodar", "tblilisi", "baku", "derbent"}
    Friend tblilisiOne() As String = {"derbent", "krasnodar", "trebizond", "mardin", "tabriz", "baku", "tblilisi"}
    ''' <summary>
    ''' dulgadir borders neither tblilisi nor baku, the fields declared around it, so the order of
    ''' declarations carries no adjacency.
    ''' </summary>
    Friend dulgadirOne() As String = {"trebizond", "kayseri", "sis", "nineveh", "mardin", "dulgadir"}
    Friend bakuOne() As String = {"derbent", "tblilisi", "tabriz", "rasht", "baku"}
    Friend tabrizOne() As String = {"tblilisi", "mardin", "nineveh", "mosul", "rasht", "baku", "tabriz"}
    Friend mardinOne() As String = {"tblilisi", "trebizond", "dulgadir", "nineveh", "tabriz", "mardin"}
    ''' <summary>
    ''' Eight entries, seven neighbours, including sis and aleppo from a later block, both of whose
    ''' arrays name nineveh.
    ''' </summary>
    Friend ninevehOne() As String = {"tabriz", "mardin", "dulgadir", "sis", "aleppo", "baghdad", "mosul", "nineveh"}
    Friend rashtOne() As String = {"baku", "tabriz", "mosul", "sari", "rasht"}
    ''' <summary>
    ''' Eight entries, seven neighbours; mosul and baghdad list each other, as do mosul and basra.
    ''' </summary>
    Friend mosulOne() As String = {"rasht", "tabriz", "nineveh", "baghdad", "basra", "hamadan", "sari", "mosul"}
    Friend sariOne() As String = {"rasht", "mosul", "hamadan", "isfahan", "gasankuli", "sari"}
    Friend hamadanOne() As String = {"sari", "mosul", "basra", "shiraz", "isfahan", "hamadan"}
    Friend isfahanOne() As String = {"gasankuli", "sari", "hamadan", "shiraz", "yazd", "tedzhen", "isfahan"}
    Friend baghdadOne() As String = {"nineveh", "aleppo", "damascus", "sakaka", "basra", "mosul", "baghdad"}
    Friend basraOne() As String = {"mosul", "baghdad", "sakaka", "riyadh", "shiraz", "hamadan", "basra"}
    Friend shirazOne() As String = {"isfahan", "hamadan", "basra", "lar", "yazd", "shiraz"}
    Friend yazdOne() As String = {"isfahan", "shiraz", "lar", "istal", "tedzhen", "yazd"}
    Friend larOne() As String = {"yazd", "shiraz", "karachi", "istal", "lar"}
    ''' <summary>
    ''' cyprusOne holds only its own name and no other array here lists cyprus, so it has no
    ''' neighbours; a walk over indices 0 to UBound-1 runs zero times for it, since UBound is 0.
    ''' </summary>
    Friend cyprusOne() As String = {"cyprus"}

    ''' <summary>
    ''' Nine entries, eight neighbours; sakaka connects the arrays to the north (baghdad, damascus,
    ''' jerusalem) with those to the south (khairbar, jabrin, riyadh).
    ''' </summary>
    Friend sakakaOne() As String = {"baghdad", "damascus", "jerusalem", "maan", "khairbar", "jabrin", "riyadh", "basra", "sakaka"}
    Friend riyadhOne() As String = {"basra", "sakaka", "jabrin", "qutif", "riyadh"}
    ''' <summary>
    ''' Nine entries, eight neighbours: sakaka, maan, yenbo, hamda, abaili, jebeldhanna, jabrin and
    ''' mecca.
    ''' </summary>
    Friend khairbarOne() As String = {"sakaka", "maan", "yenbo", "hamda", "abaili", "jebeldhanna", "jabrin", "mecca", "khairbar"}
    Friend jabrinOne() As String = {"riyadh", "sakaka", "khairbar", "jebeldhanna", "qutif", "jabrin"}
    Friend qutifOne() As String = {"riyadh", "jabrin", "jebeldhanna", "qutif"}
    Friend jebeldhannaOne() As String = {"qutif", "jabrin", "khairbar", "abaili", "oman", "sharjah", "jebeldhanna"}
    ''' <summary>
    ''' sharjah has two neighbours, jebeldhanna and oman, and those two are the only other arrays
    ''' naming it.
    ''' </summary>
    Friend sharjahOne() As String = {"jebeldhanna", "oman", "sharjah"}
    Friend abailiOne() As String = {"jebeldhanna", "khairbar", "hamda", "oman", "abaili"}
    Friend hamdaOne() As String = {"khairbar", "yenbo", "mecca", "abaili", "hamda"}
    Friend omanOne() As String = {"sharjah", "jebeldhanna", "abaili", "oman"}
    Friend sisOne() As String = {"kayseri", "konya", "aleppo", "nineveh", "dulgadir", "sis"}
    Friend aleppoOne() As String = {"nineveh", "sis", "damascus", "baghdad", "jerusalem", "aleppo"}
    Friend damascusOne() As String = {"aleppo", "jerusalem", "sakaka", "baghdad", "damascus"}
    Friend jerusalemOne() As String = {"aleppo", "alexandria", "maan", "sakaka", "damascus", "jerusalem"}
    Friend maanOne() As String = {"sakaka", "jerusalem", "alexandria", "yenbo", "khairbar", "maan"}
    Friend yenboOne() As String = {"maan", "mecca", "hamda", "khairbar", "yenbo"}
    Friend meccaOne() As String = {"yenbo", "hamda", "khairbar", "mecca"}

    ''' <summary>
    ''' jerusalemOne and maanOne both name alexandria, so these two links join the previous block to
    ''' this one.
    ''' </summary>
    Friend alexandriaOne() As String = {"jerusalem", "maan", "cairo", "elalamein", "alexandria"}
    Friend elalameinOne() As String = {"mersamatruh", "asyut", "cairo", "alexandria", "elalamein"}
    Friend mersamatruhOne() As String = {"barce", "jalo", "asyut", "elalamein", "mersamatruh"}
    Friend cairoOne() As String = {"alexandria", "elalamein", "asyut", "sohag", "cairo"}
    ''' <summary>
    ''' sohag has two neighbours, cairo and asyut, and those are the only other arrays naming it.
    ''' </summary>
    Friend sohagOne() As String = {"cairo", "asyut", "sohag"}
    Friend asyutOne() As String = {"elalamein", "mersamatruh", "jalo", "jebelabyad", "sohag", "cairo", "asyut"}
    Friend jebelabyadOne() As String = {"asyut", "jalo", "aozao", "jebelabyad"}
    Friend jaloOne() As String = {"jebelabyad", "asyut", "mersamatruh", "barce", "essidr", "aozao", "jalo"}
    Friend barceOne() As String = {"essidr", "jalo", "mersamatruh", "barce"}
    Friend essidrOne() As String = {"zwara", "toummo", "aozao", "jalo", "barce", "essidr"}
    Friend aozaoOne() As String = {"jebelabyad", "jalo", "essidr", "toummo", "aozao"}
    Friend toummoOne() As String = {"aozao", "essidr", "zwara", "ghat", "toummo"}
    ''' <summary>
    ''' illizi is defined two blocks further down, and illiziOne lists ghat, so this link runs
    ''' across blocks in both directions.
    ''' </summary>
    Friend ghatOne() As String = {"toummo", "zwara", "illizi", "ghat"}

    ''' <summary>
    ''' zwara's array is the only one naming both kairouan and toummo, places whose arrays sit in
    ''' different blocks.
    ''' </summary>
    Friend zwaraOne() As String = {"kairouan", "illizi", "ghat", "toummo", "essidr", "zwara"}

    ''' <summary>
    ''' Seven entries, six neighbours; tunis, kabylia, djelfa, borjaomar and illizi all name
    ''' kairouan, and so does zwaraOne above.
    ''' </summary>
    Friend kairouanOne() As String = {"tunis", "kabylia", "djelfa", "borjaomar", "illizi", "zwara", "kairouan"}
    Friend tunisOne() As String = {"kabylia", "kairouan", "tunis"}
    Friend kabyliaOne() As String = {"tunis", "elasnam", "djelfa", "kairouan", "kabylia"}
    Friend djelfaOne() As String = {"kabylia", "elasnam", "mecheria", "elgolea", "borjaomar", "kairouan", "djelfa"}
    Friend illiziOne() As String = {"zwara", "kairouan", "borjaomar", "ghat", "illizi"}
    Friend borjaomarOne() As String = {"kairouan", "djelfa", "elgolea", "borjaomar", "illizi"}
    Friend elgoleaOne() As String = {"djelfa", "mecheria", "timimoun", "berga", "borjaomar", "elgolea"}
    Friend timimounOne() As String = {"mecheria", "melilla", "reggane", "berga", "elgolea", "timimoun"}
    ''' <summary>
    ''' berga has three neighbours, timimoun, reggane and elgolea, each of which names berga back.
    ''' </summary>
    Friend bergaOne() As String = {"timimoun", "reggane", "elgolea", "berga"}
    Friend regganeOne() As String = {"melilla", "zagora", "berga", "timimoun", "reggane"}
    Friend mostaganemOne() As String = {"elasnam", "mecheria", "melilla", "meknes", "mostaganem"}
    Friend elasnamOne() As String = {"mostaganem", "mecheria", "djelfa", "kabylia", "elasnam"}
    ''' <summary>
    ''' Eight entries, seven neighbours, reaching north to mostaganem and meknes and south to
    ''' timimoun and elgolea.
    ''' </summary>
    Friend mecheriaOne() As String = {"elasnam", "mostaganem", "meknes", "melilla", "timimoun", "elgolea", "djelfa", "mecheria"}

    ''' <summary>
    ''' voyvozOne names usinsk and irayel, and naryanmarOne names usinsk, so this block connects
    ''' back to the first through those arrays.
    ''' </summary>
    Friend usinskOne() As String = {"naryanmar", "voyvoz", "irayel", "nizhnyayaPesha", "usinsk"}
    ''' <summary>
    ''' The key is mixed-case, as is ustTsilMa in the same array; with the default Option Compare
    ''' Binary, the = operator matches "nizhnyayaPesha" only as written, so a lower-case
    ''' "nizhnyayapesha" would not match.
    ''' </summary>
    Friend nizhnyayaPeshaOne() As String = {"olindiga", "ustTsilMa", "yarega", "irayel", "usinsk", "nizhnyayaPesha"}
    Friend olindigaOne() As String = {"mezen", "vazhgort", "ustTsilMa", "nizhnyayaPesha", "olindiga"}
    Friend ustTsilMaOne() As String = {"olindiga", "vazhgort", "koslan", "yarega", "nizhnyayaPesha", "ustTsilMa"}
    Friend irayelOne() As String = {"usinsk", "nizhnyayaPesha", "yarega", "truitskodechorska", "voyvoz", "irayel"}
    Friend yaregaOne() As String = {"nizhnyayaPesha", "ustTsilMa", "koslan", "ustkulom", "truitskodechorska", "irayel", "kirov", "yarega"}
    Friend koslanOne() As String = {"ustTsilMa", "vazhgort", "vologda", "maturovo", "kirov", "yarega", "koslan"}
    ''' <summary>
    ''' Eight entries, seven neighbours; arkhangelsk, rybinsk and vologda tie vazhgort to the places
    ''' further west.
    ''' </summary>
    Friend vazhgortOne() As String = {"olindiga", "mezen", "arkhangelsk", "rybinsk", "vologda", "koslan", "ustTsilMa", "vazhgort"}
    Friend mezenOne() As String = {"olindiga", "arkhangelsk", "vazhgort", "mezen"}
    Friend arkhangelskOne() As String = {"mezen", "onega", "rybinsk", "vazhgort", "kirovsk", "arkhangelsk"}
    Friend rybinskOne() As String = {"vazhgort", "arkhangelsk", "onega", "yaroslavi", "vologda", "rybinsk"}
    Friend onegaOne() As String = {"arkhangelsk", "lendery", "serdobol", "volochek", "yaroslavi", "rybinsk", "onega"}
    ''' <summary>
    ''' Eight entries, seven neighbours; yaroslavi and moscow list each other, as do yaroslavi and
    ''' vladimir.
    ''' </summary>
    Friend yaroslaviOne() As String = {"rybinsk", "onega", "volochek", "moscow", "vladimir", "maturovo", "vologda", "yaroslavi"}
    Friend maturovoOne() As String = {"koslan", "vologda", "yaroslavi", "vladimir", "nizhniy", "kirov", "maturovo"}
    Friend vologdaOne() As String = {"koslan", "vazhgort", "rybinsk", "yaroslavi", "maturovo", "vologda"}
    Friend vladimirOne() As String = {"maturovo", "yaroslavi", "moscow", "kolomno", "alatyr", "nizhniy", "vladimir"}
    Friend moscowOne() As String = {"yaroslavi", "volochek", "tver", "podolsk", "kolomno", "vladimir", "moscow"}
    Friend kolomnoOne() As String = {"vladimir", "moscow", "podolsk", "raizan", "tambov", "alatyr", "kolomno"}
    Friend podolskOne() As String = {"moscow", "tver", "tula", "raizan", "kolomno", "podolsk"}
    ''' <summary>
    ''' Eight entries, seven neighbours, joining onega and serdobol with novgorod, pskov, tver and
    ''' moscow.
    ''' </summary>
    Friend volochekOne() As String = {"onega", "serdobol", "novgorod", "pskov", "tver", "moscow", "yaroslavi", "volochek"}
    Friend tverOne() As String = {"volochek", "pskov", "smolensk", "tula", "podolsk", "moscow", "tver"}
    Friend pskovOne() As String = {"novgorod", "teutonicOrder", "smolensk", "tver", "volochek", "pskov"}
    Friend novgorodOne() As String = {"kotka", "teutonicOrder", "pskov", "volochek", "serdobol", "novgorod"}
    Friend serdobolOne() As String = {"lendery", "koupio", "kotka", "novgorod", "volochek", "onega", "serdobol"}
    Friend lenderyOne() As String = {"kerets", "koupio", "serdobol", "onega", "lendery"}
    ''' <summary>
    ''' lappi and norbotten are defined in a later block and kirovsk just below; lappiOne,
    ''' norbottenOne and kirovskOne all list kerets in return.
    ''' </summary>
    Friend keretsOne() As String = {"nikel", "norbotten", "lappi", "koupio", "lendery", "kirovsk", "kerets"}

    ''' <summary>
    ''' kirovsk has three neighbours; arkhangelsk, nikel and kerets all name kirovsk in their own
    ''' arrays.
    ''' </summary>
    Friend kirovskOne() As String = {"nikel", "kerets", "arkhangelsk", "kirovsk"}
    Friend nikelOne() As String = {"finnmark", "norbotten", "kerets", "kirovsk", "lappi", "nikel"}
    Friend finnmarkOne() As String = {"trons", "kiruna", "norbotten", "nikel", "finnmark"}
    Friend kirunaOne() As String = {"trons", "vasterbotten", "norbotten", "finnmark", "kiruna"}
    Friend meknesOne() As String = {"mostaganem", "melilla", "rabitsal", "tangier", "mecheria", "meknes"}
    ''' <summary>
    ''' Nine entries, eight neighbours; every one of them, from meknes to mostaganem, lists melilla
    ''' back.
    ''' </summary>
    Friend melillaOne() As String = {"meknes", "rabitsal", "marrakesh", "zagora", "reggane", "timimoun", "mecheria", "mostaganem", "melilla"}
    Friend rabitsalOne() As String = {"tangier", "marrakesh", "melilla", "meknes", "rabitsal"}
    Friend marrakeshOne() As String = {"rabitsal", "agadir", "zagora", "melilla", "marrakesh"}
    Friend zagoraOne() As String = {"marrakesh", "agadir", "reggane", "melilla", "zagora"}
    Friend agadirOne() As String = {"marrakesh", "zagora", "tarfava", "agadir"}
    ''' <summary>
    ''' agadir is the only neighbour, and agadirOne is the only other array naming tarfava, so
    ''' tarfava is reachable solely from agadir.
    ''' </summary>
    Friend tarfavaOne() As String = {"agadir", "tarfava"}
    ''' <summary>
    ''' seville links this group to sevilleOne and the arrays around it further down, and sevilleOne
    ''' names tangier in return.
    ''' </summary>
    Friend tangierOne() As String = {"meknes", "rabitsal", "seville", "tangier"}

    Friend orelOne() As String = {"tula", "bryansk", "kharkov", "kramatorsk", "gryazi", "raizan", "orel"}
    ''' <summary>
    ''' Nine entries, eight neighbours; tula links the moscow area (tver, podolsk, raizan) to minsk
    ''' and warsaw.
    ''' </summary>
    Friend tulaOne() As String = {"tver", "smolensk", "bryansk", "orel", "raizan", "podolsk", "minsk", "warsaw", "tula"}
    Friend bryanskOne() As String = {"tula", "orel", "kharkov", "kiev", "minsk", "bryansk"}
    Friend kharkovOne() As String = {"orel", "bryansk", "kiev", "moldavia", "caffa", "kramatorsk", "kharkov"}
    ''' <summary>
    ''' Eight entries, seven neighbours; caffa, kharkov, kiev and lvov are on one side, wroclaw,
    ''' bekesca and wallachia on the other.
    ''' </summary>
    Friend moldaviaOne() As String = {"caffa", "kharkov", "kiev", "lvov", "wroclaw", "bekesca", "wallachia", "moldavia"}
    Friend kievOne() As String = {"bryansk", "minsk", "lvov", "moldavia", "kharkov", "kiev"}
    ''' <summary>
    ''' teutonicOrder is mixed-case like nizhnyayaPesha, so the same casing rule applies:
    ''' teutonicOrderOne further down and every array naming it use exactly this form.
    ''' </summary>
    Friend smolenskOne() As String = {"tula", "minsk", "warsaw", "kaunas", "teutonicOrder", "pskov", "tver", "smolensk"}

    Friend kaunasOne() As String = {"teutonicOrder", "prussia", "warsaw", "smolensk", "kaunas"}
    ''' <summary>
    ''' Eight entries, seven neighbours, each of which lists warsaw back.
    ''' </summary>
    Friend warsawOne() As String = {"kaunas", "prussia", "poznan", "lvov", "minsk", "tula", "smolensk", "warsaw"}
    Friend minskOne() As String = {"smolensk", "warsaw", "lvov", "kiev", "bryansk", "tula", "minsk"}

    Friend szezceinOne() As String = {"magdeburg", "poznan", "silesia", "prussia", "szezcein"}
    ''' <summary>
    ''' Eight entries, seven neighbours; poznan and szezcein list each other, and szezcein is spelt
    ''' the same way in its own field name.
    ''' </summary>
    Friend poznanOne() As String = {"silesia", "szezcein", "prussia", "warsaw", "lvov", "wroclaw", "lusatia", "poznan"}
    Friend lvovOne() As String = {"minsk", "warsaw", "poznan", "wroclaw", "moldavia", "kiev", "lvov"}
    Friend wroclawOne() As String = {"poznan", "lusatia", "banska", "bekesca", "moldavia", "lvov", "wroclaw"}
    ''' <summary>
    ''' Eight entries, seven neighbours; yelan, gryazi and krasnodar from an earlier block all list
    ''' kramatorsk.
    ''' </summary>
    Friend kramatorskOne() As String = {"yelan", "gryazi", "orel", "kharkov", "caffa", "tana", "krasnodar", "kramatorsk"}
    Friend caffaOne() As String = {"kramatorsk", "kharkov", "tana", "moldavia", "caffa"}
    Friend tanaOne() As String = {"kramatorsk", "caffa", "krasnodar", "tana"}

    ''' <summary>
    ''' trebizond links tblilisi, mardin and dulgadir with samsun and kayseri; each of those arrays
    ''' names trebizond back.
    ''' </summary>
    Friend trebizondOne() As String = {"tblilisi", "mardin", "dulgadir", "kayseri", "samsun", "trebizond"}
    Friend samsunOne() As String = {"bursa", "konya", "kayseri", "trebizond", "samsun"}
    Friend kayseriOne() As String = {"trebizond", "samsun", "konya", "sis", "dulgadir", "kayseri"}
    Friend konyaOne() As String = {"samsun", "bursa", "germiyan", "sis", "kayseri", "konya"}
    Friend bursaOne() As String = {"samsun", "konya", "germiyan", "smyrna", "constantinople", "bursa"}
    Friend germiyanOne() As String = {"konya", "bursa", "smyrna", "germiyan"}
    Friend smyrnaOne() As String = {"germiyan", "bursa", "constantinople", "smyrna"}
    ''' <summary>
    ''' wallachia, serbia and macedonia link constantinople to the arrays around it, and each of
    ''' them names constantinople.
    ''' </summary>
    Friend constantinopleOne() As String = {"wallachia", "serbia", "macedonia", "smyrna", "bursa", "constantinople"}
    Friend wallachiaOne() As String = {"moldavia", "bekesca", "serbia", "constantinople", "wallachia"}
    Friend serbiaOne() As String = {"bekesca", "buda", "bosnia", "macedonia", "constantinople", "wallachia", "serbia"}
    Friend bosniaOne() As String = {"buda", "zagreb", "macedonia", "serbia", "bosnia"}
    Friend macedoniaOne() As String = {"serbia", "bosnia", "greece", "constantinople", "macedonia"}
    ''' <summary>
    ''' macedonia is the only neighbour and macedoniaOne is the only other array naming greece, so
    ''' greece is reachable solely through macedonia.
    ''' </summary>
    Friend greeceOne() As String = {"macedonia", "greece"}

    ''' <summary>
    ''' naples is the only neighbour and naplesOne is the only other array naming sicily, so any
    ''' path to sicily passes through naples.
    ''' </summary>
    Friend sicilyOne() As String = {"naples", "sicily"}
    Friend naplesOne() As String = {"sicily", "papal", "naples"}
    Friend papalOne() As String = {"naples", "nitaly", "venice", "papal"}
    ''' <summary>
    ''' vienna, munich and zagreb join venice to the arrays declared further down, and each of their
    ''' arrays lists venice.
    ''' </summary>
    Friend veniceOne() As String = {"vienna", "munich", "nitaly", "papal", "zagreb", "venice"}

    ''' <summary>
    ''' corsica and sardinia name only each other and no other array names either of them, so the
    ''' pair is cut off from every other place in the table.
    ''' </summary>
    Friend corsicaOne() As String = {"sardinia", "corsica"}
    Friend sardiniaOne() As String = {"corsica", "sardinia"}

    ''' <summary>
    ''' saarema is named only here and in its own array, which makes teutonicOrder its single way
    ''' in.
    ''' </summary>
    Friend teutonicOrderOne() As String = {"novgorod", "pskov", "smolensk", "kaunas", "saarema", "teutonicOrder"}
    ''' <summary>
    ''' teutonicOrder is the only neighbour of saarema.
    ''' </summary>
    Friend saaremaOne() As String = {"teutonicOrder", "saarema"}
    Friend prussiaOne() As String = {"kaunas", "warsaw", "poznan", "szezcein", "prussia"}

    ''' <summary>
    ''' kotka links novgorod and serdobol with koupio and helsinki, all four of which name kotka
    ''' back.
    ''' </summary>
    Friend kotkaOne() As String = {"novgorod", "serdobol", "koupio", "helsinki", "kotka"}
    Friend helsinkiOne() As String = {"kotka", "koupio", "vaasa", "helsinki"}
    Friend koupioOne() As String = {"lappi", "vaasa", "kotka", "serdobol", "lendery", "kerets", "helsinki", "koupio"}
    Friend vaasaOne() As String = {"lappi", "koupio", "helsinki", "vaasa"}
    Friend lappiOne() As String = {"kerets", "norbotten", "vaasa", "koupio", "nikel", "lappi"}
    ''' <summary>
    ''' Seven entries, six neighbours; norbotten touches nikel, finnmark, kiruna, vasterbotten,
    ''' lappi and kerets, and each of those names norbotten.
    ''' </summary>
    Friend norbottenOne() As String = {"nikel", "finnmark", "kiruna", "vasterbotten", "lappi", "kerets", "norbotten"}
    Friend vasterbottenOne() As String = {"kiruna", "trons", "vasternorrland", "norbotten", "vasterbotten"}
    ''' <summary>
    ''' trons, nordland, kopparberg, stockholm and vasterbotten all name vasternorrland.
    ''' </summary>
    Friend vasternorrlandOne() As String = {"trons", "nordland", "kopparberg", "stockholm", "vasterbotten", "vasternorrland"}
    Friend kopparbergOne() As String = {"vasternorrland", "nordland", "trondelag", "oslo", "alwsborg", "stockholm", "kopparberg"}
    Friend stockholmOne() As String = {"vasternorrland", "kopparberg", "alwsborg", "norkoping", "stockholm"}
    Friend alwsborgOne() As String = {"kopparberg", "oslo", "halland", "norkoping", "stockholm", "alwsborg"}
    Friend norkopingOne() As String = {"stockholm", "alwsborg", "halland", "norkoping"}
    Friend tronsOne() As String = {"finnmark", "kiruna", "vasterbotten", "vasternorrland", "nordland", "trons"}
    Friend nordlandOne() As String = {"vasternorrland", "kopparberg", "trondelag", "ramsdal", "trons", "nordland"}
    Friend trondelagOne() As String = {"nordland", "ramsdal", "oslo", "kopparberg", "trondelag"}
    Friend ramsdalOne() As String = {"nordland", "trondelag", "oslo", "ramsdal"}
    Friend osloOne() As String = {"ramsdal", "trondelag", "kopparberg", "alwsborg", "oslo"}
    ''' <summary>
    ''' halland has two neighbours, norkoping and alwsborg, and those are the only other arrays
    ''' naming it.
    ''' </summary>
    Friend hallandOne() As String = {"norkoping", "alwsborg", "halland"}
    ''' <summary>
    ''' rostok and bremen are defined in a later block; rostokOne and bremenOne both list denmark,
    ''' so the link holds both ways.
    ''' </summary>
    Friend denmarkOne() As String = {"rostok", "bremen", "denmark"}

    ''' <summary>
    ''' grenada has two neighbours, seville and cordoba, and both list grenada back.
    ''' </summary>
    Friend grenadaOne() As String = {"seville", "cordoba", "grenada"}
    Friend sevilleOne() As String = {"tangier", "portugal", "toledo", "cordoba", "grenada", "seville"}
    ''' <summary>
    ''' Seven entries, six neighbours; cordoba reaches barcelona and zaragoza as well as leon,
    ''' toledo, seville and grenada.
    ''' </summary>
    Friend cordobaOne() As String = {"barcelona", "zaragoza", "leon", "toledo", "seville", "grenada", "cordoba"}
    Friend toledoOne() As String = {"galicia", "portugal", "seville", "cordoba", "leon", "toledo"}
    Friend galiciaOne() As String = {"portugal", "toledo", "leon", "galicia"}
    Friend leonOne() As String = {"galicia", "toledo", "cordoba", "zaragoza", "leon"}
    Friend zaragozaOne() As String = {"leon", "cordoba", "barcelona", "bordeaux", "zaragoza"}
    Friend barcelonaOne() As String = {"toulouse", "bordeaux", "zaragoza", "cordoba", "barcelona"}
    Friend portugalOne() As String = {"galicia", "toledo", "seville", "portugal"}
    ''' <summary>
    ''' zagreb is declared among the arrays around seville but its neighbours are vienna, bosnia,
    ''' buda and venice, each of which names zagreb.
    ''' </summary>
    Friend zagrebOne() As String = {"vienna", "bosnia", "buda", "venice", "zagreb"}

    ''' <summary>
    ''' Eight entries, seven neighbours; buda joins vienna and zagreb with bosnia, serbia, bekesca,
    ''' banska and lusatia.
    ''' </summary>
    Friend budaOne() As String = {"vienna", "zagreb", "bosnia", "serbia", "bekesca", "banska", "lusatia", "buda"}
    Friend bekescaOne() As String = {"moldavia", "wallachia", "serbia", "buda", "banska", "wroclaw", "bekesca"}
    Friend banskaOne() As String = {"wroclaw", "lusatia", "buda", "bekesca", "banska"}
    Friend lusatiaOne() As String = {"silesia", "bohemia", "vienna", "buda", "banska", "wroclaw", "poznan", "lusatia"}
    Friend silesiaOne() As String = {"szezcein", "magdeburg", "nurenburg", "bohemia", "lusatia", "poznan", "silesia"}
    Friend bohemiaOne() As String = {"silesia", "nurenburg", "munich", "vienna", "lusatia", "bohemia"}
    Friend viennaOne() As String = {"bohemia", "munich", "venice", "zagreb", "buda", "lusatia", "vienna"}
    Friend munichOne() As String = {"nurenburg", "cologne", "switzerland", "nitaly", "venice", "vienna", "munich", "bohemia"}
    Friend nitalyOne() As String = {"switzerland", "savoy", "papal", "venice", "munich", "nitaly"}
    ''' <summary>
    ''' Eight entries, seven neighbours; switzerland links brussels, troyes and savoy with nitaly,
    ''' munich, cologne and holland.
    ''' </summary>
    Friend switzerlandOne() As String = {"brussels", "troyes", "savoy", "nitaly", "munich", "cologne", "holland", "switzerland"}

    ''' <summary>
    ''' magdeburg links szezcein and silesia with nurenburg and rostok, each of which lists
    ''' magdeburg back.
    ''' </summary>
    Friend magdeburgOne() As String = {"szezcein", "silesia", "nurenburg", "rostok", "magdeburg"}
    Friend rostokOne() As String = {"magdeburg", "nurenburg", "cologne", "bremen", "denmark", "rostok"}
    Friend nurenburgOne() As String = {"magdeburg", "rostok", "cologne", "munich", "bohemia", "silesia", "nurenburg"}
    Friend bremenOne() As String = {"denmark", "holland", "cologne", "rostok", "bremen"}
    Friend cologneOne() As String = {"bremen", "holland", "switzerland", "munich", "nurenburg", "rostok", "cologne"}
    Friend hollandOne() As String = {"bremen", "brussels", "switzerland", "cologne", "holland"}
    ''' <summary>
    ''' Six entries, five neighbours; brussels joins holland and switzerland to troyes, paris and
    ''' rouen.
    ''' </summary>
    Friend brusselsOne() As String = {"holland", "switzerland", "troyes", "paris", "rouen", "brussels"}
    Friend troyesOne() As String = {"brussels", "paris", "lyon", "savoy", "switzerland", "troyes"}
    Friend savoyOne() As String = {"troyes", "lyon", "toulouse", "nitaly", "switzerland", "savoy"}
    Friend rouenOne() As String = {"brussels", "paris", "britanny", "rouen"}
    Friend britannyOne() As String = {"rouen", "paris", "aquitaine", "britanny"}
    Friend parisOne() As String = {"brussels", "rouen", "britanny", "aquitaine", "lyon", "troyes", "paris"}
    Friend aquitaineOne() As String = {"britanny", "paris", "lyon", "bordeaux", "aquitaine"}
    Friend lyonOne() As String = {"paris", "aquitaine", "bordeaux", "toulouse", "savoy", "troyes", "lyon"}
    Friend toulouseOne() As String = {"savoy", "lyon", "bordeaux", "barcelona", "toulouse"}
    ''' <summary>
    ''' barcelona and zaragoza both name bordeaux, so this array also joins these places to the
    ''' arrays around cordoba declared above.
    ''' </summary>
    Friend bordeauxOne() As String = {"aquitaine", "lyon", "toulouse", "barcelona", "zaragoza", "bordeaux"}

    ''' <summary>
    ''' london, wales, birmingham, numbria, edinburgh, highlands, belfast and dublin name only each
    ''' other and no other array names them, so these arrays form a group with no link to the rest.
    ''' </summary>
    Friend londonOne() As String = {"birmingham", "wales", "london"}
    Friend walesOne() As String = {"numbria", "birmingham", "london", "wales"}
    Friend birminghamOne() As String = {"london", "wales", "numbria", "birmingham"}
    Friend numbriaOne() As String = {"wales", "birmingham", "edinburgh", "numbria"}
    Friend edinburghOne() As String = {"numbria", "highlands", "belfast", "edinburgh"}
    Friend highlandsOne() As String = {"edinburgh", "highlands", "belfast"}
    Friend belfastOne() As String = {"dublin", "edinburgh", "highlands", "belfast"}
    ''' <summary>
    ''' belfast is the only neighbour and belfastOne is the only other array naming dublin.
    ''' </summary>
    Friend dublinOne() As String = {"belfast", "dublin"}
    ''' <summary>
    ''' Like cyprusOne, these arrays hold only their own name, and no other array lists crete,
    ''' gotland, palma, canaryislands or madiera, so each of these places has no neighbours.
    ''' </summary>
    Friend creteOne() As String = {"crete"}
    Friend gotlandOne() As String = {"gotland"}
    Friend palmaOne() As String = {"palma"}
    Friend canaryislandsOne() As String = {"canaryislands"}
    Friend madieraOne() As String = {"madiera"}
End Module
