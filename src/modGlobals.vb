Module modGlobals
    ' strCode is the entry that frmMain builds and frmCode shows.
    Public strCode As String
    Public strGamertagURL As String
End Module
