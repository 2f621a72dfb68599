' Stand-in for the dongle component that the Fabricam application installs, and for the dongle
' itself: the plugged dongle's serial number is the environment variable DONGLE_SERNR; where it is
' unset, no dongle is plugged and reading it throws.
<ProgId("Fabricam.Dongle")>
Public Class Dongle
    Public ReadOnly Property SerNr As String
        Get
            Dim value = Environment.GetEnvironmentVariable("DONGLE_SERNR")
            If value Is Nothing Then Throw New InvalidOperationException("No dongle is plugged.")
            Return value
        End Get
    End Property
End Class
