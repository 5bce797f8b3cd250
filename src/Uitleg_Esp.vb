Imports System.IO
''' <summary>
''' Search in the text of the entries: lists every entry of the current order whose explanation
''' holds the typed word, without regard to case. List_Esp searches the headwords instead.
''' </summary>
Public Class Uitleg_Esp
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
        Hoofdmenu.Show()
    End Sub
    Private Sub Uitleg_Esp_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Letters()
        Call OpkuisenUitleg()
        If Alfa = 0 Then
            Me.Text = " Serĉado en teksto de Kompleta Vortaro (alfabeta ordo)"
            BackColor = System.Drawing.SystemColors.Desktop
        End If
        If Alfa = 1 Then
            Me.Text = " Serĉado en teksto de Kompleta Vortaro"
            BackColor = System.Drawing.SystemColors.GrayText
        End If
    End Sub
    Private Sub TextWoord_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles TextWoord.KeyDown
        ' -1 marks the real Backspace, so KeyPress can tell it from Ctrl+H.
        XYZ = 0
        If eventArgs.KeyCode = Keys.Back Then XYZ = -1
    End Sub
    Private Sub TextWoord_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TextWoord.KeyPress
        ' The same keys as in List_Esp give the codes that Zoeken turns into ĉ ĝ ĥ ĵ ŝ ŭ.
        Select Case Asc(eventArgs.KeyChar)
            Case Keys.Enter
                eventArgs.Handled = True
                If TextWoord.Text = "" Then Call OpkuisenUitleg() Else Call Zoeken()
            Case 3, 120 : eventArgs.KeyChar = Chr(230)
            Case 7, 121 : eventArgs.KeyChar = Chr(248)
            Case Keys.Back : If XYZ = 0 Then eventArgs.KeyChar = Chr(240)
            Case 10, 119 : eventArgs.KeyChar = Chr(229)
            Case 19, 113 : eventArgs.KeyChar = Chr(254)
            Case 21 : eventArgs.KeyChar = Chr(253)
        End Select
    End Sub
    Private Sub ZoekKnop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZoekKnop.Click
        If TextWoord.Text = "" Then TextWoord.Focus() Else Call Zoeken()
    End Sub
    Private Sub AnderWoordKnop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnderWoordKnop.Click
        Call OpkuisenUitleg()
    End Sub

    ''' <summary>
    ''' Reads the 28 letter files of the current order and shows each hit as Vignet_Esp does:
    ''' headword, explanation, a blank line and Lijn1, then the count.
    ''' </summary>
    Sub Zoeken()
        Dim [OF] As StreamReader = Nothing

        ZoekUitleg = LCase(TextWoord.Text)
        ZoekUitleg = Replace(Replace(Replace(ZoekUitleg, Chr(230), "ĉ"), Chr(248), "ĝ"), Chr(240), "ĥ")
        ZoekUitleg = Replace(Replace(Replace(ZoekUitleg, Chr(229), "ĵ"), Chr(254), "ŝ"), Chr(253), "ŭ")
        ToonUitleg = ""
        X = 0
        For A As Integer = 1 To 28
            Letter = L(A)
            If Alfa = 1 Then [OF] = File.OpenText(Pad & Letter & ".TXT")
            If Alfa = 0 Then [OF] = File.OpenText(Pad & Letter & ".TXX")
            Do
                Gegevens = [OF].ReadLine
                If Gegevens = "" Then Exit Do
                Woord1 = Trim(Mid(Gegevens, 1, InStr(Gegevens, " ")))
                ' The explanation starts where Vignet_Esp takes it, seven characters past the
                ' headword.
                Uitleg = Mid(Gegevens, Len(Woord1) + 8)
                If InStr(LCase(Uitleg), ZoekUitleg) <> 0 Then
                    Uitleg = Replace(Replace(Uitleg, "yyy", "xzxz"), "xz", LF)
                    ToonUitleg = ToonUitleg & Woord1 & LF & Uitleg & LF & LF & Lijn1 & LF
                    X = X + 1
                End If
            Loop
            [OF].Close()
        Next
        RichTextBox1.Text = ToonUitleg & "La vortaro enhavas " & Str(X) & "- foje la vorton '" & ZoekUitleg & "'"
        X = 0
    End Sub

    Sub OpkuisenUitleg()
        TextWoord.Text = ""
        RichTextBox1.Clear()
        TextWoord.Focus()
    End Sub
End Class
