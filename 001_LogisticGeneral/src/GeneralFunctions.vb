''' <summary>
''' Functions shared by every part of the program.
''' </summary>
Public Module GeneralFunctions

    ''' <summary>
    ''' The program's licence check. This build holds no licence, so it always runs as the demo
    ''' version, with the demo version's limits.
    ''' </summary>
    Public Function DemoVerzija() As Boolean
        Return True
    End Function

End Module
