' A Windows Forms window that opens the USB I/O device with ID DevId when it loads and closes it
' when the window closes. Six Set and six Reset buttons switch coil channels 0 to 5 on or off, and
' a timer reads the device state back to show each channel as ON or OFF. All device calls use the
' same DevId constant.
Imports System
Imports System.Windows.Forms

Partial Public Class Form1

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    'コイル操作をするデバイスのID
    Const DevId = 0

    ''' <summary>
    ''' The window can only work if the device opens, so a failed open shows a message and closes
    ''' the window at once.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'デバイスIDがDevIdのデバイスをオープンする
        If Not teltavexUsbIoOpen(DevId) Then
            MsgBox("デバイスがオープンできません")
            Me.Close()
        Else
            ' The timer is started only after a successful open, so polling never runs against a
            ' device that failed to open.
            Timer1.Enabled = True
        End If

    End Sub

    Private Sub Form1_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        teltavexUsbIoClose(DevId)
    End Sub

    ''' <summary>
    ''' Shared by the six Reset handlers: writes False to channel ch. A failed write only shows a
    ''' message, and the label is corrected on the next timer tick from the readback.
    ''' </summary>
    Private Sub ResetBtn_Click(ByVal ch As Integer)
        If Not teltavexUsbIoBit(DevId, ch, False) Then
            MsgBox("失敗しました")
        End If

    End Sub
    Private Sub ResetBtn_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetBtn_0.Click
        ResetBtn_Click(0)
    End Sub

    Private Sub ResetBtn_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetBtn_1.Click
        ResetBtn_Click(1)
    End Sub

    Private Sub ResetBtn_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetBtn_2.Click
        ResetBtn_Click(2)
    End Sub

    Private Sub ResetBtn_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetBtn_3.Click
        ResetBtn_Click(3)
    End Sub

    Private Sub ResetBtn_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetBtn_4.Click
        ResetBtn_Click(4)
    End Sub

    Private Sub ResetBtn_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetBtn_5.Click
        ResetBtn_Click(5)
    End Sub

    ''' <summary>
    ''' Shared by the six Set handlers: writes True to channel ch, and a failure is reported the
    ''' same way as a reset.
    ''' </summary>
    Private Sub SetBtn_Click(ByVal ch As Integer)
        If Not teltavexUsbIoBit(DevId, ch, True) Then
            MsgBox("失敗しました")
        End If
    End Sub

    Private Sub SetBtn_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetBtn_0.Click
        SetBtn_Click(0)
    End Sub

    Private Sub SetBtn_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetBtn_1.Click
        SetBtn_Click(1)
    End Sub

    Private Sub SetBtn_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetBtn_2.Click
        SetBtn_Click(2)
    End Sub

    Private Sub SetBtn_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetBtn_3.Click
        SetBtn_Click(3)
    End Sub

    Private Sub SetBtn_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetBtn_4.Click
        SetBtn_Click(4)
    End Sub

    Private Sub SetBtn_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetBtn_5.Click
        SetBtn_Click(5)
    End Sub

    ''' <summary>
    ''' Reads the device state into data as a bit mask, where bit n is channel n. For example, data
    ''' = &amp;H5 (binary 101) shows channels 0 and 2 as ON and the rest as OFF. If the readback
    ''' fails, every label keeps its previous text, and bits above 5 are ignored.
    ''' </summary>
    Private Sub OnOffCheck()
        Dim data As Integer
        If teltavexUsbIoReadback(DevId, data) Then
            ' A nonzero And result is treated as True, so any set bit shows ON.
            If (data And (&H1 << 0)) Then
                CoilStatus_0.Text = "ON"
            Else
                CoilStatus_0.Text = "OFF"
            End If
            If (data And (&H1 << 1)) Then
                CoilStatus_1.Text = "ON"
            Else
                CoilStatus_1.Text = "OFF"
            End If
            If (data And (&H1 << 2)) Then
                CoilStatus_2.Text = "ON"
            Else
                CoilStatus_2.Text = "OFF"
            End If
            If (data And (&H1 << 3)) Then
                CoilStatus_3.Text = "ON"
            Else
                CoilStatus_3.Text = "OFF"
            End If
            If (data And (&H1 << 4)) Then
                CoilStatus_4.Text = "ON"
            Else
                CoilStatus_4.Text = "OFF"
            End If
            If (data And (&H1 << 5)) Then
                CoilStatus_5.Text = "ON"
            Else
                CoilStatus_5.Text = "OFF"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Each tick refreshes all six labels, so they also pick up changes to the coils that did not
    ''' come from this window's buttons.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        OnOffCheck()
    End Sub
End Class
