''' <summary>
''' A polling form that mirrors machine state stored as per-user VB application settings under the
''' UserData section, and writes operator commands back there. On each timer tick it rereads the
''' status, input and output bytes and shows each bit as an ON/OFF or state label. It also copies
''' three location values into text boxes. The form talks to the other side only through these
''' shared setting keys, so it sees changes only as often as the timer fires.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' The four reads are independent, so their order only affects which labels update first within
    ''' a tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        GetStatus()
        GetInputS()
        GetOutputS()
        GetLocations()
    End Sub
    ''' <summary>
    ''' Bit n of the byte (from &amp;H1 upward) drives label n, so the value 19 (&amp;H13) sets bits
    ''' &amp;H1, &amp;H2 and &amp;H10 and shows outputs 1, 2 and 5 as ON and the rest as OFF.
    ''' </summary>
    Private Sub GetOutputS()
        Dim lValue As Byte
        ' A missing key defaults to 1, which shows output 1 as ON. CByte throws if the stored text
        ' is not numeric or falls outside 0 to 255.
        lValue = CByte(GetSetting("ShopBot", "UserData", "OutputSwitches", 1))
        If (lValue And &H1) = &H1 Then
            lblOutput1.Text = "Output Switch 1 (ON)"
        Else
            lblOutput1.Text = "Output Switch 1 (OFF)"
        End If
        If (lValue And &H2) = &H2 Then
            lblOutput2.Text = "Output Switch 2 (ON)"
        Else
            lblOutput2.Text = "Output Switch 2 (OFF)"
        End If
        If (lValue And &H4) = &H4 Then
            lblOutput3.Text = "Output Switch 3 (ON)"
        Else
            lblOutput3.Text = "Output Switch 3 (OFF)"
        End If
        If (lValue And &H8) = &H8 Then
            lblOutput4.Text = "Output Switch 4 (ON)"
        Else
            lblOutput4.Text = "Output Switch 4 (OFF)"
        End If
        If (lValue And &H10) = &H10 Then
            lblOutput5.Text = "Output Switch 5 (ON)"
        Else
            lblOutput5.Text = "Output Switch 5 (OFF)"
        End If
        If (lValue And &H20) = &H20 Then
            lblOutput6.Text = "Output Switch 6 (ON)"
        Else
            lblOutput6.Text = "Output Switch 6 (OFF)"
        End If
        If (lValue And &H40) = &H40 Then
            lblOutput7.Text = "Output Switch 7 (ON)"
        Else
            lblOutput7.Text = "Output Switch 7 (OFF)"
        End If
        If (lValue And &H80) = &H80 Then
            lblOutput8.Text = "Output Switch 8 (ON)"
        Else
            lblOutput8.Text = "Output Switch 8 (OFF)"
        End If

    End Sub
    ''' <summary>
    ''' The four low bits map to switches 5 to 8 and the four high bits to switches 1 to 4. For
    ''' example, 19 (&amp;H13) shows switches 5, 6 and 1 as ON.
    ''' </summary>
    Private Sub GetInputS()
        Dim lValue As Byte
        ' With no stored value, the default of 1 shows switch 5 as ON.
        lValue = CByte(GetSetting("ShopBot", "UserData", "InputSwitches", 1))
        If (lValue And &H1) = &H1 Then
            lblInput1.Text = "Input Switch 5 (ON)"
        Else
            lblInput1.Text = "Input Switch 5 (OFF)"
        End If
        If (lValue And &H2) = &H2 Then
            lblInput2.Text = "Input Switch 6 (ON)"
        Else
            lblInput2.Text = "Input Switch 6 (OFF)"
        End If
        If (lValue And &H4) = &H4 Then
            lblInput3.Text = "Input Switch 7 (ON)"
        Else
            lblInput3.Text = "Input Switch 7 (OFF)"
        End If
        If (lValue And &H8) = &H8 Then
            lblInput4.Text = "Input Switch 8 (ON)"
        Else
            lblInput4.Text = "Input Switch 8 (OFF)"
        End If
        If (lValue And &H10) = &H10 Then
            lblInput5.Text = "Input Switch 1 (ON)"
        Else
            lblInput5.Text = "Input Switch 1 (OFF)"
        End If
        If (lValue And &H20) = &H20 Then
            lblInput6.Text = "Input Switch 2 (ON)"
        Else
            lblInput6.Text = "Input Switch 2 (OFF)"
        End If
        If (lValue And &H40) = &H40 Then
            lblInput7.Text = "Input Switch 3 (ON)"
        Else
            lblInput7.Text = "Input Switch 3 (OFF)"
        End If
        If (lValue And &H80) = &H80 Then
            lblInput8.Text = "Input Switch 4 (ON)"
        Else
            lblInput8.Text = "Input Switch 4 (OFF)"
        End If

    End Sub
    ''' <summary>
    ''' Only bits &amp;H1 to &amp;H20 are decoded, each into its own two-state label. The default of
    ''' 1 reads as a running file with every other flag clear.
    ''' </summary>
    Private Sub GetStatus()
        Dim lValue As Byte

        lValue = CByte(GetSetting("ShopBot", "UserData", "Status", 1))

        If (lValue And &H1) = &H1 Then
            lblFileRunning.Text = "File is running"
        Else
            lblFileRunning.Text = "File is Not running"
        End If

        If (lValue And &H2) = &H2 Then
            lblPreviewMove.Text = "ShopBot is in Preview"
        Else
            lblPreviewMove.Text = "ShopBot is in Move Cut"
        End If

        If (lValue And &H4) = &H4 Then
            lblKeyBoard.Text = "KeyBoard Opened"
        Else
            lblKeyBoard.Text = "KeyBoard Closed"
        End If

        If (lValue And &H8) = &H8 Then
            lblPauseInFile.Text = "Paused In File"
        Else
            lblPauseInFile.Text = "Not Paused"
        End If

        If (lValue And &H10) = &H10 Then
            lblStopInFile.Text = "Stop In File"
        Else
            lblStopInFile.Text = "Not stopped in File"
        End If
        If (lValue And &H20) = &H20 Then
            lblStackRunning.Text = "Stack is Running"
        Else
            lblStackRunning.Text = "Stack is Not Running"
        End If

    End Sub

    ''' <summary>
    ''' The location strings are shown as stored, with no numeric parsing, and a missing key shows
    ''' 0.
    ''' </summary>
    Private Sub GetLocations()
        txtLocX.Text = GetSetting("ShopBot", "UserData", "Loc_1", 0)

        txtLocY.Text = GetSetting("ShopBot", "UserData", "Loc_2", 0)

        txtLocZ.Text = GetSetting("ShopBot", "UserData", "Loc_3", 0)

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' The command is stored as the two-letter code, a comma, then the parameter text. The
    ''' parameter is not escaped, so any commas it contains end up in the same string.
    ''' </summary>
    Private Sub cmdSendCommand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSendCommand.Click
        SaveSetting("ShopBot", "UserData", "uCommand", Me.txtTwoLetter.Text & "," & txtParameter.Text)
    End Sub
End Class
