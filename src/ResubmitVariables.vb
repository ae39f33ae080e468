''' <summary>
''' The new batch numbers that a resubmission created, each followed by "|".
''' </summary>
Public Module ResubmitVariables
    Public xBatchArrlist As String
End Module
