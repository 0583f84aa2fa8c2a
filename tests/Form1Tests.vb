Public Class Form1Tests

    ' Leaves only the given name/value pairs where the machine-control program writes them, then
    ' shows Form1 as the program does and lets its timer tick.
    Private Shared Function ShowWith(ByVal ParamArray pairs() As String) As Form1
        Try
            DeleteSetting("ShopBot", "UserData")
        Catch ex As ArgumentException
        End Try
        For i As Integer = 0 To pairs.Length - 2 Step 2
            SaveSetting("ShopBot", "UserData", pairs(i), pairs(i + 1))
        Next
        Dim form As New Form1()
        form.Show()
        Dim stopAt As Date = Now.AddMilliseconds(300)
        Do While Now < stopAt
            Application.DoEvents()
        Loop
        Return form
    End Function

    Private Shared Function TextOf(ByVal form As Form, ByVal name As String) As String
        Return form.Controls.Find(name, True)(0).Text
    End Function

    <Fact>
    Public Sub Status_ShowsEachFlagSetOrNot()
        Using form = ShowWith("Status", "42")
            Assert.Equal("File is Not running", TextOf(form, "lblFileRunning"))
            Assert.Equal("ShopBot is in Preview", TextOf(form, "lblPreviewMove"))
            Assert.Equal("KeyBoard Closed", TextOf(form, "lblKeyBoard"))
            Assert.Equal("Paused In File", TextOf(form, "lblPauseInFile"))
            Assert.Equal("Not stopped in File", TextOf(form, "lblStopInFile"))
            Assert.Equal("Stack is Running", TextOf(form, "lblStackRunning"))
        End Using
    End Sub

    <Fact>
    Public Sub InputSwitches_LowBitsShowAsSwitches5To8AndHighBitsAs1To4()
        Using form = ShowWith("InputSwitches", "17")
            Dim expected() As String = {"5 (ON)", "6 (OFF)", "7 (OFF)", "8 (OFF)", "1 (ON)", "2 (OFF)", "3 (OFF)", "4 (OFF)"}
            For bit As Integer = 0 To 7
                Assert.Equal("Input Switch " & expected(bit), TextOf(form, "lblInput" & (bit + 1)))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub OutputSwitches_BitNShowsSwitchNPlus1()
        Using form = ShowWith("OutputSwitches", "5")
            Dim expected() As String = {"1 (ON)", "2 (OFF)", "3 (ON)", "4 (OFF)", "5 (OFF)", "6 (OFF)", "7 (OFF)", "8 (OFF)"}
            For bit As Integer = 0 To 7
                Assert.Equal("Output Switch " & expected(bit), TextOf(form, "lblOutput" & (bit + 1)))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Locations_ShowInXYAndZBoxes()
        Using form = ShowWith("Loc_1", "1.5", "Loc_2", "-2.25", "Loc_3", "0.75")
            Assert.Equal("1.5", TextOf(form, "txtLocX"))
            Assert.Equal("-2.25", TextOf(form, "txtLocY"))
            Assert.Equal("0.75", TextOf(form, "txtLocZ"))
        End Using
    End Sub

    <Fact>
    Public Sub SendCommand_WritesLettersCommaParameter()
        Using form = ShowWith()
            form.Controls.Find("txtTwoLetter", True)(0).Text = "MX"
            form.Controls.Find("txtParameter", True)(0).Text = "2.5"
            CType(form.Controls.Find("cmdSendCommand", True)(0), Button).PerformClick()
            Assert.Equal("MX,2.5", GetSetting("ShopBot", "UserData", "uCommand"))

            form.Controls.Find("txtTwoLetter", True)(0).Text = ""
            form.Controls.Find("txtParameter", True)(0).Text = ""
            CType(form.Controls.Find("cmdSendCommand", True)(0), Button).PerformClick()
            Assert.Equal(",", GetSetting("ShopBot", "UserData", "uCommand"))
        End Using
    End Sub

    <Fact>
    Public Sub MissingValues_ShowTheDefaults()
        Using form = ShowWith()
            Assert.Equal("File is running", TextOf(form, "lblFileRunning"))
            Assert.Equal("Stack is Not Running", TextOf(form, "lblStackRunning"))
            Assert.Equal("Input Switch 5 (ON)", TextOf(form, "lblInput1"))
            Assert.Equal("Input Switch 1 (OFF)", TextOf(form, "lblInput5"))
            Assert.Equal("Output Switch 1 (ON)", TextOf(form, "lblOutput1"))
            Assert.Equal("Output Switch 2 (OFF)", TextOf(form, "lblOutput2"))
            Assert.Equal("0", TextOf(form, "txtLocX"))
            Assert.Equal("0", TextOf(form, "txtLocY"))
            Assert.Equal("0", TextOf(form, "txtLocZ"))
        End Using
    End Sub

End Class
