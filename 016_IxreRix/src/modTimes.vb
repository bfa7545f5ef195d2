''' <summary>
''' The text of a time of day as the issues module keeps it (TxTime), in the form of the time
''' combos' items.
''' </summary>
Module modTimes

    Public Function timeFormat(ByVal dTime As Date) As String
        Return Format(dTime, "h:mm tt")
    End Function

End Module
