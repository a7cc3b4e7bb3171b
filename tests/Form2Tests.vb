''' <summary>
''' Drives the calculator Form2 through Form1's menu item, and the helper demands exactly one open
''' Form2, so each test closes its calculator. The calculation test enters 1000 and 2000, presses
''' Button1 and expects two-decimal results with points. It then presses Button3, after which the
''' inputs and some outputs are empty while TextBox9 and TextBox39 read 0.00. It repeats the input
''' under de-DE to check that comma decimals reach the sums, and it restores the culture and closes
''' the form in Finally. The other test checks that Button2 disposes the form and that the menu then
''' opens a new one.
''' </summary>
Public Class Form2Tests

    Private Shared Function MaterialrechnerÖffnen(ByVal hauptfenster As Form1) As Form2
        hauptfenster.MaterialrechnerToolStripMenuItem.PerformClick()
        Return Application.OpenForms.OfType(Of Form2)().Single()
    End Function

    <Fact>
    Public Sub BerechnenFülltWarenUndGebäude()
        Dim kultur = Threading.Thread.CurrentThread.CurrentCulture
        Using hauptfenster As New Form1()
            Dim rechner = MaterialrechnerÖffnen(hauptfenster)
            Try
                rechner.TextBox1.Text = "1000"
                rechner.TextBox2.Text = "2000"
                rechner.Button1.PerformClick()
                Assert.Equal("11.88", rechner.TextBox6.Text)
                Assert.Equal("23.75", rechner.TextBox14.Text)
                Assert.Equal("0", rechner.TextBox22.Text)
                Assert.Equal("35.63", rechner.TextBox46.Text)
                Assert.Equal("47.51", rechner.TextBox54.Text)
                ' 1000 * 0.000125 = 0.125 rounds to the even 0.12; 2000 * 0.005625 = 11.25.
                Assert.Equal("11.37", rechner.TextBox47.Text)

                rechner.Button3.PerformClick()
                For Each feld In {rechner.TextBox1, rechner.TextBox2, rechner.TextBox6, rechner.TextBox46, rechner.TextBox54, rechner.TextBox73}
                    Assert.Equal("", feld.Text)
                Next
                Assert.Equal("0.00", rechner.TextBox9.Text)
                Assert.Equal("0.00", rechner.TextBox39.Text)

                ' Under de-DE the boxes hold "11,88"; the sums and the rows built on them read the whole value.
                Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
                rechner.TextBox1.Text = "1000"
                rechner.TextBox2.Text = "2000"
                rechner.Button1.PerformClick()
                Assert.Equal("35,63", rechner.TextBox46.Text)
                Assert.Equal("11,37", rechner.TextBox47.Text)
                Assert.Equal("47,51", rechner.TextBox54.Text)
                Assert.Equal("5,83", rechner.TextBox62.Text)
                Assert.Equal("0,24", rechner.TextBox73.Text)
            Finally
                Threading.Thread.CurrentThread.CurrentCulture = kultur
                rechner.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub SchliessenSchliesstUndMenüÖffnetNeu()
        Using hauptfenster As New Form1()
            Dim rechner = MaterialrechnerÖffnen(hauptfenster)
            Assert.True(rechner.Visible)
            Assert.True(rechner.TextBox1.Visible)
            rechner.Button2.PerformClick()
            Assert.True(rechner.IsDisposed)
            Assert.Empty(Application.OpenForms.OfType(Of Form2)())
            Dim neu = MaterialrechnerÖffnen(hauptfenster)
            Assert.NotSame(rechner, neu)
            neu.Close()
        End Using
    End Sub
End Class
