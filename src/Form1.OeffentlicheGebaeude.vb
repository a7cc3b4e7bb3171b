' Shows reference entries for buildings: each menu item's Click handler replaces TextBox1's
' content with a fixed, multi-line description of one building and loads that building's picture
' into img at a fixed spot on the form. Every handler runs the same steps in the same order: write
' the text, load the image file, attach img to the form, set its position and size, show img, hide
' img2. A handler that runs to completion therefore leaves img visible with the new picture and
' img2 hidden. No state is kept between clicks beyond what the controls hold, so the handlers can
' run in any order and any number of times. Any other part of Form1 that names a base class must
' name the same Form.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Wired to this menu item's Click event by the Handles clause; sender and e are never read, so
    ''' the handler behaves the same whichever way the event is raised.
    ''' </summary>
    Private Sub WohnhausPioniereToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WohnhausPioniereToolStripMenuItem.Click

        ' The entry is one literal string joined with &; each vbNewLine is a carriage return plus
        ' line feed, so two in a row leave a blank line between blocks. Assigning Text replaces
        ' the previous entry instead of appending to it. Residential entries carry a "Platz für
        ' Bewohner" line and no Betriebskosten line, unlike the non-residential entries further
        ' down.
        TextBox1.Text = ("Name: Wohnhaus Pioniere" & vbNewLine & vbNewLine & "Platz für Bewohner: 2" & vbNewLine & vbNewLine & "Baukosten:" & vbNewLine & "Gold: ---" & vbNewLine & "Werkzeuge: ---" & vbNewLine & "Holz: 3" & vbNewLine & "Ziegel: ---" & vbNewLine & vbNewLine & "Verfügbar ab: Beginn" & vbNewLine & vbNewLine & "Grösse: 2x2" & vbNewLine & vbNewLine & "Beschreibung:" & vbNewLine & "Dies ist das einzige Haus das manuell gebaut werden kann. Sobald die Pioniere Ihre Bedürfnisse erfüllt haben werden Sie Ihr Haus auf die nächste Stufe ausbauen.")
        ' Load reads the file synchronously and throws if it is missing or not a readable image. A
        ' relative path like this one is resolved against the process's current working directory,
        ' which the program's start sets to the folder of the executable. The text box is filled
        ' first, so if this throws, TextBox1 already shows the new building while the rest of the
        ' handler is skipped: img keeps its old position and visibility, and img2 is not hidden.
        img.Load("Pictures/Wohnhaus Pioniere.jpg")
        ' Assigning Parent makes img a child of this form. If it already belongs to the form,
        ' nothing changes; if it sat in another container, it is moved out of it, so the
        ' coordinates below are measured from the form's client area.
        img.Parent = Me
        ' Left and Top are pixel offsets from the parent's top-left corner. Every handler uses 250
        ' and 35, so all pictures appear in the same shared frame.
        img.Left = 250
        img.Top = 35
        ' Height and Width are reassigned on every click, so a size change made elsewhere between
        ' clicks is undone here. Because each handler repeats these values, changing the frame
        ' means editing every handler in this file.
        img.Height = 100
        img.Width = 100
        ' Show sets Visible to True. It matters when img starts hidden or was hidden elsewhere,
        ' and it has no effect when img is already showing.
        img.Show()
        ' Hiding img2 keeps it from staying on screen next to or over the picture just loaded;
        ' calling Hide on a control that is already hidden changes nothing.
        img2.Hide()
    End Sub
    ''' <summary>
    ''' Same sequence as the Pioniere handler; only the text literal and the file path differ.
    ''' </summary>
    Private Sub WohnhausSiedlerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WohnhausSiedlerToolStripMenuItem.Click

        ' The four cost lines appear in the order Gold, Werkzeuge, Holz, Ziegel in every entry,
        ' with "---" where no amount is listed, so all entries read in the same shape.
        TextBox1.Text = ("Name: Wohnhaus Siedler" & vbNewLine & vbNewLine & "Platz für Bewohner: 6" & vbNewLine & vbNewLine & "Baukosten:" & vbNewLine & "Gold: ---" & vbNewLine & "Werkzeuge: 1" & vbNewLine & "Holz: 3" & vbNewLine & "Ziegel: ---" & vbNewLine & vbNewLine & "Verfügbar ab: Ausbaustufe der Pioniere" & vbNewLine & vbNewLine & "Grösse: 2x2" & vbNewLine & vbNewLine & "Beschreibung:" & vbNewLine & "Dieses schöne Haus ist die Baustufe nach den Pionieren. Hier drin wohnen die Siedler. Auch bei den Siedlern ist es so dass Sie Ihre Bedürfnisse gerne erfüllt haben damit Sie Ihr Haus nochmal ausbauen. Dieses Haus kann nicht von Hand gebaut werden.")
        ' Nothing else links an entry to its picture. Renaming the image file on disk means
        ' changing this literal, or Load fails for this item only.
        img.Load("Pictures/Wohnhaus Siedler.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub
    ''' <summary>
    ''' Third housing entry. Each Wohnhaus entry's "Verfügbar ab" line names the tier before it,
    ''' which chains the five residential entries in sequence.
    ''' </summary>
    Private Sub WohnhausBürgerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WohnhausBürgerToolStripMenuItem.Click

        ' "Platz für Bewohner" goes 2, 6, 15, 25, 40 across the five Wohnhaus entries. These
        ' numbers are display text only and are never parsed or compared anywhere in this file.
        TextBox1.Text = ("Name: Wohnhaus Bürger" & vbNewLine & vbNewLine & "Platz für Bewohner: 15" & vbNewLine & vbNewLine & "Baukosten:" & vbNewLine & "Gold: ---" & vbNewLine & "Werkzeuge: 2" & vbNewLine & "Holz: 2" & vbNewLine & "Ziegel: 6" & vbNewLine & vbNewLine & "Verfügbar ab: Ausbaustufe der Siedler" & vbNewLine & vbNewLine & "Grösse: 2x2" & vbNewLine & vbNewLine & "Beschreibung:" & vbNewLine & "Dies ist das dritte Haus der Bewohner. Wenn die Siedler ausgebaut haben wohnen in diesen Häusern die Bürger. Wenn auch Ihre Bedürfnisse erfüllt sind werden Sie Ihr Haus ausbauen. Dieses Haus kann nicht von Hand gebaut werden.")
        ' The path contains the character ü, so the file on disk must carry exactly this name. The
        ' forward slash works because .NET on Windows accepts both slash characters as directory
        ' separators.
        img.Load("Pictures/Wohnhaus Bürger.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub
    ''' <summary>
    ''' Fourth housing entry; its text follows the same block order as the three before it.
    ''' </summary>
    Private Sub WohnhausKaufleuteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WohnhausKaufleuteToolStripMenuItem.Click

        ' Ziegel goes ---, ---, 6, 9, 12 across the five Wohnhaus entries; only the last three
        ' housing entries list a Ziegel amount.
        TextBox1.Text = ("Name: Wohnhaus Kaufleute" & vbNewLine & vbNewLine & "Platz für Bewohner: 25" & vbNewLine & vbNewLine & "Baukosten:" & vbNewLine & "Gold: ---" & vbNewLine & "Werkzeuge: 3" & vbNewLine & "Holz: 3" & vbNewLine & "Ziegel: 9" & vbNewLine & vbNewLine & "Verfügbar ab: Ausbaustufe der Bürger" & vbNewLine & vbNewLine & "Grösse: 2x2" & vbNewLine & vbNewLine & "Beschreibung:" & vbNewLine & "In diesen Häusern wohnen die Kaufleute. Sie sind die zweitletzte Entwicklung der Einwohner. Sobald auch Ihre Bedürfnisse erfüllt sind werden die Häuser noch einmal ausgebaut. Dieses Haus kann nicht von Hand gebaut werden.")
        img.Load("Pictures/Wohnhaus Kaufleute.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub
    ''' <summary>
    ''' Last housing entry; the handler body is otherwise identical to the other four.
    ''' </summary>
    Private Sub WohnhausAristokratenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WohnhausAristokratenToolStripMenuItem.Click

        ' This text's "Verfügbar ab" line points back to Kaufleute, closing the chain that began
        ' at "Beginn" for the Pioniere house.
        TextBox1.Text = ("Name: Wohnhaus Aristokraten" & vbNewLine & vbNewLine & "Platz für Bewohner: 40" & vbNewLine & vbNewLine & "Baukosten:" & vbNewLine & "Gold: ---" & vbNewLine & "Werkzeuge: 3" & vbNewLine & "Holz: 3" & vbNewLine & "Ziegel: 12" & vbNewLine & vbNewLine & "Verfügbar ab: Ausbaustufe der Kaufleute" & vbNewLine & vbNewLine & "Grösse: 2x2" & vbNewLine & vbNewLine & "Beschreibung:" & vbNewLine & "Dieses prunkvolle Gebäude ist die letzte Stufe der Einwohner. Sie nennen sich Aristokraten und werden nicht mehr ausbauen. Erfüllt trotzdem Ihre Bedürfnisse damit sie mehr Steuern zahlen. Dieses Haus kann nicht von Hand gebaut werden.")
        img.Load("Pictures/Wohnhaus Aristokraten.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub
    ''' <summary>
    ''' The non-residential entries start here.
    ''' </summary>
    Private Sub MarktplatzToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MarktplatzToolStripMenuItem.Click

        ' From here on, a Betriebskosten block follows the costs and there is no "Platz für
        ' Bewohner" line. This entry also has a "Zusätzlicher Lagerplatz" block between Grösse and
        ' Beschreibung, which no other entry in this file has.
        TextBox1.Text = ("Name: Marktplatz" & vbNewLine & vbNewLine & "Baukosten:" & vbNewLine & "Gold: 200" & vbNewLine & "Werkzeuge: 4" & vbNewLine & "Holz: 10" & vbNewLine & "Ziegel: ---" & vbNewLine & vbNewLine & "Betriebskosten: 10" & vbNewLine & vbNewLine & "Verfügbar ab: Beginn" & vbNewLine & vbNewLine & "Grösse: 3x4" & vbNewLine & vbNewLine & "Zusätzlicher Lagerplatz: 10t" & vbNewLine & vbNewLine & "Beschreibung:" & vbNewLine & "Der Marktplatz dient um Euer Einzugsgebiet zu vergrössern. Nützlicherweise bekommt man mit dem Marktplatz auch gleich noch 10 Tonnen Lagerkapazität geschenkt. Dieses Gebäude wird schon benötigt damit die Pioniere Ihr Haus ausbauen.")
        img.Load("Pictures/Marktplatz.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub
    ''' <summary>
    ''' Chapel entry; structurally the plainest non-residential entry, with no optional blocks.
    ''' </summary>
    Private Sub KapelleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KapelleToolStripMenuItem.Click

        ' "Verfügbar ab: Beginn" appears only on entries that can be built from the start: here,
        ' Marktplatz, Fischerhütte and the Pioniere house.
        TextBox1.Text = ("Name: Kapelle" & vbNewLine & vbNewLine & "Baukosten:" & vbNewLine & "Gold: 100" & vbNewLine & "Werkzeuge: 2" & vbNewLine & "Holz: 5" & vbNewLine & "Ziegel: ---" & vbNewLine & vbNewLine & "Betriebskosten: 5" & vbNewLine & vbNewLine & "Verfügbar ab: Beginn" & vbNewLine & vbNewLine & "Grösse: 1x2" & vbNewLine & vbNewLine & "Beschreibung:" & vbNewLine & "Die Kapelle ist ein kleines Gotteshaus in das Eure Einwohner gehen werden. Dieses Gebäude wird schon von den Pionieren verlangt damit Sie ausbauen.")
        img.Load("Pictures/Kapelle.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub
    ''' <summary>
    ''' From this entry on, the "Verfügbar ab" line gives a population count together with a
    ''' resident tier instead of "Beginn".
    ''' </summary>
    Private Sub FeuerwehrToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FeuerwehrToolStripMenuItem.Click

        ' Because the description is a single literal, updating a number such as Betriebskosten
        ' means editing the text inside this string; there is no table or variable to change.
        TextBox1.Text = ("Name: Feuerwehr" & vbNewLine & vbNewLine & "Baukosten:" & vbNewLine & "Gold: 150" & vbNewLine & "Werkzeuge: 3" & vbNewLine & "Holz: 5" & vbNewLine & "Ziegel: ---" & vbNewLine & vbNewLine & "Betriebskosten: 15" & vbNewLine & vbNewLine & "Verfügbar ab: 15 Siedler" & vbNewLine & vbNewLine & "Grösse: 2x2" & vbNewLine & vbNewLine & "Beschreibung:" & vbNewLine & "Die Feuerwehr ist sehr nützlich wenn es irgendwo bei Euch brennt. Sobald ein Gebäude im Einzugsbereich der Feuerwehr in Brand gerät rückt ein Löschzug aus und das brennende Gebäude wird gelöscht.")
        img.Load("Pictures/Feuerwehr.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub
    ''' <summary>
    ''' Tavern entry; the handler differs from the others only in its text and file path.
    ''' </summary>
    Private Sub WirtshausToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WirtshausToolStripMenuItem.Click

        ' Unlike the earlier non-residential entries, this one lists a Ziegel amount.
        TextBox1.Text = ("Name: Wirtshaus" & vbNewLine & vbNewLine & "Baukosten:" & vbNewLine & "Gold: 250" & vbNewLine & "Werkzeuge: 3" & vbNewLine & "Holz: 4" & vbNewLine & "Ziegel: 6" & vbNewLine & vbNewLine & "Betriebskosten: 15" & vbNewLine & vbNewLine & "Verfügbar ab: 50 Siedler" & vbNewLine & vbNewLine & "Grösse: 2x3" & vbNewLine & vbNewLine & "Beschreibung:" & vbNewLine & "Im Wirtshaus gibt es Speis und Trank für alle Eure Einwohner. Die Siedler werden dieses Gebäude verlangen damit Sie Ihre Häuser zur Bürgerstufe ausbauen.")
        img.Load("Pictures/Wirtshaus.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub
    ''' <summary>
    ''' School entry; same handler shape as the rest.
    ''' </summary>
    Private Sub SchuleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchuleToolStripMenuItem.Click

        ' Entries that share a prerequisite sentence, such as this one and the tavern, repeat it
        ' word for word in their own literals, so a change to that sentence must be made in each
        ' one.
        TextBox1.Text = ("Name: Schule" & vbNewLine & vbNewLine & "Baukosten:" & vbNewLine & "Gold: 300" & vbNewLine & "Werkzeuge: 4" & vbNewLine & "Holz: 5" & vbNewLine & "Ziegel: 5" & vbNewLine & vbNewLine & "Betriebskosten: 30" & vbNewLine & vbNewLine & "Verfügbar ab: 100 Siedler" & vbNewLine & vbNewLine & "Grösse: 2x2" & vbNewLine & vbNewLine & "Beschreibung:" & vbNewLine & "Die Schule wird benötigt damit Eure Einwohner eine Grundausbildung geniessen können. Die Siedler werden dieses Gebäude verlangen damit Sie Ihre Häuser zur Bürgerstufe ausbauen.")
        img.Load("Pictures/Schule.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub
    ''' <summary>
    ''' Doctor entry; one of two entries with an extra block after the description.
    ''' </summary>
    Private Sub ArztToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArztToolStripMenuItem.Click

        ' After the description comes a "Diverses" block, separated by a blank line; Badehaus is
        ' the only other entry here with that block.
        TextBox1.Text = ("Name: Arzt" & vbNewLine & vbNewLine & "Baukosten:" & vbNewLine & "Gold: 450" & vbNewLine & "Werkzeuge: 4" & vbNewLine & "Holz: 4" & vbNewLine & "Ziegel: 9" & vbNewLine & vbNewLine & "Betriebskosten: 30" & vbNewLine & vbNewLine & "Verfügbar ab: 50 Bürger" & vbNewLine & vbNewLine & "Grösse: 2x2" & vbNewLine & vbNewLine & "Beschreibung:" & vbNewLine & "Der Arzt rückt aus sobald sich einer Eurer Einwohner erkrankt hat. Dies erkennt man gut am entsprechenden Symbol das sich dann über dem Haus dreht." & vbNewLine & vbNewLine & "Diverses:" & vbNewLine & "Der Arzt gehr bis zu vier Gebäude hintereinander durch zum behandeln. Aber nur wenn das vorderste von der Krankheit befallen ist.")
        img.Load("Pictures/Arzt.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub
    ''' <summary>
    ''' Gallows entry; same handler shape.
    ''' </summary>
    Private Sub GalgenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GalgenToolStripMenuItem.Click

        ' Its "Verfügbar ab" line is tied to Bürger, like the doctor entry before it.
        TextBox1.Text = ("Name: Galgen" & vbNewLine & vbNewLine & "Baukosten:" & vbNewLine & "Gold: 100" & vbNewLine & "Werkzeuge: 1" & vbNewLine & "Holz: 2" & vbNewLine & "Ziegel: ---" & vbNewLine & vbNewLine & "Betriebskosten: 20" & vbNewLine & vbNewLine & "Verfügbar ab: 100 Bürger" & vbNewLine & vbNewLine & "Grösse: 1x1" & vbNewLine & vbNewLine & "Beschreibung:" & vbNewLine & "Der Galgen soll dazu dienen die Diebe abzuschrecken die Eure Handelskarren überfallen. Allerdings ist nicht nachgewiesen dass dies auch wirklich funktioniert.")
        img.Load("Pictures/Galgen.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub
    ''' <summary>
    ''' Church entry; same handler shape.
    ''' </summary>
    Private Sub KircheToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KircheToolStripMenuItem.Click

        ' Size "3x4" here matches Marktplatz and Badehaus. The Grösse values are plain text in
        ' each literal and are not read or compared anywhere in this file.
        TextBox1.Text = ("Name: Kirche" & vbNewLine & vbNewLine & "Baukosten:" & vbNewLine & "Gold: 1600" & vbNewLine & "Werkzeuge: 7" & vbNewLine & "Holz: 7" & vbNewLine & "Ziegel: 25" & vbNewLine & vbNewLine & "Betriebskosten: 50" & vbNewLine & vbNewLine & "Verfügbar ab: 150 Bürger" & vbNewLine & vbNewLine & "Grösse: 3x4" & vbNewLine & vbNewLine & "Beschreibung:" & vbNewLine & "Die Kirche ist das mittlere Gotteshaus. Sobald Ihr die Kirche gebaut habt könnt Ihr alle Kapellen im Einzugsbereich der Kirche abreissen da die Kirche auch als Gotteshaus zählt. Die Bürger werden dieses Gebäude verlangen damit Sie Ihre Häuser zur Kaufleutenstufe ausbauen.")
        img.Load("Pictures/Kirche.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub
    ''' <summary>
    ''' Bath house entry; the second of the two entries that carry a "Diverses" block.
    ''' </summary>
    Private Sub BadehausToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BadehausToolStripMenuItem.Click

        ' The "Diverses" block is joined after the description with two vbNewLine values, the same
        ' spacing used between every other block.
        TextBox1.Text = ("Name: Badehaus" & vbNewLine & vbNewLine & "Baukosten:" & vbNewLine & "Gold: 1200" & vbNewLine & "Werkzeuge: 6" & vbNewLine & "Holz: 5" & vbNewLine & "Ziegel: 19" & vbNewLine & vbNewLine & "Betriebskosten: 60" & vbNewLine & vbNewLine & "Verfügbar ab: 210 Bürger" & vbNewLine & vbNewLine & "Grösse: 3x4" & vbNewLine & vbNewLine & "Beschreibung:" & vbNewLine & "Das Badehaus sorgt bei Euren Einwohnern für Hygiene und senkt die Erkrankungsrate der Bewohner im Einzugsbereich. Die Bürger werden dieses Gebäude verlangen damit Sie Ihre Häuser zur Kaufleutenstufe ausbauen." & vbNewLine & vbNewLine & "Diverses:" & vbNewLine & "Dieses Gebäude kann dafür sorgen dass keine Krankheiten ausbrechen.")
        img.Load("Pictures/Badehaus.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub
    ''' <summary>
    ''' University entry; its availability is tied to Kaufleute.
    ''' </summary>
    Private Sub HochschuleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HochschuleToolStripMenuItem.Click

        ' Cost values repeat between entries (Badehaus, Hochschule and Theater all list 6, 5, 19),
        ' but each is typed separately in its own literal.
        TextBox1.Text = ("Name: Hochschule" & vbNewLine & vbNewLine & "Baukosten:" & vbNewLine & "Gold: 750" & vbNewLine & "Werkzeuge: 6" & vbNewLine & "Holz: 5" & vbNewLine & "Ziegel: 19" & vbNewLine & vbNewLine & "Betriebskosten: 60" & vbNewLine & vbNewLine & "Verfügbar ab: 250 Kaufleute" & vbNewLine & vbNewLine & "Grösse: 3x3" & vbNewLine & vbNewLine & "Beschreibung:" & vbNewLine & "Die Hochschule sorgt dafür dass Eure Einwohner eine anständige Ausbildung bekommen. Sobald Ihr dieses Gebäude gebaut habt könnt Ihr alle normalen Schulen im Einzugsbereich der Hochschule abreissen. Die Kaufleute werden dieses Gebäude verlangen damit Sie Ihre Häuser zur Aristokratenstufe ausbauen.")
        img.Load("Pictures/Hochschule.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub
    ''' <summary>
    ''' Theater entry; same handler shape.
    ''' </summary>
    Private Sub TheaterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TheaterToolStripMenuItem.Click

        ' Betriebskosten 80 is written directly into the text; no total or comparison is computed
        ' from it.
        TextBox1.Text = ("Name: Theater" & vbNewLine & vbNewLine & "Baukosten:" & vbNewLine & "Gold: 1200" & vbNewLine & "Werkzeuge: 6" & vbNewLine & "Holz: 5" & vbNewLine & "Ziegel: 19" & vbNewLine & vbNewLine & "Betriebskosten: 80" & vbNewLine & vbNewLine & "Verfügbar ab: 300 Kaufleute" & vbNewLine & vbNewLine & "Grösse: 3x3" & vbNewLine & vbNewLine & "Beschreibung:" & vbNewLine & "Das Theater ist zur Unterhaltung Eurer Einwohner wie gemacht. Die Kaufleute werden dieses Gebäude verlangen damit Sie Ihre Häuser zur Aristokratenstufe ausbauen.")
        img.Load("Pictures/Theater.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub
    ''' <summary>
    ''' Castle entry; availability is tied to Aristokraten.
    ''' </summary>
    Private Sub SchlossToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchlossToolStripMenuItem.Click

        ' Grösse "5x7" is the largest footprint text in this file; like all the values, it is only
        ' displayed.
        TextBox1.Text = ("Name: Schloss" & vbNewLine & vbNewLine & "Baukosten:" & vbNewLine & "Gold: 5000" & vbNewLine & "Werkzeuge: 15" & vbNewLine & "Holz: 20" & vbNewLine & "Ziegel: 50" & vbNewLine & vbNewLine & "Betriebskosten: 40" & vbNewLine & vbNewLine & "Verfügbar ab: 1500 Aristokraten" & vbNewLine & vbNewLine & "Grösse: 5x7" & vbNewLine & vbNewLine & "Beschreibung:" & vbNewLine & "Das Schloss ist ein kleines Dankeschön an Eure Art zu regieren und kann zur Stadtverschönerung genutzt werden.")
        img.Load("Pictures/Schloss.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub
    ''' <summary>
    ''' Cathedral entry; same handler shape.
    ''' </summary>
    Private Sub KathedraleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KathedraleToolStripMenuItem.Click

        ' This entry lists the highest Gold figure in the file, 7500, as plain text.
        TextBox1.Text = ("Name: Kathedrale" & vbNewLine & vbNewLine & "Baukosten:" & vbNewLine & "Gold: 7500" & vbNewLine & "Werkzeuge: 25" & vbNewLine & "Holz: 25" & vbNewLine & "Ziegel: 70" & vbNewLine & vbNewLine & "Betriebskosten: 90" & vbNewLine & vbNewLine & "Verfügbar ab: 2500 Aristokraten" & vbNewLine & vbNewLine & "Grösse: 4x6" & vbNewLine & vbNewLine & "Beschreibung:" & vbNewLine & "Die Kathedrale ist das grösste Gotteshaus das es gibt. Zwar wird dieses Gebäude nie verlangt aber es sieht dennoch schön aus. Sobald Ihr die Kathedrale gebaut habt könnt Ihr alle kleineren Gotteshäuser im Einzugsbereich der Kathedrale abreissen.")
        img.Load("Pictures/Kathedrale.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub
    ''' <summary>
    ''' Monument entry; it has no Betriebskosten block and all four cost lines are "---".
    ''' </summary>
    Private Sub DenkmalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DenkmalToolStripMenuItem.Click

        ' The two continuation lines under "Verfügbar ab" start with runs of spaces so they sit
        ' under the value on the first line. How well they line up depends on the font TextBox1
        ' uses.
        TextBox1.Text = ("Name: Denkmal" & vbNewLine & vbNewLine & "Baukosten:" & vbNewLine & "Gold: ---" & vbNewLine & "Werkzeuge: ---" & vbNewLine & "Holz: ---" & vbNewLine & "Ziegel: ---" & vbNewLine & vbNewLine & "Verfügbar ab: 30 Minuten Zufriedenheit der Bewohner" & vbNewLine & "                     Das heisst das Sie ohne Unterbruch alles" & vbNewLine & "                     bekommen müssen das Sie benötigen." & vbNewLine & vbNewLine & "Grösse: 1x1" & vbNewLine & vbNewLine & "Beschreibung:" & vbNewLine & "Das Denkmal ist ein Dankeschön Eurer Einwohner und kann zur Verschönerung der Stadt benutzt werden.")
        img.Load("Pictures/Denkmal.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub
    ''' <summary>
    ''' Triumphal arch entry; like the monument, it has no Betriebskosten block and lists "---" for
    ''' every cost.
    ''' </summary>
    Private Sub TriumphbogenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TriumphbogenToolStripMenuItem.Click

        ' Its "Verfügbar ab" value is a condition written in words rather than a population count.
        TextBox1.Text = ("Name: Triumphbogen" & vbNewLine & vbNewLine & "Baukosten:" & vbNewLine & "Gold: ---" & vbNewLine & "Werkzeuge: ---" & vbNewLine & "Holz: ---" & vbNewLine & "Ziegel: ---" & vbNewLine & vbNewLine & "Verfügbar ab: Vernichteter Gegner" & vbNewLine & vbNewLine & "Grösse: 3x1" & vbNewLine & vbNewLine & "Beschreibung:" & vbNewLine & "Der Triumphbogen zeugt davon dass Ihr einen Gegner vernichtet habt und dient zur Stadtverschönerung.")
        img.Load("Pictures/Triumphbogen.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub
    ''' <summary>
    ''' Fisher hut entry; it has the most blocks of any entry in this file.
    ''' </summary>
    Private Sub FischerhütteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FischerhütteToolStripMenuItem.Click

        ' Betriebskosten holds two values separated by " / ". Two extra blocks, production storage
        ' and "Produkt", sit between Grösse and Beschreibung; no other entry here has them.
        TextBox1.Text = ("Name: Fischerhütte" & vbNewLine & vbNewLine & "Baukosten:" & vbNewLine & "Gold: 100" & vbNewLine & "Werkzeuge: 3" & vbNewLine & "Holz: 5" & vbNewLine & "Ziegel: ---" & vbNewLine & vbNewLine & "Betriebskosten: 5 / 0" & vbNewLine & vbNewLine & "Verfügbar ab: Beginn" & vbNewLine & vbNewLine & "Grösse: 1x1" & vbNewLine & vbNewLine & "Lagerplatz für Produktionsware: 4t" & vbNewLine & vbNewLine & "Produkt: Nahrung" & vbNewLine & vbNewLine & "Beschreibung:" & vbNewLine & "Die Fischerhütte ist dazu da um Eure Einwohner mit Nahrung zu versorgen. Allerdings produziert der Fischer eher gemächlich die Nahrung.")
        ' The ü in the file name must match the file on disk exactly, as with the Bürger picture.
        img.Load("Pictures/Fischerhütte.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        ' As in every handler, hiding img2 is the last step, so if any earlier call throws, img2
        ' stays as it was.
        img2.Hide()
    End Sub


End Class
