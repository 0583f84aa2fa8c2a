''' <summary>
''' Exercises Form1 through the Visual Basic settings section "ShopBot/UserData", where the
''' machine-control program leaves its state. Each test clears that section, stores only the values
''' it needs, shows the form and pumps messages so the form's timer can read them. It then finds
''' controls by name anywhere in the form and compares their text. The send test works the other
''' way: it fills the command boxes, clicks the button and reads back the uCommand value that Form1
''' stored.
''' </summary>
Public Class Form1Tests

    ' Leaves only the given name/value pairs where the machine-control program writes them, then
    ' shows Form1 as the program does and lets its timer tick.
    Private Shared Function ShowWith(ByVal ParamArray pairs() As String) As Form1
        ' Clearing first keeps values from an earlier test from leaking in. DeleteSetting raises
        ' ArgumentException when the section does not exist yet, so that case is swallowed.
        Try
            DeleteSetting("ShopBot", "UserData")
        Catch ex As ArgumentException
        End Try
        ' Arguments are read as name, value pairs. With no pairs the loop runs zero times, and a
        ' trailing name without a value is skipped.
        For i As Integer = 0 To pairs.Length - 2 Step 2
            SaveSetting("ShopBot", "UserData", pairs(i), pairs(i + 1))
        Next
        Dim form As New Form1()
        form.Show()
        ' No message loop runs under the test, so DoEvents is pumped for about 300 ms to let timer
        ' ticks reach Form1 before the labels are read.
        Dim stopAt As Date = Now.AddMilliseconds(300)
        Do While Now < stopAt
            Application.DoEvents()
        Loop
        Return form
    End Function

    Private Shared Function TextOf(ByVal form As Form, ByVal name As String) As String
        ' Searching all children finds controls inside containers. Indexing the first match throws
        ' if no control has that name.
        Return form.Controls.Find(name, True)(0).Text
    End Function

    ' Checks the eight labels prefix1 to prefix8 against the texts that the code gives them.
    Private Shared Sub AssertSwitches(ByVal form As Form, ByVal prefix As String, ByVal ParamArray expected() As String)
        ' Label prefix1 is compared with expected(0), and so on, so exactly eight texts must be
        ' passed.
        For i As Integer = 0 To 7
            Assert.Equal(expected(i), TextOf(form, prefix & (i + 1)))
        Next
    End Sub

    ' Types the two letters and the parameter into their boxes and clicks the button.
    Private Shared Sub Send(ByVal form As Form, ByVal letters As String, ByVal parameter As String)
        form.Controls.Find("txtTwoLetter", True)(0).Text = letters
        form.Controls.Find("txtParameter", True)(0).Text = parameter
        CType(form.Controls.Find("cmdSendCommand", True)(0), Button).PerformClick()
    End Sub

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
        ' 17 is binary 10001, so bit 0 turns on the first label (switch 5) and bit 4 turns on the
        ' fifth label (switch 1).
        Using form = ShowWith("InputSwitches", "17")
            AssertSwitches(form, "lblInput", "Input Switch 5 (ON)", "Input Switch 6 (OFF)", "Input Switch 7 (OFF)", "Input Switch 8 (OFF)",
                           "Input Switch 1 (ON)", "Input Switch 2 (OFF)", "Input Switch 3 (OFF)", "Input Switch 4 (OFF)")
        End Using
    End Sub

    <Fact>
    Public Sub OutputSwitches_BitNShowsSwitchNPlus1()
        ' 5 is binary 101, so bits 0 and 2 show switches 1 and 3 as ON.
        Using form = ShowWith("OutputSwitches", "5")
            AssertSwitches(form, "lblOutput", "Output Switch 1 (ON)", "Output Switch 2 (OFF)", "Output Switch 3 (ON)", "Output Switch 4 (OFF)",
                           "Output Switch 5 (OFF)", "Output Switch 6 (OFF)", "Output Switch 7 (OFF)", "Output Switch 8 (OFF)")
        End Using
    End Sub

    <Fact>
    Public Sub Locations_ShowInXYAndZBoxes()
        Using form = ShowWith("Loc_1", "1.5", "Loc_2", "-2.25", "Loc_3", "0.75")
            Assert.Equal("1.5", TextOf(form, "txtLocX"))
            Assert.Equal("-2.25", TextOf(form, "txtLocY"))
            Assert.Equal("0.75", TextOf(form, "txtLocZ"))
            Assert.Equal("Y", TextOf(form, "Label4"))
        End Using
    End Sub

    <Fact>
    Public Sub SendCommand_WritesLettersCommaParameter()
        Using form = ShowWith()
            Send(form, "MX", "2.5")
            Assert.Equal("MX,2.5", GetSetting("ShopBot", "UserData", "uCommand"))
            ' Empty boxes still write the separating comma.
            Send(form, "", "")
            Assert.Equal(",", GetSetting("ShopBot", "UserData", "uCommand"))
        End Using
    End Sub

    <Fact>
    Public Sub MissingValues_ShowTheDefaults()
        ' With the section empty, the form shows these fallback texts, and each location box shows
        ' 0.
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
