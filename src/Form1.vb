''' <summary>
''' First wizard screen: Help shows a hint, Next hides this form and opens Form2, and Cancel, after
''' a Yes/No prompt, closes the other wizard forms and then this one.
''' </summary>
Public Class Form1

    Private Sub Pomoc_Click(sender As Object, e As EventArgs) Handles Pomoc.Click
        MsgBox("Pomozi sebi, klikni 'Dalje'", vbQuestion)
    End Sub

    Private Sub Prekini_Click(sender As Object, e As EventArgs) Handles Prekini.Click

        ' DefaultButton2 makes No the default, so pressing Enter does not cancel.
        Dim Prekidac As MsgBoxResult = MsgBox("Nisi ni kreno a prekidas. Hos stvarno ?", MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "Prekid")

        If Prekidac = vbYes Then
            Form4.Close()
            Form2.Close()
            Form3.Close()

            Me.Close()
        End If

    End Sub

    Private Sub Dalje_Click(sender As Object, e As EventArgs) Handles Dalje.Click
        ' Hiding rather than closing keeps this instance available to show again.
        Me.Hide()
        Form2.Show()

    End Sub
End Class
