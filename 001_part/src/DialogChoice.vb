''' <summary>
''' What the 確認 dialog hands back to the counter window that opened it.
''' </summary>
Module DialogChoice
    ''' <summary>
    ''' 0 when the dialog was closed without a choice, 1 to set the count to atai, 2 to add atai to
    ''' it, 3 to reset it.
    ''' </summary>
    Public Choice As Integer
    ''' <summary>
    ''' The kind of reset asked for while mode is 1: 1 clears label, count and target, 2 the count
    ''' only, 3 the count and target.
    ''' </summary>
    Public SecondChoice As Integer
    Public atai As Long
    ''' <summary>
    ''' Free sets 1 before opening the dialog and 0 after it, so only its resets ask which kind.
    ''' </summary>
    Public mode As Integer

    ''' <summary>
    ''' Clears what the dialog handed back, so a later dialog closed without a choice changes
    ''' nothing.
    ''' </summary>
    Sub kakure()
        Choice = 0
        atai = 0
    End Sub
End Module
