' Third wizard page: copies 3-foot-ninja.exe from the current working directory to Ninja.exe on
' the desktop while a progress bar fills. One handler runs on Activated and on every Timer1 tick.
' It copies once, then adds 3 to the bar on each call, and at the maximum it stops the timer and
' shows Form4. A missing source file closes the whole wizard.
Imports System.IO

Public Class Form3
    Dim fileName As String = "3-foot-ninja.exe"
    Dim copy As String = "\Ninja.exe"
    ''' <summary>
    ''' Becomes True after the first copy, so later ticks and re-activations skip copying.
    ''' </summary>
    Dim copied As Boolean = False
    Private Sub Pomoc_Click(sender As Object, e As EventArgs) Handles Pomoc.Click
        MsgBox("Samo cekaj", Buttons:=MsgBoxStyle.Question)

    End Sub

    Private Sub Prekini_Click(sender As Object, e As EventArgs) Handles Prekini.Click
        Dim Odluka As MsgBoxResult
        Odluka = MsgBox("Stvarno zelite prekinut?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Prekid")
        If Odluka = MsgBoxResult.Yes Then
            Form1.Close()
            Form2.Close()
            Form4.Close()
            Me.Close()
        End If

    End Sub

    ' Page 1 is only hidden, and the wizard ends when it closes.
    Private Sub Form3_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Form1.Close()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles MyBase.Activated, Timer1.Tick
        If (File.Exists(fileName) And copied = False) Then
            My.Computer.FileSystem.CopyFile(fileName, Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory) & copy)
            copied = True
        ElseIf (File.Exists(fileName) = False) Then
            MsgBox("Nisi dobro raspakovo fajl", MsgBoxStyle.Critical, "Ponovo")
            Form1.Close()
            Form2.Close()
            Form4.Close()
            Me.Close()
        End If
        ' idi na prozor 4
        Timer1.Start()
        ' With a Maximum of 100, the 34th step gives 102, which Increment clamps to 100.
        ProgressBar1.Increment(3)
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            Timer1.Stop()
            Form4.Show()
            Me.Hide()
        End If
    End Sub

 
End Class
