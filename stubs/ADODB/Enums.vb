' Stand-in for the ADODB enumerations the code passes to Recordset.Open and Connection.CursorLocation,
' and the State of a Connection or Recordset.
' The values are ADO's; the stand-in reads every result into memory, so they change nothing.

Public Enum CursorTypeEnum
    adOpenForwardOnly = 0
    adOpenKeyset = 1
    adOpenDynamic = 2
End Enum

Public Enum LockTypeEnum
    adLockReadOnly = 1
    adLockOptimistic = 3
End Enum

Public Enum CursorLocationEnum
    adUseServer = 2
    adUseClient = 3
End Enum

Public Enum ObjectStateEnum
    adStateClosed = 0
    adStateOpen = 1
End Enum
