' Stands in for UTPM, the shop's print-manager program, which frmSalesMain's "RUN UTPM" starts
' from C:\UTPM\UTPM.exe (Module1.StartUTPM) when no process named UTPM runs. It is not part of
' MelsaDex; this stand-in only shows a small window saying what it stands for and keeps running
' until that window is closed.
Module Program
    Sub Main()
        Application.EnableVisualStyles()
        Dim window As New Form With {.Text = "UTPM", .ClientSize = New Size(360, 90), .FormBorderStyle = FormBorderStyle.FixedSingle, .MaximizeBox = False}
        window.Controls.Add(New Label With {.Text = "Stand-in for UTPM, the shop's print manager." & vbCrLf & "Close this window to stop it.", .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter})
        Application.Run(window)
    End Sub
End Module
