Imports System.IO
Public Class List_Esp
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
        Hoofdmenu.Show()
    End Sub
    Private Sub List_Esp_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Letters()
        PRG = 2
        Call OpkuisenEspx()
        ' Only Alfa 0 or 1 changes title and colours; other values keep the designer ones.
        If Alfa = 0 Then
            Me.Text = " Serĉado en listo de Kompleta Vortaro (alfabeta ordo)"
            BackColor = System.Drawing.SystemColors.Desktop
            TextVolledigWoord.BackColor = System.Drawing.SystemColors.Desktop
        End If
        If Alfa = 1 Then
            Me.Text = " Serĉado en listo de Kompleta Vortaro"
            BackColor = System.Drawing.SystemColors.GrayText
            TextVolledigWoord.BackColor = System.Drawing.SystemColors.GrayText
        End If

        Me.Lijst1.DefaultCellStyle.Font = New System.Drawing.Font("UKVortaro", 8.0!, System.Drawing.FontStyle.Bold)
    End Sub
    Private Sub TextWoord_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles TextWoord.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        XYZ = 0
        If KeyCode = System.Windows.Forms.Keys.Back Then
            ' KeyPress gets char 8 both for the Backspace key and for Ctrl+H. KeyDown runs first,
            ' so -1 here marks the real Backspace, and 0 lets KeyPress turn Ctrl+H into ĥ.
            XYZ = -1 ' BACK SPACE 
        End If
    End Sub

    Private Sub TextWoord_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TextWoord.KeyPress

        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)


        Me.TextWoord.Focus()
        On Error GoTo 0

        'Use UKodo code
        If KeyAscii = Keys.Enter And UVorto = "" Then  ' Enter press?
            ' Enter on empty input resets the screen instead of searching.
            Me.ZoekKnop.Visible = False
            Call OpkuisenEspx()
            GoTo ER1
        ElseIf KeyAscii = Keys.Enter Then 'Do the search
            Me.ZoekKnop.Visible = False
            Call Opzoeken()
            Call SchermOpvullen()
        ElseIf KeyAscii = 32 Then 'SPACE
            'NIXI
        ElseIf KeyAscii = 42 Then 'sTELO*
            'NIXI
        ElseIf KeyAscii = 63 Then '?"
            'NIXI
        ElseIf KeyAscii = 3 Then    'ctrl C?
            ' Ctrl+C, G, J, S and U are replaced by the codes that OmzettenUkodo later turns into
            ' ĉ ĝ ĵ ŝ ŭ.
            KeyAscii = 230          'does <ĉ> 'UKODO
        ElseIf KeyAscii = 7 Then    'ctrl G
            KeyAscii = 248          'does <ĝ> 'UKODO
        ElseIf KeyAscii = 10 Then   'ctrl J
            KeyAscii = 229          'does <ĵ> 'UKODO
        ElseIf KeyAscii = 19 Then   'ctrl S
            KeyAscii = 254          'does <ŝ> 'UKODO
        ElseIf KeyAscii = 21 Then   'ctrl U
            KeyAscii = 253          'does <ŭ> 'UKODO
        ElseIf XYZ = 0 And KeyAscii = Keys.Back Then 'BS
            KeyAscii = 240          'does <ĥ> 'UKODO
        ElseIf XYZ And KeyAscii = Keys.Back Then
            If Len(UVorto) = 0 Then
                Me.ZoekKnop.Visible = False
                Call OpkuisenEspx()
                GoTo ER1
            End If
            'remove one letter
            UVorto = Mid(UVorto, 1, Len(UVorto) - 1)
            ' The TextBox removes the character itself; UVorto and Vorto are shortened to stay in
            ' step, so the next search is for what the box shows.
            Vorto = UVorto : Call OmzettenUkodo()
            Exit Sub

            'Cannot begin with Space
        ElseIf KeyAscii = 32 And Len(TextWoord.Text) <> 0 Then
            ' NIXIE

        ElseIf KeyAscii = 45 And Len(TextWoord.Text) <> 0 Then        'hyphen
            '      NIXIE

        ElseIf KeyAscii = 45 Then        'hyphen

        ElseIf KeyAscii = 229 Then '0xE5
            '   NIXIE 
        ElseIf KeyAscii = 230 Then '0xE6
            '   NIXIE 
        ElseIf KeyAscii = 240 Then '0xF0
            '   NIXIE 
        ElseIf KeyAscii = 248 Then '0xF8
            '   NIXIE 
        ElseIf KeyAscii = 253 Then '0xFD
            '   NIXIE 
        ElseIf KeyAscii = 254 Then '0xFE
            '   NIXIE 
        ElseIf KeyAscii = 113 Then  'q
            ' q, w, x and y give the same codes as Ctrl+S, J, C and G.
            KeyAscii = 254          '0xFE
        ElseIf KeyAscii = 119 Then  'w
            KeyAscii = 229          '0xE5
        ElseIf KeyAscii = 120 Then  'x
            KeyAscii = 230          '0xE6
        ElseIf KeyAscii = 121 Then  'y
            KeyAscii = 248          '0xF8
        Else
            'NIXIE
        End If

        'modif 1.1.8
        If KeyAscii > 90 And KeyAscii < 97 Then
            ' Codes 91 to 96 are swallowed: KeyAscii 0 marks the key as handled at ER1.
            KeyAscii = 0
        Else

            ' KeyPress fires before the TextBox inserts the character, so the text so far plus the
            ' new character gives the whole input.
            UVorto = Me.TextWoord.Text & Chr(KeyAscii)

            If UVorto <> "" Then Me.ZoekKnop.Visible = True
            Vorto = UVorto
            Call OmzettenUkodo()
        End If

