<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Left
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(0, 0)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(235, 511)
        Me.ListView1.SmallImageList = Me.ImageList1
        Me.ListView1.TabIndex = 2
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = ""
        Me.ColumnHeader1.Width = 214
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Afghanistan")
        Me.ImageList1.Images.SetKeyName(1, "Afrique du Sud")
        Me.ImageList1.Images.SetKeyName(2, "Albanie")
        Me.ImageList1.Images.SetKeyName(3, "Algérie")
        Me.ImageList1.Images.SetKeyName(4, "Allemagne")
        Me.ImageList1.Images.SetKeyName(5, "Andorre")
        Me.ImageList1.Images.SetKeyName(6, "Angola")
        Me.ImageList1.Images.SetKeyName(7, "Antigua-et-Barbuda")
        Me.ImageList1.Images.SetKeyName(8, "Arabie Saoudite")
        Me.ImageList1.Images.SetKeyName(9, "Argentine")
        Me.ImageList1.Images.SetKeyName(10, "Arménie")
        Me.ImageList1.Images.SetKeyName(11, "Australie")
        Me.ImageList1.Images.SetKeyName(12, "Autriche")
        Me.ImageList1.Images.SetKeyName(13, "Azerbaïdjan")
        Me.ImageList1.Images.SetKeyName(14, "Bahamas")
        Me.ImageList1.Images.SetKeyName(15, "Bahreïn")
        Me.ImageList1.Images.SetKeyName(16, "Bangladesh")
        Me.ImageList1.Images.SetKeyName(17, "Barbade")
        Me.ImageList1.Images.SetKeyName(18, "Belgique")
        Me.ImageList1.Images.SetKeyName(19, "Bélize")
        Me.ImageList1.Images.SetKeyName(20, "Bénin")
        Me.ImageList1.Images.SetKeyName(21, "Bhoutan")
        Me.ImageList1.Images.SetKeyName(22, "Biélorussie")
        Me.ImageList1.Images.SetKeyName(23, "Birmanie")
        Me.ImageList1.Images.SetKeyName(24, "Bolivie")
        Me.ImageList1.Images.SetKeyName(25, "Bosnie-Herzégovine")
        Me.ImageList1.Images.SetKeyName(26, "Botswana")
        Me.ImageList1.Images.SetKeyName(27, "Brésil")
        Me.ImageList1.Images.SetKeyName(28, "Brunéi")
        Me.ImageList1.Images.SetKeyName(29, "Bulgarie")
        Me.ImageList1.Images.SetKeyName(30, "Burkina Faso")
        Me.ImageList1.Images.SetKeyName(31, "Burundi")
        Me.ImageList1.Images.SetKeyName(32, "Cambodge")
        Me.ImageList1.Images.SetKeyName(33, "Cameroun")
        Me.ImageList1.Images.SetKeyName(34, "Canada")
        Me.ImageList1.Images.SetKeyName(35, "Cap-Vert")
        Me.ImageList1.Images.SetKeyName(36, "Chili")
        Me.ImageList1.Images.SetKeyName(37, "Chine")
        Me.ImageList1.Images.SetKeyName(38, "Chypre")
        Me.ImageList1.Images.SetKeyName(39, "Colombie")
        Me.ImageList1.Images.SetKeyName(40, "Comores")
        Me.ImageList1.Images.SetKeyName(41, "Congo, République démocratique du")
        Me.ImageList1.Images.SetKeyName(42, "Congo, République du")
        Me.ImageList1.Images.SetKeyName(43, "Cook, Iles")
        Me.ImageList1.Images.SetKeyName(44, "Corée du Nord")
        Me.ImageList1.Images.SetKeyName(45, "Corée du Sud")
        Me.ImageList1.Images.SetKeyName(46, "Costa Rica")
        Me.ImageList1.Images.SetKeyName(47, "Côte d'Ivoire")
        Me.ImageList1.Images.SetKeyName(48, "Croatie")
        Me.ImageList1.Images.SetKeyName(49, "Cuba")
        Me.ImageList1.Images.SetKeyName(50, "Danemark")
        Me.ImageList1.Images.SetKeyName(51, "Djibouti")
        Me.ImageList1.Images.SetKeyName(52, "Dominicaine, République")
        Me.ImageList1.Images.SetKeyName(53, "Dominique")
        Me.ImageList1.Images.SetKeyName(54, "Egypte")
        Me.ImageList1.Images.SetKeyName(55, "Emirats arabes unis")
        Me.ImageList1.Images.SetKeyName(56, "Equateur")
        Me.ImageList1.Images.SetKeyName(57, "Erythrée")
        Me.ImageList1.Images.SetKeyName(58, "Espagne")
        Me.ImageList1.Images.SetKeyName(59, "Estonie")
        Me.ImageList1.Images.SetKeyName(60, "Eswatini")
        Me.ImageList1.Images.SetKeyName(61, "Etats-Unis d'Amérique")
        Me.ImageList1.Images.SetKeyName(62, "Ethiopie")
        Me.ImageList1.Images.SetKeyName(63, "Fidji")
        Me.ImageList1.Images.SetKeyName(64, "Finlande")
        Me.ImageList1.Images.SetKeyName(65, "France")
        Me.ImageList1.Images.SetKeyName(66, "Gabon")
        Me.ImageList1.Images.SetKeyName(67, "Gambie")
        Me.ImageList1.Images.SetKeyName(68, "Géorgie")
        Me.ImageList1.Images.SetKeyName(69, "Ghana")
        Me.ImageList1.Images.SetKeyName(70, "Grèce")
        Me.ImageList1.Images.SetKeyName(71, "Grenade")
        Me.ImageList1.Images.SetKeyName(72, "Guatemala")
        Me.ImageList1.Images.SetKeyName(73, "Guinée équatoriale")
        Me.ImageList1.Images.SetKeyName(74, "Guinée")
        Me.ImageList1.Images.SetKeyName(75, "Guinée-Bissau")
        Me.ImageList1.Images.SetKeyName(76, "Guyana")
        Me.ImageList1.Images.SetKeyName(77, "Haïti")
        Me.ImageList1.Images.SetKeyName(78, "Honduras")
        Me.ImageList1.Images.SetKeyName(79, "Hongrie")
        Me.ImageList1.Images.SetKeyName(80, "Inde")
        Me.ImageList1.Images.SetKeyName(81, "Indonésie")
        Me.ImageList1.Images.SetKeyName(82, "Iran")
        Me.ImageList1.Images.SetKeyName(83, "Iraq")
        Me.ImageList1.Images.SetKeyName(84, "Irlande")
        Me.ImageList1.Images.SetKeyName(85, "Islande")
        Me.ImageList1.Images.SetKeyName(86, "Israël")
        Me.ImageList1.Images.SetKeyName(87, "Italie")
        Me.ImageList1.Images.SetKeyName(88, "Jamaïque")
        Me.ImageList1.Images.SetKeyName(89, "Japon")
        Me.ImageList1.Images.SetKeyName(90, "Jordanie")
        Me.ImageList1.Images.SetKeyName(91, "Kazakhstan")
        Me.ImageList1.Images.SetKeyName(92, "Kenya")
        Me.ImageList1.Images.SetKeyName(93, "Kirghizistan")
        Me.ImageList1.Images.SetKeyName(94, "Kiribati")
        Me.ImageList1.Images.SetKeyName(95, "Koweït")
        Me.ImageList1.Images.SetKeyName(96, "Laos")
        Me.ImageList1.Images.SetKeyName(97, "Lesotho")
        Me.ImageList1.Images.SetKeyName(98, "Lettonie")
        Me.ImageList1.Images.SetKeyName(99, "Liban")
        Me.ImageList1.Images.SetKeyName(100, "Libéria")
        Me.ImageList1.Images.SetKeyName(101, "Libye")
        Me.ImageList1.Images.SetKeyName(102, "Liechtenstein")
        Me.ImageList1.Images.SetKeyName(103, "Lituanie")
        Me.ImageList1.Images.SetKeyName(104, "Luxembourg")
        Me.ImageList1.Images.SetKeyName(105, "Macédoine du Nord")
        Me.ImageList1.Images.SetKeyName(106, "Madagascar")
        Me.ImageList1.Images.SetKeyName(107, "Malaisie")
        Me.ImageList1.Images.SetKeyName(108, "Malawi")
        Me.ImageList1.Images.SetKeyName(109, "Maldives")
        Me.ImageList1.Images.SetKeyName(110, "Mali")
        Me.ImageList1.Images.SetKeyName(111, "Malte")
        Me.ImageList1.Images.SetKeyName(112, "Maroc")
        Me.ImageList1.Images.SetKeyName(113, "Marshall, Iles")
        Me.ImageList1.Images.SetKeyName(114, "Maurice")
        Me.ImageList1.Images.SetKeyName(115, "Mauritanie")
        Me.ImageList1.Images.SetKeyName(116, "Mexique")
        Me.ImageList1.Images.SetKeyName(117, "Micronésie")
        Me.ImageList1.Images.SetKeyName(118, "Moldavie")
        Me.ImageList1.Images.SetKeyName(119, "Monaco")
        Me.ImageList1.Images.SetKeyName(120, "Mongolie")
        Me.ImageList1.Images.SetKeyName(121, "Monténégro")
        Me.ImageList1.Images.SetKeyName(122, "Mozambique")
        Me.ImageList1.Images.SetKeyName(123, "Namibie")
        Me.ImageList1.Images.SetKeyName(124, "Nauru")
        Me.ImageList1.Images.SetKeyName(125, "Népal")
        Me.ImageList1.Images.SetKeyName(126, "Nicaragua")
        Me.ImageList1.Images.SetKeyName(127, "Niger")
        Me.ImageList1.Images.SetKeyName(128, "Nigéria")
        Me.ImageList1.Images.SetKeyName(129, "Niue")
        Me.ImageList1.Images.SetKeyName(130, "Norvège")
        Me.ImageList1.Images.SetKeyName(131, "Nouvelle-Zélande")
        Me.ImageList1.Images.SetKeyName(132, "Oman")
        Me.ImageList1.Images.SetKeyName(133, "Ouganda")
        Me.ImageList1.Images.SetKeyName(134, "Ouzbékistan")
        Me.ImageList1.Images.SetKeyName(135, "Pakistan")
        Me.ImageList1.Images.SetKeyName(136, "Palaos")
        Me.ImageList1.Images.SetKeyName(137, "Palestine")
        Me.ImageList1.Images.SetKeyName(138, "Panama")
        Me.ImageList1.Images.SetKeyName(139, "Papouasie-Nouvelle-Guinée")
        Me.ImageList1.Images.SetKeyName(140, "Paraguay")
        Me.ImageList1.Images.SetKeyName(141, "Pays-Bas")
        Me.ImageList1.Images.SetKeyName(142, "Pérou")
        Me.ImageList1.Images.SetKeyName(143, "Philippines")
        Me.ImageList1.Images.SetKeyName(144, "Pologne")
        Me.ImageList1.Images.SetKeyName(145, "Portugal")
        Me.ImageList1.Images.SetKeyName(146, "Qatar")
        Me.ImageList1.Images.SetKeyName(147, "République centrafricaine")
        Me.ImageList1.Images.SetKeyName(148, "Roumanie")
        Me.ImageList1.Images.SetKeyName(149, "Royaume-Uni")
        Me.ImageList1.Images.SetKeyName(150, "Russie")
        Me.ImageList1.Images.SetKeyName(151, "Rwanda")
        Me.ImageList1.Images.SetKeyName(152, "Sainte-Lucie")
        Me.ImageList1.Images.SetKeyName(153, "Saint-Kitts-et-Nevis")
        Me.ImageList1.Images.SetKeyName(154, "Saint-Marin")
        Me.ImageList1.Images.SetKeyName(155, "Saint-Vincent-et-les-Grenadines")
        Me.ImageList1.Images.SetKeyName(156, "Salomon, Iles")
        Me.ImageList1.Images.SetKeyName(157, "Salvador")
        Me.ImageList1.Images.SetKeyName(158, "Samoa")
        Me.ImageList1.Images.SetKeyName(159, "Sao Tomé-et-Principe")
        Me.ImageList1.Images.SetKeyName(160, "Sénégal")
        Me.ImageList1.Images.SetKeyName(161, "Serbie")
        Me.ImageList1.Images.SetKeyName(162, "Seychelles")
        Me.ImageList1.Images.SetKeyName(163, "Sierra Leone")
        Me.ImageList1.Images.SetKeyName(164, "Singapour")
        Me.ImageList1.Images.SetKeyName(165, "Slovaquie")
        Me.ImageList1.Images.SetKeyName(166, "Slovénie")
        Me.ImageList1.Images.SetKeyName(167, "Somalie")
        Me.ImageList1.Images.SetKeyName(168, "Soudan du Sud")
        Me.ImageList1.Images.SetKeyName(169, "Soudan")
        Me.ImageList1.Images.SetKeyName(170, "Sri Lanka")
        Me.ImageList1.Images.SetKeyName(171, "Suède")
        Me.ImageList1.Images.SetKeyName(172, "Suisse")
        Me.ImageList1.Images.SetKeyName(173, "Suriname")
        Me.ImageList1.Images.SetKeyName(174, "Syrie")
        Me.ImageList1.Images.SetKeyName(175, "Tadjikistan")
        Me.ImageList1.Images.SetKeyName(176, "Tanzanie, République unie de")
        Me.ImageList1.Images.SetKeyName(177, "Tchad")
        Me.ImageList1.Images.SetKeyName(178, "Tchèque, République")
        Me.ImageList1.Images.SetKeyName(179, "Thaïlande")
        Me.ImageList1.Images.SetKeyName(180, "Timor-Leste")
        Me.ImageList1.Images.SetKeyName(181, "Togo")
        Me.ImageList1.Images.SetKeyName(182, "Tonga")
        Me.ImageList1.Images.SetKeyName(183, "Trinité-et-Tobago")
        Me.ImageList1.Images.SetKeyName(184, "Tunisie")
        Me.ImageList1.Images.SetKeyName(185, "Turkménistan")
        Me.ImageList1.Images.SetKeyName(186, "Turquie")
        Me.ImageList1.Images.SetKeyName(187, "Tuvalu")
        Me.ImageList1.Images.SetKeyName(188, "Ukraine")
        Me.ImageList1.Images.SetKeyName(189, "Uruguay")
        Me.ImageList1.Images.SetKeyName(190, "Vanuatu")
        Me.ImageList1.Images.SetKeyName(191, "Vatican")
        Me.ImageList1.Images.SetKeyName(192, "Venezuela")
        Me.ImageList1.Images.SetKeyName(193, "Viêt Nam")
        Me.ImageList1.Images.SetKeyName(194, "Yémen")
        Me.ImageList1.Images.SetKeyName(195, "Zambie")
        Me.ImageList1.Images.SetKeyName(196, "Zimbabwe")
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(84, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(150, 100)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "Afghanistan")
        Me.ImageList2.Images.SetKeyName(1, "Afrique du Sud")
        Me.ImageList2.Images.SetKeyName(2, "Albanie")
        Me.ImageList2.Images.SetKeyName(3, "Algérie")
        Me.ImageList2.Images.SetKeyName(4, "Allemagne")
        Me.ImageList2.Images.SetKeyName(5, "Andorre")
        Me.ImageList2.Images.SetKeyName(6, "Angola")
        Me.ImageList2.Images.SetKeyName(7, "Antigua et Barbuda")
        Me.ImageList2.Images.SetKeyName(8, "Arabie Saoudite")
        Me.ImageList2.Images.SetKeyName(9, "Argentine")
        Me.ImageList2.Images.SetKeyName(10, "Arménie")
        Me.ImageList2.Images.SetKeyName(11, "Australie")
        Me.ImageList2.Images.SetKeyName(12, "Autriche")
        Me.ImageList2.Images.SetKeyName(13, "Azerbaïdjan")
        Me.ImageList2.Images.SetKeyName(14, "Bahamas")
        Me.ImageList2.Images.SetKeyName(15, "Bahreïn")
        Me.ImageList2.Images.SetKeyName(16, "Bangladesh")
        Me.ImageList2.Images.SetKeyName(17, "Barbade")
        Me.ImageList2.Images.SetKeyName(18, "Belgique")
        Me.ImageList2.Images.SetKeyName(19, "Bélize")
        Me.ImageList2.Images.SetKeyName(20, "Bénin")
        Me.ImageList2.Images.SetKeyName(21, "Bhoutan")
        Me.ImageList2.Images.SetKeyName(22, "Biélorussie")
        Me.ImageList2.Images.SetKeyName(23, "Birmanie")
        Me.ImageList2.Images.SetKeyName(24, "Bolivie")
        Me.ImageList2.Images.SetKeyName(25, "Bosnie-Herzégovine")
        Me.ImageList2.Images.SetKeyName(26, "Botswana")
        Me.ImageList2.Images.SetKeyName(27, "Brésil")
        Me.ImageList2.Images.SetKeyName(28, "Brunéi")
        Me.ImageList2.Images.SetKeyName(29, "Bulgarie")
        Me.ImageList2.Images.SetKeyName(30, "Burkina Faso")
        Me.ImageList2.Images.SetKeyName(31, "Burundi")
        Me.ImageList2.Images.SetKeyName(32, "Cambodge")
        Me.ImageList2.Images.SetKeyName(33, "Cameroun")
        Me.ImageList2.Images.SetKeyName(34, "Canada")
        Me.ImageList2.Images.SetKeyName(35, "Cap-Vert")
        Me.ImageList2.Images.SetKeyName(36, "Chili")
        Me.ImageList2.Images.SetKeyName(37, "Chine")
        Me.ImageList2.Images.SetKeyName(38, "Chypre")
        Me.ImageList2.Images.SetKeyName(39, "Colombie")
        Me.ImageList2.Images.SetKeyName(40, "Comores")
        Me.ImageList2.Images.SetKeyName(41, "Congo, République démocratique du")
        Me.ImageList2.Images.SetKeyName(42, "Congo, République du")
        Me.ImageList2.Images.SetKeyName(43, "Cook, Iles")
        Me.ImageList2.Images.SetKeyName(44, "Corée du Nord")
        Me.ImageList2.Images.SetKeyName(45, "Corée du Sud")
        Me.ImageList2.Images.SetKeyName(46, "Costa Rica")
        Me.ImageList2.Images.SetKeyName(47, "Côte d'Ivoire")
        Me.ImageList2.Images.SetKeyName(48, "Croatie")
        Me.ImageList2.Images.SetKeyName(49, "Cuba")
        Me.ImageList2.Images.SetKeyName(50, "Danemark")
        Me.ImageList2.Images.SetKeyName(51, "Djibouti")
        Me.ImageList2.Images.SetKeyName(52, "Dominicaine, République")
        Me.ImageList2.Images.SetKeyName(53, "Dominique")
        Me.ImageList2.Images.SetKeyName(54, "Egypte")
        Me.ImageList2.Images.SetKeyName(55, "Emirats arabes unis")
        Me.ImageList2.Images.SetKeyName(56, "Equateur")
        Me.ImageList2.Images.SetKeyName(57, "Erythrée")
        Me.ImageList2.Images.SetKeyName(58, "Espagne")
        Me.ImageList2.Images.SetKeyName(59, "Estonie")
        Me.ImageList2.Images.SetKeyName(60, "Eswatini")
        Me.ImageList2.Images.SetKeyName(61, "Etats-Unis d'Amérique")
        Me.ImageList2.Images.SetKeyName(62, "Ethiopie")
        Me.ImageList2.Images.SetKeyName(63, "Fidji")
        Me.ImageList2.Images.SetKeyName(64, "Finlande")
        Me.ImageList2.Images.SetKeyName(65, "France")
        Me.ImageList2.Images.SetKeyName(66, "Gabon")
        Me.ImageList2.Images.SetKeyName(67, "Gambie")
        Me.ImageList2.Images.SetKeyName(68, "Géorgie")
        Me.ImageList2.Images.SetKeyName(69, "Ghana")
        Me.ImageList2.Images.SetKeyName(70, "Grèce")
        Me.ImageList2.Images.SetKeyName(71, "Grenade")
        Me.ImageList2.Images.SetKeyName(72, "Guatemala")
        Me.ImageList2.Images.SetKeyName(73, "Guinée équatoriale")
        Me.ImageList2.Images.SetKeyName(74, "Guinée")
        Me.ImageList2.Images.SetKeyName(75, "Guinée-Bissau")
        Me.ImageList2.Images.SetKeyName(76, "Guyana")
        Me.ImageList2.Images.SetKeyName(77, "Haïti")
        Me.ImageList2.Images.SetKeyName(78, "Honduras")
        Me.ImageList2.Images.SetKeyName(79, "Hongrie")
        Me.ImageList2.Images.SetKeyName(80, "Inde")
        Me.ImageList2.Images.SetKeyName(81, "Indonésie")
        Me.ImageList2.Images.SetKeyName(82, "Iran")
        Me.ImageList2.Images.SetKeyName(83, "Iraq")
        Me.ImageList2.Images.SetKeyName(84, "Irlande")
        Me.ImageList2.Images.SetKeyName(85, "Islande")
        Me.ImageList2.Images.SetKeyName(86, "Israël")
        Me.ImageList2.Images.SetKeyName(87, "Italie")
        Me.ImageList2.Images.SetKeyName(88, "Jamaïque")
        Me.ImageList2.Images.SetKeyName(89, "Japon")
        Me.ImageList2.Images.SetKeyName(90, "Jordanie")
        Me.ImageList2.Images.SetKeyName(91, "Kazakhstan")
        Me.ImageList2.Images.SetKeyName(92, "Kenya")
        Me.ImageList2.Images.SetKeyName(93, "Kirghizistan")
        Me.ImageList2.Images.SetKeyName(94, "Kiribati")
        Me.ImageList2.Images.SetKeyName(95, "Koweït")
        Me.ImageList2.Images.SetKeyName(96, "Laos")
        Me.ImageList2.Images.SetKeyName(97, "Lesotho")
        Me.ImageList2.Images.SetKeyName(98, "Lettonie")
        Me.ImageList2.Images.SetKeyName(99, "Liban")
        Me.ImageList2.Images.SetKeyName(100, "Libéria")
        Me.ImageList2.Images.SetKeyName(101, "Libye")
        Me.ImageList2.Images.SetKeyName(102, "Liechtenstein")
        Me.ImageList2.Images.SetKeyName(103, "Lituanie")
        Me.ImageList2.Images.SetKeyName(104, "Luxembourg")
        Me.ImageList2.Images.SetKeyName(105, "Macédoine du Nord")
        Me.ImageList2.Images.SetKeyName(106, "Madagascar")
        Me.ImageList2.Images.SetKeyName(107, "Malaisie")
        Me.ImageList2.Images.SetKeyName(108, "Malawi")
        Me.ImageList2.Images.SetKeyName(109, "Maldives")
        Me.ImageList2.Images.SetKeyName(110, "Mali")
        Me.ImageList2.Images.SetKeyName(111, "Malte")
        Me.ImageList2.Images.SetKeyName(112, "Maroc")
        Me.ImageList2.Images.SetKeyName(113, "Marshall, Iles")
        Me.ImageList2.Images.SetKeyName(114, "Maurice")
        Me.ImageList2.Images.SetKeyName(115, "Mauritanie")
        Me.ImageList2.Images.SetKeyName(116, "Mexique")
        Me.ImageList2.Images.SetKeyName(117, "Micronésie")
        Me.ImageList2.Images.SetKeyName(118, "Moldavi")
        Me.ImageList2.Images.SetKeyName(119, "Monaco")
        Me.ImageList2.Images.SetKeyName(120, "Mongolie")
        Me.ImageList2.Images.SetKeyName(121, "Monténégro")
        Me.ImageList2.Images.SetKeyName(122, "Mozambique")
        Me.ImageList2.Images.SetKeyName(123, "Namibie")
        Me.ImageList2.Images.SetKeyName(124, "Nauru")
        Me.ImageList2.Images.SetKeyName(125, "Népal")
        Me.ImageList2.Images.SetKeyName(126, "Nicaragua")
        Me.ImageList2.Images.SetKeyName(127, "Niger")
        Me.ImageList2.Images.SetKeyName(128, "Nigéria")
        Me.ImageList2.Images.SetKeyName(129, "Niue")
        Me.ImageList2.Images.SetKeyName(130, "Norvège")
        Me.ImageList2.Images.SetKeyName(131, "Nouvelle-Zélande")
        Me.ImageList2.Images.SetKeyName(132, "Oman")
        Me.ImageList2.Images.SetKeyName(133, "Ouganda")
        Me.ImageList2.Images.SetKeyName(134, "Ouzbékistan")
        Me.ImageList2.Images.SetKeyName(135, "Pakistan")
        Me.ImageList2.Images.SetKeyName(136, "Palaos")
        Me.ImageList2.Images.SetKeyName(137, "Palestine")
        Me.ImageList2.Images.SetKeyName(138, "Panama")
        Me.ImageList2.Images.SetKeyName(139, "Papouasie-Nouvelle-Guinée")
        Me.ImageList2.Images.SetKeyName(140, "Paraguay")
        Me.ImageList2.Images.SetKeyName(141, "Pays-Bas")
        Me.ImageList2.Images.SetKeyName(142, "Pérou")
        Me.ImageList2.Images.SetKeyName(143, "Philippines")
        Me.ImageList2.Images.SetKeyName(144, "Pologne")
        Me.ImageList2.Images.SetKeyName(145, "Portugal")
        Me.ImageList2.Images.SetKeyName(146, "Qatar")
        Me.ImageList2.Images.SetKeyName(147, "République centrafricaine")
        Me.ImageList2.Images.SetKeyName(148, "Roumanie")
        Me.ImageList2.Images.SetKeyName(149, "Royaume-Uni")
        Me.ImageList2.Images.SetKeyName(150, "Russie")
        Me.ImageList2.Images.SetKeyName(151, "Rwanda")
        Me.ImageList2.Images.SetKeyName(152, "Sainte-Lucie")
        Me.ImageList2.Images.SetKeyName(153, "Saint-Kitts-et-Nevis")
        Me.ImageList2.Images.SetKeyName(154, "Saint-Marin")
        Me.ImageList2.Images.SetKeyName(155, "Saint-Vincent-et-les-Grenadines")
        Me.ImageList2.Images.SetKeyName(156, "Salomon, Iles")
        Me.ImageList2.Images.SetKeyName(157, "Salvador")
        Me.ImageList2.Images.SetKeyName(158, "Samoa")
        Me.ImageList2.Images.SetKeyName(159, "Sao Tomé-et-Principe")
        Me.ImageList2.Images.SetKeyName(160, "Sénégal")
        Me.ImageList2.Images.SetKeyName(161, "Serbie")
        Me.ImageList2.Images.SetKeyName(162, "Seychelles")
        Me.ImageList2.Images.SetKeyName(163, "Sierra Leone")
        Me.ImageList2.Images.SetKeyName(164, "Singapour")
        Me.ImageList2.Images.SetKeyName(165, "Slovaquie")
        Me.ImageList2.Images.SetKeyName(166, "Slovénie")
        Me.ImageList2.Images.SetKeyName(167, "Somalie")
        Me.ImageList2.Images.SetKeyName(168, "Soudan du Sud")
        Me.ImageList2.Images.SetKeyName(169, "Soudan")
        Me.ImageList2.Images.SetKeyName(170, "Sri Lanka")
        Me.ImageList2.Images.SetKeyName(171, "Suède")
        Me.ImageList2.Images.SetKeyName(172, "Suisse")
        Me.ImageList2.Images.SetKeyName(173, "Suriname")
        Me.ImageList2.Images.SetKeyName(174, "Syrie")
        Me.ImageList2.Images.SetKeyName(175, "Tadjikistan")
        Me.ImageList2.Images.SetKeyName(176, "Tanzanie, République unie de")
        Me.ImageList2.Images.SetKeyName(177, "Tchad")
        Me.ImageList2.Images.SetKeyName(178, "Tchèque, République")
        Me.ImageList2.Images.SetKeyName(179, "Thaïlande")
        Me.ImageList2.Images.SetKeyName(180, "Timor-Leste")
        Me.ImageList2.Images.SetKeyName(181, "Togo")
        Me.ImageList2.Images.SetKeyName(182, "Tonga")
        Me.ImageList2.Images.SetKeyName(183, "Trinité-et-Tobago")
        Me.ImageList2.Images.SetKeyName(184, "Tunisie")
        Me.ImageList2.Images.SetKeyName(185, "Turkménistan")
        Me.ImageList2.Images.SetKeyName(186, "Turquie")
        Me.ImageList2.Images.SetKeyName(187, "Tuvalu")
        Me.ImageList2.Images.SetKeyName(188, "Ukraine")
        Me.ImageList2.Images.SetKeyName(189, "Uruguay")
        Me.ImageList2.Images.SetKeyName(190, "Vanuatu")
        Me.ImageList2.Images.SetKeyName(191, "Vatican")
        Me.ImageList2.Images.SetKeyName(192, "Venezuela")
        Me.ImageList2.Images.SetKeyName(193, "Viêt Nam")
        Me.ImageList2.Images.SetKeyName(194, "Yémen")
        Me.ImageList2.Images.SetKeyName(195, "Zambie")
        Me.ImageList2.Images.SetKeyName(196, "Zimbabwe")
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Location = New System.Drawing.Point(713, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(309, 511)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(77, 186)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(47, 13)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "Europe"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 186)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(58, 13)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "Continent :"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(77, 170)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(77, 13)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "551 695 km²"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 170)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 13)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Superficie :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(77, 153)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(127, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "67 813 396 habitants"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 153)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Population :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(77, 123)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "France"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 123)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Pays :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(77, 136)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Paris"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 136)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Capitale :"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBox2.Controls.Add(Me.Button4)
        Me.GroupBox2.Controls.Add(Me.Button5)
        Me.GroupBox2.Controls.Add(Me.Button6)
        Me.GroupBox2.Controls.Add(Me.Button7)
        Me.GroupBox2.Controls.Add(Me.Button8)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox2.Location = New System.Drawing.Point(262, 222)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(187, 122)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        '
        'Button4
        '
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(55, 79)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 10
        Me.Button4.Text = "Océanie"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(96, 50)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 9
        Me.Button5.Text = "Europe"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Location = New System.Drawing.Point(15, 50)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 8
        Me.Button6.Text = "Asie"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Location = New System.Drawing.Point(96, 21)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 7
        Me.Button7.Text = "Amérique"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Location = New System.Drawing.Point(15, 21)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 6
        Me.Button8.Text = "Afrique"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(182, 13)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "S'entraîner sur les pays par continent"
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(258, 68)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(191, 35)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "S'entraîner sur toutes les capitales"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(258, 109)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(191, 37)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "S'entraîner sur tous les pays"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(258, 152)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(191, 36)
        Me.Button3.TabIndex = 10
        Me.Button3.Text = "S'entraîner sur tous les drapeaux"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBox5.Controls.Add(Me.Button9)
        Me.GroupBox5.Controls.Add(Me.Button10)
        Me.GroupBox5.Controls.Add(Me.Button11)
        Me.GroupBox5.Controls.Add(Me.Button12)
        Me.GroupBox5.Controls.Add(Me.Button13)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox5.Location = New System.Drawing.Point(479, 68)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(207, 122)
        Me.GroupBox5.TabIndex = 6
        Me.GroupBox5.TabStop = False
        '
        'Button9
        '
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Location = New System.Drawing.Point(65, 92)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 23)
        Me.Button9.TabIndex = 5
        Me.Button9.Text = "Océanie"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Location = New System.Drawing.Point(106, 63)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 23)
        Me.Button10.TabIndex = 4
        Me.Button10.Text = "Europe"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Location = New System.Drawing.Point(25, 63)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(75, 23)
        Me.Button11.TabIndex = 3
        Me.Button11.Text = "Asie"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Location = New System.Drawing.Point(106, 34)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(75, 23)
        Me.Button12.TabIndex = 2
        Me.Button12.Text = "Amérique"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Location = New System.Drawing.Point(25, 34)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(75, 23)
        Me.Button13.TabIndex = 1
        Me.Button13.Text = "Afrique"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(202, 13)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "S'entraîner sur les capitales par continent"
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBox3.Controls.Add(Me.Button14)
        Me.GroupBox3.Controls.Add(Me.Button15)
        Me.GroupBox3.Controls.Add(Me.Button16)
        Me.GroupBox3.Controls.Add(Me.Button17)
        Me.GroupBox3.Controls.Add(Me.Button18)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox3.Location = New System.Drawing.Point(479, 222)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(207, 122)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        '
        'Button14
        '
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Location = New System.Drawing.Point(65, 79)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(75, 23)
        Me.Button14.TabIndex = 10
        Me.Button14.Text = "Océanie"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Location = New System.Drawing.Point(106, 50)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(75, 23)
        Me.Button15.TabIndex = 9
        Me.Button15.Text = "Europe"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Location = New System.Drawing.Point(25, 50)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(75, 23)
        Me.Button16.TabIndex = 8
        Me.Button16.Text = "Asie"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.FlatAppearance.BorderSize = 0
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Location = New System.Drawing.Point(106, 21)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(75, 23)
        Me.Button17.TabIndex = 7
        Me.Button17.Text = "Amérique"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.FlatAppearance.BorderSize = 0
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Location = New System.Drawing.Point(25, 21)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(75, 23)
        Me.Button18.TabIndex = 6
        Me.Button18.Text = "Afrique"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(204, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "S'entraîner sur les drapeaux par continent"
        '
        'Button19
        '
        Me.Button19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button19.FlatAppearance.BorderSize = 0
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Location = New System.Drawing.Point(358, 350)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(217, 43)
        Me.Button19.TabIndex = 11
        Me.Button19.Text = "Afficher tous les pays sous forme de tableau"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(615, 482)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(92, 17)
        Me.CheckBox1.TabIndex = 12
        Me.CheckBox1.Text = "Mode Sombre"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label13.Location = New System.Drawing.Point(241, 499)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(105, 12)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = "Développé par MireFen"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1022, 511)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label13)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(558, 253)
        Me.Name = "Form1"
        Me.Text = "Pays du Monde"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ListView1 As ListView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents ImageList1 As ImageList
    Friend WithEvents ImageList2 As ImageList
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents Button9 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents Button13 As Button
    Friend WithEvents Label14 As Label
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button14 As Button
    Friend WithEvents Button15 As Button
    Friend WithEvents Button16 As Button
    Friend WithEvents Button17 As Button
    Friend WithEvents Button18 As Button
    Friend WithEvents Button19 As Button
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents Label13 As Label
End Class
