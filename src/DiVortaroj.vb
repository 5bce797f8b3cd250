' Looks up words in per-language word-list files as the user types, and shows the matching entry
' with the headwords that follow it. Each key press in TextWoord builds the typed word Vorto and
' its display form UVorto, turns marker codes into Esperanto accented letters, and uses
' InstellenLetter to choose a two-letter file name from the first letter. That file under Pad is
' read into Tekst and Woord, TROV is set to the first entry that starts with the typed text, and
' up to 25 headwords are listed. Schermopvullen shows entry TROV; the list and the previous and
' next buttons move TROV and call it again, while OpkuisenEsp resets the screen.
Partial Public Class DiVortaroj
    Private Sub DiVortaroj_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Start from a cleared screen with every navigation button hidden.
        OpkuisenEsp()
        TextWoord.Focus()
        ProgressBar1.ForeColor = Color.PowderBlue
        Text = " Diversaj Vortaroj"
        TextWoord.Focus()
    End Sub

    Private Sub TextWoord_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles TextWoord.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' XYZ is -1 only when this KeyDown was Backspace; KeyPress reads it to tell a real
        ' Backspace from a character 8 that came without one.
        XYZ = 0
        If KeyCode = Keys.Back Then
            XYZ = -1
        End If
    End Sub

    Private Sub TextWoord_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TextWoord.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim read As System.IO.StreamReader = Nothing

        TextWoord.Focus()
        On Error GoTo 0
      ' Enter on an empty word resets the screen; otherwise Enter shows entry TROV and then falls
      ' through to the branches below, where code 13 is below 65, so the key is dropped.
      If KeyAscii = Keys.Enter And Vorto = "" Then
         ZoekenKnopEsp.Visible = False
         AnderWoordEsp.Visible = True
         OpkuisenEsp()
         GoTo klaar2
      End If
      If KeyAscii = Keys.Enter Then
         ZoekenKnopEsp.Visible = False
         AnderWoordEsp.Visible = True
         VolgendeKnopEsp.Visible = True
         Schermopvullen()
      End If
      TextBox6.Text = Vortaro + " vortaro"
      If Len(TextWoord.Text) = 1 Then
         VolgendeKnopEsp.Visible = True
      End If
      ' Codes 21, 3, 7, 10, 19 and the letters q, w, x, y become the marker codes 229, 230, 240,
      ' 248, 253, 254, which later turn into ĵ, ĉ, ĥ, ĝ, ŭ, ŝ; for example typing x (120) stores
      ' Chr(230), shown as ĉ.
      If KeyAscii = 21 Then
         KeyAscii = 253
      ElseIf KeyAscii = 3 Then
         KeyAscii = 230
      ElseIf KeyAscii = 7 Then
         KeyAscii = 248
      ElseIf KeyAscii = 32 Then
         GoTo klaar
      ElseIf XYZ = 0 And KeyAscii = Keys.Back Then
         KeyAscii = 240
      ElseIf XYZ And KeyAscii = Keys.Back Then
         ' Backspace on a one-letter word resets the screen rather than leaving an empty search.
         If Len(Vorto) = 1 Then
            ZoekenKnopEsp.Visible = True
            OpkuisenEsp()
            GoTo klaar2
         End If
         ' Each marker is one character in both strings, so UVorto is cut to Vorto's new length;
         ' KeyAscii stays 8 so the text box also deletes its own character.
         Vorto = Mid$(Vorto, 1, Len(Vorto) - 1)
         UVorto = Mid$(UVorto, 1, Len(Vorto))
         GoTo controle
      ElseIf KeyAscii = 10 Then
         KeyAscii = 229
      ElseIf KeyAscii = 19 Then
         KeyAscii = 254
      ElseIf KeyAscii = 32 Then
         GoTo klaar
      ElseIf KeyAscii = 45 Then
         GoTo klaar
      ElseIf KeyAscii = 229 Then
         GoTo klaar
      ElseIf KeyAscii = 230 Then
         GoTo klaar
      ElseIf KeyAscii = 240 Then
         GoTo klaar
      ElseIf KeyAscii = 248 Then
         GoTo klaar
      ElseIf KeyAscii = 253 Then
         GoTo klaar
      ElseIf KeyAscii = 254 Then
         GoTo klaar
      ElseIf KeyAscii = 113 Then
         KeyAscii = 254
      ElseIf KeyAscii = 119 Then
         KeyAscii = 229
      ElseIf KeyAscii = 120 Then
         KeyAscii = 230
      ElseIf KeyAscii = 121 Then
         KeyAscii = 248
      ElseIf KeyAscii < 65 Or KeyAscii > 122 Then
         KeyAscii = 0
         GoTo klaar2
      ElseIf KeyAscii > 90 And KeyAscii < 97 Then
         KeyAscii = 0
         GoTo klaar2
      End If
