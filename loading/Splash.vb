' The busy splash that the program starts while it works and kills when the work ends.
Module Splash
    Sub Main()
        Dim form As New Form With {
            .FormBorderStyle = FormBorderStyle.None,
            .StartPosition = FormStartPosition.CenterScreen,
            .Size = New Size(260, 70),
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
