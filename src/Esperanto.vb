' Runs an Esperanto dictionary window. Each key typed in TextWoord builds the search word Vorto
' and its display form UVorto, in which internal character codes become the real Esperanto
' letters. The search opens the per-letter file chosen by Letter and Alfa, loads its lines into
' Tekst and their headwords into Woord, and sets TROV to the first headword that starts with
' UVorto. Schermopvullen, the list box and the previous and next buttons all move TROV over those
' same arrays. Picture boxes 4 to 11 set one language flag and call Vortaroj for the current Vorto
' and Letter, and Button4 then lists that whole language file. OpkuisenEsp resets the view and the
' flags but leaves TROV, N, Vorto and Letter alone.
Imports System.Drawing
Imports System.Drawing.Image
Imports System.Windows.Forms.Control
Imports System.Threading.Thread
Imports System.IO

Public Class Esperanto

    ''' <summary>
    ''' Hoofdmenu is made visible again only after this form closes.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
        Hoofdmenu.Visible = True
    End Sub
    ''' <summary>
    ''' Sets PRG to 1, as Button5 also does, and clears the view. It then styles the form from the
    ''' current Alfa: 1 selects the complete order with .TXT files and 0 the alphabetical order with
    ''' .TXX files.
    ''' </summary>
    Private Sub Esperanto_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PRG = 1
        Call OpkuisenEsp()
        TextWoord.Focus()
        If Alfa = 1 Then Call Kompleta_Vortaro()
        If Alfa = 0 Then Call Alfa_Vortaro()
        ' Lijn (54 characters) replaces each "yyy" inside an entry in Schermopvullen. Lijn1 (85
        ' characters) separates the entries in Button4's full listing.
        Lijn = New String("="c, 54)
        Lijn1 = New String("="c, 85)
        Lijst.Font = New Font("UKVortaro", Punt, FontStyle.Bold, GraphicsUnit.Point, 1)
    End Sub
    ''' <summary>
    ''' Switches the form to the gray complete-order look and shows AlfaKnop so the user can switch
    ''' back. KV_knop sets Alfa itself before calling this, so the file extension is already
    ''' decided.
    ''' </summary>
    Sub Kompleta_Vortaro()
        Call OpkuisenEsp()
        ProgressBar1.ForeColor = Color.Gray
        Me.Text = " Kompleta Vortaro kun pli da 17.000 kapvortoj"
        KV_knop.Visible = False
        AlfaKnop.Visible = True
        BackColor = SystemColors.GrayText
        Teller.BackColor = SystemColors.GrayText
        TextBox4.BackColor = SystemColors.GrayText
        TextBox1.BackColor = SystemColors.GrayText
        TextWoord.Text = ""
        Lijst.Font = New Font("UKVortaro", Punt, FontStyle.Bold, GraphicsUnit.Point, 1)
        TextWoord.Focus()
        ' TROV is 0 until the first search, so before that Alfa keeps whatever value the caller
        ' set.
        If TROV <> 0 Then Alfa = 1
    End Sub
    Sub Alfa_Vortaro()
        Call OpkuisenEsp()
        ProgressBar1.ForeColor = Color.Green
        Me.Text = " Kompleta Vortaro (alfabeta ordo kun pli da 55.000 vortoj)"
        KV_knop.Visible = True
        AlfaKnop.Visible = False
        BackColor = SystemColors.Desktop
        Teller.BackColor = SystemColors.Desktop
        TextBox4.BackColor = SystemColors.Desktop
        TextBox1.BackColor = SystemColors.Desktop
        TextWoord.Text = ""
        Lijst.Font = New Font("UKVortaro", Punt, FontStyle.Bold, GraphicsUnit.Point, 1)
        TextWoord.Focus()
        ' Same rule as in Kompleta_Vortaro: Alfa is changed here only after a search has run.
        If TROV <> 0 Then Alfa = 0
    End Sub
    ''' <summary>
    ''' KeyDown fires before KeyPress for the same key. XYZ = -1 records that the real Backspace key
    ''' was pressed, so KeyPress can tell it apart from a character code 8 that arrives without that
    ''' key, as Ctrl+H produces.
    ''' </summary>
    Private Sub TextWoord_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles TextWoord.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        XYZ = 0
        If KeyCode = Keys.Back Then XYZ = -1
    End Sub
    Private Sub TextWoord_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TextWoord.KeyPress
        ' The key arrives before the text box inserts it. So this handler builds the new word
        ' itself from the box text plus the key, searches with it, and finally writes the possibly
        ' remapped code back into KeyChar.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim TXT As StreamReader = Nothing
        Dim I, IJ As Integer

        TextWoord.Focus()
        On Error GoTo 0
        ' Enter on an empty word only resets the view; the zero-length Vorto gives nothing to
        ' search for.
        If KeyAscii = Windows.Forms.Keys.Enter And Vorto = "" Then
            ZoekenKnopEsp.Visible = False
            Call OpkuisenEsp()
            GoTo klaar2
        End If
        ' Enter on a word shows the entry at the current TROV. Code 13 then falls through to the
        ' range check below, which refuses it, so Enter never enters the text.
        If KeyAscii = Windows.Forms.Keys.Enter Then
            ZoekenKnopEsp.Visible = False
            Call Schermopvullen()
        End If
        ' A length of 1 before this key means the word is about to get its second character, so
        ' the Next button is offered.
        If Len(TextWoord.Text) = 1 Then VolgendeKnopEsp.Visible = True
        ' Control codes from Ctrl+letter are mapped to the internal codes of the accented letters:
        ' 21 to 253 (ŭ), 3 to 230 (ĉ) and 7 to 248 (ĝ).
        If KeyAscii = 21 Then : KeyAscii = 253 : GoTo klaar : End If
        If KeyAscii = 3 Then : KeyAscii = 230 : GoTo klaar : End If
        If KeyAscii = 7 Then : KeyAscii = 248 : GoTo klaar : End If
        If KeyAscii = 32 Then GoTo klaar
        ' Code 8 with XYZ still 0 did not come from the Backspace key, so it becomes 240 (ĥ) like
        ' the other control codes.
        If XYZ = 0 And KeyAscii = Keys.Back Then KeyAscii = 240 : GoTo klaar
        ' A real Backspace removes the last character of Vorto and jumps to controle without
        ' appending anything. The text box still handles the deletion, because KeyChar stays 8.
        If XYZ And KeyAscii = Keys.Back Then
            ' Deleting the only character leaves no word, so the form is reset rather than
            ' searched.
            If Len(Vorto) = 1 Then
                ZoekenKnopEsp.Visible = False
                Call OpkuisenEsp()
                GoTo klaar2
            End If
            ' Example: Vorto "kat" becomes "ka", and UVorto is cut to the same 2 characters before
            ' the search runs again.
            Vorto = Mid(Vorto, 1, Len(Vorto) - 1)
            UVorto = Mid(UVorto, 1, Len(Vorto)) : GoTo controle
        End If
        ' 10 maps to 229 (ĵ) and 19 to 254 (ŝ), completing the six control-key mappings.
        If KeyAscii = 10 Then : KeyAscii = 229 : GoTo klaar : End If
        If KeyAscii = 19 Then : KeyAscii = 254 : GoTo klaar : End If
        ' Space, hyphen and codes that already stand for accented letters pass through unchanged.
        If KeyAscii = 32 Then GoTo klaar
        If KeyAscii = 45 Then GoTo klaar
        If KeyAscii = 229 Then GoTo klaar
        If KeyAscii = 230 Then GoTo klaar
        If KeyAscii = 240 Then GoTo klaar
        If KeyAscii = 248 Then GoTo klaar
        If KeyAscii = 253 Then GoTo klaar
        If KeyAscii = 254 Then GoTo klaar
        ' Lowercase q, w, x and y are typed as accented letters: q gives 254 (ŝ), w 229 (ĵ), x 230
        ' (ĉ) and y 248 (ĝ). These four letters therefore never reach the search as themselves.
        If KeyAscii = 113 Then : KeyAscii = 254 : GoTo klaar : End If
        If KeyAscii = 119 Then : KeyAscii = 229 : GoTo klaar : End If
        If KeyAscii = 120 Then : KeyAscii = 230 : GoTo klaar : End If
        If KeyAscii = 121 Then : KeyAscii = 248 : GoTo klaar : End If
        ' Any character outside A-Z and a-z, including Enter after the entry is shown, is refused
        ' without a search.
        If KeyAscii < 65 Or KeyAscii > 122 Then KeyAscii = 0 : GoTo klaar2
        ' Codes 91 to 96 lie between Z and a and are refused too. KeyAscii 0 later marks the key
        ' as handled, so it never reaches the box.
        If KeyAscii > 90 And KeyAscii < 97 Then KeyAscii = 0 : GoTo klaar2

' The new character is appended to the box text here because the box has not inserted it yet.
' UVorto starts as a copy and is converted below.
klaar:
        Vorto = TextWoord.Text & Chr(KeyAscii)
        UVorto = Vorto
        If Vorto <> "" Then ZoekenKnopEsp.Visible = True
' Both the typing path and the Backspace path join here, so the conversion and the search always
' use the current Vorto.
controle:
        ' Sets Letter, the file stem, from the first character of Vorto.
        Call InstellenLetter()
        ' Each loop replaces every occurrence of one internal code in UVorto with its Esperanto
        ' letter, while Vorto keeps the codes. Example: code 230 followed by "evalo" gives UVorto
        ' "ĉevalo" and Letter "CX".
        Do While InStr(UVorto, Chr(230)) <> 0 : Mid(UVorto, InStr(UVorto, Chr(230)), 1) = "ĉ" : Loop ' C-Sufikso
        Do While InStr(UVorto, Chr(248)) <> 0 : Mid(UVorto, InStr(UVorto, Chr(248)), 1) = "ĝ" : Loop ' G-Sufikso
        Do While InStr(UVorto, Chr(240)) <> 0 : Mid(UVorto, InStr(UVorto, Chr(240)), 1) = "ĥ" : Loop ' H-Sufikso
        Do While InStr(UVorto, Chr(229)) <> 0 : Mid(UVorto, InStr(UVorto, Chr(229)), 1) = "ĵ" : Loop ' J-Sufikso
        Do While InStr(UVorto, Chr(254)) <> 0 : Mid(UVorto, InStr(UVorto, Chr(254)), 1) = "ŝ" : Loop ' S-Sufikso
        Do While InStr(UVorto, Chr(253)) <> 0 : Mid(UVorto, InStr(UVorto, Chr(253)), 1) = "ŭ" : Loop ' U-Sufikso
        ' A word starting with a space or a hyphen gives Letter "  " or "--". No file is opened
        ' for it, and the form is reset instead.
        If Letter = "  " Or Letter = "--" Then ZoekenKnopEsp.Visible = False : OpkuisenEsp() : GoTo klaar2
        If Letter = "" Then ZoekenKnopEsp.Visible = False : OpkuisenEsp() : GoTo klaar2
        ' Only the first character of Letter is tested.
        If Asc(Letter) = Windows.Forms.Keys.Enter Then ZoekenKnopEsp.Visible = False : GoTo klaar2
        ' Setting TROV to 1 marks that a search has run, which Kompleta_Vortaro and Alfa_Vortaro
        ' check before they change Alfa.
        If TROV = 0 Then TROV = 1
        ' The file name is Pad + Letter + extension. Example: UVorto "kato" gives Letter "kk" and
        ' the file "kk.TXT" in complete order or "kk.TXX" in alphabetical order.
        If Alfa = 1 Then TXT = File.OpenText(Pad & Letter & ".TXT")    ' Kompleta ordo
        If Alfa = 0 Then TXT = File.OpenText(Pad & Letter & ".TXX")    ' Alfabeta ordo
        ' Loads at most 7000 lines. Each line holds a headword, a space, then the entry data.
        ' Loading stops at a line without a space or with an empty headword, which includes end of
        ' file, since ReadLine then returns Nothing and InStr gives 0.
        For I = 1 To 7000
            Tekst(I) = TXT.ReadLine
            BL = InStr(Tekst(I), " ") : If BL = 0 Then Exit For
            Woord(I) = Trim(Mid(Tekst(I), 1, BL - 1))
            If Woord(I) = "" Then Exit For
        Next I
        TXT.Close()
        N = I - 1
        LE = Len(UVorto)
        ' Linear search for the first headword whose start equals UVorto, both lowercased. With no
        ' match IJ ends at N + 1, which the TROV > N branch below reports with two beeps.
        For IJ = 1 To N
            BL = InStr(Tekst(IJ), UVorto)
            If LCase(Mid(Woord(IJ), 1, LE)) = LCase(UVorto) Then Exit For
        Next IJ
        ' Example: Woord holding "kabo", "kafo" and "kato" with UVorto "kat" gives TROV 3; UVorto
        ' "kaz" gives TROV 4, which is N + 1.
        TROV = IJ
        Lijst.Items.Clear()
        ' The list shows TROV through TROV + FW, capped at N. When TROV is past N the loop adds
        ' nothing.
        Eindelijst = TROV + FW
        If Eindelijst > N Then Eindelijst = N
        For I = TROV To Eindelijst
            Lijst.Items.Add(Woord(I))
        Next
        ' Teller shows position:count. Str puts a leading space before each non-negative number.
        Teller.Text = Str(TROV) & ":" & Str(N)
        If TROV > 1 Then VorigeKnopEsp.Visible = True
        ' No headword matched. All navigation is hidden and the user hears two beeps, while TROV
        ' stays at N + 1 until the next search or a Previous click.
        If TROV > N Then
            VolgendeKnopEsp.Visible = False
            VorigeKnopEsp.Visible = False
            ZoekenKnopEsp.Visible = False
            Console.Beep() : Console.Beep()
            GoTo klaar2
        End If
        If TROV = 1 Then VorigeKnopEsp.Visible = False
        AnderWoordEsp.Visible = True
        ' At the last entry only backward navigation makes sense.
        If TROV = N Then
            VolgendeKnopEsp.Visible = False
            VorigeKnopEsp.Visible = True
        End If
klaar2:
        ' The remapped code becomes the character the box inserts, so TextWoord holds internal
        ' codes such as 230. The next keystroke reads these back through TextWoord.Text.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub
    ''' <summary>
    ''' Letter becomes the two-character file stem. Words starting with an accented code get the
    ''' fixed stems "CX", "GX", "HX", "JX", "SX" and "UX" with ESP = -1; any other word doubles its
    ''' first character, so "b" gives "bb".
    ''' </summary>
    Sub InstellenLetter()
        ESP = 0
        If Mid(Vorto, 1, 1) = Chr(230) Then Mid(UVorto, 1, 1) = "ĉ" : Letter = "CX" : ESP = -1
        If Mid(Vorto, 1, 1) = Chr(248) Then Mid(UVorto, 1, 1) = "ĝ" : Letter = "GX" : ESP = -1
        If Mid(Vorto, 1, 1) = Chr(240) Then Mid(UVorto, 1, 1) = "ĥ" : Letter = "HX" : ESP = -1
        If Mid(Vorto, 1, 1) = Chr(229) Then Mid(UVorto, 1, 1) = "ĵ" : Letter = "JX" : ESP = -1
        If Mid(Vorto, 1, 1) = Chr(254) Then Mid(UVorto, 1, 1) = "ŝ" : Letter = "SX" : ESP = -1
        If Mid(Vorto, 1, 1) = Chr(253) Then Mid(UVorto, 1, 1) = "ŭ" : Letter = "UX" : ESP = -1
        If ESP = 0 Then Letter = Mid(UVorto, 1, 1) & Mid(UVorto, 1, 1)
    End Sub
    ''' <summary>
    ''' Shows entry TROV. The line is headword, space, three-character picture code, one skipped
    ''' character, a picture count, then text. "yyy" becomes a separator block, "xz" becomes a line
    ''' break, and TextBox3 shows the text after the first "y". The progress bar shows TROV as a
    ''' percentage of N: TROV 50 of N 200 gives 25.
    ''' </summary>
    Sub Schermopvullen()
        Dim I As Object
        ' Keeps Tekst(TROV) within the lines loaded by the last search.
        If TROV > N Then Exit Sub    ' Eviti uzari TROV aliu grandori de la Tabelo
        ' With TROV between 1 and N the percentage is between 1 and 100. The test keeps the value
        ' inside the bar's range.
        If Int(TROV / N * 100) <= 100 Then ProgressBar1.Value = Int(TROV / N * 100)
        TextBox3.Visible = True
        TextBox3.Clear()
        TextBox3.Font = New Font("UKVortaro", 12, FontStyle.Bold)
        Gegevens = Tekst(TROV)

        BL = InStr(Tekst(TROV), " ")
        ' The picture code sits at BL+1 to BL+3 and the picture count at BL+5. "000", or Fig = 0,
        ' means no picture button; otherwise a beep announces that FiguurAan is available.
        Figuur = Mid(Gegevens, BL + 1, 3)
        Bildo = Mid(Gegevens, BL + 5, 1)
        If Figuur = "000" Then GoTo klaar
        If Fig = 0 Then GoTo klaar
        Beep()
        FiguurAan.Visible = True
