Public Module Dongle
    ' Reads the serial number of the plugged dongle through the dongle component that the
    ' Fabricam application installs; without that component CreateObject raises error 429.
    Public Function Read_Dongle_SerNr() As String
        Return CStr(CreateObject("Fabricam.Dongle").SerNr)
    End Function
End Module
