''' <summary>
''' Checks where Toetsen opens and how it closes from the Esperanto form. It also checks the PRG and
''' HLP values that route Help and Vignet_Esp back to whichever form opened them.
''' </summary>
Public Class ToetsenHelpTests
    <Fact>
    Sub ToetsenOpensBesideItsFormWithoutOkAndButton7ClosesIt()
        Start().EsperantoKnop.PerformClick()
        Dim E = Vormen().Esperanto
        ' Toetsen_Load reads PRG; any value other than 2 places it at the Esperanto form's top
        ' right corner.
        E.Button5.PerformClick()
        Dim T = Vormen().Toetsen
        Assert.True(T.Visible)
        Assert.False(T.OK_Button.Visible)
        Assert.Equal(New System.Drawing.Point(E.Right, E.Top), T.Location)
        ' Button7 must dispose Toetsen and show Button5 again, so a second click opens a new
        ' instance.
        E.Button7.PerformClick()
        Assert.True(T.IsDisposed)
        Assert.True(E.Button5.Visible)
        E.Button5.PerformClick()
        Assert.True(Vormen().Toetsen.Visible)
    End Sub

    <Fact>
    Sub HelpsVignetteListIsForReadingAndItsOkBringsHelpBack()
        Dim H = Start()
        H.HelpKnop.PerformClick()
        Dim Hp = Vormen().Help
        ' Help's VinjetKnop sets PRG to 0, so picking a label shows no text and OK returns to Help
        ' instead of Hoofdmenu.
        Hp.VinjetKnop.PerformClick()
        Assert.Equal(0, PRG)
        Assert.False(Hp.Visible)
        Dim V = Vormen().Vignet_Esp
        V.Lijst2.SelectedIndex = V.Lijst2.FindString("   %")
        Assert.Equal("", V.RichTextBox1.Text)
        Assert.True(V.Lijst2.Visible)
        V.OK_Button.PerformClick()
        Assert.True(Hp.Visible)
        Hp.OK_Button.PerformClick()
        Assert.True(H.Visible)
        ' Opened from the Esperanto form, which stays open, Help closes alone.
        H.EsperantoKnop.PerformClick()
        ' Opened from the Esperanto form, Help's OK must close only Help and leave Hoofdmenu
        ' hidden.
        Vormen().Esperanto.Button1.PerformClick()
        Vormen().Help.OK_Button.PerformClick()
        Assert.True(Vormen().Esperanto.Visible)
        Assert.False(H.Visible)
    End Sub

    <Fact>
    Sub AfterHelpsVignetteListTheEsperantoFormsListSearchesAgain()
        Dim H = Start()
        H.EsperantoKnop.PerformClick()
        Vormen().Esperanto.Button1.PerformClick()
        Vormen().Help.VinjetKnop.PerformClick()
        Vormen().Vignet_Esp.OK_Button.PerformClick()
        ' Help's OK sets PRG back to 1 after its vignette list set it to 0. Without that, the
        ' Esperanto form's vignette list would stay read-only.
        Vormen().Help.OK_Button.PerformClick()
        Vormen().Esperanto.VinjetKnop.PerformClick()
        Dim V = Vormen().Vignet_Esp
        V.Lijst2.SelectedIndex = V.Lijst2.FindString("   %")
        Assert.Contains("kometo", Regels(V.RichTextBox1))
        Assert.Equal("La vortaro enhavas  3- foje la vinjeton 'astronomio'", V.KeuzeText.Text)
        V.OK_Button.PerformClick()
        Assert.True(H.Visible)
    End Sub
End Class
