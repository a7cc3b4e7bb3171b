''' <summary>
''' Opens Form3 through Form1's menu item, expecting exactly one open Form3, checks its caption, its
''' one picture's location and its button text, then checks that Button1 disposes it.
''' </summary>
Public Class Form3Tests

    <Fact>
    Public Sub TastaturbelegungÖffnetUndSchliesst()
        Using hauptfenster As New Form1()
            hauptfenster.TastaturbelegungToolStripMenuItem.PerformClick()
            Dim fenster = Application.OpenForms.OfType(Of Form3)().Single()
            Assert.Equal("Tastaturbelegung", fenster.Text)
            Assert.Equal("Pictures/TastaturbelegungListe.jpg", fenster.Controls.OfType(Of PictureBox)().Single().ImageLocation)
            Assert.Equal("Schliessen", fenster.Button1.Text)
            fenster.Button1.PerformClick()
            Assert.True(fenster.IsDisposed)
        End Using
    End Sub
End Class
