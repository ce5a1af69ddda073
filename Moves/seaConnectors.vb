''' <summary>
''' Coastal land regions bordering each sea zone, one Object array per zone named by the bare zone
''' name. A region that borders several zones appears in each of their lists. For example, oslo is
''' in norwegian, north and skagerrak, baku and novyy are in both Caspian lists, and oman is in
''' sArabian and nArabian.
''' </summary>
Module seaConnectors

    ''' <summary>
    ''' Region names match by exact text, so a region shared by two zones must be spelled
    ''' identically in both lists.
    ''' </summary>
    Friend barents() = New Object() {"olindiga", "mezen", "arkhangelsk", "onega", "lendery", "kerets", "kirovsk", "nikel"}
    ''' <summary>
    ''' artic picks up nikel from barents and passes trons to norwegian, so the northern lists chain
    ''' along the coast through one shared region each.
    ''' </summary>
    Friend artic() = New Object() {"nikel", "finnmark", "trons"}
    Friend norwegian() = New Object() {"trons", "nordland", "ramsdal", "oslo"}
    Friend north() = New Object() {"oslo", "numbria", "birmingham", "london", "holland", "brussels"}
    Friend skagerrak() = New Object() {"oslo", "denmark", "alwsborg", "holland", "halland", "bremen", "rostok"}
    ''' <summary>
    ''' baltic shares rostok and halland with skagerrak, and stockholm and teutonicOrder with
    ''' bothnia; each of these names is written identically in both lists.
    ''' </summary>
    Friend baltic() = New Object() {"rostok", "magdeburg", "szezcein", "prussia", "kaunas", "teutonicOrder", "gotland", "halland", "norkoping", "stockholm"}
    Friend bothnia() = New Object() {"stockholm", "vasternorrland", "vasterbotten", "norbotten", "lappi", "vaasa", "helsinki", "kotka", "novgorod", "teutonicOrder", "saarema"}
    Friend nAtlantic() = New Object() {"highlands", "edinburgh", "belfast"}
    ''' <summary>
    ''' icelandStraits lists a single region, so its array has Length 1.
    ''' </summary>
    Friend icelandStraits() = New Object() {"iceland"}
    Friend irish() = New Object() {"edinburgh", "belfast", "dublin", "numbria", "wales", "london"}
    Friend mAtlantic() = New Object() {"belfast", "dublin"}
    Friend english() = New Object() {"london", "brussels", "rouen", "britanny"}
    Friend biscay() = New Object() {"britanny", "aquitaine", "bordeaux", "zaragoza", "leon", "galicia"}
    Friend eAtlantic() = New Object() {"galicia", "portugal"}
    ''' <summary>
    ''' marrakesh is in both gibralter and canary, and tangier and seville are also in costaDelSol.
    ''' </summary>
    Friend gibralter() = New Object() {"portugal", "seville", "tangier", "rabitsal", "marrakesh"}
    Friend scAtlantic() = New Object() {"madiera"}
    Friend canary() = New Object() {"canaryislands", "marrakesh", "agadir", "tarfava"}
    Friend costaDelSol() = New Object() {"tangier", "meknes", "mostaganem", "elasnam", "seville", "grenada", "cordoba"}
    ''' <summary>
    ''' sardinia is named in three lists, costaBrava, wMed and tyrrhenian; corsica and nitaly are
    ''' shared by costaBrava and tyrrhenian only.
    ''' </summary>
    Friend costaBrava() = New Object() {"cordoba", "barcelona", "palma", "sardinia", "corsica", "toulouse", "savoy", "nitaly"}
    Friend wMed() = New Object() {"elasnam", "kabylia", "tunis", "sicily", "sardinia"}
    Friend tyrrhenian() = New Object() {"sardinia", "sicily", "corsica", "naples", "papal", "nitaly"}
    Friend adriatic() = New Object() {"venice", "papal", "naples", "zagreb", "bosnia", "macedonia", "greece"}
    ''' <summary>
    ''' crete appears in ionian, aegean and mMed, and naples in tyrrhenian, adriatic and ionian.
    ''' </summary>
    Friend ionian() = New Object() {"naples", "sicily", "tunis", "kairouan", "zwara", "essidr", "barce", "crete", "greece"}
    Friend aegean() = New Object() {"crete", "greece", "macedonia", "constantinople", "bursa", "smyrna"}
    Friend mMed() = New Object() {"barce", "mersamatruh", "elalamein", "cyprus", "konya", "germiyan", "smyrna", "crete"}
    Friend eMed() = New Object() {"elalamein", "alexandria", "jerusalem", "damascus", "aleppo", "sis", "konya", "cyprus"}
    Friend red() = New Object() {"sohag", "cairo", "alexandria", "maan", "yenbo", "mecca"}
    Friend wBlack() = New Object() {"constantinople", "wallachia", "bursa", "samsun"}
    Friend azov() = New Object() {"moldavia", "caffa", "tana", "krasnodar"}
    Friend eBlack() = New Object() {"krasnodar", "tblilisi", "samsun", "trebizond"}
    ''' <summary>
    ''' baku and novyy sit in both Caspian lists; none of the other Caspian regions, nor any arel
    ''' region below, appears in a list outside its own zone.
    ''' </summary>
    Friend nCaspian() = New Object() {"itil", "astrakhan", "kizlyar", "derbent", "baku", "novyy", "makat"}
    Friend sCaspian() = New Object() {"baku", "rasht", "sari", "gasankuli", "nibitdag", "novyy"}
    Friend arel() = New Object() {"orsk", "muryiak", "nukus", "dzusaly", "magnitogorsk"}
    Friend sArabian() = New Object() {"oman"}
    Friend nArabian() = New Object() {"bombay", "ahmeanagar", "anmadabad", "karachi", "lar", "sharjah", "oman"}
    ''' <summary>
    ''' persian shares lar and sharjah with nArabian; oman links nArabian to sArabian.
    ''' </summary>
    Friend persian() = New Object() {"lar", "shiraz", "basra", "riyadh", "qutif", "jebeldhanna", "sharjah"}

    ''' <summary>
    ''' These zones hold one empty string instead of no elements, so Length is 1, not 0, and a loop
    ''' over one of them runs once.
    ''' </summary>
    Friend neAtlantic() = New Object() {""}
    Friend ncAtlantic() = New Object() {""}
    Friend cAtlantic() = New Object() {""}
    Friend eIndian() = New Object() {""}
    Friend formosa() = New Object() {""}
    Friend mozambique() = New Object() {""}
    Friend goodHope() = New Object() {""}

    ''' <summary>
    ''' skeleton, santaMaria, sAtlantic, guinea, ivory, grain and verde are named in threemoves
    ''' lists yet follow the same one-entry pattern here.
    ''' </summary>
    Friend skeleton() = New Object() {""}
    Friend santaMaria() = New Object() {""}
    Friend sAtlantic() = New Object() {""}
    Friend guinea() = New Object() {""}
    Friend ivory() = New Object() {""}
    Friend grain() = New Object() {""}
    Friend verde() = New Object() {""}

End Module
