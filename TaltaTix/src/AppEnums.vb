''' <summary>
''' Groups the enums for calculation methods, edit operations, device connection types, device log
''' actions and picture filters. Their integer values follow declaration order, starting at zero.
''' </summary>
Class AppEnums
    Public Enum xCalcMethod
        H24
        Smart
        Mac
        Pln
    End Enum

    Public Enum EditOperationEnum
        None
        Add
        Edit
        Save
        Cancel
        Del
    End Enum

    ''' <summary>
    ''' MakeMacConnectionType stores these members as integers, so reordering them changes the
    ''' lookup keys.
    ''' </summary>
    Public Enum xMacType
        Ip
        RS232
        RS485
        USB
        MODEM
    End Enum
    Public Enum xMacLog
        DownChks
        DelChks
        DownPics
        DelPics
        SyncTime
    End Enum

    Public Enum DevicePictures
        All
        Verified
        NotVerified
    End Enum

End Class
