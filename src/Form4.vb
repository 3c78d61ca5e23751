''' <summary>
''' Final wizard page: Finish can launch a program from the desktop and open a readme, then closes
''' every page. Closing this form any other way also closes page one.
''' </summary>
Public Class Form4

    Private Sub Pomoc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pomoc.Click
        MsgBox("Pomozi sebi, klikni 'Zavrsi'", MsgBoxStyle.Question)
    End Sub

    ' Page 1 is only hidden, and the wizard ends when it closes.
    Private Sub Form4_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Form1.Close()
    End Sub

    Private Sub Zavrsi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Zavrsi.Click
        If CheckBox1.Checked = True Then
            ' The path is built from the current user's desktop folder, so the program is found
            ' only if it is there.
            System.Diagnostics.Process.Start(Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory) & "\Ninja.exe")
        End If

        If CheckBox2.Checked = True Then
            ' The relative name is resolved against the process's current working directory.
            System.Diagnostics.Process.Start("ReadMe.txt")
        End If

        Form1.Close()
        Form2.Close()
        Form3.Close()
        Me.Close()

    End Sub
End Class
