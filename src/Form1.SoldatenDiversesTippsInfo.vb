Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Unit pages share one text layout: name, build cost, army cost and description, each block
    ''' separated by an empty line (two vbNewLine in a row). Keep this layout when adding units so
    ''' all pages read alike.
    ''' </summary>
    Private Sub InfanteristToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfanteristToolStripMenuItem.Click
        ' Assigning Text replaces the whole contents, and the result reads as four blocks: "Name:
        ' Infanterist", then "Baukosten:" over "Schwerter: 3", then "Heereskosten: 5", then
        ' "Beschreibung:" over the sentence. The text is set before the picture is loaded, so if
        ' Load throws, the box already shows this unit while the icon and the chart keep whatever
        ' state the previous topic left.
        TextBox1.Text = "Name: Infanterist" & vbNewLine & vbNewLine & "Baukosten:" & vbNewLine & "Schwerter: 3" & vbNewLine & vbNewLine & "Heereskosten: 5" & vbNewLine & vbNewLine & "Beschreibung:" & vbNewLine & "Der Infanterist ist ein Soldat der im Nahkampf an die Gegner rangeht."
        ' With evaluates img once, and every member that starts with a dot up to End With acts on
        ' that box; img2 after the block is addressed by its own name again.
        With img
            ' The path is relative, so it resolves against the current working directory, which
            ' the program's start sets to the program folder. Load reads the file synchronously
            ' and throws if it cannot, and no handler here catches that.
            .Load("Pictures/Infanterist.jpg")
            ' Assigning the form as parent on every call keeps the box on this form, whether or
            ' not it was already placed there.
            .Parent = Me
            ' The icon slot covers client x 250 to 349 and y 35 to 134. The chart slot starts at y
            ' 147, so rows 135 to 146 stay free and the two pictures never overlap, even though
            ' the icon's x range lies inside the chart's x range of 12 to 579.
            .Left = 250
            .Top = 35
            .Height = 100
            .Width = 100
            ' Show sets Visible to True, so the icon appears whatever its visibility was before.
            ' It runs after all four bounds are set, so it appears directly at 250,35 with size
            ' 100 by 100.
            .Show()
        End With
        ' Hiding the chart is what uncovers the new text when a chart topic was shown before.
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Follows the unit pattern above step by step; only the text and the file name differ, so a
    ''' layout change has to be copied into all four unit handlers.
    ''' </summary>
    Private Sub KavalleristToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KavalleristToolStripMenuItem.Click
        ' Same block order as the Infanterist page, with the same build cost of 3 Schwerter and an
        ' army cost of 8 instead of 5.
        TextBox1.Text = "Name: Kavallerist" & vbNewLine & vbNewLine & "Baukosten:" & vbNewLine & "Schwerter: 3" & vbNewLine & vbNewLine & "Heereskosten: 8" & vbNewLine & vbNewLine & "Beschreibung:" & vbNewLine & "Der Kavallerist ist ähnlich wie der Infanterist. Nur das der Kavallerist auf einem Pferd sitzt und damit schneller ist."
        With img
            .Load("Pictures/Kavallerist.jpg")
            .Parent = Me
            .Left = 250
            .Top = 35
            .Height = 100
            .Width = 100
            .Show()
        End With
        ' Runs after the icon is shown, so a failed Load above leaves img2 exactly as the previous
        ' topic left it.
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Unit handler with the same steps; the picture name Musketier.jpg matches the name in the
    ''' text.
    ''' </summary>
    Private Sub MusketierToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MusketierToolStripMenuItem.Click
        ' The build-cost label depends on the unit: here it is "Musketen: 4" rather than
        ' Schwerter, while the four blocks keep their order.
        TextBox1.Text = "Name: Musketier" & vbNewLine & vbNewLine & "Baukosten:" & vbNewLine & "Musketen: 4" & vbNewLine & vbNewLine & "Heereskosten: 10" & vbNewLine & vbNewLine & "Beschreibung:" & vbNewLine & "Das Musketier schiesst aus der Distanz auf Eure Gegner."
        With img
            .Load("Pictures/Musketier.jpg")
            .Parent = Me
            .Left = 250
            .Top = 35
            .Height = 100
            .Width = 100
            .Show()
        End With
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Last of the four unit handlers, with the same icon slot and the same chart hiding.
    ''' </summary>
    Private Sub KanonierToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KanonierToolStripMenuItem.Click
        ' Build cost reads "Kanonen: 2"; the army cost of 14 is the highest of the four units,
        ' which run 5, 8, 10 and 14.
        TextBox1.Text = "Name: Kanonier" & vbNewLine & vbNewLine & "Baukosten:" & vbNewLine & "Kanonen: 2" & vbNewLine & vbNewLine & "Heereskosten: 14" & vbNewLine & vbNewLine & "Beschreibung:" & vbNewLine & "Der Kanonier ist der Stärkste Soldat den es gibt. Leider auch der langsamste weil er die ganze Zeit eine Kanone schieben muss. Eignet sich aber hervorragend um gegnerische Gebäude zu zerstören."
        With img
            .Load("Pictures/Kanonier.jpg")
            .Parent = Me
            .Left = 250
            .Top = 35
            .Height = 100
            .Width = 100
            .Show()
        End With
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Chart topic: no text is set, so TextBox1 keeps whatever the previous topic wrote, hidden
    ''' behind the chart where they overlap.
    ''' </summary>
    Private Sub MaterialverbrauchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaterialverbrauchToolStripMenuItem.Click
        ' Chart topic: the small icon is placed in the same 100 by 100 slot the text topics use,
        ' then the large chart is loaded below it.
        With img
            .Load("Pictures/Materialverbrauch.jpg")
            .Parent = Me
            .Left = 250
            .Top = 35
            .Height = 100
            .Width = 100
            .Show()
        End With
        ' Hiding img2 before loading means that if the chart Load throws, the previous chart stays
        ' hidden instead of staying on screen next to the new icon.
        img2.Hide()
        ' Loads the chart into img2 and shows it in the large slot.
        With img2
            .Load("Pictures/Materialverb.jpg")
            .Parent = Me
            ' The chart slot spans client x 12 to 579 (12 + 568 - 1) and y 147 to 556 (147 + 410 -
            ' 1). Every chart handler and the form's Load use these four numbers.
            .Left = 12
            .Top = 147
            .Height = 410
            .Width = 568
            ' Show runs only after Load and all bounds succeed, so a partly set up chart is never
            ' made visible.
            .Show()
            ' BringToFront raises the chart above sibling controls in the z-order. Without it, any
            ' control that overlaps the 568 x 410 area and sits higher in the order would draw
            ' over the chart.
            .BringToFront()
        End With
    End Sub

    Private Sub TastaturbelegungToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TastaturbelegungToolStripMenuItem.Click
        ' Key bindings are shown in a separate window. Form3 is the default instance, so repeated
        ' clicks reuse one window and this form's icon, chart and text stay as they were.
        Form3.Show()
    End Sub

    ''' <summary>
    ''' Text topic with its own icon, Links.jpg, placed in the standard icon slot.
    ''' </summary>
    Private Sub LinksToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinksToolStripMenuItem.Click
        ' The addresses are plain text in the box; nothing here opens them when clicked.
        TextBox1.Text = "Links" & vbNewLine & vbNewLine & "AnnoZone" & vbNewLine & "www.annozone.de" & vbNewLine & vbNewLine & "AnnoPool" & vbNewLine & "www.annopool.de" & vbNewLine & vbNewLine & "Fritz' Homepage" & vbNewLine & "www.fritz-homepage.example" & vbNewLine & vbNewLine & "Karls Anno 1602 Inn" & vbNewLine & "www.karls-inn.example" & vbNewLine & vbNewLine & "Peters Anno 1602 HP" & vbNewLine & "www.peters-hp.example" & vbNewLine & vbNewLine & "Original Anno 1602 HP" & vbNewLine & "www.annomuseum.de/webseiten/SF/www.anno1602.de" & vbNewLine & vbNewLine & "AnnoWiki" & vbNewLine & "www.annowiki.de"
        ' The steps here match the unit handlers; only the file name changes.
        With img
            .Load("Pictures/Links.jpg")
            .Parent = Me
            .Left = 250
            .Top = 35
            .Height = 100
            .Width = 100
            .Show()
        End With
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Information page: a heading line, a blank line, then short paragraphs, each separated by a
    ''' blank line.
    ''' </summary>
    Private Sub ÜberDasProgrammToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÜberDasProgrammToolStripMenuItem.Click
        ' The heading is the first line of the text itself, not a "Name:" field, which sets the
        ' information pages apart from the unit and building pages.
        TextBox1.Text = "Über das Programm" & vbNewLine & vbNewLine & "Danke dass Sie meine Datenbank nutzen. Ich hoffe Sie haben viel Spass damit." & vbNewLine & vbNewLine & "Diese Datenbank soll dazu dienen dass man während des Spiels schnell auf den Desktop kann um etwas nachzuschlagen." & vbNewLine & vbNewLine & "In dieser Datenbank werden keine Cheats oder ähnliches veröffentlicht. Die Datenbank soll nur eine Hilfe zum Spiel sein."
        ' Info.jpg is the icon for all eight information pages in this file, from the about page
        ' to the version page, so replacing that one file changes the icon on all of them.
        With img
            .Load("Pictures/Info.jpg")
            .Parent = Me
            .Left = 250
            .Top = 35
            .Height = 100
            .Width = 100
            .Show()
        End With
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Same information-page pattern: heading, text, shared Info.jpg icon, chart hidden.
    ''' </summary>
    Private Sub WünscheAnregungenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WünscheAnregungenToolStripMenuItem.Click
        ' Heading line, a question, a contact line and a closing sentence, each separated by a
        ' blank line.
        TextBox1.Text = "Wünsche und Anregungen" & vbNewLine & vbNewLine & "Haben Sie Wünsche oder Anregungen?" & vbNewLine & vbNewLine & "Dann schreiben sie doch an: autor@mail.example" & vbNewLine & vbNewLine & "Der Autor wird sich dann so schnell wie möglich bei Ihnen melden."
        With img
            .Load("Pictures/Info.jpg")
            .Parent = Me
            .Left = 250
            .Top = 35
            .Height = 100
            .Width = 100
            .Show()
        End With
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Information page with the same steps as the other Info.jpg handlers.
    ''' </summary>
    Private Sub KontaktToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KontaktToolStripMenuItem.Click
        ' The closing paragraph ends with the credit line, with no line break after it.
        TextBox1.Text = "Kontakt" & vbNewLine & vbNewLine & "Würden Sie gerne dem Autor etwas mitteilen?" & vbNewLine & vbNewLine & "Dann schreiben Sie bitte an: autor@mail.example" & vbNewLine & vbNewLine & "Der Autor wird sich dann so schnell wie möglich bei Ihnen melden." & vbNewLine & vbNewLine & "Programmiert von Max Muster"
        With img
            .Load("Pictures/Info.jpg")
            .Parent = Me
            .Left = 250
            .Top = 35
            .Height = 100
            .Width = 100
            .Show()
        End With
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Information page listing rights per topic.
    ''' </summary>
    Private Sub CopyrightToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyrightToolStripMenuItem.Click
        ' The sections Bilder, Links, Daten and Produktionsketten each have a label line ending in
        ' a colon, with the text on the next line and a blank line between sections.
        TextBox1.Text = "Copyright" & vbNewLine & vbNewLine & "Bilder:" & vbNewLine & "Das Copyright der Bilder in der Datenbank liegt bei Ubisoft. Die genauen Rechte sind unten immer sichtbar angezeigt." & vbNewLine & vbNewLine & "Links:" & vbNewLine & "Das Copyright der verlinkten Internetseiten gehört dem jeweiligen Besitzer der Seite." & vbNewLine & vbNewLine & "Daten:" & vbNewLine & "Das Copyright der Daten gehört Ubisoft. Die Daten sind alle aus dem Original-Spiel in der Königsversion." & vbNewLine & vbNewLine & "Produktionsketten:" & vbNewLine & "Das Copyright der Produktionsketten gehört Sunflowers / Ubisoft. (Gefunden im Handbuch)"
        With img
            .Load("Pictures/Info.jpg")
            .Parent = Me
            .Left = 250
            .Top = 35
            .Height = 100
            .Width = 100
            .Show()
        End With
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Information page; the list below uses dash-prefixed lines with no blank lines between them,
    ''' unlike the tip pages.
    ''' </summary>
    Private Sub DanksagungenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DanksagungenToolStripMenuItem.Click
        TextBox1.Text = "Danksagungen" & vbNewLine & vbNewLine & "Herzlichen Dank an:" & vbNewLine & vbNewLine & "- Seefahrerin  -- Aus dem AnnoZone-Forum" & vbNewLine & "- Inselkoenig -- Aus dem AnnoZone-Forum" & vbNewLine & "- Kapitaen99 -- Aus dem AnnoZone-Forum" & vbNewLine & "- AnnoWiki -- www.annowiki.de" & vbNewLine & "- meinen Cousin der mir beim Programmieren geholfen hat"
        With img
            .Load("Pictures/Info.jpg")
            .Parent = Me
            .Left = 250
            .Top = 35
            .Height = 100
            .Width = 100
            .Show()
        End With
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Information page built from two titled sections.
    ''' </summary>
    Private Sub HaftungToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HaftungToolStripMenuItem.Click
        TextBox1.Text = "Haftung" & vbNewLine & vbNewLine & "Schäden / Probleme" & vbNewLine & vbNewLine & "Der Autor lehnt jede Haftung ab für Schäden oder Probleme die diese Software an Ihrem System macht." & vbNewLine & vbNewLine & "Links" & vbNewLine & vbNewLine & "Der Autor lehnt jede Haftung ab für Inhalte und Copyrights der verlinkten Seiten. Auch für Schäden (Virus,Trojaner, etc.) von besuchten Seiten haftet der Autor der Software nicht."
        With img
            .Load("Pictures/Info.jpg")
            .Parent = Me
            .Left = 250
            .Top = 35
            .Height = 100
            .Width = 100
            .Show()
        End With
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Information page listing sources, one per line, with no blank lines between entries.
    ''' </summary>
    Private Sub QuellenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuellenToolStripMenuItem.Click
        TextBox1.Text = "Quellen" & vbNewLine & vbNewLine & "Anno 1602 Königs-Edition" & vbNewLine & "AnnoZone - www.annozone.de" & vbNewLine & "Fritz' Homepage - www.fritz-homepage.example" & vbNewLine & "AnnoWiki - www.annowiki.de" & vbNewLine & "Handuch zu Anno 1602 Königs-Edition"
        With img
            .Load("Pictures/Info.jpg")
            .Parent = Me
            .Left = 250
            .Top = 35
            .Height = 100
            .Width = 100
            .Show()
        End With
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Shortest information page: a heading, a blank line and a single value.
    ''' </summary>
    Private Sub VersionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VersionToolStripMenuItem.Click
        ' The version number shown to the user is this literal text.
        TextBox1.Text = "Version" & vbNewLine & vbNewLine & "1.2.1"
        ' Uses the same shared icon as the other information pages.
        With img
            .Load("Pictures/Info.jpg")
            .Parent = Me
            .Left = 250
            .Top = 35
            .Height = 100
            .Width = 100
            .Show()
        End With
        img2.Hide()
    End Sub

    ''' <summary>
    ''' The three production-chain topics share the icon Produktionsketten.jpg and differ only in
    ''' the chart file they load.
    ''' </summary>
    Private Sub BergwerkeUWeiterverabeitungToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BergwerkeUWeiterverabeitungToolStripMenuItem.Click
        ' Production-chain topic: like the other chart topics it sets no text, so TextBox1 keeps
        ' the previous topic's text behind the chart.
        With img
            .Load("Pictures/Produktionsketten.jpg")
            .Parent = Me
            .Left = 250
            .Top = 35
            .Height = 100
            .Width = 100
            .Show()
        End With
        ' Hidden before the new chart loads, so a failed Load leaves no old chart showing.
        img2.Hide()
        With img2
            ' The file name contains a space. It is passed as one relative path string, so the
            ' space needs no quoting.
            .Load("Pictures/PK Berg.jpg")
            .Parent = Me
            .Left = 12
            .Top = 147
            .Height = 410
            .Width = 568
            .Show()
            .BringToFront()
        End With
    End Sub

    ''' <summary>
    ''' Same steps as the mining chain above; only the chart file differs.
    ''' </summary>
    Private Sub NahrungToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NahrungToolStripMenuItem.Click
        With img
            .Load("Pictures/Produktionsketten.jpg")
            .Parent = Me
            .Left = 250
            .Top = 35
            .Height = 100
            .Width = 100
            .Show()
        End With
        img2.Hide()
        With img2
            ' The chart file name starts with the same "PK " prefix as the other two
            ' production-chain charts.
            .Load("Pictures/PK Nahrung.jpg")
            .Parent = Me
            .Left = 12
            .Top = 147
            .Height = 410
            .Width = 568
            .Show()
            .BringToFront()
        End With
    End Sub

    ''' <summary>
    ''' Third production-chain topic, again with the shared Produktionsketten.jpg icon.
    ''' </summary>
    Private Sub HandelsUBedarfsgüterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HandelsUBedarfsgüterToolStripMenuItem.Click
        With img
            .Load("Pictures/Produktionsketten.jpg")
            .Parent = Me
            .Left = 250
            .Top = 35
            .Height = 100
            .Width = 100
            .Show()
        End With
        img2.Hide()
        With img2
            ' This file name contains spaces between several words; the file on disk must match it
            ' character for character.
            .Load("Pictures/PK Handel u Bedarf.jpg")
            .Parent = Me
            .Left = 12
            .Top = 147
            .Height = 410
            .Width = 568
            .Show()
            .BringToFront()
        End With
    End Sub

    ''' <summary>
    ''' The menu item and the picture file use the free-trader name, while the text heading uses a
    ''' different one. Both need changing together if the topic is renamed.
    ''' </summary>
    Private Sub FreierHändlerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FreierHändlerToolStripMenuItem.Click
        ' The storage line reads 3 x 10t, meaning 3 slots of 10 tonnes each, 30 tonnes in all.
        TextBox1.Text = "Name: Fahrender Händler" & vbNewLine & vbNewLine & "Lagerplatz: 3 x 10t" & vbNewLine & vbNewLine & "Beschreibung:" & vbNewLine & "Der freie Händler wird benötigt um mit Eingeborenen zu handeln." & vbNewLine & vbNewLine & "Diverses:" & vbNewLine & "- Der freie Händler kann nicht zerstört werden." & vbNewLine & vbNewLine & "- Obwohl der freie Händler ein Kampfmenü besitzt ist er keine militärische Einheit. Er kann zwar angreifen, macht aber keinen Schaden. Kann aber dazu genutzt werden um Vertäge zu brechen." & vbNewLine & vbNewLine & "- Pro Kontor ist ein Händler abrufbar. Wenn der Kontor abgerissen wird bleibt der Händler bestehen. Einmal gerufen kann er nicht wieder im Kontor abgestellt werden."
        ' The file name contains both a space and an umlaut, so the name on disk and the source
        ' encoding must both keep "ä" unchanged for Load to find it.
        With img
            .Load("Pictures/Freier Händler.jpg")
            .Parent = Me
            .Left = 250
            .Top = 35
            .Height = 100
            .Width = 100
            .Show()
        End With
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Start screen: welcome icon plus title chart. The chart stays up until the user picks a text
    ''' topic, which hides it.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs once, before the form is first shown, and sets the opening state: the welcome icon
        ' in the icon slot and the title image in the chart slot.
        With img
            .Load("Pictures/Willkommen.jpg")
            .Parent = Me
            .Left = 250
            .Top = 35
            .Height = 100
            .Width = 100
            .Show()
        End With
        ' Hiding img2 first follows the chart-topic order, so a failed Load of the title image
        ' leaves the chart slot empty.
        img2.Hide()
        ' Same position and size as every chart topic, so a later chart topic replaces this image
        ' in place.
        With img2
            ' Titelbild.jpg fills the chart slot until a text topic hides img2 or a chart topic
            ' loads a different image.
            .Load("Pictures/Titelbild.jpg")
            .Parent = Me
            .Left = 12
            .Top = 147
            .Height = 410
            .Width = 568
            .Show()
            ' Raising the title image here puts it in front of the text box from the first display
            ' on, wherever the two overlap.
            .BringToFront()
        End With
    End Sub

    ''' <summary>
    ''' The Materialrechner entry. Unlike MaterialverbrauchToolStripMenuItem, which draws its chart
    ''' inside this form, this one opens Form2.
    ''' </summary>
    Private Sub MaterialrechnerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaterialrechnerToolStripMenuItem.Click
        ' Form2 is the Visual Basic default instance, so repeated clicks show the same window
        ' instead of opening copies.
        Form2.Show()
    End Sub

    ''' <summary>
    ''' Tips are split over the pages Seite1 to Seite5. Each tip starts with a dash and is separated
    ''' from the next by an empty line. All tip pages use Tipps.jpg and hide the chart.
    ''' </summary>
    Private Sub Seite1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Seite1ToolStripMenuItem.Click
        ' Page 1 holds eight tips. Each later tip is preceded by two vbNewLine, giving one blank
        ' line between tips, and the text ends without a trailing line break.
        TextBox1.Text = "- Wenn die normale Erzmine nichts mehr fördert und sich über dem Berg das Logo noch dreht ist es ein grosses oder sogar unendliches Vorkommen." & vbNewLine & vbNewLine & "- Falls das Erzvorkommen in einem Vulkan ist und dieser ausbricht ist das Vorkommen danach weg. Egal ob Gold oder Eisen." & vbNewLine & vbNewLine & "- Ist das Erzvorkommen in einem Berg mit Wasserquelle kann es vorkommen dass die Mine geflutet und dadurch unrauchbar wird." & vbNewLine & vbNewLine & "- Schiffe mit fester Route immer ohne Kanonen losschicken. Dann meiden Sie Krieg und fahren einfach weiter." & vbNewLine & vbNewLine & "- Krieg mit den Eingeborenen führt zu vermehrten Dürren und einstürzenden Minen." & vbNewLine & vbNewLine & "- Feuer löschen mal anders. Speichert das Spiel sobald ein Feuer ausgebrochen ist und ladet es wieder. Das Feuer ist wie von Zauberhand weg. Krankheiten können so ebenfalls geheilt werden." & vbNewLine & vbNewLine & "- Die Durchschnittsbilanz kann man zurücksetzen indem man das Spiel speichert und wieder lädt." & vbNewLine & vbNewLine & "- Wenn Ihr während dem Spielen Grafikprobleme (Farben) habt, drückt mal auf die Pause-Taste um in den Pausebildschirm zu kommen. Ein nochmaliger Druck auf diese Taste bringt Euch wieder zurück ins Spiel ohne Farbprobleme."
        ' Tipps.jpg is the icon of all five tip pages.
        With img
            .Load("Pictures/Tipps.jpg")
            .Parent = Me
            .Left = 250
            .Top = 35
            .Height = 100
            .Width = 100
            .Show()
        End With
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Ship page layout: name, storage, cannon slots, top speed and description, each block
    ''' separated by an empty line.
    ''' </summary>
    Private Sub PiratenschiffToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PiratenschiffToolStripMenuItem.Click
        ' Ship page with four blocks after the name: storage in tonnes, cannon slots, top speed in
        ' knots and the description.
        TextBox1.Text = "Name: Piratenschiff" & vbNewLine & vbNewLine & "Lagerplatz: 250 Tonnen" & vbNewLine & vbNewLine & "Platz für Kanonen: 10" & vbNewLine & vbNewLine & "Geschwindigkeit: max. 22 Knoten" & vbNewLine & vbNewLine & "Beschreibung:" & vbNewLine & "Das Pratenschiff ist nur für die Piraten verfügbar. Es kann schon von Anfang an im Spiel sein oder während dem Spiel auftauchen. Sofern dies im Szenario aktiviert ist."
        With img
            ' The icon file is Pirat.jpg, which does not match the name in the text, so renaming
            ' the ship does not mean renaming this file.
            .Load("Pictures/Pirat.jpg")
            .Parent = Me
            .Left = 250
            .Top = 35
            .Height = 100
            .Width = 100
            .Show()
        End With
        img2.Hide()
    End Sub

    Private Sub Seite2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Seite2ToolStripMenuItem.Click
        ' Page 2 holds eight tips in the same dash and blank-line format as page 1.
        TextBox1.Text = "- Vollbeladene Schiffe fahren langsamer als leere Schiffe" & vbNewLine & vbNewLine & "- Piraten können je nach Einstellung des Szenarios immer wieder erscheinen" & vbNewLine & vbNewLine & "- Es ist möglich dass Piraten eine vernichtete Siedlung irgendwo anders wieder aufbauen." & vbNewLine & vbNewLine & "- Wenn Ihr bei einem Schiff die weisse Flagge hisst und speichert ist die Flagge nach dem Laden weg." & vbNewLine & vbNewLine & "- Die Steuern am besten am Schieberegler selbst einstellen. So kann man mehr rausholen." & vbNewLine & vbNewLine & "- Wenn ein Produkionsgut nur zu 50% wächst, die verdorrten Felder abreissen. Dann läuft der Farmer schneller darüber." & vbNewLine & vbNewLine & "- Falls ein Produktiongut bei Euch gar nicht wächst ist das nicht so schlimm. Importiert 1t davon und dies reicht schon damit die Einwohner Ihre Häuser ausbauen." & vbNewLine & vbNewLine & "- Plätze können über Feldwege oder Strassen gebaut werden. Können jedoch selbst nicht überbaut werden. Man muss die Plätze zuerst von Hand entfernen damit man einen anderen Weg oder Platz darüber bauen kann."
        With img
            .Load("Pictures/Tipps.jpg")
            .Parent = Me
            .Left = 250
            .Top = 35
            .Height = 100
            .Width = 100
            .Show()
        End With
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Citizens' demands are shown only as a chart, so like the other chart topics this sets no
    ''' text.
    ''' </summary>
    Private Sub ForderungenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForderungenToolStripMenuItem.Click
        ' Chart topic: the Forderung.jpg icon goes in the icon slot and the demands chart fills
        ' the chart slot.
        With img
            .Load("Pictures/Forderung.jpg")
            .Parent = Me
            .Left = 250
            .Top = 35
            .Height = 100
            .Width = 100
            .Show()
        End With
        img2.Hide()
        With img2
            ' The chart file Fordertab.jpg and the icon Forderung.jpg have different names and are
            ' separate images.
            .Load("Pictures/Fordertab.jpg")
            .Parent = Me
            .Left = 12
            .Top = 147
            .Height = 410
            .Width = 568
            .Show()
            .BringToFront()
        End With
    End Sub

    Private Sub Seite3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Seite3ToolStripMenuItem.Click
        ' Page 3 holds eight tips in the shared tip format.
        TextBox1.Text = "- Brennt Euch eine Brücke durch einen Vulkanausbruch ab könnt Ihr diese mit einem Platz überbauen und so feuerfest machen." & vbNewLine & vbNewLine & "- Sind im Einzugsbereich Eures Kontors Plätze und Ihr verliert Euren Kontor, so könnt Ihr die Plätze nicht mehr abreissen." & vbNewLine & vbNewLine & "- Wollt Ihr Eure Schiffe im Hafen vor Piraten schützen so hisst die weisse Flagge. Sobald Ihr aber Euer Schiff bewegt ist die Flagge wieder weg." & vbNewLine & vbNewLine & "- Man kann ohne Cheaten maximal 33 Schiffe gleichzeitig haben." & vbNewLine & vbNewLine & "- Krankheiten brechen aus sobald Bürger in der Inselwelt existieren. Egal ob beim Gegner oder bei Euch." & vbNewLine & vbNewLine & "- Um ein Gebäude freizuschalten muss die nötige Einwohnerzahl der jeweiligen Stufe auf einer Insel leben." & vbNewLine & vbNewLine & "- Um die Verkaufsbilanz zu pushen kann man ein Schiff mit einer verlangten Ware bei einem Handelspartner vor dem Kontor parken. Das Spiel speichern und wieder laden und dann die Ware verkaufen." & vbNewLine & vbNewLine & "- Man kann über Bauruinen einfach ein neues Gebäude platzieren. Wege und Felder können aber nicht über eine Bauruine gebaut werden ohne diese vorher abzureissen. Wege und Felder können nur über sich selbst gebaut werden. Nach einem Vulkanausbruch kann das zum Beispiel passieren."
        With img
            .Load("Pictures/Tipps.jpg")
            .Parent = Me
            .Left = 250
            .Top = 35
            .Height = 100
            .Width = 100
            .Show()
        End With
        img2.Hide()
    End Sub

    Private Sub Seite4ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Seite4ToolStripMenuItem.Click
        ' Page 4 holds seven tips; the last one ends the text with no trailing line break.
        TextBox1.Text = "- Verschenkt man mit seinem eigenen Schiff mit gehisster Flagge Ware an die Piraten, verkaufen Sie das Gleiche nachher in dreifacher Menge bei Ihrem Kontor." & vbNewLine & vbNewLine & "- Wenn eine Krankheit ausbricht wird der Zähler für die Zufriedenheit (30min) wieder auf Null gesetzt." & vbNewLine & vbNewLine & "- Produktion und Wohnbereiche am besten strikt trennen damit der Dieb Eure Marktkarren nicht überfallen kann." & vbNewLine & vbNewLine & "- Sobald irgend jemand in der Inselwelt eine Eisenmine hat verkauft der Händler Eisen. Vorausgesetzt es gibt den freien Händler. Werkzeug verkauft er allerdings immer wenn er erscheint." & vbNewLine & vbNewLine & "- Pro weiteren errichteten Kontor erscheinen, wenn aktiviert, mehr freie Händler." & vbNewLine & vbNewLine & "- Übergibt man den Piraten per Schiff mit gehisster Flagge Baumaterialien kann es mit etwas Glück sein dass er sesshaft wird. Er siedelt allerdings normalerweise nur auf kleineren Inseln wenn überhaupt. Es kann aber anscheinend sogar vorkommen dass die Piraten auch grössere Inseln bevölkern." & vbNewLine & vbNewLine & "- Wenn man einmal die benötigte Anzahl Einwohner hatte um ein Gebäude freizuschalten bleibt dies freigeschalten. Egal ob Ihr danach wieder weniger Einwohner habt."
        With img
            .Load("Pictures/Tipps.jpg")
            .Parent = Me
            .Left = 250
            .Top = 35
            .Height = 100
            .Width = 100
            .Show()
        End With
        img2.Hide()
    End Sub

    Private Sub Seite5ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Seite5ToolStripMenuItem.Click
        ' Page 5 holds only two tips, so the text box shows much less text here than on the other
        ' tip pages.
        TextBox1.Text = "- Reisst Ihr alle Wälder auf einer Insel ab wird das Wild da verschwinden und der Jäger hat nichts mehr zu tun." & vbNewLine & vbNewLine & "- Die Nahrungsversorgung sollte nicht nur mit Getreide gemacht werden. Rinderfarmen und Fischer werden von Dürren nicht befallen."
        ' Same icon steps as the other tip pages; the chart is hidden afterwards so the tips are
        ' not covered.
        With img
            .Load("Pictures/Tipps.jpg")
            .Parent = Me
            .Left = 250
            .Top = 35
            .Height = 100
            .Width = 100
            .Show()
        End With
        img2.Hide()
    End Sub
End Class
