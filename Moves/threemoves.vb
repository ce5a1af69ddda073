''' <summary>
''' Holds the shorter counterpart of the fourmoves lists: one Friend Object array per sea zone,
''' named with the zone plus Three, each listing other zone names. The same fifty zones appear as in
''' fourmoves and in the same order, so each field here has a fourmoves field for the same zone. As
''' module fields the arrays are built once by their initializers on first use and are shared by all
''' code in the assembly. There are no methods. Lists here are shorter: persian, for example, has
''' four names against six in persianFour.
''' </summary>
Module threemoves
    ''' <summary>
    ''' stores all seazones and connectors in arrays. Creates them with one two three four or five connectors between eachoter
    ''' </summary>

    Friend barentsThree() = New Object() {"artic", "norwegian", "neAtlantic", "nAtlantic", "north"}
    Friend articThree() = New Object() {"barents", "norwegian", "neAtlantic", "icelandStraits", "nAtlantic", "ncAtlantic", "north", "skagerrak", "english", "irish", "mAtlantic"}
    ''' <summary>
    ''' Fifteen names. The norwegianFour list adds bothnia at index 9 and adds scAtlantic and
    ''' gibralter at the end.
    ''' </summary>
    Friend norwegianThree() = New Object() {"artic", "barents", "neAtlantic", "nAtlantic", "north", "icelandStraits", "ncAtlantic", "skagerrak", "baltic", "english", "irish",
                                                "mAtlantic", "cAtlantic", "eAtlantic", "biscay"}
    Friend neAtlanticThree() = New Object() {"norwegian", "artic", "barents", "icelandStraits", "nAtlantic", "ncAtlantic", "north", "skagerrak", "english", "irish",
                                                "mAtlantic", "cAtlantic", "eAtlantic"}
    Friend icelandStraitsThree() = New Object() {"neAtlantic", "norwegian", "artic", "north", "nAtlantic", "ncAtlantic", "skagerrak", "english", "irish", "mAtlantic",
                                                    "cAtlantic", "eAtlantic"}
    Friend ncAtlanticThree() = New Object() {"icelandStraits", "neAtlantic", "norwegian", "nAtlantic", "artic", "north", "skagerrak", "english", "irish", "mAtlantic",
                                                "cAtlantic", "eAtlantic", "biscay", "scAtlantic", "gibralter"}
    Friend nAtlanticThree() = New Object() {"icelandStraits", "neAtlantic", "norwegian", "ncAtlantic", "artic", "north", "skagerrak", "english", "irish", "mAtlantic",
                                                "cAtlantic", "eAtlantic", "biscay", "scAtlantic", "gibralter", "barents", "baltic"}
    ''' <summary>
    ''' Eighteen names, matching the first eighteen of northFour in order. That list then adds
    ''' canary and costaDelSol.
    ''' </summary>
    Friend northThree() = New Object() {"norwegian", "artic", "barents", "skagerrak", "baltic", "bothnia", "nAtlantic", "neAtlantic", "icelandStraits", "ncAtlantic",
                                                "english", "irish", "mAtlantic", "biscay", "eAtlantic", "cAtlantic", "scAtlantic", "gibralter"}
    ''' <summary>
    ''' This list lacks bothnia, which englishFour places at index 3. From that index on, the two
    ''' lists hold shared names at different positions, so pairing their entries by index would
    ''' misalign.
    ''' </summary>
    Friend englishThree() = New Object() {"north", "skagerrak", "baltic", "norwegian", "artic", "irish", "biscay", "nAtlantic", "icelandStraits", "neAtlantic", "ncAtlantic",
                                                "mAtlantic", "eAtlantic", "cAtlantic", "scAtlantic", "gibralter", "canary", "costaDelSol"}
    Friend skagerrakThree() = New Object() {"baltic", "bothnia", "north", "norwegian", "artic", "nAtlantic", "neAtlantic", "icelandStraits", "ncAtlantic", "english",
                                                "irish", "mAtlantic", "eAtlantic", "biscay"}
    Friend balticThree() = New Object() {"bothnia", "skagerrak", "north", "english", "nAtlantic", "norwegian"}
    ''' <summary>
    ''' Three names, the shortest list here apart from arel and the Caspian pair. Every name in it
    ''' also opens bothniaFour in the same order.
    ''' </summary>
    Friend bothniaThree() = New Object() {"baltic", "skagerrak", "north"}
    Friend irishThree() = New Object() {"mAtlantic", "nAtlantic", "ncAtlantic", "icelandStraits", "neAtlantic", "norwegian", "artic", "north", "skagerrak", "english",
                                            "cAtlantic", "eAtlantic", "biscay", "scAtlantic", "gibralter"}
    Friend mAtlanticThree() = New Object() {"english", "north", "skagerrak", "irish", "ncAtlantic", "nAtlantic", "icelandStraits", "neAtlantic", "norwegian", "artic", "cAtlantic",
                                                "eAtlantic", "biscay", "scAtlantic", "gibralter", "canary", "costaDelSol"}


    ''' <summary>
    ''' The name mAtlantic appears twice, at index 6 and at index 8. Length is therefore 15 while
    ''' the distinct names number 14, so any count taken from Length is one higher than the number
    ''' of zones named.
    ''' </summary>
    Friend biscayThree() = New Object() {"english", "north", "skagerrak", "norwegian", "nAtlantic", "irish", "mAtlantic", "ncAtlantic", "mAtlantic", "eAtlantic", "cAtlantic",
                                              "scAtlantic", "gibralter", "canary", "costaDelSol"}
    ''' <summary>
    ''' Nineteen names. Verde, costaBrava and wMed come after costaDelSol in this list, while
    ''' tyrrhenian, ionian and grain appear only in eAtlanticFour.
    ''' </summary>
    Friend eAtlanticThree() = New Object() {"biscay", "cAtlantic", "english", "north", "skagerrak", "mAtlantic", "irish", "norwegian", "nAtlantic", "ncAtlantic",
                                                "icelandStraits", "neAtlantic", "scAtlantic", "gibralter", "canary", "costaDelSol", "verde", "costaBrava", "wMed"}

    Friend cAtlanticThree() = New Object() {"eAtlantic", "scAtlantic", "biscay", "mAtlantic", "english", "north", "irish", "ncAtlantic", "nAtlantic", "icelandStraits",
                                                "neAtlantic", "norwegian", "gibralter", "costaDelSol", "canary", "verde"}

    Friend scAtlanticThree() = New Object() {"eAtlantic", "biscay", "english", "north", "irish", "cAtlantic", "mAtlantic", "nAtlantic", "ncAtlantic", "gibralter",
                                                 "costaDelSol", "costaBrava", "wMed", "canary", "verde", "grain"}

    Friend gibralterThree() = New Object() {"scAtlantic", "eAtlantic", "biscay", "cAtlantic", "english", "north", "irish", "mAtlantic", "ncAtlantic", "nAtlantic",
                                                "costaDelSol", "costaBrava", "wMed", "tyrrhenian", "ionian", "canary", "verde", "grain"}

    Friend costaDelSolThree() = New Object() {"gibralter", "scAtlantic", "canary", "eAtlantic", "biscay", "english", "mAtlantic", "cAtlantic", "verde", "costaBrava", "wMed",
                                                  "tyrrhenian", "ionian", "adriatic", "aegean", "mMed"}
    Friend costaBravaThree() = New Object() {"costaDelSol", "gibralter", "eAtlantic", "scAtlantic", "canary", "wMed", "tyrrhenian", "ionian", "adriatic",
                                                 "aegean", "mMed"}
    Friend wMedThree() = New Object() {"costaBrava", "tyrrhenian", "ionian", "costaDelSol", "gibralter", "eAtlantic", "scAtlantic", "canary", "adriatic", "aegean", "mMed",
                                            "eMed", "wBlack"}

    ''' <summary>
    ''' Ten names, all Mediterranean and Black Sea zones plus costaDelSol and gibralter.
    ''' </summary>
    Friend tyrrhenianThree() = New Object() {"ionian", "adriatic", "aegean", "mMed", "eMed", "wBlack", "costaBrava", "wMed", "costaDelSol", "gibralter"}
    Friend ionianThree() = New Object() {"adriatic", "aegean", "mMed", "eMed", "wBlack", "azov", "eBlack", "tyrrhenian", "wMed", "costaBrava", "costaDelSol", "gibralter",
                                             "red"}
    Friend adriaticThree() = New Object() {"ionian", "aegean", "mMed", "eMed", "wBlack", "tyrrhenian", "wMed", "costaBrava", "costaDelSol"}
    Friend aegeanThree() = New Object() {"wBlack", "eBlack", "azov", "mMed", "eMed", "ionian", "adriatic", "tyrrhenian", "wMed", "costaBrava", "costaDelSol", "red"}
    Friend mMedThree() = New Object() {"eMed", "aegean", "eBlack", "wBlack", "azov", "ionian", "adriatic", "tyrrhenian", "wMed", "costaBrava", "costaDelSol", "red", "eIndian",
                                           "sArabian"}
    Friend eMedThree() = New Object() {"mMed", "aegean", "wBlack", "ionian", "adriatic", "tyrrhenian", "wMed", "red", "eIndian", "formosa", "sArabian", "nArabian"}
    Friend wBlackThree() = New Object() {"eBlack", "azov", "aegean", "mMed", "eMed", "ionian", "adriatic", "tyrrhenian", "wMed"}
    ''' <summary>
    ''' The azov and eBlack lists hold the same four shared names in the same positions. They differ
    ''' only at index 1, where each names the other.
    ''' </summary>
    Friend azovThree() = New Object() {"wBlack", "eBlack", "aegean", "mMed", "ionian"}
    Friend eBlackThree() = New Object() {"wBlack", "azov", "aegean", "mMed", "ionian"}
    Friend canaryThree() = New Object() {"scAtlantic", "gibralter", "costaDelSol", "costaBrava", "wMed", "cAtlantic", "eAtlantic", "biscay", "mAtlantic", "english",
                                             "verde", "grain", "ivory"}
    Friend verdeThree() = New Object() {"canary", "scAtlantic", "gibralter", "costaDelSol", "cAtlantic", "eAtlantic", "grain", "ivory", "guinea"}
    ''' <summary>
    ''' Along the southern chain each list ends with one zone further along. Here grain ends with
    ''' sAtlantic, ivory with santaMaria, guinea with skeleton, sAtlantic with goodHope, santaMaria
    ''' with mozambique, skeleton with formosa and goodHope with eIndian.
    ''' </summary>
    Friend grainThree() = New Object() {"verde", "canary", "scAtlantic", "gibralter", "ivory", "guinea", "sAtlantic"}
    Friend ivoryThree() = New Object() {"grain", "verde", "canary", "guinea", "sAtlantic", "santaMaria"}
    Friend guineaThree() = New Object() {"ivory", "grain", "verde", "sAtlantic", "santaMaria", "skeleton"}
    Friend sAtlanticThree() = New Object() {"guinea", "ivory", "grain", "santaMaria", "skeleton", "goodHope"}
    Friend santaMariaThree() = New Object() {"sAtlantic", "guinea", "ivory", "skeleton", "goodHope", "mozambique"}
    Friend skeletonThree() = New Object() {"santaMaria", "sAtlantic", "guinea", "goodHope", "mozambique", "formosa"}
    Friend goodHopeThree() = New Object() {"skeleton", "santaMaria", "sAtlantic", "mozambique", "formosa", "eIndian"}
    ''' <summary>
    ''' Seven names. The mozambiqueFour list adds sAtlantic, nArabian and eMed.
    ''' </summary>
    Friend mozambiqueThree() = New Object() {"goodHope", "skeleton", "santaMaria", "formosa", "eIndian", "red", "sArabian"}
    Friend formosaThree() = New Object() {"mozambique", "goodHope", "skeleton", "eIndian", "red", "sArabian", "nArabian", "eMed"}
    Friend eIndianThree() = New Object() {"red", "sArabian", "nArabian", "persian", "formosa", "mozambique", "goodHope", "eMed", "mMed"}
    Friend redThree() = New Object() {"eIndian", "formosa", "mozambique", "sArabian", "nArabian", "persian", "eMed", "mMed", "aegean", "ionian"}
    Friend sArabianThree() = New Object() {"nArabian", "persian", "red", "eIndian", "formosa", "mozambique", "eMed", "mMed"}
    Friend nArabianThree() = New Object() {"persian", "sArabian", "red", "eIndian", "formosa", "eMed"}
    ''' <summary>
    ''' Four names, all of which also open persianFour in the same order.
    ''' </summary>
    Friend persianThree() = New Object() {"nArabian", "sArabian", "red", "eIndian"}

    ''' <summary>
    ''' The list holds a single element, so its Length is 1 and a loop over it runs once.
    ''' </summary>
    Friend arelThree() = New Object() {("")}
    ''' <summary>
    ''' The nCaspian and sCaspian lists each name only the other. Neither name appears in any other
    ''' list in this module, the same as in fourmoves.
    ''' </summary>
    Friend nCaspianThree() = New Object() {("sCaspian")}
    Friend sCaspianThree() = New Object() {("nCaspian")}
End Module
