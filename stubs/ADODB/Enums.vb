' Stand-in for the enums of ADODB (Microsoft ActiveX Data Objects 2.x, a COM library) that the
' code uses; the values are ADO's own.
Namespace Global.ADODB

    Public Enum CursorTypeEnum
        adOpenKeyset = 1
        adOpenStatic = 3
    End Enum

    Public Enum LockTypeEnum
        adLockOptimistic = 3
    End Enum

    Public Enum ObjectStateEnum
        adStateClosed = 0
        adStateOpen = 1
    End Enum

    Public Enum SchemaEnum
        adSchemaTables = 20
    End Enum

End Namespace
