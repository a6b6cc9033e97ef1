' Stand-in for the USB I/O device with six coils (channels 0 to 5) and its Windows driver DLL,
' which can't be had here. It keeps each device's coil word in memory. Which device IDs are
' plugged in comes from the environment variable TELTAVEX_DEVICES (IDs separated by commas;
' unset means "0").
Public Module TeltavexUsbIo

    Private ReadOnly coils As New Dictionary(Of Integer, Integer)
    Private ReadOnly opened As New HashSet(Of Integer)

    Public Function teltavexUsbIoOpen(ByVal id As Integer) As Boolean
        Dim plugged As Integer
        For Each item As String In If(Environment.GetEnvironmentVariable("TELTAVEX_DEVICES"), "0").Split(","c)
            If Integer.TryParse(item.Trim(), plugged) AndAlso plugged = id Then
                opened.Add(id)
                Return True
            End If
        Next
        Return False
    End Function

    Public Function teltavexUsbIoClose(ByVal id As Integer) As Boolean
        Return opened.Remove(id)
    End Function

    Public Function teltavexUsbIoBit(ByVal id As Integer, ByVal ch As Integer, ByVal onoff As Boolean) As Boolean
        If Not opened.Contains(id) OrElse ch < 0 OrElse ch > 5 Then Return False
        Dim word As Integer
        coils.TryGetValue(id, word)
        If onoff Then
            coils(id) = word Or (1 << ch)
        Else
            coils(id) = word And Not (1 << ch)
        End If
        Return True
    End Function

    Public Function teltavexUsbIoReadback(ByVal id As Integer, ByRef data As Integer) As Boolean
        If Not opened.Contains(id) Then Return False
        coils.TryGetValue(id, data)
        Return True
    End Function

End Module
