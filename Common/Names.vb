''' <summary>
''' Region names in the order of the move tables: pnames(i) is the land region whose reach lists are
''' moveRefs.oneReference(i) and twoReference(i), snames(j) the sea of seaReference(j),
''' threeReference(j) and fourReference(j).
''' </summary>
Public Module Names
    ''' <summary>
    ''' Holds 306 names at indices 0 to 305. createTerrRegions stores pnames(i) in terr(i + 1), so a
    ''' land region's id is its index plus 1 and runs from 1 to 306. Its colour on referenceMap is R
    ''' = id Mod 256, B = id \ 256. Worked: "cyprus" at 0 has id 1 and colour (1, 0, 0); "chilli" at
    ''' 255 has id 256 and colour (0, 0, 1); "gundvan" at 305 has id 306 and colour (50, 0, 1). The
    ''' move lists use these exact spellings, capitals included, such as "teutonicOrder".
    ''' </summary>
    Public pnames() As String = {"cyprus", "papal", "naples", "venice", "crete", "nitaly", "vienna", "munich", "switzerland", "holland", _
        "cologne", "bremen", "rostok", "nurenburg", "magdeburg", "bohemia", "silesia", "lusatia", "banska", "buda", _
        "zagreb", "bekesca", "szezcein", "poznan", "wroclaw", "kaunas", "warsaw", "lvov", "moldavia", "smolensk", _
        "minsk", "kiev", "tula", "bryansk", "orel", "kharkov", "prussia", "teutonicOrder", "saarema", "gotland", _
        "denmark", "halland", "oslo", "ramsdal", "trondelag", "nordland", "trons", "kiruna", "finnmark", "alwsborg", _
        "norkoping", "stockholm", "kopparberg", "vasternorrland", "vasterbotten", "norbotten", "lappi", "vaasa", "koupio", "helsinki", _
        "kotka", "nikel", "kirovsk", "kerets", "lendery", "serdobol", "novgorod", "pskov", "onega", "volochek", _
        "tver", "podolsk", "moscow", "kolomno", "vladimir", "yaroslavi", "arkhangelsk", "rybinsk", "vologda", "maturovo", _
        "mezen", "vazhgort", "koslan", "olindiga", "ustTsilMa", "nizhnyayaPesha", "yarega", "irayel", "usinsk", "kramatorsk", _
        "caffa", "tana", "trebizond", "samsun", "kayseri", "konya", "bursa", "germiyan", "smyrna", "constantinople", _
        "greece", "macedonia", "bosnia", "serbia", "wallachia", "belfast", "dublin", "highlands", "edinburgh", "numbria", _
        "wales", "birmingham", "london", "brussels", "rouen", "britanny", "paris", "troyes", "aquitaine", "lyon", _
        "savoy", "toulouse", "bordeaux", "barcelona", "zaragoza", "leon", "galicia", "toledo", "cordoba", "seville", _
        "meknes", "rabitsal", "marrakesh", "melilla", "zagora", "agadir", "tarfava", "reggane", "timimoun", "berga", _
        "elgolea", "borjaomar", "illizi", "mostaganem", "elasnam", "mecheria", "palma", "corsica", "sardinia", "sicily", _
        "essidr", "barce", "jalo", "jebelabyad", "aozao", "toummo", "ghat", "zwara", "kairouan", "djelfa", _
        "tunis", "kabylia", "baku", "tabriz", "mardin", "nineveh", "rasht", "mosul", "baghdad", "sari", _
        "isfahan", "hamadan", "basra", "shiraz", "yazd", "lar", "kirov", "nizhniy", "igra", "kazan", _
        "alatyr", "samara", "penza", "tambov", "gryazi", "yelan", "sarai", "itil", "astrakhan", "kizlyar", _
        "krasnodar", "derbent", "tblilisi", "dulgadir", "oman", "riyadh", "sakaka", "khairbar", "jabrin", "qutif", _
        "hamda", "jebeldhanna", "abaili", "sharjah", "berar", "ahmeanagar", "bidar", "bombay", "raizan", "truitskodechorska", _
        "ustkulom", "nyrob", "kochevo", "perm", "vereshchagin", "osa", "ufa", "zlatoust", "makat", "orenburg", _
        "novyy", "muryiak", "orsk", "magnitogorsk", "bashkir", "sverdlovsk", "irbit", "turinsk", "revda", "nizhniytagil", _
        "ivdel", "tavia", "uray", "mezhdurechensky", "tara", "omsk", "kupeysk", "atabasar", "truitsk", "saryshagen", _
        "voyvoz", "naryanmar", "pechora", "ovdel", "inta", "berezova", "pionersky", "verkuta", "igram", "serov", _
        "selekhard", "syrgut", "ikonirsk", "serdylosk", "atkas", "chilli", "bayhonyr", "dzusaly", "kental", "tashkent", _
        "samarkand", "osh", "dushanbe", "khorog", "kulyab", "nukus", "nibitdag", "gasankuli", "mary", "zarafshan", _
        "herat", "karshi", "kerit", "tedzhen", "kabul", "quandahar", "istal", "mersamatruh", "elalamein", "asyut", _
        "sohag", "cairo", "alexandria", "mecca", "yenbo", "maan", "jerusalem", "damascus", "aleppo", "sis", _
        "portugal", "grenada", "tangier", "canaryislands", "madiera", "kashmir", "jammu", "kush", "lahore", "karachi", _
        "punjab", "delhi", "anmadabad", "ajmermerwara", "rampur", "gundvan"}
    ''' <summary>
    ''' Holds 50 sea names at indices 0 to 49. createTerrRegions stores snames(j) in terr(cc.Length
    ''' + j + 1), which is 307 + j when cc holds one outline per land name. Worked: "barents" at 0
    ''' gets id 307 and is painted R = 307 Mod 256 = 51, B = 307 \ 256 = 1. "verde" at 49 gets id
    ''' 356, so R = 100 and B = 1. The fourmoves lists and field names use these same strings, such
    ''' as "neAtlantic" and "costaDelSol", with their capitals.
    ''' </summary>
    Public snames() As String = {"barents", "artic", "norwegian", "bothnia", "baltic", "skagerrak", "north", "english", "irish", "neAtlantic", _
        "icelandStraits", "ncAtlantic", "nAtlantic", "mAtlantic", "cAtlantic", "eAtlantic", "biscay", "scAtlantic", "gibralter", "canary", _
        "costaDelSol", "costaBrava", "wMed", "tyrrhenian", "ionian", "adriatic", "mMed", "eMed", "aegean", "wBlack", _
        "azov", "eBlack", "nCaspian", "sCaspian", "arel", "persian", "nArabian", "sArabian", "red", "eIndian", _
        "formosa", "mozambique", "goodHope", "skeleton", "santaMaria", "sAtlantic", "guinea", "ivory", "grain", "verde"}
End Module
