' Turns menu clicks into an information display: each handler writes a fixed German text about one
' building, road, mine or ship into TextBox1 and loads the matching JPEG from the relative
' Pictures folder into img. Every handler then runs the same steps on img, attaching it to the
' form, placing it at 250,35, sizing it to 100 by 100 and showing it, and finally hides img2. The
' two picture controls and the text box are the only state the handlers share, and no handler
' reads what an earlier click left behind. A successful click overwrites both the text and the
' image.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Handler für die Klickevents.

    Private Sub WerkzeugschmiedeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WerkzeugschmiedeToolStripMenuItem.Click
        ' Assigning Text replaces whatever an earlier click wrote. vbNewLine is a carriage return
        ' plus line feed, so two in a row leave an empty row between sections, and the rows appear
        ' separately only if TextBox1 is multiline. With every operand a String, + concatenates
        ' just as & would. Traced: the text begins with the row Name: Werkzeugschmiede, an empty
        ' row, then Baukosten: followed by one row each for Gold, Werkzeuge, Holz and Ziegel.
        TextBox1.Text = "Name: Werkzeugschmiede" + vbNewLine + vbNewLine + "Baukosten:" + vbNewLine + "Gold: 150" + vbNewLine + "Werkzeuge: 3" + vbNewLine + "Holz: 2" + vbNewLine + "Ziegel: 5" + vbNewLine + vbNewLine + "Betriebskosten: 25 / 10" + vbNewLine + vbNewLine + "Verfügbar ab: 100 Siedler" + vbNewLine + vbNewLine + "Benötigt eine halbe Erzschmelze als Versorger" + vbNewLine + vbNewLine + "Grösse: 2x2" + vbNewLine + vbNewLine + "Lagerplatz für Produktionsware: 4t" + vbNewLine + vbNewLine + "Produkt: Werkzeuge" + vbNewLine + vbNewLine + "Beschreibung:" + vbNewLine + "In der Werkzeugschmiede wird aus Eisen Werkzeug hergestellt. Werkzeuge braucht Ihr für alle Möglichen Gebäude und damit Eure Einwohner Ihre Häuser ausbauen können."
        ' Load reads the file synchronously. A relative path like this one is resolved against the
        ' process's current directory, which the program's start sets to the folder of the
        ' executable. A missing or unreadable file throws here. TextBox1 is assigned one line
        ' earlier, so on failure the text shows the new entry while the picture keeps the previous
        ' image.
        img.Load("Pictures/Werkzeugschmiede.jpg")
        ' Setting Parent to the form puts img among the form's controls, so Left and Top below are
        ' measured from the form's client area. When img already belongs to the form, assigning
        ' the same parent again leaves it where it is.
        img.Parent = Me
        ' Left 250 and Top 35 set the upper-left corner. With the 100 by 100 size set below, the
        ' picture covers x from 250 to 349 and y from 35 to 134 of the form's client area.
        img.Left = 250
        img.Top = 35
        ' Height and Width fix the box at 100 by 100 pixels whatever the pixel size of the loaded
        ' JPEG. Whether the image is stretched, centred or cut off depends on the control's size
        ' mode, which no handler here changes.
        img.Height = 100
        img.Width = 100
        ' Show makes img visible in case it is currently hidden. No handler in this file hides
        ' img; they only hide img2.
        img.Show()
        ' Every handler in this file ends by hiding img2, so after any successful click img is the
        ' only one of the two picture controls that is visible. This runs after Load, so a Load
        ' that throws leaves img2 as it was, visible or not.
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Same sequence as the Werkzeugschmiede handler; only the text and the file name differ. The
    ''' position and size lines are repeated word for word in every handler, so moving or resizing
    ''' the picture means editing each of them.
    ''' </summary>
    Private Sub ErzschmelzeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ErzschmelzeToolStripMenuItem.Click
        TextBox1.Text = "Name: Erzschmelze" + vbNewLine + vbNewLine + "Baukosten:" + vbNewLine + "Gold: 200" + vbNewLine + "Werkzeuge: 3" + vbNewLine + "Holz: 1" + vbNewLine + "Ziegel: 4" + vbNewLine + vbNewLine + "Betriebskosten: 25 / 10" + vbNewLine + vbNewLine + "Verfügbar ab: 120 Siedler" + vbNewLine + vbNewLine + "Benötigt eine Erzmine als Versorger" + vbNewLine + vbNewLine + "Grösse: 2x2" + vbNewLine + vbNewLine + "Lagerplatz für Produktionsware: 5t" + vbNewLine + vbNewLine + "Produkt: Eisen" + vbNewLine + vbNewLine + "Beschreibung:" + vbNewLine + "In der Erzschmelze wird das Erz Eurer Mine in Eisen verwandelt das man dan weiterverwenden kann."
        ' The string passed to Load must name an existing file under Pictures. On Windows the
        ' match ignores letter case, but spaces, umlauts and the .jpg extension must be exactly as
        ' written here.
        img.Load("Pictures/Erzschmelze.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        ' Show and Hide only change visibility; the form repaints after the handler returns, so
        ' the order of these last two lines makes no visible difference.
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Unlike the two smelting entries above, this text has no supplier row, so the section after
    ''' Verfügbar ab goes straight to Grösse. The rows are free text, so nothing checks that all
    ''' entries carry the same fields.
    ''' </summary>
    Private Sub SchwertschmiedeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchwertschmiedeToolStripMenuItem.Click
        TextBox1.Text = "Name: Schwertschmiede" + vbNewLine + vbNewLine + "Baukosten:" + vbNewLine + "Gold: 450" + vbNewLine + "Werkzeuge: 5" + vbNewLine + "Holz: 4" + vbNewLine + "Ziegel: 10" + vbNewLine + vbNewLine + "Betriebskosten: 30 / 14" + vbNewLine + vbNewLine + "Verfügbar ab: 200 Siedler" + vbNewLine + vbNewLine + "Grösse: 2x2" + vbNewLine + vbNewLine + "Lagerplatz für Produktionsware: 4t" + vbNewLine + vbNewLine + "Produkt: Schwerter" + vbNewLine + vbNewLine + "Beschreibung:" + vbNewLine + "Der Schwertschmied stellt Schwerter her die Ihr dann brauchen könnt um Soldaten auszubilden."
        img.Load("Pictures/Schwertschmiede.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Availability is stated in Bürger rather than Siedler here. The population tier exists only
    ''' inside the text; no code compares or sorts these values.
    ''' </summary>
    Private Sub WebereiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebereiToolStripMenuItem.Click
        TextBox1.Text = "Name: Weberei" + vbNewLine + vbNewLine + "Baukosten:" + vbNewLine + "Gold: 200" + vbNewLine + "Werkzeuge: 4" + vbNewLine + "Holz: 3" + vbNewLine + "Ziegel: 7" + vbNewLine + vbNewLine + "Betriebskosten: 20 / 10" + vbNewLine + vbNewLine + "Verfügbar ab: 200 Bürger" + vbNewLine + vbNewLine + "Benötigt 3 Schaffarmen oder 2 Baumwollplantagen als Versorger" + vbNewLine + vbNewLine + "Grösse: 3x2" + vbNewLine + vbNewLine + "Lagerplatz für Produktionsware: 4t" + vbNewLine + vbNewLine + "Produkt: Stoffe" + vbNewLine + vbNewLine + "Beschreibung:" + vbNewLine + "In der Weberei wird Wolle zu Stoffen verarbeitet. Die Weberei ist ein wenig effizienter als die Webstube."
        img.Load("Pictures/Weberei.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' The Weberei named as supplier in this text is a plain word. Renaming or removing the Weberei
    ''' entry does not update this mention, so cross-references between entries must be kept in step
    ''' by hand.
    ''' </summary>
    Private Sub SchneidereiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchneidereiToolStripMenuItem.Click
        TextBox1.Text = "Name: Schneiderei" + vbNewLine + vbNewLine + "Baukosten:" + vbNewLine + "Gold: 150" + vbNewLine + "Werkzeuge: 3" + vbNewLine + "Holz: 6" + vbNewLine + "Ziegel: 2" + vbNewLine + vbNewLine + "Betriebskosten: 10 / 5" + vbNewLine + vbNewLine + "Verfügbar ab: 200 Bürger" + vbNewLine + vbNewLine + "Benötigt 1 Weberei als Versorger" + vbNewLine + vbNewLine + "Grösse: 2x2" + vbNewLine + vbNewLine + "Lagerplatz für Produktionsware: 4t" + vbNewLine + vbNewLine + "Produkt: Kleidung" + vbNewLine + vbNewLine + "Beschreibung:" + vbNewLine + "Die Schneiderei macht aus Stoffen Kleidung die Eure Einwohner irgendwann verlangen."
        img.Load("Pictures/Schneiderei.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' No shared table of data backs these handlers, so cost, size and availability exist only in
    ''' these literals. A balance change means finding and editing the matching string.
    ''' </summary>
    Private Sub KanonengiessereiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KanonengiessereiToolStripMenuItem.Click
        TextBox1.Text = "Name: Kanonengiesserei" + vbNewLine + vbNewLine + "Baukosten:" + vbNewLine + "Gold: 750" + vbNewLine + "Werkzeuge: 6" + vbNewLine + "Holz: 5" + vbNewLine + "Ziegel: 15" + vbNewLine + vbNewLine + "Betriebskosten: 60 / 25" + vbNewLine + vbNewLine + "Verfügbar ab: 400 Bürger" + vbNewLine + vbNewLine + "Grösse: 3x3" + vbNewLine + vbNewLine + "Lagerplatz für Produktionsware: 4t" + vbNewLine + vbNewLine + "Produkt: Kanonen" + vbNewLine + vbNewLine + "Beschreibung:" + vbNewLine + "In der Kanonengiesserei werden Kanonen hergestellt die Ihr für Schiffe, Verteidigungstürme und Soldaten brauchen könnt."
        img.Load("Pictures/Kanonengiesserei.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    Private Sub GoldschmiedeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoldschmiedeToolStripMenuItem.Click
        ' Gold: 1500 is written as a literal with no formatting applied, so the digits appear
        ' exactly as typed, without a thousands separator. Any new cost of four or more digits
        ' should follow the same form to stay consistent.
        TextBox1.Text = "Name: Goldschmiede" + vbNewLine + vbNewLine + "Baukosten:" + vbNewLine + "Gold: 1500" + vbNewLine + "Werkzeuge: 7" + vbNewLine + "Holz: 2" + vbNewLine + "Ziegel: 10" + vbNewLine + vbNewLine + "Betriebskosten: 45 / 20" + vbNewLine + vbNewLine + "Verfügbar ab: 250 Kaufleute" + vbNewLine + vbNewLine + "Benötigt eine halbe Goldmine als Versorger" + vbNewLine + vbNewLine + "Grösse: 2x2" + vbNewLine + vbNewLine + "Lagerplatz für Produktionsware: 4t" + vbNewLine + vbNewLine + "Produkt: Schmuck" + vbNewLine + vbNewLine + "Beschreibung:" + vbNewLine + "Die Goldschmiede stellt aus Gold Schmuck her der sich teuer verkaufen lässt. Achtet einfach immer darauf dass Eure Einwohner genug Schmuck haben."
        img.Load("Pictures/Goldschmiede.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Same layout as Schwertschmiede: costs, Betriebskosten, availability and size, with no
    ''' supplier row.
    ''' </summary>
    Private Sub MusketenbauerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MusketenbauerToolStripMenuItem.Click
        TextBox1.Text = "Name: Musketenbauer" + vbNewLine + vbNewLine + "Baukosten:" + vbNewLine + "Gold: 600" + vbNewLine + "Werkzeuge: 9" + vbNewLine + "Holz: 4" + vbNewLine + "Ziegel: 10" + vbNewLine + vbNewLine + "Betriebskosten: 45 / 20" + vbNewLine + vbNewLine + "Verfügbar ab: 400 Kaufleute" + vbNewLine + vbNewLine + "Grösse: 2x2" + vbNewLine + vbNewLine + "Lagerplatz für Produktionsware: 4t" + vbNewLine + vbNewLine + "Produkt: Musketen" + vbNewLine + vbNewLine + "Beschreibung:" + vbNewLine + "Der Musketenbauer stellt Musketen her die Ihr verwenden könnt um Soldaten auszubilden."
        img.Load("Pictures/Musketenbauer.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Wall and gate entries drop the Betriebskosten and storage rows and print --- for each
    ''' resource the entry does not need. The dashes are shown exactly as written.
    ''' </summary>
    Private Sub PalisadeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PalisadeToolStripMenuItem.Click
        TextBox1.Text = "Name: Palisade" + vbNewLine + vbNewLine + "Baukosten:" + vbNewLine + "Gold: 10" + vbNewLine + "Werkzeuge: ---" + vbNewLine + "Holz: 2" + vbNewLine + "Ziegel: ---" + vbNewLine + vbNewLine + "Verfügbar ab: 30 Siedler" + vbNewLine + vbNewLine + "Grösse: 1x1" + vbNewLine + vbNewLine + "Beschreibung:" + vbNewLine + "Die Palisade ist eine Stadtmauer aus Holz. Der Verteidigungswert ist auch dementsprechend nicht sehr hoch."
        img.Load("Pictures/Palisade.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Sections are separated by an empty row, so a section added at the end needs two vbNewLine
    ''' before its heading, as done before Diverses here.
    ''' </summary>
    Private Sub HolztorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HolztorToolStripMenuItem.Click
        TextBox1.Text = "Name: Holztor" + vbNewLine + vbNewLine + "Baukosten:" + vbNewLine + "Gold: 12" + vbNewLine + "Werkzeuge: ---" + vbNewLine + "Holz: 2" + vbNewLine + "Ziegel: ---" + vbNewLine + vbNewLine + "Verfügbar ab: 30 Siedler" + vbNewLine + vbNewLine + "Grösse: 1x1" + vbNewLine + vbNewLine + "Beschreibung:" + vbNewLine + "Das Holztor wird benötigt damit Eure Soldaten oder fahrenden Händler die Stadtmauer passieren können." + vbNewLine + vbNewLine + "Diverses:" + vbNewLine + "Kann über Mauern gebaut werden."
        img.Load("Pictures/Holztor.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' The warning row with exclamation marks is ordinary text placed between the costs and
    ''' Heereskosten. It appears in the same text box as everything else, so it gets no special font
    ''' or colour.
    ''' </summary>
    Private Sub HolzwachturmToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HolzwachturmToolStripMenuItem.Click
        TextBox1.Text = "Name: Holzwachturm" + vbNewLine + vbNewLine + "Baukosten:" + vbNewLine + "Gold: 200" + vbNewLine + "Werkzeuge: 2" + vbNewLine + "Holz: 7" + vbNewLine + "Ziegel: ---" + vbNewLine + vbNewLine + "!!!ACHTUNG!!! Benötigt zum Bau 2 Kanonen" + vbNewLine + vbNewLine + "Heereskosten: 5" + vbNewLine + vbNewLine + "Verfügbar ab: 200 Siedler" + vbNewLine + vbNewLine + "Grösse: 1x1" + vbNewLine + vbNewLine + "Beschreibung:" + vbNewLine + "Der Holzwachturm ist ein Verteidigungsturm der mit Kanonen auf Eure Gegner schiesst." + vbNewLine + vbNewLine + "Diverses:" + vbNewLine + "Kann über Mauern gebaut werden."
        img.Load("Pictures/Holzwachturm.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Shares its layout with Tor and Stadttor below, with Holz and Werkzeuge shown as --- and
    ''' Ziegel as the only building material. Only Gold, Ziegel, size, description and the Diverses
    ''' note differ between them.
    ''' </summary>
    Private Sub MauerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MauerToolStripMenuItem.Click
        TextBox1.Text = "Name: Mauer" + vbNewLine + vbNewLine + "Baukosten:" + vbNewLine + "Gold: 18" + vbNewLine + "Werkzeuge: ---" + vbNewLine + "Holz: ---" + vbNewLine + "Ziegel: 2" + vbNewLine + vbNewLine + "Verfügbar ab: 200 Siedler" + vbNewLine + vbNewLine + "Grösse: 1x1" + vbNewLine + vbNewLine + "Beschreibung:" + vbNewLine + "Wird zum Bau einer Stadtmauer genutzt. Da diese Mauer aus Stein ist ist Sie ein wenig stabiler als die Palisade." + vbNewLine + vbNewLine + "Diverses:" + vbNewLine + "Mauern können nur auf dem Land über Palisaden gebaut werden. Auf dem Strandbereich funktioniert das nicht."
        img.Load("Pictures/Mauer.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    Private Sub TorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TorToolStripMenuItem.Click
        ' The description row is the same sentence as in the Holztor entry apart from the gate's
        ' name, so a wording change to one should be applied to the other.
        TextBox1.Text = "Name: Tor" + vbNewLine + vbNewLine + "Baukosten:" + vbNewLine + "Gold: 15" + vbNewLine + "Werkzeuge: ---" + vbNewLine + "Holz: ---" + vbNewLine + "Ziegel: 3" + vbNewLine + vbNewLine + "Verfügbar ab: 200 Siedler" + vbNewLine + vbNewLine + "Grösse: 1x1" + vbNewLine + vbNewLine + "Beschreibung:" + vbNewLine + "Das Tor wird benötigt damit Eure Soldaten oder fahrenden Händler die Stadtmauer passieren können." + vbNewLine + vbNewLine + "Diverses:" + vbNewLine + "Kann über Mauern gebaut werden."
        img.Load("Pictures/Tor.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Mirrors the Holzwachturm entry, including the warning row and Heereskosten: 5. It differs in
    ''' Gold, in Holz and in the added Ziegel cost.
    ''' </summary>
    Private Sub WachturmToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WachturmToolStripMenuItem.Click
        TextBox1.Text = "Name: Wachturm" + vbNewLine + vbNewLine + "Baukosten:" + vbNewLine + "Gold: 300" + vbNewLine + "Werkzeuge: 2" + vbNewLine + "Holz: 1" + vbNewLine + "Ziegel: 6" + vbNewLine + vbNewLine + "!!!ACHTUNG!!! Benötigt zum Bau 2 Kanonen" + vbNewLine + vbNewLine + "Heereskosten: 5" + vbNewLine + vbNewLine + "Verfügbar ab: 200 Siedler" + vbNewLine + vbNewLine + "Grösse: 1x1" + vbNewLine + vbNewLine + "Beschreibung:" + vbNewLine + "Der Wachturm ist ein Verteidigungsturm der mit Kanonen auf Eure Gegner schiesst." + vbNewLine + vbNewLine + "Diverses:" + vbNewLine + "Kann über Mauern gebaut werden."
        img.Load("Pictures/Wachturm.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    Private Sub StadttorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StadttorToolStripMenuItem.Click
        ' The description refers to the Tor entry by name; the grösser claim matches only because
        ' Grösse reads 3x1 here against 1x1 there, and keeping the two in step is a manual task.
        TextBox1.Text = "Name: Stadttor" + vbNewLine + vbNewLine + "Baukosten:" + vbNewLine + "Gold: 25" + vbNewLine + "Werkzeuge: ---" + vbNewLine + "Holz: ---" + vbNewLine + "Ziegel: 4" + vbNewLine + vbNewLine + "Verfügbar ab: 200 Siedler" + vbNewLine + vbNewLine + "Grösse: 3x1" + vbNewLine + vbNewLine + "Beschreibung:" + vbNewLine + "Das Stadttor ist das selbe wie das Tor. Es ist nur grösser und sieht schöner aus." + vbNewLine + vbNewLine + "Diverses:" + vbNewLine + "Kann über Mauern gebaut werden."
        img.Load("Pictures/Stadttor.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Betriebskosten carries a single number here, while production entries show two separated by
    ''' a slash. The format is free text and nothing parses it, so both forms display alike.
    ''' </summary>
    Private Sub BurgToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BurgToolStripMenuItem.Click
        TextBox1.Text = "Name: Burg" + vbNewLine + vbNewLine + "Baukosten:" + vbNewLine + "Gold: 600" + vbNewLine + "Werkzeuge: 4" + vbNewLine + "Holz: 3" + vbNewLine + "Ziegel: 10" + vbNewLine + vbNewLine + "Betriebskosten: 55" + vbNewLine + vbNewLine + "Verfügbar ab: 200 Siedler" + vbNewLine + vbNewLine + "Grösse: 2x2" + vbNewLine + vbNewLine + "Ausbildungsplätze: 3" + vbNewLine + vbNewLine + "Produkt: Infanterist, Kavallerist, Musketier, Kanonier" + vbNewLine + vbNewLine + "Beschreibung:" + vbNewLine + "In der Burg können 3 Soldaten gleichzeitig ausgebildet werden."
        img.Load("Pictures/Burg.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    Private Sub GrosseBurgToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GrosseBurgToolStripMenuItem.Click
        ' Ausbildungsplätze: 5 and the 5 in the description are two separate literals. Changing
        ' one without the other makes the entry contradict itself, as it would for Burg with 3 and
        ' Festung with 8.
        TextBox1.Text = "Name: Grosse Burg" + vbNewLine + vbNewLine + "Baukosten:" + vbNewLine + "Gold: 1300" + vbNewLine + "Werkzeuge: 8" + vbNewLine + "Holz: 5" + vbNewLine + "Ziegel: 18" + vbNewLine + vbNewLine + "Betriebskosten: 90" + vbNewLine + vbNewLine + "Verfügbar ab: 400 Kaufleute" + vbNewLine + vbNewLine + "Grösse: 3x3" + vbNewLine + vbNewLine + "Ausbildungsplätze: 5" + vbNewLine + vbNewLine + "Produkt: Infanterist, Kavallerist, Musketier, Kanonier" + vbNewLine + vbNewLine + "Beschreibung:" + vbNewLine + "In der grossen Burg können 5 Soldaten gleichzeitig ausgebildet werden."
        ' The file name contains a space, so the JPEG under Pictures must be named with that same
        ' space between the two words.
        img.Load("Pictures/Grosse Burg.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' Availability is stated in Aristokraten, and the size row reads 5x5, the largest footprint in
    ''' this file; like all other values here these are plain text.
    ''' </summary>
    Private Sub FestungToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FestungToolStripMenuItem.Click
        TextBox1.Text = "Name: Festung" + vbNewLine + vbNewLine + "Baukosten:" + vbNewLine + "Gold: 2500" + vbNewLine + "Werkzeuge: 12" + vbNewLine + "Holz: 8" + vbNewLine + "Ziegel: 25" + vbNewLine + vbNewLine + "Betriebskosten: 130" + vbNewLine + vbNewLine + "Verfügbar ab: 600 Aristokraten" + vbNewLine + vbNewLine + "Grösse: 5x5" + vbNewLine + vbNewLine + "Ausbildungsplätze: 8" + vbNewLine + vbNewLine + "Produkt: Infanterist, Kavallerist, Musketier, Kanonier" + vbNewLine + vbNewLine + "Beschreibung:" + vbNewLine + "In der Festung können 8 Soldaten gleichzeitig ausgebildet werden."
        img.Load("Pictures/Festung.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    Private Sub FeldwegToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FeldwegToolStripMenuItem.Click
        ' Verfügbar ab: Beginn is a word rather than a number. That works because no code reads
        ' these values back.
        TextBox1.Text = "Name: Feldweg" + vbNewLine + vbNewLine + "Baukosten:" + vbNewLine + "Gold: 5" + vbNewLine + "Werkzeuge: ---" + vbNewLine + "Holz: ---" + vbNewLine + "Ziegel: ---" + vbNewLine + vbNewLine + "Verfügbar ab: Beginn" + vbNewLine + vbNewLine + "Grösse: 1x1" + vbNewLine + vbNewLine + "Beschreibung:" + vbNewLine + "Der Feldweg ist dazu da dass Eure Marktkarren die Waren in den Betrieben abholen können."
        img.Load("Pictures/Feldweg.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    Private Sub HolzbrückeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HolzbrückeToolStripMenuItem.Click
        TextBox1.Text = "Name: Holzbrücke" + vbNewLine + vbNewLine + "Baukosten:" + vbNewLine + "Gold: 10" + vbNewLine + "Werkzeuge: ---" + vbNewLine + "Holz: 2" + vbNewLine + "Ziegel: ---" + vbNewLine + vbNewLine + "Verfügbar ab: Beginn" + vbNewLine + vbNewLine + "Grösse: 1x1" + vbNewLine + vbNewLine + "Beschreibung:" + vbNewLine + "Mit der Holzbrücke überwindet Ihr Flüsse."
        ' The file name keeps the umlaut ü, so the JPEG on disk must carry the same character. A
        ' name spelled with ue instead would not be found, and Load would throw.
        img.Load("Pictures/Holzbrücke.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    Private Sub PflasterstrasseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PflasterstrasseToolStripMenuItem.Click
        ' The description row holds two sentences on one line of the string. How they wrap on
        ' screen is decided by the text box, not by this code.
        TextBox1.Text = "Name: Pflasterstrasse" + vbNewLine + vbNewLine + "Baukosten:" + vbNewLine + "Gold: 5" + vbNewLine + "Werkzeuge: ---" + vbNewLine + "Holz: ---" + vbNewLine + "Ziegel: 1" + vbNewLine + vbNewLine + "Verfügbar ab: 15 Siedler" + vbNewLine + vbNewLine + "Grösse: 1x1" + vbNewLine + vbNewLine + "Beschreibung:" + vbNewLine + "Die Pflasterstrasse dient dazu dass Eure Marktkarren die Waren in Euren Betrieben abholen können. Auf Pflasterstrassen fahren die Marktkarren schneller als auf Feldwegen." + vbNewLine + vbNewLine + "Diverses:" + vbNewLine + "Pflasterstrassen können über Feldwege gebaut werden."
        img.Load("Pictures/Pflasterstrasse.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    Private Sub SteinbrückeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SteinbrückeToolStripMenuItem.Click
        ' The description states that this bridge behaves like the Holzbrücke, but that link is
        ' only text. The two entries share no code or data besides the common picture steps.
        TextBox1.Text = "Name: Steinbrücke" + vbNewLine + vbNewLine + "Baukosten:" + vbNewLine + "Gold: 15" + vbNewLine + "Werkzeuge: ---" + vbNewLine + "Holz: ---" + vbNewLine + "Ziegel: 2" + vbNewLine + vbNewLine + "Verfügbar ab: 15 Siedler" + vbNewLine + vbNewLine + "Grösse: 1x1" + vbNewLine + vbNewLine + "Beschreibung:" + vbNewLine + "Die Steinbrücken sind das gleiche wie die Holzbrücken. Nur dass die Marktkarren da schneller drüber fahren."
        img.Load("Pictures/Steinbrücke.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    ''' <summary>
    ''' The three Platz entries differ only in name, availability and file name; their cost and
    ''' description rows are identical, so a shared wording change must be made in all three.
    ''' </summary>
    Private Sub Platz1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Platz1ToolStripMenuItem.Click
        TextBox1.Text = "Name: Platz 1" + vbNewLine + vbNewLine + "Baukosten:" + vbNewLine + "Gold: 5" + vbNewLine + "Werkzeuge: ---" + vbNewLine + "Holz: ---" + vbNewLine + "Ziegel: 1" + vbNewLine + vbNewLine + "Verfügbar ab: 200 Siedler" + vbNewLine + vbNewLine + "Grösse: 1x1" + vbNewLine + vbNewLine + "Beschreibung:" + vbNewLine + "Der Platz ist dazu gedacht Euer Stadtbild zu verschönern."
        img.Load("Pictures/Platz 1.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    Private Sub Platz2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Platz2ToolStripMenuItem.Click
        TextBox1.Text = "Name: Platz 2" + vbNewLine + vbNewLine + "Baukosten:" + vbNewLine + "Gold: 5" + vbNewLine + "Werkzeuge: ---" + vbNewLine + "Holz: ---" + vbNewLine + "Ziegel: 1" + vbNewLine + vbNewLine + "Verfügbar ab: 250 Kaufleute" + vbNewLine + vbNewLine + "Grösse: 1x1" + vbNewLine + vbNewLine + "Beschreibung:" + vbNewLine + "Der Platz ist dazu gedacht Euer Stadtbild zu verschönern."
        ' Each Platz entry loads its own JPEG, here with a space before the digit. Platz 2 and
        ' Platz 3 even share the same availability row, so the file name and the Name row are what
        ' tell them apart.
        img.Load("Pictures/Platz 2.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    Private Sub Platz3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Platz3ToolStripMenuItem.Click
        TextBox1.Text = "Name: Platz 3" + vbNewLine + vbNewLine + "Baukosten:" + vbNewLine + "Gold: 5" + vbNewLine + "Werkzeuge: ---" + vbNewLine + "Holz: ---" + vbNewLine + "Ziegel: 1" + vbNewLine + vbNewLine + "Verfügbar ab: 250 Kaufleute" + vbNewLine + vbNewLine + "Grösse: 1x1" + vbNewLine + vbNewLine + "Beschreibung:" + vbNewLine + "Der Platz ist dazu gedacht Euer Stadtbild zu verschönern."
        ' The space between Platz and the digit must match the file name under Pictures, as in the
        ' two entries above.
        img.Load("Pictures/Platz 3.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    Private Sub ZierbaumToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZierbaumToolStripMenuItem.Click
        ' Costs and availability match those of Platz 2 and Platz 3, while the description names
        ' the Zierbaum instead of the Platz.
        TextBox1.Text = "Name: Zierbaum" + vbNewLine + vbNewLine + "Baukosten:" + vbNewLine + "Gold: 5" + vbNewLine + "Werkzeuge: ---" + vbNewLine + "Holz: ---" + vbNewLine + "Ziegel: 1" + vbNewLine + vbNewLine + "Verfügbar ab: 250 Kaufleute" + vbNewLine + vbNewLine + "Grösse: 1x1" + vbNewLine + vbNewLine + "Beschreibung:" + vbNewLine + "Der Zierbaum ist dazu gedacht Euer Stadtbild zu verschönern."
        img.Load("Pictures/Zierbaum.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    Private Sub SteinbruchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SteinbruchToolStripMenuItem.Click
        ' Lists costs, availability and size but no Betriebskosten, storage or product rows,
        ' unlike the mine entries below.
        TextBox1.Text = "Name: Steinbruch" + vbNewLine + vbNewLine + "Baukosten:" + vbNewLine + "Gold: 150" + vbNewLine + "Werkzeuge: 6" + vbNewLine + "Holz: 2" + vbNewLine + "Ziegel: ---" + vbNewLine + vbNewLine + "Verfügbar ab: 15 Siedler" + vbNewLine + vbNewLine + "Grösse: 2x1" + vbNewLine + vbNewLine + "Beschreibung:" + vbNewLine + "Im Steinbruch werden die Steinmetze Ziegel abbauen. Pro Steinbruch können 2 Steinmetze gleichzeitig arbeiten."
        img.Load("Pictures/Steinbruch.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    Private Sub ErzmineToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ErzmineToolStripMenuItem.Click
        ' Adds a Fördermenge row between Produkt and Beschreibung that the production buildings
        ' above lack. Here it reads max. 80t; the Tiefe Erzmine entry gives 240t, so the two
        ' entries compare only as long as both literals are kept in step.
        TextBox1.Text = "Name: Erzmine" + vbNewLine + vbNewLine + "Baukosten:" + vbNewLine + "Gold: 1000" + vbNewLine + "Werkzeuge: 15" + vbNewLine + "Holz: 20" + vbNewLine + "Ziegel: 5" + vbNewLine + vbNewLine + "Betriebskosten: 60 / 20" + vbNewLine + vbNewLine + "Verfügbar ab: 120 Siedler" + vbNewLine + vbNewLine + "Grösse: 2x1" + vbNewLine + vbNewLine + "Lagerplatz für Produktionsware: 4t" + vbNewLine + vbNewLine + "Produkt: Eisenerz" + vbNewLine + vbNewLine + "Fördermenge: max. 80t" + vbNewLine + vbNewLine + "Beschreibung:" + vbNewLine + "Die Erzmine baut in einem Eisenvorkommen Eisen ab. Allerdings kann die Mine nur eine gewisse Menge abbauen. Falls das Erzvorkommen dann nicht erschöpft ist muss eine Tiefe Erzmine ran."
        img.Load("Pictures/Erzmine.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    Private Sub GoldmineToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoldmineToolStripMenuItem.Click
        ' Same block of rows as the Erzmine, with Fördermenge given as the word Unendlich instead
        ' of a number.
        TextBox1.Text = "Name: Goldmine" + vbNewLine + vbNewLine + "Baukosten:" + vbNewLine + "Gold: 1000" + vbNewLine + "Werkzeuge: 10" + vbNewLine + "Holz: 20" + vbNewLine + "Ziegel: 5" + vbNewLine + vbNewLine + "Betriebskosten: 60 / 20" + vbNewLine + vbNewLine + "Verfügbar ab: 150 Bürger" + vbNewLine + vbNewLine + "Grösse: 2x1" + vbNewLine + vbNewLine + "Lagerplatz für Produktionsware: 4t" + vbNewLine + vbNewLine + "Produkt: Gold" + vbNewLine + vbNewLine + "Fördermenge: Unendlich" + vbNewLine + vbNewLine + "Beschreibung:" + vbNewLine + "Die Goldmine baut an einem Berg mit Goldvorkommen Gold ab das zu Schmuck weiterverarbeitet werden kann."
        img.Load("Pictures/Goldmine.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    Private Sub TiefeErzmineToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TiefeErzmineToolStripMenuItem.Click
        ' The Fördermenge row mixes a number and a sentence in one line, and the Diverses note
        ' refers to the Erzmine entry above. Both are plain text kept in step by hand.
        TextBox1.Text = "Name: Tiefe Erzmine" + vbNewLine + vbNewLine + "Baukosten:" + vbNewLine + "Gold: 1800" + vbNewLine + "Werkzeuge: 15" + vbNewLine + "Holz: 30" + vbNewLine + "Ziegel: 7" + vbNewLine + vbNewLine + "Betriebskosten: 60 / 20" + vbNewLine + vbNewLine + "Verfügbar ab: 450 Bürger" + vbNewLine + vbNewLine + "Grösse: 2x1" + vbNewLine + vbNewLine + "Lagerplatz für Produktionsware: 4t" + vbNewLine + vbNewLine + "Produkt: Eisenerz" + vbNewLine + vbNewLine + "Fördermenge: max. 240t oder unendlich. Je nach Einstellung des Szenarios." + vbNewLine + vbNewLine + "Beschreibung:" + vbNewLine + "Die Tiefe Erzmine baut in einem Berg mit Eisenvorkommen Eisen ab. Die Tiefe Erzmine kann das gesamte Vorkommen abbauen." + vbNewLine + vbNewLine + "Diverses:" + vbNewLine + "Diese Minen können über die normale Erzmine gebaut werden."
        img.Load("Pictures/Tiefe Erzmine.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    Private Sub KleinesHandelsschiffToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KleinesHandelsschiffToolStripMenuItem.Click
        ' Ship entries use a different cost block: only Holz and Stoff, with no Gold, Werkzeuge or
        ' Ziegel rows and no Verfügbar ab row. They add Lagerplatz, Platz für Kanonen and
        ' Geschwindigkeit instead.
        TextBox1.Text = "Name: Kleines Handelsschiff" + vbNewLine + vbNewLine + "Baukosten:" + vbNewLine + "Holz: 25" + vbNewLine + "Stoff: 3" + vbNewLine + vbNewLine + "Lagerplatz: 200 Tonnen" + vbNewLine + vbNewLine + "Platz für Kanonen: 6" + vbNewLine + vbNewLine + "Geschwindigkeit: max. 25 Knoten" + vbNewLine + vbNewLine + "Kann in der kleinen und grossen Werft hergestellt werden" + vbNewLine + vbNewLine + "Beschreibung:" + vbNewLine + "Das kleine Handelsschiff dient Euch zum Handeln und Transportieren von Waren. Es ist nicht sehr schnell und kann nur schwach bewaffnet werden, bietet aber dafür mehr Platz als das kleine Kriegsschiff."
        img.Load("Pictures/Kleines Handelsschiff.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    Private Sub KleinesKriegsschiffToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KleinesKriegsschiffToolStripMenuItem.Click
        ' The description compares this ship with the kleines Handelsschiff. The numbers back it:
        ' 8 against 6 cannons, 27 against 25 knots and 150 against 200 Tonnen. Changing either
        ' entry's values requires checking this sentence.
        TextBox1.Text = "Name: Kleines Kriegsschiff" + vbNewLine + vbNewLine + "Baukosten:" + vbNewLine + "Holz: 32" + vbNewLine + "Stoff: 4" + vbNewLine + vbNewLine + "Lagerplatz: 150 Tonnen" + vbNewLine + vbNewLine + "Platz für Kanonen: 8" + vbNewLine + vbNewLine + "Geschwindigkeit: max. 27 Knoten" + vbNewLine + vbNewLine + "Kann in der kleinen und grossen Werft hergestellt werden" + vbNewLine + vbNewLine + "Beschreibung:" + vbNewLine + "Das kleine Kriegschiff kann stärker bewaffnet werden und ist schneller als das kleine Handelsschiff. Hat aber auch weniger Lagerplatz."
        img.Load("Pictures/Kleines Kriegsschiff.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    Private Sub HandelsschiffToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HandelsschiffToolStripMenuItem.Click
        ' The description calls this ship cheaper, smaller, slower and less armed than the
        ' Kriegsschiff. Traced against that entry: 45 Holz and 5 Stoff against 60 and 7, 300
        ' against 400 Tonnen, 19 against 29 knots and 10 against 14 cannons.
        TextBox1.Text = "Name: Handelsschiff" + vbNewLine + vbNewLine + "Baukosten:" + vbNewLine + "Holz: 45" + vbNewLine + "Stoff: 5" + vbNewLine + vbNewLine + "Lagerplatz: 300 Tonnen" + vbNewLine + vbNewLine + "Platz für Kanonen: 10" + vbNewLine + vbNewLine + "Geschwindigkeit: max. 19 Knoten" + vbNewLine + vbNewLine + "Kann nur in der grossen Werft hergestellt werden" + vbNewLine + vbNewLine + "Beschreibung:" + vbNewLine + "Das Handelsschiff ist günstiger im Bau als das Kriegsschiff. Bietet aber auch weniger Platz, ist langsamer und kann weniger bewaffnet werden als das Kriegsschiff."
        img.Load("Pictures/Handelsschiff.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        img2.Hide()
    End Sub

    Private Sub KriegsschiffToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KriegsschiffToolStripMenuItem.Click
        ' The description claims the most space, speed and armament among the ships. That holds
        ' against the three other ship entries (400 Tonnen, 29 knots, 14 cannons) only as long as
        ' their literals are not raised above these.
        TextBox1.Text = "Name: Kriegsschiff" + vbNewLine + vbNewLine + "Baukosten:" + vbNewLine + "Holz: 60" + vbNewLine + "Stoff: 7" + vbNewLine + vbNewLine + "Lagerplatz: 400 Tonnen" + vbNewLine + vbNewLine + "Platz für Kanonen: 14" + vbNewLine + vbNewLine + "Geschwindigkeit: max. 29 Knoten" + vbNewLine + vbNewLine + "Kann nur in der grossen Werft hergestellt werden" + vbNewLine + vbNewLine + "Beschreibung:" + vbNewLine + "Das Kriegsschiff ist der ganze Stolz Eurer Flotte. Es bietet am meisten Platz, ist am schnellsten und kann am stärksten bewaffnet werden. Allerdings hat das auch seinen Preis."
        img.Load("Pictures/Kriegsschiff.jpg")
        img.Parent = Me
        img.Left = 250
        img.Top = 35
        img.Height = 100
        img.Width = 100
        img.Show()
        ' Like every handler in this file, the last step hides img2, so a click on any ship entry
        ' leaves only img visible of the two pictures.
        img2.Hide()
    End Sub

End Class
