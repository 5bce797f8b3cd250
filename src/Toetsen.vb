''' <summary>
''' Shows the keys that type ĉ ĝ ĥ ĵ ŝ ŭ in the search boxes, beside the form that opened it.
''' </summary>
Public Class Toetsen

    Private Sub Toetsen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Esperanto sets PRG to 1 and List_Esp to 2 before showing this form.
        Dim Opener As Form = If(PRG = 2, List_Esp, CType(Esperanto, Form))
        Location = New Point(Opener.Right, Opener.Top)
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub
End Class
