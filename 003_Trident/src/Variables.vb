''' <summary>
''' Module-wide state: _computer is the My.Computer through which BinXMain appends each browsed
''' address to the history file, and each remaining field starts as a bare Object.
''' </summary>
Module Variables
    Public Property _manager As My.MyApplication = My.Application
    Public Property _computer As My.MyComputer = My.Computer
    Public AVA_HISTORY = New Object
    Public AFF_HISTORY = New Object
    Public varRED = New Object
    Public varPRI = New Object
    Public varTITLE = New Object
    Public varZONE = New Object
    Public varTYPE = New Object
    Public varSTATE = New Object
    Public URI_FINAL = New Object
    Public varVERSIONR = New Object
    Public varNEW = New Object
End Module
