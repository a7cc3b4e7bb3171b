' Shows a reference card for harbour, farm and craft buildings when a menu item is chosen. Each
' Click handler writes a fixed German text block into TextBox1 and loads the matching JPEG from
' the Pictures folder into img. The handlers share only three controls of the form: TextBox1, img
' and img2. Every handler replaces the whole text and reloads img from a path built from the
' entry's name. It then places img at 250,35 with a 100x100 size, shows it and hides img2, so the
' result never depends on which item was clicked before. No call order is needed, and each handler
' runs on its own as a menu event.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Pier entry, one of the short layouts. It has no Betriebskosten, Lagerplatz or Produkt lines,
    ''' so the text runs from the cost block straight to availability and size. Costs that do not
    ''' apply are written as "---" instead of being left out, which keeps the four cost lines in the
    ''' same order in every entry.
    ''' </summary>
    Private Sub PierToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PierToolStripMenuItem.Click
        ' Each vbCrLf pair leaves a blank line between sections. The block appears as separate
        ' lines only when TextBox1 is multiline, because a single-line TextBox does not wrap on
        ' line breaks.
        TextBox1.Text = "Name: Pier" & vbCrLf & vbCrLf & "Baukosten:" & vbCrLf & "Gold: 15" & vbCrLf & "Werkzeuge: ---" & vbCrLf & "Holz: ---" & vbCrLf & "Ziegel: 2" & vbCrLf & vbCrLf & "Verfügbar ab: Beginn" & vbCrLf & vbCrLf & "Grösse: 1x1" & vbCrLf & vbCrLf & "Beschreibung:" & vbCrLf & "Der Pier wird genutzt um die Anlegestelle optisch für Eure Schiffe am Kontor zu vergrössern. Auch kann mit dem Pier aussen um die Insel ein Weg gebaut werden."
        ' PictureBox.Load reads the file synchronously. A relative path is resolved against the
        ' process's current directory, so the Pictures folder must be found there. A missing or
        ' unreadable file raises an exception here, after TextBox1 has already received the new
        ' text and before img2 is hidden.
        img.Load("Pictures/Pier.jpg")
        ' Assigning the form as Parent puts img in the form's Controls, so the Left and Top values
        ' below are measured from the form's client area.
        img.Parent = Me
        ' Left and Top are pixel offsets. With 250,35 the picture sits to the right of the text
        ' area, assuming TextBox1 lies further left.
        img.Left = 250
        img.Top = 35
        ' Height and Width fix the box at 100 by 100 pixels. How the JPEG is fitted into that box
        ' depends on img's SizeMode, not on these lines.
        img.Height = 100
        img.Width = 100
        ' Show is needed in case img was hidden. Hiding img2 afterwards leaves exactly one of the
        ' two picture boxes visible next to the text.
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' First Kontor level. Unlike the Pier, it adds a single-value Betriebskosten line and a
    ''' Lagerplatz line. Kontor 2, 3 and 4 reuse this layout and change only costs, availability and
    ''' storage, which grows 30t, 50t, 75t, 100t across the four levels.
    ''' </summary>
    Private Sub Kontor1ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kontor1ToolStripMenuItem.Click
        TextBox1.Text = "Name: Kontor 1" & vbCrLf & vbCrLf & "Baukosten:" & vbCrLf & "Gold: 100" & vbCrLf & "Werkzeuge: 3" & vbCrLf & "Holz: 6" & vbCrLf & "Ziegel: ---" & vbCrLf & vbCrLf & "Betriebskosten: 15" & vbCrLf & vbCrLf & "Verfügbar ab: Beginn" & vbCrLf & vbCrLf & "Grösse: 3x2" & vbCrLf & vbCrLf & "Lagerplatz: 30t" & vbCrLf & vbCrLf & "Beschreibung:" & vbCrLf & "Das Kontor wird gebaut um eine Insel zu besetzen. Sobald Ihr ein Kontor habt könnt Ihr mit Schiffen anlegen und Handel betreiben. Es kann pro Insel immer nur 1 Kontor pro Spieler gebaut werden."
        ' The file name includes a space ("Kontor 1.jpg"), so the picture on disk must carry
        ' exactly that name. The other Kontor levels follow the same pattern with their own digit.
        img.Load("Pictures/Kontor 1.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Second Kontor level. The description repeats the 30 Siedler from the availability line, so
    ''' both places must change together if that threshold is edited.
    ''' </summary>
    Private Sub Kontor2ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kontor2ToolStripMenuItem.Click
        TextBox1.Text = "Name: Kontor 2" & vbCrLf & vbCrLf & "Baukosten:" & vbCrLf & "Gold: 180" & vbCrLf & "Werkzeuge: 3" & vbCrLf & "Holz: 7" & vbCrLf & "Ziegel: ---" & vbCrLf & vbCrLf & "Betriebskosten: 15" & vbCrLf & vbCrLf & "Verfügbar ab: 30 Siedler" & vbCrLf & vbCrLf & "Grösse: 3x2" & vbCrLf & vbCrLf & "Lagerplatz: 50t" & vbCrLf & vbCrLf & "Beschreibung:" & vbCrLf & "Dieser Kontor ist eine Ausbaustufe die man ab 30 Siedlern bekommt und bietet einfach mehr Lagerplatz."
        img.Load("Pictures/Kontor 2.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' The small shipyard writes Betriebskosten as two values separated by a slash ("100 / 20"),
    ''' the form used by all production entries, while the Kontor entries show one value. Both ship
    ''' types fit on a single Produkt line here.
    ''' </summary>
    Private Sub KleineWerftToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KleineWerftToolStripMenuItem.Click
        TextBox1.Text = "Name: Kleine Werft" & vbCrLf & vbCrLf & "Baukosten:" & vbCrLf & "Gold: 1100" & vbCrLf & "Werkzeuge: 8" & vbCrLf & "Holz: 12" & vbCrLf & "Ziegel: 3" & vbCrLf & vbCrLf & "Betriebskosten: 100 / 20" & vbCrLf & vbCrLf & "Verfügbar ab: 120 Siedler" & vbCrLf & vbCrLf & "Grösse: 3x3" & vbCrLf & vbCrLf & "Produkt: Kleines Handelsschiff u. Kleines Kriegsschiff" & vbCrLf & vbCrLf & "Beschreibung:" & vbCrLf & "In der kleinen Werft können die kleinen Schiffe gebaut und repariert werden."
        img.Load("Pictures/Kleine Werft.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Third Kontor level. Ziegel now carries a value (6) where Kontor 1 and 2 show "---". The
    ''' description restates the 100 Bürger threshold in the dative ("100 Bürgern"), so edits must
    ''' touch both spots.
    ''' </summary>
    Private Sub Kontor3ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kontor3ToolStripMenuItem.Click
        TextBox1.Text = "Name: Kontor 3" & vbCrLf & vbCrLf & "Baukosten:" & vbCrLf & "Gold: 250" & vbCrLf & "Werkzeuge: 4" & vbCrLf & "Holz: 4" & vbCrLf & "Ziegel: 6" & vbCrLf & vbCrLf & "Betriebskosten: 15" & vbCrLf & vbCrLf & "Verfügbar ab: 100 Bürger" & vbCrLf & vbCrLf & "Grösse: 3x2" & vbCrLf & vbCrLf & "Lagerplatz: 75t" & vbCrLf & vbCrLf & "Beschreibung:" & vbCrLf & "Dieser Kontor ist eine Ausbaustufe die man ab 100 Bürgern bekommt und bietet einfach mehr Lagerplatz."
        img.Load("Pictures/Kontor 3.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Fourth Kontor level. It keeps the 250 gold of Kontor 3 but needs 10 Ziegel, and it reports
    ''' 100t storage. The 250 Kaufleute threshold appears again in the description.
    ''' </summary>
    Private Sub Kontor4ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kontor4ToolStripMenuItem.Click
        TextBox1.Text = "Name: Kontor 4" & vbCrLf & vbCrLf & "Baukosten:" & vbCrLf & "Gold: 250" & vbCrLf & "Werkzeuge: 5" & vbCrLf & "Holz: 4" & vbCrLf & "Ziegel: 10" & vbCrLf & vbCrLf & "Betriebskosten: 15" & vbCrLf & vbCrLf & "Verfügbar ab: 250 Kaufleute" & vbCrLf & vbCrLf & "Grösse: 3x2" & vbCrLf & vbCrLf & "Lagerplatz: 100t" & vbCrLf & vbCrLf & "Beschreibung:" & vbCrLf & "Dieser Kontor ist eine Ausbaustufe die man ab 250 Kaufleuten bekommt und bietet einfach mehr Lagerplatz."
        img.Load("Pictures/Kontor 4.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' The large shipyard lists four ship types, which is too long for one Produkt line. The list
    ''' is split after the second type, and the continuation line starts with spaces to indent it
    ''' under the first line. How well it lines up depends on TextBox1's font.
    ''' </summary>
    Private Sub GrosseWerftToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GrosseWerftToolStripMenuItem.Click
        TextBox1.Text = "Name: Grosse Werft" & vbCrLf & vbCrLf & "Baukosten:" & vbCrLf & "Gold: 2800" & vbCrLf & "Werkzeuge: 10" & vbCrLf & "Holz: 25" & vbCrLf & "Ziegel: 6" & vbCrLf & vbCrLf & "Betriebskosten: 150 / 30" & vbCrLf & vbCrLf & "Verfügbar ab: 500 Kaufleute" & vbCrLf & vbCrLf & "Grösse: 4x4" & vbCrLf & vbCrLf & "Produkt: Kleines Handelsschiff, Kleines Kriegsschiff," & vbCrLf & "              Handelsschiff u. Kriegsschiff" & vbCrLf & vbCrLf & "Beschreibung:" & vbCrLf & "In der grossen Werfft können die grossen Schiffe hergestellt und repariert werden."
        img.Load("Pictures/Grosse Werft.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Hunting lodge, the first production layout. Between size and description it adds "Lagerplatz
    ''' für Produktionsware" (3t) and a Produkt line, and it uses the two-part running cost "5 / 0".
    ''' </summary>
    Private Sub JagdhütteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles JagdhütteToolStripMenuItem.Click
        TextBox1.Text = "Name: Jagdhütte" & vbCrLf & vbCrLf & "Baukosten:" & vbCrLf & "Gold: 50" & vbCrLf & "Werkzeuge: 2" & vbCrLf & "Holz: 2" & vbCrLf & "Ziegel: ---" & vbCrLf & vbCrLf & "Betriebskosten: 5 / 0" & vbCrLf & vbCrLf & "Verfügbar ab: Beginn" & vbCrLf & vbCrLf & "Grösse: 1x1" & vbCrLf & vbCrLf & "Lagerplatz für Produktionsware: 3t" & vbCrLf & vbCrLf & "Produkt: Nahrung" & vbCrLf & vbCrLf & "Beschreibung:" & vbCrLf & "Der Jäger jagt die wilden Tiere auf Eurer Insel und macht daraus Nahrung. Er sollte immer in der Nähe von Wild paltziert werden."
        img.Load("Pictures/Jagdhütte.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Sheep farm in the same production layout: 2x2, 8t storage, product Wolle. The Webstube entry
    ''' names "2 Schaffarmen" as its supplier, so renaming this building means editing that text
    ''' too.
    ''' </summary>
    Private Sub SchaffarmToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SchaffarmToolStripMenuItem.Click
        TextBox1.Text = "Name: Schaffarm" & vbCrLf & vbCrLf & "Baukosten:" & vbCrLf & "Gold: 200" & vbCrLf & "Werkzeuge: 2" & vbCrLf & "Holz: 4" & vbCrLf & "Ziegel: ---" & vbCrLf & vbCrLf & "Betriebskosten: 5 / 0" & vbCrLf & vbCrLf & "Verfügbar ab: Beginn" & vbCrLf & vbCrLf & "Grösse: 2x2" & vbCrLf & vbCrLf & "Lagerplatz für Produktionsware: 8t" & vbCrLf & vbCrLf & "Produkt: Wolle" & vbCrLf & vbCrLf & "Beschreibung:" & vbCrLf & "In der Schaffarm werden Schafe gezüchtet und geschoren damit man Wolle bekommt die dann weiterverarbeitet werden kann."
        img.Load("Pictures/Schaffarm.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Forester. Its own cost block shows Holz as "---" although its product is Holz. Its 10t is
    ''' the largest storage among the production entries here. The Wald entry's description points
    ''' back to this building.
    ''' </summary>
    Private Sub ForsthausToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ForsthausToolStripMenuItem.Click
        TextBox1.Text = "Name: Forsthaus" & vbCrLf & vbCrLf & "Baukosten:" & vbCrLf & "Gold: 50" & vbCrLf & "Werkzeuge: 2" & vbCrLf & "Holz: ---" & vbCrLf & "Ziegel: ---" & vbCrLf & vbCrLf & "Betriebskosten: 5 / 0" & vbCrLf & vbCrLf & "Verfügbar ab: Beginn" & vbCrLf & vbCrLf & "Grösse: 2x2" & vbCrLf & vbCrLf & "Lagerplatz für Produktionsware: 10t" & vbCrLf & vbCrLf & "Produkt: Holz" & vbCrLf & vbCrLf & "Beschreibung:" & vbCrLf & "Der Förster fällt Bäume und liefert Euch Holz. Den vorhandenen Wald forstet er selbständig wieder auf."
        img.Load("Pictures/Forsthaus.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Forest tile, the raw-material layout: only a gold cost of 5, the other costs "---", size
    ''' 1x1, and no running-cost, storage or product lines. Tabakfeld, Weinstöcke, Zuckerrohrfeld,
    ''' Gewürzfeld, Getreidefeld, Baumwollfeld and Kakaofeld reuse this layout.
    ''' </summary>
    Private Sub WaldToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WaldToolStripMenuItem.Click
        TextBox1.Text = "Name: Wald" & vbCrLf & vbCrLf & "Baukosten:" & vbCrLf & "Gold: 5" & vbCrLf & "Werkzeuge: ---" & vbCrLf & "Holz: ---" & vbCrLf & "Ziegel: ---" & vbCrLf & vbCrLf & "Verfügbar ab: Beginn" & vbCrLf & vbCrLf & "Grösse: 1x1" & vbCrLf & vbCrLf & "Beschreibung:" & vbCrLf & "Rohstoff für das Forsthaus."
        img.Load("Pictures/Wald.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Cattle farm. Availability is counted in Pioniere, and the Fleischerei entry uses the same
    ''' "30 Pioniere" and names "2 Rinderfarmen" as its supplier. Keep the two entries in step.
    ''' </summary>
    Private Sub RinderfarmToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RinderfarmToolStripMenuItem.Click
        TextBox1.Text = "Name: Rinderfarm" & vbCrLf & vbCrLf & "Baukosten:" & vbCrLf & "Gold: 100" & vbCrLf & "Werkzeuge: 1" & vbCrLf & "Holz: 4" & vbCrLf & "Ziegel: ---" & vbCrLf & vbCrLf & "Betriebskosten: 5 / 0" & vbCrLf & vbCrLf & "Verfügbar ab: 30 Pioniere" & vbCrLf & vbCrLf & "Grösse: 2x2" & vbCrLf & vbCrLf & "Lagerplatz für Produktionsware: 4t" & vbCrLf & vbCrLf & "Produkt: Rinder" & vbCrLf & vbCrLf & "Beschreibung:" & vbCrLf & "In der Rinderfarm werden Rinder gezüchtet die dann weiterverarbeitet werden können."
        img.Load("Pictures/Rinderfarm.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Tobacco plantation. Unlike the farm entries, it needs Ziegel (8) and has a higher running
    ''' cost, "35 / 15". Its "40 Siedler" threshold matches Tabakfeld and Tabakwaren, so a change
    ''' there should be mirrored.
    ''' </summary>
    Private Sub TabakplantageToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabakplantageToolStripMenuItem.Click
        TextBox1.Text = "Name: Tabakplantage" & vbCrLf & vbCrLf & "Baukosten:" & vbCrLf & "Gold: 300" & vbCrLf & "Werkzeuge: 2" & vbCrLf & "Holz: 3" & vbCrLf & "Ziegel: 8" & vbCrLf & vbCrLf & "Betriebskosten: 35 / 15" & vbCrLf & vbCrLf & "Verfügbar ab: 40 Siedler" & vbCrLf & vbCrLf & "Grösse: 2x2" & vbCrLf & vbCrLf & "Lagerplatz für Produktionsware: 6t" & vbCrLf & vbCrLf & "Produkt: Tabak" & vbCrLf & vbCrLf & "Beschreibung:" & vbCrLf & "Die Tabakplantage erntet Tabak von einem Feld und gibt Ihn zur Weiterverabeitung frei."
        img.Load("Pictures/Tabakplantage.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Field tile for the plantation above. Its text differs from the other field entries only in
    ''' name, availability and the building named in the description.
    ''' </summary>
    Private Sub TabakfeldToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabakfeldToolStripMenuItem.Click
        TextBox1.Text = "Name: Tabakfeld" & vbCrLf & vbCrLf & "Baukosten:" & vbCrLf & "Gold: 5" & vbCrLf & "Werkzeuge: ---" & vbCrLf & "Holz: ---" & vbCrLf & "Ziegel: ---" & vbCrLf & vbCrLf & "Verfügbar ab: 40 Siedler" & vbCrLf & vbCrLf & "Grösse: 1x1" & vbCrLf & vbCrLf & "Beschreibung:" & vbCrLf & "Rohstoff für die Tabakplantage."
        img.Load("Pictures/Tabakfeld.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Vineyard. Its build and running costs (300, 2, 3, 8 and "35 / 15") are identical to
    ''' Tabakplantage, Gewürzplantage and Kakaoplantage. Only name, storage, product and description
    ''' set it apart.
    ''' </summary>
    Private Sub WeingutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WeingutToolStripMenuItem.Click
        TextBox1.Text = "Name: Weingut" & vbCrLf & vbCrLf & "Baukosten:" & vbCrLf & "Gold: 300" & vbCrLf & "Werkzeuge: 2" & vbCrLf & "Holz: 3" & vbCrLf & "Ziegel: 8" & vbCrLf & vbCrLf & "Betriebskosten: 35 / 15" & vbCrLf & vbCrLf & "Verfügbar ab: 40 Siedler" & vbCrLf & vbCrLf & "Grösse: 2x2" & vbCrLf & vbCrLf & "Lagerplatz für Produktionsware: 6t" & vbCrLf & vbCrLf & "Produkt: Alkohol" & vbCrLf & vbCrLf & "Beschreibung:" & vbCrLf & "Das Weingut erntet die Trauben und stellt daraus Alkohol her."
        img.Load("Pictures/Weingut.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Vine tile. Both the text and the image path contain "ö", so the JPEG on disk must use the
    ''' same character in its name for Load to find it.
    ''' </summary>
    Private Sub WeinstöckeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WeinstöckeToolStripMenuItem.Click
        TextBox1.Text = "Name: Weinstöcke" & vbCrLf & vbCrLf & "Baukosten:" & vbCrLf & "Gold: 5" & vbCrLf & "Werkzeuge: ---" & vbCrLf & "Holz: ---" & vbCrLf & "Ziegel: ---" & vbCrLf & vbCrLf & "Verfügbar ab: 40 Siedler" & vbCrLf & vbCrLf & "Grösse: 1x1" & vbCrLf & vbCrLf & "Beschreibung:" & vbCrLf & "Rohstoff für das Weingut."
        ' The path is passed unchanged to Load, so any mismatch in the umlaut or the spelling
        ' raises the same exception described for the Pier picture.
        img.Load("Pictures/Weinstöcke.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Sugar-cane plantation. It shares the 300/2/3/8 build cost of the other plantations but lists
    ''' the lower "25 / 10" running cost and 9t storage. Rumbrennerei names "2 Zuckerrohrplantagen"
    ''' as its input.
    ''' </summary>
    Private Sub ZuckerrohrplantageToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZuckerrohrplantageToolStripMenuItem.Click
        TextBox1.Text = "Name: Zuckerrohrplantage" & vbCrLf & vbCrLf & "Baukosten:" & vbCrLf & "Gold: 300" & vbCrLf & "Werkzeuge: 2" & vbCrLf & "Holz: 3" & vbCrLf & "Ziegel: 8" & vbCrLf & vbCrLf & "Betriebskosten: 25 / 10" & vbCrLf & vbCrLf & "Verfügbar ab: 40 Siedler" & vbCrLf & vbCrLf & "Grösse: 2x2" & vbCrLf & vbCrLf & "Lagerplatz für Produktionsware: 9t" & vbCrLf & vbCrLf & "Produkt: Zuckerrohr" & vbCrLf & vbCrLf & "Beschreibung:" & vbCrLf & "Die Zuckerrohrplantage erntet das Zuckerrohr das danach weiterverarbeitet werden muss."
        img.Load("Pictures/Zuckerrohrplantage.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Field tile for the sugar-cane plantation, also available from 40 Siedler like its
    ''' plantation.
    ''' </summary>
    Private Sub ZuckerrohrfeldToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZuckerrohrfeldToolStripMenuItem.Click
        TextBox1.Text = "Name: Zuckerrohrfeld" & vbCrLf & vbCrLf & "Baukosten:" & vbCrLf & "Gold: 5" & vbCrLf & "Werkzeuge: ---" & vbCrLf & "Holz: ---" & vbCrLf & "Ziegel: ---" & vbCrLf & vbCrLf & "Verfügbar ab: 40 Siedler" & vbCrLf & vbCrLf & "Grösse: 1x1" & vbCrLf & vbCrLf & "Beschreibung:" & vbCrLf & "Rohstoff für die Zuckerrohrplantage."
        img.Load("Pictures/Zuckerrohrfeld.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Spice plantation. Its numbers match Tabakplantage and Weingut except for 4t storage instead
    ''' of 6t.
    ''' </summary>
    Private Sub GewürzplantageToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GewürzplantageToolStripMenuItem.Click
        TextBox1.Text = "Name: Gewürzplantage" & vbCrLf & vbCrLf & "Baukosten:" & vbCrLf & "Gold: 300" & vbCrLf & "Werkzeuge: 2" & vbCrLf & "Holz: 3" & vbCrLf & "Ziegel: 8" & vbCrLf & vbCrLf & "Betriebskosten: 35 / 15" & vbCrLf & vbCrLf & "Verfügbar ab: 40 Siedler" & vbCrLf & vbCrLf & "Grösse: 2x2" & vbCrLf & vbCrLf & "Lagerplatz für Produktionsware: 4t" & vbCrLf & vbCrLf & "Produkt: Gewürze" & vbCrLf & vbCrLf & "Beschreibung:" & vbCrLf & "Die Gewürzplantage dient dazu um Gewürze zu ernten und Euren Einwohnern zugänglich zu machen."
        img.Load("Pictures/Gewürzplantage.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Field tile for the spice plantation, using the shared raw-material layout.
    ''' </summary>
    Private Sub GewürzfeldToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GewürzfeldToolStripMenuItem.Click
        TextBox1.Text = "Name: Gewürzfeld" & vbCrLf & vbCrLf & "Baukosten:" & vbCrLf & "Gold: 5" & vbCrLf & "Werkzeuge: ---" & vbCrLf & "Holz: ---" & vbCrLf & "Ziegel: ---" & vbCrLf & vbCrLf & "Verfügbar ab: 40 Siedler" & vbCrLf & vbCrLf & "Grösse: 1x1" & vbCrLf & vbCrLf & "Beschreibung:" & vbCrLf & "Rohstoff für die Gewürzplantage."
        img.Load("Pictures/Gewürzfeld.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Grain farm. It needs no Ziegel, runs at "5 / 0" and opens at 75 Siedler. The same threshold
    ''' appears in Getreidefeld, Getreidemühle, Wassermühle and Bäckerei, which together describe
    ''' one supply chain.
    ''' </summary>
    Private Sub GetreidefarmToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GetreidefarmToolStripMenuItem.Click
        TextBox1.Text = "Name: Getreidefarm" & vbCrLf & vbCrLf & "Baukosten:" & vbCrLf & "Gold: 100" & vbCrLf & "Werkzeuge: 2" & vbCrLf & "Holz: 5" & vbCrLf & "Ziegel: ---" & vbCrLf & vbCrLf & "Betriebskosten: 5 / 0" & vbCrLf & vbCrLf & "Verfügbar ab: 75 Siedler" & vbCrLf & vbCrLf & "Grösse: 2x2" & vbCrLf & vbCrLf & "Lagerplatz für Produktionsware: 6t" & vbCrLf & vbCrLf & "Produkt: Korn" & vbCrLf & vbCrLf & "Beschreibung:" & vbCrLf & "Die Getreidefarm erntet die Getreidefelder ab um Korn zu gewinnen. Das Korn muss danach noch weiterverarbeitet werden."
        img.Load("Pictures/Getreidefarm.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Field tile for the grain farm. Its "75 Siedler" must stay equal to the farm's.
    ''' </summary>
    Private Sub GetreidefeldToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GetreidefeldToolStripMenuItem.Click
        TextBox1.Text = "Name: Getreidefeld" & vbCrLf & vbCrLf & "Baukosten:" & vbCrLf & "Gold: 5" & vbCrLf & "Werkzeuge: ---" & vbCrLf & "Holz: ---" & vbCrLf & "Ziegel: ---" & vbCrLf & vbCrLf & "Verfügbar ab: 75 Siedler" & vbCrLf & vbCrLf & "Grösse: 1x1" & vbCrLf & vbCrLf & "Beschreibung:" & vbCrLf & "Rohstoff für die Getreidefarm."
        img.Load("Pictures/Getreidefeld.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Cotton plantation at 200 gold with 6 Ziegel and "25 / 10". Its availability of 200 Bürger is
    ''' shared with Baumwollfeld, Kakaoplantage and Kakaofeld.
    ''' </summary>
    Private Sub BaumwollplantageToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BaumwollplantageToolStripMenuItem.Click
        TextBox1.Text = "Name: Baumwollplantage" & vbCrLf & vbCrLf & "Baukosten:" & vbCrLf & "Gold: 200" & vbCrLf & "Werkzeuge: 2" & vbCrLf & "Holz: 3" & vbCrLf & "Ziegel: 6" & vbCrLf & vbCrLf & "Betriebskosten: 25 / 10" & vbCrLf & vbCrLf & "Verfügbar ab: 200 Bürger" & vbCrLf & vbCrLf & "Grösse: 2x2" & vbCrLf & vbCrLf & "Lagerplatz für Produktionsware: 9t" & vbCrLf & vbCrLf & "Produkt: Wolle" & vbCrLf & vbCrLf & "Beschreibung:" & vbCrLf & "In der Baumwollplantage wird Baumwolle gewonnen die danach weiterverarbeitet werden muss."
        img.Load("Pictures/Baumwollplantage.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Field tile for the cotton plantation, in the shared raw-material layout.
    ''' </summary>
    Private Sub BaumwollfeldToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BaumwollfeldToolStripMenuItem.Click
        TextBox1.Text = "Name: Baumwollfeld" & vbCrLf & vbCrLf & "Baukosten:" & vbCrLf & "Gold: 5" & vbCrLf & "Werkzeuge: ---" & vbCrLf & "Holz: ---" & vbCrLf & "Ziegel: ---" & vbCrLf & vbCrLf & "Verfügbar ab: 200 Bürger" & vbCrLf & vbCrLf & "Grösse: 1x1" & vbCrLf & vbCrLf & "Beschreibung:" & vbCrLf & "Rohstoff für die Baumwollplantage."
        img.Load("Pictures/Baumwollfeld.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Cocoa plantation. It uses the 300/2/3/8 and "35 / 15" figures of the other high-cost
    ''' plantations, with 6t storage and the 200 Bürger threshold.
    ''' </summary>
    Private Sub KakaoplantageToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KakaoplantageToolStripMenuItem.Click
        TextBox1.Text = "Name: Kakaoplantage" & vbCrLf & vbCrLf & "Baukosten:" & vbCrLf & "Gold: 300" & vbCrLf & "Werkzeuge: 2" & vbCrLf & "Holz: 3" & vbCrLf & "Ziegel: 8" & vbCrLf & vbCrLf & "Betriebskosten: 35 / 15" & vbCrLf & vbCrLf & "Verfügbar ab: 200 Bürger" & vbCrLf & vbCrLf & "Grösse: 2x2" & vbCrLf & vbCrLf & "Lagerplatz für Produktionsware: 6t" & vbCrLf & vbCrLf & "Produkt: Kakao" & vbCrLf & vbCrLf & "Beschreibung:" & vbCrLf & "Die Kakaoplantage erntet den Kakao aus seinen Feldern und macht Ihn Eurern Einwohnern zugänglich."
        img.Load("Pictures/Kakaoplantage.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Field tile for the cocoa plantation. Like its plantation, it opens at 200 Bürger.
    ''' </summary>
    Private Sub KakaofeldToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KakaofeldToolStripMenuItem.Click
        TextBox1.Text = "Name: Kakaofeld" & vbCrLf & vbCrLf & "Baukosten:" & vbCrLf & "Gold: 5" & vbCrLf & "Werkzeuge: ---" & vbCrLf & "Holz: ---" & vbCrLf & "Ziegel: ---" & vbCrLf & vbCrLf & "Verfügbar ab: 200 Bürger" & vbCrLf & vbCrLf & "Grösse: 1x1" & vbCrLf & vbCrLf & "Beschreibung:" & vbCrLf & "Rohstoff für die Kakaoplantage."
        img.Load("Pictures/Kakaofeld.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Weaving room, the first processing layout. It adds a "Benötigt ... als Versorger" line
    ''' between availability and size. Fleischerei, Steinmetz, Tabakwaren, Rumbrennerei,
    ''' Getreidemühle, Wassermühle and Bäckerei reuse this layout.
    ''' </summary>
    Private Sub WebstubeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebstubeToolStripMenuItem.Click
        ' The supplier line states a ratio: two Schaffarm entries feed one Webstube. It is plain
        ' text, and nothing in this code checks it.
        TextBox1.Text = "Name: Webstube" & vbCrLf & vbCrLf & "Baukosten:" & vbCrLf & "Gold: 200" & vbCrLf & "Werkzeuge: 3" & vbCrLf & "Holz: 6" & vbCrLf & "Ziegel: ---" & vbCrLf & vbCrLf & "Betriebskosten: 10 / 5" & vbCrLf & vbCrLf & "Verfügbar ab: Beginn" & vbCrLf & vbCrLf & "Benötigt 2 Schaffarmen als Versorger" & vbCrLf & vbCrLf & "Grösse: 2x2" & vbCrLf & vbCrLf & "Lagerplatz für Produktionsware: 4t" & vbCrLf & vbCrLf & "Produkt: Stoffe" & vbCrLf & vbCrLf & "Beschreibung:" & vbCrLf & "In der Webstube wird Wolle zu Stoffen verarbeitet. Ist ein bisschen weniger effizient als die Weberei."
        img.Load("Pictures/Webstube.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Butcher. Its supplier line refers to the Rinderfarm entry and its Produkt is Nahrung, the
    ''' same product the Jagdhütte and Bäckerei entries list.
    ''' </summary>
    Private Sub FleischereiToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FleischereiToolStripMenuItem.Click
        TextBox1.Text = "Name: Fleischerei" & vbCrLf & vbCrLf & "Baukosten:" & vbCrLf & "Gold: 150" & vbCrLf & "Werkzeuge: 3" & vbCrLf & "Holz: 6" & vbCrLf & "Ziegel: ---" & vbCrLf & vbCrLf & "Betriebskosten: 5 / 0" & vbCrLf & vbCrLf & "Verfügbar ab: 30 Pioniere" & vbCrLf & vbCrLf & "Benötigt 2 Rinderfarmen als Versorger" & vbCrLf & vbCrLf & "Grösse: 2x2" & vbCrLf & vbCrLf & "Lagerplatz für Produktionsware: 4t" & vbCrLf & vbCrLf & "Produkt: Nahrung" & vbCrLf & vbCrLf & "Beschreibung:" & vbCrLf & "In der Fleischerei werden die Rinder der Rinderfarm zu Nahrung verarbeitet."
        img.Load("Pictures/Fleischerei.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Stonemason. Its supplier line names half a quarry rather than a whole count, and its 8t
    ''' storage is the largest among the processing entries here.
    ''' </summary>
    Private Sub SteinmetzToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SteinmetzToolStripMenuItem.Click
        TextBox1.Text = "Name: Steinmetz" & vbCrLf & vbCrLf & "Baukosten:" & vbCrLf & "Gold: 100" & vbCrLf & "Werkzeuge: 5" & vbCrLf & "Holz: 5" & vbCrLf & "Ziegel: ---" & vbCrLf & vbCrLf & "Betriebskosten: 5 / 0" & vbCrLf & vbCrLf & "Verfügbar ab: 15 Siedler" & vbCrLf & vbCrLf & "Benötigt einen halben Steinbruch als Versorger" & vbCrLf & vbCrLf & "Grösse: 2x2" & vbCrLf & vbCrLf & "Lagerplatz für Produktionsware: 8t" & vbCrLf & vbCrLf & "Produkt: Ziegel" & vbCrLf & vbCrLf & "Beschreibung:" & vbCrLf & "Der Steinmetz baut im Steinbruch Ziegel ab die Ihr dann zum Bauen brauchen könnt."
        img.Load("Pictures/Steinmetz.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Tobacco-goods workshop. The displayed name and the Produkt line are the same word, and the
    ''' picture is loaded as "Tabakwaren.jpg".
    ''' </summary>
    Private Sub TabakwarenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabakwarenToolStripMenuItem.Click
        TextBox1.Text = "Name: Tabakwaren" & vbCrLf & vbCrLf & "Baukosten:" & vbCrLf & "Gold: 200" & vbCrLf & "Werkzeuge: 3" & vbCrLf & "Holz: 2" & vbCrLf & "Ziegel: 5" & vbCrLf & vbCrLf & "Betriebskosten: 20 / 10" & vbCrLf & vbCrLf & "Verfügbar ab: 40 Siedler" & vbCrLf & vbCrLf & "Benötigt 2 Tabakplantagen als Versorger" & vbCrLf & vbCrLf & "Grösse: 2x2" & vbCrLf & vbCrLf & "Lagerplatz für Produktionsware: 4t" & vbCrLf & vbCrLf & "Produkt: Tabakwaren" & vbCrLf & vbCrLf & "Beschreibung:" & vbCrLf & "Im Gebäude Tabakwaren wird Tabak so weiterverarbeitet damit Eure Einwohner rauchen können. *hust hust*"
        img.Load("Pictures/Tabakwaren.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Rum distillery, with running cost "15 / 7". Its product Alkohol is the same as the
    ''' Weingut's, reached from sugar cane instead of grapes.
    ''' </summary>
    Private Sub RumbrennereiToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RumbrennereiToolStripMenuItem.Click
        TextBox1.Text = "Name: Rumbrennerei" & vbCrLf & vbCrLf & "Baukosten:" & vbCrLf & "Gold: 200" & vbCrLf & "Werkzeuge: 3" & vbCrLf & "Holz: 2" & vbCrLf & "Ziegel: 5" & vbCrLf & vbCrLf & "Betriebskosten: 15 / 7" & vbCrLf & vbCrLf & "Verfügbar ab: 40 Siedler" & vbCrLf & vbCrLf & "Benötigt 2 Zuckerrohrplantagen als Versorger" & vbCrLf & vbCrLf & "Grösse: 2x2" & vbCrLf & vbCrLf & "Lagerplatz für Produktionsware: 4t" & vbCrLf & vbCrLf & "Produkt: Alkohol" & vbCrLf & vbCrLf & "Beschreibung:" & vbCrLf & "Die Rumbrennerei verarbeitet Euer Zuckerrohr zu Alkohol damit Eure Einwohner Alkohol konsumieren können."
        img.Load("Pictures/Rumbrennerei.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Grain mill. It needs two Getreidefarm suppliers and outputs Mehl with 6t storage.
    ''' Wassermühle repeats every one of these figures.
    ''' </summary>
    Private Sub GetreidemühleToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GetreidemühleToolStripMenuItem.Click
        TextBox1.Text = "Name: Getreidemühle" & vbCrLf & vbCrLf & "Baukosten:" & vbCrLf & "Gold: 100" & vbCrLf & "Werkzeuge: 3" & vbCrLf & "Holz: 6" & vbCrLf & "Ziegel: ---" & vbCrLf & vbCrLf & "Betriebskosten: 5 / 0" & vbCrLf & vbCrLf & "Verfügbar ab: 75 Siedler" & vbCrLf & vbCrLf & "Benötigt 2 Getreidefarmen als Versorger" & vbCrLf & vbCrLf & "Grösse: 2x2" & vbCrLf & vbCrLf & "Lagerplatz für Produktionsware: 6t" & vbCrLf & vbCrLf & "Produkt: Mehl" & vbCrLf & vbCrLf & "Beschreibung:" & vbCrLf & "In der Getreidemühle wird das Korn zu Mehl gemahlen. Das Mehl muss dann noch weiterverarbeitet werden."
        img.Load("Pictures/Getreidemühle.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Water mill. It is the only entry with an extra note between the supplier line and the size
    ''' line.
    ''' </summary>
    Private Sub WassermühleToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WassermühleToolStripMenuItem.Click
        ' The note is split by a single vbCrLf, so its two halves sit on consecutive lines with no
        ' blank line between them, unlike the section breaks elsewhere.
        TextBox1.Text = "Name: Wassermühle" & vbCrLf & vbCrLf & "Baukosten:" & vbCrLf & "Gold: 100" & vbCrLf & "Werkzeuge: 3" & vbCrLf & "Holz: 6" & vbCrLf & "Ziegel: ---" & vbCrLf & vbCrLf & "Betriebskosten: 5 / 0" & vbCrLf & vbCrLf & "Verfügbar ab: 75 Siedler" & vbCrLf & vbCrLf & "Benötigt 2 Getreidefarmen als Versorger" & vbCrLf & vbCrLf & "Nur mit dem Addon 'Neue Inseln, Neue Abenteuer' oder in der" & vbCrLf & "Königs-Edition verfügbar." & vbCrLf & vbCrLf & "Grösse: 2x2" & vbCrLf & vbCrLf & "Lagerplatz für Produktionsware: 6t" & vbCrLf & vbCrLf & "Produkt: Mehl" & vbCrLf & vbCrLf & "Beschreibung:" & vbCrLf & "In der Wassermühle wird Korn zu Mehl gemahlen das dann der Bäcker weiterverwenden kann. Die Wassermühle hat den gleichen Wirkungsgrad wie die normale Mühle. Muss an einem Fluss platziert werden."
        img.Load("Pictures/Wassermühle.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Bakery, the end of the grain chain. Its supplier line says "2 Mühlen" without naming a mill
    ''' type, so it covers both the Getreidemühle and Wassermühle entries.
    ''' </summary>
    Private Sub BäckereiToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BäckereiToolStripMenuItem.Click
        ' The description mentions lower yields in droughts. That is display text only; nothing in
        ' this handler computes a yield.
        TextBox1.Text = "Name: Bäckerei" & vbCrLf & vbCrLf & "Baukosten:" & vbCrLf & "Gold: 150" & vbCrLf & "Werkzeuge: 2" & vbCrLf & "Holz: 6" & vbCrLf & "Ziegel: ---" & vbCrLf & vbCrLf & "Betriebskosten: 5 / 0" & vbCrLf & vbCrLf & "Verfügbar ab: 75 Siedler" & vbCrLf & vbCrLf & "Benötigt 2 Mühlen als Versorger" & vbCrLf & vbCrLf & "Grösse: 2x2" & vbCrLf & vbCrLf & "Lagerplatz für Produktionsware: 4t" & vbCrLf & vbCrLf & "Produkt: Nahrung" & vbCrLf & vbCrLf & "Beschreibung:" & vbCrLf & "In der Bäckerei wird aus Mehl Nahrung hergestellt. Dies ist die effizienteste Art der Nahrungsherstellung. Doch Achtung... Dürren werden Euren Ertrag senken."
        img.Load("Pictures/Bäckerei.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

End Class