klaar:
      ' During KeyPress the new character is not yet in TextWoord.Text, so it is appended here,
      ' e.g. "ka" plus t gives "kat".
      Vorto = TextWoord.Text & Chr(KeyAscii)
      UVorto = Vorto
      If Vorto <> "" Then
         ZoekenKnopEsp.Visible = True
         AnderWoordEsp.Visible = False
      End If
' Backspace jumps here with Vorto and UVorto already shortened, skipping the append at klaar.
controle:
        ' InstellenLetter sets Letter and the first character of UVorto; the loops then replace
        ' any remaining markers in UVorto.
        InstellenLetter()
        Do While InStr(UVorto, Chr(230)) <> 0
            Mid(UVorto, InStr(UVorto, Chr(230)), 1) = "ĉ"
        Loop
        Do While InStr(UVorto, Chr(248)) <> 0
            Mid(UVorto, InStr(UVorto, Chr(248)), 1) = "ĝ"
        Loop
        Do While InStr(UVorto, Chr(240)) <> 0
            Mid(UVorto, InStr(UVorto, Chr(240)), 1) = "ĥ"
        Loop
        Do While InStr(UVorto, Chr(229)) <> 0
            Mid(UVorto, InStr(UVorto, Chr(229)), 1) = "ĵ"
        Loop
        Do While InStr(UVorto, Chr(254)) <> 0
            Mid(UVorto, InStr(UVorto, Chr(254)), 1) = "ŝ"
        Loop
        Do While InStr(UVorto, Chr(253)) <> 0
            Mid(UVorto, InStr(UVorto, Chr(253)), 1) = "ŭ"
        Loop
        ' A leading space or hyphen gives "  " or "--", and an empty UVorto gives an empty Letter;
        ' none of these names a word file.
        If Letter = "  " Or Letter = "--" Then
            ZoekenKnopEsp.Visible = False
            OpkuisenEsp()
            GoTo klaar2
        End If
        If Letter = "" Then
            ZoekenKnopEsp.Visible = False
            OpkuisenEsp()
            GoTo klaar2
        End If
        ' Enter as the first character gives Letter Chr(13) twice.
        If Asc(Letter) = Keys.Enter Then
            ZoekenKnopEsp.Visible = False
            GoTo klaar2
        End If
        If TROV = 0 Then TROV = 1
        TextBox6.Text = Vortaro + " vortaro"

        TextWoord.Font = New Font("Arial", Punt, FontStyle.Bold, GraphicsUnit.Point, 1)
        TextBox3.Font = New Font("Arial", 12, FontStyle.Bold, GraphicsUnit.Point, 1)
        Lijst.Font = New Font("Arial", 12, FontStyle.Bold, GraphicsUnit.Point, 1)
        ' TextWoord always ends up in UKVortaro, overriding the Arial set just above; for NED the
        ' list and entry box switch to it too.
        TextWoord.Font = New Font("UKVortaro", 14, FontStyle.Bold, GraphicsUnit.Point, 1)

        ' Each set language flag opens Pad\<code>\<Letter>.TXT; when several are set, the reader
        ' from the last one in this order is used.
        If ANG Then
            read = System.IO.File.OpenText(Pad & "ANG\" & Letter & ".TXT")
        End If

        If FRA Then
            read = System.IO.File.OpenText(Pad & "FRA\" & Letter & ".TXT")
        End If

        If GER Then
            read = System.IO.File.OpenText(Pad & "GER\" & Letter & ".TXT")
        End If

        If HIS Then
            read = System.IO.File.OpenText(Pad & "HIS\" & Letter & ".TXT")
        End If

        If HUN Then
            read = System.IO.File.OpenText(Pad & "HUN\" & Letter & ".TXT")
        End If

        If ITA Then
            read = System.IO.File.OpenText(Pad & "ITA\" & Letter & ".TXT")
        End If

        If NED Then
            TextBox3.Font = New Font("UKVortaro", 12, FontStyle.Bold, GraphicsUnit.Point, 1)
            Lijst.Font = New Font("UKVortaro", 12, FontStyle.Bold, GraphicsUnit.Point, 1)
            TextWoord.Font = New Font("UKVortaro", 14, FontStyle.Bold, GraphicsUnit.Point, 1)
            read = System.IO.File.OpenText(Pad & "NED\" & Letter & ".TXT")
        End If

        If PRT Then
            read = System.IO.File.OpenText(Pad & "PRT\" & Letter & ".TXT")
        End If

        Dim I%
        ' Each line holds a headword, then "y", then the entry data; reading stops at the first
        ' line without "y" or with an empty headword, or after 7000 lines.
        For I = 1 To 7000

            Tekst(I) = read.ReadLine
            BL = InStr(Tekst(I), "y")
            If BL = 0 Then Exit For
            Woord(I) = Trim(Mid(Tekst(I), 1, BL - 1))
            If Woord(I) = "" Then Exit For
        Next I
        read.Close()

        ' Stopping at I = 101 gives N = 100; a full run ends with I = 7001 and N = 7000.
        N = I - 1
        LE = Len(UVorto)
        Dim j%, K%
        ' K is the first entry whose start equals UVorto, both lowercased. If none matches, the
        ' loop ends with K = N + 1, and that TROV > N means "not found" everywhere else.
        For K = 1 To N
            BL = InStr(Tekst(K), UVorto)
            If LCase(Mid(Woord(K), 1, LE)) = LCase(UVorto) Then Exit For
        Next K
        TROV = K
        Lijst.Items.Clear()
        ' List a window of up to 25 headwords from TROV, capped at N; TROV 90 with N 100 lists 90
        ' to 100.
        Eindelijst = TROV + 24
        If Eindelijst > N Then
            Eindelijst = N
        End If
        For j = TROV To Eindelijst
            Lijst.Items.Add(Woord(j))
        Next j
        Teller.Text = Str(TROV) & ":" & Str(N)
        If TROV > 1 Then
            VorigeKnopEsp.Visible = True
        End If

        ' Nothing matched: hide navigation and beep twice, but the typed character is still kept.
        If TROV > N Then
            VolgendeKnopEsp.Visible = False
            VorigeKnopEsp.Visible = False
            ZoekenKnopEsp.Visible = False
            Console.Beep()
            Console.Beep()

            GoTo klaar2
        End If
        If TROV = 1 Then
            VorigeKnopEsp.Visible = False
        End If
        AnderWoordEsp.Visible = True
        If TROV = N Then
            VolgendeKnopEsp.Visible = False
            VorigeKnopEsp.Visible = True
        End If
klaar2:
        ' Write back the possibly rewritten character; 0 marks the key handled so the text box
        ' ignores it.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    Public Sub InstellenLetter()
        ESP = 0
        ' A marker as first character puts its accented letter at the start of UVorto and picks a
        ' file such as "CX"; ESP records that one matched.
        If Mid(Vorto, 1, 1) = Chr(230) Then
            Mid$(UVorto, 1, 1) = "ĉ"
            Letter = "CX"
            ESP = -1
        End If
        If Mid(Vorto, 1, 1) = Chr(248) Then
            Mid$(UVorto, 1, 1) = "ĝ"
            Letter = "GX"
            ESP = -1
        End If
        If Mid(Vorto, 1, 1) = Chr(240) Then
            Mid$(UVorto, 1, 1) = "ĥ"
            Letter = "HX"
            ESP = -1
        End If
        If Mid(Vorto, 1, 1) = Chr(229) Then
            Mid$(UVorto, 1, 1) = "ĵ"
            Letter = "JX"
            ESP = -1
        End If
        If Mid(Vorto, 1, 1) = Chr(254) Then
            Mid$(UVorto, 1, 1) = "ŝ"
            Letter = "SX"
            ESP = -1
        End If
        If Mid(Vorto, 1, 1) = Chr(253) Then
            Mid$(UVorto, 1, 1) = "ŭ"
            Letter = "UX"
            ESP = -1
        End If
        ' For an ordinary first letter the file name doubles it, e.g. "kato" gives "kk".
        If ESP = 0 Then
            Letter = Mid(UVorto, 1, 1) & Mid(UVorto, 1, 1)
        End If
    End Sub

    Public Sub Schermopvullen()
        ' TROV beyond N is the not-found state, so nothing is shown.
        If TROV > N Then
            Exit Sub
        End If
        ' Progress is the position as a percentage, e.g. TROV 25 of N 100 gives 25.
        If Int(TROV / N * 100) <= 100 Then
            ProgressBar1.Value = Int(TROV / N * 100)
        End If
        TextBox3.Visible = True
        TextBox3.Clear()
        Gegevens = Tekst(TROV)
        Teller.Text = Str(TROV) & ":" & Str(N)
        BL = InStr(Gegevens, "y")
        ' Nomo is the headword before the first "y"; the entry data starts one character after it,
        ' or seven for NED.
        Nomo = Mid(Gegevens, 1, BL - 1)
        If NED <> -1 Then Gegevens = Mid(Gegevens, BL + 1, Len(Gegevens))
        If NED Then Gegevens = Mid(Gegevens, BL + 7, Len(Gegevens))
        If Mid(Gegevens, 1, 2) = "xz" Then
            Gegevens = Mid(Gegevens, 3, Len(Gegevens))
        End If
        Dim i, j
        ' Each "xz" or "wz" pair becomes a line break; vbCrLf is also two characters, so the
        ' length and loop bound stay valid.
        For i = 1 To Len(Gegevens)
            If Mid(Gegevens, i, 1) = "x" Or Mid(Gegevens, i, 1) = "w" Then
                If Mid(Gegevens, i + 1, 1) = "z" Then
                    Mid(Gegevens, i, 2) = vbCrLf
                End If
            End If
        Next i
        TextWoord.Text = ""
        ' The shown headword replaces the typed text in TextWoord.
        TextWoord.Text = Nomo
        TextBox3.Text = Gegevens
        Lijst.Items.Clear()
        Eindelijst = TROV + 24
        If Eindelijst > N Then
            Eindelijst = N
        End If
        If TROV > N Then
            OpkuisenEsp()
            Exit Sub
        End If
        For j = TROV To Eindelijst
            Lijst.Items.Add(Woord(j))
        Next j
    End Sub

    Private Sub Lijst_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lijst.SelectedIndexChanged
        TextBox3.Visible = True
        TextBox3.Clear()
        If Lijst.Text = "" Then
            Exit Sub
        End If
        ' Search forward from TROV for the clicked headword; if none is found, i ends at N + 1 and
        ' Schermopvullen shows nothing.
        UVorto = Trim(Lijst.Text)
        If TROV > N Then
            Exit Sub
        End If
        If Letter = " " Then
            Exit Sub
        End If
        Dim i
        For i = TROV To N
            If Woord(i) = UVorto Then Exit For
        Next i
        TROV = i

        ' Only the first entry has nothing before it.
        If TROV <> 1 Then
            VorigeKnopEsp.Visible = True
        End If
        Schermopvullen()
        ZoekenKnopEsp.Visible = False
        VolgendeKnopEsp.Visible = True
        AnderWoordEsp.Visible = True
        If TROV = N Then
            VolgendeKnopEsp.Visible = False
            VorigeKnopEsp.Visible = True
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Close the dictionary and bring the main menu back.
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
        Hoofdmenu.Visible = True
    End Sub

    Private Sub AnderWoordEsp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnderWoordEsp.Click
        ZoekenKnopEsp.Visible = True
        AnderWoordEsp.Visible = False
        ' Start a new search from a cleared screen.
        OpkuisenEsp()
    End Sub

    Private Sub ZoekenKnopEsp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZoekenKnopEsp.Click
        ' Show the entry already found by typing; TROV and N come from the last lookup.
        If Letter = " " Then
            Exit Sub
        End If
        AnderWoordEsp.Visible = True
        ZoekenKnopEsp.Visible = False
        VolgendeKnopEsp.Visible = True
        If TROV = N Then
            VolgendeKnopEsp.Visible = False
            VorigeKnopEsp.Visible = True
        End If
        Schermopvullen()
    End Sub

    Private Sub VorigeKnopEsp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VorigeKnopEsp.Click
        If Vorto = "" Then
            Exit Sub
        End If
        TextBox3.Visible = True
        ZoekenKnopEsp.Visible = False
        VolgendeKnopEsp.Visible = True
        ' Clamp first so stepping back from the not-found state (TROV = N + 1) lands on N - 1.
        If TROV > N Then
            TROV = N
        End If
        TROV = TROV - 1
        ' Never go below the first entry; the previous button is hidden there.
        If TROV <= 1 Then
            TROV = 1
            VorigeKnopEsp.Visible = False
        End If
        Schermopvullen()
    End Sub

    Private Sub VolgendeKnopEsp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VolgendeKnopEsp.Click
        If Vorto = "" Then
            Exit Sub
        End If
        TextBox3.Visible = True
        ZoekenKnopEsp.Visible = False
        VorigeKnopEsp.Visible = True
        TROV = TROV + 1
        ' Moving past the last entry hides the next button without showing anything, leaving TROV
        ' at N + 1.
        If TROV = N + 1 Then
            VolgendeKnopEsp.Visible = False
        Else
            Schermopvullen()
        End If
    End Sub

    Public Sub OpkuisenEsp()
        ' FileClose with no arguments closes all files opened through the VB file functions.
        FileClose()
        Lijst.Items.Clear()
        ProgressBar1.Value = 0
        Teller.Text = ""
        TextWoord.Text = ""
        TextWoord.Enabled = True
        ' Put the cursor back in the search box for the next word.
        TextWoord.Focus()
        ZoekenKnopEsp.Visible = True
        AnderWoordEsp.Visible = False
        VorigeKnopEsp.Visible = False
        VolgendeKnopEsp.Visible = False
        TextBox3.Clear()
    End Sub
End Class
