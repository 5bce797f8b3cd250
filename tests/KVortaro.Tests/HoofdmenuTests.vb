''' <summary>
''' Checks that Hoofdmenu's Load sets the shared values and that each part hides the menu until that
''' part's back button disposes it and shows the menu again. Terug does the check for one part, and
''' FinoKnop closes the menu last.
''' </summary>
Public Class HoofdmenuTests
    <Fact>
    Sub LoadsSharedValuesAndOpensEsperanto()
        Dim H = Start()
        Assert.Equal(vbCrLf, LF)
        Assert.Equal(24, FW)
        Assert.Equal(1, Alfa)
        Assert.NotEqual(0, Fig)
        Assert.True(Punt > 0)
        Assert.Equal(New String("="c, 85), Lijn1)
        H.EsperantoKnop.PerformClick()
        Assert.False(H.Visible)
        Assert.True(Vormen().Esperanto.Visible)
    End Sub

    ''' <summary>
    ''' The part must be disposed, not just hidden, so that the next click gets a new default
    ''' instance.
    ''' </summary>
    Sub Terug(Vorm As Form, Knop As Button, H As Hoofdmenu)
        Assert.False(H.Visible)
        Knop.PerformClick()
        Assert.True(Vorm.IsDisposed)
        Assert.True(H.Visible)
    End Sub

    <Fact>
    Sub EveryPartsBackButtonClosesItAndShowsHoofdmenu()
        Dim H = Start()
        H.EsperantoKnop.PerformClick()
        Terug(Vormen().Esperanto, Vormen().Esperanto.OK_Button, H)
        H.ListoKnop.PerformClick()
        Terug(Vormen().List_Esp, Vormen().List_Esp.Button3, H)
        H.TekstoKnop.PerformClick()
        Terug(Vormen().Uitleg_Esp, Vormen().Uitleg_Esp.Button3, H)
        H.VinjetKnop.PerformClick()
        Terug(Vormen().Vignet_Esp, Vormen().Vignet_Esp.OK_Button, H)
        ' All eight language buttons share Vortaro_Click, so one of them stands for all.
        H.NederlandaKnop.PerformClick()
        Terug(Vormen().DiVortaroj, Vormen().DiVortaroj.Button2, H)
        H.HelpKnop.PerformClick()
        Terug(Vormen().Help, Vormen().Help.OK_Button, H)
        H.FinoKnop.PerformClick()
        Assert.True(H.IsDisposed)
    End Sub
End Class