ER1:
        ' The remapped code is handed back, so the TextBox shows it in the UKVortaro font instead
        ' of the typed key.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub
    Sub Opzoeken()
        Dim Z4, ZX, ZY, ZP As Object
        Dim XP, ZZ As Integer
        Dim LetterOpen As System.IO.StreamReader = Nothing  'To open First Letter File
        'modif 1.1.8
        On Error Resume Next

        A = 0 'aantal ?
        X = 0 ' totaal genvonden vortoj
        BL = 0 '1 se '? ekzistas en la ketita vorto


        Me.Lijst1.Cursor = System.Windows.Forms.Cursors.WaitCursor

        TextVolledigWoord.Visible = False
        Lijst1.Visible = True

        If Vorto = "" Then '?enhavas serchenda ...ni revenas al la teksto-kesto 
            TextWoord.Focus()
            Exit Sub
        End If

        For XP = 1 To Len(Vorto)
            If Mid(Vorto, XP, 1) = "?" Then A = A + 1   '?  aantal
            If Mid(Vorto, XP, 1) = "*" Then A = A + 1   '*  aantal
        Next
        ' Only one wildcard per search; two or more clear the input and show the other-word
        ' button.
        If A >= 2 Then
            MsgBox("Åokeroj malpermesataj!!!", , "Eraro...")
            TextWoord.Text = ""
            Vorto = ""
            ZoekKnop.Visible = False
            AnderWoordKnop.Visible = True
            Exit Sub
        End If

        ' ZoekVorto keeps the input as typed; the ?-first and *-first tests use it, the others the
        ' lower-cased Vorto.
        ZoekVorto = Vorto   'Store Vorto
        Vorto = LCase(Vorto)
        ' L(1) to L(28) name the letter files <name>.TXT beside the executable; every search reads
        ' all 28, up to 5000 lines each.
        For ZZ = 1 To 28

            Letter = L(ZZ)

            LetterOpen = File.OpenText(Pad & Letter & ".TXT")
            For ZX = 1 To 5000

                Gegevens = LetterOpen.ReadLine    'Read data off one line in file

                XY = InStr(Gegevens, " ")
                Woord1 = Trim(Mid(Gegevens, 1, XY))

                ' An empty line or the end of the file ends this file.
                If Woord1 = "" Then Exit For
                ' The translation text starts at 2 * LE + 11, e.g. at character 19 for a
                ' four-letter headword; LE is then reused for the length of that text.
                LE = Len(Woord1)       'Length Woord til SPACE 

                'cutting the word from the data string
                Gegevens = Mid(Gegevens, LE + LE + 11, Len(Gegevens))
                'cutting the second word from the data string
                If InStr(Woord1, Chr(214)) Then  'Vertical bar 
                    ' Only the first Chr(214) in a headword is turned into a space.
                    Mid(Woord1, InStr(Woord1, Chr(214)), 1) = " "
                End If
                ZoekWoord = Trim(LCase(Woord1))
                LE = Len(Gegevens)

                'Searching after the days input ------------------
                'Compare Vorto against Woord-............
                If Mid(Vorto, 1, 1) = " " Then
                    ' A leading space asks for an exact headword match; BL = -1 also switches off
                    ' the substring test at LaatsteTest for the rest of this search.
                    BL = -1
                    NVorto = (Mid(Vorto, 2, Len(Vorto) - 1))

                    If ZoekWoord = NVorto Then
                        ' SchermOpvullen must run before Rows.Add: it rewrites Gegevens for
                        ' display and counts the hit in X, which the result message reports.
                        Call SchermOpvullen()
                        Me.Lijst1.Rows.Add(Woord1, Gegevens)
                        Continue For
                    End If
                End If
                'Find the first * and compare the first characters with ZoekWoord
                If InStr(ZoekVorto, "*") Then
                    'only send the first and skip
                    'the * with instr(ZoekVorto,"?")=0
                Else
                    If InStr(ZoekVorto, "?") = 0 Then GoTo LaatsteTest 'no ? jump over
                    'Compare the first Character with ?
                    If InStr(ZoekVorto, "?") = 1 Then 'If "?" is the First
                        ' ? in front stands for exactly one letter: lengths must be equal and the
                        ' rest must match from position 2, so "?omo" finds "domo".
                        BL = -1
                        NVorto = (Mid(ZoekVorto, 2, Len(ZoekVorto) - 1))

                        If (Len(ZoekWoord) = Len(ZoekVorto)) Then
                            If Mid(ZoekWoord, 2, Len(NVorto)) = NVorto Then
                                Call SchermOpvullen()
                                Me.Lijst1.Rows.Add(Woord1, Gegevens)
                                Continue For
                            End If
                        End If
                    End If
                    If InStr(ZoekVorto, "?") <> 1 Then
                        If (Len(ZoekWoord) = Len(Vorto)) Then
                            Z4 = ""
                            ZY = ""
                            ' Split at the ? into prefix Z4 and suffix ZY; with equal lengths
                            ' required, ? again stands for exactly one letter.
                            ZP = InStr(Vorto, "?")
                            Z4 = Mid(Vorto, 1, ZP - 1)
                            ZY = Mid(Vorto, ZP + 1, Len(Vorto))
                            If Mid(ZoekWoord, 1, Len(Z4)) = Z4 Then
                                If Mid(ZoekWoord, Len(Z4) + 2, Len(ZY)) = ZY Then
                                    Call SchermOpvullen()
                                    Me.Lijst1.Rows.Add(Woord1, Gegevens)
                                    Continue For
                                End If
                            End If
                        End If

                    End If
                    If InStr(Vorto, "*") = 0 Then GoTo LaatsteTest
                End If
                'Compare the the last Character with *
                If Mid(ZoekVorto, 1, 1) = "*" Then
                    ' * in front: the headword from its second letter must begin with the rest of
                    ' the input, so "*om" finds "domo".
                    NVorto = (Mid(ZoekVorto, 2, Len(ZoekVorto) - 1))
                    If Mid(ZoekWoord, 2, Len(NVorto)) = NVorto Then
                        Call SchermOpvullen()
                        Me.Lijst1.Rows.Add(Woord1, Gegevens)
                        Continue For
                    End If
                End If
                If InStr(ZoekVorto, "?") <> 0 Then '? jump over the rest 
                ElseIf InStr(ZoekVorto, "*") = 1 Then
                Else
                    Z4 = ""
                    ZY = ""
                    ' * inside: the headword must begin with Z4 and end with ZY, so "d*o" finds
                    ' "domo".
                    ZP = InStr(Vorto, "*")
                    Z4 = Mid(Vorto, 1, ZP - 1)
                    ZY = Mid(Vorto, ZP + 1, Len(Vorto))
                    If Mid(ZoekWoord, 1, Len(Z4)) = Z4 Then
                        If Strings.Right(ZoekWoord, Len(ZY)) = ZY Then
                            Call SchermOpvullen()
                            Me.Lijst1.Rows.Add(Woord1, Gegevens)
                            Continue For
                        End If
                    End If
                End If
