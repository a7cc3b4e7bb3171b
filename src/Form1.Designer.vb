Partial Class Form1
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DatenbankToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BaulisteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÖffentlicheGebäudeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WohnhausPioniereToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WohnhausSiedlerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WohnhausBürgerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WohnhausKaufleuteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WohnhausAristokratenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MarktplatzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KapelleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeuerwehrToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WirtshausToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchuleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArztToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GalgenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KircheToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BadehausToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HochschuleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TheaterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchlossToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KathedraleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DenkmalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TriumphbogenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HafenanlagenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FischerhütteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Kontor1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Kontor2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KleineWerftToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Kontor3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Kontor4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GrosseWerftToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FarmenUPlantagenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JagdhütteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchaffarmToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForsthausToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WaldToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RinderfarmToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabakplantageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabakfeldToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WeingutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WeinstöckeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZuckerrohrplantageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZuckerrohrfeldToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GewürzplantageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GewürzfeldToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetreidefarmToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetreidefeldToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BaumwollplantageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BaumwollfeldToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KakaoplantageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KakaofeldToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HandwerksbetriebeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebstubeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FleischereiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SteinmetzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabakwarenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RumbrennereiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetreidemühleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WassermühleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BäckereiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WerkzeugschmiedeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ErzschmelzeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchwertschmiedeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebereiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchneidereiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KanonengiessereiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoldschmiedeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MusketenbauerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VerteidigungsanlagenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PalisadeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HolztorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HolzwachturmToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MauerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WachturmToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StadttorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BurgToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GrosseBurgToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FestungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StrassenUBrückenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeldwegToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HolzbrückeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PflasterstrasseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SteinbrückeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Platz1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Platz2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Platz3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZierbaumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BergbauToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SteinbruchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ErzmineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoldmineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TiefeErzmineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchiffeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KleinesHandelsschiffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KleinesKriegsschiffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HandelsschiffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KriegsschiffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PiratenschiffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SoldatenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfanteristToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KavalleristToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MusketierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KanonierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProduktionsketteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NahrungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HandelsUBedarfsgüterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BergwerkeUWeiterverabeitungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiversesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FreierHändlerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MaterialverbrauchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForderungenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MaterialrechnerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TastaturbelegungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TippsTricksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Seite1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Seite2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Seite3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Seite4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Seite5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LinksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÜberDasProgrammToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WünscheAnregungenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KontaktToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyrightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DanksagungenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HaftungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuellenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VersionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(12, 147)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(568, 496)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 646)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(568, 45)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DatenbankToolStripMenuItem, Me.MaterialrechnerToolStripMenuItem, Me.TastaturbelegungToolStripMenuItem, Me.TippsTricksToolStripMenuItem, Me.LinksToolStripMenuItem, Me.InfoToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(592, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DatenbankToolStripMenuItem
        '
        Me.DatenbankToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BaulisteToolStripMenuItem, Me.SchiffeToolStripMenuItem, Me.SoldatenToolStripMenuItem, Me.ProduktionsketteToolStripMenuItem, Me.DiversesToolStripMenuItem, Me.MaterialverbrauchToolStripMenuItem, Me.ForderungenToolStripMenuItem})
        Me.DatenbankToolStripMenuItem.Name = "DatenbankToolStripMenuItem"
        Me.DatenbankToolStripMenuItem.Size = New System.Drawing.Size(76, 20)
        Me.DatenbankToolStripMenuItem.Text = "Datenbank"
        '
        'BaulisteToolStripMenuItem
        '
        Me.BaulisteToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ÖffentlicheGebäudeToolStripMenuItem, Me.HafenanlagenToolStripMenuItem, Me.FarmenUPlantagenToolStripMenuItem, Me.HandwerksbetriebeToolStripMenuItem, Me.VerteidigungsanlagenToolStripMenuItem, Me.StrassenUBrückenToolStripMenuItem, Me.BergbauToolStripMenuItem})
        Me.BaulisteToolStripMenuItem.Name = "BaulisteToolStripMenuItem"
        Me.BaulisteToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.BaulisteToolStripMenuItem.Text = "Bauliste"
        '
        'ÖffentlicheGebäudeToolStripMenuItem
        '
        Me.ÖffentlicheGebäudeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WohnhausPioniereToolStripMenuItem, Me.WohnhausSiedlerToolStripMenuItem, Me.WohnhausBürgerToolStripMenuItem, Me.WohnhausKaufleuteToolStripMenuItem, Me.WohnhausAristokratenToolStripMenuItem, Me.MarktplatzToolStripMenuItem, Me.KapelleToolStripMenuItem, Me.FeuerwehrToolStripMenuItem, Me.WirtshausToolStripMenuItem, Me.SchuleToolStripMenuItem, Me.ArztToolStripMenuItem, Me.GalgenToolStripMenuItem, Me.KircheToolStripMenuItem, Me.BadehausToolStripMenuItem, Me.HochschuleToolStripMenuItem, Me.TheaterToolStripMenuItem, Me.SchlossToolStripMenuItem, Me.KathedraleToolStripMenuItem, Me.DenkmalToolStripMenuItem, Me.TriumphbogenToolStripMenuItem})
        Me.ÖffentlicheGebäudeToolStripMenuItem.Name = "ÖffentlicheGebäudeToolStripMenuItem"
        Me.ÖffentlicheGebäudeToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ÖffentlicheGebäudeToolStripMenuItem.Text = "Öffentliche Gebäude"
        '
        'WohnhausPioniereToolStripMenuItem
        '
        Me.WohnhausPioniereToolStripMenuItem.Name = "WohnhausPioniereToolStripMenuItem"
        Me.WohnhausPioniereToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.WohnhausPioniereToolStripMenuItem.Text = "Wohnhaus Pioniere"
        '
        'WohnhausSiedlerToolStripMenuItem
        '
        Me.WohnhausSiedlerToolStripMenuItem.Name = "WohnhausSiedlerToolStripMenuItem"
        Me.WohnhausSiedlerToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.WohnhausSiedlerToolStripMenuItem.Text = "Wohnhaus Siedler"
        '
        'WohnhausBürgerToolStripMenuItem
        '
        Me.WohnhausBürgerToolStripMenuItem.Name = "WohnhausBürgerToolStripMenuItem"
        Me.WohnhausBürgerToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.WohnhausBürgerToolStripMenuItem.Text = "Wohnhaus Bürger"
        '
        'WohnhausKaufleuteToolStripMenuItem
        '
        Me.WohnhausKaufleuteToolStripMenuItem.Name = "WohnhausKaufleuteToolStripMenuItem"
        Me.WohnhausKaufleuteToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.WohnhausKaufleuteToolStripMenuItem.Text = "Wohnhaus Kaufleute"
        '
        'WohnhausAristokratenToolStripMenuItem
        '
        Me.WohnhausAristokratenToolStripMenuItem.Name = "WohnhausAristokratenToolStripMenuItem"
        Me.WohnhausAristokratenToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.WohnhausAristokratenToolStripMenuItem.Text = "Wohnhaus Aristokraten"
        '
        'MarktplatzToolStripMenuItem
        '
        Me.MarktplatzToolStripMenuItem.Name = "MarktplatzToolStripMenuItem"
        Me.MarktplatzToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.MarktplatzToolStripMenuItem.Text = "Marktplatz"
        '
        'KapelleToolStripMenuItem
        '
        Me.KapelleToolStripMenuItem.Name = "KapelleToolStripMenuItem"
        Me.KapelleToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.KapelleToolStripMenuItem.Text = "Kapelle"
        '
        'FeuerwehrToolStripMenuItem
        '
        Me.FeuerwehrToolStripMenuItem.Name = "FeuerwehrToolStripMenuItem"
        Me.FeuerwehrToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.FeuerwehrToolStripMenuItem.Text = "Feuerwehr"
        '
        'WirtshausToolStripMenuItem
        '
        Me.WirtshausToolStripMenuItem.Name = "WirtshausToolStripMenuItem"
        Me.WirtshausToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.WirtshausToolStripMenuItem.Text = "Wirtshaus"
        '
        'SchuleToolStripMenuItem
        '
        Me.SchuleToolStripMenuItem.Name = "SchuleToolStripMenuItem"
        Me.SchuleToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.SchuleToolStripMenuItem.Text = "Schule"
        '
        'ArztToolStripMenuItem
        '
        Me.ArztToolStripMenuItem.Name = "ArztToolStripMenuItem"
        Me.ArztToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.ArztToolStripMenuItem.Text = "Arzt"
        '
        'GalgenToolStripMenuItem
        '
        Me.GalgenToolStripMenuItem.Name = "GalgenToolStripMenuItem"
        Me.GalgenToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.GalgenToolStripMenuItem.Text = "Galgen"
        '
        'KircheToolStripMenuItem
        '
        Me.KircheToolStripMenuItem.Name = "KircheToolStripMenuItem"
        Me.KircheToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.KircheToolStripMenuItem.Text = "Kirche"
        '
        'BadehausToolStripMenuItem
        '
        Me.BadehausToolStripMenuItem.Name = "BadehausToolStripMenuItem"
        Me.BadehausToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.BadehausToolStripMenuItem.Text = "Badehaus"
        '
        'HochschuleToolStripMenuItem
        '
        Me.HochschuleToolStripMenuItem.Name = "HochschuleToolStripMenuItem"
        Me.HochschuleToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.HochschuleToolStripMenuItem.Text = "Hochschule"
        '
        'TheaterToolStripMenuItem
        '
        Me.TheaterToolStripMenuItem.Name = "TheaterToolStripMenuItem"
        Me.TheaterToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.TheaterToolStripMenuItem.Text = "Theater"
        '
        'SchlossToolStripMenuItem
        '
        Me.SchlossToolStripMenuItem.Name = "SchlossToolStripMenuItem"
        Me.SchlossToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.SchlossToolStripMenuItem.Text = "Schloss"
        '
        'KathedraleToolStripMenuItem
        '
        Me.KathedraleToolStripMenuItem.Name = "KathedraleToolStripMenuItem"
        Me.KathedraleToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.KathedraleToolStripMenuItem.Text = "Kathedrale"
        '
        'DenkmalToolStripMenuItem
        '
        Me.DenkmalToolStripMenuItem.Name = "DenkmalToolStripMenuItem"
        Me.DenkmalToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.DenkmalToolStripMenuItem.Text = "Denkmal"
        '
        'TriumphbogenToolStripMenuItem
        '
        Me.TriumphbogenToolStripMenuItem.Name = "TriumphbogenToolStripMenuItem"
        Me.TriumphbogenToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.TriumphbogenToolStripMenuItem.Text = "Triumphbogen"
        '
        'HafenanlagenToolStripMenuItem
        '
        Me.HafenanlagenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FischerhütteToolStripMenuItem, Me.PierToolStripMenuItem, Me.Kontor1ToolStripMenuItem, Me.Kontor2ToolStripMenuItem, Me.KleineWerftToolStripMenuItem, Me.Kontor3ToolStripMenuItem, Me.Kontor4ToolStripMenuItem, Me.GrosseWerftToolStripMenuItem})
        Me.HafenanlagenToolStripMenuItem.Name = "HafenanlagenToolStripMenuItem"
        Me.HafenanlagenToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.HafenanlagenToolStripMenuItem.Text = "Hafenanlagen"
        '
        'FischerhütteToolStripMenuItem
        '
        Me.FischerhütteToolStripMenuItem.Name = "FischerhütteToolStripMenuItem"
        Me.FischerhütteToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.FischerhütteToolStripMenuItem.Text = "Fischerhütte"
        '
        'PierToolStripMenuItem
        '
        Me.PierToolStripMenuItem.Name = "PierToolStripMenuItem"
        Me.PierToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.PierToolStripMenuItem.Text = "Pier"
        '
        'Kontor1ToolStripMenuItem
        '
        Me.Kontor1ToolStripMenuItem.Name = "Kontor1ToolStripMenuItem"
        Me.Kontor1ToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.Kontor1ToolStripMenuItem.Text = "Kontor 1"
        '
        'Kontor2ToolStripMenuItem
        '
        Me.Kontor2ToolStripMenuItem.Name = "Kontor2ToolStripMenuItem"
        Me.Kontor2ToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.Kontor2ToolStripMenuItem.Text = "Kontor 2"
        '
        'KleineWerftToolStripMenuItem
        '
        Me.KleineWerftToolStripMenuItem.Name = "KleineWerftToolStripMenuItem"
        Me.KleineWerftToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.KleineWerftToolStripMenuItem.Text = "Kleine Werft"
        '
        'Kontor3ToolStripMenuItem
        '
        Me.Kontor3ToolStripMenuItem.Name = "Kontor3ToolStripMenuItem"
        Me.Kontor3ToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.Kontor3ToolStripMenuItem.Text = "Kontor 3"
        '
        'Kontor4ToolStripMenuItem
        '
        Me.Kontor4ToolStripMenuItem.Name = "Kontor4ToolStripMenuItem"
        Me.Kontor4ToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.Kontor4ToolStripMenuItem.Text = "Kontor 4"
        '
        'GrosseWerftToolStripMenuItem
        '
        Me.GrosseWerftToolStripMenuItem.Name = "GrosseWerftToolStripMenuItem"
        Me.GrosseWerftToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.GrosseWerftToolStripMenuItem.Text = "Grosse Werft"
        '
        'FarmenUPlantagenToolStripMenuItem
        '
        Me.FarmenUPlantagenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.JagdhütteToolStripMenuItem, Me.SchaffarmToolStripMenuItem, Me.ForsthausToolStripMenuItem, Me.WaldToolStripMenuItem, Me.RinderfarmToolStripMenuItem, Me.TabakplantageToolStripMenuItem, Me.TabakfeldToolStripMenuItem, Me.WeingutToolStripMenuItem, Me.WeinstöckeToolStripMenuItem, Me.ZuckerrohrplantageToolStripMenuItem, Me.ZuckerrohrfeldToolStripMenuItem, Me.GewürzplantageToolStripMenuItem, Me.GewürzfeldToolStripMenuItem, Me.GetreidefarmToolStripMenuItem, Me.GetreidefeldToolStripMenuItem, Me.BaumwollplantageToolStripMenuItem, Me.BaumwollfeldToolStripMenuItem, Me.KakaoplantageToolStripMenuItem, Me.KakaofeldToolStripMenuItem})
        Me.FarmenUPlantagenToolStripMenuItem.Name = "FarmenUPlantagenToolStripMenuItem"
        Me.FarmenUPlantagenToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.FarmenUPlantagenToolStripMenuItem.Text = "Farmen u. Plantagen"
        '
        'JagdhütteToolStripMenuItem
        '
        Me.JagdhütteToolStripMenuItem.Name = "JagdhütteToolStripMenuItem"
        Me.JagdhütteToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.JagdhütteToolStripMenuItem.Text = "Jagdhütte"
        '
        'SchaffarmToolStripMenuItem
        '
        Me.SchaffarmToolStripMenuItem.Name = "SchaffarmToolStripMenuItem"
        Me.SchaffarmToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.SchaffarmToolStripMenuItem.Text = "Schaffarm"
        '
        'ForsthausToolStripMenuItem
        '
        Me.ForsthausToolStripMenuItem.Name = "ForsthausToolStripMenuItem"
        Me.ForsthausToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.ForsthausToolStripMenuItem.Text = "Forsthaus"
        '
        'WaldToolStripMenuItem
        '
        Me.WaldToolStripMenuItem.Name = "WaldToolStripMenuItem"
        Me.WaldToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.WaldToolStripMenuItem.Text = "Wald"
        '
        'RinderfarmToolStripMenuItem
        '
        Me.RinderfarmToolStripMenuItem.Name = "RinderfarmToolStripMenuItem"
        Me.RinderfarmToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.RinderfarmToolStripMenuItem.Text = "Rinderfarm"
        '
        'TabakplantageToolStripMenuItem
        '
        Me.TabakplantageToolStripMenuItem.Name = "TabakplantageToolStripMenuItem"
        Me.TabakplantageToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.TabakplantageToolStripMenuItem.Text = "Tabakplantage"
        '
        'TabakfeldToolStripMenuItem
        '
        Me.TabakfeldToolStripMenuItem.Name = "TabakfeldToolStripMenuItem"
        Me.TabakfeldToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.TabakfeldToolStripMenuItem.Text = "Tabakfeld"
        '
        'WeingutToolStripMenuItem
        '
        Me.WeingutToolStripMenuItem.Name = "WeingutToolStripMenuItem"
        Me.WeingutToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.WeingutToolStripMenuItem.Text = "Weingut"
        '
        'WeinstöckeToolStripMenuItem
        '
        Me.WeinstöckeToolStripMenuItem.Name = "WeinstöckeToolStripMenuItem"
        Me.WeinstöckeToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.WeinstöckeToolStripMenuItem.Text = "Weinstöcke"
        '
        'ZuckerrohrplantageToolStripMenuItem
        '
        Me.ZuckerrohrplantageToolStripMenuItem.Name = "ZuckerrohrplantageToolStripMenuItem"
        Me.ZuckerrohrplantageToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.ZuckerrohrplantageToolStripMenuItem.Text = "Zuckerrohrplantage"
        '
        'ZuckerrohrfeldToolStripMenuItem
        '
        Me.ZuckerrohrfeldToolStripMenuItem.Name = "ZuckerrohrfeldToolStripMenuItem"
        Me.ZuckerrohrfeldToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.ZuckerrohrfeldToolStripMenuItem.Text = "Zuckerrohrfeld"
        '
        'GewürzplantageToolStripMenuItem
        '
        Me.GewürzplantageToolStripMenuItem.Name = "GewürzplantageToolStripMenuItem"
        Me.GewürzplantageToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.GewürzplantageToolStripMenuItem.Text = "Gewürzplantage"
        '
        'GewürzfeldToolStripMenuItem
        '
        Me.GewürzfeldToolStripMenuItem.Name = "GewürzfeldToolStripMenuItem"
        Me.GewürzfeldToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.GewürzfeldToolStripMenuItem.Text = "Gewürzfeld"
        '
        'GetreidefarmToolStripMenuItem
        '
        Me.GetreidefarmToolStripMenuItem.Name = "GetreidefarmToolStripMenuItem"
        Me.GetreidefarmToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.GetreidefarmToolStripMenuItem.Text = "Getreidefarm"
        '
        'GetreidefeldToolStripMenuItem
        '
        Me.GetreidefeldToolStripMenuItem.Name = "GetreidefeldToolStripMenuItem"
        Me.GetreidefeldToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.GetreidefeldToolStripMenuItem.Text = "Getreidefeld"
        '
        'BaumwollplantageToolStripMenuItem
        '
        Me.BaumwollplantageToolStripMenuItem.Name = "BaumwollplantageToolStripMenuItem"
        Me.BaumwollplantageToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.BaumwollplantageToolStripMenuItem.Text = "Baumwollplantage"
        '
        'BaumwollfeldToolStripMenuItem
        '
        Me.BaumwollfeldToolStripMenuItem.Name = "BaumwollfeldToolStripMenuItem"
        Me.BaumwollfeldToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.BaumwollfeldToolStripMenuItem.Text = "Baumwollfeld"
        '
        'KakaoplantageToolStripMenuItem
        '
        Me.KakaoplantageToolStripMenuItem.Name = "KakaoplantageToolStripMenuItem"
        Me.KakaoplantageToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.KakaoplantageToolStripMenuItem.Text = "Kakaoplantage"
        '
        'KakaofeldToolStripMenuItem
        '
        Me.KakaofeldToolStripMenuItem.Name = "KakaofeldToolStripMenuItem"
        Me.KakaofeldToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.KakaofeldToolStripMenuItem.Text = "Kakaofeld"
        '
        'HandwerksbetriebeToolStripMenuItem
        '
        Me.HandwerksbetriebeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WebstubeToolStripMenuItem, Me.FleischereiToolStripMenuItem, Me.SteinmetzToolStripMenuItem, Me.TabakwarenToolStripMenuItem, Me.RumbrennereiToolStripMenuItem, Me.GetreidemühleToolStripMenuItem, Me.WassermühleToolStripMenuItem, Me.BäckereiToolStripMenuItem, Me.WerkzeugschmiedeToolStripMenuItem, Me.ErzschmelzeToolStripMenuItem, Me.SchwertschmiedeToolStripMenuItem, Me.WebereiToolStripMenuItem, Me.SchneidereiToolStripMenuItem, Me.KanonengiessereiToolStripMenuItem, Me.GoldschmiedeToolStripMenuItem, Me.MusketenbauerToolStripMenuItem})
        Me.HandwerksbetriebeToolStripMenuItem.Name = "HandwerksbetriebeToolStripMenuItem"
        Me.HandwerksbetriebeToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.HandwerksbetriebeToolStripMenuItem.Text = "Handwerksbetriebe"
        '
        'WebstubeToolStripMenuItem
        '
        Me.WebstubeToolStripMenuItem.Name = "WebstubeToolStripMenuItem"
        Me.WebstubeToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.WebstubeToolStripMenuItem.Text = "Webstube"
        '
        'FleischereiToolStripMenuItem
        '
        Me.FleischereiToolStripMenuItem.Name = "FleischereiToolStripMenuItem"
        Me.FleischereiToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.FleischereiToolStripMenuItem.Text = "Fleischerei"
        '
        'SteinmetzToolStripMenuItem
        '
        Me.SteinmetzToolStripMenuItem.Name = "SteinmetzToolStripMenuItem"
        Me.SteinmetzToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.SteinmetzToolStripMenuItem.Text = "Steinmetz"
        '
        'TabakwarenToolStripMenuItem
        '
        Me.TabakwarenToolStripMenuItem.Name = "TabakwarenToolStripMenuItem"
        Me.TabakwarenToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.TabakwarenToolStripMenuItem.Text = "Tabakwaren"
        '
        'RumbrennereiToolStripMenuItem
        '
        Me.RumbrennereiToolStripMenuItem.Name = "RumbrennereiToolStripMenuItem"
        Me.RumbrennereiToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.RumbrennereiToolStripMenuItem.Text = "Rumbrennerei"
        '
        'GetreidemühleToolStripMenuItem
        '
        Me.GetreidemühleToolStripMenuItem.Name = "GetreidemühleToolStripMenuItem"
        Me.GetreidemühleToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.GetreidemühleToolStripMenuItem.Text = "Getreidemühle"
        '
        'WassermühleToolStripMenuItem
        '
        Me.WassermühleToolStripMenuItem.Name = "WassermühleToolStripMenuItem"
        Me.WassermühleToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.WassermühleToolStripMenuItem.Text = "Wassermühle"
        '
        'BäckereiToolStripMenuItem
        '
        Me.BäckereiToolStripMenuItem.Name = "BäckereiToolStripMenuItem"
        Me.BäckereiToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.BäckereiToolStripMenuItem.Text = "Bäckerei"
        '
        'WerkzeugschmiedeToolStripMenuItem
        '
        Me.WerkzeugschmiedeToolStripMenuItem.Name = "WerkzeugschmiedeToolStripMenuItem"
        Me.WerkzeugschmiedeToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.WerkzeugschmiedeToolStripMenuItem.Text = "Werkzeugschmiede"
        '
        'ErzschmelzeToolStripMenuItem
        '
        Me.ErzschmelzeToolStripMenuItem.Name = "ErzschmelzeToolStripMenuItem"
        Me.ErzschmelzeToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.ErzschmelzeToolStripMenuItem.Text = "Erzschmelze"
        '
        'SchwertschmiedeToolStripMenuItem
        '
        Me.SchwertschmiedeToolStripMenuItem.Name = "SchwertschmiedeToolStripMenuItem"
        Me.SchwertschmiedeToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.SchwertschmiedeToolStripMenuItem.Text = "Schwertschmiede"
        '
        'WebereiToolStripMenuItem
        '
        Me.WebereiToolStripMenuItem.Name = "WebereiToolStripMenuItem"
        Me.WebereiToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.WebereiToolStripMenuItem.Text = "Weberei"
        '
        'SchneidereiToolStripMenuItem
        '
        Me.SchneidereiToolStripMenuItem.Name = "SchneidereiToolStripMenuItem"
        Me.SchneidereiToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.SchneidereiToolStripMenuItem.Text = "Schneiderei"
        '
        'KanonengiessereiToolStripMenuItem
        '
        Me.KanonengiessereiToolStripMenuItem.Name = "KanonengiessereiToolStripMenuItem"
        Me.KanonengiessereiToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.KanonengiessereiToolStripMenuItem.Text = "Kanonengiesserei"
        '
        'GoldschmiedeToolStripMenuItem
        '
        Me.GoldschmiedeToolStripMenuItem.Name = "GoldschmiedeToolStripMenuItem"
        Me.GoldschmiedeToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.GoldschmiedeToolStripMenuItem.Text = "Goldschmiede"
        '
        'MusketenbauerToolStripMenuItem
        '
        Me.MusketenbauerToolStripMenuItem.Name = "MusketenbauerToolStripMenuItem"
        Me.MusketenbauerToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.MusketenbauerToolStripMenuItem.Text = "Musketenbauer"
        '
        'VerteidigungsanlagenToolStripMenuItem
        '
        Me.VerteidigungsanlagenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PalisadeToolStripMenuItem, Me.HolztorToolStripMenuItem, Me.HolzwachturmToolStripMenuItem, Me.MauerToolStripMenuItem, Me.TorToolStripMenuItem, Me.WachturmToolStripMenuItem, Me.StadttorToolStripMenuItem, Me.BurgToolStripMenuItem, Me.GrosseBurgToolStripMenuItem, Me.FestungToolStripMenuItem})
        Me.VerteidigungsanlagenToolStripMenuItem.Name = "VerteidigungsanlagenToolStripMenuItem"
        Me.VerteidigungsanlagenToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.VerteidigungsanlagenToolStripMenuItem.Text = "Verteidigungsanlagen"
        '
        'PalisadeToolStripMenuItem
        '
        Me.PalisadeToolStripMenuItem.Name = "PalisadeToolStripMenuItem"
        Me.PalisadeToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.PalisadeToolStripMenuItem.Text = "Palisade"
        '
        'HolztorToolStripMenuItem
        '
        Me.HolztorToolStripMenuItem.Name = "HolztorToolStripMenuItem"
        Me.HolztorToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.HolztorToolStripMenuItem.Text = "Holztor"
        '
        'HolzwachturmToolStripMenuItem
        '
        Me.HolzwachturmToolStripMenuItem.Name = "HolzwachturmToolStripMenuItem"
        Me.HolzwachturmToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.HolzwachturmToolStripMenuItem.Text = "Holzwachturm"
        '
        'MauerToolStripMenuItem
        '
        Me.MauerToolStripMenuItem.Name = "MauerToolStripMenuItem"
        Me.MauerToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.MauerToolStripMenuItem.Text = "Mauer"
        '
        'TorToolStripMenuItem
        '
        Me.TorToolStripMenuItem.Name = "TorToolStripMenuItem"
        Me.TorToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.TorToolStripMenuItem.Text = "Tor"
        '
        'WachturmToolStripMenuItem
        '
        Me.WachturmToolStripMenuItem.Name = "WachturmToolStripMenuItem"
        Me.WachturmToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.WachturmToolStripMenuItem.Text = "Wachturm"
        '
        'StadttorToolStripMenuItem
        '
        Me.StadttorToolStripMenuItem.Name = "StadttorToolStripMenuItem"
        Me.StadttorToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.StadttorToolStripMenuItem.Text = "Stadttor"
        '
        'BurgToolStripMenuItem
        '
        Me.BurgToolStripMenuItem.Name = "BurgToolStripMenuItem"
        Me.BurgToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.BurgToolStripMenuItem.Text = "Burg"
        '
        'GrosseBurgToolStripMenuItem
        '
        Me.GrosseBurgToolStripMenuItem.Name = "GrosseBurgToolStripMenuItem"
        Me.GrosseBurgToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.GrosseBurgToolStripMenuItem.Text = "Grosse Burg"
        '
        'FestungToolStripMenuItem
        '
        Me.FestungToolStripMenuItem.Name = "FestungToolStripMenuItem"
        Me.FestungToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.FestungToolStripMenuItem.Text = "Festung"
        '
        'StrassenUBrückenToolStripMenuItem
        '
        Me.StrassenUBrückenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FeldwegToolStripMenuItem, Me.HolzbrückeToolStripMenuItem, Me.PflasterstrasseToolStripMenuItem, Me.SteinbrückeToolStripMenuItem, Me.Platz1ToolStripMenuItem, Me.Platz2ToolStripMenuItem, Me.Platz3ToolStripMenuItem, Me.ZierbaumToolStripMenuItem})
        Me.StrassenUBrückenToolStripMenuItem.Name = "StrassenUBrückenToolStripMenuItem"
        Me.StrassenUBrückenToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.StrassenUBrückenToolStripMenuItem.Text = "Strassen u. Brücken"
        '
        'FeldwegToolStripMenuItem
        '
        Me.FeldwegToolStripMenuItem.Name = "FeldwegToolStripMenuItem"
        Me.FeldwegToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.FeldwegToolStripMenuItem.Text = "Feldweg"
        '
        'HolzbrückeToolStripMenuItem
        '
        Me.HolzbrückeToolStripMenuItem.Name = "HolzbrückeToolStripMenuItem"
        Me.HolzbrückeToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.HolzbrückeToolStripMenuItem.Text = "Holzbrücke"
        '
        'PflasterstrasseToolStripMenuItem
        '
        Me.PflasterstrasseToolStripMenuItem.Name = "PflasterstrasseToolStripMenuItem"
        Me.PflasterstrasseToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.PflasterstrasseToolStripMenuItem.Text = "Pflasterstrasse"
        '
        'SteinbrückeToolStripMenuItem
        '
        Me.SteinbrückeToolStripMenuItem.Name = "SteinbrückeToolStripMenuItem"
        Me.SteinbrückeToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.SteinbrückeToolStripMenuItem.Text = "Steinbrücke"
        '
        'Platz1ToolStripMenuItem
        '
        Me.Platz1ToolStripMenuItem.Name = "Platz1ToolStripMenuItem"
        Me.Platz1ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.Platz1ToolStripMenuItem.Text = "Platz 1"
        '
        'Platz2ToolStripMenuItem
        '
        Me.Platz2ToolStripMenuItem.Name = "Platz2ToolStripMenuItem"
        Me.Platz2ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.Platz2ToolStripMenuItem.Text = "Platz 2"
        '
        'Platz3ToolStripMenuItem
        '
        Me.Platz3ToolStripMenuItem.Name = "Platz3ToolStripMenuItem"
        Me.Platz3ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.Platz3ToolStripMenuItem.Text = "Platz 3"
        '
        'ZierbaumToolStripMenuItem
        '
        Me.ZierbaumToolStripMenuItem.Name = "ZierbaumToolStripMenuItem"
        Me.ZierbaumToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.ZierbaumToolStripMenuItem.Text = "Zierbaum"
        '
        'BergbauToolStripMenuItem
        '
        Me.BergbauToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SteinbruchToolStripMenuItem, Me.ErzmineToolStripMenuItem, Me.GoldmineToolStripMenuItem, Me.TiefeErzmineToolStripMenuItem})
        Me.BergbauToolStripMenuItem.Name = "BergbauToolStripMenuItem"
        Me.BergbauToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.BergbauToolStripMenuItem.Text = "Bergbau"
        '
        'SteinbruchToolStripMenuItem
        '
        Me.SteinbruchToolStripMenuItem.Name = "SteinbruchToolStripMenuItem"
        Me.SteinbruchToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.SteinbruchToolStripMenuItem.Text = "Steinbruch"
        '
        'ErzmineToolStripMenuItem
        '
        Me.ErzmineToolStripMenuItem.Name = "ErzmineToolStripMenuItem"
        Me.ErzmineToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.ErzmineToolStripMenuItem.Text = "Erzmine"
        '
        'GoldmineToolStripMenuItem
        '
        Me.GoldmineToolStripMenuItem.Name = "GoldmineToolStripMenuItem"
        Me.GoldmineToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.GoldmineToolStripMenuItem.Text = "Goldmine"
        '
        'TiefeErzmineToolStripMenuItem
        '
        Me.TiefeErzmineToolStripMenuItem.Name = "TiefeErzmineToolStripMenuItem"
        Me.TiefeErzmineToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.TiefeErzmineToolStripMenuItem.Text = "Tiefe Erzmine"
        '
        'SchiffeToolStripMenuItem
        '
        Me.SchiffeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KleinesHandelsschiffToolStripMenuItem, Me.KleinesKriegsschiffToolStripMenuItem, Me.HandelsschiffToolStripMenuItem, Me.KriegsschiffToolStripMenuItem, Me.PiratenschiffToolStripMenuItem})
        Me.SchiffeToolStripMenuItem.Name = "SchiffeToolStripMenuItem"
        Me.SchiffeToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.SchiffeToolStripMenuItem.Text = "Schiffe"
        '
        'KleinesHandelsschiffToolStripMenuItem
        '
        Me.KleinesHandelsschiffToolStripMenuItem.Name = "KleinesHandelsschiffToolStripMenuItem"
        Me.KleinesHandelsschiffToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.KleinesHandelsschiffToolStripMenuItem.Text = "Kleines Handelsschiff"
        '
        'KleinesKriegsschiffToolStripMenuItem
        '
        Me.KleinesKriegsschiffToolStripMenuItem.Name = "KleinesKriegsschiffToolStripMenuItem"
        Me.KleinesKriegsschiffToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.KleinesKriegsschiffToolStripMenuItem.Text = "Kleines Kriegsschiff"
        '
        'HandelsschiffToolStripMenuItem
        '
        Me.HandelsschiffToolStripMenuItem.Name = "HandelsschiffToolStripMenuItem"
        Me.HandelsschiffToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.HandelsschiffToolStripMenuItem.Text = "Handelsschiff"
        '
        'KriegsschiffToolStripMenuItem
        '
        Me.KriegsschiffToolStripMenuItem.Name = "KriegsschiffToolStripMenuItem"
        Me.KriegsschiffToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.KriegsschiffToolStripMenuItem.Text = "Kriegsschiff"
        '
        'PiratenschiffToolStripMenuItem
        '
        Me.PiratenschiffToolStripMenuItem.Name = "PiratenschiffToolStripMenuItem"
        Me.PiratenschiffToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.PiratenschiffToolStripMenuItem.Text = "Piratenschiff"
        '
        'SoldatenToolStripMenuItem
        '
        Me.SoldatenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InfanteristToolStripMenuItem, Me.KavalleristToolStripMenuItem, Me.MusketierToolStripMenuItem, Me.KanonierToolStripMenuItem})
        Me.SoldatenToolStripMenuItem.Name = "SoldatenToolStripMenuItem"
        Me.SoldatenToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.SoldatenToolStripMenuItem.Text = "Soldaten"
        '
        'InfanteristToolStripMenuItem
        '
        Me.InfanteristToolStripMenuItem.Name = "InfanteristToolStripMenuItem"
        Me.InfanteristToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.InfanteristToolStripMenuItem.Text = "Infanterist"
        '
        'KavalleristToolStripMenuItem
        '
        Me.KavalleristToolStripMenuItem.Name = "KavalleristToolStripMenuItem"
        Me.KavalleristToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.KavalleristToolStripMenuItem.Text = "Kavallerist"
        '
        'MusketierToolStripMenuItem
        '
        Me.MusketierToolStripMenuItem.Name = "MusketierToolStripMenuItem"
        Me.MusketierToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.MusketierToolStripMenuItem.Text = "Musketier"
        '
        'KanonierToolStripMenuItem
        '
        Me.KanonierToolStripMenuItem.Name = "KanonierToolStripMenuItem"
        Me.KanonierToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.KanonierToolStripMenuItem.Text = "Kanonier"
        '
        'ProduktionsketteToolStripMenuItem
        '
        Me.ProduktionsketteToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NahrungToolStripMenuItem, Me.HandelsUBedarfsgüterToolStripMenuItem, Me.BergwerkeUWeiterverabeitungToolStripMenuItem})
        Me.ProduktionsketteToolStripMenuItem.Name = "ProduktionsketteToolStripMenuItem"
        Me.ProduktionsketteToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.ProduktionsketteToolStripMenuItem.Text = "Produktionsketten"
        '
        'NahrungToolStripMenuItem
        '
        Me.NahrungToolStripMenuItem.Name = "NahrungToolStripMenuItem"
        Me.NahrungToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.NahrungToolStripMenuItem.Text = "Nahrung"
        '
        'HandelsUBedarfsgüterToolStripMenuItem
        '
        Me.HandelsUBedarfsgüterToolStripMenuItem.Name = "HandelsUBedarfsgüterToolStripMenuItem"
        Me.HandelsUBedarfsgüterToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.HandelsUBedarfsgüterToolStripMenuItem.Text = "Handels u. Bedarfsgüter"
        '
        'BergwerkeUWeiterverabeitungToolStripMenuItem
        '
        Me.BergwerkeUWeiterverabeitungToolStripMenuItem.Name = "BergwerkeUWeiterverabeitungToolStripMenuItem"
        Me.BergwerkeUWeiterverabeitungToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.BergwerkeUWeiterverabeitungToolStripMenuItem.Text = "Bergwerke u. Weiterverabeitung"
        '
        'DiversesToolStripMenuItem
        '
        Me.DiversesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FreierHändlerToolStripMenuItem})
        Me.DiversesToolStripMenuItem.Name = "DiversesToolStripMenuItem"
        Me.DiversesToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.DiversesToolStripMenuItem.Text = "Diverses"
        '
        'FreierHändlerToolStripMenuItem
        '
        Me.FreierHändlerToolStripMenuItem.Name = "FreierHändlerToolStripMenuItem"
        Me.FreierHändlerToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.FreierHändlerToolStripMenuItem.Text = "Fahrender Händler"
        '
        'MaterialverbrauchToolStripMenuItem
        '
        Me.MaterialverbrauchToolStripMenuItem.Name = "MaterialverbrauchToolStripMenuItem"
        Me.MaterialverbrauchToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.MaterialverbrauchToolStripMenuItem.Text = "Materialverbrauch"
        '
        'ForderungenToolStripMenuItem
        '
        Me.ForderungenToolStripMenuItem.Name = "ForderungenToolStripMenuItem"
        Me.ForderungenToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.ForderungenToolStripMenuItem.Text = "Forderungen"
        '
        'MaterialrechnerToolStripMenuItem
        '
        Me.MaterialrechnerToolStripMenuItem.Name = "MaterialrechnerToolStripMenuItem"
        Me.MaterialrechnerToolStripMenuItem.Size = New System.Drawing.Size(102, 20)
        Me.MaterialrechnerToolStripMenuItem.Text = "Materialrechner"
        '
        'TastaturbelegungToolStripMenuItem
        '
        Me.TastaturbelegungToolStripMenuItem.Name = "TastaturbelegungToolStripMenuItem"
        Me.TastaturbelegungToolStripMenuItem.Size = New System.Drawing.Size(112, 20)
        Me.TastaturbelegungToolStripMenuItem.Text = "Tastaturbelegung"
        '
        'TippsTricksToolStripMenuItem
        '
        Me.TippsTricksToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Seite1ToolStripMenuItem, Me.Seite2ToolStripMenuItem, Me.Seite3ToolStripMenuItem, Me.Seite4ToolStripMenuItem, Me.Seite5ToolStripMenuItem})
        Me.TippsTricksToolStripMenuItem.Name = "TippsTricksToolStripMenuItem"
        Me.TippsTricksToolStripMenuItem.Size = New System.Drawing.Size(95, 20)
        Me.TippsTricksToolStripMenuItem.Text = "Tipps u. Tricks"
        '
        'Seite1ToolStripMenuItem
        '
        Me.Seite1ToolStripMenuItem.Name = "Seite1ToolStripMenuItem"
        Me.Seite1ToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.Seite1ToolStripMenuItem.Text = "Seite 1"
        '
        'Seite2ToolStripMenuItem
        '
        Me.Seite2ToolStripMenuItem.Name = "Seite2ToolStripMenuItem"
        Me.Seite2ToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.Seite2ToolStripMenuItem.Text = "Seite 2"
        '
        'Seite3ToolStripMenuItem
        '
        Me.Seite3ToolStripMenuItem.Name = "Seite3ToolStripMenuItem"
        Me.Seite3ToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.Seite3ToolStripMenuItem.Text = "Seite 3"
        '
        'Seite4ToolStripMenuItem
        '
        Me.Seite4ToolStripMenuItem.Name = "Seite4ToolStripMenuItem"
        Me.Seite4ToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.Seite4ToolStripMenuItem.Text = "Seite 4"
        '
        'Seite5ToolStripMenuItem
        '
        Me.Seite5ToolStripMenuItem.Name = "Seite5ToolStripMenuItem"
        Me.Seite5ToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.Seite5ToolStripMenuItem.Text = "Seite 5"
        '
        'LinksToolStripMenuItem
        '
        Me.LinksToolStripMenuItem.Name = "LinksToolStripMenuItem"
        Me.LinksToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.LinksToolStripMenuItem.Text = "Links"
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ÜberDasProgrammToolStripMenuItem, Me.WünscheAnregungenToolStripMenuItem, Me.KontaktToolStripMenuItem, Me.CopyrightToolStripMenuItem, Me.DanksagungenToolStripMenuItem, Me.HaftungToolStripMenuItem, Me.QuellenToolStripMenuItem, Me.VersionToolStripMenuItem})
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.InfoToolStripMenuItem.Text = "Info"
        '
        'ÜberDasProgrammToolStripMenuItem
        '
        Me.ÜberDasProgrammToolStripMenuItem.Name = "ÜberDasProgrammToolStripMenuItem"
        Me.ÜberDasProgrammToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.ÜberDasProgrammToolStripMenuItem.Text = "Über das Programm"
        '
        'WünscheAnregungenToolStripMenuItem
        '
        Me.WünscheAnregungenToolStripMenuItem.Name = "WünscheAnregungenToolStripMenuItem"
        Me.WünscheAnregungenToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.WünscheAnregungenToolStripMenuItem.Text = "Wünsche / Anregungen"
        '
        'KontaktToolStripMenuItem
        '
        Me.KontaktToolStripMenuItem.Name = "KontaktToolStripMenuItem"
        Me.KontaktToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.KontaktToolStripMenuItem.Text = "Kontakt"
        '
        'CopyrightToolStripMenuItem
        '
        Me.CopyrightToolStripMenuItem.Name = "CopyrightToolStripMenuItem"
        Me.CopyrightToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.CopyrightToolStripMenuItem.Text = "Copyright"
        '
        'DanksagungenToolStripMenuItem
        '
        Me.DanksagungenToolStripMenuItem.Name = "DanksagungenToolStripMenuItem"
        Me.DanksagungenToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.DanksagungenToolStripMenuItem.Text = "Danksagungen"
        '
        'HaftungToolStripMenuItem
        '
        Me.HaftungToolStripMenuItem.Name = "HaftungToolStripMenuItem"
        Me.HaftungToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.HaftungToolStripMenuItem.Text = "Haftung"
        '
        'QuellenToolStripMenuItem
        '
        Me.QuellenToolStripMenuItem.Name = "QuellenToolStripMenuItem"
        Me.QuellenToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.QuellenToolStripMenuItem.Text = "Quellen"
        '
        'VersionToolStripMenuItem
        '
        Me.VersionToolStripMenuItem.Name = "VersionToolStripMenuItem"
        Me.VersionToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.VersionToolStripMenuItem.Text = "Version"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(592, 687)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(608, 725)
        Me.MinimumSize = New System.Drawing.Size(608, 725)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Anno 1602 Datenbank 1.2.1"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
