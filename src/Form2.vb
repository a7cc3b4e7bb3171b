' Multiplies five input amounts (TextBox1 to TextBox5) by fixed rates into eight groups of
' per-input results and sums each group. It then derives further figures from those sums by fixed
' divisors and doublings. Every value is written to a text box, then read back and rounded to two
' decimals, so each later step works from the rounded text and not the raw product. The
' calculation handler must run top to bottom, because each group's parts come before its total and
' each derived figure reads boxes set earlier. The reset handler empties the same boxes, and the
' close handler closes the form.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Inputs are read with Val, which uses a period as decimal separator, stops at the first
    ''' character it cannot read and gives 0 for empty or non-numeric text. A blank input therefore
    ''' yields 0 all the way through rather than an error. Each group writes its parts and then its
    ''' total, and the derived figures after the last total read only those totals or figures
    ''' derived earlier.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The first group applies the one rate 0.011875 to every input from TextBox1 to TextBox5.
        ' The Double product is stored as text, and the next line parses it back as a Decimal. For
        ' example, 2000 in TextBox1 shows 23.75 here after rounding.
        TextBox6.Text = Val(TextBox1.Text) * 0.011875
        ' Math.Round on a Decimal with no mode rounds a midpoint to the even digit, so 0.125
        ' becomes 0.12 and 0.135 becomes 0.14. It trims to at most two decimals but does not pad,
        ' so 23.7 stays 23.7.
        TextBox6.Text = Math.Round(Convert.ToDecimal(TextBox6.Text), 2).ToString
        TextBox14.Text = Val(TextBox2.Text) * 0.011875
        TextBox14.Text = Math.Round(Convert.ToDecimal(TextBox14.Text), 2).ToString
        TextBox22.Text = Val(TextBox3.Text) * 0.011875
        TextBox22.Text = Math.Round(Convert.ToDecimal(TextBox22.Text), 2).ToString
        TextBox30.Text = Val(TextBox4.Text) * 0.011875
        TextBox30.Text = Math.Round(Convert.ToDecimal(TextBox30.Text), 2).ToString
        TextBox38.Text = Val(TextBox5.Text) * 0.011875
        TextBox38.Text = Math.Round(Convert.ToDecimal(TextBox38.Text), 2).ToString
        ' Adding text to a number converts the text to a number, so this is a numeric sum of the
        ' five rounded values and not a text join. The total adds rounded parts, so it can differ
        ' slightly from rounding the raw sum. CDbl reads a stored value with the current culture,
        ' as it was written; Val would stop at a decimal comma.
        TextBox46.Text = CDbl(TextBox6.Text) + TextBox14.Text + TextBox22.Text + TextBox30.Text + TextBox38.Text
        ' A Double sum can carry a binary tail past two decimals, which this rounding removes
        ' before display.
        TextBox46.Text = Math.Round(Convert.ToDecimal(TextBox46.Text), 2).ToString
        ' The second group has no TextBox5 part, and its rates for TextBox1 to TextBox4 are
        ' 0.000125, 0.005625, 0.00625 and 0.006875.
        TextBox7.Text = Val(TextBox1.Text) * 0.000125
        TextBox7.Text = Math.Round(Convert.ToDecimal(TextBox7.Text), 2).ToString
        TextBox15.Text = Val(TextBox2.Text) * 0.005625
        TextBox15.Text = Math.Round(Convert.ToDecimal(TextBox15.Text), 2).ToString
        TextBox23.Text = Val(TextBox3.Text) * 0.006250
        TextBox23.Text = Math.Round(Convert.ToDecimal(TextBox23.Text), 2).ToString
        TextBox31.Text = Val(TextBox4.Text) * 0.006875
        TextBox31.Text = Math.Round(Convert.ToDecimal(TextBox31.Text), 2).ToString
        TextBox47.Text = CDbl(TextBox7.Text) + TextBox15.Text + TextBox23.Text + TextBox31.Text
        TextBox47.Text = Math.Round(Convert.ToDecimal(TextBox47.Text), 2).ToString
        ' The third group uses all five inputs, with rates 0.000125, 0.004375, 0.005625, 0.00625
        ' and 0.006875.
        TextBox8.Text = Val(TextBox1.Text) * 0.000125
        TextBox8.Text = Math.Round(Convert.ToDecimal(TextBox8.Text), 2).ToString
        TextBox16.Text = Val(TextBox2.Text) * 0.004375
        TextBox16.Text = Math.Round(Convert.ToDecimal(TextBox16.Text), 2).ToString
        TextBox24.Text = Val(TextBox3.Text) * 0.005625
        TextBox24.Text = Math.Round(Convert.ToDecimal(TextBox24.Text), 2).ToString
        TextBox32.Text = Val(TextBox4.Text) * 0.006250
        TextBox32.Text = Math.Round(Convert.ToDecimal(TextBox32.Text), 2).ToString
        TextBox40.Text = Val(TextBox5.Text) * 0.006875
        TextBox40.Text = Math.Round(Convert.ToDecimal(TextBox40.Text), 2).ToString
        TextBox48.Text = CDbl(TextBox8.Text) + TextBox16.Text + TextBox24.Text + TextBox32.Text + TextBox40.Text
        TextBox48.Text = Math.Round(Convert.ToDecimal(TextBox48.Text), 2).ToString
        ' The fourth and fifth groups start at TextBox2 and use identical rates, so TextBox49 and
        ' TextBox50 always hold the same value after a click.
        TextBox17.Text = Val(TextBox2.Text) * 0.000125
        TextBox17.Text = Math.Round(Convert.ToDecimal(TextBox17.Text), 2).ToString
        TextBox25.Text = Val(TextBox3.Text) * 0.004375
        TextBox25.Text = Math.Round(Convert.ToDecimal(TextBox25.Text), 2).ToString
        TextBox33.Text = Val(TextBox4.Text) * 0.005625
        TextBox33.Text = Math.Round(Convert.ToDecimal(TextBox33.Text), 2).ToString
        TextBox41.Text = Val(TextBox5.Text) * 0.005625
        TextBox41.Text = Math.Round(Convert.ToDecimal(TextBox41.Text), 2).ToString
        TextBox49.Text = CDbl(TextBox17.Text) + TextBox25.Text + TextBox33.Text + TextBox41.Text
        TextBox49.Text = Math.Round(Convert.ToDecimal(TextBox49.Text), 2).ToString
        TextBox18.Text = Val(TextBox2.Text) * 0.000125
        TextBox18.Text = Math.Round(Convert.ToDecimal(TextBox18.Text), 2).ToString
        TextBox26.Text = Val(TextBox3.Text) * 0.004375
        TextBox26.Text = Math.Round(Convert.ToDecimal(TextBox26.Text), 2).ToString
        TextBox34.Text = Val(TextBox4.Text) * 0.005625
        TextBox34.Text = Math.Round(Convert.ToDecimal(TextBox34.Text), 2).ToString
        TextBox42.Text = Val(TextBox5.Text) * 0.005625
        TextBox42.Text = Math.Round(Convert.ToDecimal(TextBox42.Text), 2).ToString
        TextBox50.Text = CDbl(TextBox18.Text) + TextBox26.Text + TextBox34.Text + TextBox42.Text
        TextBox50.Text = Math.Round(Convert.ToDecimal(TextBox50.Text), 2).ToString
        ' The sixth group starts at TextBox3 and reads TextBox3 to TextBox5.
        TextBox27.Text = Val(TextBox3.Text) * 0.000125
        TextBox27.Text = Math.Round(Convert.ToDecimal(TextBox27.Text), 2).ToString
        TextBox35.Text = Val(TextBox4.Text) * 0.006250
        TextBox35.Text = Math.Round(Convert.ToDecimal(TextBox35.Text), 2).ToString
        TextBox43.Text = Val(TextBox5.Text) * 0.005625
        TextBox43.Text = Math.Round(Convert.ToDecimal(TextBox43.Text), 2).ToString
        TextBox51.Text = CDbl(TextBox27.Text) + TextBox35.Text + TextBox43.Text
        TextBox51.Text = Math.Round(Convert.ToDecimal(TextBox51.Text), 2).ToString
        ' The seventh and eighth groups read only TextBox4 and TextBox5, share the 0.000125 rate
        ' for TextBox4 and differ in the TextBox5 rate, 0.004375 against 0.00125.
        TextBox36.Text = Val(TextBox4.Text) * 0.000125
        TextBox36.Text = Math.Round(Convert.ToDecimal(TextBox36.Text), 2).ToString
        TextBox44.Text = Val(TextBox5.Text) * 0.004375
        TextBox44.Text = Math.Round(Convert.ToDecimal(TextBox44.Text), 2).ToString
        TextBox52.Text = CDbl(TextBox36.Text) + TextBox44.Text
        TextBox52.Text = Math.Round(Convert.ToDecimal(TextBox52.Text), 2).ToString
        TextBox37.Text = Val(TextBox4.Text) * 0.000125
        TextBox37.Text = Math.Round(Convert.ToDecimal(TextBox37.Text), 2).ToString
        TextBox45.Text = Val(TextBox5.Text) * 0.001250
        TextBox45.Text = Math.Round(Convert.ToDecimal(TextBox45.Text), 2).ToString
        TextBox53.Text = CDbl(TextBox37.Text) + TextBox45.Text
        TextBox53.Text = Math.Round(Convert.ToDecimal(TextBox53.Text), 2).ToString
        ' From here, every figure comes from a rounded total or from a rounded figure computed
        ' just before it. For example, TextBox46 at 30 gives 40 here.
        TextBox54.Text = CDbl(TextBox46.Text) / 0.75
        TextBox54.Text = Math.Round(Convert.ToDecimal(TextBox54.Text), 2).ToString
        TextBox56.Text = CDbl(TextBox46.Text) / 2.4
        TextBox56.Text = Math.Round(Convert.ToDecimal(TextBox56.Text), 2).ToString
        ' This doubles the rounded TextBox56 instead of computing TextBox46 / 1.2, so the rounding
        ' error doubles too: TextBox46 at 10 gives 4.17 in TextBox56 and 8.34 here, while 10 / 1.2
        ' would round to 8.33.
        TextBox55.Text = CDbl(TextBox56.Text) * 2
        TextBox55.Text = Math.Round(Convert.ToDecimal(TextBox55.Text), 2).ToString
        TextBox59.Text = CDbl(TextBox46.Text) / 3
        TextBox59.Text = Math.Round(Convert.ToDecimal(TextBox59.Text), 2).ToString
        TextBox58.Text = CDbl(TextBox59.Text) * 2
        TextBox58.Text = Math.Round(Convert.ToDecimal(TextBox58.Text), 2).ToString
        ' Two doublings of the rounded third: TextBox46 at 10 gives 3.33, then 6.66, then 13.32
        ' here.
        TextBox57.Text = CDbl(TextBox58.Text) * 2
        TextBox57.Text = Math.Round(Convert.ToDecimal(TextBox57.Text), 2).ToString
        TextBox60.Text = CDbl(TextBox46.Text) / 2
        TextBox60.Text = Math.Round(Convert.ToDecimal(TextBox60.Text), 2).ToString
        ' TextBox65 halves the seventh group's total and must be set before the four lines below
        ' that read it or its dependents.
        TextBox65.Text = CDbl(TextBox52.Text) / 2
        TextBox65.Text = Math.Round(Convert.ToDecimal(TextBox65.Text), 2).ToString
        ' The division converts the text to a number first, and TextBox65 is also
        ' multiplied as a number. Example: 3.9 in TextBox47 and 1 in TextBox65 give 2 + 1.77 =
        ' 3.77.
        TextBox62.Text = TextBox47.Text / 1.95 + TextBox65.Text * 1.77
        TextBox62.Text = Math.Round(Convert.ToDecimal(TextBox62.Text), 2).ToString
        TextBox61.Text = CDbl(TextBox62.Text) * 2
        TextBox61.Text = Math.Round(Convert.ToDecimal(TextBox61.Text), 2).ToString
        ' As with TextBox62, the quotient is a Double, so TextBox65's text is added as a number.
        ' For example, TextBox47 at 6.9 and TextBox65 at 1 give 3 after rounding.
        TextBox64.Text = TextBox47.Text / 3.45 + TextBox65.Text
        TextBox64.Text = Math.Round(Convert.ToDecimal(TextBox64.Text), 2).ToString
        TextBox63.Text = CDbl(TextBox64.Text) * 2
        TextBox63.Text = Math.Round(Convert.ToDecimal(TextBox63.Text), 2).ToString
        ' TextBox53 at 2.5 gives 2 here and 1 in TextBox66.
        TextBox67.Text = CDbl(TextBox53.Text) / 1.25
        TextBox67.Text = Math.Round(Convert.ToDecimal(TextBox67.Text), 2).ToString
        TextBox66.Text = CDbl(TextBox67.Text) * 0.5
        TextBox66.Text = Math.Round(Convert.ToDecimal(TextBox66.Text), 2).ToString
        ' The third group's total feeds three figures: itself divided by 1.15, itself divided by
        ' 2.5, and that second result doubled.
        TextBox68.Text = CDbl(TextBox48.Text) / 1.15
        TextBox68.Text = Math.Round(Convert.ToDecimal(TextBox68.Text), 2).ToString
        TextBox70.Text = CDbl(TextBox48.Text) / 2.5
        TextBox70.Text = Math.Round(Convert.ToDecimal(TextBox70.Text), 2).ToString
        TextBox69.Text = CDbl(TextBox70.Text) * 2
        TextBox69.Text = Math.Round(Convert.ToDecimal(TextBox69.Text), 2).ToString
        ' TextBox71 and TextBox72 divide the sixth and fourth group totals by the same 1.4.
        TextBox71.Text = CDbl(TextBox51.Text) / 1.4
        TextBox71.Text = Math.Round(Convert.ToDecimal(TextBox71.Text), 2).ToString
        TextBox72.Text = CDbl(TextBox49.Text) / 1.4
        TextBox72.Text = Math.Round(Convert.ToDecimal(TextBox72.Text), 2).ToString
        TextBox74.Text = CDbl(TextBox50.Text) / 2
        TextBox74.Text = Math.Round(Convert.ToDecimal(TextBox74.Text), 2).ToString
        ' Doubling the rounded half gives back TextBox50 only when halving lost nothing. For
        ' example, 0.05 halves to 0.025, rounds to 0.02 and doubles to 0.04.
        TextBox73.Text = CDbl(TextBox74.Text) * 2
        TextBox73.Text = Math.Round(Convert.ToDecimal(TextBox73.Text), 2).ToString
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Clears the inputs and every box Button1_Click writes. Pressing Button1 afterwards on the
    ''' blank inputs fills every output with 0, since Val reads empty text as 0.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The boxes the designer fills with "0.00" are not set by Berechnen, so they keep their text.
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        ' The outputs are cleared in the same order Button1_Click writes them, group by group and
        ' then the derived figures.
        TextBox6.Text = ""
        TextBox14.Text = ""
        TextBox22.Text = ""
        TextBox30.Text = ""
        TextBox38.Text = ""
        TextBox46.Text = ""
        TextBox7.Text = ""
        TextBox15.Text = ""
        TextBox23.Text = ""
        TextBox31.Text = ""
        TextBox47.Text = ""
        TextBox8.Text = ""
        TextBox16.Text = ""
        TextBox24.Text = ""
        TextBox32.Text = ""
        TextBox40.Text = ""
        TextBox48.Text = ""
        TextBox17.Text = ""
        TextBox25.Text = ""
        TextBox33.Text = ""
        TextBox41.Text = ""
        TextBox49.Text = ""
        TextBox18.Text = ""
        TextBox26.Text = ""
        TextBox34.Text = ""
        TextBox42.Text = ""
        TextBox50.Text = ""
        TextBox27.Text = ""
        TextBox35.Text = ""
        TextBox43.Text = ""
        TextBox51.Text = ""
        TextBox36.Text = ""
        TextBox44.Text = ""
        TextBox52.Text = ""
        TextBox37.Text = ""
        TextBox45.Text = ""
        TextBox53.Text = ""
        TextBox54.Text = ""
        TextBox56.Text = ""
        TextBox55.Text = ""
        TextBox59.Text = ""
        TextBox58.Text = ""
        TextBox57.Text = ""
        TextBox60.Text = ""
        TextBox65.Text = ""
        TextBox62.Text = ""
        TextBox61.Text = ""
        TextBox64.Text = ""
        TextBox63.Text = ""
        TextBox67.Text = ""
        TextBox66.Text = ""
        TextBox68.Text = ""
        TextBox70.Text = ""
        TextBox69.Text = ""
        TextBox71.Text = ""
        TextBox72.Text = ""
        TextBox74.Text = ""
        TextBox73.Text = ""
    End Sub


    ''' <summary>
    ''' TextBox1 to TextBox5 are the inputs read by Val; every other box declared here is written by
    ''' Button1_Click and emptied by Button3_Click.
    ''' </summary>
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox

   
End Class
