''' <summary>
''' Checks List_Esp's headword search, whose grid holds a headword and an explanation on each row.
''' Zoek clears with AnderWoordKnop, types, and clicks ZoekKnop; Koppen then joins the first column
''' so that a single string compares the hits in order. The cases are part words, a leading space
''' for the whole word, the ? and * wildcards, and the coded letters.
''' </summary>
Public Class ListEspTests
    Function Open() As List_Esp
        Start().ListoKnop.PerformClick()
        Return Vormen().List_Esp
    End Function

    Function Koppen(L As List_Esp) As String
        Return String.Join(" ", L.Lijst1.Rows.Cast(Of DataGridViewRow)().Select(Function(R) R.Cells(0).Value))
    End Function

    Function Zoek(L As List_Esp, Tekst As String) As String
        L.AnderWoordKnop.PerformClick()
        Typ(L.TextWoord, Tekst)
        L.ZoekKnop.PerformClick()
        Return Koppen(L)
    End Function

    <Fact>
    Sub PartLeadingSpaceAndWildcardsListTheRightHeadwords()
        Dim L = Open()
        Typ(L.TextWoord, "kat" & vbCr)
        Assert.Equal("kato katido katino", Koppen(L))
        ' The explanation lines are joined with three spaces, and the count is written back into
        ' the search box.
        Assert.Equal("¢ Malgranda hejma besto, kiu kaptas musojn.   Malica homo, kiu gratas.", L.Lijst1.Rows(0).Cells(1).Value)
        Assert.StartsWith("La listo enhavas  3- foje la vorton 'kat'", L.TextWoord.Text)
        Assert.Equal("kato", Zoek(L, " kato"))
        ' ? stands for one character, so both domo entries and komo match.
        Assert.Equal("domo domo komo", Zoek(L, "?omo"))
        Assert.Equal("domo domo", Zoek(L, "d*o"))
        Assert.Equal("kometo", Zoek(L, "k*ometo"))
        ' Two wildcards are refused with a message.
        L.AnderWoordKnop.PerformClick()
        ' Two wildcards are refused with exactly one message box. After it, the box and the grid
        ' must be empty and AnderWoordKnop shown.
        Typ(L.TextWoord, "d?m*")
        Assert.Equal(1, ZonderMelding(Sub() L.ZoekKnop.PerformClick()))
        Assert.Equal("", L.TextWoord.Text)
        Assert.Equal(0, L.Lijst1.Rows.Count)
        Assert.True(L.AnderWoordKnop.Visible)
    End Sub

    <Fact>
    Sub InnerQuestionMarkComparesTheRestOverItsOwnLength()
        Assert.Equal("domo domo", Zoek(Open(), "d?mo"))
    End Sub

    <Fact>
    Sub EveryLineOfOneSearchComparesWithTheSameInput()
        Dim L = Open()
        ' kromo, read after the hit domo, holds "om" but not right after its first letter.
        Assert.Equal("domo domo kometo komo", Zoek(L, "*om"))
        ' The second entry of the whole word comes after the first.
        Assert.Equal("domo domo", Zoek(L, " domo"))
    End Sub

    <Fact>
    Sub EachCodedLetterStandsAsItsLetter()
        Assert.Equal("ŝanĝiĝi", Zoek(Open(), "qanyiy"))
    End Sub

    <Fact>
    Sub BackspaceThenEnterSearchesWhatTheBoxShows()
        Dim L = Open()
        ' Backspace removes the j before Enter, so the search must use domo, what the box shows.
        Typ(L.TextWoord, "domoj" & vbBack & vbCr)
        Assert.Equal("domo domo", Koppen(L))
    End Sub
End Class
