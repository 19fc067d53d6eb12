' STAND-IN for the programs that the setup starts: the system's sound panel (rundll32.exe) and the
' companion program (syswimap.exe). It says that it ran, on its output and in a small window, and
' stays up until it is closed. It keeps to the bottom right of the screen, out of the way of the
' setup's windows.
Module StandIn

    Sub Main(ByVal Args As String())
        Dim Said As String = IO.Path.GetFileName(Reflection.Assembly.GetEntryAssembly().Location) & " ran " & String.Join(" ", Args)
        Console.WriteLine(Said)
        Dim Window As New Form With {.Text = Said, .Width = 400, .Height = 100, .StartPosition = FormStartPosition.Manual}
        Window.Location = Screen.PrimaryScreen.WorkingArea.Location + Screen.PrimaryScreen.WorkingArea.Size - Window.Size
        Window.Controls.Add(New Label With {.Text = Said, .Dock = DockStyle.Fill})
        Application.Run(Window)
    End Sub

End Module
