Module Program

    ' Arguments: .map to .bsp log file, .bsp to .ase log file, .map to .bsp command, .bsp to .ase command.
    Sub Main(ByVal args() As String)
        If args.Length > 0 Then Showlog.Log1txt.Text = My.Computer.FileSystem.ReadAllText(args(0))
        If args.Length > 1 Then Showlog.Log2txt.Text = My.Computer.FileSystem.ReadAllText(args(1))
        If args.Length > 2 Then Showlog.map2bspcom.Text = args(2)
        If args.Length > 3 Then Showlog.bsp2asecom.Text = args(3)
        Application.Run(Showlog)
    End Sub
End Module
