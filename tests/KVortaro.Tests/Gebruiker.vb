Imports System.Reflection

<Assembly: CollectionBehavior(CollectionBehavior.CollectionPerAssembly)>

''' <summary>
''' Drives the program as a user does: from a fresh Hoofdmenu, through the forms' own controls and
''' handlers. The forms are the program's default instances.
''' </summary>
Module Gebruiker

    Function Vormen() As Global.KVortaro.My.MyProject.MyForms
        Return Global.KVortaro.My.MyProject.Forms
    End Function

    ''' <summary>Closes what a previous test left open and shows a new Hoofdmenu.</summary>
    Function Start() As Hoofdmenu
        For Each Open As Form In New ArrayList(Application.OpenForms)
            Open.Dispose()
        Next
        Vormen().Hoofdmenu.Show()
        Return Vormen().Hoofdmenu
    End Function

    ''' <summary>Raises a protected On... method of a control, as Windows does for a user.</summary>
    Sub Roep(Doel As Control, Naam As String, Args As EventArgs)
        Doel.GetType().GetMethod(Naam, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New Type() {Args.GetType()}, Nothing).Invoke(Doel, New Object() {Args})
    End Sub

    ''' <summary>A mouse click raises both Click and MouseClick.</summary>
    Sub Muisklik(Doel As Control)
        Roep(Doel, "OnClick", EventArgs.Empty)
        Roep(Doel, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
    End Sub

    ''' <summary>
    ''' Types each character into the box: KeyDown, KeyPress, then the box inserts the (possibly
    ''' replaced) character unless the handler took it. vbBack is the Backspace key; "^" before
    ''' a letter holds Ctrl down, so "^H" is Ctrl+H.
    ''' </summary>
    Sub Typ(Box As TextBox, Tekst As String)
        Dim Ctrl As Boolean = False
        For Each T As Char In Tekst
            If T = "^"c Then Ctrl = True : Continue For
            Dim Toets As Keys = If(T = vbBack, Keys.Back, If(T = vbCr, Keys.Enter, CType(AscW(Char.ToUpper(T)), Keys)))
            Dim Teken As Char = T
            If Ctrl Then Toets = Keys.Control Or CType(AscW(T), Keys) : Teken = ChrW(AscW(T) - 64)
            Ctrl = False
            Roep(Box, "OnKeyDown", New KeyEventArgs(Toets))
            Dim Druk As New KeyPressEventArgs(Teken)
            Roep(Box, "OnKeyPress", Druk)
            If Druk.Handled Or Box.IsDisposed Then Continue For
            If Druk.KeyChar = vbBack Then
                If Box.Text <> "" Then Box.Text = Box.Text.Substring(0, Box.Text.Length - 1)
            ElseIf Druk.KeyChar = vbCr Then
                Box.AppendText(vbCrLf)
            Else
                Box.AppendText(Druk.KeyChar)
            End If
        Next
    End Sub

    ''' <summary>Runs the action and closes each message box it shows; returns how many it saw.</summary>
    Function ZonderMelding(Actie As Action) As Integer
        Dim Gezien As Integer = 0
        Dim Klok As New Timer With {.Interval = 50}
        AddHandler Klok.Tick, Sub()
                                  For Each Open As Form In New ArrayList(Application.OpenForms)
                                      If Open.GetType().Name.Contains("MessageBox") Then Gezien += 1 : Open.Close()
                                  Next
                              End Sub
        Klok.Start()
        Actie()
        Klok.Dispose()
        Return Gezien
    End Function

    ''' <summary>The lines of a text box or rich text box, whatever line break it keeps.</summary>
    Function Regels(Box As TextBoxBase) As String()
        Return Box.Text.Replace(vbCr, "").Split(ChrW(10))
    End Function
End Module
