Partial Class weekappt
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.Day4.Controls.Add(Me.D4C214)
        Me.Day4.Controls.Add(Me.D4C306)
        Me.Day4.Controls.Add(Me.D4C120)
        Me.Day4.Controls.Add(Me.D4C312)
        Me.Day4.Controls.Add(Me.D4C213)
        Me.Day4.Controls.Add(Me.D4C311)
        Me.Day4.Controls.Add(Me.D4C206)
        Me.Day4.Controls.Add(Me.D4C305)
        Me.Day4.Controls.Add(Me.D4C212)
        Me.Day4.Controls.Add(Me.D4C304)
        Me.Day4.Controls.Add(Me.D4C106)
        Me.Day4.Controls.Add(Me.D4C303)
        Me.Day4.Controls.Add(Me.D4C211)
        Me.Day4.Controls.Add(Me.D4C302)
        Me.Day4.Controls.Add(Me.D4C205)
        Me.Day4.Controls.Add(Me.D4C301)
        Me.Day4.Controls.Add(Me.D4C119)
        Me.Day4.Controls.Add(Me.D4C105)
        Me.Day4.Controls.Add(Me.D4C204)
        Me.Day4.Controls.Add(Me.D4C103)
        Me.Day4.Controls.Add(Me.D4C104)
        Me.Day4.Controls.Add(Me.D4C203)
        Me.Day4.Controls.Add(Me.D4C109)
        Me.Day4.Controls.Add(Me.D4C102)
        Me.Day4.Controls.Add(Me.D4C202)
        Me.Day4.Controls.Add(Me.D4C108)
        Me.Day4.Controls.Add(Me.D4C107)
        Me.Day4.Controls.Add(Me.D4C201)
        Me.Day4.Controls.Add(Me.D4C110)
        Me.Day4.Controls.Add(Me.D4C111)
        Me.Day4.Controls.Add(Me.D4C118)
        Me.Day4.Controls.Add(Me.D4C117)
        Me.Day4.Controls.Add(Me.D4C116)
        Me.Day4.Controls.Add(Me.D4C115)
        Me.Day4.Controls.Add(Me.D4C114)
        Me.Day4.Controls.Add(Me.D4C112)
        Me.Day4.Controls.Add(Me.D4C113)
        Me.Day4.Location = New System.Drawing.Point(580, 90)
        Me.Day4.Name = "Day4"
        Me.Day4.Size = New System.Drawing.Size(144, 616)
        Me.Day4.TabIndex = 97
        Me.Day4.TabStop = False
        '
        'D4C320
        '
        Me.D4C320.BackColor = System.Drawing.Color.White
        Me.D4C320.Location = New System.Drawing.Point(100, 586)
        Me.D4C320.Name = "D4C320"
        Me.D4C320.Size = New System.Drawing.Size(40, 28)
        Me.D4C320.TabIndex = 129
        Me.D4C320.Text = "Label7"
        Me.D4C320.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C220
        '
        Me.D4C220.BackColor = System.Drawing.Color.White
        Me.D4C220.Location = New System.Drawing.Point(54, 586)
        Me.D4C220.Name = "D4C220"
        Me.D4C220.Size = New System.Drawing.Size(40, 28)
        Me.D4C220.TabIndex = 109
        Me.D4C220.Text = "Label7"
        Me.D4C220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C310
        '
        Me.D4C310.BackColor = System.Drawing.Color.White
        Me.D4C310.Location = New System.Drawing.Point(100, 286)
        Me.D4C310.Name = "D4C310"
        Me.D4C310.Size = New System.Drawing.Size(40, 28)
        Me.D4C310.TabIndex = 119
        Me.D4C310.Text = "Label7"
        Me.D4C310.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C210
        '
        Me.D4C210.BackColor = System.Drawing.Color.White
        Me.D4C210.Location = New System.Drawing.Point(54, 286)
        Me.D4C210.Name = "D4C210"
        Me.D4C210.Size = New System.Drawing.Size(40, 28)
        Me.D4C210.TabIndex = 99
        Me.D4C210.Text = "Label7"
        Me.D4C210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C319
        '
        Me.D4C319.BackColor = System.Drawing.Color.White
        Me.D4C319.Location = New System.Drawing.Point(100, 556)
        Me.D4C319.Name = "D4C319"
        Me.D4C319.Size = New System.Drawing.Size(40, 28)
        Me.D4C319.TabIndex = 128
        Me.D4C319.Text = "Label6"
        Me.D4C319.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C219
        '
        Me.D4C219.BackColor = System.Drawing.Color.White
        Me.D4C219.Location = New System.Drawing.Point(54, 556)
        Me.D4C219.Name = "D4C219"
        Me.D4C219.Size = New System.Drawing.Size(40, 28)
        Me.D4C219.TabIndex = 108
        Me.D4C219.Text = "Label6"
        Me.D4C219.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C309
        '
        Me.D4C309.BackColor = System.Drawing.Color.White
        Me.D4C309.Location = New System.Drawing.Point(100, 256)
        Me.D4C309.Name = "D4C309"
        Me.D4C309.Size = New System.Drawing.Size(40, 28)
        Me.D4C309.TabIndex = 118
        Me.D4C309.Text = "Label6"
        Me.D4C309.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C209
        '
        Me.D4C209.BackColor = System.Drawing.Color.White
        Me.D4C209.Location = New System.Drawing.Point(54, 256)
        Me.D4C209.Name = "D4C209"
        Me.D4C209.Size = New System.Drawing.Size(40, 28)
        Me.D4C209.TabIndex = 98
        Me.D4C209.Text = "Label6"
        Me.D4C209.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C318
        '
        Me.D4C318.BackColor = System.Drawing.Color.White
        Me.D4C318.Location = New System.Drawing.Point(100, 526)
        Me.D4C318.Name = "D4C318"
        Me.D4C318.Size = New System.Drawing.Size(40, 28)
        Me.D4C318.TabIndex = 127
        Me.D4C318.Text = "Label5"
        Me.D4C318.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C218
        '
        Me.D4C218.BackColor = System.Drawing.Color.White
        Me.D4C218.Location = New System.Drawing.Point(54, 526)
        Me.D4C218.Name = "D4C218"
        Me.D4C218.Size = New System.Drawing.Size(40, 28)
        Me.D4C218.TabIndex = 107
        Me.D4C218.Text = "Label5"
        Me.D4C218.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C308
        '
        Me.D4C308.BackColor = System.Drawing.Color.White
        Me.D4C308.Location = New System.Drawing.Point(100, 226)
        Me.D4C308.Name = "D4C308"
        Me.D4C308.Size = New System.Drawing.Size(40, 28)
        Me.D4C308.TabIndex = 117
        Me.D4C308.Text = "Label5"
        Me.D4C308.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C208
        '
        Me.D4C208.BackColor = System.Drawing.Color.White
        Me.D4C208.Location = New System.Drawing.Point(54, 226)
        Me.D4C208.Name = "D4C208"
        Me.D4C208.Size = New System.Drawing.Size(40, 28)
        Me.D4C208.TabIndex = 97
        Me.D4C208.Text = "Label5"
        Me.D4C208.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C317
        '
        Me.D4C317.BackColor = System.Drawing.Color.White
        Me.D4C317.Location = New System.Drawing.Point(100, 496)
        Me.D4C317.Name = "D4C317"
        Me.D4C317.Size = New System.Drawing.Size(40, 28)
        Me.D4C317.TabIndex = 126
        Me.D4C317.Text = "Label7"
        Me.D4C317.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C217
        '
        Me.D4C217.BackColor = System.Drawing.Color.White
        Me.D4C217.Location = New System.Drawing.Point(54, 496)
        Me.D4C217.Name = "D4C217"
        Me.D4C217.Size = New System.Drawing.Size(40, 28)
        Me.D4C217.TabIndex = 106
        Me.D4C217.Text = "Label7"
        Me.D4C217.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C316
        '
        Me.D4C316.BackColor = System.Drawing.Color.White
        Me.D4C316.Location = New System.Drawing.Point(100, 466)
        Me.D4C316.Name = "D4C316"
        Me.D4C316.Size = New System.Drawing.Size(40, 28)
        Me.D4C316.TabIndex = 125
        Me.D4C316.Text = "Label6"
        Me.D4C316.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C216
        '
        Me.D4C216.BackColor = System.Drawing.Color.White
        Me.D4C216.Location = New System.Drawing.Point(54, 466)
        Me.D4C216.Name = "D4C216"
        Me.D4C216.Size = New System.Drawing.Size(40, 28)
        Me.D4C216.TabIndex = 105
        Me.D4C216.Text = "Label6"
        Me.D4C216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C307
        '
        Me.D4C307.BackColor = System.Drawing.Color.White
        Me.D4C307.Location = New System.Drawing.Point(100, 196)
        Me.D4C307.Name = "D4C307"
        Me.D4C307.Size = New System.Drawing.Size(40, 28)
        Me.D4C307.TabIndex = 116
        Me.D4C307.Text = "Label7"
        Me.D4C307.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C207
        '
        Me.D4C207.BackColor = System.Drawing.Color.White
        Me.D4C207.Location = New System.Drawing.Point(54, 196)
        Me.D4C207.Name = "D4C207"
        Me.D4C207.Size = New System.Drawing.Size(40, 28)
        Me.D4C207.TabIndex = 96
        Me.D4C207.Text = "Label7"
        Me.D4C207.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C315
        '
        Me.D4C315.BackColor = System.Drawing.Color.White
        Me.D4C315.Location = New System.Drawing.Point(100, 436)
        Me.D4C315.Name = "D4C315"
        Me.D4C315.Size = New System.Drawing.Size(40, 28)
        Me.D4C315.TabIndex = 120
        Me.D4C315.Text = "Label5"
        Me.D4C315.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C215
        '
        Me.D4C215.BackColor = System.Drawing.Color.White
        Me.D4C215.Location = New System.Drawing.Point(54, 436)
        Me.D4C215.Name = "D4C215"
        Me.D4C215.Size = New System.Drawing.Size(40, 28)
        Me.D4C215.TabIndex = 100
        Me.D4C215.Text = "Label5"
        Me.D4C215.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C314
        '
        Me.D4C314.BackColor = System.Drawing.Color.White
        Me.D4C314.Location = New System.Drawing.Point(100, 406)
        Me.D4C314.Name = "D4C314"
        Me.D4C314.Size = New System.Drawing.Size(40, 28)
        Me.D4C314.TabIndex = 121
        Me.D4C314.Text = "Label4"
        Me.D4C314.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C101
        '
        Me.D4C101.BackColor = System.Drawing.Color.White
        Me.D4C101.Location = New System.Drawing.Point(8, 16)
        Me.D4C101.Name = "D4C101"
        Me.D4C101.Size = New System.Drawing.Size(40, 28)
        Me.D4C101.TabIndex = 46
        Me.D4C101.Text = "Label1"
        Me.D4C101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C313
        '
        Me.D4C313.BackColor = System.Drawing.Color.White
        Me.D4C313.Location = New System.Drawing.Point(100, 376)
        Me.D4C313.Name = "D4C313"
        Me.D4C313.Size = New System.Drawing.Size(40, 28)
        Me.D4C313.TabIndex = 122
        Me.D4C313.Text = "Label3"
        Me.D4C313.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C214
        '
        Me.D4C214.BackColor = System.Drawing.Color.White
        Me.D4C214.Location = New System.Drawing.Point(54, 406)
        Me.D4C214.Name = "D4C214"
        Me.D4C214.Size = New System.Drawing.Size(40, 28)
        Me.D4C214.TabIndex = 101
        Me.D4C214.Text = "Label4"
        Me.D4C214.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C306
        '
        Me.D4C306.BackColor = System.Drawing.Color.White
        Me.D4C306.Location = New System.Drawing.Point(100, 166)
        Me.D4C306.Name = "D4C306"
        Me.D4C306.Size = New System.Drawing.Size(40, 28)
        Me.D4C306.TabIndex = 115
        Me.D4C306.Text = "Label6"
        Me.D4C306.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C120
        '
        Me.D4C120.BackColor = System.Drawing.Color.White
        Me.D4C120.Location = New System.Drawing.Point(8, 586)
        Me.D4C120.Name = "D4C120"
        Me.D4C120.Size = New System.Drawing.Size(40, 28)
        Me.D4C120.TabIndex = 91
        Me.D4C120.Text = "Label22"
        Me.D4C120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C312
        '
        Me.D4C312.BackColor = System.Drawing.Color.White
        Me.D4C312.Location = New System.Drawing.Point(100, 346)
        Me.D4C312.Name = "D4C312"
        Me.D4C312.Size = New System.Drawing.Size(40, 28)
        Me.D4C312.TabIndex = 123
        Me.D4C312.Text = "Label2"
        Me.D4C312.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C213
        '
        Me.D4C213.BackColor = System.Drawing.Color.White
        Me.D4C213.Location = New System.Drawing.Point(54, 376)
        Me.D4C213.Name = "D4C213"
        Me.D4C213.Size = New System.Drawing.Size(40, 28)
        Me.D4C213.TabIndex = 102
        Me.D4C213.Text = "Label3"
        Me.D4C213.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C311
        '
        Me.D4C311.BackColor = System.Drawing.Color.White
        Me.D4C311.Location = New System.Drawing.Point(100, 316)
        Me.D4C311.Name = "D4C311"
        Me.D4C311.Size = New System.Drawing.Size(40, 28)
        Me.D4C311.TabIndex = 124
        Me.D4C311.Text = "Label11"
        Me.D4C311.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C206
        '
        Me.D4C206.BackColor = System.Drawing.Color.White
        Me.D4C206.Location = New System.Drawing.Point(54, 166)
        Me.D4C206.Name = "D4C206"
        Me.D4C206.Size = New System.Drawing.Size(40, 28)
        Me.D4C206.TabIndex = 95
        Me.D4C206.Text = "Label6"
        Me.D4C206.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C305
        '
        Me.D4C305.BackColor = System.Drawing.Color.White
        Me.D4C305.Location = New System.Drawing.Point(100, 136)
        Me.D4C305.Name = "D4C305"
        Me.D4C305.Size = New System.Drawing.Size(40, 28)
        Me.D4C305.TabIndex = 113
        Me.D4C305.Text = "Label5"
        Me.D4C305.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C212
        '
        Me.D4C212.BackColor = System.Drawing.Color.White
        Me.D4C212.Location = New System.Drawing.Point(54, 346)
        Me.D4C212.Name = "D4C212"
        Me.D4C212.Size = New System.Drawing.Size(40, 28)
        Me.D4C212.TabIndex = 103
        Me.D4C212.Text = "Label2"
        Me.D4C212.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C304
        '
        Me.D4C304.BackColor = System.Drawing.Color.White
        Me.D4C304.Location = New System.Drawing.Point(100, 106)
        Me.D4C304.Name = "D4C304"
        Me.D4C304.Size = New System.Drawing.Size(40, 28)
        Me.D4C304.TabIndex = 112
        Me.D4C304.Text = "Label4"
        Me.D4C304.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C106
        '
        Me.D4C106.BackColor = System.Drawing.Color.White
        Me.D4C106.Location = New System.Drawing.Point(8, 166)
        Me.D4C106.Name = "D4C106"
        Me.D4C106.Size = New System.Drawing.Size(40, 28)
        Me.D4C106.TabIndex = 49
        Me.D4C106.Text = "Label6"
        Me.D4C106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C303
        '
        Me.D4C303.BackColor = System.Drawing.Color.White
        Me.D4C303.Location = New System.Drawing.Point(100, 76)
        Me.D4C303.Name = "D4C303"
        Me.D4C303.Size = New System.Drawing.Size(40, 28)
        Me.D4C303.TabIndex = 111
        Me.D4C303.Text = "Label3"
        Me.D4C303.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C211
        '
        Me.D4C211.BackColor = System.Drawing.Color.White
        Me.D4C211.Location = New System.Drawing.Point(54, 316)
        Me.D4C211.Name = "D4C211"
        Me.D4C211.Size = New System.Drawing.Size(40, 28)
        Me.D4C211.TabIndex = 104
        Me.D4C211.Text = "Label11"
        Me.D4C211.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C302
        '
        Me.D4C302.BackColor = System.Drawing.Color.White
        Me.D4C302.Location = New System.Drawing.Point(100, 46)
        Me.D4C302.Name = "D4C302"
        Me.D4C302.Size = New System.Drawing.Size(40, 28)
        Me.D4C302.TabIndex = 114
        Me.D4C302.Text = "Label2"
        Me.D4C302.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C205
        '
        Me.D4C205.BackColor = System.Drawing.Color.White
        Me.D4C205.Location = New System.Drawing.Point(54, 136)
        Me.D4C205.Name = "D4C205"
        Me.D4C205.Size = New System.Drawing.Size(40, 28)
        Me.D4C205.TabIndex = 94
        Me.D4C205.Text = "Label5"
        Me.D4C205.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C301
        '
        Me.D4C301.BackColor = System.Drawing.Color.White
        Me.D4C301.Location = New System.Drawing.Point(100, 16)
        Me.D4C301.Name = "D4C301"
        Me.D4C301.Size = New System.Drawing.Size(40, 28)
        Me.D4C301.TabIndex = 110
        Me.D4C301.Text = "Label1"
        Me.D4C301.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C119
        '
        Me.D4C119.BackColor = System.Drawing.Color.White
        Me.D4C119.Location = New System.Drawing.Point(8, 556)
        Me.D4C119.Name = "D4C119"
        Me.D4C119.Size = New System.Drawing.Size(40, 28)
        Me.D4C119.TabIndex = 90
        Me.D4C119.Text = "Label21"
        Me.D4C119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C105
        '
        Me.D4C105.BackColor = System.Drawing.Color.White
        Me.D4C105.Location = New System.Drawing.Point(8, 136)
        Me.D4C105.Name = "D4C105"
        Me.D4C105.Size = New System.Drawing.Size(40, 28)
        Me.D4C105.TabIndex = 50
        Me.D4C105.Text = "Label5"
        Me.D4C105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C204
        '
        Me.D4C204.BackColor = System.Drawing.Color.White
        Me.D4C204.Location = New System.Drawing.Point(54, 106)
        Me.D4C204.Name = "D4C204"
        Me.D4C204.Size = New System.Drawing.Size(40, 28)
        Me.D4C204.TabIndex = 94
        Me.D4C204.Text = "Label4"
        Me.D4C204.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C103
        '
        Me.D4C103.BackColor = System.Drawing.Color.White
        Me.D4C103.Location = New System.Drawing.Point(8, 76)
        Me.D4C103.Name = "D4C103"
        Me.D4C103.Size = New System.Drawing.Size(40, 28)
        Me.D4C103.TabIndex = 48
        Me.D4C103.Text = "Label3"
        Me.D4C103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C104
        '
        Me.D4C104.BackColor = System.Drawing.Color.White
        Me.D4C104.Location = New System.Drawing.Point(8, 106)
        Me.D4C104.Name = "D4C104"
        Me.D4C104.Size = New System.Drawing.Size(40, 28)
        Me.D4C104.TabIndex = 51
        Me.D4C104.Text = "Label4"
        Me.D4C104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C203
        '
        Me.D4C203.BackColor = System.Drawing.Color.White
        Me.D4C203.Location = New System.Drawing.Point(54, 76)
        Me.D4C203.Name = "D4C203"
        Me.D4C203.Size = New System.Drawing.Size(40, 28)
        Me.D4C203.TabIndex = 94
        Me.D4C203.Text = "Label3"
        Me.D4C203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C109
        '
        Me.D4C109.BackColor = System.Drawing.Color.White
        Me.D4C109.Location = New System.Drawing.Point(8, 256)
        Me.D4C109.Name = "D4C109"
        Me.D4C109.Size = New System.Drawing.Size(40, 29)
        Me.D4C109.TabIndex = 52
        Me.D4C109.Text = "Label9"
        Me.D4C109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C102
        '
        Me.D4C102.BackColor = System.Drawing.Color.White
        Me.D4C102.Location = New System.Drawing.Point(8, 46)
        Me.D4C102.Name = "D4C102"
        Me.D4C102.Size = New System.Drawing.Size(40, 28)
        Me.D4C102.TabIndex = 47
        Me.D4C102.Text = "Label2"
        Me.D4C102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C202
        '
        Me.D4C202.BackColor = System.Drawing.Color.White
        Me.D4C202.Location = New System.Drawing.Point(54, 46)
        Me.D4C202.Name = "D4C202"
        Me.D4C202.Size = New System.Drawing.Size(40, 28)
        Me.D4C202.TabIndex = 94
        Me.D4C202.Text = "Label2"
        Me.D4C202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C108
        '
        Me.D4C108.BackColor = System.Drawing.Color.White
        Me.D4C108.Location = New System.Drawing.Point(8, 226)
        Me.D4C108.Name = "D4C108"
        Me.D4C108.Size = New System.Drawing.Size(40, 28)
        Me.D4C108.TabIndex = 53
        Me.D4C108.Text = "Label8"
        Me.D4C108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C107
        '
        Me.D4C107.BackColor = System.Drawing.Color.White
        Me.D4C107.Location = New System.Drawing.Point(8, 196)
        Me.D4C107.Name = "D4C107"
        Me.D4C107.Size = New System.Drawing.Size(40, 28)
        Me.D4C107.TabIndex = 54
        Me.D4C107.Text = "Label7"
        Me.D4C107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C201
        '
        Me.D4C201.BackColor = System.Drawing.Color.White
        Me.D4C201.Location = New System.Drawing.Point(54, 16)
        Me.D4C201.Name = "D4C201"
        Me.D4C201.Size = New System.Drawing.Size(40, 28)
        Me.D4C201.TabIndex = 94
        Me.D4C201.Text = "Label1"
        Me.D4C201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C110
        '
        Me.D4C110.BackColor = System.Drawing.Color.White
        Me.D4C110.Location = New System.Drawing.Point(8, 286)
        Me.D4C110.Name = "D4C110"
        Me.D4C110.Size = New System.Drawing.Size(40, 28)
        Me.D4C110.TabIndex = 63
        Me.D4C110.Text = "Label10"
        Me.D4C110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C111
        '
        Me.D4C111.BackColor = System.Drawing.Color.White
        Me.D4C111.Location = New System.Drawing.Point(8, 316)
        Me.D4C111.Name = "D4C111"
        Me.D4C111.Size = New System.Drawing.Size(40, 28)
        Me.D4C111.TabIndex = 62
        Me.D4C111.Text = "Label11"
        Me.D4C111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C118
        '
        Me.D4C118.BackColor = System.Drawing.Color.White
        Me.D4C118.Location = New System.Drawing.Point(8, 526)
        Me.D4C118.Name = "D4C118"
        Me.D4C118.Size = New System.Drawing.Size(40, 28)
        Me.D4C118.TabIndex = 55
        Me.D4C118.Text = "Label18"
        Me.D4C118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C117
        '
        Me.D4C117.BackColor = System.Drawing.Color.White
        Me.D4C117.Location = New System.Drawing.Point(8, 496)
        Me.D4C117.Name = "D4C117"
        Me.D4C117.Size = New System.Drawing.Size(40, 28)
        Me.D4C117.TabIndex = 56
        Me.D4C117.Text = "Label17"
        Me.D4C117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C116
        '
        Me.D4C116.BackColor = System.Drawing.Color.White
        Me.D4C116.Location = New System.Drawing.Point(8, 466)
        Me.D4C116.Name = "D4C116"
        Me.D4C116.Size = New System.Drawing.Size(40, 28)
        Me.D4C116.TabIndex = 57
        Me.D4C116.Text = "Label16"
        Me.D4C116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C115
        '
        Me.D4C115.BackColor = System.Drawing.Color.White
        Me.D4C115.Location = New System.Drawing.Point(8, 436)
        Me.D4C115.Name = "D4C115"
        Me.D4C115.Size = New System.Drawing.Size(40, 28)
        Me.D4C115.TabIndex = 58
        Me.D4C115.Text = "Label15"
        Me.D4C115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C114
        '
        Me.D4C114.BackColor = System.Drawing.Color.White
        Me.D4C114.Location = New System.Drawing.Point(8, 406)
        Me.D4C114.Name = "D4C114"
        Me.D4C114.Size = New System.Drawing.Size(40, 28)
        Me.D4C114.TabIndex = 59
        Me.D4C114.Text = "Label14"
        Me.D4C114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C112
        '
        Me.D4C112.BackColor = System.Drawing.Color.White
        Me.D4C112.Location = New System.Drawing.Point(8, 346)
        Me.D4C112.Name = "D4C112"
        Me.D4C112.Size = New System.Drawing.Size(40, 28)
        Me.D4C112.TabIndex = 61
        Me.D4C112.Text = "Label12"
        Me.D4C112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D4C113
        '
        Me.D4C113.BackColor = System.Drawing.Color.White
        Me.D4C113.Location = New System.Drawing.Point(8, 376)
        Me.D4C113.Name = "D4C113"
        Me.D4C113.Size = New System.Drawing.Size(40, 28)
        Me.D4C113.TabIndex = 60
        Me.D4C113.Text = "Label13"
        Me.D4C113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day5
        '
        Me.Day5.BackColor = System.Drawing.SystemColors.Control
        Me.Day5.Controls.Add(Me.D5C320)
        Me.Day5.Controls.Add(Me.D5C220)
        Me.Day5.Controls.Add(Me.D5C310)
        Me.Day5.Controls.Add(Me.D5C210)
        Me.Day5.Controls.Add(Me.D5C319)
        Me.Day5.Controls.Add(Me.D5C219)
        Me.Day5.Controls.Add(Me.D5C309)
        Me.Day5.Controls.Add(Me.D5C209)
        Me.Day5.Controls.Add(Me.D5C318)
        Me.Day5.Controls.Add(Me.D5C218)
        Me.Day5.Controls.Add(Me.D5C308)
        Me.Day5.Controls.Add(Me.D5C208)
        Me.Day5.Controls.Add(Me.D5C317)
        Me.Day5.Controls.Add(Me.D5C217)
        Me.Day5.Controls.Add(Me.D5C316)
        Me.Day5.Controls.Add(Me.D5C216)
        Me.Day5.Controls.Add(Me.D5C307)
        Me.Day5.Controls.Add(Me.D5C207)
        Me.Day5.Controls.Add(Me.D5C315)
        Me.Day5.Controls.Add(Me.D5C215)
        Me.Day5.Controls.Add(Me.D5C314)
        Me.Day5.Controls.Add(Me.D5C101)
        Me.Day5.Controls.Add(Me.D5C313)
        Me.Day5.Controls.Add(Me.D5C214)
        Me.Day5.Controls.Add(Me.D5C306)
        Me.Day5.Controls.Add(Me.D5C120)
        Me.Day5.Controls.Add(Me.D5C312)
        Me.Day5.Controls.Add(Me.D5C213)
        Me.Day5.Controls.Add(Me.D5C311)
        Me.Day5.Controls.Add(Me.D5C206)
        Me.Day5.Controls.Add(Me.D5C305)
        Me.Day5.Controls.Add(Me.D5C212)
        Me.Day5.Controls.Add(Me.D5C304)
        Me.Day5.Controls.Add(Me.D5C106)
        Me.Day5.Controls.Add(Me.D5C303)
        Me.Day5.Controls.Add(Me.D5C211)
        Me.Day5.Controls.Add(Me.D5C302)
        Me.Day5.Controls.Add(Me.D5C205)
        Me.Day5.Controls.Add(Me.D5C301)
        Me.Day5.Controls.Add(Me.D5C119)
        Me.Day5.Controls.Add(Me.D5C105)
        Me.Day5.Controls.Add(Me.D5C204)
        Me.Day5.Controls.Add(Me.D5C103)
        Me.Day5.Controls.Add(Me.D5C104)
        Me.Day5.Controls.Add(Me.D5C203)
        Me.Day5.Controls.Add(Me.D5C109)
        Me.Day5.Controls.Add(Me.D5C102)
        Me.Day5.Controls.Add(Me.D5C202)
        Me.Day5.Controls.Add(Me.D5C108)
        Me.Day5.Controls.Add(Me.D5C107)
        Me.Day5.Controls.Add(Me.D5C201)
        Me.Day5.Controls.Add(Me.D5C110)
        Me.Day5.Controls.Add(Me.D5C111)
        Me.Day5.Controls.Add(Me.D5C118)
        Me.Day5.Controls.Add(Me.D5C117)
        Me.Day5.Controls.Add(Me.D5C116)
        Me.Day5.Controls.Add(Me.D5C115)
        Me.Day5.Controls.Add(Me.D5C114)
        Me.Day5.Controls.Add(Me.D5C112)
        Me.Day5.Controls.Add(Me.D5C113)
        Me.Day5.Location = New System.Drawing.Point(730, 90)
        Me.Day5.Name = "Day5"
        Me.Day5.Size = New System.Drawing.Size(144, 616)
        Me.Day5.TabIndex = 130
        Me.Day5.TabStop = False
        '
        'D5C320
        '
        Me.D5C320.BackColor = System.Drawing.Color.White
        Me.D5C320.Location = New System.Drawing.Point(100, 586)
        Me.D5C320.Name = "D5C320"
        Me.D5C320.Size = New System.Drawing.Size(40, 28)
        Me.D5C320.TabIndex = 129
        Me.D5C320.Text = "Label7"
        Me.D5C320.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C220
        '
        Me.D5C220.BackColor = System.Drawing.Color.White
        Me.D5C220.Location = New System.Drawing.Point(54, 586)
        Me.D5C220.Name = "D5C220"
        Me.D5C220.Size = New System.Drawing.Size(40, 28)
        Me.D5C220.TabIndex = 109
        Me.D5C220.Text = "Label7"
        Me.D5C220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C310
        '
        Me.D5C310.BackColor = System.Drawing.Color.White
        Me.D5C310.Location = New System.Drawing.Point(100, 286)
        Me.D5C310.Name = "D5C310"
        Me.D5C310.Size = New System.Drawing.Size(40, 28)
        Me.D5C310.TabIndex = 119
        Me.D5C310.Text = "Label7"
        Me.D5C310.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C210
        '
        Me.D5C210.BackColor = System.Drawing.Color.White
        Me.D5C210.Location = New System.Drawing.Point(54, 286)
        Me.D5C210.Name = "D5C210"
        Me.D5C210.Size = New System.Drawing.Size(40, 28)
        Me.D5C210.TabIndex = 99
        Me.D5C210.Text = "Label7"
        Me.D5C210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C319
        '
        Me.D5C319.BackColor = System.Drawing.Color.White
        Me.D5C319.Location = New System.Drawing.Point(100, 556)
        Me.D5C319.Name = "D5C319"
        Me.D5C319.Size = New System.Drawing.Size(40, 28)
        Me.D5C319.TabIndex = 128
        Me.D5C319.Text = "Label6"
        Me.D5C319.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C219
        '
        Me.D5C219.BackColor = System.Drawing.Color.White
        Me.D5C219.Location = New System.Drawing.Point(54, 556)
        Me.D5C219.Name = "D5C219"
        Me.D5C219.Size = New System.Drawing.Size(40, 28)
        Me.D5C219.TabIndex = 108
        Me.D5C219.Text = "Label66"
        Me.D5C219.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C309
        '
        Me.D5C309.BackColor = System.Drawing.Color.White
        Me.D5C309.Location = New System.Drawing.Point(100, 256)
        Me.D5C309.Name = "D5C309"
        Me.D5C309.Size = New System.Drawing.Size(40, 28)
        Me.D5C309.TabIndex = 118
        Me.D5C309.Text = "Label6"
        Me.D5C309.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C209
        '
        Me.D5C209.BackColor = System.Drawing.Color.White
        Me.D5C209.Location = New System.Drawing.Point(54, 256)
        Me.D5C209.Name = "D5C209"
        Me.D5C209.Size = New System.Drawing.Size(40, 28)
        Me.D5C209.TabIndex = 98
        Me.D5C209.Text = "Label6"
        Me.D5C209.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C318
        '
        Me.D5C318.BackColor = System.Drawing.Color.White
        Me.D5C318.Location = New System.Drawing.Point(100, 526)
        Me.D5C318.Name = "D5C318"
        Me.D5C318.Size = New System.Drawing.Size(40, 28)
        Me.D5C318.TabIndex = 127
        Me.D5C318.Text = "Label5"
        Me.D5C318.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C218
        '
        Me.D5C218.BackColor = System.Drawing.Color.White
        Me.D5C218.Location = New System.Drawing.Point(54, 526)
        Me.D5C218.Name = "D5C218"
        Me.D5C218.Size = New System.Drawing.Size(40, 28)
        Me.D5C218.TabIndex = 107
        Me.D5C218.Text = "Label5"
        Me.D5C218.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C308
        '
        Me.D5C308.BackColor = System.Drawing.Color.White
        Me.D5C308.Location = New System.Drawing.Point(100, 226)
        Me.D5C308.Name = "D5C308"
        Me.D5C308.Size = New System.Drawing.Size(40, 28)
        Me.D5C308.TabIndex = 117
        Me.D5C308.Text = "Label5"
        Me.D5C308.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C208
        '
        Me.D5C208.BackColor = System.Drawing.Color.White
        Me.D5C208.Location = New System.Drawing.Point(54, 226)
        Me.D5C208.Name = "D5C208"
        Me.D5C208.Size = New System.Drawing.Size(40, 28)
        Me.D5C208.TabIndex = 97
        Me.D5C208.Text = "Label5"
        Me.D5C208.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C317
        '
        Me.D5C317.BackColor = System.Drawing.Color.White
        Me.D5C317.Location = New System.Drawing.Point(100, 496)
        Me.D5C317.Name = "D5C317"
        Me.D5C317.Size = New System.Drawing.Size(40, 28)
        Me.D5C317.TabIndex = 126
        Me.D5C317.Text = "Label7"
        Me.D5C317.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C217
        '
        Me.D5C217.BackColor = System.Drawing.Color.White
        Me.D5C217.Location = New System.Drawing.Point(54, 496)
        Me.D5C217.Name = "D5C217"
        Me.D5C217.Size = New System.Drawing.Size(40, 28)
        Me.D5C217.TabIndex = 106
        Me.D5C217.Text = "Label7"
        Me.D5C217.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C316
        '
        Me.D5C316.BackColor = System.Drawing.Color.White
        Me.D5C316.Location = New System.Drawing.Point(100, 466)
        Me.D5C316.Name = "D5C316"
        Me.D5C316.Size = New System.Drawing.Size(40, 28)
        Me.D5C316.TabIndex = 125
        Me.D5C316.Text = "Label6"
        Me.D5C316.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C216
        '
        Me.D5C216.BackColor = System.Drawing.Color.White
        Me.D5C216.Location = New System.Drawing.Point(54, 466)
        Me.D5C216.Name = "D5C216"
        Me.D5C216.Size = New System.Drawing.Size(40, 28)
        Me.D5C216.TabIndex = 105
        Me.D5C216.Text = "Label6"
        Me.D5C216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C307
        '
        Me.D5C307.BackColor = System.Drawing.Color.White
        Me.D5C307.Location = New System.Drawing.Point(100, 196)
        Me.D5C307.Name = "D5C307"
        Me.D5C307.Size = New System.Drawing.Size(40, 28)
        Me.D5C307.TabIndex = 116
        Me.D5C307.Text = "Label7"
        Me.D5C307.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C207
        '
        Me.D5C207.BackColor = System.Drawing.Color.White
        Me.D5C207.Location = New System.Drawing.Point(54, 196)
        Me.D5C207.Name = "D5C207"
        Me.D5C207.Size = New System.Drawing.Size(40, 28)
        Me.D5C207.TabIndex = 96
        Me.D5C207.Text = "Label7"
        Me.D5C207.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C315
        '
        Me.D5C315.BackColor = System.Drawing.Color.White
        Me.D5C315.Location = New System.Drawing.Point(100, 436)
        Me.D5C315.Name = "D5C315"
        Me.D5C315.Size = New System.Drawing.Size(40, 28)
        Me.D5C315.TabIndex = 120
        Me.D5C315.Text = "Label5"
        Me.D5C315.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C215
        '
        Me.D5C215.BackColor = System.Drawing.Color.White
        Me.D5C215.Location = New System.Drawing.Point(54, 436)
        Me.D5C215.Name = "D5C215"
        Me.D5C215.Size = New System.Drawing.Size(40, 28)
        Me.D5C215.TabIndex = 100
        Me.D5C215.Text = "Label5"
        Me.D5C215.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C314
        '
        Me.D5C314.BackColor = System.Drawing.Color.White
        Me.D5C314.Location = New System.Drawing.Point(100, 406)
        Me.D5C314.Name = "D5C314"
        Me.D5C314.Size = New System.Drawing.Size(40, 28)
        Me.D5C314.TabIndex = 121
        Me.D5C314.Text = "Label4"
        Me.D5C314.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C101
        '
        Me.D5C101.BackColor = System.Drawing.Color.White
        Me.D5C101.Location = New System.Drawing.Point(8, 16)
        Me.D5C101.Name = "D5C101"
        Me.D5C101.Size = New System.Drawing.Size(40, 28)
        Me.D5C101.TabIndex = 46
        Me.D5C101.Text = "Label1"
        Me.D5C101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C313
        '
        Me.D5C313.BackColor = System.Drawing.Color.White
        Me.D5C313.Location = New System.Drawing.Point(100, 376)
        Me.D5C313.Name = "D5C313"
        Me.D5C313.Size = New System.Drawing.Size(40, 28)
        Me.D5C313.TabIndex = 122
        Me.D5C313.Text = "Label3"
        Me.D5C313.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C214
        '
        Me.D5C214.BackColor = System.Drawing.Color.White
        Me.D5C214.Location = New System.Drawing.Point(54, 406)
        Me.D5C214.Name = "D5C214"
        Me.D5C214.Size = New System.Drawing.Size(40, 28)
        Me.D5C214.TabIndex = 101
        Me.D5C214.Text = "Label4"
        Me.D5C214.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C306
        '
        Me.D5C306.BackColor = System.Drawing.Color.White
        Me.D5C306.Location = New System.Drawing.Point(100, 166)
        Me.D5C306.Name = "D5C306"
        Me.D5C306.Size = New System.Drawing.Size(40, 28)
        Me.D5C306.TabIndex = 115
        Me.D5C306.Text = "Label6"
        Me.D5C306.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C120
        '
        Me.D5C120.BackColor = System.Drawing.Color.White
        Me.D5C120.Location = New System.Drawing.Point(8, 586)
        Me.D5C120.Name = "D5C120"
        Me.D5C120.Size = New System.Drawing.Size(40, 28)
        Me.D5C120.TabIndex = 91
        Me.D5C120.Text = "Label22"
        Me.D5C120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C312
        '
        Me.D5C312.BackColor = System.Drawing.Color.White
        Me.D5C312.Location = New System.Drawing.Point(100, 346)
        Me.D5C312.Name = "D5C312"
        Me.D5C312.Size = New System.Drawing.Size(40, 28)
        Me.D5C312.TabIndex = 123
        Me.D5C312.Text = "Label2"
        Me.D5C312.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C213
        '
        Me.D5C213.BackColor = System.Drawing.Color.White
        Me.D5C213.Location = New System.Drawing.Point(54, 376)
        Me.D5C213.Name = "D5C213"
        Me.D5C213.Size = New System.Drawing.Size(40, 28)
        Me.D5C213.TabIndex = 102
        Me.D5C213.Text = "Label3"
        Me.D5C213.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C311
        '
        Me.D5C311.BackColor = System.Drawing.Color.White
        Me.D5C311.Location = New System.Drawing.Point(100, 316)
        Me.D5C311.Name = "D5C311"
        Me.D5C311.Size = New System.Drawing.Size(40, 28)
        Me.D5C311.TabIndex = 124
        Me.D5C311.Text = "Label11"
        Me.D5C311.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C206
        '
        Me.D5C206.BackColor = System.Drawing.Color.White
        Me.D5C206.Location = New System.Drawing.Point(54, 166)
        Me.D5C206.Name = "D5C206"
        Me.D5C206.Size = New System.Drawing.Size(40, 28)
        Me.D5C206.TabIndex = 95
        Me.D5C206.Text = "Label6"
        Me.D5C206.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C305
        '
        Me.D5C305.BackColor = System.Drawing.Color.White
        Me.D5C305.Location = New System.Drawing.Point(100, 136)
        Me.D5C305.Name = "D5C305"
        Me.D5C305.Size = New System.Drawing.Size(40, 28)
        Me.D5C305.TabIndex = 113
        Me.D5C305.Text = "Label5"
        Me.D5C305.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C212
        '
        Me.D5C212.BackColor = System.Drawing.Color.White
        Me.D5C212.Location = New System.Drawing.Point(54, 346)
        Me.D5C212.Name = "D5C212"
        Me.D5C212.Size = New System.Drawing.Size(40, 28)
        Me.D5C212.TabIndex = 103
        Me.D5C212.Text = "Label2"
        Me.D5C212.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C304
        '
        Me.D5C304.BackColor = System.Drawing.Color.White
        Me.D5C304.Location = New System.Drawing.Point(100, 106)
        Me.D5C304.Name = "D5C304"
        Me.D5C304.Size = New System.Drawing.Size(40, 28)
        Me.D5C304.TabIndex = 112
        Me.D5C304.Text = "Label4"
        Me.D5C304.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C106
        '
        Me.D5C106.BackColor = System.Drawing.Color.White
        Me.D5C106.Location = New System.Drawing.Point(8, 166)
        Me.D5C106.Name = "D5C106"
        Me.D5C106.Size = New System.Drawing.Size(40, 28)
        Me.D5C106.TabIndex = 49
        Me.D5C106.Text = "Label6"
        Me.D5C106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C303
        '
        Me.D5C303.BackColor = System.Drawing.Color.White
        Me.D5C303.Location = New System.Drawing.Point(100, 76)
        Me.D5C303.Name = "D5C303"
        Me.D5C303.Size = New System.Drawing.Size(40, 28)
        Me.D5C303.TabIndex = 111
        Me.D5C303.Text = "Label3"
        Me.D5C303.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C211
        '
        Me.D5C211.BackColor = System.Drawing.Color.White
        Me.D5C211.Location = New System.Drawing.Point(54, 316)
        Me.D5C211.Name = "D5C211"
        Me.D5C211.Size = New System.Drawing.Size(40, 28)
        Me.D5C211.TabIndex = 104
        Me.D5C211.Text = "Label11"
        Me.D5C211.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C302
        '
        Me.D5C302.BackColor = System.Drawing.Color.White
        Me.D5C302.Location = New System.Drawing.Point(100, 46)
        Me.D5C302.Name = "D5C302"
        Me.D5C302.Size = New System.Drawing.Size(40, 28)
        Me.D5C302.TabIndex = 114
        Me.D5C302.Text = "Label2"
        Me.D5C302.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C205
        '
        Me.D5C205.BackColor = System.Drawing.Color.White
        Me.D5C205.Location = New System.Drawing.Point(54, 136)
        Me.D5C205.Name = "D5C205"
        Me.D5C205.Size = New System.Drawing.Size(40, 28)
        Me.D5C205.TabIndex = 94
        Me.D5C205.Text = "Label5"
        Me.D5C205.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C301
        '
        Me.D5C301.BackColor = System.Drawing.Color.White
        Me.D5C301.Location = New System.Drawing.Point(100, 16)
        Me.D5C301.Name = "D5C301"
        Me.D5C301.Size = New System.Drawing.Size(40, 28)
        Me.D5C301.TabIndex = 110
        Me.D5C301.Text = "Label1"
        Me.D5C301.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C119
        '
        Me.D5C119.BackColor = System.Drawing.Color.White
        Me.D5C119.Location = New System.Drawing.Point(8, 556)
        Me.D5C119.Name = "D5C119"
        Me.D5C119.Size = New System.Drawing.Size(40, 28)
        Me.D5C119.TabIndex = 90
        Me.D5C119.Text = "Label21"
        Me.D5C119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C105
        '
        Me.D5C105.BackColor = System.Drawing.Color.White
        Me.D5C105.Location = New System.Drawing.Point(8, 136)
        Me.D5C105.Name = "D5C105"
        Me.D5C105.Size = New System.Drawing.Size(40, 28)
        Me.D5C105.TabIndex = 50
        Me.D5C105.Text = "Label5"
        Me.D5C105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C204
        '
        Me.D5C204.BackColor = System.Drawing.Color.White
        Me.D5C204.Location = New System.Drawing.Point(54, 106)
        Me.D5C204.Name = "D5C204"
        Me.D5C204.Size = New System.Drawing.Size(40, 28)
        Me.D5C204.TabIndex = 94
        Me.D5C204.Text = "Label4"
        Me.D5C204.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C103
        '
        Me.D5C103.BackColor = System.Drawing.Color.White
        Me.D5C103.Location = New System.Drawing.Point(8, 76)
        Me.D5C103.Name = "D5C103"
        Me.D5C103.Size = New System.Drawing.Size(40, 28)
        Me.D5C103.TabIndex = 48
        Me.D5C103.Text = "Label3"
        Me.D5C103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C104
        '
        Me.D5C104.BackColor = System.Drawing.Color.White
        Me.D5C104.Location = New System.Drawing.Point(8, 106)
        Me.D5C104.Name = "D5C104"
        Me.D5C104.Size = New System.Drawing.Size(40, 28)
        Me.D5C104.TabIndex = 51
        Me.D5C104.Text = "Label4"
        Me.D5C104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C203
        '
        Me.D5C203.BackColor = System.Drawing.Color.White
        Me.D5C203.Location = New System.Drawing.Point(54, 76)
        Me.D5C203.Name = "D5C203"
        Me.D5C203.Size = New System.Drawing.Size(40, 28)
        Me.D5C203.TabIndex = 94
        Me.D5C203.Text = "Label3"
        Me.D5C203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C109
        '
        Me.D5C109.BackColor = System.Drawing.Color.White
        Me.D5C109.Location = New System.Drawing.Point(8, 256)
        Me.D5C109.Name = "D5C109"
        Me.D5C109.Size = New System.Drawing.Size(40, 29)
        Me.D5C109.TabIndex = 52
        Me.D5C109.Text = "Label9"
        Me.D5C109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C102
        '
        Me.D5C102.BackColor = System.Drawing.Color.White
        Me.D5C102.Location = New System.Drawing.Point(8, 46)
        Me.D5C102.Name = "D5C102"
        Me.D5C102.Size = New System.Drawing.Size(40, 28)
        Me.D5C102.TabIndex = 47
        Me.D5C102.Text = "Label2"
        Me.D5C102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C202
        '
        Me.D5C202.BackColor = System.Drawing.Color.White
        Me.D5C202.Location = New System.Drawing.Point(54, 46)
        Me.D5C202.Name = "D5C202"
        Me.D5C202.Size = New System.Drawing.Size(40, 28)
        Me.D5C202.TabIndex = 94
        Me.D5C202.Text = "Label2"
        Me.D5C202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C108
        '
        Me.D5C108.BackColor = System.Drawing.Color.White
        Me.D5C108.Location = New System.Drawing.Point(8, 226)
        Me.D5C108.Name = "D5C108"
        Me.D5C108.Size = New System.Drawing.Size(40, 28)
        Me.D5C108.TabIndex = 53
        Me.D5C108.Text = "Label8"
        Me.D5C108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C107
        '
        Me.D5C107.BackColor = System.Drawing.Color.White
        Me.D5C107.Location = New System.Drawing.Point(8, 196)
        Me.D5C107.Name = "D5C107"
        Me.D5C107.Size = New System.Drawing.Size(40, 28)
        Me.D5C107.TabIndex = 54
        Me.D5C107.Text = "Label7"
        Me.D5C107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C201
        '
        Me.D5C201.BackColor = System.Drawing.Color.White
        Me.D5C201.Location = New System.Drawing.Point(54, 16)
        Me.D5C201.Name = "D5C201"
        Me.D5C201.Size = New System.Drawing.Size(40, 28)
        Me.D5C201.TabIndex = 94
        Me.D5C201.Text = "Label1"
        Me.D5C201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C110
        '
        Me.D5C110.BackColor = System.Drawing.Color.White
        Me.D5C110.Location = New System.Drawing.Point(8, 286)
        Me.D5C110.Name = "D5C110"
        Me.D5C110.Size = New System.Drawing.Size(40, 28)
        Me.D5C110.TabIndex = 63
        Me.D5C110.Text = "Label10"
        Me.D5C110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C111
        '
        Me.D5C111.BackColor = System.Drawing.Color.White
        Me.D5C111.Location = New System.Drawing.Point(8, 316)
        Me.D5C111.Name = "D5C111"
        Me.D5C111.Size = New System.Drawing.Size(40, 28)
        Me.D5C111.TabIndex = 62
        Me.D5C111.Text = "Label11"
        Me.D5C111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C118
        '
        Me.D5C118.BackColor = System.Drawing.Color.White
        Me.D5C118.Location = New System.Drawing.Point(8, 526)
        Me.D5C118.Name = "D5C118"
        Me.D5C118.Size = New System.Drawing.Size(40, 28)
        Me.D5C118.TabIndex = 55
        Me.D5C118.Text = "Label18"
        Me.D5C118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C117
        '
        Me.D5C117.BackColor = System.Drawing.Color.White
        Me.D5C117.Location = New System.Drawing.Point(8, 496)
        Me.D5C117.Name = "D5C117"
        Me.D5C117.Size = New System.Drawing.Size(40, 28)
        Me.D5C117.TabIndex = 56
        Me.D5C117.Text = "Label17"
        Me.D5C117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C116
        '
        Me.D5C116.BackColor = System.Drawing.Color.White
        Me.D5C116.Location = New System.Drawing.Point(8, 466)
        Me.D5C116.Name = "D5C116"
        Me.D5C116.Size = New System.Drawing.Size(40, 28)
        Me.D5C116.TabIndex = 57
        Me.D5C116.Text = "Label16"
        Me.D5C116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C115
        '
        Me.D5C115.BackColor = System.Drawing.Color.White
        Me.D5C115.Location = New System.Drawing.Point(8, 436)
        Me.D5C115.Name = "D5C115"
        Me.D5C115.Size = New System.Drawing.Size(40, 28)
        Me.D5C115.TabIndex = 58
        Me.D5C115.Text = "Label15"
        Me.D5C115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C114
        '
        Me.D5C114.BackColor = System.Drawing.Color.White
        Me.D5C114.Location = New System.Drawing.Point(8, 406)
        Me.D5C114.Name = "D5C114"
        Me.D5C114.Size = New System.Drawing.Size(40, 28)
        Me.D5C114.TabIndex = 59
        Me.D5C114.Text = "Label14"
        Me.D5C114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C112
        '
        Me.D5C112.BackColor = System.Drawing.Color.White
        Me.D5C112.Location = New System.Drawing.Point(8, 346)
        Me.D5C112.Name = "D5C112"
        Me.D5C112.Size = New System.Drawing.Size(40, 28)
        Me.D5C112.TabIndex = 61
        Me.D5C112.Text = "Label12"
        Me.D5C112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D5C113
        '
        Me.D5C113.BackColor = System.Drawing.Color.White
        Me.D5C113.Location = New System.Drawing.Point(8, 376)
        Me.D5C113.Name = "D5C113"
        Me.D5C113.Size = New System.Drawing.Size(40, 28)
        Me.D5C113.TabIndex = 60
        Me.D5C113.Text = "Label13"
        Me.D5C113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day6
        '
        Me.Day6.BackColor = System.Drawing.SystemColors.Control
        Me.Day6.Controls.Add(Me.D6C320)
        Me.Day6.Controls.Add(Me.D6C220)
        Me.Day6.Controls.Add(Me.D6C310)
        Me.Day6.Controls.Add(Me.D6C210)
        Me.Day6.Controls.Add(Me.D6C319)
        Me.Day6.Controls.Add(Me.D6C219)
        Me.Day6.Controls.Add(Me.D6C309)
        Me.Day6.Controls.Add(Me.D6C209)
        Me.Day6.Controls.Add(Me.D6C318)
        Me.Day6.Controls.Add(Me.D6C218)
        Me.Day6.Controls.Add(Me.D6C308)
        Me.Day6.Controls.Add(Me.D6C208)
        Me.Day6.Controls.Add(Me.D6C317)
        Me.Day6.Controls.Add(Me.D6C217)
        Me.Day6.Controls.Add(Me.D6C316)
        Me.Day6.Controls.Add(Me.D6C216)
        Me.Day6.Controls.Add(Me.D6C307)
        Me.Day6.Controls.Add(Me.D6C207)
        Me.Day6.Controls.Add(Me.D6C315)
        Me.Day6.Controls.Add(Me.D6C215)
        Me.Day6.Controls.Add(Me.D6C314)
        Me.Day6.Controls.Add(Me.D6C101)
        Me.Day6.Controls.Add(Me.D6C313)
        Me.Day6.Controls.Add(Me.D6C214)
        Me.Day6.Controls.Add(Me.D6C306)
        Me.Day6.Controls.Add(Me.D6C120)
        Me.Day6.Controls.Add(Me.D6C312)
        Me.Day6.Controls.Add(Me.D6C213)
        Me.Day6.Controls.Add(Me.D6C311)
        Me.Day6.Controls.Add(Me.DD6C206)
        Me.Day6.Controls.Add(Me.D6C305)
        Me.Day6.Controls.Add(Me.D6C212)
        Me.Day6.Controls.Add(Me.D6C304)
        Me.Day6.Controls.Add(Me.D6C106)
        Me.Day6.Controls.Add(Me.D6C303)
        Me.Day6.Controls.Add(Me.D6C211)
        Me.Day6.Controls.Add(Me.D6C302)
        Me.Day6.Controls.Add(Me.D6C205)
        Me.Day6.Controls.Add(Me.D6C301)
        Me.Day6.Controls.Add(Me.D6C119)
        Me.Day6.Controls.Add(Me.D6C105)
        Me.Day6.Controls.Add(Me.D6C204)
        Me.Day6.Controls.Add(Me.D6C103)
        Me.Day6.Controls.Add(Me.D6C104)
        Me.Day6.Controls.Add(Me.D6C203)
        Me.Day6.Controls.Add(Me.D6C109)
        Me.Day6.Controls.Add(Me.D6C102)
        Me.Day6.Controls.Add(Me.D6C202)
        Me.Day6.Controls.Add(Me.D6C108)
        Me.Day6.Controls.Add(Me.D6C107)
        Me.Day6.Controls.Add(Me.D6C201)
        Me.Day6.Controls.Add(Me.D6C110)
        Me.Day6.Controls.Add(Me.D6C111)
        Me.Day6.Controls.Add(Me.D6C118)
        Me.Day6.Controls.Add(Me.D6C117)
        Me.Day6.Controls.Add(Me.D6C116)
        Me.Day6.Controls.Add(Me.D6C115)
        Me.Day6.Controls.Add(Me.D6C114)
        Me.Day6.Controls.Add(Me.D6C112)
        Me.Day6.Controls.Add(Me.D6C113)
        Me.Day6.Location = New System.Drawing.Point(880, 90)
        Me.Day6.Name = "Day6"
        Me.Day6.Size = New System.Drawing.Size(144, 616)
        Me.Day6.TabIndex = 131
        Me.Day6.TabStop = False
        '
        'D6C320
        '
        Me.D6C320.BackColor = System.Drawing.Color.White
        Me.D6C320.Location = New System.Drawing.Point(100, 586)
        Me.D6C320.Name = "D6C320"
        Me.D6C320.Size = New System.Drawing.Size(40, 28)
        Me.D6C320.TabIndex = 129
        Me.D6C320.Text = "Label7"
        Me.D6C320.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C220
        '
        Me.D6C220.BackColor = System.Drawing.Color.White
        Me.D6C220.Location = New System.Drawing.Point(54, 586)
        Me.D6C220.Name = "D6C220"
        Me.D6C220.Size = New System.Drawing.Size(40, 28)
        Me.D6C220.TabIndex = 109
        Me.D6C220.Text = "Label7"
        Me.D6C220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C310
        '
        Me.D6C310.BackColor = System.Drawing.Color.White
        Me.D6C310.Location = New System.Drawing.Point(100, 286)
        Me.D6C310.Name = "D6C310"
        Me.D6C310.Size = New System.Drawing.Size(40, 28)
        Me.D6C310.TabIndex = 119
        Me.D6C310.Text = "Label7"
        Me.D6C310.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C210
        '
        Me.D6C210.BackColor = System.Drawing.Color.White
        Me.D6C210.Location = New System.Drawing.Point(54, 286)
        Me.D6C210.Name = "D6C210"
        Me.D6C210.Size = New System.Drawing.Size(40, 28)
        Me.D6C210.TabIndex = 99
        Me.D6C210.Text = "Label7"
        Me.D6C210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C319
        '
        Me.D6C319.BackColor = System.Drawing.Color.White
        Me.D6C319.Location = New System.Drawing.Point(100, 556)
        Me.D6C319.Name = "D6C319"
        Me.D6C319.Size = New System.Drawing.Size(40, 28)
        Me.D6C319.TabIndex = 128
        Me.D6C319.Text = "Label6"
        Me.D6C319.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C219
        '
        Me.D6C219.BackColor = System.Drawing.Color.White
        Me.D6C219.Location = New System.Drawing.Point(54, 556)
        Me.D6C219.Name = "D6C219"
        Me.D6C219.Size = New System.Drawing.Size(40, 28)
        Me.D6C219.TabIndex = 108
        Me.D6C219.Text = "Label126"
        Me.D6C219.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C309
        '
        Me.D6C309.BackColor = System.Drawing.Color.White
        Me.D6C309.Location = New System.Drawing.Point(100, 256)
        Me.D6C309.Name = "D6C309"
        Me.D6C309.Size = New System.Drawing.Size(40, 28)
        Me.D6C309.TabIndex = 118
        Me.D6C309.Text = "Label6"
        Me.D6C309.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C209
        '
        Me.D6C209.BackColor = System.Drawing.Color.White
        Me.D6C209.Location = New System.Drawing.Point(54, 256)
        Me.D6C209.Name = "D6C209"
        Me.D6C209.Size = New System.Drawing.Size(40, 28)
        Me.D6C209.TabIndex = 98
        Me.D6C209.Text = "Label6"
        Me.D6C209.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C318
        '
        Me.D6C318.BackColor = System.Drawing.Color.White
        Me.D6C318.Location = New System.Drawing.Point(100, 526)
        Me.D6C318.Name = "D6C318"
        Me.D6C318.Size = New System.Drawing.Size(40, 28)
        Me.D6C318.TabIndex = 127
        Me.D6C318.Text = "Label5"
        Me.D6C318.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C218
        '
        Me.D6C218.BackColor = System.Drawing.Color.White
        Me.D6C218.Location = New System.Drawing.Point(54, 526)
        Me.D6C218.Name = "D6C218"
        Me.D6C218.Size = New System.Drawing.Size(40, 28)
        Me.D6C218.TabIndex = 107
        Me.D6C218.Text = "Label5"
        Me.D6C218.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C308
        '
        Me.D6C308.BackColor = System.Drawing.Color.White
        Me.D6C308.Location = New System.Drawing.Point(100, 226)
        Me.D6C308.Name = "D6C308"
        Me.D6C308.Size = New System.Drawing.Size(40, 28)
        Me.D6C308.TabIndex = 117
        Me.D6C308.Text = "Label5"
        Me.D6C308.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C208
        '
        Me.D6C208.BackColor = System.Drawing.Color.White
        Me.D6C208.Location = New System.Drawing.Point(54, 226)
        Me.D6C208.Name = "D6C208"
        Me.D6C208.Size = New System.Drawing.Size(40, 28)
        Me.D6C208.TabIndex = 97
        Me.D6C208.Text = "Label5"
        Me.D6C208.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C317
        '
        Me.D6C317.BackColor = System.Drawing.Color.White
        Me.D6C317.Location = New System.Drawing.Point(100, 496)
        Me.D6C317.Name = "D6C317"
        Me.D6C317.Size = New System.Drawing.Size(40, 28)
        Me.D6C317.TabIndex = 126
        Me.D6C317.Text = "Label7"
        Me.D6C317.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C217
        '
        Me.D6C217.BackColor = System.Drawing.Color.White
        Me.D6C217.Location = New System.Drawing.Point(54, 496)
        Me.D6C217.Name = "D6C217"
        Me.D6C217.Size = New System.Drawing.Size(40, 28)
        Me.D6C217.TabIndex = 106
        Me.D6C217.Text = "Label7"
        Me.D6C217.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C316
        '
        Me.D6C316.BackColor = System.Drawing.Color.White
        Me.D6C316.Location = New System.Drawing.Point(100, 466)
        Me.D6C316.Name = "D6C316"
        Me.D6C316.Size = New System.Drawing.Size(40, 28)
        Me.D6C316.TabIndex = 125
        Me.D6C316.Text = "Label6"
        Me.D6C316.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C216
        '
        Me.D6C216.BackColor = System.Drawing.Color.White
        Me.D6C216.Location = New System.Drawing.Point(54, 466)
        Me.D6C216.Name = "D6C216"
        Me.D6C216.Size = New System.Drawing.Size(40, 28)
        Me.D6C216.TabIndex = 105
        Me.D6C216.Text = "Label6"
        Me.D6C216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C307
        '
        Me.D6C307.BackColor = System.Drawing.Color.White
        Me.D6C307.Location = New System.Drawing.Point(100, 196)
        Me.D6C307.Name = "D6C307"
        Me.D6C307.Size = New System.Drawing.Size(40, 28)
        Me.D6C307.TabIndex = 116
        Me.D6C307.Text = "Label7"
        Me.D6C307.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C207
        '
        Me.D6C207.BackColor = System.Drawing.Color.White
        Me.D6C207.Location = New System.Drawing.Point(54, 196)
        Me.D6C207.Name = "D6C207"
        Me.D6C207.Size = New System.Drawing.Size(40, 28)
        Me.D6C207.TabIndex = 96
        Me.D6C207.Text = "Label7"
        Me.D6C207.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C315
        '
        Me.D6C315.BackColor = System.Drawing.Color.White
        Me.D6C315.Location = New System.Drawing.Point(100, 436)
        Me.D6C315.Name = "D6C315"
        Me.D6C315.Size = New System.Drawing.Size(40, 28)
        Me.D6C315.TabIndex = 120
        Me.D6C315.Text = "Label5"
        Me.D6C315.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C215
        '
        Me.D6C215.BackColor = System.Drawing.Color.White
        Me.D6C215.Location = New System.Drawing.Point(54, 436)
        Me.D6C215.Name = "D6C215"
        Me.D6C215.Size = New System.Drawing.Size(40, 28)
        Me.D6C215.TabIndex = 100
        Me.D6C215.Text = "Label5"
        Me.D6C215.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C314
        '
        Me.D6C314.BackColor = System.Drawing.Color.White
        Me.D6C314.Location = New System.Drawing.Point(100, 406)
        Me.D6C314.Name = "D6C314"
        Me.D6C314.Size = New System.Drawing.Size(40, 28)
        Me.D6C314.TabIndex = 121
        Me.D6C314.Text = "Label4"
        Me.D6C314.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C101
        '
        Me.D6C101.BackColor = System.Drawing.Color.White
        Me.D6C101.Location = New System.Drawing.Point(8, 16)
        Me.D6C101.Name = "D6C101"
        Me.D6C101.Size = New System.Drawing.Size(40, 28)
        Me.D6C101.TabIndex = 46
        Me.D6C101.Text = "Label1"
        Me.D6C101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C313
        '
        Me.D6C313.BackColor = System.Drawing.Color.White
        Me.D6C313.Location = New System.Drawing.Point(100, 376)
        Me.D6C313.Name = "D6C313"
        Me.D6C313.Size = New System.Drawing.Size(40, 28)
        Me.D6C313.TabIndex = 122
        Me.D6C313.Text = "Label3"
        Me.D6C313.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C214
        '
        Me.D6C214.BackColor = System.Drawing.Color.White
        Me.D6C214.Location = New System.Drawing.Point(54, 406)
        Me.D6C214.Name = "D6C214"
        Me.D6C214.Size = New System.Drawing.Size(40, 28)
        Me.D6C214.TabIndex = 101
        Me.D6C214.Text = "Label4"
        Me.D6C214.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C306
        '
        Me.D6C306.BackColor = System.Drawing.Color.White
        Me.D6C306.Location = New System.Drawing.Point(100, 166)
        Me.D6C306.Name = "D6C306"
        Me.D6C306.Size = New System.Drawing.Size(40, 28)
        Me.D6C306.TabIndex = 115
        Me.D6C306.Text = "Label6"
        Me.D6C306.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C120
        '
        Me.D6C120.BackColor = System.Drawing.Color.White
        Me.D6C120.Location = New System.Drawing.Point(8, 586)
        Me.D6C120.Name = "D6C120"
        Me.D6C120.Size = New System.Drawing.Size(40, 28)
        Me.D6C120.TabIndex = 91
        Me.D6C120.Text = "Label22"
        Me.D6C120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C312
        '
        Me.D6C312.BackColor = System.Drawing.Color.White
    End Sub
End Class
