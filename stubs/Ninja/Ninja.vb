' Stand-in for the program that Setap installs, which can't be had here: one window that says so.
Module Ninja

    Sub Main()
        Dim window As New Form With {.Text = "Ninja", .ClientSize = New Size(400, 120)}
        window.Controls.Add(New Label With {
            .Text = "Stand-in for the program that Setap installs.",
            .Dock = DockStyle.Fill,
            .TextAlign = ContentAlignment.MiddleCenter})
        Application.Run(window)
    End Sub

End Module
