'Stand-in for one member of Visual Basic's run-time library: Mono's Shell fails on a path
'with "\" (the Windows folder separator). This Shell, with Form1's arguments, turns each "\"
'into "/" and hands on to Interaction.Shell.
Module MonoShell
    Function Shell(ByVal PathName As String, ByVal Style As AppWinStyle, ByVal Wait As Boolean) As Integer
        Return Interaction.Shell(PathName.Replace("\", "/"), Style, Wait)
    End Function
End Module