klaar:
        ' Each pass replaces the first "yyy" and searches again, so every occurrence becomes two
        ' line feeds, Lijn and one more line feed.
        P = InStr(Gegevens, "yyy")
        If P <> 0 Then
            Do
                P = InStr(Gegevens, "yyy")
                If P = 0 Then Exit Do
                Gegevens = Mid(Gegevens, 1, P - 1) + LF + LF + Lijn + LF + Mid(Gegevens, P + 3, Len(Gegevens))
            Loop While P <> 0
        End If
        Teller.Text = Str(TROV) & ":" & Str(N)
        BL = InStr(Gegevens, " ")
        ' Nomo keeps the headword with its trailing space; FiguurAan trims it before comparing
        ' names.
        Nomo = Mid(Gegevens, 1, BL)
        Gegevens = Mid(Gegevens, BL + 1, Len(Gegevens))
        ' "xz" is replaced by vbCrLf, which is also two characters. The string length does not
        ' change, so the loop positions stay valid.
        For I = 1 To Len(Gegevens)
            If Mid(Gegevens, I, 1) = "x" Then _
            If Mid(Gegevens, I + 1, 1) = "z" Then Mid(Gegevens, I, 2) = vbCrLf
        Next I
        ' Vorto becomes the shown headword, so later foreign lookups and the Next and Previous
        ' guards use it. Setting the box text does not raise KeyPress.
        Vorto = Woord(TROV)
        TextWoord.Text = ""
        TextWoord.Text = Vorto
        ' The picture code and count come before the first "y", so only the text after it is
        ' shown.
        TextBox3.Text = Mid(Gegevens, InStr(Gegevens, "y") + 1, Len(Gegevens))

        Lijst.Items.Clear()
        Eindelijst = TROV + FW
        If Eindelijst > N Then Eindelijst = N
        If TROV > N Then
            Call OpkuisenEsp()
            Exit Sub
        End If
        For I = TROV To Eindelijst
            Lijst.Items.Add(Woord(I))
        Next
    End Sub
    ''' <summary>
    ''' Clears the picture and foreign-language views, then searches Woord forward from TROV for the
    ''' exact selected text. The list only holds TROV to TROV + FW, so a match lies in that window.
    ''' Without one, XX ends at N + 1 and Schermopvullen returns at once.
    ''' </summary>
    Private Sub Lijst_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lijst.SelectedIndexChanged
        Button4.Visible = False
        Button6.Visible = False
        TextBox3.Visible = True
        TextBox3.Clear()
        TextBox3.Font = New Font("UKVortaro", 12, FontStyle.Bold)
        TextBox1.Clear()
        TextBox1.Visible = False
        TextBox6.Visible = False
        Figuur = "000"
        FiguurAan.Visible = False
        PictureBox1.Visible = False
        PictureBox2.Visible = False
        PictureBox3.Visible = False
        FiguurAan.Visible = False
        FiguurWeg.Visible = False
        If Lijst.Text = "" Then Exit Sub
        Dim XX As Object
        UVorto = Trim(Lijst.Text)
        If TROV > N Then Exit Sub
        ' Letter " " means no usable file stem was set, so there is nothing to search.
        If Letter = " " Then Exit Sub
        For XX = TROV To N
            If Woord(XX) = UVorto Then
                Exit For
            End If
        Next XX
        TROV = XX
        If TROV <> 1 Then VorigeKnopEsp.Visible = True
        Call Schermopvullen()
        ZoekenKnopEsp.Visible = False
        VolgendeKnopEsp.Visible = True
        AnderWoordEsp.Visible = True
        If TROV = N Then VolgendeKnopEsp.Visible = False : VorigeKnopEsp.Visible = True
    End Sub
    ''' <summary>
    ''' Shows the picture named by Figuur in PictureBox1. An entry with a picture count of 2 or 3
    ''' also gets a second or third picture. These are chosen first by headword (Naam) and then by
    ''' the first picture's code, and the first matching rule ends the handler.
    ''' </summary>
    Private Sub FiguurAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FiguurAan.Click
        TextWoord.TabStop = False
        PictureBox1.Visible = True
        PictureBox1.Location = New Point(35, 57)
        FiguurAan.Visible = False
        FiguurWeg.Visible = True
        Naam = Trim(Nomo)
        Call ToonFiguur1()
        ' Bildo is compared with the number 2, so the one-character field is converted to a
        ' number.
        If Bildo = 2 Then
            If Naam = "asko" Then
                Figuur = "F25"
                Call ToonFiguur2()
                Figuur = "A1M"
                Exit Sub
            End If
            If Naam = "arabo" Then
                Figuur = "A2P"
                Call ToonFiguur2()
                Figuur = "M2H"
                Exit Sub
            End If
            If Naam = "akeno" Then
                Figuur = "F23"
                Call ToonFiguur2()
                Figuur = "AA7"
                Exit Sub
            End If
            If Naam = "acido" Then Figuur = "AI4" : Call ToonFiguur2() : Figuur = "AI3" : Exit Sub
            If Naam = "Aleksandrio" Then Figuur = "M3L" : Call ToonFiguur2() : Figuur = "AB6" : Exit Sub
            If Naam = "Babilono" Then Figuur = "M3L" : Call ToonFiguur2() : Figuur = "AB9" : Exit Sub
            If Naam = "Brunsviko" Then Figuur = "AC4" : Call ToonFiguur2() : Figuur = "AA7" : Exit Sub
            If Naam = "æino" Then Figuur = "CX9" : Call ToonFiguur2() : Figuur = "A70" : Exit Sub
            If Naam = "Efezo" Then Figuur = "M3L" : Call ToonFiguur2() : Figuur = "AB3" : Exit Sub
            If Naam = "Georgio" Then Figuur = "AC6" : Call ToonFiguur2() : Figuur = "A54" : Exit Sub
            If Naam = "glukozo" Then Figuur = "G22" : Call ToonFiguur2() : Figuur = "G63" : Exit Sub
            If Naam = "Gvineo" Then Figuur = "A68" : Call ToonFiguur2() : Figuur = "A87" : Exit Sub
            If Naam = "hararo" Then Figuur = "A73" : Call ToonFiguur2() : Figuur = "AG5" : Exit Sub
            If Naam = "hidrogeno" Then Figuur = "M20" : Call ToonFiguur2() : Figuur = "AL3" : Exit Sub
            If Naam = "Kaledonio" Then Figuur = "AD1" : Call ToonFiguur2() : Figuur = "AA9" : Exit Sub
            If Naam = "kalifornio" Then Figuur = "M20" : Call ToonFiguur2() : Figuur = "AC6" : Exit Sub
            If Naam = "kapuæo" Then Figuur = "AI6" : Call ToonFiguur2() : Figuur = "K4K" : Exit Sub
            If Naam = "Karolino" Then Figuur = "A96" : Call ToonFiguur2() : Figuur = "AC6" : Exit Sub
            If Naam = "Kingstono" Then Figuur = "A96" : Call ToonFiguur2() : Figuur = "A63" : Exit Sub
            If Naam = "kolekti" Then Figuur = "KAS" : Call ToonFiguur2() : Figuur = "T2R" : Exit Sub
            If Naam = "kolektilo" Then Figuur = "KAS" : Call ToonFiguur2() : Figuur = "T2R" : Exit Sub
            If Naam = "Kolumbo" Then Figuur = "AC4" : Call ToonFiguur2() : Figuur = "AC6" : Exit Sub
            If Naam = "Kolumbio" Then Figuur = "AC4" : Call ToonFiguur2() : Figuur = "AC6" : Exit Sub
            If Naam = "kuba" Then Figuur = "K4E" : Call ToonFiguur2() : Figuur = "A63" : Exit Sub
            If Naam = "kubo" Then Figuur = "K4E" : Call ToonFiguur2() : Figuur = "A63" : Exit Sub
            If Naam = "labradora" Then Figuur = "AC4" : Call ToonFiguur2() : Figuur = "B37" : Exit Sub
            If Naam = "Labradoro" Then Figuur = "AC4" : Call ToonFiguur2() : Figuur = "B37" : Exit Sub
            If Naam = "oksigeno" Then Figuur = "AL3" : Call ToonFiguur2() : Figuur = "M20" : Exit Sub
            If Naam = "Olimpio" Then Figuur = "AC6" : Call ToonFiguur2() : Figuur = "AB5" : Exit Sub
            If Naam = "ponto" Then Figuur = "AP8" : Call ToonFiguur2() : Figuur = "P37" : Exit Sub
            If Naam = "sinuso" Then Figuur = "AP8" : Call ToonFiguur2() : Figuur = "AM0" : Exit Sub
            If Naam = "spektro" Then Figuur = "S1M" : Call ToonFiguur2() : Figuur = "S2P" : Exit Sub
            If Naam = "stomako" Then Figuur = "S39" : Call ToonFiguur2() : Figuur = "AF0" : Exit Sub
            If Naam = "Tebo" Then Figuur = "A68" : Call ToonFiguur2() : Figuur = "AB5" : Exit Sub
            If Naam = "Teboj" Then Figuur = "A68" : Call ToonFiguur2() : Figuur = "AB5" : Exit Sub
            If Naam = "turo" Then Figuur = "APF" : Call ToonFiguur2() : Figuur = "A21" : Exit Sub
            If Naam = "trabo" Then Figuur = "AJ7" : Call ToonFiguur2() : Figuur = "AF9" : Exit Sub
            If Naam = "zeýso" Then Figuur = "M3L" : Call ToonFiguur2() : Figuur = "Z15" : Exit Sub


            ' For a headword not listed above, the first picture's code picks the second picture,
            ' and Figuur is then set back to that first code.
            If Figuur = "C60" Then Figuur = "C0G" : Call ToonFiguur2() : Figuur = "C60" : Exit Sub
            If Figuur = "CXZ" Then Figuur = "CX3" : Call ToonFiguur2() : Figuur = "CXZ" : Exit Sub
            If Figuur = "F0J" Then Figuur = "AC6" : Call ToonFiguur2() : Figuur = "F0J" : Exit Sub
            If Figuur = "KBK" Then Figuur = "D59" : Call ToonFiguur2() : Figuur = "KBK" : Exit Sub
            If Figuur = "H0K" Then Figuur = "B37" : Call ToonFiguur2() : Figuur = "H0K" : Exit Sub
            If Figuur = "I37" Then Figuur = "R1M" : Call ToonFiguur2() : Figuur = "I37" : Exit Sub
            If Figuur = "K1E" Then Figuur = "GX2" : Call ToonFiguur2() : Figuur = "K1E" : Exit Sub
            If Figuur = "L77" Then Figuur = "E0S" : Call ToonFiguur2() : Figuur = "L77" : Exit Sub
            If Figuur = "M2E" Then Figuur = "M16" : Call ToonFiguur2() : Figuur = "M2E" : Exit Sub
            If Figuur = "M1W" Then Figuur = "AC6" : Call ToonFiguur2() : Figuur = "M1W" : Exit Sub
            If Figuur = "N0A" Then Figuur = "N33" : Call ToonFiguur2() : Figuur = "N0A" : Exit Sub
            If Figuur = "P4U" Then Figuur = "CXK" : Call ToonFiguur2() : Figuur = "P4U" : Exit Sub
            If Figuur = "S3U" Then Figuur = "D60" : Call ToonFiguur2() : Figuur = "S3U" : Exit Sub
            If Figuur = "T0W" Then Figuur = "T09" : Call ToonFiguur2() : Figuur = "T0W" : Exit Sub
            If Figuur = "T1A" Then Figuur = "Z73" : Call ToonFiguur2() : Figuur = "T1A" : Exit Sub
            If Figuur = "T1B" Then Figuur = "T40" : Call ToonFiguur2() : Figuur = "T1B" : Exit Sub
            If Figuur = "Z64" Then Figuur = "A52" : Call ToonFiguur2() : Figuur = "Z64" : Exit Sub
            If Figuur = "Z36" Then Figuur = "C32" : Call ToonFiguur2() : Figuur = "Z36" : Exit Sub
            If Figuur = "Z45" Then Figuur = "C32" : Call ToonFiguur2() : Figuur = "Z45" : Exit Sub
        End If
        ' Some three-picture cases apply only in complete order (Alfa = 1).
        If Bildo = 3 Then
            If Figuur = "U0D" And Alfa = 1 Then Figuur = "U0S" : Call ToonFiguur2() : Figuur = "M2D" : Call ToonFiguur3() : Figuur = "U0D" : Exit Sub
            If Naam = "Georgio" And Alfa = 1 Then Figuur = "AC6" : Call ToonFiguur2() : Figuur = "A91" : Call ToonFiguur3() : Figuur = "A54" : Exit Sub
            If Naam = "kabo" Then Figuur = "AC3" : Call ToonFiguur2() : Figuur = "K2F" : Call ToonFiguur3() : Figuur = "AC2" : Exit Sub
            ' These three headwords share the same picture set and move boxes 2 and 3 to fixed
            ' spots before loading them.
            If Naam = "instrumento" Then
                PictureBox2.Location = New Point(6, 50)
                Figuur = "B0J" : Call ToonFiguur2()
                PictureBox3.Location = New Point(6, 100)
                Figuur = "F00" : Call ToonFiguur3()
                Figuur = "K00" : Exit Sub
            End If
            If Naam = "muzikinstrumento" Then
                PictureBox2.Location = New Point(6, 50)
                Figuur = "B0J" : Call ToonFiguur2()
                PictureBox3.Location = New Point(6, 100)
                Figuur = "F00" : Call ToonFiguur3()
                Figuur = "K00" : Exit Sub
            End If
            If Naam = "muziko" Then
                PictureBox2.Location = New Point(6, 50)
                Figuur = "B0J" : Call ToonFiguur2()
                PictureBox3.Location = New Point(6, 100)
                Figuur = "F00" : Call ToonFiguur3()
                Figuur = "K00" : Exit Sub
            End If
            If Naam = "Santiago" Then Figuur = "A63" : Call ToonFiguur2() : Figuur = "A69" : Call ToonFiguur3() : Figuur = "A79" : Exit Sub
            If Naam = "þipo" Then Figuur = "SX4" : Call ToonFiguur2() : Figuur = "SXC" : Call ToonFiguur3() : Figuur = "SX5" : Exit Sub
            If Naam = "Tripolo" Then Figuur = "A90" : Call ToonFiguur2() : Figuur = "AA3" : Call ToonFiguur3() : Figuur = "A71" : Exit Sub
            If Naam = "Viktorio" Then Figuur = "A73" : Call ToonFiguur2() : Figuur = "A87" : Call ToonFiguur3() : Figuur = "AC9" : Exit Sub
            If Naam = "Viktoro" Then Figuur = "A73" : Call ToonFiguur2() : Figuur = "A87" : Call ToonFiguur3() : Figuur = "AC9"
        End If
    End Sub
    ''' <summary>
    ''' Clicking any of the three picture boxes brings that one forward by hiding the other two.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        PictureBox1.Visible = True
        PictureBox2.Visible = False
        PictureBox3.Visible = False
    End Sub
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        PictureBox1.Visible = False
        PictureBox2.Visible = True
        PictureBox3.Visible = False
    End Sub
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        PictureBox1.Visible = False
        PictureBox2.Visible = False
        PictureBox3.Visible = True
    End Sub
    ''' <summary>
    ''' Loads Figuroj plus Figuur plus ".bmp" from the program folder into PictureBox1. The previous
    ''' image is disposed first, because Image.FromFile keeps its file open until then. A missing
    ''' file makes FromFile throw.
    ''' </summary>
    Sub ToonFiguur1()
        ' The system's own separator: under Mono, Image.FromFile does not map a "\" in the path.
        Dim FiguurPad = Path.Combine(Application.StartupPath, "Figuroj") & Path.DirectorySeparatorChar
        PictureBox1.Visible = True
        FiguurWeg.Visible = True
        If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
        PictureBox1.Image = Drawing.Image.FromFile(FiguurPad + Figuur + ".bmp")
    End Sub
    ''' <summary>
    ''' Same as ToonFiguur1, for PictureBox2.
    ''' </summary>
    Sub ToonFiguur2()
        Dim FiguurPad = Path.Combine(Application.StartupPath, "Figuroj") & Path.DirectorySeparatorChar
        PictureBox2.Visible = True
        FiguurWeg.Visible = True
        If PictureBox2.Image IsNot Nothing Then PictureBox2.Image.Dispose()
        PictureBox2.Image = Drawing.Image.FromFile(FiguurPad + Figuur + ".bmp")
    End Sub
    ''' <summary>
    ''' Same as ToonFiguur1, for PictureBox3.
    ''' </summary>
    Sub ToonFiguur3()
        Dim FiguurPad = Path.Combine(Application.StartupPath, "Figuroj") & Path.DirectorySeparatorChar
        PictureBox3.Visible = True
        FiguurWeg.Visible = True
        If PictureBox3.Image IsNot Nothing Then PictureBox3.Image.Dispose()
        PictureBox3.Image = Drawing.Image.FromFile(FiguurPad + Figuur + ".bmp")
    End Sub
    ''' <summary>
    ''' Hides all three pictures but keeps their images loaded, so FiguurAan can show them again.
    ''' </summary>
    Private Sub FiguurWeg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FiguurWeg.Click
        PictureBox1.Visible = False
        PictureBox2.Visible = False
        PictureBox3.Visible = False
        FiguurWeg.Visible = False
        FiguurAan.Visible = True
        VolgendeKnopEsp.Focus()
    End Sub
    ''' <summary>
    ''' Closes this form and opens Vignet_Esp with an empty KeuzeText.
    ''' </summary>
    Private Sub VinjetKnop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VinjetKnop.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
        Vignet_Esp.KeuzeText.Text = ""
        Vignet_Esp.Show()
    End Sub
    ''' <summary>
    ''' Vorto is cleared before leaving, so the Next and Previous handlers stop at their empty-word
    ''' guard if this form is shown again.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Vorto = ""
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
        List_Esp.Show()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Vorto = ""
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
        Uitleg_Esp.Show()
    End Sub
    ''' <summary>
    ''' Shows Toetsen without its own OK button; Button7 closes it, and so does OpkuisenEsp.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        PRG = 1
        Toetsen.OK_Button.Visible = False
        Button5.Visible = False
        Button7.Visible = True
        Toetsen.Show()
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Toetsen.Close()
        Button5.Visible = True
        Button7.Visible = False
    End Sub
    Private Sub AnderWoordEsp_MouseClick(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles AnderWoordEsp.MouseClick
        TextWoord.Text = ""
        Call OpkuisenEsp()
    End Sub
    ''' <summary>
    ''' Shows the entry that the search while typing already selected in TROV.
    ''' </summary>
    Private Sub ZoekenKnopEsp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZoekenKnopEsp.Click
        If Letter = " " Then Exit Sub
        AnderWoordEsp.Visible = True
        ZoekenKnopEsp.Visible = False
        AnderWoordEsp.Visible = True
        VolgendeKnopEsp.Visible = True
        If TROV = N Then VolgendeKnopEsp.Visible = False : VorigeKnopEsp.Visible = True
        Call Schermopvullen()
    End Sub
    ''' <summary>
    ''' Clears the language flags and the picture views, then steps TROV back by one. From beyond
    ''' the end it first clamps: TROV = N + 1 becomes N and then N - 1. At 1 it stays at 1 and hides
    ''' the button.
    ''' </summary>
    Private Sub VorigeKnopEsp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VorigeKnopEsp.Click
        If Vorto = "" Then Exit Sub    ' Nenio troviĝis
        FRA = 0 : HUN = 0 : NED = 0 : ITA = 0 : PRT = 0 : ESP = 0 : GER = 0 : ANG = 0
        Button4.Visible = False
        Button6.Visible = False
        TextBox3.Visible = True
        Label1.Visible = False
        ZoekenKnopEsp.Visible = False
        VolgendeKnopEsp.Visible = True
        FiguurAan.Visible = False
        FiguurWeg.Visible = False
        PictureBox1.Visible = False
        PictureBox2.Visible = False
        PictureBox3.Visible = False
        If TROV > N Then TROV = N
        TROV = TROV - 1
        If TROV <= 1 Then TROV = 1 : VorigeKnopEsp.Visible = False
        Call Schermopvullen()
    End Sub
    ''' <summary>
    ''' Steps TROV forward by one. Reaching N + 1 only hides the Next button and returns without
    ''' showing anything.
    ''' </summary>
    Private Sub VolgendeKnopEsp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VolgendeKnopEsp.Click
        If Vorto = "" Then Exit Sub    ' Nenio troviĝis
        FRA = 0 : HUN = 0 : NED = 0 : ITA = 0 : ESP = 0 : GER = 0 : ANG = 0
        Button4.Visible = False
        Button6.Visible = False
        Label1.Visible = False
        TextBox3.Visible = True
        ZoekenKnopEsp.Visible = False
        VorigeKnopEsp.Visible = True
        FiguurAan.Visible = False
        FiguurWeg.Visible = False
        PictureBox1.Visible = False
        PictureBox2.Visible = False
        PictureBox3.Visible = False
        TROV = TROV + 1
        If TROV = N + 1 Then VolgendeKnopEsp.Visible = False : Exit Sub
        Call Schermopvullen()
    End Sub
    ''' <summary>
    ''' Alfa = 1 is set before Kompleta_Vortaro, so the next search reads .TXT files whether or not
    ''' a search ran before.
    ''' </summary>
    Private Sub KV_knop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KV_knop.Click
        Call OpkuisenEsp()
        KV_knop.Visible = True
        Alfa = 1
        ProgressBar1.ForeColor = Color.Gray
        Call Kompleta_Vortaro()
    End Sub
    ''' <summary>
    ''' Alfa = 0 is set before Alfa_Vortaro, so the next search reads .TXX files.
    ''' </summary>
    Private Sub AlfaKnop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlfaKnop.Click
        Call OpkuisenEsp()
        AlfaKnop.Visible = True
        Alfa = 0
        ProgressBar1.ForeColor = Color.Green
        Call Alfa_Vortaro()
    End Sub
    ''' <summary>
    ''' Sets HLP to -1 before showing Help.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        HLP = -1 : Help.Show()
    End Sub
    ''' <summary>
    ''' Brings back the main view that Button4 hid. Which switch button appears depends on Alfa.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Call OpkuisenEsp()
        RichTextBox1.Visible = False
        Lijst.Visible = True
        Lijst.Items.Clear()
        TextWoord.Visible = True
        TextWoord.Focus()
        TextBox3.Visible = True
        TextBox3.Clear()
        TextBox3.Font = New Font("UKVortaro", 12, FontStyle.Bold)
        TextBox4.Visible = True
        TextBox1.Visible = False
        Label1.Visible = False
        VorigeKnopEsp.Visible = True
        VolgendeKnopEsp.Visible = True
        AnderWoordEsp.Visible = True
        VinjetKnop.Visible = True
        OK_Button.Visible = True
        Button1.Visible = True
        Button2.Visible = True
        Button3.Visible = True
        Button5.Visible = True
        Button7.Visible = True
        Teller.Visible = True
        ProgressBar1.Visible = True
        If Alfa = 0 Then AlfaKnop.Visible = False : KV_knop.Visible = True
        If Alfa = 1 Then AlfaKnop.Visible = True : KV_knop.Visible = False
    End Sub
    ''' <summary>
    ''' Picture boxes 4 to 11 each clear all language flags, set one flag to -1, name the language
    ''' in Vortaro and call Vortaroj. An empty Letter means no search has run yet.
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        If Letter = "" Then Exit Sub    ' Se ne elektas vorton, ne sekvi
        PictureBox1.Visible = False
        FRA = 0 : HUN = 0 : HIS = 0 : NED = 0 : ITA = 0 : GER = 0 : ANG = 0 : PRT = 0
        NED = -1
        Vortaro = "nederlanda" : Call Vortaroj()
    End Sub
    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        If Letter = "" Then Exit Sub    ' Se ne elektas vorton, ne sekvi
        PictureBox1.Visible = False
        FRA = 0 : HUN = 0 : HIS = 0 : NED = 0 : ITA = 0 : GER = 0 : ANG = 0 : PRT = 0
        HUN = -1
        Vortaro = "hungara" : Call Vortaroj()
    End Sub
    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        If Letter = "" Then Exit Sub    ' Se ne elektas vorton, ne sekvi
        PictureBox1.Visible = False
        FRA = 0 : HUN = 0 : HIS = 0 : NED = 0 : ITA = 0 : GER = 0 : ANG = 0 : PRT = 0
        FRA = -1
        Vortaro = "franca" : Call Vortaroj()
    End Sub
    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        If Letter = "" Then Exit Sub    ' Se ne elektas vorton, ne sekvi
        PictureBox1.Visible = False
        FRA = 0 : HUN = 0 : HIS = 0 : NED = 0 : ITA = 0 : GER = 0 : ANG = 0 : PRT = 0
        ANG = -1
        Vortaro = "angla" : Call Vortaroj()
    End Sub
    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        If Letter = "" Then Exit Sub    ' Se ne elektas vorton, ne sekvi
        PictureBox1.Visible = False
        FRA = 0 : HUN = 0 : HIS = 0 : NED = 0 : ITA = 0 : GER = 0 : ANG = 0 : PRT = 0
        ITA = -1
        Vortaro = "itala" : Call Vortaroj()
    End Sub
    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        If Letter = "" Then Exit Sub    ' Se ne elektas vorton, ne sekvi
        PictureBox1.Visible = False
        FRA = 0 : HUN = 0 : HIS = 0 : NED = 0 : ITA = 0 : GER = 0 : ANG = 0 : PRT = 0
        HIS = -1
        Vortaro = "hispana" : Call Vortaroj()
    End Sub
    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        If Letter = "" Then Exit Sub    ' Se ne elektas vorton, ne sekvi
        PictureBox1.Visible = False
        FRA = 0 : HUN = 0 : HIS = 0 : NED = 0 : ITA = 0 : GER = 0 : ANG = 0 : PRT = 0
        GER = -1
        Vortaro = "germana" : Call Vortaroj()
    End Sub
    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        If Letter = "" Then Exit Sub    ' Se ne elektas vorton, ne sekvi
        PictureBox1.Visible = False
        FRA = 0 : HUN = 0 : HIS = 0 : NED = 0 : ITA = 0 : GER = 0 : ANG = 0 : PRT = 0
        PRT = -1
        Vortaro = "portugala" : Call Vortaroj()
    End Sub
    ''' <summary>
    ''' Opens the file for Letter in the folder of the flagged language; Hungarian also uses .TXX in
    ''' alphabetical order. It reads up to 6500 lines of the form headword, "y", text and stops at
    ''' the first case-insensitive exact match with Vorto. A line without "y" ends the search with a
    ''' not-found message. Label1 then offers to list the whole letter.
    ''' </summary>
    Sub Vortaroj()
        Dim ANGa, FRAa, GERa, ITAa, HISa, NEDa, HUNa, PRTa As String
        Dim TXT As StreamReader = Nothing
        Dim I As Object
        Dim LG, N, BLY As Integer

        TextBox3.Visible = True
        TextBox6.Text = Vortaro & " vortaro" & LF & "Momenton..."
        TextBox6.Visible = True
        ' Vorto is cut before any "*", and XYZ is reused to hold that position.
        If InStr(Vorto, "*") <> 0 Then XYZ = InStr(Vorto, "*") : Vorto = Mid(Vorto, 1, XYZ - 1)

        If ANG <> 0 Then
            ANGa = Application.StartupPath & "\" & "ANG" & "\"
            TextBox3.Font = New Font("Arial", Punt, FontStyle.Bold, GraphicsUnit.Point, 1)
            TXT = File.OpenText(ANGa & Letter & ".TXT")    ' Nuna versio
        End If
        If FRA <> 0 Then
            FRAa = Application.StartupPath & "\" & "FRA" & "\"
            TextBox3.Font = New Font("Arial", Punt, FontStyle.Bold, GraphicsUnit.Point, 1)
            TXT = File.OpenText(FRAa & Letter & ".TXT")    ' Nuna versio
        End If
        If GER <> 0 Then
            GERa = Application.StartupPath & "\" & "GER" & "\"
            TextBox3.Font = New Font("Arial", Punt, FontStyle.Bold, GraphicsUnit.Point, 1)
            TXT = File.OpenText(GERa & Letter & ".TXT")    ' Nuna versio
        End If
        If HIS <> 0 Then
            HISa = Application.StartupPath & "\" & "HIS" & "\"
            TextBox3.Font = New Font("Arial", Punt, FontStyle.Bold, GraphicsUnit.Point, 1)
            TXT = File.OpenText(HISa & Letter & ".TXT")    ' Nuna versio
        End If
        If HUN <> 0 Then
            HUNa = Application.StartupPath & "\" & "HUN" & "\"
            TextBox3.Font = New Font("Arial", Punt, FontStyle.Bold, GraphicsUnit.Point, 1)
            If Alfa = 1 Then TXT = File.OpenText(HUNa & Letter & ".TXT")    ' Nuna versio
            If Alfa = 0 Then TXT = File.OpenText(HUNa & Letter & ".TXX")    ' Nuna versio
        End If
        If ITA <> 0 Then
            ITAa = Application.StartupPath & "\" & "ITA" & "\"
            TextBox3.Font = New Font("Arial", Punt, FontStyle.Bold, GraphicsUnit.Point, 1)
            TXT = File.OpenText(ITAa & Letter & ".TXT")    ' Nuna versio
        End If
        If NED <> 0 Then
            NEDa = Application.StartupPath & "\" & "NED" & "\"
            TextBox3.Font = New Font("UKVortaro", Punt, FontStyle.Bold, GraphicsUnit.Point, 1)
            TXT = File.OpenText(NEDa & Letter & ".TXT")    ' Nuna versio
        End If
        If PRT <> 0 Then
            PRTa = Application.StartupPath & "\" & "PRT" & "\"
            TextBox3.Font = New Font("Arial", Punt, FontStyle.Bold, GraphicsUnit.Point, 1)
            TXT = File.OpenText(PRTa & Letter & ".TXT")    ' Nuna versio
        End If
        ' Only the language picked by the picture handler has its flag set, so TXT was opened
        ' exactly once above.
        GegevensVort = "" : TextBox3.Clear() : BL = 0
        For I = 1 To 6500
            GegevensVort = "" : Naam = ""
            TextVort(I) = TXT.ReadLine
            ' At end of file ReadLine gives Nothing, and InStr then gives 0. Running off the end
            ' is therefore reported as not found.
            XYZ = InStr(TextVort(I), "y")
            If XYZ = 0 Then
                TXT.Close()
                If ANG <> 0 Then TextBox3.Text = " Mi ne trovis la vorton en la angla vortaro." : GoTo kontroli
                If NED <> 0 Then TextBox3.Text = " Mi ne trovis la vorton en la nederlanda vortaro." : GoTo kontroli
                If FRA <> 0 Then TextBox3.Text = " Mi ne trovis la vorton en la franca vortaro." : GoTo kontroli
                If GER <> 0 Then TextBox3.Text = " Mi ne trovis la vorton en la germana vortaro." : GoTo kontroli
                If HIS <> 0 Then TextBox3.Text = " Mi ne trovis la vorton en la hispana vortaro." : GoTo kontroli
                If PRT <> 0 Then TextBox3.Text = " Mi ne trovis la vorton en la portugala vortaro." : GoTo kontroli
                If HUN <> 0 Then TextBox3.Text = " Mi ne trovis la vorton en la hungara vortaro." : GoTo kontroli
                If ITA <> 0 Then TextBox3.Text = " Mi ne trovis la vorton en la itala vortaro." : GoTo kontroli
            End If
            ' Example: the line "hundo ydog" matches Vorto "Hundo", because both sides are trimmed
            ' and lowercased.
            Naam = LCase(Mid(TextVort(I), 1, XYZ - 1))
            If LCase(Trim(Naam)) = LCase(Trim(Vorto)) Then GegevensVort = TextVort(I) : Exit For
        Next
        TXT.Close()
        TextBox1.Visible = True
        TextBox1.Text = Str(I)
        GegevensVort = TextVort(I)
        For LG = 1 To Len(GegevensVort)
            ' Both "xz" and "wz" become vbCrLf. Each pair is the same length as its replacement,
            ' so the positions hold.
            If Mid(GegevensVort, LG, 1) = "x" Or Mid(GegevensVort, LG, 1) = "w" Then _
            If Mid(GegevensVort, LG + 1, 1) = "z" Then Mid(GegevensVort, LG, 2) = vbCrLf
        Next
        BLY = InStr(GegevensVort, "y")
        ' Dutch lines carry six more characters after the "y", which are skipped.
        If NED <> 0 Then BLY = BLY + 6
        N = Len(GegevensVort)
        TextBox3.Text = Vorto & LF & Mid(GegevensVort, BLY + 1, N)    ' Nuna versio

' The found and not-found paths both end here, showing Button4 and Button6 with the question in
' Label1.
kontroli:
        TextBox1.Clear()
        TextBox1.Visible = False
        Button4.Visible = True : Button6.Visible = True
        If Alfa = 0 Then Label1.Visible = True : Label1.BackColor = SystemColors.Desktop : Button4.BackColor = SystemColors.Desktop : Button6.BackColor = SystemColors.Desktop
        If Alfa = 1 Then Label1.Visible = True : Label1.BackColor = SystemColors.GrayText
        ' LTR is the letter named in the question. The accented stems use fixed characters; any
        ' other stem gives its first character in uppercase, so "kk" gives "K".
        LTR = ""
        If Letter = "CX" Then LTR = "Æ" : GoTo Revene
        If Letter = "GX" Then LTR = "Ø" : GoTo Revene
        If Letter = "HX" Then LTR = "Ð" : GoTo Revene
        If Letter = "JX" Then LTR = "Å" : GoTo Revene
        If Letter = "SX" Then LTR = "Þ" : GoTo Revene
        If Letter = "UX" Then LTR = "Ý" : GoTo Revene
        LTR = UCase(Mid(Letter, 1, 1))
        TextBox1.Visible = True
        TextBox1.Text = Str(I)
Revene:
        Label1.Text = "Ĉu mi surekranigu ĉiujn vortojn de la litero " & LTR & " el la " & Vortaro & " vortaro?"
    End Sub
    ''' <summary>
    ''' Hides the normal controls and fills RichTextBox1 with every entry of the flagged language's
    ''' file for Letter. Each entry is headword, line feed, text with "xz" and "wz" as line breaks,
    ''' a blank line and Lijn1. Button6 restores the view afterwards.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim ANGa, FRAa, GERa, ITAa, HISa, NEDa, HUNa, PRTa As String
        Dim TXT As StreamReader = Nothing
        Dim I As Object
        Dim LG As Integer

        Lijst.Visible = False
        Lijst.Items.Clear()
        Label1.Visible = False
        TextWoord.Visible = False
        TextBox3.Visible = False
        TextBox3.Font = New Font("UKVortaro", Punt, FontStyle.Bold)
        TextBox4.Visible = False
        VorigeKnopEsp.Visible = False
        VolgendeKnopEsp.Visible = False
        ZoekenKnopEsp.Visible = False
        AnderWoordEsp.Visible = False
        VorigeKnopEsp.Visible = False
        VolgendeKnopEsp.Visible = False
        VinjetKnop.Visible = False
        KV_knop.Visible = False
        AlfaKnop.Visible = False
        OK_Button.Visible = False
        FiguurAan.Visible = False
        FiguurWeg.Visible = False
        Button1.Visible = False
        Button2.Visible = False
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False
        Button7.Visible = False
        Teller.Visible = False
        ProgressBar1.Visible = False
        RichTextBox1.Visible = True
        RichTextBox1.Clear()
        Label1.Visible = False
        TextBox6.Visible = False
        TextBox6.Location = New Point(550, 12)
        TextBox1.Visible = False        ' Ekrana korektado
        Nomo = ""
        If ANG <> 0 Then
            ANGa = Application.StartupPath & "\" & "ANG" & "\"
            RichTextBox1.Font = New Font("Arial", 10, FontStyle.Bold)
            TXT = File.OpenText(ANGa & Letter & ".TXT")    ' Nuna versio
        End If
        If GER <> 0 Then
            GERa = Application.StartupPath & "\" & "GER" & "\"
            RichTextBox1.Font = New Font("Arial", 10, FontStyle.Bold)
            TXT = File.OpenText(GERa & Letter & ".TXT")    ' Nuna versio
        End If
        If FRA <> 0 Then
            FRAa = Application.StartupPath & "\" & "FRA" & "\"
            RichTextBox1.Font = New Font("Arial", 10, FontStyle.Bold)
            TXT = File.OpenText(FRAa & Letter & ".TXT")    ' Nuna versio
        End If
        If HIS <> 0 Then
            HISa = Application.StartupPath & "\" & "HIS" & "\"
            RichTextBox1.Font = New Font("Arial", 10, FontStyle.Bold)
            TXT = File.OpenText(HISa & Letter & ".TXT")    ' Nuna versio
        End If
        If ITA <> 0 Then
            ITAa = Application.StartupPath & "\" & "ITA" & "\"
            RichTextBox1.Font = New Font("Arial", 10, FontStyle.Bold)
            TXT = File.OpenText(ITAa & Letter & ".TXT")    ' Nuna versio
        End If
        If PRT <> 0 Then
            PRTa = Application.StartupPath & "\" & "PRT" & "\"
            RichTextBox1.Font = New Font("Arial", 10, FontStyle.Bold)
            TXT = File.OpenText(PRTa & Letter & ".TXT")    ' Nuna versio
        End If
        If HUN <> 0 Then
            HUNa = Application.StartupPath & "\" & "HUN" & "\"
            RichTextBox1.Font = New Font("Arial", 10, FontStyle.Bold)
            If Alfa = 1 Then TXT = File.OpenText(HUNa & Letter & ".TXT")    ' Nuna versio
            If Alfa = 0 Then TXT = File.OpenText(HUNa & Letter & ".TXX")    ' Nuna versio
        End If
        If NED <> 0 Then
            NEDa = Application.StartupPath & "\" & "NED" & "\"
            RichTextBox1.Font = New Font("UKVortaro", 10, FontStyle.Bold)
            TXT = File.OpenText(NEDa & Letter & ".TXT")    ' Nuna versio
        End If
        For I = 1 To 6500
            TextVort(I) = TXT.ReadLine()
            ' At end of file ReadLine gives Nothing, which compares equal to "" in Visual Basic,
            ' so the listing stops there.
            If TextVort(I) = "" Then Exit For
            BL = InStr(TextVort(I), "y") : If BL = 0 Then Exit For
            Naam = Mid(TextVort(I), 1, BL - 1)
            Gegevens = Mid(TextVort(I), BL + 1, Len(TextVort(I)))
            ' Skips the same six extra Dutch characters that Vortaroj skips.
            If NED <> 0 Then Gegevens = Mid(Gegevens, 7, Len(Gegevens))
            ' A leading "xz" is dropped so that the text does not start with an empty line.
            If Mid(Gegevens, 1, 2) = "xz" Then Gegevens = Mid(Gegevens, 3, Len(Gegevens))
            For LG = 1 To Len(Gegevens)
                If Mid(Gegevens, LG, 1) = "x" Or Mid(Gegevens, LG, 1) = "w" Then _
                If Mid(Gegevens, LG + 1, 1) = "z" Then Mid(Gegevens, LG, 2) = vbCrLf
            Next LG

            Nomo = Nomo & Naam & LF & Gegevens & LF & LF & Lijn1 & LF 'Ekrana korektado

            If Naam = "" Then Exit For
        Next I

        RichTextBox1.Text = Nomo
        X = X + 1
        TextBox6.Visible = True  ' Kvanto de la vortoj de la litero elekteta
        TextBox1.Visible = True
        TextBox1.Clear()
        ' When the loop stops at an empty line or at one without "y", I - 1 entries were added,
        ' and this count is shown.
        TextBox1.Text = Str(I - 1) & LF & "vortoj"
        TXT.Close()
        Me.UseWaitCursor = False
        ' All flags are cleared, so a later picture click starts from a single chosen language.
        FRA = 0 : HUN = 0 : NED = 0 : ITA = 0 : GER = 0 : ANG = 0 : PRT = 0
    End Sub
    ''' <summary>
    ''' Resets the view to a new search: it clears the language flags, the list, the counter and
    ''' TextBox3, hides the navigation and picture controls, returns the picture boxes to their
    ''' default spots, closes Toetsen and runs FileClose for files opened with FileOpen. TROV, N,
    ''' Vorto and Letter keep their values.
    ''' </summary>
    Sub OpkuisenEsp()
        FRA = 0 : HUN = 0 : HIS = 0 : NED = 0 : ITA = 0 : GER = 0 : ANG = 0 : PRT = 0
        ProgressBar1.Value = 0
        FileClose()
        Lijst.Items.Clear()
        Teller.Text = ""
        TextWoord.Enabled = True
        TextWoord.Focus()
        ZoekenKnopEsp.Visible = False
        VorigeKnopEsp.Visible = False
        VolgendeKnopEsp.Visible = False
        FiguurAan.Visible = False
        FiguurWeg.Visible = False
        TextBox6.Visible = False
        TextBox6.Location = New Point(459, 55)
        Toetsen.Close()
        TextBox3.Clear()
        TextBox3.Font = New Font("UKVortaro", 12, FontStyle.Bold)
        Button4.Visible = False
        Button6.Visible = False
        TextBox1.Visible = False
        PictureBox1.Visible = False
        PictureBox2.Visible = False
        PictureBox3.Visible = False
        PictureBox1.Location = New Point(30, 60)
        PictureBox2.Location = New Point(60, 90)
        PictureBox3.Location = New Point(90, 120)
        Label1.Visible = False
        Lijst.Font = New Font("UKVortaro", Punt, FontStyle.Bold, GraphicsUnit.Point, 1)
    End Sub
End Class
