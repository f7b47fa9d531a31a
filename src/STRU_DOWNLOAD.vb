Public Structure STRU_DOWNLOAD
    'Process name of the main program that this updater updates
    Public Const ProgramName As String = "QUANETIA"
End Structure
