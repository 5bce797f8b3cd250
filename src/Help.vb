''' <summary>
''' Help text on using the dictionary. HLP 0 means it was opened from Hoofdmenu, -1 from the
''' Esperanto form, which stays open.
''' </summary>
Public Class Help

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
        If HLP = 0 Then Hoofdmenu.Show()
        ' The vignette button may have set PRG to 0; the Esperanto form works with its own 1.
        If HLP = -1 Then PRG = 1
    End Sub

    Private Sub VinjetKnop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VinjetKnop.Click
        ' PRG 0 opens the label list for reading only; its OK brings this form back.
        PRG = 0
        Me.Hide()
        Vignet_Esp.Show()
    End Sub
End Class
