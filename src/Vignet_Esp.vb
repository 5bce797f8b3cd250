' Shows a list of dictionary subject labels, each tagged with a marker character, and, when opened
' from the main menu (PRG non-zero), searches every letter file for lines containing the chosen
' marker and shows the matching words with their explanations. Loading fills the list through
' Opvullen and the L array through Letters, and the search relies on both. State is shared through
' the module's globals: PRG decides which form to return to and whether a search may run, Alfa
' picks the colours, title and file extension, and Pad, L and LF build the file names and the
' output. AnderWoordKnop brings the list back for another pick.
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.Windows.Forms
Imports System.IO
Public Class Vignet_Esp

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
        ' Closing hands control back to whichever caller PRG indicates: Help when it is 0,
        ' otherwise Hoofdmenu.
        If PRG = 0 Then : Help.Show()
        Else : Hoofdmenu.Show()
        End If
    End Sub

    Private Sub VignetEsp_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With Alfa 0 the form takes desktop colours and its own title, and the search later opens
        ' the .TXX files instead of the .TXT ones.
        If Alfa = 0 Then
            Me.BackColor = System.Drawing.SystemColors.Desktop
            Me.Lijst2.BackColor = System.Drawing.SystemColors.Desktop
            Me.Text = "  Serĉado de vinjetoj en la Kompleta Vortaro (alfabeta ordo kun pli ol 55.000 vortoj)"
        End If
        Opvullen()
        If PRG = 0 Then
        Else 'Hoofdmenu
            KeuzeText.Visible = True
            KeuzeText.Text = " Elektu vinjeton kaj atendu iomete ĝis...:"
            AnderWoordKnop.Visible = True
            ' L(1) to L(28) must be filled before any item is picked, because the search loop
            ' builds all 28 file names from them.
            Letters()     'Definieer de letters A-Z
        End If
    End Sub

    'GOEDE CODE beknopt en zwaar
    Private Sub Lijst2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lijst2.SelectedIndexChanged
        If PRG = 0 Then
        Else 'Hoofdmenu
            Dim [OF] As System.IO.StreamReader = Nothing
            Dim W As String

            ' Hiding the list while searching means a new pick is only possible through
            ' AnderWoordKnop.
            Lijst2.Visible = False
            KeuzeText.Text = ""
            Vignet = Lijst2.Text
            If Vignet = "" Then Exit Sub
            ' Items are built by Opvullen as three spaces, a marker, a tab and the subject name,
            ' so character 4 is the marker that is searched for, e.g. "   %" + tab + "astronomio"
            ' gives "%".
            W = Mid(Vignet, 4, 1)
            AnderWoordKnop.Visible = False
            OK_Button.Visible = False
            RichTextBox1.Size = New System.Drawing.Size(1006, 550)
            RichTextBox1.Visible = True
            RichTextBox1.Clear()
            ' X, Nomo and Uitleg are globals, so they are reset here, before every search.
            X = 0               'number of words with vinjet gevonden
            Nomo = ""           'whole description text contains can be different lines
            Gegevens = ""       'one line of the whole description text
            Uitleg = ""         'one or more correlative lines contains the whole description text (part)
            For A As Integer = 1 To 28
                Letter = L(A)
                ' Exactly one of the two extensions is opened, according to Alfa; each letter file
                ' is closed again after its lines are read.
                If Alfa = 1 Then [OF] = File.OpenText(Pad & Letter & ".TXT")
                If Alfa = 0 Then [OF] = File.OpenText(Pad & Letter & ".TXX")
                For B As Integer = 1 To 6500
                    Gegevens = [OF].ReadLine
                    ' At end of file ReadLine returns Nothing, which VB's "=" treats as equal to
                    ' "", so a blank line or the end of the file stops reading that letter.
                    If Gegevens = "" Then Exit For
                    If InStr(Gegevens, W) <> 0 Then                 'vinjet gevonden
                        If Gegevens = "" Then Exit For
                        XY = InStr(Gegevens, " ")                   'find the first space after the word
                        Woord1 = Trim(Mid(Gegevens, 1, XY))         'find the word
                        LE = Len(Woord1)
                        ' The word is the text before the first space; its explanation starts 8
                        ' characters after the word's length, e.g. a 3-letter word gives LE 3 and
                        ' the explanation begins at character 11.
                        Uitleg = Mid(Gegevens, LE + 8, Len(Gegevens)) 'the beginning of the explanation
                    End If

                    '      ------------------------------------------------------
                    'VERVANG [yyy] door [xzxz] zodat woord met streepje verschijnt
                    P = InStr(Uitleg, "yyy")
                    ' Every "yyy" becomes "xzxz" before the xz pass below, e.g. "ayyyb" becomes
                    ' "axzxzb"; the inner loop re-searches after each replacement until none is
                    ' left.
                    If P <> 0 Then
                        Do
                            P = InStr(Uitleg, "yyy")
                            If P = 0 Then Exit Do
                            Uitleg = Mid(Uitleg, 1, P - 1) + "xzxz" + Mid(Uitleg, P + 3, Len(Uitleg))

                        Loop While P <> 0

                    End If
                    '      ------------------------------------------------------
                    If InStr(Mid(Uitleg, 1, 4), "xz") = 1 Then Uitleg = Uitleg + "xzxz"
                    'VERVANG [xzxz] door een rij spaties zodat het gevonden woord verschijnt
                    For FW As Integer = 1 To Len(Uitleg)
                        ' The Mid statement overwrites the two characters in place with LF without
                        ' changing Uitleg's length, so the loop bound taken from Len at the start
                        ' stays valid; "xzxz" therefore yields two LF insertions side by side.
                        If Mid(Uitleg, FW, 2) = "xz" Then Mid(Uitleg, FW, 2) = LF
                    Next

                    If Not XY And InStr(Gegevens, W) <> 0 Then
                        ' Each accepted entry adds word, explanation, a blank line and Lijn1 to
                        ' Nomo, and X counts them for the summary.
                        Nomo = Nomo + Woord1 + LF + Uitleg + LF + LF + Lijn1 + LF
                        X = X + 1
                    End If
                Next
                ' The RichTextBox gets the accumulated Nomo after each letter file, so results
                ' appear letter by letter during the scan.
                [OF].Close()
                'Dit moet hier gebeuren i.v.m. de RichtTextBox
                RichTextBox1.Text = Nomo
            Next
            ' Characters 6 to 21 of the item are the subject name after the tab, e.g.
            ' "astronomio", shown with the count of matches.
            KeuzeText.Text = "La vortaro enhavas " + Str(X) + "- foje la vinjeton '" + Mid(Vignet, 6, 16) + "'"
            X = 0
            Me.UseWaitCursor = False
            AnderWoordKnop.Visible = True
            OK_Button.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Each item is three spaces, one marker character, a tab and the subject name; the selection
    ''' handler depends on this layout through the fixed positions 4 and 6.
    ''' </summary>
    Private Sub Opvullen()
        Lijst2.Items.Add("   Ú" + Chr(9) + "agrikulturo")
        Lijst2.Items.Add("   ¥" + Chr(9) + "anatomio")
        Lijst2.Items.Add("   ☿" + Chr(9) + "arbarkultivo")
        Lijst2.Items.Add("   À" + Chr(9) + "arkeologio")
        Lijst2.Items.Add("   ¾" + Chr(9) + "arkitekturo")
        Lijst2.Items.Add("   Í" + Chr(9) + "armeoj")
        Lijst2.Items.Add("   %" + Chr(9) + "astronomio")
        Lijst2.Items.Add("   ã" + Chr(9) + "aviado")
        Lijst2.Items.Add("   ‹" + Chr(9) + "bakterio")
        Lijst2.Items.Add("   ÷" + Chr(9) + "belartoj")
        Lijst2.Items.Add("   ¦" + Chr(9) + "beletro")
        Lijst2.Items.Add("   <" + Chr(9) + "Biblio")
        Lijst2.Items.Add("   Ã" + Chr(9) + "biologio")
        Lijst2.Items.Add("   >" + Chr(9) + "botaniko")
        Lijst2.Items.Add("   Ù" + Chr(9) + "budhismo")
        Lijst2.Items.Add("   _" + Chr(9) + "ekologio")
        Lijst2.Items.Add("   £" + Chr(9) + "ekonomiko")
        Lijst2.Items.Add("   Ì" + Chr(9) + "elektro")
        Lijst2.Items.Add("   Î" + Chr(9) + "farmakologio")
        Lijst2.Items.Add("   ¨" + Chr(9) + "fervojoj")
        Lijst2.Items.Add("   ó" + Chr(9) + "figurasence")
        Lijst2.Items.Add("   ©" + Chr(9) + "fi-figurasence")
        Lijst2.Items.Add("   û" + Chr(9) + "filozofio")
        Lijst2.Items.Add("   ¤" + Chr(9) + "filmarto")
        Lijst2.Items.Add("   §" + Chr(9) + "fiziko")
        Lijst2.Items.Add("   Â" + Chr(9) + "fotografio")
        Lijst2.Items.Add("   Á" + Chr(9) + "geodezio")
        Lijst2.Items.Add("   ¼" + Chr(9) + "geografio")
        Lijst2.Items.Add("   Õ" + Chr(9) + "geologio")
        Lijst2.Items.Add("   €" + Chr(9) + "heraldiko")
        Lijst2.Items.Add("   ±" + Chr(9) + "historio")
        Lijst2.Items.Add("   Ā" + Chr(9) + "interjekcio")
        Lijst2.Items.Add("   ž" + Chr(9) + "islamo")
        Lijst2.Items.Add("   …" + Chr(9) + "juro")
        Lijst2.Items.Add("   ì" + Chr(9) + "kemio")
        Lijst2.Items.Add("   õ" + Chr(9) + "komerco")
        Lijst2.Items.Add("   $" + Chr(9) + "komputiko")
        Lijst2.Items.Add("   ‚" + Chr(9) + "komunuza senco")
        Lijst2.Items.Add("   Ç" + Chr(9) + "konstrutekniko")
        Lijst2.Items.Add("   `" + Chr(9) + "kristanismo")
        Lijst2.Items.Add("   ß" + Chr(9) + "kuirarto")
        Lijst2.Items.Add("   Ñ" + Chr(9) + "lingvo")
        Lijst2.Items.Add("   †" + Chr(9) + "ludoj")
        Lijst2.Items.Add("   Ž" + Chr(9) + "marnavigado")
        Lijst2.Items.Add("   Š" + Chr(9) + "metaforo")
        Lijst2.Items.Add("   »" + Chr(9) + "matematiko")
        Lijst2.Items.Add("   ¸" + Chr(9) + "materiismo")
        Lijst2.Items.Add("   ×" + Chr(9) + "medicino")
        Lijst2.Items.Add("   ¿" + Chr(9) + "meteologio")
        Lijst2.Items.Add("   ◄" + Chr(9) + "mezurunuoj")
        Lijst2.Items.Add("   «" + Chr(9) + "mitologio")
        Lijst2.Items.Add("   ½" + Chr(9) + "muziko")
        Lijst2.Items.Add("   í" + Chr(9) + "paleontologio")
        Lijst2.Items.Add("   î" + Chr(9) + "poezio")
        Lijst2.Items.Add("   |" + Chr(9) + "politiko")
        Lijst2.Items.Add("   š" + Chr(9) + "prahistorio")
        Lijst2.Items.Add("   Ÿ" + Chr(9) + "pref., suf.")
        Lijst2.Items.Add("   ñ" + Chr(9) + "psikologio")
        Lijst2.Items.Add("   º" + Chr(9) + "religioj")
        Lijst2.Items.Add("   ~" + Chr(9) + "telekomunikoj")
        Lijst2.Items.Add("   Ÿ" + Chr(9) + "sciencoj")
        Lijst2.Items.Add("   Û" + Chr(9) + "sociologio")
        Lijst2.Items.Add("   ‰" + Chr(9) + "spektakloj")
        Lijst2.Items.Add("   ª" + Chr(9) + "sporto")
        Lijst2.Items.Add("   ƒ" + Chr(9) + "statistiko")
        Lijst2.Items.Add("   ¯" + Chr(9) + "teknikoj")
        Lijst2.Items.Add("   œ" + Chr(9) + "teksindustrio")
        Lijst2.Items.Add("   Œ" + Chr(9) + "tipografio")
        Lijst2.Items.Add("   ™" + Chr(9) + "trafiko")
        Lijst2.Items.Add("   „" + Chr(9) + "veturiloj teraj")
        Lijst2.Items.Add("   ¢" + Chr(9) + "zoologio")
    End Sub

    ''' <summary>
    ''' Restores the prompt, hides the results and shows the list again so another subject can be
    ''' chosen; the last results stay in RichTextBox1 until the next search clears it.
    ''' </summary>
    Private Sub AnderWoordKnop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AnderWoordKnop.Click
        Vorto = ""
        KeuzeText.Text = " Elektu vinjeton kaj atendu iomete:"
        RichTextBox1.Visible = False
        Lijst2.Visible = True
    End Sub

End Class
