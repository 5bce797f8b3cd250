''' <summary>
''' Checks that choosing a sign in Vignet_Esp's label list lists every entry that carries it, with
''' the count in KeuzeText, in both orders. FindString picks the label by its leading spaces and
''' sign.
''' </summary>
Public Class VignetEspTests
    <Fact>
    Sub PickingALabelListsEveryEntryWithItsSign()
        Start().VinjetKnop.PerformClick()
        Dim V = Vormen().Vignet_Esp
        V.Lijst2.SelectedIndex = V.Lijst2.FindString("   %")
        Assert.Equal({"ĉielo", "ĉielo - % La spaco super la tero, kie videblas la Suno kaj la steloj.", "", "La loĝejo de la dioj.", "", New String("="c, 85), "kometo"}, Regels(V.RichTextBox1).Take(7))
        Assert.Contains("planedo", Regels(V.RichTextBox1))
        Assert.Equal("La vortaro enhavas  3- foje la vinjeton 'astronomio'", V.KeuzeText.Text)
        ' The search closes each letter file it read.
        Using New IO.FileStream(IO.Path.Combine(Application.StartupPath, "KK.TXT"), IO.FileMode.Open, IO.FileAccess.ReadWrite, IO.FileShare.None)
        End Using
        ' AnderWoordKnop must swap the result text back for the label list.
        V.AnderWoordKnop.PerformClick()
        Assert.True(V.Lijst2.Visible)
        Assert.False(V.RichTextBox1.Visible)
    End Sub

    <Fact>
    Sub AlphabeticalOrderReadsTheTxxFiles()
        Start().EsperantoKnop.PerformClick()
        Vormen().Esperanto.AlfaKnop.PerformClick()
        ' With Alfa at 0 the same label search reads the .TXX files, and the ¢ label is expected
        ' to give five entries.
        Vormen().Esperanto.VinjetKnop.PerformClick()
        Dim V = Vormen().Vignet_Esp
        V.Lijst2.SelectedIndex = V.Lijst2.FindString("   ¢")
        Assert.Contains("ĉevalino", Regels(V.RichTextBox1))
        Assert.Equal("La vortaro enhavas  5- foje la vinjeton 'zoologio'", V.KeuzeText.Text)
    End Sub
End Class
