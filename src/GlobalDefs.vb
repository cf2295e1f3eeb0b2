Module GlobalDefs
    ' Channel numbers index the 0-based channel arrays: Channel_1 is index 0.
    Public Enum ChannelType
        Channel_1 = 0
        Channel_2
        Channel_3
        Channel_4
        Channel_5
        Channel_6
        Channel_7
        Channel_8
        Channel_9
        Channel_10
        Channel_11
        Channel_12
        Channel_13
        Channel_14
        Channel_15
        Channel_16
    End Enum
End Module
