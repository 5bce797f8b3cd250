''' <summary>
''' Shared state for all forms. Values set by one dialog stay in place for the next one.
''' </summary>
Module Variabelen

    Public NED, ANG, FRA, GER, HUN, ITA, HIS, PRT As Integer

    '##################################Variabelen for Searching words
    Public Vorto As String      'word for the searching
    Public NVorto As String
    Public UVorto As String
    Public ZoekVorto As Object
    Public ZoekWoord As Object
    Public ZoekUitleg As Object
    Public Lijn As Object       'the line of all words of the dictionary
    Public Lijn1 As Object      'the eventual line description (in the program description)
    ''' <summary>
    ''' Letters fills L(1) to L(28) only, so slots 0, 29 and 30 stay Nothing.
    ''' </summary>
    Public L(30) As Object
    Public Letter As String
    Public LTR As Object        'the given letter on keyboard, FROM OTHER KEYS
    ''' <summary>
    ''' Vignet_Esp uses X as its hit counter and sets it back to 0 after each search.
    ''' </summary>
    Public A, X As Integer      'index fori
    Public XY As Integer
    Public YY As Integer
    Public XYZ As Integer
    Public LL As Object         'intern index for written letters (in L-array) mo 12
    Public Uitleg As String     'text which wil be showed in the program description
    Public ToonUitleg As String
    Public TROV As Integer      'looking for this word existing in the dictionary?
    Public Vignet As String     'description text
    Public Nomo As String

    '##################################Variabelen for file handling
    Public VK As Integer
    Public Naam As String       'acces to the user name

    '###############################variables for file declarations
    Public Pad As String = Application.StartupPath & "\"  'the program's folder, where the letter files lie
    Public Gegevens As String   'words of the dictionary make up from kapvorto#uitleg
    Public GegevensVort As String
    Public Vortaro As String    'the name of the individual contained text file
    Public Teller As Integer    'an index for dicimal numbers
    ''' <summary>
    ''' Zero means the dialog was opened from Help; any other value means Hoofdmenu.
    ''' </summary>
    Public PRG As Object        'calling program
    Public Eindelijst As Object 'end the file when last line has been reached
    Public F As Object          'help variable
    Public ESP As Object
    Public Bildo As Integer

    ''' <summary>
    ''' In Vignet_Esp, 1 selects the .TXT letter files and 0 selects the .TXX files and the darker
    ''' colours.
    ''' </summary>
    Public Alfa As Object
    Public BL As Integer
    Public C As Integer
    Public N As Integer
    Public LE As Integer
    Public LF As String
    Public FW As Integer
    Public Fig As Integer
    Public Figuur As Object
    Public HLP As Integer
    Public Punt As Object
    Public GegevensIndex1 As RecordIndex1
    ''' <summary>
    ''' Each table holds indices 0 to 7000, which is 7001 slots.
    ''' </summary>
    Public Tekst(7000) As String      'Table with all small text files with (words # uitleg)
    Public Woord(7000) As String      'Table with all words
    Public TextVort(7000) As String   'Table with all words with his description
    Public Naam1(7000) As String
    Public Woord1 As String
    Public P As Object


    Public Structure RecordIndex1
        Dim FW As Short
        <VBFixedStringAttribute(2)> Public Punt As Double
    End Structure


    ''' <summary>
    ''' Each entry is the base name of one letter file, and the order here is the order in which
    ''' search results appear. Must run before any scan that loops over L(1) to L(28).
    ''' </summary>
    Public Sub Letters()
        L(1) = "AA"
        L(2) = "BB"
        L(3) = "CC"
        L(4) = "CX"
        L(5) = "DD"
        L(6) = "EE"
        L(7) = "FF"
        L(8) = "GG"
        L(9) = "GX"
        L(10) = "HH"
        L(11) = "HX"
        L(12) = "II"
        L(13) = "JJ"
        L(14) = "JX"
        L(15) = "KK"
        L(16) = "LL"
        L(17) = "MM"
        L(18) = "NN"
        L(19) = "OO"
        L(20) = "PP"
        L(21) = "RR"
        L(22) = "SS"
        L(23) = "SX"
        L(24) = "TT"
        L(25) = "UU"
        L(26) = "UX"
        L(27) = "VV"
        L(28) = "ZZ"
    End Sub


End Module
