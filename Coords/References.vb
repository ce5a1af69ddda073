''' <summary>
''' Gathers the coordinate collections named here into two ordered lists: cc for the place entries
''' and sc for the entries named after seas, so other code can reach any location's coordinates by a
''' numeric index rather than by a variable name. Both arrays are typed Object. Indexing below the
''' first level therefore relies on late binding, and the element types are checked only at run
''' time. Both lists are built by their initializers before first use, in the order written, and
''' that order fixes each location's index: cyprusCoords is cc(0) and gundvanCoords is the last
''' element of cc. Inserting, removing or reordering an entry shifts the index of every entry after
''' it, so any code or saved data holding these indices must change with it.
''' </summary>
Module References

    ' cc() Shall be used as a jagged array with cc(country)(denotedLoc)(coord)
    Friend cc() As Object = {cyprusCoords, papalCoords, naplesCoords, veniceCoords, creteCoords, nitalyCoords, viennaCoords, munichCoords, switzerlandCoords, hollandCoords, _
        cologneCoords, bremenCoords, rostokCoords, nurenburgCoords, magdeburgCoords, bohemiaCoords, silesiaCoords, lusatiaCoords, banskaCoords, budaCoords, _
        zagrebCoords, bekescaCoords, szezceinCoords, poznanCoords, wroclawCoords, kaunasCoords, warsawCoords, lvovCoords, moldaviaCoords, smolenskCoords, _
        minskCoords, kievCoords, tulaCoords, bryanskCoords, orelCoords, kharkovCoords, prussiaCoords, teutonicOrderCoords, _
        saaremaCoords, gotlandCoords, denmarkCoords, hallandCoords, osloCoords, ramsdalCoords, trondelagCoords, nordlandCoords, tronsCoords, kirunaCoords, finnmarkCoords, _
        alwsborgCoords, norkopingCoords, stockholmCoords, kopparbergCoords, vasternorrlandCoords, vasterbottenCoords, norbottenCoords, _
        lappiCoords, vaasaCoords, koupioCoords, helsinkiCoords, kotkaCoords, nikelCoords, kirovskCoords, keretsCoords, lenderyCoords, serdobolCoords, novgorodCoords, pskovCoords, _
        onegaCoords, volochekCoords, tverCoords, podolskCoords, moscowCoords, kolomnoCoords, vladimirCoords, yaroslaviCoords, arkhangelskCoords, rybinskCoords, vologdaCoords, maturovoCoords, _
        mezenCoords, vazhgortCoords, koslanCoords, olindigaCoords, ustTsilMaCoords, nizhnyayaPeshaCoords, yaregaCoords, irayelCoords, usinskCoords, kramatorskCoords, _
        caffaCoords, tanaCoords, trebizondCoords, samsunCoords, kayseriCoords, konyaCoords, bursaCoords, germiyanCoords, smyrnaCoords, constantinopleCoords, _
        greeceCoords, macedoniaCoords, bosniaCoords, serbiaCoords, wallachiaCoords, _
        belfastCoords, dublinCoords, highlandsCoords, edinburghCoords, numbriaCoords, walesCoords, birminghamCoords, londonCoords, _
        brusselsCoords, rouenCoords, britannyCoords, parisCoords, troyesCoords, aquitaineCoords, lyonCoords, savoyCoords, toulouseCoords, bordeauxCoords, _
        barcelonaCoords, zaragozaCoords, leonCoords, galiciaCoords, toledoCoords, cordobaCoords, sevilleCoords, _
        meknesCoords, rabitsalCoords, marrakeshCoords, melillaCoords, zagoraCoords, agadirCoords, tarfavaCoords, regganeCoords, timimounCoords, bergaCoords, elgoleaCoords, _
        borjaomarCoords, illiziCoords, mostaganemCoords, _
        elasnamCoords, mecheriaCoords, palmaCoords, corsicaCoords, sardiniaCoords, sicilyCoords, essidrCoords, _
        barceCoords, jaloCoords, jebelabyadCoords, aozaoCoords, toummoCoords, ghatCoords, zwaraCoords, kairouanCoords, _
        djelfaCoords, tunisCoords, _
        kabyliaCoords, bakuCoords, _
        tabrizCoords, mardinCoords, ninevehCoords, rashtCoords, mosulCoords, baghdadCoords, sariCoords, isfahanCoords, hamadanCoords, basraCoords, shirazCoords, yazdCoords, larCoords, _
        kirovCoords, nizhniyCoords, igraCoords, kazanCoords, alatyrCoords, samaraCoords, penzaCoords, tambovCoords, gryaziCoords, yelanCoords, saraiCoords, itilCoords, astrakhanCoords, kizlyarCoords, _
        krasnodarCoords, derbentCoords, tblilisiCoords, dulgadirCoords, omanCoords, riyadhCoords, sakakaCoords, khairbarCoords, jabrinCoords, qutifCoords, hamdaCoords, jebeldhannaCoords, abailiCoords, sharjahCoords, _
        berarCoords, ahmeanagarCoords, bidarCoords, bombayCoords, raizanCoords, _
        truitskodechorskaCoords, ustkulomCoords, nyrobCoords, kochevoCoords, permCoords, vereshchaginCoords, osaCoords, ufaCoords, zlatoustCoords, makatCoords, orenburgCoords, novyyCoords, muryiakCoords, orskCoords, magnitogorskCoords, bashkirCoords, _
        sverdlovskCoords, irbitCoords, turinskCoords, revdaCoords, nizhniytagilCoords, ivdelCoords, taviaCoords, urayCoords, mezhdurechenskyCoords, taraCoords, omskCoords, kupeyskCoords, atabasarCoords, truitskCoords, saryshagenCoords, _
        voyvozCoords, naryanmarCoords, pechoraCoords, ovdelCoords, intaCoords, berezovaCoords, pionerskyCoords, verkutaCoords, igramCoords, serovCoords, selekhardCoords, syrgutCoords, ikonirskCoords, serdyloskCoords, atkasCoords, _
        chilliCoords, bayhonyrCoords, _
        dzusalyCoords, kentalCoords, tashkentCoords, samarkandCoords, oshCoords, dushanbeCoords, khorogCoords, kulyabCoords, _
        nukusCoords, nibitdagCoords, gasankuliCoords, maryCoords, zarafshanCoords, heratCoords, _
        karshiCoords, keritCoords, tedzhenCoords, _
        kabulCoords, quandaharCoords, istalCoords, _
        mersamatruhCoords, elalameinCoords, asyutCoords, sohagCoords, cairoCoords, alexandriaCoords, _
        meccaCoords, yenboCoords, maanCoords, jerusalemCoords, _
        damascusCoords, aleppoCoords, sisCoords, _
        portugalCoords, grenadaCoords, tangierCoords, canaryislandsCoords, madieraCoords, _
        kashmirCoords, jammuCoords, kushCoords, lahoreCoords, karachiCoords, punjabCoords, delhiCoords, anmadabadCoords, ajmermerwaraCoords, rampurCoords, _
        gundvanCoords}

    ''' <summary>
    ''' Indexed the same way as cc, but over its own list: barentsCoords is sc(0) and verdeCoords is
    ''' sc(49), fifty entries counted across the six lines. Its indices form a separate range that
    ''' overlaps cc's numbers, so an index alone does not say which array it belongs to, and the
    ''' caller must know whether it is reading cc or sc. As with cc, each entry's position is its
    ''' identity. A new entry keeps every existing index valid only when it is appended at the end.
    ''' </summary>
    Friend sc() As Object = {barentsCoords, articCoords, norwegianCoords, bothniaCoords, balticCoords, skagerrakCoords, northCoords, englishCoords, _
       irishCoords, neAtlanticCoords, icelandStraitsCoords, ncAtlanticCoords, nAtlanticCoords, mAtlanticCoords, cAtlanticCoords, eAtlanticCoords, _
       biscayCoords, scAtlanticCoords, gibralterCoords, canaryCoords, costaDelSolCoords, costaBravaCoords, wMedCoords, tyrrhenianCoords, ionianCoords, _
       adriaticCoords, mMedCoords, eMedCoords, aegeanCoords, wBlackCoords, azovCoords, eBlackCoords, nCaspianCoords, sCaspianCoords, arelCoords, _
       persianCoords, nArabianCoords, sArabianCoords, redCoords, eIndianCoords, formosaCoords, mozambiqueCoords, goodHopeCoords, skeletonCoords, santaMariaCoords, _
       sAtlanticCoords, guineaCoords, ivoryCoords, grainCoords, verdeCoords}

End Module