LaatsteTest:
                ' Without wildcards or a leading space, any headword containing the input anywhere
                ' matches.
                If Not BL And InStr(ZoekWoord, Vorto) <> 0 Then
                    Call SchermOpvullen()     ' FRACTIONS
                    Me.Lijst1.Rows.Add(Woord1, Gegevens)
                End If
            Next ZX
            LetterOpen.Close()
        Next ZZ     'ZZ 1-28

        TextWoord.Text = "La listo enhavas " & Str(X) & "- foje la vorton '" & UVorto & "'"
        ZoekKnop.Visible = False
        AnderWoordKnop.Visible = True

ER1:    Me.Lijst1.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Sub SchermOpvullen()
        Dim ZY As Object
        Dim QO As Integer

        ' Drops one leading *, space or ? for the highlighting alone; Vorto is put back at the end,
        ' so every line of the running search compares with the same input.
        Dim Bewaar As String = Vorto
        If InStr(Vorto, "*") = 1 Then
            Vorto = Mid(Vorto, 2, Len(Vorto))
        End If
        If InStr(Vorto, " ") = 1 Then
            Vorto = Mid(Vorto, 2, Len(Vorto))
        End If
        If InStr(Vorto, "?") = 1 Then
            Vorto = Mid(Vorto, 2, Len(Vorto))
        End If

        If Mid(Gegevens, 1, 1) = "z" Then

            Gegevens = Mid(Gegevens, 2, Len(Gegevens))
        End If
        C = InStr(LCase(Gegevens), Woord1)
        ' Upper-cases Len(Vorto) characters from where the headword appears in the text; if it
        ' does not appear (C = 0), nothing is marked.
        For QO = 1 To Len(Vorto) 'vic's
            If C = 0 Then
                Exit For
            Else
                Mid(Gegevens, C, QO) = UCase(Mid(Gegevens, C, QO))
            End If
        Next QO
        For ZY = 1 To Len(RTrim(Gegevens))
            ' Mid as a statement never changes the length, so each marker becomes text of the same
            ' length: xzxz (4) becomes two CRLFs (4), yyy three spaces, xz one CRLF.
            If (Mid(Gegevens, ZY, 4)) = "xzxz" Then Mid(Gegevens, ZY, 4) = vbCrLf & vbCrLf
            If (Mid(Gegevens, ZY, 3)) = "yyy" Then Mid(Gegevens, ZY, 3) = "   "
            If (Mid(Gegevens, ZY, 3)) = "xzÿ" Then Mid(Gegevens, ZY, 3) = "  ÿ"
            If (Mid(Gegevens, ZY, 2)) = "xz" Then Mid(Gegevens, ZY, 2) = vbCrLf
        Next ZY
        X = X + 1
        Vorto = Bewaar
    End Sub

