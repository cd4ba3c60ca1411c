' A stand-in for the Windows programs that DorvoTix starts and this machine lacks: taskmgr,
' appwiz.cpl, sysdm.cpl, Desk.cpl, winver, perfmon, dxdiag, cleanmgr and rundll32.exe, and for
' the help program "Help Desk\Help.exe". StandIn.vbproj copies it under each of those names. It
' opens no window: it adds the name it was started under and its arguments to launches.log in
' the working directory, so that a run shows what the program asked for.
Module StandIn
    Sub Main(ByVal args As String())
        Dim name As String = IO.Path.GetFileName(Environment.GetCommandLineArgs()(0))
        IO.File.AppendAllText("launches.log", name & " " & String.Join(" ", args) & vbLf)
    End Sub
End Module
