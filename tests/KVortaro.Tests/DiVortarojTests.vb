''' <summary>
''' Drives DiVortaroj, the eight-language dictionary, from the main menu's language buttons. It
''' checks the headword list, the translation box, the counter and the Next/Previous buttons. Each
''' test starts from a fresh Hoofdmenu, so the language flags are set anew by the button that is
''' clicked.
''' </summary>
Public Class DiVortarojTests
    <Fact>
    Sub EachLanguageListsItsHeadwordsAndShowsTheTranslation()
        Dim H = Start()
        Dim Knoppen = {H.AnglaKnop, H.FrancaKnop, H.GermanaKnop, H.HispanaKnop, H.HungaraKnop, H.ItalaKnop, H.NederlandaKnop, H.PortugalaKnop}
        Dim Vertaald = {"cat", "chat", "Katze", "gato", "macska", "gatto", "kat", "gato"}
        For I = 0 To 7
            Knoppen(I).PerformClick()
            Dim D = Vormen().DiVortaroj
            Typ(D.TextWoord, "kat")
            Assert.Equal({"kato", "katido"}, D.Lijst.Items.Cast(Of String)())
            Typ(D.TextWoord, vbCr)
            Assert.Equal(Vertaald(I), Regels(D.TextBox3)(0))
            D.Button2.PerformClick()
        Next
    End Sub

    <Fact>
    Sub ADigitAndEnterStayOutOfTheWord()
        Start().AnglaKnop.PerformClick()
        Dim D = Vormen().DiVortaroj
        ' The digit and the Enter must not be inserted; Enter is expected to fill the box with the
        ' first hit, kato.
        Typ(D.TextWoord, "ka1t" & vbCr)
        Assert.Equal("kato", D.TextWoord.Text)
        Typ(D.TextWoord, "j")
        Assert.Equal(" 5: 4", D.Teller.Text)
    End Sub

    <Fact>
    Sub AHyphenFirstClearsAndEachCodedLetterStandsAsItsLetter()
        Start().AnglaKnop.PerformClick()
        Dim D = Vormen().DiVortaroj
        ' A hyphen as the first character is expected to clear instead of search. Muisklik also
        ' raises MouseClick, which PerformClick does not.
        Typ(D.TextWoord, "-")
        Assert.Equal("", D.Teller.Text)
        Muisklik(D.AnderWoordEsp)
        ' q and y are the codes for ŝ and ĝ, so qanyiy looks up ŝanĝiĝi.
        Typ(D.TextWoord, "qanyiy" & vbCr)
        Assert.Equal("to change, to alter", D.TextBox3.Text)
    End Sub

    <Fact>
    Sub NextAndPreviousMoveThroughTheLetter()
        Start().AnglaKnop.PerformClick()
        Dim D = Vormen().DiVortaroj
        Typ(D.TextWoord, "x" & vbCr)
        Assert.Equal("angla vortaro", D.TextBox6.Text)
        Assert.Equal("horse", D.TextBox3.Text)
        D.AnderWoordEsp.PerformClick()
        Typ(D.TextWoord, "ka" & vbCr)
        Assert.Equal({"kabo", "kajo", "kato", "katido"}, D.Lijst.Items.Cast(Of String)())
        Assert.Equal("cape, headland", D.TextBox3.Text)
        D.VolgendeKnopEsp.PerformClick()
        Assert.Equal("quay, wharf", D.TextBox3.Text)
        D.VorigeKnopEsp.PerformClick()
        Assert.Equal("kabo", D.TextWoord.Text)
    End Sub
End Class
