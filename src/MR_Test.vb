' Binds the form's native calls: a millisecond timer from winmm and two mrprimer.dll functions
' reached through their decorated export names.
Option Strict On
Option Explicit On 

Module MR_Test
    Declare Function timeGetTime Lib "winmm" () As UInteger

    Declare Function MR_Primer Lib "mrprimer.dll" _
        Alias "?MillerRabinFast@@YGJ_K0@Z" (ByVal Number As ULong, ByVal Base As ULong) As Integer

    Declare Function TrialDivide Lib "mrprimer.dll" _
        Alias "?TrialDivide@@YGJ_K@Z" (ByVal Number As ULong) As Integer
End Module
