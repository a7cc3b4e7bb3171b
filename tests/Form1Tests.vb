<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The assembly attribute above makes test collections run one after another, so the culture switch
''' in Form2Tests and the lookups in Application.OpenForms never overlap with these tests.
''' </summary>
Public Class Form1Tests

    ' img (100 x 100) and img2 (568 x 410) are private to Form1; they are told apart by their size.
    Private Shared Function Bild(ByVal form As Form, ByVal breite As Integer) As PictureBox
        ' Single throws when no PictureBox or more than one has the given width, so resizing
        ' either picture breaks every lookup.
        Return form.Controls.OfType(Of PictureBox)().Single(Function(p) p.Width = breite)
    End Function

    ''' <summary>
    ''' Yields only leaf items: an item without drop-down items yields itself, while any other item
    ''' yields only the leaves below it; every drop-down item must be a ToolStripMenuItem because
    ''' the loop casts each one.
    ''' </summary>
    Private Shared Iterator Function Blätter(ByVal punkt As ToolStripMenuItem) As IEnumerable(Of ToolStripMenuItem)
        If punkt.DropDownItems.Count = 0 Then Yield punkt
        For Each unterpunkt As ToolStripMenuItem In punkt.DropDownItems
            For Each blatt In Blätter(unterpunkt)
                Yield blatt
            Next
        Next
    End Function

    <Fact>
    Public Sub ProgrammStartetUndBleibtOffen()
        Dim programm = Process.Start(New ProcessStartInfo("mono", "WindowsApplication1.exe") With {.UseShellExecute = False})
        Try
            ' WaitForExit returns False while the program is still running after 8 seconds, and
            ' that is the passing case.
            Assert.False(programm.WaitForExit(8000), "Das Programm hat sich beim Start beendet.")
        Finally
            ' Killing the process keeps the started program from outliving the test.
            If Not programm.HasExited Then programm.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub StartZeigtWillkommenUndTitelbild()
        Using f As New Form1()
            f.Show()
            Assert.Equal("Pictures/Willkommen.jpg", Bild(f, 100).ImageLocation)
            Assert.Equal("Pictures/Titelbild.jpg", Bild(f, 568).ImageLocation)
            Assert.True(Bild(f, 568).Visible)
            Assert.NotEmpty(f.Label1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub JederMenüpunktZeigtSeinenTextOderSeineTafel()
        Dim tafeln As String() = {"Nahrung", "Handels u. Bedarfsgüter", "Bergwerke u. Weiterverabeitung", "Materialverbrauch", "Forderungen"}
        Using f As New Form1()
            f.Show()
            Dim punkte = {f.DatenbankToolStripMenuItem, f.TippsTricksToolStripMenuItem, f.LinksToolStripMenuItem, f.InfoToolStripMenuItem}.SelectMany(AddressOf Blätter).ToList()
            ' The fixed count pins the menu tree, so adding or removing a leaf fails here before
            ' any click is checked.
            Assert.Equal(114, punkte.Count)
            For Each punkt In punkte
                Dim vorher = f.TextBox1.Text
                punkt.PerformClick()
                Assert.True(Bild(f, 100).Visible, punkt.Text)
                ' Only the five entries in tafeln may leave the large picture visible; every other
                ' leaf must hide it.
                Assert.Equal(tafeln.Contains(punkt.Text), Bild(f, 568).Visible)
                If tafeln.Contains(punkt.Text) Then
                    Assert.Equal(vorher, f.TextBox1.Text)
                Else
                    ' Each text leaf must change TextBox1, so two leaves in a row that show the
                    ' same text would fail.
                    Assert.NotEqual(vorher, f.TextBox1.Text)
                    ' When the shown text starts with "Name: ", its first line must be exactly the
                    ' clicked item's text.
                    If f.TextBox1.Text.StartsWith("Name: ") Then Assert.StartsWith("Name: " & punkt.Text & vbCrLf, f.TextBox1.Text)
                End If
            Next
        End Using
    End Sub
End Class
