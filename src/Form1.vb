''' <summary>
''' Shows a list of 197 countries with their flags and, for the selected country, its capital,
''' population, area and continent. It also opens Form2 with a category/scope pair, or opens Form3.
''' Form1_Load fills pays_infos, builds ListView1 from ImageList1's keys, preselects index 65 and
''' applies the saved colour theme. ListView1_SelectedIndexChanged links three sources: the selected
''' index picks the large image from ImageList2, and the item text is the key into pays_infos. So
''' ImageList1 keys, ImageList2 order and the dictionary keys must all line up. The theme lives in
''' My.Settings.mode, which mode writes and Form1_Load reads back, with CheckBox1 as the switch.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Keyed by the French country name, spelled exactly as the matching ImageList1 key. Each value
    ''' is a four-slot array read by position: 0 capital, 1 population, 2 area, 3 continent. Figures
    ''' are stored as display text with spaces as thousands separators, and the Vatican's area uses
    ''' a comma decimal. Nothing parses them, so sorting or arithmetic on them would need a
    ''' conversion first. The field is Public, so code outside the class can reach it.
    ''' </summary>
    Public pays_infos As New Dictionary(Of String, String()) '---> ("France", New String() {"Paris", "67 813 396", "672 051", "Europe"})  
    ''' <summary>
    ''' Runs once before the form is first shown; every later handler depends on the dictionary,
    ''' list items and theme set up here.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Dictionary.Add throws ArgumentException on a repeated key, and nothing here catches it,
        ' so every name below must be unique or loading stops. Position also matters: index 65
        ' below is taken to be France, which is the 66th entry here. ImageList1 and ImageList2 are
        ' expected to follow the same order.
        pays_infos.Add("Afghanistan", New String() {"Kaboul", "34 233 212", "652 864", "Asie"})
        pays_infos.Add("Afrique du Sud", New String() {"Pretoria", "57 725 606", "1 219 912", "Afrique"})
        pays_infos.Add("Albanie", New String() {"Tirana", "2 870 324", "28 748", "Europe"})
        pays_infos.Add("Algérie", New String() {"Alger", "43 820 839", "2 381 741", "Afrique"})
        pays_infos.Add("Allemagne", New String() {"Berlin", "83 129 285", "357 386", "Europe"})
        pays_infos.Add("Andorre", New String() {"Andorre-la-Vieille", "76 522", "468", "Europe"})
        pays_infos.Add("Angola", New String() {"Luanda", "29 131 016", "1 281 432", "Afrique"})
        pays_infos.Add("Antigua-et-Barbuda", New String() {"Saint John’s", "104 084", "277", "Amérique"})
        pays_infos.Add("Arabie Saoudite", New String() {"Riyad", "33 413 660", "2 149 690", "Asie"})
        pays_infos.Add("Argentine", New String() {"Buenos Aires", "45 376 763", "2 780 400", "Amérique"})
        pays_infos.Add("Arménie", New String() {"Erevan", "2 959 245", "29 743", "Asie"})
        pays_infos.Add("Australie", New String() {"Canberra", "25 765 131", "7 688 126", "Océanie"})
        pays_infos.Add("Autriche", New String() {"Vienne", "8 822 267", "83 879", "Europe"})
        pays_infos.Add("Azerbaïdjan", New String() {"Bakou", "10 095 894", "86 573", "Asie"})
        pays_infos.Add("Bahamas", New String() {"Nassau", "399 421", "13 962", "Amérique"})
        pays_infos.Add("Bahreïn", New String() {"Manama", "1 592 087", "778", "Asie"})
        pays_infos.Add("Bangladesh", New String() {"Dacca", "173 548 302", "147 570", "Asie"})
        pays_infos.Add("Barbade", New String() {"Bridgetown", "270 135", "431", "Amérique"})
        pays_infos.Add("Belgique", New String() {"Bruxelles", "11 431 406", "30 688", "Europe"})
        pays_infos.Add("Bélize", New String() {"Belmopan", "398 050", "22 966", "Amérique"})
        pays_infos.Add("Bénin", New String() {"Porto-Novo", "12 506 347", "114 763", "Afrique"})
        pays_infos.Add("Bhoutan", New String() {"Thimphou", "2 788 599", "38 394", "Asie"})
        pays_infos.Add("Biélorussie", New String() {"Minsk", "9 408 405", "207 605", "Europe"})
        pays_infos.Add("Birmanie", New String() {"Naypyidaw", "54 819 389", "676 578", "Asie"})
        pays_infos.Add("Bolivie", New String() {"Sucre", "11 633 371", "1 098 581", "Amérique"})
        pays_infos.Add("Bosnie-Herzégovine", New String() {"Sarajevo", "3 482 041", "51 197", "Europe"})
        pays_infos.Add("Botswana", New String() {"Gaborone", "2 325 082", "582 000", "Afrique"})
        pays_infos.Add("Brésil", New String() {"Brasilia", "212 777 038", "8 515 767", "Amérique"})
        pays_infos.Add("Brunéi", New String() {"Bandar Seri Begawan", "425 383", "5 765", "Asie"})
        pays_infos.Add("Bulgarie", New String() {"Sofia", "7 050 034", "110 879", "Europe"})
        pays_infos.Add("Burkina Faso", New String() {"Ouagadougou", "21 510 181", "272 967", "Afrique"})
        pays_infos.Add("Burundi", New String() {"Gitega", "11 759 805", "27 834", "Afrique"})
        pays_infos.Add("Cambodge", New String() {"Phnom Penh", "15 288 489", "181 035", "Asie"})
        pays_infos.Add("Cameroun", New String() {"Yaoundé", "23 799 022", "475 442", "Afrique"})
        pays_infos.Add("Canada", New String() {"Ottawa", "38 939 575", "9 984 670", "Amérique"})
        pays_infos.Add("Cap-Vert", New String() {"Praia", "544 081", "4 033", "Afrique"})
        pays_infos.Add("Chili", New String() {"Santiago", "19 828 563", "756 102", "Amérique"})
        pays_infos.Add("Chine", New String() {"Pékin", "1 411 778 724", "9 600 000", "Asie"})
        pays_infos.Add("Chypre", New String() {"Nicosie", "1 219 051", "9 251", "Europe"})
        pays_infos.Add("Colombie", New String() {"Bogota", "51 609 474", "1 141 748", "Amérique"})
        pays_infos.Add("Comores", New String() {"Moroni", "845 477", "2 236", "Afrique"})
        ' Names written as "Name, qualifier" are still plain keys. The ImageList1 key must match
        ' character for character, including commas, apostrophes and accents, or the lookup in the
        ' selection handler fails without any message.
        pays_infos.Add("Congo, République démocratique du", New String() {"Kinshasa", "95 784 841", "2 345 409", "Afrique"})
        pays_infos.Add("Congo, République du", New String() {"Brazzaville", "5 279 517", "342 000", "Afrique"})
        pays_infos.Add("Cook, Iles", New String() {"Avarua", "17 328", "236", "Océanie"})
        pays_infos.Add("Corée du Nord", New String() {"Pyongyang", "25 617 841", "120 538", "Asie"})
        pays_infos.Add("Corée du Sud", New String() {"Séoul", "51 705 905", "99 828", "Asie"})
        pays_infos.Add("Costa Rica", New String() {"San José", "5 003 402", "51 100", "Amérique"})
        pays_infos.Add("Côte d'Ivoire", New String() {"Yamoussoukro", "26 491 888", "322 463", "Afrique"})
        pays_infos.Add("Croatie", New String() {"Zagreb", "4 076 246", "56 594", "Europe"})
        pays_infos.Add("Cuba", New String() {"La Havane", "11 280 651", "109 886", "Amérique"})
        pays_infos.Add("Danemark", New String() {"Copenhague", "5 789 957", "43 094", "Europe"})
        pays_infos.Add("Djibouti", New String() {"Djibouti", "1 048 999", "23 200", "Afrique"})
        pays_infos.Add("Dominicaine, République", New String() {"Saint-Domingue", "10 266 149", "48 671", "Amérique"})
        pays_infos.Add("Dominique", New String() {"Roseau", "74 679", "751", "Amérique"})
        pays_infos.Add("Egypte", New String() {"Le Caire", "100 004 225", "1 002 450", "Afrique"})
        pays_infos.Add("Emirats arabes unis", New String() {"Abou Dabi", "9 555 590", "83 600", "Asie"})
        pays_infos.Add("Equateur", New String() {"Quito", "17 535 376", "256 369", "Amérique"})
        pays_infos.Add("Erythrée", New String() {"Asmara", "5 187 948", "117 600", "Afrique"})
        pays_infos.Add("Espagne", New String() {"Madrid", "47 329 981", "510 000", "Europe"})
        pays_infos.Add("Estonie", New String() {"Tallinn", "1 319 133", "45 339", "Europe"})
        pays_infos.Add("Eswatini", New String() {"Mbabane", "1 159 250", "17 364", "Afrique"})
        pays_infos.Add("Etats-Unis d'Amérique", New String() {"Washington", "333 102 025", "9 629 091", "Amérique"})
        pays_infos.Add("Ethiopie", New String() {"Addis-Abeba", "101 104 642", "1 104 300", "Afrique"})
        pays_infos.Add("Fidji", New String() {"Suva", "890 196", "18 272", "Océanie"})
        pays_infos.Add("Finlande", New String() {"Helsinki", "5 537 519", "338 424", "Europe"})
        pays_infos.Add("France", New String() {"Paris", "67 813 396", "672 051", "Europe"})
        pays_infos.Add("Gabon", New String() {"Libreville", "2 074 656", "267 668", "Afrique"})
        pays_infos.Add("Gambie", New String() {"Banjul", "2 207 816", "11 295", "Afrique"})
        pays_infos.Add("Géorgie", New String() {"Tbilissi", "3 716 858", "69 700", "Asie"})
        pays_infos.Add("Ghana", New String() {"Accra", "30 280 811", "238 533", "Afrique"})
        pays_infos.Add("Grèce", New String() {"Athènes", "10 709 606", "131 957", "Europe"})
        pays_infos.Add("Grenade", New String() {"Saint-Georges", "115 465", "344", "Amérique"})
        pays_infos.Add("Guatemala", New String() {"Guatemala", "18 065 725", "108 889", "Amérique"})
        pays_infos.Add("Guinée", New String() {"Conakry", "12 559 623", "245 857", "Afrique"})
        pays_infos.Add("Guinée équatoriale", New String() {"Malabo", "2 015 334", "28 051", "Afrique"})
        pays_infos.Add("Guinée-Bissau", New String() {"Bissau", "1 655 289", "36 125", "Afrique"})
        pays_infos.Add("Guyana", New String() {"Georgetown", "752 208", "214 969", "Amérique"})
        pays_infos.Add("Haïti", New String() {"Port-au-Prince", "11 946 331", "27 750", "Amérique"})
        pays_infos.Add("Honduras", New String() {"Tegucigalpa", "9 509 522", "112 492", "Amérique"})
        pays_infos.Add("Hongrie", New String() {"Budapest", "9 778 371", "93 028", "Europe"})
        pays_infos.Add("Inde", New String() {"New Delhi", "1 372 943 539", "3 287 263", "Asie"})
        pays_infos.Add("Indonésie", New String() {"Jakarta", "268 674 755", "1 910 931", "Asie"})
        pays_infos.Add("Iran", New String() {"Téhéran", "81 920 730", "1 648 195", "Asie"})
        pays_infos.Add("Iraq", New String() {"Bagdad", "38 124 182", "435 244", "Asie"})
        pays_infos.Add("Irlande", New String() {"Dublin", "4 857 198", "70 273", "Europe"})
        pays_infos.Add("Islande", New String() {"Reykjavik", "348 450", "103 000", "Europe"})
        pays_infos.Add("Israël", New String() {"Jérusalem", "9 136 100", "22 072", "Asie"})
        pays_infos.Add("Italie", New String() {"Rome", "58 983 122", "301 336", "Europe"})
        pays_infos.Add("Jamaïque", New String() {"Kingston", "2 728 864", "10 991", "Amérique"})
        pays_infos.Add("Japon", New String() {"Tokyo", "126 050 098", "377 930", "Asie"})
        pays_infos.Add("Jordanie", New String() {"Amman", "10 305 560", "89 342", "Asie"})
        pays_infos.Add("Kazakhstan", New String() {"Noursoultan", "18 897 892", "2 724 910", "Asie"})
        pays_infos.Add("Kenya", New String() {"Nairobi", "50 773 109", "580 367", "Afrique"})
        pays_infos.Add("Kirghizistan", New String() {"Bichkek", "6 636 803", "199 951", "Asie"})
        pays_infos.Add("Kiribati", New String() {"Tarawa-Sud", "114 698", "726", "Océanie"})
        pays_infos.Add("Koweït", New String() {"Koweït", "4 420 110", "17 818", "Asie"})
        pays_infos.Add("Laos", New String() {"Vientiane", "7 230 665", "236 800", "Asie"})
        pays_infos.Add("Lesotho", New String() {"Maseru", "2 183 687", "30 355", "Afrique"})
        pays_infos.Add("Lettonie", New String() {"Riga", "1 934 379", "64 559", "Europe"})
        pays_infos.Add("Liban", New String() {"Beyrouth", "6 629 166", "10 452", "Asie"})
        pays_infos.Add("Libéria", New String() {"Monrovia", "5 310 548", "111 369", "Afrique"})
        pays_infos.Add("Libye", New String() {"Tripoli", "6 549 402", "1 759 540", "Afrique"})
        pays_infos.Add("Liechtenstein", New String() {"Vaduz", "38 114", "160", "Europe"})
        pays_infos.Add("Lituanie", New String() {"Vilnius", "2 795 674", "65 300", "Europe"})
        pays_infos.Add("Luxembourg", New String() {"Luxembourg", "634 730", "2 586", "Europe"})
        pays_infos.Add("Macédoine du Nord", New String() {"Skopje", "2 076 129", "25 713", "Europe"})
        pays_infos.Add("Madagascar", New String() {"Antananarivo", "27 249 564", "587 041", "Afrique"})
        pays_infos.Add("Malaisie", New String() {"Kuala Lumpur", "32 549 402", "330 803", "Asie"})
        pays_infos.Add("Malawi", New String() {"Lilongwe", "18 073 097", "118 484", "Afrique"})
        pays_infos.Add("Maldives", New String() {"Malé", "557 426", "300", "Asie"})
        pays_infos.Add("Mali", New String() {"Bamako", "20 933 072", "1 240 192", "Afrique"})
        pays_infos.Add("Malte", New String() {"La Valette", "446 555", "316", "Europe"})
        pays_infos.Add("Maroc", New String() {"Rabat", "35 481 848", "446 550", "Afrique"})
        pays_infos.Add("Marshall, Iles", New String() {"Majuro", "55 663", "181", "Océanie"})
        pays_infos.Add("Maurice", New String() {"Port-Louis", "1 266 030", "2 040", "Afrique"})
        pays_infos.Add("Mauritanie", New String() {"Nouakchott", "3 984 110", "1 025 520", "Afrique"})
        pays_infos.Add("Mexique", New String() {"Mexico", "129 100 565", "1 964 375", "Amérique"})
        pays_infos.Add("Micronésie", New String() {"Palikir", "103 196", "702", "Océanie"})
        pays_infos.Add("Moldavie", New String() {"Chișinău", "2 640 438", "33 846", "Europe"})
        pays_infos.Add("Monaco", New String() {"Monaco", "38 100", "2", "Europe"})
        pays_infos.Add("Mongolie", New String() {"Oulan-Bator", "3 229 638", "1 564 100", "Asie"})
        pays_infos.Add("Monténégro", New String() {"Podgorica", "622 359", "13 812", "Europe"})
        pays_infos.Add("Mozambique", New String() {"Maputo", "30 405 881", "801 590", "Afrique"})
        pays_infos.Add("Namibie", New String() {"Windhoek", "2 352 592", "824 268", "Afrique"})
        pays_infos.Add("Nauru", New String() {"Yaren", "12 696", "21", "Océanie"})
        pays_infos.Add("Népal", New String() {"Katmandou", "29 704 501", "147 181", "Asie"})
        pays_infos.Add("Nicaragua", New String() {"Managua", "6 460 229", "130 373", "Amérique"})
        pays_infos.Add("Niger", New String() {"Niamey", "24 118 328", "1 267 000", "Afrique"})
        pays_infos.Add("Nigéria", New String() {"Abuja", "212 871 345", "923 768", "Afrique"})
        pays_infos.Add("Niue", New String() {"Alofi", "2 545", "260", "Océanie"})
        pays_infos.Add("Norvège", New String() {"Oslo", "5 367 580", "323 782", "Europe"})
        pays_infos.Add("Nouvelle-Zélande", New String() {"Wellington", "4 913 171", "270 467", "Océanie"})
        pays_infos.Add("Oman", New String() {"Mascate", "4 669 948", "309 500", "Asie"})
        pays_infos.Add("Ouganda", New String() {"Kampala", "39 612 378", "241 550", "Afrique"})
        pays_infos.Add("Ouzbékistan", New String() {"Tachkent", "32 653 885", "447 400", "Asie"})
        pays_infos.Add("Pakistan", New String() {"Islamabad", "212 761 108", "796 095", "Asie"})
        pays_infos.Add("Palaos", New String() {"Ngerulmud", "17 820", "459", "Océanie"})
        pays_infos.Add("Palestine", New String() {"Ramallah", "5 091 819", "6 020", "Asie"})
        pays_infos.Add("Panama", New String() {"Panama", "4 160 016", "75 417", "Amérique"})
        pays_infos.Add("Papouasie-Nouvelle-Guinée", New String() {"Port Moresby", "9 008 718", "462 840", "Océanie"})
        pays_infos.Add("Paraguay", New String() {"Asuncion", "7 054 473", "406 752", "Amérique"})
        pays_infos.Add("Pays-Bas", New String() {"Amsterdam", "17 483 925", "37 354", "Europe"})
        pays_infos.Add("Pérou", New String() {"Lima", "33 035 304", "1 285 216", "Amérique"})
        pays_infos.Add("Philippines", New String() {"Manille", "110 198 654", "300 000", "Asie"})
        pays_infos.Add("Pologne", New String() {"Varsovie", "38 386 158", "312 685", "Europe"})
        pays_infos.Add("Portugal", New String() {"Lisbonne", "10 291 027", "92 090", "Europe"})
        pays_infos.Add("Qatar", New String() {"Doha", "2 743 932", "11 586", "Asie"})
        pays_infos.Add("République centrafricaine", New String() {"Bangui", "5 745 135", "622 984", "Afrique"})
        pays_infos.Add("Roumanie", New String() {"Bucarest", "19 524 125", "238 391", "Europe"})
        pays_infos.Add("Royaume-Uni", New String() {"Londres", "67 081 234", "242 900", "Europe"})
        pays_infos.Add("Russie", New String() {"Moscou", "146 238 185", "17 234 033", "Europe"})
        pays_infos.Add("Rwanda", New String() {"Kigali", "12 089 721", "26 338", "Afrique"})
        pays_infos.Add("Sainte-Lucie", New String() {"Castries", "178 696", "539", "Amérique"})
        pays_infos.Add("Saint-Kitts-et-Nevis", New String() {"Basseterre", "56 345", "261", "Amérique"})
        pays_infos.Add("Saint-Marin", New String() {"Saint-Marin", "33 419", "61", "Europe"})
        pays_infos.Add("Saint-Vincent-et-les-Grenadines", New String() {"Kingstown", "110 784", "389", "Amérique"})
        pays_infos.Add("Salomon, Iles", New String() {"Honiara", "667 044", "28 896", "Océanie"})
        pays_infos.Add("Salvador", New String() {"San Salvador", "6 641 842", "21 041", "Amérique"})
        pays_infos.Add("Samoa", New String() {"Apia", "199 243", "2 842", "Océanie"})
        pays_infos.Add("Sao Tomé-et-Principe", New String() {"São Tomé", "201 770", "964", "Afrique"})
        pays_infos.Add("Sénégal", New String() {"Dakar", "17 215 428", "196 722", "Afrique"})
        pays_infos.Add("Serbie", New String() {"Belgrade", "7 001 444", "88 361", "Europe"})
        pays_infos.Add("Seychelles", New String() {"Victoria", "97 023", "452", "Afrique"})
        pays_infos.Add("Sierra Leone", New String() {"Freetown", "8 567 493", "71 740", "Afrique"})
        pays_infos.Add("Singapour", New String() {"Singapour", "5 638 679", "710", "Asie"})
        pays_infos.Add("Slovaquie", New String() {"Bratislava", "5 450 421", "49 037", "Europe"})
        pays_infos.Add("Slovénie", New String() {"Ljubljana", "2 084 301", "20 273", "Europe"})
        pays_infos.Add("Somalie", New String() {"Mogadiscio", "13 611 470", "637 657", "Afrique"})
        pays_infos.Add("Soudan du Sud", New String() {"Djouba", "12 864 588", "644 329", "Afrique"})
        pays_infos.Add("Soudan", New String() {"Khartoum", "44 318 058", "1 861 484", "Afrique"})
        pays_infos.Add("Sri Lanka", New String() {"Sri Jayawardenapura", "21 803 725", "65 610", "Asie"})
        pays_infos.Add("Suède", New String() {"Stockholm", "10 402 070", "450 295", "Europe"})
        pays_infos.Add("Suisse", New String() {"Berne", "8 632 703", "41 277", "Europe"})
        pays_infos.Add("Suriname", New String() {"Paramaribo", "598 190", "163 820", "Amérique"})
        pays_infos.Add("Syrie", New String() {"Damas", "25 297 296", "185 180", "Asie"})
        pays_infos.Add("Tadjikistan", New String() {"Douchanbé", "9 326 275", "143 100", "Asie"})
        pays_infos.Add("Tanzanie, République unie de", New String() {"Dodoma", "59 441 988", "945 087", "Afrique"})
        pays_infos.Add("Tchad", New String() {"N’Djaména", "16 818 391", "1 284 000", "Afrique"})
        pays_infos.Add("Tchèque, République", New String() {"Prague", "10 681 161", "78 865", "Europe"})
        pays_infos.Add("Thaïlande", New String() {"Bangkok", "68 863 629", "513 120", "Asie"})
        pays_infos.Add("Timor-Leste", New String() {"Dili", "1 261 407", "14 874", "Asie"})
        pays_infos.Add("Togo", New String() {"Lomé", "8 067 378", "56 785", "Afrique"})
        pays_infos.Add("Tonga", New String() {"Nukuʻalofa", "98 659", "747", "Océanie"})
        pays_infos.Add("Trinité-et-Tobago", New String() {"Port-d’Espagne", "1 359 193", "5 130", "Amérique"})
        pays_infos.Add("Tunisie", New String() {"Tunis", "11 582 075", "163 610", "Afrique"})
        pays_infos.Add("Turkménistan", New String() {"Achgabat", "8 481 200", "488 100", "Asie"})
        pays_infos.Add("Turquie", New String() {"Ankara", "82 003 882", "783 562", "Asie"})
        pays_infos.Add("Tuvalu", New String() {"Funafuti", "9 605", "26", "Océanie"})
        pays_infos.Add("Ukraine", New String() {"Kiev", "41 167 336", "467 762", "Europe"})
        pays_infos.Add("Uruguay", New String() {"Montevideo", "3 530 912", "176 215", "Amérique"})
        pays_infos.Add("Vanuatu", New String() {"Port-Vila", "285 359", "12 189", "Océanie"})
        ' The Vatican's area is the text "0,44", not a number, so it is displayed exactly as
        ' written.
        pays_infos.Add("Vatican", New String() {"Vatican", "804", "0,44", "Europe"})
        pays_infos.Add("Venezuela", New String() {"Caracas", "31 828 110", "912 050", "Amérique"})
        pays_infos.Add("Viêt Nam", New String() {"Hanoï", "97 709 844", "331 212", "Asie"})
        pays_infos.Add("Yémen", New String() {"Sanaa", "34 232 322", "527 968", "Asie"})
        pays_infos.Add("Zambie", New String() {"Lusaka", "18 411 253", "752 612", "Afrique"})
        pays_infos.Add("Zimbabwe", New String() {"Harare", "14 025 965", "390 757", "Afrique"})
        ' Adds 197 items, indices 0 through 196, matching the number of dictionary entries.
        ' ImageList1 must hold at least 197 images, or Keys(i) throws ArgumentOutOfRangeException
        ' here, outside any Try. Each item's text is the image key and its image index is i, so
        ' the small icon and the name come from the same ImageList1 slot.
        For i As Integer = 0 To 196 Step 1
            ListView1.Items.Add(ImageList1.Images.Keys(i), i) '---> affiche le nom du pays et l'image associée'
        Next

        '---------------set a default value: France------------------'
        ListView1.Items(65).Selected = True
        ' Sets the large image for index 65 directly, matching the item preselected just above.
        ' The four data labels are written only in ListView1_SelectedIndexChanged.
        PictureBox1.Image = ImageList2.Images(65)
        ' Hides the column header row; this only has a visible effect when the list is in Details
        ' view.
        ListView1.HeaderStyle = ColumnHeaderStyle.None
        '------------------------------------------------------------'


        If My.Settings.mode = "sombre" Then
            ' The comparison is an exact string match, so only the value "sombre" written by
            ' mode(1) selects the dark theme here. mode(1) colours the controls and writes
            ' "sombre" back to the setting.
            mode(1)
            ' Setting Checked in code raises CheckBox1_CheckedChanged, which calls mode(1) a
            ' second time. The repeat is harmless because mode only assigns fixed values.
            CheckBox1.Checked = True
        Else
            ' Any other stored value, including an empty one, falls through to the light theme,
            ' and mode(0) then writes "clair" to the setting. CheckBox1 is not touched here, so it
            ' must start unchecked for the box and the theme to agree.
            mode(0)
        End If
    End Sub
    ''' <summary>
    ''' ListView raises this event on every selection change, including when a selection is cleared.
    ''' Moving from one country to another normally fires it twice: once with nothing selected, then
    ''' once with the new item.
    ''' </summary>
    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView1.SelectedIndexChanged
        ' With nothing selected, SelectedIndices(0) throws ArgumentOutOfRangeException and the
        ' empty Catch swallows it, so the picture and labels keep the previous country's values. A
        ' name missing from pays_infos throws KeyNotFoundException after Label4 is set, and that
        ' is swallowed too. In that case the picture and name change while the other four labels
        ' keep their earlier text.
        Try
            ' The picture is chosen by index, not by name, so ImageList2 must be in the same order
            ' as ImageList1. For example, selecting item 65 shows ImageList2 image 65, the same
            ' image Form1_Load sets at startup.
            PictureBox1.Image = ImageList2.Images.Item(ListView1.SelectedIndices(0))
            ' The item text is the ImageList1 key.
            Label4.Text = ListView1.SelectedItems.Item(0).Text '--->nom du pays
            ' Each line repeats the lookup by item text and reads one slot of the four-element
            ' array; slot 0 is the capital.
            Label2.Text = pays_infos.Item(ListView1.SelectedItems.Item(0).Text)(0) '--->capitale (dictionnary)
            ' Slot 1 is shown as stored, with " habitants" appended; for France the label reads
            ' "67 813 396 habitants".
            Label6.Text = pays_infos.Item(ListView1.SelectedItems.Item(0).Text)(1) & " habitants" '--->population (dict)
            ' Slot 2 gets " km²" appended; France shows "672 051 km²" and the Vatican "0,44 km²",
            ' since the text is never converted.
            Label8.Text = pays_infos.Item(ListView1.SelectedItems.Item(0).Text)(2) & " km²" '--->superficie (dict)
            ' Slot 3 uses the same continent spellings that the buttons below pass to Form2:
            ' Afrique, Amérique, Asie, Europe and Océanie.
            Label10.Text = pays_infos.Item(ListView1.SelectedItems.Item(0).Text)(3) '--->continent (dict)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The eighteen Form2 buttons form a grid of three categories ("capitales", "pays", "drapeaux")
    ''' by six scopes ("tous" or one of the five continents). Each button builds a two-element array
    ''' with the category at index 0 and the scope at index 1. Buttons 1 to 3 use the "tous" scope.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim args() As String = {"capitales", "tous"}
        ' A new Form2 is created on every click. ShowDialog opens it modally and blocks this
        ' handler, and input to Form1, until it closes.
        Dim frm As New Form2(args)
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same pattern as Button1, with the "pays" category.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim args() As String = {"pays", "tous"}
        Dim frm As New Form2(args)
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same pattern as Button1, with the "drapeaux" category.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim args() As String = {"drapeaux", "tous"}
        Dim frm As New Form2(args)
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Per-continent buttons are numbered in reverse: within each category the highest number is
    ''' Afrique and the lowest is Océanie. For "capitales" that runs Button13, Button12, Button11,
    ''' Button10, Button9.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        ' The scope string is spelled exactly as slot 3 of pays_infos, accents and capital letters
        ' included.
        Dim args() As String = {"capitales", "Afrique"}
        Dim frm As New Form2(args)
        frm.ShowDialog()
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        ' The accented "Amérique" must keep its accent to stay identical to the continent text
        ' stored in the dictionary.
        Dim args() As String = {"capitales", "Amérique"}
        Dim frm As New Form2(args)
        frm.ShowDialog()
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Dim args() As String = {"capitales", "Asie"}
        Dim frm As New Form2(args)
        frm.ShowDialog()
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Dim args() As String = {"capitales", "Europe"}
        Dim frm As New Form2(args)
        frm.ShowDialog()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ' The highest-numbered "capitales" continent button is Button13 (Afrique); Button9, the
        ' lowest, is Océanie.
        Dim args() As String = {"capitales", "Océanie"}
        Dim frm As New Form2(args)
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' The "pays" category per continent runs from Button8 (Afrique) down to Button4 (Océanie).
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Dim args() As String = {"pays", "Afrique"}
        Dim frm As New Form2(args)
        frm.ShowDialog()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim args() As String = {"pays", "Amérique"}
        Dim frm As New Form2(args)
        frm.ShowDialog()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Dim args() As String = {"pays", "Asie"}
        Dim frm As New Form2(args)
        frm.ShowDialog()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim args() As String = {"pays", "Europe"}
        Dim frm As New Form2(args)
        frm.ShowDialog()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Button4 is Océanie, the last of the "pays" continent buttons.
        Dim args() As String = {"pays", "Océanie"}
        Dim frm As New Form2(args)
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' The "drapeaux" category per continent runs from Button18 (Afrique) down to Button14
    ''' (Océanie).
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        Dim args() As String = {"drapeaux", "Afrique"}
        Dim frm As New Form2(args)
        frm.ShowDialog()
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        Dim args() As String = {"drapeaux", "Amérique"}
        Dim frm As New Form2(args)
        frm.ShowDialog()
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        Dim args() As String = {"drapeaux", "Asie"}
        Dim frm As New Form2(args)
        frm.ShowDialog()
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Dim args() As String = {"drapeaux", "Europe"}
        Dim frm As New Form2(args)
        frm.ShowDialog()
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        ' Button14 is Océanie, the last of the "drapeaux" continent buttons and the last Form2
        ' button.
        Dim args() As String = {"drapeaux", "Océanie"}
        Dim frm As New Form2(args)
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Unlike the Form2 buttons, this uses the Visual Basic default instance of Form3 and Show,
    ''' which is modeless. Clicking again while it is open shows the same window instead of a new
    ''' one, and Form1 stays usable meanwhile.
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        Form3.Show()
    End Sub

    ''' <summary>
    ''' Applies one of two fixed colour schemes, 0 light and 1 dark, to the form, CheckBox1, Button1
    ''' to Button19, four group boxes and ListView1. It then records the choice in My.Settings.mode
    ''' as "clair" or "sombre". Any other argument changes nothing, not even the setting. Each
    ''' branch assigns absolute values instead of toggling, so calling it twice with the same
    ''' argument gives the same result, which is what happens when Form1_Load sets CheckBox1.
    ''' </summary>
    Sub mode(e As Integer)
        If e = 0 Then

            ' DefaultBackColor is the standard control colour taken from the system, not a fixed
            ' RGB value, so the light background follows the Windows colour scheme.
            Me.BackColor = DefaultBackColor

            ' The checkbox label needs its own colour because the dark branch turns it white.
            CheckBox1.ForeColor=Color.Black

            ' All nineteen buttons get black text on Gainsboro here. A button added to the form
            ' needs a block in both branches, or it keeps its designer colours in one of the two
            ' themes.
            With Button1
                .ForeColor=Color.Black
                .BackColor=Color.Gainsboro
            End With

            With Button2
                .ForeColor = Color.Black '--> choisir la couleur
                .BackColor=Color.Gainsboro
            End With

            With Button3
                .ForeColor = Color.Black '--> choisir la couleur
                .BackColor=Color.Gainsboro
            End With

            With Button4
                .ForeColor = Color.Black '--> choisir la couleur
                .BackColor=Color.Gainsboro
            End With

            With Button5
                .ForeColor = Color.Black '--> choisir la couleur
                .BackColor=Color.Gainsboro
            End With

            With Button6
                .ForeColor = Color.Black '--> choisir la couleur
                .BackColor=Color.Gainsboro
            End With

            With Button7
                .ForeColor = Color.Black '--> choisir la couleur
                .BackColor=Color.Gainsboro
            End With

            With Button8
                .ForeColor = Color.Black '--> choisir la couleur
                .BackColor=Color.Gainsboro
            End With

            With Button9
                .ForeColor = Color.Black '--> choisir la couleur
                .BackColor=Color.Gainsboro
            End With

            With Button10
                .ForeColor = Color.Black '--> choisir la couleur
                .BackColor=Color.Gainsboro
            End With

            With Button11
                .ForeColor = Color.Black '--> choisir la couleur
                .BackColor=Color.Gainsboro
            End With

            With Button12
                .ForeColor = Color.Black '--> choisir la couleur
                .BackColor=Color.Gainsboro
            End With

            With Button13
                .ForeColor = Color.Black '--> choisir la couleur
                .BackColor=Color.Gainsboro
            End With

            With Button14
                .ForeColor = Color.Black '--> choisir la couleur
                .BackColor=Color.Gainsboro
            End With

            With Button15
                .ForeColor = Color.Black '--> choisir la couleur
                .BackColor=Color.Gainsboro
            End With

            With Button16
                .ForeColor = Color.Black '--> choisir la couleur
                .BackColor=Color.Gainsboro
            End With

            With Button17
                .ForeColor = Color.Black '--> choisir la couleur
                .BackColor=Color.Gainsboro
            End With

            With Button18
                .ForeColor = Color.Black '--> choisir la couleur
                .BackColor=Color.Gainsboro
            End With

            With Button19
                .ForeColor = Color.Black '--> choisir la couleur
                .BackColor=Color.Gainsboro
            End With

            ' A group box's ForeColor colours its caption and is also inherited by child controls
            ' that have not set their own ForeColor.
            GroupBox1.ForeColor=Color.Black

            GroupBox2.ForeColor=Color.Black

            GroupBox3.ForeColor=Color.Black

            GroupBox5.ForeColor=Color.Black

            ' White group boxes on the grey default form background give the panels a lighter fill
            ' than the window around them.
            GroupBox1.BackColor=Color.White

            GroupBox2.BackColor=Color.White

            GroupBox3.BackColor=Color.White

            GroupBox5.BackColor=Color.White

            ' The list's background and text colours are set explicitly in both themes.
            ListView1.BackColor=Color.White
            ListView1.ForeColor=Color.Black

            ' Form1_Load only tests for "sombre", so in practice this value just has to differ
            ' from it.
            My.Settings.mode = "clair"

        ElseIf e = 1 Then

            ' Dark background for the form, RGB 44,46,51. Group boxes and the list use 44,46,49,
            ' two units less blue, and buttons the darker 33,33,33, so buttons stand out slightly
            ' from the panels.
            Me.BackColor = Color.FromArgb(44, 46, 51)

            ' White text keeps the checkbox label readable on the dark background.
            CheckBox1.ForeColor=Color.White

            ' The same nineteen buttons as the light branch, in the same order, now white on
            ' 33,33,33.
            With Button1
                .ForeColor=Color.White
                .BackColor = Color.FromArgb(33, 33, 33)
            End With

            With Button2
                .ForeColor = Color.White '--> choisir la couleur
                .BackColor = Color.FromArgb(33, 33, 33)
            End With

            With Button3
                .ForeColor = Color.White '--> choisir la couleur
                .BackColor = Color.FromArgb(33, 33, 33)
            End With

            With Button4
                .ForeColor = Color.White '--> choisir la couleur
                .BackColor = Color.FromArgb(33, 33, 33)
            End With

            With Button5
                .ForeColor = Color.White '--> choisir la couleur
                .BackColor = Color.FromArgb(33, 33, 33)
            End With

            With Button6
                .ForeColor = Color.White '--> choisir la couleur
                .BackColor = Color.FromArgb(33, 33, 33)
            End With

            With Button7
                .ForeColor = Color.White '--> choisir la couleur
                .BackColor = Color.FromArgb(33, 33, 33)
            End With

            With Button8
                .ForeColor = Color.White '--> choisir la couleur
                .BackColor = Color.FromArgb(33, 33, 33)
            End With

            With Button9
                .ForeColor = Color.White '--> choisir la couleur
                .BackColor = Color.FromArgb(33, 33, 33)
            End With

            With Button10
                .ForeColor = Color.White '--> choisir la couleur
                .BackColor = Color.FromArgb(33, 33, 33)
            End With

            With Button11
                .ForeColor = Color.White '--> choisir la couleur
                .BackColor = Color.FromArgb(33, 33, 33)
            End With

            With Button12
                .ForeColor = Color.White '--> choisir la couleur
                .BackColor = Color.FromArgb(33, 33, 33)
            End With

            With Button13
                .ForeColor = Color.White '--> choisir la couleur
                .BackColor = Color.FromArgb(33, 33, 33)
            End With

            With Button14
                .ForeColor = Color.White '--> choisir la couleur
                .BackColor = Color.FromArgb(33, 33, 33)
            End With

            With Button15
                .ForeColor = Color.White '--> choisir la couleur
                .BackColor = Color.FromArgb(33, 33, 33)
            End With

            With Button16
                .ForeColor = Color.White '--> choisir la couleur
                .BackColor = Color.FromArgb(33, 33, 33)
            End With

            With Button17
                .ForeColor = Color.White '--> choisir la couleur
                .BackColor = Color.FromArgb(33, 33, 33)
            End With

            With Button18
                .ForeColor = Color.White '--> choisir la couleur
                .BackColor = Color.FromArgb(33, 33, 33)
            End With

            With Button19
                .ForeColor = Color.White '--> choisir la couleur
                .BackColor = Color.FromArgb(33, 33, 33)
            End With

            ' White captions; as an inherited ForeColor this also reaches child controls that have
            ' no colour of their own.
            GroupBox1.ForeColor=Color.White

            GroupBox2.ForeColor=Color.White

            GroupBox3.ForeColor=Color.White

            GroupBox5.ForeColor=Color.White

            ' The panel fill 44,46,49 is almost identical to the form's 44,46,51, so the group
            ' boxes barely stand out from the form.
            GroupBox1.BackColor = Color.FromArgb(44, 46, 49)

            GroupBox2.BackColor = Color.FromArgb(44, 46, 49)

            GroupBox3.BackColor = Color.FromArgb(44, 46, 49)

            GroupBox5.BackColor = Color.FromArgb(44, 46, 49)

            ' The list gets the same fill as the group boxes.
            ListView1.BackColor = Color.FromArgb(44, 46, 49)

            ListView1.ForeColor = Color.White

            ' Form1_Load tests for this exact string on the next start. Changing it here without
            ' changing that comparison would stop the dark choice from being restored.
            My.Settings.mode = "sombre"

        End If
    End Sub

    ''' <summary>
    ''' Fires for user clicks and also when Form1_Load sets Checked in code. Checked maps to mode(1)
    ''' and unchecked to mode(0), so this box is the runtime switch for the theme and its saved
    ''' setting.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
                mode(1)
            Else
                mode(0)
            End If
    End Sub

    ''' <summary>
    ''' Clicking the label passes a web address to Process.Start, which hands it to the shell to
    ''' open in the default browser.
    ''' </summary>
    Private Sub Label13_Click(sender As Object, e As EventArgs) Handles Label13.Click
        Process.Start("https://mirefen.github.io")
    End Sub
End Class
