''' <summary>
''' Main window: lists the countries with their flags, shows the selected country's details, and
''' opens the quiz and table windows.
''' </summary>
Public Class Form1

    ' Définition du dictionnaire pour stocker les informations sur les pays
    Public pays_infos As Dictionary(Of String, String()) = New Dictionary(Of String, String())
    ''' <summary>
    ''' Maps a name used in this file to another form of it, for example "Etats-Unis d'Amérique" to
    ''' "Etats-Unis".
    ''' </summary>
    Public synonymes As Dictionary(Of String, String) = New Dictionary(Of String, String)

    ''' <summary>
    ''' Builds the country data, fills the list, selects a starting country and applies the saved
    ''' theme. The dictionaries are filled before the list, because any selection event raised below
    ''' looks up pays_infos.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Shared index for the ImageList1 keys and item images, and later the ImageList2 images.
        Dim i As Integer = 0
        ' Ajouter les informations sur chaque pays
        pays_infos.Add("Afghanistan", New String() {"Kaboul", "34 233 212", "652 864", "Asie", "Pays d'Asie centrale avec une histoire riche et complexe."})
        pays_infos.Add("Afrique du Sud", New String() {"Pretoria", "57 725 606", "1 219 912", "Afrique", "Pays situé au bout de l'Afrique, connu pour ses vastes plages et son patrimoine culturel unique."})
        ' Dictionary.Add throws ArgumentException when the key is already present. Nothing in
        ' Form1_Load catches it, so a country added twice stops the load at that call, and the
        ' later entries, the list items, the starting selection and the theme are never set up.
        pays_infos.Add("Albanie", New String() {"Tirana", "2 870 324", "28 748", "Europe", "Pays situé sur la mer Adriatique en Europe, connu pour sa culture, ses montagnes et ses plages."})
        ' Keys keep their accents, as in "Algérie". The dictionary is built without a custom
        ' comparer, so it compares strings ordinally and case-sensitively. "Algerie" without the
        ' accent, or "algérie" in lower case, would be a different key, and a list item spelled
        ' that way finds no details.
        pays_infos.Add("Algérie", New String() {"Alger", "43 820 839", "2 381 741", "Afrique", "Pays d'Afrique du Nord avec une longue histoire et une culture diverse."})
        pays_infos.Add("Allemagne", New String() {"Berlin", "83 129 285", "357 386", "Europe", "Pays situé en Europe centrale, célèbre pour sa technologie, son architecture et sa cuisine."})
        ' The capital at index 0 may hold hyphens and spaces, as here. Label2 receives it
        ' unchanged, with no suffix added, unlike the population and area fields.
        pays_infos.Add("Andorre", New String() {"Andorre-la-Vieille", "76 522", "468", "Europe", "Petit pays de montagne situé entre la France et l'Espagne, connu pour ses stations de ski et son style de vie paisible."})
        pays_infos.Add("Angola", New String() {"Luanda", "29 131 016", "1 281 432", "Afrique", "Pays d'Afrique australe avec une riche histoire culturelle et un environnement naturel diversifié."})
        ' "Saint John’s" uses a typographic apostrophe, while keys such as "Côte d'Ivoire" use a
        ' straight one. Capitals are only displayed and never looked up, so this mix has no effect
        ' on any lookup in this file.
        pays_infos.Add("Antigua-et-Barbuda", New String() {"Saint John’s", "104 084", "277", "Amérique", "Petits îlots des Caraïbes, célèbres pour leur ambiance festive et leurs plages de sable blanc."})
        pays_infos.Add("Arabie Saoudite", New String() {"Riyad", "33 413 660", "2 149 690", "Asie", "Pays situé en Asie occidentale, connu pour ses ressources pétrolières et sa place importante dans l'islam."})
        pays_infos.Add("Argentine", New String() {"Buenos Aires", "45 376 763", "2 780 400", "Amérique", "Pays d'Amérique du Sud situé à la pointe de la Patagonie, connu pour ses paysages naturels et sa culture unique."})
        pays_infos.Add("Arménie", New String() {"Erevan", "2 959 245", "29 743", "Asie", "Pays situé à la croisée de l'Asie et de l'Europe, connu pour sa riche histoire et sa cuisine délicieuse."})
        ' Index 3 uses one of five spellings throughout this table: "Afrique", "Amérique", "Asie",
        ' "Europe" and "Océanie". They match, character for character, the scope strings that the
        ' continent buttons below pass to Form2.
        pays_infos.Add("Australie", New String() {"Canberra", "25 765 131", "7 688 126", "Océanie", "Pays côtier avec une forte économie et une grande diversité culturelle"})
        pays_infos.Add("Autriche", New String() {"Vienne", "8 822 267", "83 879", "Europe", "Pays montagneux au cœur de l'Europe, connu pour sa musique classique et ses villes historiques"})
        pays_infos.Add("Azerbaïdjan", New String() {"Bakou", "10 095 894", "86 573", "Asie", "Pays à la croisée des chemins entre l'Asie et l'Europe, riche en histoire et en énergie"})
        pays_infos.Add("Bahamas", New String() {"Nassau", "399 421", "13 962", "Amérique", "Archiplage de l'Atlantique avec des plages de sable blanc et une vie nocturne animée"})
        ' A key with a diaeresis, such as "Bahreïn", must be written with the same characters as
        ' the ImageList1 key. A string that looks the same but uses a base letter followed by a
        ' combining mark does not compare equal under ordinal comparison, so the details lookup
        ' would fail.
        pays_infos.Add("Bahreïn", New String() {"Manama", "1 592 087", "778", "Asie", "Petit archipel au milieu de la mer Persique, connu pour ses centres financiers et ses activités de loisirs"})
        pays_infos.Add("Bangladesh", New String() {"Dacca", "173 548 302", "147 570", "Asie", "Pays à majorité musulmane avec une économie en développement rapide et une grande population"})
        pays_infos.Add("Barbade", New String() {"Bridgetown", "270 135", "431", "Amérique", "Petite île des Caraïbes avec une forte économie touristique et un patrimoine colonial"})
        pays_infos.Add("Belgique", New String() {"Bruxelles", "11 431 406", "30 688", "Europe", "Pays européen cosmopolite avec deux communautés linguistiques distinctes et une capitale européenne"})
        ' "Bélize" follows "Belgique" here, but the position of an entry in this table has no
        ' effect on the screen. The order of ListView1 comes from ImageList1, and details are
        ' found by key alone.
        pays_infos.Add("Bélize", New String() {"Belmopan", "398 050", "22 966", "Amérique", "Pays côtier avec une riche culture maya et une faune diverse"})
        pays_infos.Add("Bénin", New String() {"Porto-Novo", "12 506 347", "114 763", "Afrique", "Pays africain avec une riche histoire culturelle et une économie en développement"})
        pays_infos.Add("Bhoutan", New String() {"Thimphou", "2 788 599", "38 394", "Asie", "Petit pays de montagne avec une culture distincte et une économie axée sur le tourisme"})
        pays_infos.Add("Biélorussie", New String() {"Minsk", "9 408 405", "207 605", "Europe", "Pays situé en Europe de l'Est, frontières avec la Russie, la Lituanie, la Lettonie, l'Ukraine et la Pologne."})
        pays_infos.Add("Birmanie", New String() {"Naypyidaw", "54 819 389", "676 578", "Asie", "Pays d'Asie du Sud-Est, célèbre pour ses temples antiques et ses montagnes couvertes de forêts."})
        pays_infos.Add("Bolivie", New String() {"Sucre", "11 633 371", "1 098 581", "Amérique", "Pays situé en Amérique du Sud, célèbre pour ses lacs et ses montagnes, et pour son riche héritage culturel indigène."})
        pays_infos.Add("Bosnie-Herzégovine", New String() {"Sarajevo", "3 482 041", "51 197", "Europe", "Pays situé en Europe, célèbre pour ses montagnes, ses villes historiques et son riche patrimoine culturel mélangé."})
        pays_infos.Add("Botswana", New String() {"Gaborone", "2 325 082", "582 000", "Afrique", "Pays situé en Afrique australe, célèbre pour ses parcs nationaux et ses réserves de vie sauvage."})
        pays_infos.Add("Brésil", New String() {"Brasilia", "212 777 038", "8 515 767", "Amérique", "Le plus grand pays d'Amérique du Sud, connu pour sa culture diverse, ses plages, sa forêt amazonienne et ses grands événements de carnaval."})
        pays_infos.Add("Brunéi", New String() {"Bandar Seri Begawan", "425 383", "5 765", "Asie", "Pays d'Asie du Sud-Est situé sur l'île de Bornéo, connu pour ses riches réserves de pétrole et de gaz naturel."})
        pays_infos.Add("Bulgarie", New String() {"Sofia", "7 050 034", "110 879", "Europe", "Pays situé en Europe de l'Est, connu pour ses montagnes, ses plages et son riche patrimoine culturel mélangeant influences ottomanes, slaves et byzantines."})
        pays_infos.Add("Burkina Faso", New String() {"Ouagadougou", "21 510 181", "272 967", "Afrique", "Pays situé en Afrique de l'Ouest, connu pour sa culture traditionnelle animiste, son artisanat et sa musique populaire."})
        pays_infos.Add("Burundi", New String() {"Gitega", "11 759 805", "27 834", "Afrique", "Pays situé en Afrique de l'Est, connu pour ses montagnes et ses lacs, et pour sa culture bantoue riche en traditions oral."})
        pays_infos.Add("Cambodge", New String() {"Phnom Penh", "15 288 489", "181 035", "Asie", "Pays d'Asie du Sud-Est connu pour ses temples historiques et ses plages"})
        pays_infos.Add("Cameroun", New String() {"Yaoundé", "23 799 022", "475 442", "Afrique", "Pays d'Afrique centrale avec une diversité de cultures et de paysages naturels"})
        pays_infos.Add("Canada", New String() {"Ottawa", "38 939 575", "9 984 670", "Amérique", "Pays du nord de l'Amérique avec une forte économie et une nature abondante"})
        pays_infos.Add("Cap-Vert", New String() {"Praia", "544 081", "4 033", "Afrique", "Archipel situé dans l'océan Atlantique, connu pour ses plages et son style de vie paisible"})
        pays_infos.Add("Chili", New String() {"Santiago", "19 828 563", "756 102", "Amérique", "Pays d'Amérique du Sud avec une longue côte et une variété de paysages naturels"})
        ' Chine has the longest population string in the table, with four digit groups. It stays
        ' text, so no Integer range limit applies here. Integer.Parse with default settings would
        ' reject the embedded spaces, so any numeric use would first have to remove them.
        pays_infos.Add("Chine", New String() {"Pékin", "1 411 778 724", "9 600 000", "Asie", "Pays asiatique avec une longue histoire et une culture riche, ainsi qu'une économie en développement. C'est le plus peuplé au monde"})
        pays_infos.Add("Chypre", New String() {"Nicosie", "1 219 051", "9 251", "Europe", "Île située en mer Méditerranée, divisée en deux parties, avec une histoire et une culture riches"})
        pays_infos.Add("Colombie", New String() {"Bogota", "51 609 474", "1 141 748", "Amérique", "Pays d'Amérique du Sud avec une diversité de cultures et de paysages, allant des montagnes aux plages"})
        pays_infos.Add("Comores", New String() {"Moroni", "845 477", "2 236", "Afrique", "Archipel d'îles en mer Rouge"})
        ' This key uses an inverted form with a comma. synonymes maps it to the natural word
        ' order, but pays_infos stays keyed by the inverted form, so the matching list item text
        ' has to be inverted as well.
        pays_infos.Add("Congo, République démocratique du", New String() {"Kinshasa", "95 784 841", "2 345 409", "Afrique", "Grand pays d'Afrique centrale"})
        pays_infos.Add("Congo, République du", New String() {"Brazzaville", "5 279 517", "342 000", "Afrique", "Pays frontalier avec le Congo-Kinshasa"})
        pays_infos.Add("Corée du Nord", New String() {"Pyongyang", "25 617 841", "120 538", "Asie", "État communiste en Asie de l'Est"})
        pays_infos.Add("Corée du Sud", New String() {"Séoul", "51 705 905", "99 828", "Asie", "Pays high-tech en Asie de l'Est"})
        pays_infos.Add("Costa Rica", New String() {"San José", "5 003 402", "51 100", "Amérique", "Pays touristique en Amérique centrale"})
        pays_infos.Add("Côte d'Ivoire", New String() {"Yamoussoukro", "26 491 888", "322 463", "Afrique", "Pays producteur de café et de cacao"})
        pays_infos.Add("Croatie", New String() {"Zagreb", "4 076 246", "56 594", "Europe", "Pays côtier en Europe de l'Est"})
        pays_infos.Add("Cuba", New String() {"La Havane", "11 280 651", "109 886", "Amérique", "Pays communiste en Amérique centrale"})
        pays_infos.Add("Danemark", New String() {"Copenhague", "5 789 957", "43 094", "Europe", "Pays scandinave en Europe du Nord"})
        ' Djibouti's capital has the same text as its key. Only keys are looked up, so repeating
        ' the string at index 0 causes no clash. The same holds for Guatemala, Koweït, Luxembourg,
        ' Monaco, Panama, Saint-Marin and Singapour.
        pays_infos.Add("Djibouti", New String() {"Djibouti", "1 048 999", "23 200", "Afrique", "Pays côtier en Afrique de l'Est, bordant la mer Rouge et le golf d'Aden."})
        ' This is another inverted key with a comma. synonymes maps it to "République
        ' Dominicaine", which is not itself a key of this dictionary.
        pays_infos.Add("Dominicaine, République", New String() {"Saint-Domingue", "10 266 149", "48 671", "Amérique", "Pays en Amérique centrale célèbre pour ses plages de sable blanc et ses eaux cristallines"})
        pays_infos.Add("Dominique", New String() {"Roseau", "74 679", "751", "Amérique", "Petit pays insulaire des Caraïbes"})
        pays_infos.Add("Egypte", New String() {"Le Caire", "100 004 225", "1 002 450", "Afrique", "Pays situé en Afrique du Nord, connu pour ses antiquités telles que la Pyramide de Gizeh et la Vallée des Rois"})
        pays_infos.Add("Emirats arabes unis", New String() {"Abou Dabi", "9 555 590", "83 600", "Asie", "Pays situé dans la péninsule arabique, connu pour ses richesses pétrolières et ses gratte-ciel modernes"})
        pays_infos.Add("Equateur", New String() {"Quito", "17 535 376", "256 369", "Amérique", "Pays en Amérique du Sud célèbre pour ses montagnes Andes et sa biodiversité"})
        pays_infos.Add("Erythrée", New String() {"Asmara", "5 187 948", "117 600", "Afrique", "Pays en Afrique de l'Est, connu pour son architecture coloniale italienne"})
        pays_infos.Add("Espagne", New String() {"Madrid", "47 329 981", "510 000", "Europe", "Pays en Europe de l'Ouest, célèbre pour sa culture, son histoire et ses plages"})
        pays_infos.Add("Estonie", New String() {"Tallinn", "1 319 133", "45 339", "Europe", "Pays baltique en Europe du Nord, connu pour son architecture médiévale et ses forêts"})
        pays_infos.Add("Eswatini", New String() {"Mbabane", "1 159 250", "17 364", "Afrique", "Pays en Afrique australe, anciennement appelé Swaziland"})
        ' The same long form is also a synonymes key. This dictionary stays keyed by "Etats-Unis
        ' d'Amérique", and the short form "Etats-Unis" is not a key here.
        pays_infos.Add("Etats-Unis d'Amérique", New String() {"Washington", "333 102 025", "9 629 091", "Amérique", "Pays en Amérique du Nord, connu pour sa diversité culturelle, sa technologie de pointe et son système de libre-échange"})
        pays_infos.Add("Ethiopie", New String() {"Addis-Abeba", "101 104 642", "1 104 300", "Afrique", "Pays le plus peuplé en Afrique subsaharienne et considéré comme la région des origines pour la civilisation humaine."})
        pays_infos.Add("Fidji", New String() {"Suva", "890 196", "18 272", "Océanie", "État insulaire en Océanie du Pacifique comprenant plus de 300 îles."})
        pays_infos.Add("Finlande", New String() {"Helsinki", "5 537 519", "338 424", "Europe", "Pays situé dans le nord de l'Europe, connu pour ses longues journées d'été et ses longues nuits d'hiver."})
        ' This is the starting country of Form1_Load, which selects list item 64. Its five labels
        ' are filled from this array whenever ListView1_SelectedIndexChanged runs for that item,
        ' so renaming this key without changing ImageList1 breaks the startup details.
        pays_infos.Add("France", New String() {"Paris", "67 813 396", "672 051", "Europe", "Pays considéré comme un leader mondial en matière de culture, de tourisme et de commerce."})
        pays_infos.Add("Gabon", New String() {"Libreville", "2 074 656", "267 668", "Afrique", "Pays côtier en Afrique centrale, connu pour sa biodiversité unique et sa production pétrolière."})
        pays_infos.Add("Gambie", New String() {"Banjul", "2 207 816", "11 295", "Afrique", "Pays enclavé en Afrique de l'Ouest, entouré par le Sénégal, célèbre pour ses plages et ses réserves d'oiseaux."})
        pays_infos.Add("Géorgie", New String() {"Tbilissi", "3 716 858", "69 700", "Asie", "Pays situé entre l'Europe et l'Asie, connu pour ses montagnes, son patrimoine culturel riche et son vin de qualité."})
        pays_infos.Add("Ghana", New String() {"Accra", "30 280 811", "238 533", "Afrique", "Pays côtier en Afrique de l'Ouest, connu pour son histoire, sa diversité culturelle et son économie en développement."})
        pays_infos.Add("Grèce", New String() {"Athènes", "10 709 606", "131 957", "Europe", "Pays situé en Europe du Sud ayant une riche histoire et culture."})
        pays_infos.Add("Grenade", New String() {"Saint-Georges", "115 465", "344", "Amérique", "Petit pays insulaire des Caraïbes avec une économie axée sur le tourisme et les produits agricoles."})
        pays_infos.Add("Guatemala", New String() {"Guatemala", "18 065 725", "108 889", "Amérique", "Pays d'Amérique centrale avec une forte culture maya et une économie en développement."})
        ' These Add calls need not follow ImageList1's order. There, "Guinée équatoriale" comes
        ' before "Guinée", while here it comes after. Only the key matters for lookups.
        pays_infos.Add("Guinée", New String() {"Conakry", "12 559 623", "245 857", "Afrique", "Pays d'Afrique de l'Ouest avec une forte diversité culturelle et une économie en développement."})
        pays_infos.Add("Guinée équatoriale", New String() {"Malabo", "2 015 334", "28 051", "Afrique", "Pays d'Afrique centrale avec une économie basée sur les ressources pétrolières et une faible diversité culturelle."})
        pays_infos.Add("Guinée-Bissau", New String() {"Bissau", "1 655 289", "36 125", "Afrique", "Pays d'Afrique de l'Ouest en développement économique et politique instable."})
        pays_infos.Add("Guyana", New String() {"Georgetown", "752 208", "214 969", "Amérique", "Pays d'Amérique du Sud avec une forte diversité culturelle et une économie en développement."})
        pays_infos.Add("Haïti", New String() {"Port-au-Prince", "11 946 331", "27 750", "Amérique", "Pays des Caraïbes avec une histoire riche et complexe, et une économie en développement."})
        pays_infos.Add("Honduras", New String() {"Tegucigalpa", "9 509 522", "112 492", "Amérique", "Pays d'Amérique centrale avec une forte diversité culturelle et une économie en développement."})
        pays_infos.Add("Hongrie", New String() {"Budapest", "9 778 371", "93 028", "Europe", "Pays situé en Europe centrale, célèbre pour sa culture et son architecture historique."})
        ' "Iles Cook" is written without an accent on the I. The ImageList1 key has to use the
        ' same spelling exactly, because the list item text is used as the lookup key unchanged.
        pays_infos.Add("Iles Cook", New String() {"Avarua", "17 328", "236", "Océanie", "Petit archipel dans le Pacifique Sud, célèbre pour sa culture et son environnement tropical."})
        pays_infos.Add("Inde", New String() {"New Delhi", "1 372 943 539", "3 287 263", "Asie", "L'un des pays les plus peuplés du monde, avec une riche histoire et une diversité culturelle."})
        pays_infos.Add("Indonésie", New String() {"Jakarta", "268 674 755", "1 910 931", "Asie", "Le plus grand pays d'Asie du Sud-Est, célèbre pour ses îles tropicales et sa richesse culturelle."})
        pays_infos.Add("Iran", New String() {"Téhéran", "81 920 730", "1 648 195", "Asie", "Pays situé en Asie de l'Ouest, connu pour son patrimoine historique et culturel."})
        pays_infos.Add("Iraq", New String() {"Bagdad", "38 124 182", "435 244", "Asie", "Pays situé en Asie de l'Ouest, avec une longue histoire et une culture riche."})
        pays_infos.Add("Irlande", New String() {"Dublin", "4 857 198", "70 273", "Europe", "Pays situé en Europe de l'Ouest, connu pour sa culture celtique, sa musique et son histoire."})
        pays_infos.Add("Islande", New String() {"Reykjavik", "348 450", "103 000", "Europe", "Pays isolé en Europe de l'Ouest, célèbre pour ses paysages naturels spectaculaires."})
        pays_infos.Add("Israël", New String() {"Jérusalem", "9 136 100", "22 072", "Asie", "Pays situé en Asie de l'Ouest, avec une histoire riche et une culture diverse."})
        pays_infos.Add("Italie", New String() {"Rome", "58 983 122", "301 336", "Europe", "Pays situé en Europe du Sud, connu pour son patrimoine culturel et artistique, sa nourriture, sa mode et sa production de vin."})
        pays_infos.Add("Jamaïque", New String() {"Kingston", "2 728 864", "10 991", "Amérique", "Pays insulaire dans les Caraïbes, connu pour ses plages, sa culture rastafari et son patrimoine musical reggae."})
        pays_infos.Add("Japon", New String() {"Tokyo", "126 050 098", "377 930", "Asie", "Pays d'Asie de l'Est, connu pour sa culture riche et sa technologie de pointe, ainsi que pour ses monuments historiques et sa cuisine traditionnelle."})
        pays_infos.Add("Jordanie", New String() {"Amman", "10 305 560", "89 342", "Asie", "Pays du Moyen-Orient, connu pour ses sites historiques, tels que la ville antique de Petra, et ses sources thermales."})
        pays_infos.Add("Kazakhstan", New String() {"Noursoultan", "18 897 892", "2 724 910", "Asie", "Pays d'Asie centrale, connu pour sa grande étendue de steppes, ses montagnes et ses lacs."})
        pays_infos.Add("Kenya", New String() {"Nairobi", "50 773 109", "580 367", "Afrique", "Pays d'Afrique de l'Est, célèbre pour ses réserves naturelles et ses parcs nationaux, notamment le parc national de Maasai Mara."})
        pays_infos.Add("Kirghizistan", New String() {"Bichkek", "6 636 803", "199 951", "Asie", "Pays d'Asie centrale, connu pour ses montagnes enneigées, ses forêts de montagne et ses vastes plaines."})
        pays_infos.Add("Kiribati", New String() {"Tarawa-Sud", "114 698", "726", "Océanie", "Pays insulaire en Océanie, composé de 33 îles et atolls situés dans le Pacifique."})
        pays_infos.Add("Koweït", New String() {"Koweït", "4 420 110", "17 818", "Asie", "Petit pays du Moyen-Orient, situé sur la côte nord-est de la mer Persique, connu pour ses réserves de pétrole."})
        pays_infos.Add("Laos", New String() {"Vientiane", "7 230 665", "236 800", "Asie", "Pays situé en Asie de l'Est, célèbre pour sa culture bouddhiste et ses paysages naturels époustouflants."})
        pays_infos.Add("Lesotho", New String() {"Maseru", "2 183 687", "30 355", "Afrique", "Pays enclavé en Afrique du Sud, connu pour ses montagnes escarpées et ses vallées verdoyantes."})
        pays_infos.Add("Lettonie", New String() {"Riga", "1 934 379", "64 559", "Europe", "Pays baltique situé en Europe de l'Est, célèbre pour ses forêts, ses lacs et ses villes historiques."})
        pays_infos.Add("Liban", New String() {"Beyrouth", "6 629 166", "10 452", "Asie", "Pays situé sur la côte orientale de la mer Méditerranée, célèbre pour sa cuisine délicieuse et ses plages idylliques."})
        pays_infos.Add("Libéria", New String() {"Monrovia", "5 310 548", "111 369", "Afrique", "Pays d'Afrique de l'Ouest fondé par des colons américains d'origine africaine, connu pour sa biodiversité et sa culture riche."})
        pays_infos.Add("Libye", New String() {"Tripoli", "6 549 402", "1 759 540", "Afrique", "Pays d'Afrique du Nord bordé par la mer Méditerranée, célèbre pour ses monuments antiques et ses paysages désertiques épiques."})
        pays_infos.Add("Liechtenstein", New String() {"Vaduz", "38 114", "160", "Europe", "Petit pays situé entre l'Autriche et la Suisse, connu pour sa nature intacte et son riche patrimoine culturel."})
        pays_infos.Add("Lituanie", New String() {"Vilnius", "2 795 674", "65 300", "Europe", "Pays baltique bordé par la Russie, la Biélorussie, la Pologne et la Lettonie"})
        pays_infos.Add("Luxembourg", New String() {"Luxembourg", "634 730", "2 586", "Europe", "Pays grand comme une petite ville, bordé par l'Allemagne, la Belgique et la France"})
        pays_infos.Add("Macédoine du Nord", New String() {"Skopje", "2 076 129", "25 713", "Europe", "Ancienne république yougoslave en Europe du Sud"})
        pays_infos.Add("Madagascar", New String() {"Antananarivo", "27 249 564", "587 041", "Afrique", "Île africaine célèbre pour sa biodiversité unique"})
        pays_infos.Add("Malaisie", New String() {"Kuala Lumpur", "32 549 402", "330 803", "Asie", "Pays d'Asie du Sud-Est avec des côtes sur la mer de Chine méridionale et la mer d'Andaman"})
        pays_infos.Add("Malawi", New String() {"Lilongwe", "18 073 097", "118 484", "Afrique", "Pays d'Afrique australe bordé par le Zambie, le Mozambique et le Tanzanie"})
        ' Small areas are stored as short strings like "300", which Label8 shows as "300 km²". No
        ' padding or grouping is added at display time.
        pays_infos.Add("Maldives", New String() {"Malé", "557 426", "300", "Asie", "Archipel d'océan Indien composé de 26 atolls"})
        pays_infos.Add("Mali", New String() {"Bamako", "20 933 072", "1 240 192", "Afrique", "Pays d'Afrique de l'Ouest, riche en culture, en patrimoine historique et en paysages naturels."})
        pays_infos.Add("Malte", New String() {"La Valette", "446 555", "316", "Europe", "Petite île située dans la mer Méditerranée, connue pour son patrimoine historique, sa culture et ses plages."})
        pays_infos.Add("Maroc", New String() {"Rabat", "35 481 848", "446 550", "Afrique", "Pays d'Afrique du Nord ayant une culture riche, des montagnes enneigées, des plages et des villes historiques."})
        ' This is an inverted key like the Congo and République Dominicaine entries. synonymes
        ' maps it to "Iles Marshall", but only the inverted text works as a key in this
        ' dictionary.
        pays_infos.Add("Marshall, Iles", New String() {"Majuro", "55 663", "181", "Océanie", "État insulaire situé dans le Pacifique, connu pour ses plages de sable blanc, ses récifs de corail et sa vie marine abondante."})
        pays_infos.Add("Maurice", New String() {"Port-Louis", "1 266 030", "2 040", "Afrique", "Ile tropicale située dans l'océan Indien, connue pour sa culture diverse et ses plages de sable blanc."})
        pays_infos.Add("Mauritanie", New String() {"Nouakchott", "3 984 110", "1 025 520", "Afrique", "Pays désertique en Afrique de l'Ouest, connu pour ses grandes étendues de dunes de sable et ses cultures nomades."})
        pays_infos.Add("Mexique", New String() {"Mexico", "129 100 565", "1 964 375", "Amérique", "Pays d'Amérique Latine connu pour sa culture riche et variée, ses pyramides mayas et ses plages paradisiaques."})
        pays_infos.Add("Micronésie", New String() {"Palikir", "103 196", "702", "Océanie", "Etat insulaire composé de plusieurs îles de l'océan Pacifique, connu pour ses eaux cristallines et ses récifs coralliens."})
        pays_infos.Add("Moldavie", New String() {"Chișinău", "2 640 438", "33 846", "Europe", "Petit pays situé en Europe de l'Est, entre la Roumanie et l'Ukraine, connu pour sa production de vin et ses belles vallées."})
        ' Monaco's area "2" is displayed as "2 km²". It holds no decimal part, unlike the Vatican
        ' entry below, which carries a comma decimal separator.
        pays_infos.Add("Monaco", New String() {"Monaco", "38 100", "2", "Europe", "Petit état côtier sur la Côte d'Azur en France, connu pour son riche style de vie, son casino et ses courses de voitures."})
        pays_infos.Add("Mongolie", New String() {"Oulan-Bator", "3 229 638", "1 564 100", "Asie", "Pays situé entre la Russie et la Chine, connu pour sa nomade culture et sa steppe désertique."})
        pays_infos.Add("Monténégro", New String() {"Podgorica", "622 359", "13 812", "Europe", "Pays côtier de la mer Adriatique, qui a gagné son indépendance du Montenegro en 2006."})
        pays_infos.Add("Mozambique", New String() {"Maputo", "30 405 881", "801 590", "Afrique", "Pays côtier de l'Afrique orientale, connu pour ses plages et ses réserves naturelles."})
        pays_infos.Add("Namibie", New String() {"Windhoek", "2 352 592", "824 268", "Afrique", "Pays situé sur la côte atlantique de l'Afrique, connu pour son désert du Namib et ses réserves naturelles."})
        pays_infos.Add("Nauru", New String() {"Yaren", "12 696", "21", "Océanie", "Pays-île indépendant en Micronésie, le plus petit en termes de superficie et de population au monde."})
        pays_infos.Add("Népal", New String() {"Katmandou", "29 704 501", "147 181", "Asie", "Pays de montagne en Asie de l'Est, connu pour ses sommets de l'Himalaya, notamment l'Everest."})
        pays_infos.Add("Nicaragua", New String() {"Managua", "6 460 229", "130 373", "Amérique", "Pays d'Amérique centrale, connu pour ses volcans actifs, ses lacs et ses réserves naturelles."})
        pays_infos.Add("Niger", New String() {"Niamey", "24 118 328", "1 267 000", "Afrique", "Pays situé en Afrique de l'Ouest, connu pour ses grands déserts et ses vastes savanes."})
        pays_infos.Add("Nigéria", New String() {"Abuja", "212 871 345", "923 768", "Afrique", "Pays situé en Afrique de l'Ouest, le plus peuplé du continent et connu pour son riche patrimoine culturel."})
        pays_infos.Add("Niue", New String() {"Alofi", "2 545", "260", "Océanie", "Pays-île associé à la Nouvelle-Zélande dans le Pacifique, connu pour ses plages de corail et ses réserves naturelles."})
        pays_infos.Add("Norvège", New String() {"Oslo", "5 367 580", "323 782", "Europe", "Pays côtier du nord-ouest de l'Europe, connu pour ses fjords spectaculaires et sa culture viking."})
        pays_infos.Add("Nouvelle-Zélande", New String() {"Wellington", "4 913 171", "270 467", "Océanie", "Archipel de deux îles situé en Océanie du Sud, connu pour ses paysages naturels spectaculaires, tels que les montagnes et les fjords."})
        pays_infos.Add("Oman", New String() {"Mascate", "4 669 948", "309 500", "Asie", "État de la péninsule arabique, situé à l'extrémité orientale de l'océan Indien, connu pour ses paysages désertiques et ses forteresses historiques."})
        pays_infos.Add("Ouganda", New String() {"Kampala", "39 612 378", "241 550", "Afrique", "Pays d'Afrique de l'Est, connu pour ses montagnes de la lune, ses lacs et ses parcs nationaux animés."})
        pays_infos.Add("Ouzbékistan", New String() {"Tachkent", "32 653 885", "447 400", "Asie", "Pays d'Asie centrale, connu pour son riche patrimoine historique, ses cités fortifiées et ses bazars animés."})
        pays_infos.Add("Pakistan", New String() {"Islamabad", "212 761 108", "796 095", "Asie", "État d'Asie du Sud, situé à la frontière avec l'Afghanistan et le Tibet, connu pour ses montagnes, ses mégalopoles animées et ses monuments historiques."})
        pays_infos.Add("Palaos", New String() {"Ngerulmud", "17 820", "459", "Océanie", "État insulaire de Micronésie, situé dans l'océan Pacifique, connu pour ses récifs de corail et ses plages tropicales."})
        pays_infos.Add("Palestine", New String() {"Ramallah", "5 091 819", "6 020", "Asie", "Territoire situé en Asie de l'Ouest, comprenant la Cisjordanie et la bande de Gaza, en conflit avec Israël depuis des décennies."})
        pays_infos.Add("Panama", New String() {"Panama", "4 160 016", "75 417", "Amérique", "Pays d'Amérique centrale réputé pour son canal qui relie l'océan Pacifique à l'océan Atlantique."})
        pays_infos.Add("Papouasie-Nouvelle-Guinée", New String() {"Port Moresby", "9 008 718", "462 840", "Océanie", "Pays de l'Océanie situé au nord de l'Australie. Elle est connue pour sa grande diversité culturelle et linguistique."})
        pays_infos.Add("Paraguay", New String() {"Asuncion", "7 054 473", "406 752", "Amérique", "Pays d'Amérique du Sud connu pour son agriculture et sa production de viande bovine."})
        pays_infos.Add("Pays-Bas", New String() {"Amsterdam", "17 483 925", "37 354", "Europe", "Pays d'Europe connu pour ses canaux, ses tulipes, son fromage et son vélo."})
        pays_infos.Add("Pérou", New String() {"Lima", "33 035 304", "1 285 216", "Amérique", "Pays d'Amérique du Sud connu pour ses vestiges de la civilisation inca, ses paysages variés allant des Andes à l'Amazonie et sa gastronomie."})
        pays_infos.Add("Philippines", New String() {"Manille", "110 198 654", "300 000", "Asie", "Archipel d'Asie du Sud-Est connu pour ses plages, sa biodiversité, sa cuisine et sa culture marquée par l'influence espagnole et américaine."})
        pays_infos.Add("Pologne", New String() {"Varsovie", "38 386 158", "312 685", "Europe", "Pays d'Europe de l'Est connu pour ses villes historiques, ses forêts et ses lacs, ainsi que sa riche culture."})
        pays_infos.Add("Portugal", New String() {"Lisbonne", "10 291 027", "92 090", "Europe", "Pays d'Europe du Sud connu pour ses plages, son histoire, sa cuisine et son célèbre vin de Porto."})
        pays_infos.Add("Qatar", New String() {"Doha", "2 743 932", "11 586", "Asie", "Pays situé sur la côte du Golfe Persique, connu pour ses gratte-ciel modernes, ses centres commerciaux de luxe et ses sites historiques tels que l'ancien fort Al Zubarah."})
        pays_infos.Add("République centrafricaine", New String() {"Bangui", "5 745 135", "622 984", "Afrique", "Pays d'Afrique centrale traversé par l'équateur, célèbre pour sa faune abondante."})
        pays_infos.Add("République Tchèque", New String() {"Prague", "10 681 161", "78 865", "Europe", "Pays d'Europe centrale célèbre pour son architecture médiévale et ses bières."})
        pays_infos.Add("Roumanie", New String() {"Bucarest", "19 524 125", "238 391", "Europe", "Pays d'Europe de l'Est connu pour ses forêts, ses montagnes et ses châteaux légendaires."})
        pays_infos.Add("Royaume-Uni", New String() {"Londres", "67 081 234", "242 900", "Europe", "Union de quatre nations constitutives, dont l'Angleterre, l'Ecosse, le Pays de Galles et l'Irlande du Nord."})
        ' Each entry carries only one continent string. A country whose description calls it
        ' transcontinental is still grouped by that one value wherever index 3 is used: Russie
        ' here by "Europe", and Turquie below by "Asie".
        pays_infos.Add("Russie", New String() {"Moscou", "146 238 185", "17 234 033", "Europe", "Pays transcontinental qui s'étend sur l'Europe et l'Asie, célèbre pour sa culture, son histoire et sa richesse naturelle."})
        pays_infos.Add("Rwanda", New String() {"Kigali", "12 089 721", "26 338", "Afrique", "Pays d'Afrique de l'Est connu pour sa remarquable renaissance économique et sociale."})
        pays_infos.Add("Sainte-Lucie", New String() {"Castries", "178 696", "539", "Amérique", "Petit pays des Caraïbes, célèbre pour ses plages et sa culture créole."})
        pays_infos.Add("Saint-Kitts-et-Nevis", New String() {"Basseterre", "56 345", "261", "Amérique", "Pays insulaire des Caraïbes, célèbre pour ses plages et ses attractions touristiques."})
        pays_infos.Add("Saint-Marin", New String() {"Saint-Marin", "33 419", "61", "Europe", "Enclave micro-étatique située en Italie, célèbre pour son patrimoine médiéval et son statut de plus ancienne république du monde."})
        pays_infos.Add("Saint-Vincent-et-les-Grenadines", New String() {"Kingstown", "110 784", "389", "Amérique", "Petit pays insulaire situé dans les Caraïbes, connu pour ses plages de sable blanc et ses récifs coralliens."})
        ' "Salomon, Iles" is inverted like "Marshall, Iles". synonymes maps it to "Iles Salomon",
        ' which is not a key in this dictionary.
        pays_infos.Add("Salomon, Iles", New String() {"Honiara", "667 044", "28 896", "Océanie", "Archipel tropical situé dans le Pacifique Sud, réputé pour sa biodiversité marine."})
        pays_infos.Add("Salvador", New String() {"San Salvador", "6 641 842", "21 041", "Amérique", "Pays d'Amérique centrale avec une riche histoire précolombienne et coloniale, et une culture vibrante."})
        pays_infos.Add("Samoa", New String() {"Apia", "199 243", "2 842", "Océanie", "Petit État insulaire indépendant dans le Pacifique Sud, connu pour sa danse traditionnelle et ses paysages naturels magnifiques."})
        ' The capital "São Tomé" has a tilde, while the key "Sao Tomé-et-Principe" has none on the
        ' first word. Only the key must match the list text, so the capital's spelling does not
        ' matter for lookups.
        pays_infos.Add("Sao Tomé-et-Principe", New String() {"São Tomé", "201 770", "964", "Afrique", "Petit archipel tropical au large de l'Afrique de l'Ouest, réputé pour sa biodiversité et ses plantations de cacao."})
        pays_infos.Add("Sénégal", New String() {"Dakar", "17 215 428", "196 722", "Afrique", "Pays d'Afrique de l'Ouest avec une riche histoire, une culture variée et une scène artistique dynamique."})
        pays_infos.Add("Serbie", New String() {"Belgrade", "7 001 444", "88 361", "Europe", "Pays des Balkans avec une histoire mouvementée, une culture riche et une cuisine délicieuse."})
        pays_infos.Add("Seychelles", New String() {"Victoria", "97 023", "452", "Afrique", "Archipel tropical situé dans l'océan Indien, connu pour ses plages de rêve, ses paysages naturels préservés et sa biodiversité unique."})
        pays_infos.Add("Sierra Leone", New String() {"Freetown", "8 567 493", "71 740", "Afrique", "Pays d'Afrique de l'Ouest avec une histoire riche et mouvementée, des paysages magnifiques et une faune sauvage impressionnante."})
        pays_infos.Add("Singapour", New String() {"Singapour", "5 638 679", "710", "Asie", "Cité-État insulaire située au sud de la Malaisie, connue pour sa modernité, sa diversité culturelle et ses jardins botaniques."})
        pays_infos.Add("Slovaquie", New String() {"Bratislava", "5 450 421", "49 037", "Europe", "Pays d'Europe centrale avec un riche patrimoine culturel et architectural, des montagnes spectaculaires et une cuisine délicieuse."})
        pays_infos.Add("Slovénie", New String() {"Ljubljana", "2 084 301", "20 273", "Europe", "Petit pays d'Europe centrale avec des paysages naturels spectaculaires, une culture riche et une cuisine délicieuse."})
        pays_infos.Add("Somalie", New String() {"Mogadiscio", "13 611 470", "637 657", "Afrique", "Pays de la corne de l'Afrique avec une histoire mouvementée, des paysages variés et une culture riche et diversifiée."})
        ' "Soudan du Sud" is added before "Soudan". Insertion order has no effect on lookups, and
        ' the two are separate exact keys, so neither one shadows the other.
        pays_infos.Add("Soudan du Sud", New String() {"Djouba", "12 864 588", "644 329", "Afrique", "Plus jeune État du monde, avec une histoire tumultueuse, des paysages magnifiques et une culture diversifiée."})
        pays_infos.Add("Soudan", New String() {"Khartoum", "44 318 058", "1 861 484", "Afrique", "Plus grand pays d'Afrique, avec une riche histoire, des paysages variés et une culture diversifiée."})
        pays_infos.Add("Sri Lanka", New String() {"Sri Jayawardenapura", "21 803 725", "65 610", "Asie", "Île tropicale située au sud de l'Inde, connue pour ses plages de sable fin, ses temples bouddhistes et ses plantations de thé."})
        pays_infos.Add("Suède", New String() {"Stockholm", "10 402 070", "450 295", "Europe", "Pays nordique avec une nature sauvage spectaculaire, une culture riche et une qualité de vie élevée."})
        pays_infos.Add("Suisse", New String() {"Berne", "8 632 703", "41 277", "Europe", "Petit pays d'Europe centrale avec des montagnes spectaculaires, des lacs magnifiques, une qualité de vie élevée et une cuisine délicieuse."})
        pays_infos.Add("Suriname", New String() {"Paramaribo", "598 190", "163 820", "Amérique", "Pays situé sur la côte nord de l'Amérique du Sud, le Suriname est connu pour sa biodiversité, ses réserves naturelles et son passé colonial néerlandais."})
        pays_infos.Add("Syrie", New String() {"Damas", "25 297 296", "185 180", "Asie", "Pays du Moyen-Orient, la Syrie est riche en histoire, en culture et en patrimoine architectural, malgré les conflits et la guerre qui ont affecté le pays ces dernières années."})
        pays_infos.Add("Tadjikistan", New String() {"Douchanbé", "9 326 275", "143 100", "Asie", "Pays enclavé d'Asie centrale, situé dans la chaîne de montagnes du Pamir. C'est un pays multilingue et multiculturel, avec une forte influence de la culture persane."})
        pays_infos.Add("Tanzanie", New String() {"Dodoma", "59 441 988", "945 087", "Afrique", "Pays d'Afrique de l'Est, la Tanzanie est connue pour sa faune sauvage, ses réserves naturelles et ses parcs nationaux, y compris le célèbre parc national du Serengeti."})
        ' This capital contains a typographic apostrophe. Like "Saint John’s", it is only
        ' displayed, so it needs no matching elsewhere in this file.
        pays_infos.Add("Tchad", New String() {"N’Djaména", "16 818 391", "1 284 000", "Afrique", "Pays enclavé d'Afrique centrale, traversé par le désert du Sahara. Il est riche en cultures et traditions diverses, avec plus de 200 groupes ethniques différents."})
        pays_infos.Add("Thaïlande", New String() {"Bangkok", "68 863 629", "513 120", "Asie", "Pays d'Asie du Sud-Est, la Thaïlande est connue pour sa cuisine, ses plages, ses temples bouddhistes, sa vie nocturne animée et ses festivals colorés."})
        pays_infos.Add("Timor-Leste", New String() {"Dili", "1 261 407", "14 874", "Asie", "Petit pays insulaire d'Asie du Sud-Est, situé entre l'Indonésie et l'Australie. Il est connu pour sa beauté naturelle, ses plages de sable blanc et sa culture portugaise."})
        pays_infos.Add("Togo", New String() {"Lomé", "8 067 378", "56 785", "Afrique", "Pays d'Afrique de l'Ouest, bordé par le Bénin à l'est, le Ghana à l'ouest et le golfe de Guinée au sud. Il est connu pour ses plages, ses marchés animés et ses coutumes traditionnelles."})
        ' This capital contains a modifier letter between the "u" and the "a". It is assigned to
        ' Label2 as stored, so its appearance depends only on the label's font.
        pays_infos.Add("Tonga", New String() {"Nukuʻalofa", "98 659", "747", "Océanie", "Pays insulaire de l'Océanie, connu pour ses plages paradisiaques et ses traditions culturelles uniques."})
        pays_infos.Add("Trinité-et-Tobago", New String() {"Port-d’Espagne", "1 359 193", "5 130", "Amérique", "Pays des Caraïbes célèbre pour ses carnavals, ses plages de sable blanc et sa cuisine épicée."})
        pays_infos.Add("Tunisie", New String() {"Tunis", "11 582 075", "163 610", "Afrique", "Pays du Maghreb connu pour son mélange de cultures berbères, arabes et européennes, ainsi que pour ses ruines romaines et ses villes historiques."})
        pays_infos.Add("Turkménistan", New String() {"Achgabat", "8 481 200", "488 100", "Asie", "Pays d'Asie centrale riche en gaz naturel et en traditions culturelles turkmènes."})
        pays_infos.Add("Turquie", New String() {"Ankara", "82 003 882", "783 562", "Asie", "Pays transcontinental situé à cheval sur l'Asie et l'Europe, célèbre pour ses villes historiques, ses plages de la Méditerranée et sa cuisine variée."})
        pays_infos.Add("Tuvalu", New String() {"Funafuti", "9 605", "26", "Océanie", "Pays insulaire du Pacifique Sud, connu pour sa beauté naturelle, ses récifs de corail et ses traditions culturelles uniques."})
        pays_infos.Add("Ukraine", New String() {"Kiev", "41 167 336", "467 762", "Europe", "Pays d'Europe de l'Est, connu pour son riche patrimoine culturel, ses églises orthodoxes, ses villes historiques et son industrie agricole."})
        pays_infos.Add("Uruguay", New String() {"Montevideo", "3 530 912", "176 215", "Amérique", "Pays d'Amérique du Sud célèbre pour son mode de vie détendu, ses plages de sable blanc et sa production de vin."})
        pays_infos.Add("Vanuatu", New String() {"Port-Vila", "285 359", "12 189", "Océanie", "Pays insulaire du Pacifique Sud, connu pour sa beauté naturelle, ses volcans actifs et sa culture mélanésienne."})
        ' The area "0,44" uses a comma as the decimal separator. It is shown exactly as stored,
        ' which gives "0,44 km²".
        pays_infos.Add("Vatican", New String() {"Cité du Vatican", "804", "0,44", "Europe", "Cité-État indépendante au sein de Rome, siège du pape et centre de l'Église catholique."})
        pays_infos.Add("Venezuela", New String() {"Caracas", "31 828 110", "912 050", "Amérique", "Pays d'Amérique du Sud connu pour ses paysages naturels variés, ses plages de la mer des Caraïbes et sa production de pétrole."})
        pays_infos.Add("Viêt Nam", New String() {"Hanoï", "97 709 844", "331 212", "Asie", "Pays d'Asie du Sud-Est connu pour sa riche histoire, sa cuisine variée, ses paysages naturels et son rôle dans la guerre du Vietnam."})
        pays_infos.Add("Yémen", New String() {"Sanaa", "34 232 322", "527 968", "Asie", "Pays d'Asie de l'Ouest connu pour ses villes historiques, ses montagnes, ses déserts et son industrie pétrolière."})
        pays_infos.Add("Zambie", New String() {"Lusaka", "18 411 253", "752 612", "Afrique", "Pays d'Afrique australe connu pour ses parcs nationaux, ses chutes Victoria et son industrie minière."})
        ' Zimbabwe is the last of 197 entries. That equals the number of list items Form1_Load
        ' adds, so every item can find its details when the ImageList1 keys are spelled the same
        ' way as these keys.
        pays_infos.Add("Zimbabwe", New String() {"Harare", "14 025 965", "390 757", "Afrique", "Pays d'Afrique australe connu pour ses ruines anciennes, ses parcs nationaux et ses réserves animalières."})


        ' Add throws on a repeated key here too, which would stop the load before the list is
        ' filled.
        synonymes.Add("Etats-Unis d'Amérique", "Etats-Unis")
        ' Apart from the Vatican entry below, each synonymes key is written exactly like the
        ' matching pays_infos key, comma and spacing included, so a name taken from pays_infos can
        ' be looked up here to get its other form. Nothing in this file reads synonymes. It is
        ' Public, so other forms can reach it through a Form1 instance.
        synonymes.Add("Dominicaine, République", "République Dominicaine")
        ' This key equals the Vatican entry's capital (index 0), not its country key "Vatican".
        synonymes.Add("Cité du Vatican", "Vatican")
        ' The two Congo keys differ only by the word "démocratique". Each one is a separate exact
        ' key, so a lookup with one never returns the other's value.
        synonymes.Add("Congo, République démocratique du", "République démocratique du Congo")
        synonymes.Add("Congo, République du", "République du Congo")
        ' The values "Iles Marshall" and "Iles Salomon" are not pays_infos keys. Passing one of
        ' these mapped names back to pays_infos.Item throws KeyNotFoundException, so only the key
        ' side of this map can be used there.
        synonymes.Add("Marshall, Iles", "Iles Marshall")
        synonymes.Add("Salomon, Iles", "Iles Salomon")
        ' Biélorussie is not an inverted name. Its value is a different country name, not a
        ' reordering of the same words, and that value is not a pays_infos key either.
        synonymes.Add("Biélorussie", "Bélarus")

        ' Adds one item per index from 0 to 196, which is 197 items. Each item takes its text from
        ' ImageList1's key at that index and its small icon from the same index. ImageList1 must
        ' hold at least 197 entries or Keys(i) throws and the rest of the load is skipped. Entries
        ' beyond 196 are never listed. Adding a country means raising 196 here, adding its
        ' pays_infos entry and inserting its image at the same position in both image lists.
        Do
            ' Items.Add with a string and an integer creates an item whose text is the key string
            ' and whose image index is i. The icon comes from the image list set as ListView1's
            ' small image list. Each item is appended at the end, so on a list with no designer
            ' items, item i matches image i.
            ListView1.Items.Add(ImageList1.Images.Keys(i), i)
            ' The test comes after the body, so the first pass runs with i equal to 0. After item
            ' 196 is added, i becomes 197, 197 > 196 is true, and the loop ends.
            i = i + 1
        Loop Until i > 196

        ' Index 64 is "France" in ImageList1's key order, so this index and that list must change
        ' together. The flag is set directly on the next line instead of relying on the selection
        ' event.
        ListView1.Items.Item(64).Selected = True
        ' PictureBox1 uses AutoSize, so it takes the size of whichever ImageList2 image is
        ' assigned.
        PictureBox1.Image = ImageList2.Images(64)
        ' The single column has an empty header text, so the header row is hidden.
        ListView1.HeaderStyle = ColumnHeaderStyle.None

        ' Any stored value other than "sombre", including an empty value on a first run, selects
        ' the light theme.
        If My.Settings.mode = "sombre" Then
            ' mode(1) paints the dark colours and records "sombre" before the box is checked, so
            ' the form is already dark when the CheckedChanged handler runs.
            Call mode(1)
            ' Checking the box raises CheckedChanged, which calls mode(1) a second time. That call
            ' repeats the same assignments and writes "sombre" again, so the result is unchanged.
            CheckBox1.Checked = True
        Else
            ' mode(0) also writes "clair" into My.Settings.mode, so a missing or unknown value is
            ' replaced at startup.
            Call mode(0)
        End If



    End Sub
    ''' <summary>
    ''' Shows the selected country's flag and details. MultiSelect is off, so index 0 is the only
    ''' possible selected item.
    ''' </summary>
    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView1.SelectedIndexChanged
        ' SelectedIndexChanged also fires when the old item is deselected, and at that moment
        ' nothing is selected. SelectedIndices(0) then throws and the empty Catch swallows it, so
        ' the panel keeps the previous country until the event fires again for the new item.
        Try
            ' ImageList2 is read by position only, so its images must be in the same order as
            ' ImageList1's: list item i was built from ImageList1 entry i. The key names stored in
            ' ImageList2 are never consulted in this file.
            PictureBox1.Image = ImageList2.Images(ListView1.SelectedIndices(0))
            ' The item's text is the ImageList1 key given to the item in Form1_Load, for example
            ' "France".
            Label4.Text = ListView1.SelectedItems(0).Text

            ' The item text must equal a pays_infos key exactly, accents, commas and spaces
            ' included. Otherwise Item throws KeyNotFoundException here and the Catch swallows it.
            ' The flag and Label4 above are already updated, so they show the new country while
            ' capital, population, area, continent and description still show the old one.
            Label2.Text = pays_infos.Item(ListView1.SelectedItems(0).Text)(0)
            ' Population gets " habitants" appended after a space. For France, "67 813 396" is
            ' shown as "67 813 396 habitants".
            Label6.Text = pays_infos.Item(ListView1.SelectedItems(0).Text)(1) & " habitants"
            ' The area gets " km²" appended in the same way. For France, "672 051" becomes "672
            ' 051 km²", and the Vatican's "0,44" becomes "0,44 km²".
            Label8.Text = pays_infos.Item(ListView1.SelectedItems(0).Text)(2) & " km²"
            ' Each of these lines repeats the dictionary lookup on SelectedItems(0). When the key
            ' exists, all five lookups find the same array, so the only cost is the repeated
            ' lookups. The continent is shown without any suffix.
            Label10.Text = pays_infos.Item(ListView1.SelectedItems(0).Text)(3)
            ' Descriptions range from a few words to several sentences. Each one is assigned
            ' whole, with no trimming or wrapping done in this code.
            Label15.Text = pays_infos.Item(ListView1.SelectedItems(0).Text)(4)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Form2 receives a quiz type and a scope: "capitales", "pays" or "drapeaux", then "tous" or a
    ''' continent name. The continent names in these handlers are spelled exactly like index 3 of
    ''' pays_infos, accents included ("Amérique", "Océanie"). ShowDialog is modal, so Form1 cannot
    ''' be used until the quiz window closes.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The array always has two elements here: index 0 is the quiz type and index 1 is the
        ' scope. "tous" stands in place of a continent name.
        Dim params As String() = {"capitales", "tous"}
        ' A new Form2 instance is built on every click, with its own params array. Nothing from a
        ' previous quiz window is reused by this handler.
        Dim form2 As Form2 = New Form2(params)
        ' ShowDialog blocks this handler until the quiz window closes. The DialogResult it returns
        ' is not used.
        form2.ShowDialog()
        ' A form shown with ShowDialog is hidden rather than disposed when it closes. Dispose
        ' therefore releases its window and controls here, and the local variable is not used
        ' afterwards.
        form2.Dispose()
    End Sub

    ''' <summary>
    ''' This handler follows the same pattern as Button1, with quiz type "pays" and scope "tous".
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim params As String() = {"pays", "tous"}
        Dim form2 As Form2 = New Form2(params)
        ' Like the other quiz buttons, this call is modal, so the next line runs only after the
        ' quiz window closes.
        form2.ShowDialog()
        form2.Dispose()
    End Sub

    ''' <summary>
    ''' This is the flags quiz over all countries. Only the first string differs from the two
    ''' handlers above.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim params As String() = {"drapeaux", "tous"}
        Dim form2 As Form2 = New Form2(params)
        ' This call blocks until the flags quiz closes. Dispose on the next line then frees that
        ' instance.
        form2.ShowDialog()
        form2.Dispose()
    End Sub

    ''' <summary>
    ''' Button13 down to Button9 sit in GroupBox5, the capitals-by-continent box, so their first
    ''' parameter stays "capitales".
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        ' Africa scope for the capitals quiz. The string matches index 3 of entries such as
        ' "Algérie" exactly.
        Dim params As String() = {"capitales", "Afrique"}
        Dim form2 As Form2 = New Form2(params)
        form2.ShowDialog()
        form2.Dispose()
    End Sub

    ''' <summary>
    ''' The scope "Amérique" keeps its accent, exactly as index 3 does for entries like "Argentine".
    ''' Dropping the accent would make it a different string from every continent value in
    ''' pays_infos.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Dim params As String() = {"capitales", "Amérique"}
        Dim form2 As Form2 = New Form2(params)
        form2.ShowDialog()
        form2.Dispose()
    End Sub

    ''' <summary>
    ''' Asia scope for the capitals quiz. Each handler builds its own array, so changing one
    ''' button's scope cannot affect another button.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Dim params As String() = {"capitales", "Asie"}
        Dim form2 As Form2 = New Form2(params)
        form2.ShowDialog()
        form2.Dispose()
    End Sub

    ''' <summary>
    ''' Europe scope for the capitals quiz. This is the value at index 3 of Russie as well.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Dim params As String() = {"capitales", "Europe"}
        Dim form2 As Form2 = New Form2(params)
        form2.ShowDialog()
        form2.Dispose()
    End Sub

    ''' <summary>
    ''' Oceania scope for the capitals quiz. It is spelled with the accent, like the continent
    ''' values of Australie and Fidji.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Dim params As String() = {"capitales", "Océanie"}
        Dim form2 As Form2 = New Form2(params)
        form2.ShowDialog()
        form2.Dispose()
    End Sub

    ''' <summary>
    ''' Button8 down to Button4 sit in GroupBox2, the countries-by-continent box, so their first
    ''' parameter stays "pays".
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' Africa scope for the countries quiz. It pairs "pays" with the same continent strings as
        ' the capitals box.
        Dim params As String() = {"pays", "Afrique"}
        Dim form2 As Form2 = New Form2(params)
        form2.ShowDialog()
        form2.Dispose()
    End Sub

    ''' <summary>
    ''' The Americas scope for the countries quiz, spelled "Amérique" with its accent.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim params As String() = {"pays", "Amérique"}
        Dim form2 As Form2 = New Form2(params)
        form2.ShowDialog()
        form2.Dispose()
    End Sub

    ''' <summary>
    ''' Asia scope for the countries quiz. Turquie belongs to this group by its index 3 value.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Dim params As String() = {"pays", "Asie"}
        Dim form2 As Form2 = New Form2(params)
        form2.ShowDialog()
        form2.Dispose()
    End Sub

    ''' <summary>
    ''' Europe scope for the countries quiz.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim params As String() = {"pays", "Europe"}
        Dim form2 As Form2 = New Form2(params)
        form2.ShowDialog()
        form2.Dispose()
    End Sub

    ''' <summary>
    ''' Oceania scope for the countries quiz. It uses the same accented spelling as Button9 and
    ''' Button14.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim params As String() = {"pays", "Océanie"}
        Dim form2 As Form2 = New Form2(params)
        form2.ShowDialog()
        form2.Dispose()
    End Sub

    ''' <summary>
    ''' Button18 down to Button14 sit in GroupBox3, the flags-by-continent box, so their first
    ''' parameter stays "drapeaux".
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        ' Africa scope for the flags quiz. The flags box mirrors the other two boxes, continent
        ' for continent.
        Dim params As String() = {"drapeaux", "Afrique"}
        Dim form2 As Form2 = New Form2(params)
        form2.ShowDialog()
        form2.Dispose()
    End Sub

    ''' <summary>
    ''' The Americas scope for the flags quiz, spelled "Amérique" with its accent.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        Dim params As String() = {"drapeaux", "Amérique"}
        Dim form2 As Form2 = New Form2(params)
        form2.ShowDialog()
        form2.Dispose()
    End Sub

    ''' <summary>
    ''' Asia scope for the flags quiz.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        Dim params As String() = {"drapeaux", "Asie"}
        Dim form2 As Form2 = New Form2(params)
        form2.ShowDialog()
        form2.Dispose()
    End Sub

    ''' <summary>
    ''' Europe scope for the flags quiz.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Dim params As String() = {"drapeaux", "Europe"}
        Dim form2 As Form2 = New Form2(params)
        form2.ShowDialog()
        form2.Dispose()
    End Sub

    ''' <summary>
    ''' Oceania scope for the flags quiz. It is the last of the fifteen continent handlers. Each of
    ''' them builds, shows and disposes its own Form2.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        Dim params As String() = {"drapeaux", "Océanie"}
        Dim form2 As Form2 = New Form2(params)
        form2.ShowDialog()
        form2.Dispose()
    End Sub

    ''' <summary>
    ''' Unlike the quiz handlers, this one passes no parameters and disposes nothing itself. A form
    ''' shown with Show is disposed when the user closes it.
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        ' Form3 is reached through its default instance, so repeated clicks show the same window
        ' while it is open. Once it is closed, the next access creates a new one. Show is
        ' modeless, so Form1 stays usable, unlike with the quiz windows.
        Form3.Show()
    End Sub

    ''' <summary>
    ''' Applies the light theme for e = 0 or the dark theme for e = 1, and records the choice as
    ''' "clair" or "sombre" in My.Settings.mode. Any other value changes nothing and stores nothing.
    ''' The labels inside the group boxes have no ForeColor of their own, so they take the group box
    ''' colour set here. Label13 has its own designer colour and is not affected. Both branches must
    ''' list the same controls, or a control left out of one branch keeps the other theme's colours
    ''' after switching.
    ''' </summary>
    Public Sub mode(e As Integer)
        ' The parameter e is an Integer theme code, not event data. CheckBox1_CheckedChanged and
        ' Form1_Load pass only 0 or 1.
        If e = 0 Then
            ' Control.DefaultBackColor is the system control colour, which restores the form's
            ' normal background after dark mode.
            BackColor = Control.DefaultBackColor
            ' Button
            CheckBox1.ForeColor = Color.Black
            ' Button1 to Button19 all get the same black text. That covers the three "tous"
            ' buttons, the fifteen continent buttons and Button19.
            Button1.ForeColor = Color.Black
            Button2.ForeColor = Color.Black
            Button3.ForeColor = Color.Black
            Button4.ForeColor = Color.Black
            Button5.ForeColor = Color.Black
            Button6.ForeColor = Color.Black
            Button7.ForeColor = Color.Black
            Button8.ForeColor = Color.Black
            Button9.ForeColor = Color.Black
            Button10.ForeColor = Color.Black
            Button11.ForeColor = Color.Black
            Button12.ForeColor = Color.Black
            Button13.ForeColor = Color.Black
            Button14.ForeColor = Color.Black
            Button15.ForeColor = Color.Black
            Button16.ForeColor = Color.Black
            Button17.ForeColor = Color.Black
            Button18.ForeColor = Color.Black
            Button19.ForeColor = Color.Black
            ' Gainsboro is a light grey named colour. Once the dark branch has set a button's
            ' BackColor, the button keeps that colour, so the light branch has to set Gainsboro
            ' explicitly to replace the dark (33, 33, 33).
            Button1.BackColor = Color.Gainsboro
            Button2.BackColor = Color.Gainsboro
            Button3.BackColor = Color.Gainsboro
            Button4.BackColor = Color.Gainsboro
            Button5.BackColor = Color.Gainsboro
            Button6.BackColor = Color.Gainsboro
            Button7.BackColor = Color.Gainsboro
            Button8.BackColor = Color.Gainsboro
            Button9.BackColor = Color.Gainsboro
            Button10.BackColor = Color.Gainsboro
            Button11.BackColor = Color.Gainsboro
            Button12.BackColor = Color.Gainsboro
            Button13.BackColor = Color.Gainsboro
            Button14.BackColor = Color.Gainsboro
            Button15.BackColor = Color.Gainsboro
            Button16.BackColor = Color.Gainsboro
            Button17.BackColor = Color.Gainsboro
            Button18.BackColor = Color.Gainsboro
            Button19.BackColor = Color.Gainsboro
            'groupbox
            GroupBox1.ForeColor = Color.Black
            GroupBox2.ForeColor = Color.Black
            GroupBox3.ForeColor = Color.Black
            GroupBox5.ForeColor = Color.Black
            ' In the light theme the group boxes are white, while the form uses the default
            ' control colour. The boxes therefore stand out from the form background.
            GroupBox1.BackColor = Color.White
            GroupBox2.BackColor = Color.White
            GroupBox3.BackColor = Color.White
            GroupBox5.BackColor = Color.White
            ' listview
            ListView1.BackColor = Color.White
            ' ListView1's ForeColor governs the item text, because items added without their own
            ' colour use the list's colour.
            ListView1.ForeColor = Color.Black
            ' "clair" is the value any non-"sombre" start ends up storing. The assignment updates
            ' My.Settings in memory. Nothing in this file calls My.Settings.Save, so whether the
            ' value reaches disk depends on the project's save-on-shutdown setting.
            My.Settings.mode = "clair"

        ElseIf e = 1 Then
            ' The form background (44, 46, 51) is slightly different from the group boxes and the
            ' list (44, 46, 49). All of these are red, green and blue components.
            BackColor = Color.FromArgb(44, 46, 51)
            ' Button
            CheckBox1.ForeColor = Color.White
            ' Text turns white for every control that the light branch turns black, in the same
            ' set and order, so a control added to one branch belongs in both.
            Button1.ForeColor = Color.White
            Button2.ForeColor = Color.White
            Button3.ForeColor = Color.White
            Button4.ForeColor = Color.White
            Button5.ForeColor = Color.White
            Button6.ForeColor = Color.White
            Button7.ForeColor = Color.White
            Button8.ForeColor = Color.White
            Button9.ForeColor = Color.White
            Button10.ForeColor = Color.White
            Button11.ForeColor = Color.White
            Button12.ForeColor = Color.White
            Button13.ForeColor = Color.White
            Button14.ForeColor = Color.White
            Button15.ForeColor = Color.White
            Button16.ForeColor = Color.White
            Button17.ForeColor = Color.White
            Button18.ForeColor = Color.White
            Button19.ForeColor = Color.White
            ' (33, 33, 33) is darker than the group boxes (44, 46, 49), so the buttons stay
            ' distinguishable from the boxes that contain them.
            Button1.BackColor = Color.FromArgb(33, 33, 33)
            Button2.BackColor = Color.FromArgb(33, 33, 33)
            Button3.BackColor = Color.FromArgb(33, 33, 33)
            Button4.BackColor = Color.FromArgb(33, 33, 33)
            Button5.BackColor = Color.FromArgb(33, 33, 33)
            Button6.BackColor = Color.FromArgb(33, 33, 33)
            Button7.BackColor = Color.FromArgb(33, 33, 33)
            Button8.BackColor = Color.FromArgb(33, 33, 33)
            Button9.BackColor = Color.FromArgb(33, 33, 33)
            Button10.BackColor = Color.FromArgb(33, 33, 33)
            Button11.BackColor = Color.FromArgb(33, 33, 33)
            Button12.BackColor = Color.FromArgb(33, 33, 33)
            Button13.BackColor = Color.FromArgb(33, 33, 33)
            Button14.BackColor = Color.FromArgb(33, 33, 33)
            Button15.BackColor = Color.FromArgb(33, 33, 33)
            Button16.BackColor = Color.FromArgb(33, 33, 33)
            Button17.BackColor = Color.FromArgb(33, 33, 33)
            Button18.BackColor = Color.FromArgb(33, 33, 33)
            Button19.BackColor = Color.FromArgb(33, 33, 33)
            ' groupbox 
            GroupBox1.ForeColor = Color.White
            GroupBox2.ForeColor = Color.White
            GroupBox3.ForeColor = Color.White
            GroupBox5.ForeColor = Color.White
            ' The group boxes and ListView1 share (44, 46, 49), so the list and the boxes read as
            ' one surface against the slightly bluer form colour.
            GroupBox1.BackColor = Color.FromArgb(44, 46, 49)
            GroupBox2.BackColor = Color.FromArgb(44, 46, 49)
            GroupBox3.BackColor = Color.FromArgb(44, 46, 49)
            GroupBox5.BackColor = Color.FromArgb(44, 46, 49)
            ' listview
            ListView1.BackColor = Color.FromArgb(44, 46, 49)
            ' White item text on the dark list background mirrors black on white in the light
            ' branch.
            ListView1.ForeColor = Color.White
            ' "sombre" must be spelled exactly as in the comparison in Form1_Load. Any other
            ' spelling would make the next start fall back to the light theme.
            My.Settings.mode = "sombre"
        End If
    End Sub

    ''' <summary>
    ''' Runs both on user clicks and when Form1_Load sets Checked. The theme and the stored setting
    ''' therefore always follow the box state.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' Checked already holds the new state when this event runs, so True means dark mode was
        ' just requested.
        If CheckBox1.Checked = True Then
            ' The dark theme is applied and "sombre" is stored.
            Call mode(1)
        Else
            ' Unchecking restores the light colours and stores "clair".
            Call mode(0)
        End If
    End Sub

    ''' <summary>
    ''' Label13 acts as a link. If no program can open the address, Process.Start throws an
    ''' exception, and nothing in this handler catches it.
    ''' </summary>
    Private Sub Label13_Click(sender As Object, e As EventArgs) Handles Label13.Click
        ' Process.Start with an address relies on the shell to open it in the default browser. On
        ' .NET Framework, UseShellExecute defaults to true for this overload. Mono finds xdg-open
        ' for an address but does not run it, so on Unix xdg-open is started with the address.
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            ' The address is passed as the only argument to xdg-open, which hands it to the
            ' desktop's default handler.
            Process.Start("xdg-open", "https://mirefen.example")
        Else
            ' The returned Process, or Nothing, is ignored. The handler does not wait for the
            ' browser and returns at once.
            Process.Start("https://mirefen.example")
        End If
    End Sub
End Class
