''' <summary>
''' Second wizard page. Dalje checks the current user's desktop for Ninja.exe: if it is there, a
''' warning is shown and Form1, Form3, Form4 and this form are closed; otherwise this form hides and
''' Form3 opens. Nazad hides this form and shows Form1 again. Prekini closes every page only after a
''' Yes answer.
''' </summary>
Public Class Form2

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Pomoc_Click(sender As Object, e As EventArgs) Handles Pomoc.Click
        MsgBox("Pomozi sebi, klikni 'Dalje'", Buttons:=MsgBoxStyle.Question)

    End Sub

    Private Sub Prekini_Click(sender As Object, e As EventArgs) Handles Prekini.Click
        Dim Odluka As MsgBoxResult
        ' DefaultButton2 makes No the default, so pressing Enter does not abort the wizard.
        Odluka = MsgBox("Stvarno zelite prekinut?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Prekid")
        If Odluka = MsgBoxResult.Yes Then
            Form1.Close()
            Form4.Close()
            Form3.Close()
            Me.Close()
        End If

    End Sub

    Private Sub Dalje_Click(sender As Object, e As EventArgs) Handles Dalje.Click
        ' An existing Ninja.exe ends the wizard instead of letting Form3 copy over it.
        If (IO.File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory) & "\Ninja.exe")) Then
            MsgBox("Vec je setapiran", MsgBoxStyle.Exclamation, "Ne moze to tako")
            Form1.Close()
            Form4.Close()
            Form3.Close()
            Me.Close()
            ' Exit Sub stops the closed form from going on to show Form3.
            Exit Sub
        End If
        Me.Hide()
        Form3.Show()

    End Sub

    ' Page 1 is only hidden, and the wizard ends when it closes.
    Private Sub Form2_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Form1.Close()
    End Sub

    Private Sub Nazad_Click(sender As Object, e As EventArgs) Handles Nazad.Click
        Me.Hide()
        Form1.Show()

    End Sub
End Class
