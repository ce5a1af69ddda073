''' <summary>
''' Keeps, for each sea zone, a fixed list of the other zone names given for it at this level, as
''' one module-level field per zone named with the zone's name plus Four. There are no methods. The
''' initializers fill the fields once, when the module is first used. As Friend module members they
''' are single shared arrays, so any code in the assembly that changes an element changes it for
''' every reader. A lookup means choosing the field for a zone and scanning its string entries. The
''' lists are wider than the matching arrays in threemoves: bothnia, for example, has six names here
''' against three there.
''' </summary>
Module fourmoves
    ''' <summary>
    ''' stores all seazones and connectors in arrays. Creates them with one two three four or five connectors between eachoter
    ''' </summary>
    Friend barentsFour() = New Object() {"artic", "norwegian", "neAtlantic", "nAtlantic", "north", "icelandStraits", "ncAtlantic", "irish", "mAtlantic", "skagerrak", "english"}
    ''' <summary>
    ''' With no As clause, each field is an Object array, which the compiler accepts only with
    ''' Option Strict Off. Entries read back are typed Object, so comparing one with a String zone
    ''' name is resolved at run time. In this list the first eleven names match articThree one for
    ''' one and in the same order, and baltic, biscay, eAtlantic and cAtlantic follow, for fifteen
    ''' in all.
    ''' </summary>
    Friend articFour() = New Object() {"barents", "norwegian", "neAtlantic", "icelandStraits", "nAtlantic", "ncAtlantic", "north", "skagerrak", "english", "irish",
                                           "mAtlantic", "baltic", "biscay", "eAtlantic", "cAtlantic"}
    ''' <summary>
    ''' Eighteen names: the fifteen of norwegianThree plus bothnia, scAtlantic and gibralter.
    ''' Bothnia sits at index 9, where norwegianThree has english, so the two lists share names but
    ''' their positions differ from that index onward.
    ''' </summary>
    Friend norwegianFour() = New Object() {"artic", "barents", "neAtlantic", "nAtlantic", "north", "icelandStraits", "ncAtlantic", "skagerrak", "baltic", "bothnia", "english", "irish",
                                               "mAtlantic", "cAtlantic", "eAtlantic", "biscay", "scAtlantic", "gibralter"}
    ''' <summary>
    ''' Seventeen names. The thirteen of neAtlanticThree come first in the same order, followed by
    ''' baltic, biscay, scAtlantic and gibralter.
    ''' </summary>
    Friend neAtlanticFour() = New Object() {"norwegian", "artic", "barents", "icelandStraits", "nAtlantic", "ncAtlantic", "north", "skagerrak", "english", "irish", "mAtlantic",
                                                "cAtlantic", "eAtlantic", "baltic", "biscay", "scAtlantic", "gibralter"}
    Friend icelandStraitsFour() = New Object() {"neAtlantic", "norwegian", "artic", "north", "nAtlantic", "ncAtlantic", "skagerrak", "baltic", "english", "irish", "mAtlantic", "cAtlantic", "eAtlantic", "biscay",
                                                    "scAtlantic", "gibralter"}
    ''' <summary>
    ''' Eighteen names: the fifteen of ncAtlanticThree, with baltic inserted at index 7 and
    ''' costaDelSol and canary added at the end.
    ''' </summary>
    Friend ncAtlanticFour() = New Object() {"icelandStraits", "neAtlantic", "norwegian", "nAtlantic", "artic", "north", "skagerrak", "baltic", "english", "irish", "mAtlantic",
                                                "cAtlantic", "eAtlantic", "biscay", "scAtlantic", "gibralter", "costaDelSol", "canary"}
    Friend nAtlanticFour() = New Object() {"icelandStraits", "neAtlantic", "norwegian", "ncAtlantic", "artic", "north", "skagerrak", "english", "irish", "mAtlantic", "cAtlantic",
                                               "eAtlantic", "biscay", "scAtlantic", "gibralter", "barents", "baltic", "bothnia", "costaDelSol", "canary"}
    Friend northFour() = New Object() {"norwegian", "artic", "barents", "skagerrak", "baltic", "bothnia", "nAtlantic", "neAtlantic", "icelandStraits", "ncAtlantic", "english",
                                           "irish", "mAtlantic", "biscay", "eAtlantic", "cAtlantic", "scAtlantic", "gibralter", "canary", "costaDelSol"}
    ''' <summary>
    ''' Twenty-three names against eighteen in englishThree. The five added are bothnia (at index
    ''' 3), barents, costaBrava, wMed and verde, so from index 3 onward the positions no longer line
    ''' up with englishThree.
    ''' </summary>
    Friend englishFour() = New Object() {"north", "skagerrak", "baltic", "bothnia", "norwegian", "artic", "barents", "irish", "biscay", "nAtlantic", "icelandStraits", "neAtlantic",
                                             "ncAtlantic", "mAtlantic", "eAtlantic", "cAtlantic", "scAtlantic", "gibralter", "canary", "costaDelSol", "costaBrava", "wMed", "verde"}
    Friend skagerrakFour() = New Object() {"baltic", "bothnia", "north", "norwegian", "artic", "nAtlantic", "neAtlantic", "icelandStraits", "ncAtlantic", "english", "irish", "mAtlantic",
                                               "eAtlantic", "biscay", "cAtlantic", "scAtlantic", "gibralter", "barents"}
    Friend balticFour() = New Object() {"bothnia", "skagerrak", "north", "english", "nAtlantic", "norwegian", "artic", "neAtlantic", "icelandStraits", "ncAtlantic", "irish", "mAtlantic",
                                            "eAtlantic", "biscay"}
    ''' <summary>
    ''' Six names. The three of bothniaThree come first in the same order, then norwegian, nAtlantic
    ''' and english.
    ''' </summary>
    Friend bothniaFour() = New Object() {"baltic", "skagerrak", "north", "norwegian", "nAtlantic", "english"}
    Friend irishFour() = New Object() {"mAtlantic", "nAtlantic", "ncAtlantic", "icelandStraits", "neAtlantic", "norwegian", "artic", "barents", "north", "skagerrak", "english",
                                           "cAtlantic", "eAtlantic", "biscay", "scAtlantic", "gibralter", "costaDelSol", "canary", "baltic"}
    Friend mAtlanticFour() = New Object() {"english", "north", "skagerrak", "baltic", "irish", "ncAtlantic", "nAtlantic", "icelandStraits", "neAtlantic", "norwegian", "artic",
                                               "barents", "cAtlantic", "eAtlantic", "biscay", "scAtlantic", "gibralter", "canary", "costaDelSol", "verde", "costaBrava",
                                               "wMed"}
    ''' <summary>
    ''' The name mAtlantic appears twice, at index 8 and at index 12. Length is therefore 22 while
    ''' the distinct names number 21. A membership test finds mAtlantic either way, but a count
    ''' taken from Length comes out one higher than the number of distinct zones.
    ''' </summary>
    Friend biscayFour() = New Object() {"english", "north", "skagerrak", "baltic", "norwegian", "artic", "nAtlantic", "irish", "mAtlantic", "ncAtlantic", "icelandStraits", "neAtlantic",
                                             "mAtlantic", "eAtlantic", "cAtlantic", "scAtlantic", "gibralter", "canary", "costaDelSol", "costaBrava", "wMed", "verde"}
    Friend eAtlanticFour() = New Object() {"biscay", "cAtlantic", "english", "north", "skagerrak", "mAtlantic", "irish", "norwegian", "artic", "baltic", "nAtlantic", "ncAtlantic",
                                               "icelandStraits", "neAtlantic", "scAtlantic", "gibralter", "canary", "costaDelSol", "verde", "costaBrava", "wMed", "tyrrhenian",
                                               "ionian", "grain"}

    Friend cAtlanticFour() = New Object() {"eAtlantic", "scAtlantic", "biscay", "mAtlantic", "english", "north", "skagerrak", "irish", "ncAtlantic", "nAtlantic", "icelandStraits",
                                               "neAtlantic", "norwegian", "gibralter", "costaDelSol", "costaBrava", "wMed", "canary", "verde", "grain"}

    Friend scAtlanticFour() = New Object() {"eAtlantic", "biscay", "english", "north", "skagerrak", "norwegian", "icelandStraits", "neAtlantic", "irish", "cAtlantic",
                                                "mAtlantic", "nAtlantic", "ncAtlantic", "gibralter", "costaDelSol", "costaBrava", "wMed", "tyrrhenian", "ionian", "canary",
                                                "verde", "grain", "ivory"}

    ''' <summary>
    ''' Twenty-six names. The first eighteen match gibralterThree in order. Then come ivory,
    ''' adriatic, aegean, mMed, skagerrak, norwegian, neAtlantic and icelandStraits.
    ''' </summary>
    Friend gibralterFour() = New Object() {"scAtlantic", "eAtlantic", "biscay", "cAtlantic", "english", "north", "irish", "mAtlantic", "ncAtlantic", "nAtlantic", "costaDelSol",
                                               "costaBrava", "wMed", "tyrrhenian", "ionian", "canary", "verde", "grain", "ivory", "adriatic", "aegean", "mMed", "skagerrak",
                                               "norwegian", "neAtlantic", "icelandStraits"}
    Friend costaDelSolFour() = New Object() {"gibralter", "scAtlantic", "canary", "eAtlantic", "biscay", "english", "mAtlantic", "cAtlantic", "verde", "grain", "costaBrava", "wMed",
                                                 "tyrrhenian", "ionian", "adriatic", "aegean", "mMed", "eMed", "wBlack", "north", "irish", "ncAtlantic", "nAtlantic"}
    Friend costaBravaFour() = New Object() {"costaDelSol", "gibralter", "eAtlantic", "scAtlantic", "canary", "verde", "wMed", "tyrrhenian", "ionian", "adriatic", "aegean", "wBlack",
                                                "mMed", "eMed", "cAtlantic", "biscay", "english", "mAtlantic"}
    Friend wMedFour() = New Object() {"costaBrava", "tyrrhenian", "ionian", "costaDelSol", "gibralter", "eAtlantic", "scAtlantic", "canary", "verde", "adriatic", "aegean", "mMed",
                                           "eMed", "wBlack", "azov", "eBlack", "cAtlantic", "biscay", "english", "mAtlantic", "red"}
    Friend tyrrhenianFour() = New Object() {"ionian", "adriatic", "aegean", "mMed", "eMed", "wBlack", "costaBrava", "wMed", "azov", "eBlack", "costaDelSol", "gibralter", "canary",
                                                "scAtlantic", "eAtlantic", "red"}
    Friend ionianFour() = New Object() {"adriatic", "aegean", "mMed", "eMed", "wBlack", "azov", "eBlack", "tyrrhenian", "wMed", "costaBrava", "costaDelSol", "gibralter", "canary",
                                            "scAtlantic", "eAtlantic", "red", "eIndian", "sArabian"}
    Friend adriaticFour() = New Object() {"ionian", "aegean", "mMed", "eMed", "wBlack", "tyrrhenian", "wMed", "costaBrava", "costaDelSol", "gibralter", "red"}
    Friend aegeanFour() = New Object() {"wBlack", "eBlack", "azov", "mMed", "eMed", "ionian", "adriatic", "tyrrhenian", "wMed", "costaBrava", "costaDelSol", "gibralter", "red",
                                            "eIndian", "sArabian"}
    Friend mMedFour() = New Object() {"eMed", "aegean", "eBlack", "wBlack", "azov", "ionian", "adriatic", "tyrrhenian", "wMed", "costaBrava", "costaDelSol", "gibralter", "red",
                                          "eIndian", "formosa", "sArabian", "nArabian"}
    Friend eMedFour() = New Object() {"mMed", "aegean", "wBlack", "ionian", "adriatic", "tyrrhenian", "wMed", "eBlack", "azov", "costaDelSol", "costaBrava", "red", "eIndian",
                                          "formosa", "mozambique", "sArabian", "nArabian", "persian"}
    Friend wBlackFour() = New Object() {"eBlack", "azov", "aegean", "mMed", "eMed", "ionian", "adriatic", "tyrrhenian", "wMed", "costaDelSol", "costaBrava", "red"}
    ''' <summary>
    ''' The azov and eBlack lists hold the same eight shared names in the same positions. They
    ''' differ only at index 1, where each names the other.
    ''' </summary>
    Friend azovFour() = New Object() {"wBlack", "eBlack", "aegean", "mMed", "ionian", "eMed", "adriatic", "tyrrhenian", "wMed"}
    Friend eBlackFour() = New Object() {"wBlack", "azov", "aegean", "mMed", "ionian", "eMed", "adriatic", "tyrrhenian", "wMed"}
    Friend canaryFour() = New Object() {"scAtlantic", "gibralter", "costaDelSol", "costaBrava", "wMed", "tyrrhenian", "cAtlantic", "eAtlantic", "biscay", "mAtlantic", "english",
                                            "verde", "grain", "ivory", "guinea", "north", "irish", "ncAtlantic", "nAtlantic", "ionian"}
    Friend verdeFour() = New Object() {"canary", "scAtlantic", "gibralter", "costaDelSol", "cAtlantic", "eAtlantic", "grain", "ivory", "guinea", "costaBrava", "wMed", "biscay",
                                           "english", "mAtlantic", "sAtlantic"}
    ''' <summary>
    ''' Eleven names: the seven of grainThree in order, then costaDelSol, cAtlantic, eAtlantic and
    ''' santaMaria.
    ''' </summary>
    Friend grainFour() = New Object() {"verde", "canary", "scAtlantic", "gibralter", "ivory", "guinea", "sAtlantic", "costaDelSol", "cAtlantic", "eAtlantic", "santaMaria"}
    Friend ivoryFour() = New Object() {"grain", "verde", "canary", "guinea", "sAtlantic", "santaMaria", "scAtlantic", "gibralter", "skeleton"}
    Friend guineaFour() = New Object() {"ivory", "grain", "verde", "sAtlantic", "santaMaria", "skeleton", "canary", "goodHope"}
    Friend sAtlanticFour() = New Object() {"guinea", "ivory", "grain", "santaMaria", "skeleton", "goodHope", "verde", "mozambique"}
    ''' <summary>
    ''' The six names of santaMariaThree come first in order, followed by grain and formosa.
    ''' </summary>
    Friend santaMariaFour() = New Object() {"sAtlantic", "guinea", "ivory", "skeleton", "goodHope", "mozambique", "grain", "formosa"}
    Friend skeletonFour() = New Object() {"santaMaria", "sAtlantic", "guinea", "goodHope", "mozambique", "formosa", "ivory", "eIndian"}
    Friend goodHopeFour() = New Object() {"skeleton", "santaMaria", "sAtlantic", "mozambique", "formosa", "eIndian", "guinea", "red", "sArabian"}
    Friend mozambiqueFour() = New Object() {"goodHope", "skeleton", "santaMaria", "formosa", "eIndian", "red", "sArabian", "sAtlantic", "nArabian", "eMed"}
    Friend formosaFour() = New Object() {"mozambique", "goodHope", "skeleton", "eIndian", "red", "sArabian", "nArabian", "santaMaria", "persian", "eMed", "mMed"}
    Friend eIndianFour() = New Object() {"red", "sArabian", "nArabian", "persian", "formosa", "mozambique", "goodHope", "skeleton", "eMed", "mMed", "aegean", "ionian"}
    Friend redFour() = New Object() {"eIndian", "formosa", "mozambique", "sArabian", "nArabian", "persian", "goodHope", "eMed", "mMed", "aegean", "ionian", "wBlack", "adriatic",
                                         "tyrrhenian", "wMed"}
    Friend sArabianFour() = New Object() {"nArabian", "persian", "red", "eIndian", "formosa", "mozambique", "goodHope", "eMed", "mMed", "aegean", "ionian"}
    Friend nArabianFour() = New Object() {"persian", "sArabian", "red", "eIndian", "formosa", "mozambique", "eMed", "mMed"}
    ''' <summary>
    ''' Six names: the four of persianThree, then formosa and eMed.
    ''' </summary>
    Friend persianFour() = New Object() {"nArabian", "sArabian", "red", "eIndian", "formosa", "eMed"}

    ''' <summary>
    ''' The list holds a single element, so its Length is 1 and a loop over it runs once, not zero
    ''' times. The name arel appears in no other list in this module.
    ''' </summary>
    Friend arelFour() = New Object() {("")}
    ''' <summary>
    ''' The parentheses only group the literal, so the element is the string itself. The nCaspian
    ''' and sCaspian lists each name only the other, and neither name appears in any other list
    ''' here, so these two zones link to no other zone in this module.
    ''' </summary>
    Friend nCaspianFour() = New Object() {("sCaspian")}
    Friend sCaspianFour() = New Object() {("nCaspian")}
End Module
