<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class aDOKdokuk
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.KartonImport = New System.Windows.Forms.Button()
        Me.TársasságAdatok = New System.Windows.Forms.Button()
        Me.Beszámoló_Import = New System.Windows.Forms.Button()
        Me.Megbízás = New System.Windows.Forms.Button()
        Me.A_DOK_SYSTEMS = New System.Windows.Forms.Button()
        Me.Belépés = New System.Windows.Forms.Button()
        Me.ADO_XKR_Import = New System.Windows.Forms.Button()
        Me.ADO_Fszla_XML_Import = New System.Windows.Forms.Button()
        Me.AUDIT_XML_Import = New System.Windows.Forms.Button()
        Me.FKV_Kivonat_Import = New System.Windows.Forms.Button()
        Me.A_DOK_AHAUDIT = New System.Windows.Forms.Button()
        Me.A_DOK_AdoTAB = New System.Windows.Forms.Button()
        Me.A_DOK_AdoDok = New System.Windows.Forms.Button()
        Me.A_DOK_XML = New System.Windows.Forms.Button()
        Me.Befejezés = New System.Windows.Forms.Button()
        Me.A_DOK_AUDIT = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.A_DOK_Cim01 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.MentettVizsgáltTételek = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TrueCryptStart = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Ujak = New System.Windows.Forms.Button()
        Me.Help = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.obvoLix_Dokuk = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.obvoLix_JoXMLImport = New System.Windows.Forms.Button()
        Me.obvoLix_Archiv = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'KartonImport
        '
        Me.KartonImport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.KartonImport.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.KartonImport.Location = New System.Drawing.Point(255, 267)
        Me.KartonImport.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.KartonImport.Name = "KartonImport"
        Me.KartonImport.Size = New System.Drawing.Size(173, 26)
        Me.KartonImport.TabIndex = 45
        Me.KartonImport.Text = "KARTON Import"
        Me.KartonImport.UseVisualStyleBackColor = True
        Me.KartonImport.Visible = False
        '
        'TársasságAdatok
        '
        Me.TársasságAdatok.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TársasságAdatok.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TársasságAdatok.Location = New System.Drawing.Point(35, 276)
        Me.TársasságAdatok.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TársasságAdatok.Name = "TársasságAdatok"
        Me.TársasságAdatok.Size = New System.Drawing.Size(166, 37)
        Me.TársasságAdatok.TabIndex = 28
        Me.TársasságAdatok.Text = "Társaság adatok"
        Me.TársasságAdatok.UseVisualStyleBackColor = True
        '
        'Beszámoló_Import
        '
        Me.Beszámoló_Import.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Beszámoló_Import.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Beszámoló_Import.Location = New System.Drawing.Point(255, 211)
        Me.Beszámoló_Import.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Beszámoló_Import.Name = "Beszámoló_Import"
        Me.Beszámoló_Import.Size = New System.Drawing.Size(173, 26)
        Me.Beszámoló_Import.TabIndex = 32
        Me.Beszámoló_Import.Text = "Beszámoló"
        Me.Beszámoló_Import.UseVisualStyleBackColor = True
        '
        'Megbízás
        '
        Me.Megbízás.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Megbízás.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Megbízás.Location = New System.Drawing.Point(35, 315)
        Me.Megbízás.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Megbízás.Name = "Megbízás"
        Me.Megbízás.Size = New System.Drawing.Size(166, 37)
        Me.Megbízás.TabIndex = 27
        Me.Megbízás.Text = "Megbízás adatok"
        Me.Megbízás.UseVisualStyleBackColor = True
        '
        'A_DOK_SYSTEMS
        '
        Me.A_DOK_SYSTEMS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.A_DOK_SYSTEMS.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.A_DOK_SYSTEMS.Location = New System.Drawing.Point(35, 162)
        Me.A_DOK_SYSTEMS.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.A_DOK_SYSTEMS.Name = "A_DOK_SYSTEMS"
        Me.A_DOK_SYSTEMS.Size = New System.Drawing.Size(166, 46)
        Me.A_DOK_SYSTEMS.TabIndex = 29
        Me.A_DOK_SYSTEMS.Text = "A-DOK SYSTEMS   Nyilvántartások"
        Me.A_DOK_SYSTEMS.UseVisualStyleBackColor = True
        '
        'Belépés
        '
        Me.Belépés.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Belépés.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Belépés.Location = New System.Drawing.Point(374, 375)
        Me.Belépés.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Belépés.Name = "Belépés"
        Me.Belépés.Size = New System.Drawing.Size(166, 44)
        Me.Belépés.TabIndex = 26
        Me.Belépés.Text = "Belépés: Társaság/Év választása"
        Me.Belépés.UseVisualStyleBackColor = True
        Me.Belépés.Visible = False
        '
        'ADO_XKR_Import
        '
        Me.ADO_XKR_Import.Enabled = False
        Me.ADO_XKR_Import.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ADO_XKR_Import.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADO_XKR_Import.Location = New System.Drawing.Point(334, 397)
        Me.ADO_XKR_Import.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.ADO_XKR_Import.Name = "ADO_XKR_Import"
        Me.ADO_XKR_Import.Size = New System.Drawing.Size(137, 28)
        Me.ADO_XKR_Import.TabIndex = 34
        Me.ADO_XKR_Import.Text = "XKR Adóbevallások"
        Me.ADO_XKR_Import.UseVisualStyleBackColor = True
        Me.ADO_XKR_Import.Visible = False
        '
        'ADO_Fszla_XML_Import
        '
        Me.ADO_Fszla_XML_Import.Enabled = False
        Me.ADO_Fszla_XML_Import.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ADO_Fszla_XML_Import.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ADO_Fszla_XML_Import.Location = New System.Drawing.Point(192, 394)
        Me.ADO_Fszla_XML_Import.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.ADO_Fszla_XML_Import.Name = "ADO_Fszla_XML_Import"
        Me.ADO_Fszla_XML_Import.Size = New System.Drawing.Size(137, 30)
        Me.ADO_Fszla_XML_Import.TabIndex = 33
        Me.ADO_Fszla_XML_Import.Text = "Adófolyószámla LISTA XML  "
        Me.ADO_Fszla_XML_Import.UseVisualStyleBackColor = True
        Me.ADO_Fszla_XML_Import.Visible = False
        '
        'AUDIT_XML_Import
        '
        Me.AUDIT_XML_Import.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.AUDIT_XML_Import.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AUDIT_XML_Import.Location = New System.Drawing.Point(255, 345)
        Me.AUDIT_XML_Import.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.AUDIT_XML_Import.Name = "AUDIT_XML_Import"
        Me.AUDIT_XML_Import.Size = New System.Drawing.Size(173, 26)
        Me.AUDIT_XML_Import.TabIndex = 38
        Me.AUDIT_XML_Import.Text = "Karakteres Adatimport"
        Me.AUDIT_XML_Import.UseVisualStyleBackColor = True
        '
        'FKV_Kivonat_Import
        '
        Me.FKV_Kivonat_Import.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FKV_Kivonat_Import.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.FKV_Kivonat_Import.Location = New System.Drawing.Point(255, 238)
        Me.FKV_Kivonat_Import.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.FKV_Kivonat_Import.Name = "FKV_Kivonat_Import"
        Me.FKV_Kivonat_Import.Size = New System.Drawing.Size(173, 26)
        Me.FKV_Kivonat_Import.TabIndex = 30
        Me.FKV_Kivonat_Import.Text = "Főkönyvi kivonat"
        Me.FKV_Kivonat_Import.UseVisualStyleBackColor = True
        '
        'A_DOK_AHAUDIT
        '
        Me.A_DOK_AHAUDIT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.A_DOK_AHAUDIT.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.A_DOK_AHAUDIT.Location = New System.Drawing.Point(471, 325)
        Me.A_DOK_AHAUDIT.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.A_DOK_AHAUDIT.Name = "A_DOK_AHAUDIT"
        Me.A_DOK_AHAUDIT.Size = New System.Drawing.Size(159, 46)
        Me.A_DOK_AHAUDIT.TabIndex = 40
        Me.A_DOK_AHAUDIT.Text = "A-DOK AH AUDIT Államháztartás AUDIT "
        Me.A_DOK_AHAUDIT.UseVisualStyleBackColor = True
        '
        'A_DOK_AdoTAB
        '
        Me.A_DOK_AdoTAB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.A_DOK_AdoTAB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.A_DOK_AdoTAB.Location = New System.Drawing.Point(75, 363)
        Me.A_DOK_AdoTAB.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.A_DOK_AdoTAB.Name = "A_DOK_AdoTAB"
        Me.A_DOK_AdoTAB.Size = New System.Drawing.Size(159, 27)
        Me.A_DOK_AdoTAB.TabIndex = 39
        Me.A_DOK_AdoTAB.Text = "AdóTAB Táblázatok"
        Me.A_DOK_AdoTAB.UseVisualStyleBackColor = True
        Me.A_DOK_AdoTAB.Visible = False
        '
        'A_DOK_AdoDok
        '
        Me.A_DOK_AdoDok.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.A_DOK_AdoDok.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.A_DOK_AdoDok.Location = New System.Drawing.Point(75, 386)
        Me.A_DOK_AdoDok.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.A_DOK_AdoDok.Name = "A_DOK_AdoDok"
        Me.A_DOK_AdoDok.Size = New System.Drawing.Size(159, 19)
        Me.A_DOK_AdoDok.TabIndex = 37
        Me.A_DOK_AdoDok.Text = "AdóDok  Adó AUDIT"
        Me.A_DOK_AdoDok.UseVisualStyleBackColor = True
        Me.A_DOK_AdoDok.Visible = False
        '
        'A_DOK_XML
        '
        Me.A_DOK_XML.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.A_DOK_XML.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.A_DOK_XML.Location = New System.Drawing.Point(471, 232)
        Me.A_DOK_XML.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.A_DOK_XML.Name = "A_DOK_XML"
        Me.A_DOK_XML.Size = New System.Drawing.Size(159, 46)
        Me.A_DOK_XML.TabIndex = 36
        Me.A_DOK_XML.Text = "A-DOK Kontroll Adatelemzés"
        Me.A_DOK_XML.UseVisualStyleBackColor = True
        '
        'Befejezés
        '
        Me.Befejezés.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Befejezés.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Befejezés.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Befejezés.Location = New System.Drawing.Point(35, 368)
        Me.Befejezés.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Befejezés.Name = "Befejezés"
        Me.Befejezés.Size = New System.Drawing.Size(96, 29)
        Me.Befejezés.TabIndex = 25
        Me.Befejezés.Text = "Befejezés"
        Me.Befejezés.UseVisualStyleBackColor = False
        '
        'A_DOK_AUDIT
        '
        Me.A_DOK_AUDIT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.A_DOK_AUDIT.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.A_DOK_AUDIT.Location = New System.Drawing.Point(471, 181)
        Me.A_DOK_AUDIT.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.A_DOK_AUDIT.Name = "A_DOK_AUDIT"
        Me.A_DOK_AUDIT.Size = New System.Drawing.Size(159, 46)
        Me.A_DOK_AUDIT.TabIndex = 35
        Me.A_DOK_AUDIT.Text = "A-DOK AUDIT Könyvvizsgálat "
        Me.A_DOK_AUDIT.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Tai Le", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(465, 68)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(177, 21)
        Me.Label9.TabIndex = 52
        Me.Label9.Text = "2 0 2 5  / Win365 / exe"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Tai Le", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(514, 43)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(109, 16)
        Me.Label5.TabIndex = 51
        Me.Label5.Text = "Tel: 70/555-01-23"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Tai Le", 10.2!)
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(448, 0)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(133, 18)
        Me.Label3.TabIndex = 50
        Me.Label3.Text = "Alkalmazás-fejlesztő:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Tai Le", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(467, 22)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(168, 21)
        Me.Label4.TabIndex = 49
        Me.Label4.Text = "Dr. Minta Béla"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Tai Le", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(52, 43)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(347, 23)
        Me.Label2.TabIndex = 48
        Me.Label2.Text = "Könyvvizsgálat dokumentálását segítő"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Tai Le", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(90, 68)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(258, 23)
        Me.Label1.TabIndex = 47
        Me.Label1.Text = "Integrált alkalmazás-elemek"
        '
        'A_DOK_Cim01
        '
        Me.A_DOK_Cim01.AutoSize = True
        Me.A_DOK_Cim01.Font = New System.Drawing.Font("Microsoft Tai Le", 18.0!, System.Drawing.FontStyle.Bold)
        Me.A_DOK_Cim01.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.A_DOK_Cim01.Location = New System.Drawing.Point(131, 7)
        Me.A_DOK_Cim01.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A_DOK_Cim01.Name = "A_DOK_Cim01"
        Me.A_DOK_Cim01.Size = New System.Drawing.Size(223, 31)
        Me.A_DOK_Cim01.TabIndex = 46
        Me.A_DOK_Cim01.Text = "A-DOK    A U D I T"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Font = New System.Drawing.Font("Microsoft Tai Le", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(81, 114)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(82, 19)
        Me.Label6.TabIndex = 53
        Me.Label6.Text = "Tárkezelés"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Font = New System.Drawing.Font("Microsoft Tai Le", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(305, 191)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 19)
        Me.Label7.TabIndex = 54
        Me.Label7.Text = "Importok"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Font = New System.Drawing.Font("Microsoft Tai Le", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(500, 150)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 19)
        Me.Label8.TabIndex = 55
        Me.Label8.Text = "Dokumentálás"
        '
        'MentettVizsgáltTételek
        '
        Me.MentettVizsgáltTételek.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MentettVizsgáltTételek.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MentettVizsgáltTételek.Location = New System.Drawing.Point(255, 379)
        Me.MentettVizsgáltTételek.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.MentettVizsgáltTételek.Name = "MentettVizsgáltTételek"
        Me.MentettVizsgáltTételek.Size = New System.Drawing.Size(173, 26)
        Me.MentettVizsgáltTételek.TabIndex = 56
        Me.MentettVizsgáltTételek.Text = "Mentett vizsgált tételek"
        Me.MentettVizsgáltTételek.UseVisualStyleBackColor = True
        Me.MentettVizsgáltTételek.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label10.Font = New System.Drawing.Font("Microsoft Tai Le", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(81, 366)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(91, 19)
        Me.Label10.TabIndex = 57
        Me.Label10.Text = "A-DOK Adó"
        Me.Label10.Visible = False
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(255, 134)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(173, 26)
        Me.Button1.TabIndex = 58
        Me.Button1.Text = "Audit.xml hiba-ellenőrzés"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TrueCryptStart
        '
        Me.TrueCryptStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TrueCryptStart.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TrueCryptStart.Location = New System.Drawing.Point(35, 134)
        Me.TrueCryptStart.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TrueCryptStart.Name = "TrueCryptStart"
        Me.TrueCryptStart.Size = New System.Drawing.Size(166, 26)
        Me.TrueCryptStart.TabIndex = 59
        Me.TrueCryptStart.Text = "True Crypt tárterület"
        Me.TrueCryptStart.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Font = New System.Drawing.Font("Microsoft Tai Le", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(53, 252)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(125, 19)
        Me.Label12.TabIndex = 61
        Me.Label12.Text = "Társaság kezelés"
        '
        'Ujak
        '
        Me.Ujak.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Ujak.Cursor = System.Windows.Forms.Cursors.Help
        Me.Ujak.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Ujak.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ujak.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Ujak.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Ujak.Location = New System.Drawing.Point(459, 92)
        Me.Ujak.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Ujak.Name = "Ujak"
        Me.Ujak.Size = New System.Drawing.Size(114, 29)
        Me.Ujak.TabIndex = 63
        Me.Ujak.Text = "Mik az újak?"
        Me.Ujak.UseVisualStyleBackColor = False
        '
        'Help
        '
        Me.Help.Cursor = System.Windows.Forms.Cursors.Help
        Me.Help.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Help.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Help.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Help.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Help.Location = New System.Drawing.Point(578, 92)
        Me.Help.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Help.Name = "Help"
        Me.Help.Size = New System.Drawing.Size(64, 29)
        Me.Help.TabIndex = 64
        Me.Help.Text = "HELP"
        Me.Help.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Font = New System.Drawing.Font("Microsoft Tai Le", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(284, 114)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(96, 19)
        Me.Label11.TabIndex = 65
        Me.Label11.Text = "Ellenőrzések"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Button2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button2.Location = New System.Drawing.Point(255, 162)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(173, 26)
        Me.Button2.TabIndex = 66
        Me.Button2.Text = "Audit.xml export Excelbe"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'obvoLix_Dokuk
        '
        Me.obvoLix_Dokuk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.obvoLix_Dokuk.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.obvoLix_Dokuk.Location = New System.Drawing.Point(471, 357)
        Me.obvoLix_Dokuk.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.obvoLix_Dokuk.Name = "obvoLix_Dokuk"
        Me.obvoLix_Dokuk.Size = New System.Drawing.Size(159, 39)
        Me.obvoLix_Dokuk.TabIndex = 67
        Me.obvoLix_Dokuk.Text = "obvoLixDokuk alkalmazás"
        Me.obvoLix_Dokuk.UseVisualStyleBackColor = True
        Me.obvoLix_Dokuk.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Font = New System.Drawing.Font("Microsoft Tai Le", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(284, 296)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(149, 19)
        Me.Label13.TabIndex = 68
        Me.Label13.Text = "AUDIT.XML Import "
        '
        'obvoLix_JoXMLImport
        '
        Me.obvoLix_JoXMLImport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.obvoLix_JoXMLImport.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.obvoLix_JoXMLImport.Location = New System.Drawing.Point(255, 316)
        Me.obvoLix_JoXMLImport.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.obvoLix_JoXMLImport.Name = "obvoLix_JoXMLImport"
        Me.obvoLix_JoXMLImport.Size = New System.Drawing.Size(173, 26)
        Me.obvoLix_JoXMLImport.TabIndex = 69
        Me.obvoLix_JoXMLImport.Text = "Szabványos Import"
        Me.obvoLix_JoXMLImport.UseVisualStyleBackColor = True
        '
        'obvoLix_Archiv
        '
        Me.obvoLix_Archiv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.obvoLix_Archiv.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.obvoLix_Archiv.Location = New System.Drawing.Point(35, 211)
        Me.obvoLix_Archiv.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.obvoLix_Archiv.Name = "obvoLix_Archiv"
        Me.obvoLix_Archiv.Size = New System.Drawing.Size(166, 26)
        Me.obvoLix_Archiv.TabIndex = 70
        Me.obvoLix_Archiv.Text = "Mentés-Archiválás"
        Me.obvoLix_Archiv.UseVisualStyleBackColor = True
        '
        'aDOKdokuk
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(659, 414)
        Me.Controls.Add(Me.obvoLix_Archiv)
        Me.Controls.Add(Me.obvoLix_JoXMLImport)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.obvoLix_Dokuk)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Help)
        Me.Controls.Add(Me.Ujak)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TrueCryptStart)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.MentettVizsgáltTételek)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.A_DOK_Cim01)
        Me.Controls.Add(Me.KartonImport)
        Me.Controls.Add(Me.TársasságAdatok)
        Me.Controls.Add(Me.Beszámoló_Import)
        Me.Controls.Add(Me.Megbízás)
        Me.Controls.Add(Me.A_DOK_SYSTEMS)
        Me.Controls.Add(Me.Belépés)
        Me.Controls.Add(Me.ADO_XKR_Import)
        Me.Controls.Add(Me.ADO_Fszla_XML_Import)
        Me.Controls.Add(Me.AUDIT_XML_Import)
        Me.Controls.Add(Me.FKV_Kivonat_Import)
        Me.Controls.Add(Me.A_DOK_AHAUDIT)
        Me.Controls.Add(Me.A_DOK_AdoTAB)
        Me.Controls.Add(Me.A_DOK_AdoDok)
        Me.Controls.Add(Me.A_DOK_XML)
        Me.Controls.Add(Me.Befejezés)
        Me.Controls.Add(Me.A_DOK_AUDIT)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.HelpButton = True
        Me.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Name = "aDOKdokuk"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "obvoLix_Start"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KartonImport As System.Windows.Forms.Button
    Friend WithEvents TársasságAdatok As System.Windows.Forms.Button
    Friend WithEvents Beszámoló_Import As System.Windows.Forms.Button
    Friend WithEvents Megbízás As System.Windows.Forms.Button
    Friend WithEvents A_DOK_SYSTEMS As System.Windows.Forms.Button
    Friend WithEvents Belépés As System.Windows.Forms.Button
    Friend WithEvents ADO_XKR_Import As System.Windows.Forms.Button
    Friend WithEvents ADO_Fszla_XML_Import As System.Windows.Forms.Button
    Friend WithEvents AUDIT_XML_Import As System.Windows.Forms.Button
    Friend WithEvents FKV_Kivonat_Import As System.Windows.Forms.Button
    Friend WithEvents A_DOK_AHAUDIT As System.Windows.Forms.Button
    Friend WithEvents A_DOK_AdoTAB As System.Windows.Forms.Button
    Friend WithEvents A_DOK_AdoDok As System.Windows.Forms.Button
    Friend WithEvents A_DOK_XML As System.Windows.Forms.Button
    Friend WithEvents Befejezés As System.Windows.Forms.Button
    Friend WithEvents A_DOK_AUDIT As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents A_DOK_Cim01 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents MentettVizsgáltTételek As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TrueCryptStart As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Ujak As System.Windows.Forms.Button
    Friend WithEvents Help As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents obvoLix_Dokuk As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents obvoLix_JoXMLImport As System.Windows.Forms.Button
    Friend WithEvents obvoLix_Archiv As System.Windows.Forms.Button

End Class
