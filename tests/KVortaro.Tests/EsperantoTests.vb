''' <summary>
''' Drives the Esperanto form through its search features. It covers the headword list that follows
''' each typed letter, Enter to show an entry, Next/Previous, and the switch between the full (.TXT)
''' and alphabetical (.TXX) orders. It also covers the picture buttons and the flag pictures that
''' translate the shown word. Open goes through Hoofdmenu so that Load's shared values are in place,
''' and Lijst flattens the list into one string for comparison.
''' </summary>
Public Class EsperantoTests
    Function Open() As Esperanto
        Start().EsperantoKnop.PerformClick()
        Return Vormen().Esperanto
    End Function

    Function Lijst(E As Esperanto) As String
        Return String.Join(" ", E.Lijst.Items.Cast(Of String)())
    End Function

    <Fact>
    Sub TypingSearchesTheFullOrderAndMovesThroughTheEntries()
        Dim E = Open()
        Typ(E.TextWoord, "k")
        Assert.Equal(" 1: 10", E.Teller.Text)
        Typ(E.TextWoord, "at")
        Assert.Equal("kato katido katino kaŝi kaŭĉuko kometo komo kromo", Lijst(E))
        Assert.Equal(" 3: 10", E.Teller.Text)
        Assert.True(E.VorigeKnopEsp.Visible And E.VolgendeKnopEsp.Visible)
        Typ(E.TextWoord, vbCr)
        ' The expected entry text has a 54-character rule between the explanations, not the
        ' 85-character Lijn1 that Uitleg_Esp uses.
        Assert.Equal({"kato - ¢ Malgranda hejma besto, kiu kaptas musojn.", "", New String("="c, 54), "Malica homo, kiu gratas."}, Regels(E.TextBox3))
        E.VolgendeKnopEsp.PerformClick()
        Assert.Equal("katido", E.TextWoord.Text)
        E.VorigeKnopEsp.PerformClick()
        Assert.Equal("kato - ¢ Malgranda hejma besto, kiu kaptas musojn.", Regels(E.TextBox3)(0))
        ' Setting SelectedIndex raises the list's selection event, so picking the third item must
        ' show katino and move the counter.
        E.Lijst.SelectedIndex = 2
        Assert.Equal("katino - ¢ Ina kato.", E.TextBox3.Text)
        Assert.Equal(" 5: 10", E.Teller.Text)
        ' A search for the shorter word after Backspace, none for a prefix found nowhere.
        Muisklik(E.AnderWoordEsp)
        ' vbBack goes through Typ as the Backspace key, so a new search for ka is expected, with
        ' kabo first. The z after it matches nothing and must hide both move buttons.
        Typ(E.TextWoord, "kat" & vbBack)
        Assert.Equal("kabo", E.Lijst.Items(0))
        Typ(E.TextWoord, "z")
        Assert.Equal(0, E.Lijst.Items.Count)
        Assert.False(E.VorigeKnopEsp.Visible Or E.VolgendeKnopEsp.Visible)
    End Sub

    <Fact>
    Sub LastEntryHidesNextAndBackspaceOnTheOnlyLetterClears()
        Dim E = Open()
        ' kr lands on the last entry, so only Previous may stay visible.
        Typ(E.TextWoord, "kr")
        Assert.Equal(" 10: 10", E.Teller.Text)
        Assert.False(E.VolgendeKnopEsp.Visible)
        Assert.True(E.VorigeKnopEsp.Visible)
        Muisklik(E.AnderWoordEsp)
        ' A Backspace that empties the box must clear the list and the counter instead of
        ' searching an empty word.
        Typ(E.TextWoord, "k" & vbBack)
        Assert.Equal(0, E.Lijst.Items.Count)
        Assert.Equal("", E.Teller.Text)
    End Sub

    <Fact>
    Sub ADigitAndEnterStayOutOfTheWord()
        Dim E = Open()
        ' The digit is expected to be dropped: the counter matches the one for kat.
        Typ(E.TextWoord, "ka1t")
        Assert.Equal(" 3: 10", E.Teller.Text)
        Typ(E.TextWoord, vbCr)
        Assert.Equal("kato", E.TextWoord.Text)
        Typ(E.TextWoord, "j")
        Assert.Equal(" 11: 10", E.Teller.Text)
    End Sub

    <Fact>
    Sub ALeadingSpaceClearsAndACapitalSearches()
        Dim E = Open()
        ' A space as the first character clears, and a capital K must find the same place as
        ' lowercase kat.
        Typ(E.TextWoord, " ")
        Assert.Equal(0, E.Lijst.Items.Count)
        Muisklik(E.AnderWoordEsp)
        Typ(E.TextWoord, "Kat")
        Assert.Equal(" 3: 10", E.Teller.Text)
    End Sub

    <Fact>
    Sub AlphabeticalOrderReadsTheTxxFilesAndBack()
        Dim E = Open()
        ' AlfaKnop sets the shared Alfa to 0, which the searches read to pick the .TXX files;
        ' KV_knop sets it back to 1.
        E.AlfaKnop.PerformClick()
        Assert.Equal(0, Alfa)
        Typ(E.TextWoord, "kat")
        Assert.Equal("katido", E.Lijst.Items(0))
        Assert.Equal(" 5: 11", E.Teller.Text)
        ' Back from a long headword, the short entry keeps its whole explanation.
        Muisklik(E.AnderWoordEsp)
        ' elek reaches a long headword; Previous must then show the shorter entry's last
        ' explanation line in full.
        Typ(E.TextWoord, "elek" & vbCr)
        E.VorigeKnopEsp.PerformClick()
        Assert.Equal("La kvina litero de la alfabeto.", Regels(E.TextBox3).Last())
        E.KV_knop.PerformClick()
        Assert.Equal(1, Alfa)
        Typ(E.TextWoord, "kat")
        Assert.Equal("kato", E.Lijst.Items(0))
    End Sub

    <Fact>
    Sub TheSixLettersPickTheirFileAndStandInTheWord()
        Dim E = Open()
        ' x is the code for ĉ, so the letter file read is expected to be CX.
        Typ(E.TextWoord, "x")
        Assert.Equal("CX", Letter)
        Assert.Equal("ĉevalo ĉielo", Lijst(E))
        Muisklik(E.AnderWoordEsp)
        Typ(E.TextWoord, "kaq")
        Assert.Equal("kaŝi", E.Lijst.Items(0))
        Muisklik(E.AnderWoordEsp)
        ' Ctrl+H is ĥ; only the Backspace key deletes.
        Typ(E.TextWoord, "^H")
        Assert.Equal("HX", Letter)
        ' ^C gives KeyChar 3, which is expected to add ĉ to UVorto.
        Typ(E.TextWoord, "^C")
        Assert.Equal("ĥĉ", UVorto)
        ' Every ĝ of the word stands as ĝ, not only the first.
        Muisklik(E.AnderWoordEsp)
        ' qanyiy holds two y codes, and both must become ĝ.
        Typ(E.TextWoord, "qanyiy")
        Assert.Equal("ŝanĝiĝi", Lijst(E))
    End Sub

    <Fact>
    Sub PicturesOfAnEntryShowAndHide()
        Dim E = Open()
        ' kabo is expected to fill all three picture boxes. The entry found for pon shows only two
        ' boxes and leaves Figuur at P37.
        Typ(E.TextWoord, "kab" & vbCr)
        Assert.Equal({"kabo - Pinta terpeco, kiu eniras en la maron.", "La Kabo de Bona Espero."}, Regels(E.TextBox3))
        E.FiguurAan.PerformClick()
        Assert.True(E.PictureBox1.Visible And E.PictureBox2.Visible And E.PictureBox3.Visible)
        Assert.NotNull(E.PictureBox3.Image)
        E.FiguurWeg.PerformClick()
        Assert.False(E.PictureBox1.Visible Or E.PictureBox2.Visible Or E.PictureBox3.Visible)
        Muisklik(E.AnderWoordEsp)
        Typ(E.TextWoord, "pon" & vbCr)
        E.FiguurAan.PerformClick()
        Assert.True(E.PictureBox1.Visible And E.PictureBox2.Visible)
        Assert.False(E.PictureBox3.Visible)
        Assert.Equal("P37", Figuur)
    End Sub

    <Fact>
    Sub FlagsTranslateTheShownWord()
        Dim E = Open()
        Typ(E.TextWoord, "kat" & vbCr)
        ' The box order does not follow the box numbers, so each index pairs a flag box with its
        ' language's word.
        Dim Flagen = {E.PictureBox7, E.PictureBox6, E.PictureBox10, E.PictureBox9, E.PictureBox5, E.PictureBox8, E.PictureBox11, E.PictureBox4}
        Dim Vertaald = {"cat", "chat", "Katze", "gato", "macska", "gatto", "gato", "kat"}
        For I = 0 To 7
            Muisklik(Flagen(I))
            Assert.Equal("kato", Regels(E.TextBox3)(0))
            Assert.Equal(Vertaald(I), Regels(E.TextBox3)(1))
        Next
        Assert.Equal({"kato", "kat", "poes"}, Regels(E.TextBox3))
        ' JES lists the whole letter of that language, STOP brings the dictionary back.
        Muisklik(E.PictureBox7)
        ' Button4 lists the English K letter in Uitleg_Esp's layout. The count shown is 4, the
        ' same as the four ka headwords in DiVortarojTests. Button6 must hide that text and bring
        ' back the list and the box.
        E.Button4.PerformClick()
        Assert.Equal({"kabo", "cape, headland", "", New String("="c, 85), "kajo"}, Regels(E.RichTextBox1).Take(5))
        Assert.Equal(" 4", Regels(E.TextBox1)(0))
        E.Button6.PerformClick()
        Assert.False(E.RichTextBox1.Visible)
        Assert.True(E.Lijst.Visible And E.TextWoord.Visible)
        ' kometo has no English entry, so the flag is expected to show the not-found message.
        Typ(E.TextWoord, "kom" & vbCr)
        Muisklik(E.PictureBox7)
        Assert.Equal(" Mi ne trovis la vorton en la angla vortaro.", E.TextBox3.Text)
    End Sub
End Class