#Region "Opruimen van het scherm"
    Private Sub ZoekKnop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZoekKnop.Click
        If Vorto = "" Then
            TextWoord.Focus()
        Else
            Me.ZoekKnop.Cursor = System.Windows.Forms.Cursors.WaitCursor
            Me.ZoekKnop.Visible = False
            Call Opzoeken()
            Call SchermOpvullen()
        End If
    End Sub
    Private Sub AnderWoordKnop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnderWoordKnop.Click
        Call OpkuisenEspx()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        PRG = 2
        Toetsen.OK_Button.Visible = False
        ' Button5 and Button7 share one spot and only one is visible; Button7 closes the Toetsen
        ' keyboard.
        Button5.Visible = False
        Button7.Visible = True
        Toetsen.Show()
    End Sub

    Private Sub Lijst_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Call OpkuisenEspx()
    End Sub

    Private Sub TextBox2_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Call OpkuisenEspx()
    End Sub
    ''' <summary>
    ''' Back to the starting screen: text panel shown, grid hidden and emptied, input and search
    ''' words cleared.
    ''' </summary>
    Sub OpkuisenEspx()
        ZoekKnop.Visible = True
        AnderWoordKnop.Visible = False        '>T else F
        TextVolledigWoord.Visible = True
        TextWoord.Text = ""
        Vorto = ""
        ZoekWoord = ""

        Lijst1.Visible = False
        TextWoord.Visible = True
        TextWoord.Clear()
        Me.Lijst1.Rows.Clear()
        TextWoord.Focus()

    End Sub
    Private Sub TextVolledigWoord_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextVolledigWoord.MouseClick
        Call OpkuisenEspx()
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Toetsen.Close()
        Button5.Visible = True
        Button7.Visible = False
    End Sub
#End Region

    ''' <summary>
    ''' Turns the codes set in KeyPress (230, 248, 240, 229, 254, 253) into ĉ ĝ ĥ ĵ ŝ ŭ so Vorto
    ''' compares with the word files. Each code is replaced wherever it stands.
    ''' </summary>
    Sub OmzettenUkodo()
        'Ekondam Chr(214) <=> Chr(08) BACKSPACE in unikodo.
        Do While InStr(Vorto, Chr(230)) <> 0 : Mid(Vorto, InStr(Vorto, Chr(230)), 1) = "ĉ" : Loop
        Do While InStr(Vorto, Chr(248)) <> 0 : Mid(Vorto, InStr(Vorto, Chr(248)), 1) = "ĝ" : Loop
        Do While InStr(Vorto, Chr(240)) <> 0 : Mid(Vorto, InStr(Vorto, Chr(240)), 1) = "ĥ" : Loop
        Do While InStr(Vorto, Chr(229)) <> 0 : Mid(Vorto, InStr(Vorto, Chr(229)), 1) = "ĵ" : Loop
        Do While InStr(Vorto, Chr(254)) <> 0 : Mid(Vorto, InStr(Vorto, Chr(254)), 1) = "ŝ" : Loop
        Do While InStr(Vorto, Chr(253)) <> 0 : Mid(Vorto, InStr(Vorto, Chr(253)), 1) = "ŭ" : Loop
    End Sub
End Class
