<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.groupStatus = New System.Windows.Forms.GroupBox
        Me.lblStopInFile = New System.Windows.Forms.Label
        Me.lblPauseInFile = New System.Windows.Forms.Label
        Me.lblKeyBoard = New System.Windows.Forms.Label
        Me.lblPreviewMove = New System.Windows.Forms.Label
        Me.lblFileRunning = New System.Windows.Forms.Label
        Me.GroupInputS = New System.Windows.Forms.GroupBox
        Me.lblInput8 = New System.Windows.Forms.Label
        Me.lblInput7 = New System.Windows.Forms.Label
        Me.lblInput6 = New System.Windows.Forms.Label
        Me.lblInput5 = New System.Windows.Forms.Label
        Me.lblInput4 = New System.Windows.Forms.Label
        Me.lblInput3 = New System.Windows.Forms.Label
        Me.lblInput2 = New System.Windows.Forms.Label
        Me.lblInput1 = New System.Windows.Forms.Label
        Me.GroupOutputS = New System.Windows.Forms.GroupBox
        Me.lblOutput8 = New System.Windows.Forms.Label
        Me.lblOutput7 = New System.Windows.Forms.Label
        Me.lblOutput6 = New System.Windows.Forms.Label
        Me.lblOutput5 = New System.Windows.Forms.Label
        Me.lblOutput4 = New System.Windows.Forms.Label
        Me.lblOutput3 = New System.Windows.Forms.Label
        Me.lblOutput2 = New System.Windows.Forms.Label
        Me.lblOutput1 = New System.Windows.Forms.Label
        Me.txtTwoLetter = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtParameter = New System.Windows.Forms.TextBox
        Me.cmdSendCommand = New System.Windows.Forms.Button
        Me.lblStackRunning = New System.Windows.Forms.Label
        Me.txtLocX = New System.Windows.Forms.TextBox
        Me.txtLocY = New System.Windows.Forms.TextBox
        Me.txtLocZ = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.groupStatus.SuspendLayout()
        Me.GroupInputS.SuspendLayout()
        Me.GroupOutputS.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 50
        '
        'groupStatus
        '
        Me.groupStatus.Controls.Add(Me.lblStackRunning)
        Me.groupStatus.Controls.Add(Me.lblStopInFile)
        Me.groupStatus.Controls.Add(Me.lblPauseInFile)
        Me.groupStatus.Controls.Add(Me.lblKeyBoard)
        Me.groupStatus.Controls.Add(Me.lblPreviewMove)
        Me.groupStatus.Controls.Add(Me.lblFileRunning)
        Me.groupStatus.Location = New System.Drawing.Point(7, 11)
        Me.groupStatus.Name = "groupStatus"
        Me.groupStatus.Size = New System.Drawing.Size(159, 159)
        Me.groupStatus.TabIndex = 1
        Me.groupStatus.TabStop = False
        Me.groupStatus.Text = "Status"
        '
        'lblStopInFile
        '
        Me.lblStopInFile.AutoSize = True
        Me.lblStopInFile.Location = New System.Drawing.Point(16, 90)
        Me.lblStopInFile.Name = "lblStopInFile"
        Me.lblStopInFile.Size = New System.Drawing.Size(60, 13)
        Me.lblStopInFile.TabIndex = 5
        Me.lblStopInFile.Text = "Stop In File"
        '
        'lblPauseInFile
        '
        Me.lblPauseInFile.AutoSize = True
        Me.lblPauseInFile.Location = New System.Drawing.Point(16, 74)
        Me.lblPauseInFile.Name = "lblPauseInFile"
        Me.lblPauseInFile.Size = New System.Drawing.Size(68, 13)
        Me.lblPauseInFile.TabIndex = 4
        Me.lblPauseInFile.Text = "Pause In File"
        '
        'lblKeyBoard
        '
        Me.lblKeyBoard.AutoSize = True
        Me.lblKeyBoard.Location = New System.Drawing.Point(16, 58)
        Me.lblKeyBoard.Name = "lblKeyBoard"
        Me.lblKeyBoard.Size = New System.Drawing.Size(53, 13)
        Me.lblKeyBoard.TabIndex = 3
        Me.lblKeyBoard.Text = "KeyBoard"
        '
        'lblPreviewMove
        '
        Me.lblPreviewMove.AutoSize = True
        Me.lblPreviewMove.Location = New System.Drawing.Point(16, 42)
        Me.lblPreviewMove.Name = "lblPreviewMove"
        Me.lblPreviewMove.Size = New System.Drawing.Size(109, 13)
        Me.lblPreviewMove.TabIndex = 2
        Me.lblPreviewMove.Text = "Preview/Move mode "
        '
        'lblFileRunning
        '
        Me.lblFileRunning.AutoSize = True
        Me.lblFileRunning.Location = New System.Drawing.Point(16, 26)
        Me.lblFileRunning.Name = "lblFileRunning"
        Me.lblFileRunning.Size = New System.Drawing.Size(80, 13)
        Me.lblFileRunning.TabIndex = 1
        Me.lblFileRunning.Text = "File Is Running "
        '
        'GroupInputS
        '
        Me.GroupInputS.Controls.Add(Me.lblInput8)
        Me.GroupInputS.Controls.Add(Me.lblInput7)
        Me.GroupInputS.Controls.Add(Me.lblInput6)
        Me.GroupInputS.Controls.Add(Me.lblInput5)
        Me.GroupInputS.Controls.Add(Me.lblInput4)
        Me.GroupInputS.Controls.Add(Me.lblInput3)
        Me.GroupInputS.Controls.Add(Me.lblInput2)
        Me.GroupInputS.Controls.Add(Me.lblInput1)
        Me.GroupInputS.Location = New System.Drawing.Point(177, 11)
        Me.GroupInputS.Name = "GroupInputS"
        Me.GroupInputS.Size = New System.Drawing.Size(136, 159)
        Me.GroupInputS.TabIndex = 3
        Me.GroupInputS.TabStop = False
        Me.GroupInputS.Text = "Input Switches"
        '
        'lblInput8
        '
        Me.lblInput8.AutoSize = True
        Me.lblInput8.Location = New System.Drawing.Point(13, 72)
        Me.lblInput8.Name = "lblInput8"
        Me.lblInput8.Size = New System.Drawing.Size(75, 13)
        Me.lblInput8.TabIndex = 7
        Me.lblInput8.Text = "Input Switch 8"
        '
        'lblInput7
        '
        Me.lblInput7.AutoSize = True
        Me.lblInput7.Location = New System.Drawing.Point(13, 58)
        Me.lblInput7.Name = "lblInput7"
        Me.lblInput7.Size = New System.Drawing.Size(75, 13)
        Me.lblInput7.TabIndex = 6
        Me.lblInput7.Text = "Input Switch 7"
        '
        'lblInput6
        '
        Me.lblInput6.AutoSize = True
        Me.lblInput6.Location = New System.Drawing.Point(13, 43)
        Me.lblInput6.Name = "lblInput6"
        Me.lblInput6.Size = New System.Drawing.Size(75, 13)
        Me.lblInput6.TabIndex = 5
        Me.lblInput6.Text = "Input Switch 6"
        '
        'lblInput5
        '
        Me.lblInput5.AutoSize = True
        Me.lblInput5.Location = New System.Drawing.Point(13, 28)
        Me.lblInput5.Name = "lblInput5"
        Me.lblInput5.Size = New System.Drawing.Size(75, 13)
        Me.lblInput5.TabIndex = 4
        Me.lblInput5.Text = "Input Switch 5"
        '
        'lblInput4
        '
        Me.lblInput4.AutoSize = True
        Me.lblInput4.Location = New System.Drawing.Point(13, 137)
        Me.lblInput4.Name = "lblInput4"
        Me.lblInput4.Size = New System.Drawing.Size(75, 13)
        Me.lblInput4.TabIndex = 3
        Me.lblInput4.Text = "Input Switch 4"
        '
        'lblInput3
        '
        Me.lblInput3.AutoSize = True
        Me.lblInput3.Location = New System.Drawing.Point(13, 121)
        Me.lblInput3.Name = "lblInput3"
        Me.lblInput3.Size = New System.Drawing.Size(75, 13)
        Me.lblInput3.TabIndex = 2
        Me.lblInput3.Text = "Input Switch 3"
        '
        'lblInput2
        '
        Me.lblInput2.AutoSize = True
        Me.lblInput2.Location = New System.Drawing.Point(13, 105)
        Me.lblInput2.Name = "lblInput2"
        Me.lblInput2.Size = New System.Drawing.Size(75, 13)
        Me.lblInput2.TabIndex = 1
        Me.lblInput2.Text = "Input Switch 2"
        '
        'lblInput1
        '
        Me.lblInput1.AutoSize = True
        Me.lblInput1.Location = New System.Drawing.Point(13, 89)
        Me.lblInput1.Name = "lblInput1"
        Me.lblInput1.Size = New System.Drawing.Size(75, 13)
        Me.lblInput1.TabIndex = 0
        Me.lblInput1.Text = "Input Switch 1"
        '
        'GroupOutputS
        '
        Me.GroupOutputS.Controls.Add(Me.lblOutput8)
        Me.GroupOutputS.Controls.Add(Me.lblOutput7)
        Me.GroupOutputS.Controls.Add(Me.lblOutput6)
        Me.GroupOutputS.Controls.Add(Me.lblOutput5)
        Me.GroupOutputS.Controls.Add(Me.lblOutput4)
        Me.GroupOutputS.Controls.Add(Me.lblOutput3)
        Me.GroupOutputS.Controls.Add(Me.lblOutput2)
        Me.GroupOutputS.Controls.Add(Me.lblOutput1)
        Me.GroupOutputS.Location = New System.Drawing.Point(319, 12)
        Me.GroupOutputS.Name = "GroupOutputS"
        Me.GroupOutputS.Size = New System.Drawing.Size(136, 158)
        Me.GroupOutputS.TabIndex = 4
        Me.GroupOutputS.TabStop = False
        Me.GroupOutputS.Text = "Output Switches"
        '
        'lblOutput8
        '
        Me.lblOutput8.AutoSize = True
        Me.lblOutput8.Location = New System.Drawing.Point(13, 134)
        Me.lblOutput8.Name = "lblOutput8"
        Me.lblOutput8.Size = New System.Drawing.Size(83, 13)
        Me.lblOutput8.TabIndex = 7
        Me.lblOutput8.Text = "Output Switch 8"
        '
        'lblOutput7
        '
        Me.lblOutput7.AutoSize = True
        Me.lblOutput7.Location = New System.Drawing.Point(13, 120)
        Me.lblOutput7.Name = "lblOutput7"
        Me.lblOutput7.Size = New System.Drawing.Size(83, 13)
        Me.lblOutput7.TabIndex = 6
        Me.lblOutput7.Text = "Output Switch 7"
        '
        'lblOutput6
        '
        Me.lblOutput6.AutoSize = True
        Me.lblOutput6.Location = New System.Drawing.Point(13, 105)
        Me.lblOutput6.Name = "lblOutput6"
        Me.lblOutput6.Size = New System.Drawing.Size(83, 13)
        Me.lblOutput6.TabIndex = 5
        Me.lblOutput6.Text = "Output Switch 6"
        '
        'lblOutput5
        '
        Me.lblOutput5.AutoSize = True
        Me.lblOutput5.Location = New System.Drawing.Point(13, 90)
        Me.lblOutput5.Name = "lblOutput5"
        Me.lblOutput5.Size = New System.Drawing.Size(83, 13)
        Me.lblOutput5.TabIndex = 4
        Me.lblOutput5.Text = "Output Switch 5"
        '
        'lblOutput4
        '
        Me.lblOutput4.AutoSize = True
        Me.lblOutput4.Location = New System.Drawing.Point(13, 74)
        Me.lblOutput4.Name = "lblOutput4"
        Me.lblOutput4.Size = New System.Drawing.Size(83, 13)
        Me.lblOutput4.TabIndex = 3
        Me.lblOutput4.Text = "Output Switch 4"
        '
        'lblOutput3
        '
        Me.lblOutput3.AutoSize = True
        Me.lblOutput3.Location = New System.Drawing.Point(13, 58)
        Me.lblOutput3.Name = "lblOutput3"
        Me.lblOutput3.Size = New System.Drawing.Size(83, 13)
        Me.lblOutput3.TabIndex = 2
        Me.lblOutput3.Text = "Output Switch 3"
        '
        'lblOutput2
        '
        Me.lblOutput2.AutoSize = True
        Me.lblOutput2.Location = New System.Drawing.Point(13, 42)
        Me.lblOutput2.Name = "lblOutput2"
        Me.lblOutput2.Size = New System.Drawing.Size(83, 13)
        Me.lblOutput2.TabIndex = 1
        Me.lblOutput2.Text = "Output Switch 2"
        '
        'lblOutput1
        '
        Me.lblOutput1.AutoSize = True
        Me.lblOutput1.Location = New System.Drawing.Point(13, 26)
        Me.lblOutput1.Name = "lblOutput1"
        Me.lblOutput1.Size = New System.Drawing.Size(83, 13)
        Me.lblOutput1.TabIndex = 0
        Me.lblOutput1.Text = "Output Switch 1"
        '
        'txtTwoLetter
        '
        Me.txtTwoLetter.Location = New System.Drawing.Point(118, 299)
        Me.txtTwoLetter.Name = "txtTwoLetter"
        Me.txtTwoLetter.Size = New System.Drawing.Size(48, 20)
        Me.txtTwoLetter.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 302)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(108, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Two Letter Command"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(167, 302)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "ShopBot parameter"
        '
        'txtParameter
        '
        Me.txtParameter.Location = New System.Drawing.Point(276, 298)
        Me.txtParameter.Name = "txtParameter"
        Me.txtParameter.Size = New System.Drawing.Size(178, 20)
        Me.txtParameter.TabIndex = 8
        '
        'cmdSendCommand
        '
        Me.cmdSendCommand.Location = New System.Drawing.Point(26, 258)
        Me.cmdSendCommand.Name = "cmdSendCommand"
        Me.cmdSendCommand.Size = New System.Drawing.Size(413, 34)
        Me.cmdSendCommand.TabIndex = 9
        Me.cmdSendCommand.Text = "Send Command Below"
        Me.cmdSendCommand.UseVisualStyleBackColor = True
        '
        'lblStackRunning
        '
        Me.lblStackRunning.AutoSize = True
        Me.lblStackRunning.Location = New System.Drawing.Point(16, 106)
        Me.lblStackRunning.Name = "lblStackRunning"
        Me.lblStackRunning.Size = New System.Drawing.Size(89, 13)
        Me.lblStackRunning.TabIndex = 6
        Me.lblStackRunning.Text = "Stack Is Running"
        '
        'txtLocX
        '
        Me.txtLocX.Location = New System.Drawing.Point(301, 180)
        Me.txtLocX.Name = "txtLocX"
        Me.txtLocX.Size = New System.Drawing.Size(137, 20)
        Me.txtLocX.TabIndex = 10
        '
        'txtLocY
        '
        Me.txtLocY.Location = New System.Drawing.Point(302, 206)
        Me.txtLocY.Name = "txtLocY"
        Me.txtLocY.Size = New System.Drawing.Size(135, 20)
        Me.txtLocY.TabIndex = 11
        '
        'txtLocZ
        '
        Me.txtLocZ.Location = New System.Drawing.Point(303, 232)
        Me.txtLocZ.Name = "txtLocZ"
        Me.txtLocZ.Size = New System.Drawing.Size(134, 20)
        Me.txtLocZ.TabIndex = 12
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(276, 186)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(14, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "X"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(276, 209)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(14, 13)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Y"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(276, 232)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(14, 13)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Z"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(467, 330)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtLocZ)
        Me.Controls.Add(Me.txtLocY)
        Me.Controls.Add(Me.txtLocX)
        Me.Controls.Add(Me.cmdSendCommand)
        Me.Controls.Add(Me.txtParameter)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtTwoLetter)
        Me.Controls.Add(Me.GroupOutputS)
        Me.Controls.Add(Me.GroupInputS)
        Me.Controls.Add(Me.groupStatus)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "REGISTRY Example"
        Me.groupStatus.ResumeLayout(False)
        Me.groupStatus.PerformLayout()
        Me.GroupInputS.ResumeLayout(False)
        Me.GroupInputS.PerformLayout()
        Me.GroupOutputS.ResumeLayout(False)
        Me.GroupOutputS.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents groupStatus As System.Windows.Forms.GroupBox
    Friend WithEvents lblFileRunning As System.Windows.Forms.Label
    Friend WithEvents lblPreviewMove As System.Windows.Forms.Label
    Friend WithEvents lblKeyBoard As System.Windows.Forms.Label
    Friend WithEvents lblPauseInFile As System.Windows.Forms.Label
    Friend WithEvents lblStopInFile As System.Windows.Forms.Label
    Friend WithEvents GroupInputS As System.Windows.Forms.GroupBox
    Friend WithEvents lblInput8 As System.Windows.Forms.Label
    Friend WithEvents lblInput7 As System.Windows.Forms.Label
    Friend WithEvents lblInput6 As System.Windows.Forms.Label
    Friend WithEvents lblInput5 As System.Windows.Forms.Label
    Friend WithEvents lblInput4 As System.Windows.Forms.Label
    Friend WithEvents lblInput3 As System.Windows.Forms.Label
    Friend WithEvents lblInput2 As System.Windows.Forms.Label
    Friend WithEvents lblInput1 As System.Windows.Forms.Label
    Friend WithEvents GroupOutputS As System.Windows.Forms.GroupBox
    Friend WithEvents lblOutput8 As System.Windows.Forms.Label
    Friend WithEvents lblOutput7 As System.Windows.Forms.Label
    Friend WithEvents lblOutput6 As System.Windows.Forms.Label
    Friend WithEvents lblOutput5 As System.Windows.Forms.Label
    Friend WithEvents lblOutput4 As System.Windows.Forms.Label
    Friend WithEvents lblOutput3 As System.Windows.Forms.Label
    Friend WithEvents lblOutput2 As System.Windows.Forms.Label
    Friend WithEvents lblOutput1 As System.Windows.Forms.Label
    Friend WithEvents txtTwoLetter As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtParameter As System.Windows.Forms.TextBox
    Friend WithEvents cmdSendCommand As System.Windows.Forms.Button
    Friend WithEvents lblStackRunning As System.Windows.Forms.Label
    Friend WithEvents txtLocX As System.Windows.Forms.TextBox
    Friend WithEvents txtLocY As System.Windows.Forms.TextBox
    Friend WithEvents txtLocZ As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label

End Class
