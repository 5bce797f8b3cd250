''' <summary>
''' Main menu. It sets the shared values that the other forms read and opens each part, hiding
''' itself; every part shows it again when it closes.
''' </summary>
Public Class Hoofdmenu

    <STAThread()> _
    Shared Sub Main()
        Application.EnableVisualStyles()
        ' The default instance is the one the forms bring back with Hoofdmenu.Show().
        Application.Run(Hoofdmenu)
    End Sub

    Private Sub Hoofdmenu_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LF = vbCrLf                     ' line break in every text box
        Punt = 12                       ' font size of the lists
        FW = 24                         ' the list shows the current entry and 24 more
        Fig = 1                         ' offer the pictures of an entry
        Alfa = 1                        ' full order, the .TXT files
        Lijn1 = New String("="c, 85)    ' separator between entries
    End Sub

    Private Sub EsperantoKnop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EsperantoKnop.Click
        Me.Hide()
        Esperanto.Show()
    End Sub
    Private Sub ListoKnop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListoKnop.Click
        Me.Hide()
        List_Esp.Show()
    End Sub
    Private Sub TekstoKnop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TekstoKnop.Click
        Me.Hide()
        Uitleg_Esp.Show()
    End Sub
    Private Sub VinjetKnop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VinjetKnop.Click
        ' PRG 0 would mean "opened from Help", where picking a label does nothing.
        PRG = 1
        Me.Hide()
        Vignet_Esp.Show()
    End Sub

    ''' <summary>
    ''' Each language button clears the eight flags as Esperanto's flag pictures do, sets its own
    ''' and names the dictionary after its text.
    ''' </summary>
    Private Sub Vortaro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnglaKnop.Click, FrancaKnop.Click, GermanaKnop.Click, HispanaKnop.Click, HungaraKnop.Click, ItalaKnop.Click, NederlandaKnop.Click, PortugalaKnop.Click
        FRA = 0 : HUN = 0 : HIS = 0 : NED = 0 : ITA = 0 : GER = 0 : ANG = 0 : PRT = 0
        If sender Is AnglaKnop Then ANG = -1
        If sender Is FrancaKnop Then FRA = -1
        If sender Is GermanaKnop Then GER = -1
        If sender Is HispanaKnop Then HIS = -1
        If sender Is HungaraKnop Then HUN = -1
        If sender Is ItalaKnop Then ITA = -1
        If sender Is NederlandaKnop Then NED = -1
        If sender Is PortugalaKnop Then PRT = -1
        Vortaro = sender.Text
        Me.Hide()
        DiVortaroj.Show()
    End Sub

    Private Sub HelpKnop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpKnop.Click
        HLP = 0
        Me.Hide()
        Help.Show()
    End Sub
    Private Sub FinoKnop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FinoKnop.Click
        Me.Close()
    End Sub
End Class
