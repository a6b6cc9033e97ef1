' Each test shows Form1 as the program does, so that Form1_Load opens device 0 through the
' stand-in and the form's own Timer1 shows the device's coil word. The tests run one after another.
Public Class Form1Tests

    Const DevId = 0

    ' Leaves device 0 closed with exactly the coils of word switched on, shows a Form1, runs test
    ' on it and closes it.
    Private Shared Sub WithForm(ByVal word As Integer, ByVal test As Action(Of Form1))
        Assert.True(teltavexUsbIoOpen(DevId))
        For ch As Integer = 0 To 5
            Assert.True(teltavexUsbIoBit(DevId, ch, (word >> ch And 1) = 1))
        Next
        teltavexUsbIoClose(DevId)
        Dim form As New Form1()
        form.Show()
        Try
            test(form)
        Finally
            form.Close()
        End Try
    End Sub

    ' Pumps the form's messages until its six status boxes read expected or two seconds run out,
    ' and returns what they read then.
    Private Shared Function StatusWhenShown(ByVal form As Form1, ByVal expected As String) As String
        Dim deadline As Date = Date.Now.AddSeconds(2)
        Dim shown As String
        Do
            Application.DoEvents()
            shown = String.Join(" ", form.CoilStatus_0.Text, form.CoilStatus_1.Text, form.CoilStatus_2.Text,
                                form.CoilStatus_3.Text, form.CoilStatus_4.Text, form.CoilStatus_5.Text)
        Loop Until shown = expected OrElse Date.Now > deadline
        Return shown
    End Function

    Private Shared Sub AssertStatus(ByVal form As Form1, ByVal expected As String)
        Assert.Equal(expected, StatusWhenShown(form, expected))
    End Sub

    <Fact>
    Public Sub LoadOpensDeviceAndCloseReleasesIt()
        WithForm(0, Sub(form) AssertStatus(form, "OFF OFF OFF OFF OFF OFF"))
        Dim data As Integer
        Assert.False(teltavexUsbIoReadback(DevId, data))
    End Sub

    <Fact>
    Public Sub SetSwitchesCoilOn()
        WithForm(0, Sub(form)
                        AssertStatus(form, "OFF OFF OFF OFF OFF OFF")
                        form.SetBtn_0.PerformClick()
                        AssertStatus(form, "ON OFF OFF OFF OFF OFF")
                    End Sub)
    End Sub

    <Fact>
    Public Sub ResetSwitchesCoilOff()
        WithForm(1, Sub(form)
                        AssertStatus(form, "ON OFF OFF OFF OFF OFF")
                        form.ResetBtn_0.PerformClick()
                        AssertStatus(form, "OFF OFF OFF OFF OFF OFF")
                    End Sub)
    End Sub

    <Fact>
    Public Sub StatusShowsBitNInChannelN()
        WithForm(5, Sub(form) AssertStatus(form, "ON OFF ON OFF OFF OFF"))
    End Sub

    <Fact>
    Public Sub FailedReadbackKeepsEveryStatus()
        WithForm(1, Sub(form)
                        AssertStatus(form, "ON OFF OFF OFF OFF OFF")
                        teltavexUsbIoClose(DevId)
                        ' A failed readback taken as word 0 would show all OFF within the two seconds.
                        Assert.Equal("ON OFF OFF OFF OFF OFF", StatusWhenShown(form, "OFF OFF OFF OFF OFF OFF"))
                    End Sub)
    End Sub

End Class
