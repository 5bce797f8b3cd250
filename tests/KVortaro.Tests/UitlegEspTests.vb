''' <summary>
''' Checks Uitleg_Esp's search of the explanations. Hits come from every letter file in order, each
''' as headword, explanation, a blank line and Lijn1, with the count sentence last.
''' </summary>
Public Class UitlegEspTests
    <Fact>
    Sub FindsTheWordInTheExplanationsOfEveryLetterWithTheCount()
        Start().TekstoKnop.PerformClick()
        Dim U = Vormen().Uitleg_Esp
        Typ(U.TextWoord, "qip" & vbCr)
        Dim R = Regels(U.RichTextBox1)
        Assert.Equal({"kajo", "kajo - Laŭlonga muro ĉe la bordo de rivero aŭ haveno, kie ŝipoj albordiĝas.", "", New String("="c, 85), "ponto"}, R.Take(5))
        Assert.Equal({"Ponto de ŝipo.", "", New String("="c, 85), "ŝipo"}, R.Skip(6).Take(4))
        ' Str(3) gives " 3" with a leading space, hence the double space after enhavas; Str(0)
        ' gives " 0" the same way.
        Assert.Equal("La vortaro enhavas  3- foje la vorton 'ŝip'", R.Last())
        U.AnderWoordKnop.PerformClick()
        Assert.Equal("", U.TextWoord.Text & U.RichTextBox1.Text)
        Typ(U.TextWoord, "zzz" & vbCr)
        Assert.Equal("La vortaro enhavas  0- foje la vorton 'zzz'", U.RichTextBox1.Text)
    End Sub

    <Fact>
    Sub AlphabeticalOrderReadsTheTxxFiles()
        Start().EsperantoKnop.PerformClick()
        Vormen().Esperanto.AlfaKnop.PerformClick()
        ' AlfaKnop sets Alfa to 0 before the form opens, so Load shows the alphabetical title and
        ' Zoeken reads the .TXX files.
        Vormen().Esperanto.Button3.PerformClick()
        Dim U = Vormen().Uitleg_Esp
        Assert.Contains("alfabeta", U.Text)
        Typ(U.TextWoord, "qip")
        U.ZoekKnop.PerformClick()
        Assert.Contains("ŝipeto", Regels(U.RichTextBox1))
        Assert.Equal("La vortaro enhavas  4- foje la vorton 'ŝip'", Regels(U.RichTextBox1).Last())
    End Sub
End Class
