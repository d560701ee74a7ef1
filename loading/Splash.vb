' The busy splash that the program starts while it works and kills when the work ends.
Module Splash
    Sub Main()
        ' It shows in the bottom right corner of the screen: the program's message boxes are
        ' centred, and a window that another process shows later is drawn over them.
        Dim area As Rectangle = Screen.PrimaryScreen.WorkingArea
        Dim form As New Form With {
            .FormBorderStyle = FormBorderStyle.None,
            .StartPosition = FormStartPosition.Manual,
            .Size = New Size(260, 70),
            .Location = New Point(area.Right - 260, area.Bottom - 70),
            .ShowInTaskbar = False,
            .BackColor = Color.DarkCyan}
        Dim label As New Label With {
            .Dock = DockStyle.Fill,
            .TextAlign = ContentAlignment.MiddleCenter,
            .ForeColor = Color.White,
            .Text = "Loading, please wait..."}
        form.Controls.Add(label)
        Application.Run(form)
    End Sub
End Module
