' Shared fields keep a file name, scores and a flag program-wide.
Option Explicit On
Option Strict On

Public Class SharedClass

    Public Shared strFileName As String
    ''' <summary>
    ''' Upper bound 20 gives 21 slots, indexes 0 through 20.
    ''' </summary>
    Public Shared strScores(20) As String
    Public Shared blnEvaluateScores As Boolean = True

End Class
