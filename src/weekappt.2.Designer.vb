Partial Class weekappt
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'D1C308
        '
        Me.D1C308.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C208
        '
        Me.D1C208.BackColor = System.Drawing.Color.White
        Me.D1C208.Location = New System.Drawing.Point(54, 226)
        Me.D1C208.Name = "D1C208"
        Me.D1C208.Size = New System.Drawing.Size(40, 28)
        Me.D1C208.TabIndex = 97
        Me.D1C208.Text = "Label5"
        Me.D1C208.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C317
        '
        Me.D1C317.BackColor = System.Drawing.Color.White
        Me.D1C317.Location = New System.Drawing.Point(100, 496)
        Me.D1C317.Name = "D1C317"
        Me.D1C317.Size = New System.Drawing.Size(40, 28)
        Me.D1C317.TabIndex = 126
        Me.D1C317.Text = "Label7"
        Me.D1C317.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C217
        '
        Me.D1C217.BackColor = System.Drawing.Color.White
        Me.D1C217.Location = New System.Drawing.Point(54, 496)
        Me.D1C217.Name = "D1C217"
        Me.D1C217.Size = New System.Drawing.Size(40, 28)
        Me.D1C217.TabIndex = 106
        Me.D1C217.Text = "Label7"
        Me.D1C217.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C316
        '
        Me.D1C316.BackColor = System.Drawing.Color.White
        Me.D1C316.Location = New System.Drawing.Point(100, 466)
        Me.D1C316.Name = "D1C316"
        Me.D1C316.Size = New System.Drawing.Size(40, 28)
        Me.D1C316.TabIndex = 125
        Me.D1C316.Text = "Label6"
        Me.D1C316.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C216
        '
        Me.D1C216.BackColor = System.Drawing.Color.White
        Me.D1C216.Location = New System.Drawing.Point(54, 466)
        Me.D1C216.Name = "D1C216"
        Me.D1C216.Size = New System.Drawing.Size(40, 28)
        Me.D1C216.TabIndex = 105
        Me.D1C216.Text = "Label6"
        Me.D1C216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C307
        '
        Me.D1C307.BackColor = System.Drawing.Color.White
        Me.D1C307.Location = New System.Drawing.Point(100, 196)
        Me.D1C307.Name = "D1C307"
        Me.D1C307.Size = New System.Drawing.Size(40, 28)
        Me.D1C307.TabIndex = 116
        Me.D1C307.Text = "Label7"
        Me.D1C307.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C207
        '
        Me.D1C207.BackColor = System.Drawing.Color.White
        Me.D1C207.Location = New System.Drawing.Point(54, 196)
        Me.D1C207.Name = "D1C207"
        Me.D1C207.Size = New System.Drawing.Size(40, 28)
        Me.D1C207.TabIndex = 96
        Me.D1C207.Text = "Label7"
        Me.D1C207.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C315
        '
        Me.D1C315.BackColor = System.Drawing.Color.White
        Me.D1C315.Location = New System.Drawing.Point(100, 436)
        Me.D1C315.Name = "D1C315"
        Me.D1C315.Size = New System.Drawing.Size(40, 28)
        Me.D1C315.TabIndex = 120
        Me.D1C315.Text = "Label5"
        Me.D1C315.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C215
        '
        Me.D1C215.BackColor = System.Drawing.Color.White
        Me.D1C215.Location = New System.Drawing.Point(54, 436)
        Me.D1C215.Name = "D1C215"
        Me.D1C215.Size = New System.Drawing.Size(40, 28)
        Me.D1C215.TabIndex = 100
        Me.D1C215.Text = "Label5"
        Me.D1C215.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C314
        '
        Me.D1C314.BackColor = System.Drawing.Color.White
        Me.D1C314.Location = New System.Drawing.Point(100, 406)
        Me.D1C314.Name = "D1C314"
        Me.D1C314.Size = New System.Drawing.Size(40, 28)
        Me.D1C314.TabIndex = 121
        Me.D1C314.Text = "Label4"
        Me.D1C314.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C313
        '
        Me.D1C313.BackColor = System.Drawing.Color.White
        Me.D1C313.Location = New System.Drawing.Point(100, 376)
        Me.D1C313.Name = "D1C313"
        Me.D1C313.Size = New System.Drawing.Size(40, 28)
        Me.D1C313.TabIndex = 122
        Me.D1C313.Text = "Label3"
        Me.D1C313.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C214
        '
        Me.D1C214.BackColor = System.Drawing.Color.White
        Me.D1C214.Location = New System.Drawing.Point(54, 406)
        Me.D1C214.Name = "D1C214"
        Me.D1C214.Size = New System.Drawing.Size(40, 28)
        Me.D1C214.TabIndex = 101
        Me.D1C214.Text = "Label4"
        Me.D1C214.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C306
        '
        Me.D1C306.BackColor = System.Drawing.Color.White
        Me.D1C306.Location = New System.Drawing.Point(100, 166)
        Me.D1C306.Name = "D1C306"
        Me.D1C306.Size = New System.Drawing.Size(40, 28)
        Me.D1C306.TabIndex = 115
        Me.D1C306.Text = "Label6"
        Me.D1C306.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C312
        '
        Me.D1C312.BackColor = System.Drawing.Color.White
        Me.D1C312.Location = New System.Drawing.Point(100, 346)
        Me.D1C312.Name = "D1C312"
        Me.D1C312.Size = New System.Drawing.Size(40, 28)
        Me.D1C312.TabIndex = 123
        Me.D1C312.Text = "Label2"
        Me.D1C312.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C213
        '
        Me.D1C213.BackColor = System.Drawing.Color.White
        Me.D1C213.Location = New System.Drawing.Point(54, 376)
        Me.D1C213.Name = "D1C213"
        Me.D1C213.Size = New System.Drawing.Size(40, 28)
        Me.D1C213.TabIndex = 102
        Me.D1C213.Text = "Label3"
        Me.D1C213.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C311
        '
        Me.D1C311.BackColor = System.Drawing.Color.White
        Me.D1C311.Location = New System.Drawing.Point(100, 316)
        Me.D1C311.Name = "D1C311"
        Me.D1C311.Size = New System.Drawing.Size(40, 28)
        Me.D1C311.TabIndex = 124
        Me.D1C311.Text = "Label11"
        Me.D1C311.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C206
        '
        Me.D1C206.BackColor = System.Drawing.Color.White
        Me.D1C206.Location = New System.Drawing.Point(54, 166)
        Me.D1C206.Name = "D1C206"
        Me.D1C206.Size = New System.Drawing.Size(40, 28)
        Me.D1C206.TabIndex = 95
        Me.D1C206.Text = "Label6"
        Me.D1C206.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C305
        '
        Me.D1C305.BackColor = System.Drawing.Color.White
        Me.D1C305.Location = New System.Drawing.Point(100, 136)
        Me.D1C305.Name = "D1C305"
        Me.D1C305.Size = New System.Drawing.Size(40, 28)
        Me.D1C305.TabIndex = 113
        Me.D1C305.Text = "Label5"
        Me.D1C305.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C212
        '
        Me.D1C212.BackColor = System.Drawing.Color.White
        Me.D1C212.Location = New System.Drawing.Point(54, 346)
        Me.D1C212.Name = "D1C212"
        Me.D1C212.Size = New System.Drawing.Size(40, 28)
        Me.D1C212.TabIndex = 103
        Me.D1C212.Text = "Label2"
        Me.D1C212.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C304
        '
        Me.D1C304.BackColor = System.Drawing.Color.White
        Me.D1C304.Location = New System.Drawing.Point(100, 106)
        Me.D1C304.Name = "D1C304"
        Me.D1C304.Size = New System.Drawing.Size(40, 28)
        Me.D1C304.TabIndex = 112
        Me.D1C304.Text = "Label4"
        Me.D1C304.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C303
        '
        Me.D1C303.BackColor = System.Drawing.Color.White
        Me.D1C303.Location = New System.Drawing.Point(100, 76)
        Me.D1C303.Name = "D1C303"
        Me.D1C303.Size = New System.Drawing.Size(40, 28)
        Me.D1C303.TabIndex = 111
        Me.D1C303.Text = "Label3"
        Me.D1C303.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C211
        '
        Me.D1C211.BackColor = System.Drawing.Color.White
        Me.D1C211.Location = New System.Drawing.Point(54, 316)
        Me.D1C211.Name = "D1C211"
        Me.D1C211.Size = New System.Drawing.Size(40, 28)
        Me.D1C211.TabIndex = 104
        Me.D1C211.Text = "Label11"
        Me.D1C211.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C302
        '
        Me.D1C302.BackColor = System.Drawing.Color.White
        Me.D1C302.Location = New System.Drawing.Point(100, 46)
        Me.D1C302.Name = "D1C302"
        Me.D1C302.Size = New System.Drawing.Size(40, 28)
        Me.D1C302.TabIndex = 114
        Me.D1C302.Text = "Label2"
        Me.D1C302.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C205
        '
        Me.D1C205.BackColor = System.Drawing.Color.White
        Me.D1C205.Location = New System.Drawing.Point(54, 136)
        Me.D1C205.Name = "D1C205"
        Me.D1C205.Size = New System.Drawing.Size(40, 28)
        Me.D1C205.TabIndex = 94
        Me.D1C205.Text = "Label5"
        Me.D1C205.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C301
        '
        Me.D1C301.BackColor = System.Drawing.Color.White
        Me.D1C301.Location = New System.Drawing.Point(100, 16)
        Me.D1C301.Name = "D1C301"
        Me.D1C301.Size = New System.Drawing.Size(40, 28)
        Me.D1C301.TabIndex = 110
        Me.D1C301.Text = "Label1"
        Me.D1C301.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C204
        '
        Me.D1C204.BackColor = System.Drawing.Color.White
        Me.D1C204.Location = New System.Drawing.Point(54, 106)
        Me.D1C204.Name = "D1C204"
        Me.D1C204.Size = New System.Drawing.Size(40, 28)
        Me.D1C204.TabIndex = 94
        Me.D1C204.Text = "Label4"
        Me.D1C204.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C203
        '
        Me.D1C203.BackColor = System.Drawing.Color.White
        Me.D1C203.Location = New System.Drawing.Point(54, 76)
        Me.D1C203.Name = "D1C203"
        Me.D1C203.Size = New System.Drawing.Size(40, 28)
        Me.D1C203.TabIndex = 94
        Me.D1C203.Text = "Label3"
        Me.D1C203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C202
        '
        Me.D1C202.BackColor = System.Drawing.Color.White
        Me.D1C202.Location = New System.Drawing.Point(54, 46)
        Me.D1C202.Name = "D1C202"
        Me.D1C202.Size = New System.Drawing.Size(40, 28)
        Me.D1C202.TabIndex = 94
        Me.D1C202.Text = "Label2"
        Me.D1C202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C201
        '
        Me.D1C201.BackColor = System.Drawing.Color.White
        Me.D1C201.Location = New System.Drawing.Point(54, 16)
        Me.D1C201.Name = "D1C201"
        Me.D1C201.Size = New System.Drawing.Size(40, 28)
        Me.D1C201.TabIndex = 94
        Me.D1C201.Text = "Label1"
        Me.D1C201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day2
        '
        Me.Day2.BackColor = System.Drawing.SystemColors.Control
        Me.Day2.Controls.Add(Me.D2C320)
        Me.Day2.Controls.Add(Me.D2C220)
        Me.Day2.Controls.Add(Me.D2C310)
        Me.Day2.Controls.Add(Me.D2C210)
        Me.Day2.Controls.Add(Me.D2C319)
        Me.Day2.Controls.Add(Me.D2C219)
        Me.Day2.Controls.Add(Me.D2C309)
        Me.Day2.Controls.Add(Me.D2C209)
        Me.Day2.Controls.Add(Me.D2C318)
        Me.Day2.Controls.Add(Me.D2C218)
        Me.Day2.Controls.Add(Me.D2C308)
        Me.Day2.Controls.Add(Me.D2C208)
        Me.Day2.Controls.Add(Me.D2C317)
        Me.Day2.Controls.Add(Me.D2C217)
        Me.Day2.Controls.Add(Me.D2C316)
        Me.Day2.Controls.Add(Me.D2C216)
        Me.Day2.Controls.Add(Me.D2C307)
        Me.Day2.Controls.Add(Me.D2C207)
        Me.Day2.Controls.Add(Me.D2C315)
        Me.Day2.Controls.Add(Me.D2C215)
        Me.Day2.Controls.Add(Me.D2C314)
        Me.Day2.Controls.Add(Me.D2C101)
        Me.Day2.Controls.Add(Me.D2C313)
        Me.Day2.Controls.Add(Me.D2C214)
        Me.Day2.Controls.Add(Me.D2C306)
        Me.Day2.Controls.Add(Me.D2C120)
        Me.Day2.Controls.Add(Me.D2C312)
        Me.Day2.Controls.Add(Me.D2C213)
        Me.Day2.Controls.Add(Me.D2C311)
        Me.Day2.Controls.Add(Me.D2C206)
        Me.Day2.Controls.Add(Me.D2C305)
        Me.Day2.Controls.Add(Me.D2C212)
        Me.Day2.Controls.Add(Me.D2C304)
        Me.Day2.Controls.Add(Me.D2C106)
        Me.Day2.Controls.Add(Me.D2C303)
        Me.Day2.Controls.Add(Me.D2C211)
        Me.Day2.Controls.Add(Me.D2C302)
        Me.Day2.Controls.Add(Me.D2C205)
        Me.Day2.Controls.Add(Me.D2C301)
        Me.Day2.Controls.Add(Me.D2C119)
        Me.Day2.Controls.Add(Me.D2C105)
        Me.Day2.Controls.Add(Me.D2C204)
        Me.Day2.Controls.Add(Me.D2C103)
        Me.Day2.Controls.Add(Me.D2C104)
        Me.Day2.Controls.Add(Me.D2C203)
        Me.Day2.Controls.Add(Me.D2C109)
        Me.Day2.Controls.Add(Me.D2C102)
        Me.Day2.Controls.Add(Me.D2C202)
        Me.Day2.Controls.Add(Me.D2C108)
        Me.Day2.Controls.Add(Me.D2C107)
        Me.Day2.Controls.Add(Me.D2C201)
        Me.Day2.Controls.Add(Me.D2C110)
        Me.Day2.Controls.Add(Me.D2C111)
        Me.Day2.Controls.Add(Me.D2C118)
        Me.Day2.Controls.Add(Me.D2C117)
        Me.Day2.Controls.Add(Me.D2C116)
        Me.Day2.Controls.Add(Me.D2C115)
        Me.Day2.Controls.Add(Me.D2C114)
        Me.Day2.Controls.Add(Me.D2C112)
        Me.Day2.Controls.Add(Me.D2C113)
        Me.Day2.Location = New System.Drawing.Point(286, 90)
        Me.Day2.Name = "Day2"
        Me.Day2.Size = New System.Drawing.Size(144, 616)
        Me.Day2.TabIndex = 95
        Me.Day2.TabStop = False
        '
        'D2C320
        '
        Me.D2C320.BackColor = System.Drawing.Color.White
        Me.D2C320.Location = New System.Drawing.Point(100, 586)
        Me.D2C320.Name = "D2C320"
        Me.D2C320.Size = New System.Drawing.Size(40, 28)
        Me.D2C320.TabIndex = 129
        Me.D2C320.Text = "Label7"
        Me.D2C320.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C220
        '
        Me.D2C220.BackColor = System.Drawing.Color.White
        Me.D2C220.Location = New System.Drawing.Point(54, 586)
        Me.D2C220.Name = "D2C220"
        Me.D2C220.Size = New System.Drawing.Size(40, 28)
        Me.D2C220.TabIndex = 109
        Me.D2C220.Text = "Label7"
        Me.D2C220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C310
        '
        Me.D2C310.BackColor = System.Drawing.Color.White
        Me.D2C310.Location = New System.Drawing.Point(100, 286)
        Me.D2C310.Name = "D2C310"
        Me.D2C310.Size = New System.Drawing.Size(40, 28)
        Me.D2C310.TabIndex = 119
        Me.D2C310.Text = "Label7"
        Me.D2C310.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C210
        '
        Me.D2C210.BackColor = System.Drawing.Color.White
        Me.D2C210.Location = New System.Drawing.Point(54, 286)
        Me.D2C210.Name = "D2C210"
        Me.D2C210.Size = New System.Drawing.Size(40, 28)
        Me.D2C210.TabIndex = 99
        Me.D2C210.Text = "Label7"
        Me.D2C210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C319
        '
        Me.D2C319.BackColor = System.Drawing.Color.White
        Me.D2C319.Location = New System.Drawing.Point(100, 556)
        Me.D2C319.Name = "D2C319"
        Me.D2C319.Size = New System.Drawing.Size(40, 28)
        Me.D2C319.TabIndex = 128
        Me.D2C319.Text = "Label6"
        Me.D2C319.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C219
        '
        Me.D2C219.BackColor = System.Drawing.Color.White
        Me.D2C219.Location = New System.Drawing.Point(54, 556)
        Me.D2C219.Name = "D2C219"
        Me.D2C219.Size = New System.Drawing.Size(40, 28)
        Me.D2C219.TabIndex = 108
        Me.D2C219.Text = "Label6"
        Me.D2C219.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C309
        '
        Me.D2C309.BackColor = System.Drawing.Color.White
        Me.D2C309.Location = New System.Drawing.Point(100, 256)
        Me.D2C309.Name = "D2C309"
        Me.D2C309.Size = New System.Drawing.Size(40, 28)
        Me.D2C309.TabIndex = 118
        Me.D2C309.Text = "Label6"
        Me.D2C309.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C209
        '
        Me.D2C209.BackColor = System.Drawing.Color.White
        Me.D2C209.Location = New System.Drawing.Point(54, 256)
        Me.D2C209.Name = "D2C209"
        Me.D2C209.Size = New System.Drawing.Size(40, 28)
        Me.D2C209.TabIndex = 98
        Me.D2C209.Text = "Label6"
        Me.D2C209.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C318
        '
        Me.D2C318.BackColor = System.Drawing.Color.White
        Me.D2C318.Location = New System.Drawing.Point(100, 526)
        Me.D2C318.Name = "D2C318"
        Me.D2C318.Size = New System.Drawing.Size(40, 28)
        Me.D2C318.TabIndex = 127
        Me.D2C318.Text = "Label5"
        Me.D2C318.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C218
        '
        Me.D2C218.BackColor = System.Drawing.Color.White
        Me.D2C218.Location = New System.Drawing.Point(54, 526)
        Me.D2C218.Name = "D2C218"
        Me.D2C218.Size = New System.Drawing.Size(40, 28)
        Me.D2C218.TabIndex = 107
        Me.D2C218.Text = "Label5"
        Me.D2C218.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C308
        '
        Me.D2C308.BackColor = System.Drawing.Color.White
        Me.D2C308.Location = New System.Drawing.Point(100, 226)
        Me.D2C308.Name = "D2C308"
        Me.D2C308.Size = New System.Drawing.Size(40, 28)
        Me.D2C308.TabIndex = 117
        Me.D2C308.Text = "Label5"
        Me.D2C308.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C208
        '
        Me.D2C208.BackColor = System.Drawing.Color.White
        Me.D2C208.Location = New System.Drawing.Point(54, 226)
        Me.D2C208.Name = "D2C208"
        Me.D2C208.Size = New System.Drawing.Size(40, 28)
        Me.D2C208.TabIndex = 97
        Me.D2C208.Text = "Label5"
        Me.D2C208.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C317
        '
        Me.D2C317.BackColor = System.Drawing.Color.White
        Me.D2C317.Location = New System.Drawing.Point(100, 496)
        Me.D2C317.Name = "D2C317"
        Me.D2C317.Size = New System.Drawing.Size(40, 28)
        Me.D2C317.TabIndex = 126
        Me.D2C317.Text = "Label7"
        Me.D2C317.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C217
        '
        Me.D2C217.BackColor = System.Drawing.Color.White
        Me.D2C217.Location = New System.Drawing.Point(54, 496)
        Me.D2C217.Name = "D2C217"
        Me.D2C217.Size = New System.Drawing.Size(40, 28)
        Me.D2C217.TabIndex = 106
        Me.D2C217.Text = "Label7"
        Me.D2C217.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C316
        '
        Me.D2C316.BackColor = System.Drawing.Color.White
        Me.D2C316.Location = New System.Drawing.Point(100, 466)
        Me.D2C316.Name = "D2C316"
        Me.D2C316.Size = New System.Drawing.Size(40, 28)
        Me.D2C316.TabIndex = 125
        Me.D2C316.Text = "Label6"
        Me.D2C316.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C216
        '
        Me.D2C216.BackColor = System.Drawing.Color.White
        Me.D2C216.Location = New System.Drawing.Point(54, 466)
        Me.D2C216.Name = "D2C216"
        Me.D2C216.Size = New System.Drawing.Size(40, 28)
        Me.D2C216.TabIndex = 105
        Me.D2C216.Text = "Label6"
        Me.D2C216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C307
        '
        Me.D2C307.BackColor = System.Drawing.Color.White
        Me.D2C307.Location = New System.Drawing.Point(100, 196)
        Me.D2C307.Name = "D2C307"
        Me.D2C307.Size = New System.Drawing.Size(40, 28)
        Me.D2C307.TabIndex = 116
        Me.D2C307.Text = "Label7"
        Me.D2C307.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C207
        '
        Me.D2C207.BackColor = System.Drawing.Color.White
        Me.D2C207.Location = New System.Drawing.Point(54, 196)
        Me.D2C207.Name = "D2C207"
        Me.D2C207.Size = New System.Drawing.Size(40, 28)
        Me.D2C207.TabIndex = 96
        Me.D2C207.Text = "Label7"
        Me.D2C207.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C315
        '
        Me.D2C315.BackColor = System.Drawing.Color.White
        Me.D2C315.Location = New System.Drawing.Point(100, 436)
        Me.D2C315.Name = "D2C315"
        Me.D2C315.Size = New System.Drawing.Size(40, 28)
        Me.D2C315.TabIndex = 120
        Me.D2C315.Text = "Label5"
        Me.D2C315.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C215
        '
        Me.D2C215.BackColor = System.Drawing.Color.White
        Me.D2C215.Location = New System.Drawing.Point(54, 436)
        Me.D2C215.Name = "D2C215"
        Me.D2C215.Size = New System.Drawing.Size(40, 28)
        Me.D2C215.TabIndex = 100
        Me.D2C215.Text = "Label5"
        Me.D2C215.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C314
        '
        Me.D2C314.BackColor = System.Drawing.Color.White
        Me.D2C314.Location = New System.Drawing.Point(100, 406)
        Me.D2C314.Name = "D2C314"
        Me.D2C314.Size = New System.Drawing.Size(40, 28)
        Me.D2C314.TabIndex = 121
        Me.D2C314.Text = "Label4"
        Me.D2C314.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C101
        '
        Me.D2C101.BackColor = System.Drawing.Color.White
        Me.D2C101.Location = New System.Drawing.Point(8, 16)
        Me.D2C101.Name = "D2C101"
        Me.D2C101.Size = New System.Drawing.Size(40, 28)
        Me.D2C101.TabIndex = 46
        Me.D2C101.Text = "Label1"
        Me.D2C101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C313
        '
        Me.D2C313.BackColor = System.Drawing.Color.White
        Me.D2C313.Location = New System.Drawing.Point(100, 376)
        Me.D2C313.Name = "D2C313"
        Me.D2C313.Size = New System.Drawing.Size(40, 28)
        Me.D2C313.TabIndex = 122
        Me.D2C313.Text = "Label3"
        Me.D2C313.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C214
        '
        Me.D2C214.BackColor = System.Drawing.Color.White
        Me.D2C214.Location = New System.Drawing.Point(54, 406)
        Me.D2C214.Name = "D2C214"
        Me.D2C214.Size = New System.Drawing.Size(40, 28)
        Me.D2C214.TabIndex = 101
        Me.D2C214.Text = "Label4"
        Me.D2C214.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C306
        '
        Me.D2C306.BackColor = System.Drawing.Color.White
        Me.D2C306.Location = New System.Drawing.Point(100, 166)
        Me.D2C306.Name = "D2C306"
        Me.D2C306.Size = New System.Drawing.Size(40, 28)
        Me.D2C306.TabIndex = 115
        Me.D2C306.Text = "Label6"
        Me.D2C306.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C120
        '
        Me.D2C120.BackColor = System.Drawing.Color.White
        Me.D2C120.Location = New System.Drawing.Point(8, 586)
        Me.D2C120.Name = "D2C120"
        Me.D2C120.Size = New System.Drawing.Size(40, 28)
        Me.D2C120.TabIndex = 91
        Me.D2C120.Text = "Label22"
        Me.D2C120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C312
        '
        Me.D2C312.BackColor = System.Drawing.Color.White
        Me.D2C312.Location = New System.Drawing.Point(100, 346)
        Me.D2C312.Name = "D2C312"
        Me.D2C312.Size = New System.Drawing.Size(40, 28)
        Me.D2C312.TabIndex = 123
        Me.D2C312.Text = "Label2"
        Me.D2C312.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C213
        '
        Me.D2C213.BackColor = System.Drawing.Color.White
        Me.D2C213.Location = New System.Drawing.Point(54, 376)
        Me.D2C213.Name = "D2C213"
        Me.D2C213.Size = New System.Drawing.Size(40, 28)
        Me.D2C213.TabIndex = 102
        Me.D2C213.Text = "Label3"
        Me.D2C213.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C311
        '
        Me.D2C311.BackColor = System.Drawing.Color.White
        Me.D2C311.Location = New System.Drawing.Point(100, 316)
        Me.D2C311.Name = "D2C311"
        Me.D2C311.Size = New System.Drawing.Size(40, 28)
        Me.D2C311.TabIndex = 124
        Me.D2C311.Text = "Label11"
        Me.D2C311.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C206
        '
        Me.D2C206.BackColor = System.Drawing.Color.White
        Me.D2C206.Location = New System.Drawing.Point(54, 166)
        Me.D2C206.Name = "D2C206"
        Me.D2C206.Size = New System.Drawing.Size(40, 28)
        Me.D2C206.TabIndex = 95
        Me.D2C206.Text = "Label6"
        Me.D2C206.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C305
        '
        Me.D2C305.BackColor = System.Drawing.Color.White
        Me.D2C305.Location = New System.Drawing.Point(100, 136)
        Me.D2C305.Name = "D2C305"
        Me.D2C305.Size = New System.Drawing.Size(40, 28)
        Me.D2C305.TabIndex = 113
        Me.D2C305.Text = "Label5"
        Me.D2C305.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C212
        '
        Me.D2C212.BackColor = System.Drawing.Color.White
        Me.D2C212.Location = New System.Drawing.Point(54, 346)
        Me.D2C212.Name = "D2C212"
        Me.D2C212.Size = New System.Drawing.Size(40, 28)
        Me.D2C212.TabIndex = 103
        Me.D2C212.Text = "Label2"
        Me.D2C212.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C304
        '
        Me.D2C304.BackColor = System.Drawing.Color.White
        Me.D2C304.Location = New System.Drawing.Point(100, 106)
        Me.D2C304.Name = "D2C304"
        Me.D2C304.Size = New System.Drawing.Size(40, 28)
        Me.D2C304.TabIndex = 112
        Me.D2C304.Text = "Label4"
        Me.D2C304.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C106
        '
        Me.D2C106.BackColor = System.Drawing.Color.White
        Me.D2C106.Location = New System.Drawing.Point(8, 166)
        Me.D2C106.Name = "D2C106"
        Me.D2C106.Size = New System.Drawing.Size(40, 28)
        Me.D2C106.TabIndex = 49
        Me.D2C106.Text = "Label6"
        Me.D2C106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C303
        '
        Me.D2C303.BackColor = System.Drawing.Color.White
        Me.D2C303.Location = New System.Drawing.Point(100, 76)
        Me.D2C303.Name = "D2C303"
        Me.D2C303.Size = New System.Drawing.Size(40, 28)
        Me.D2C303.TabIndex = 111
        Me.D2C303.Text = "Label3"
        Me.D2C303.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C211
        '
        Me.D2C211.BackColor = System.Drawing.Color.White
        Me.D2C211.Location = New System.Drawing.Point(54, 316)
        Me.D2C211.Name = "D2C211"
        Me.D2C211.Size = New System.Drawing.Size(40, 28)
        Me.D2C211.TabIndex = 104
        Me.D2C211.Text = "Label11"
        Me.D2C211.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C302
        '
        Me.D2C302.BackColor = System.Drawing.Color.White
        Me.D2C302.Location = New System.Drawing.Point(100, 46)
        Me.D2C302.Name = "D2C302"
        Me.D2C302.Size = New System.Drawing.Size(40, 28)
        Me.D2C302.TabIndex = 114
        Me.D2C302.Text = "Label2"
        Me.D2C302.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C205
        '
        Me.D2C205.BackColor = System.Drawing.Color.White
        Me.D2C205.Location = New System.Drawing.Point(54, 136)
        Me.D2C205.Name = "D2C205"
        Me.D2C205.Size = New System.Drawing.Size(40, 28)
        Me.D2C205.TabIndex = 94
        Me.D2C205.Text = "Label5"
        Me.D2C205.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C301
        '
        Me.D2C301.BackColor = System.Drawing.Color.White
        Me.D2C301.Location = New System.Drawing.Point(100, 16)
        Me.D2C301.Name = "D2C301"
        Me.D2C301.Size = New System.Drawing.Size(40, 28)
        Me.D2C301.TabIndex = 110
        Me.D2C301.Text = "Label1"
        Me.D2C301.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C119
        '
        Me.D2C119.BackColor = System.Drawing.Color.White
        Me.D2C119.Location = New System.Drawing.Point(8, 556)
        Me.D2C119.Name = "D2C119"
        Me.D2C119.Size = New System.Drawing.Size(40, 28)
        Me.D2C119.TabIndex = 90
        Me.D2C119.Text = "Label21"
        Me.D2C119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C105
        '
        Me.D2C105.BackColor = System.Drawing.Color.White
        Me.D2C105.Location = New System.Drawing.Point(8, 136)
        Me.D2C105.Name = "D2C105"
        Me.D2C105.Size = New System.Drawing.Size(40, 28)
        Me.D2C105.TabIndex = 50
        Me.D2C105.Text = "Label5"
        Me.D2C105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C204
        '
        Me.D2C204.BackColor = System.Drawing.Color.White
        Me.D2C204.Location = New System.Drawing.Point(54, 106)
        Me.D2C204.Name = "D2C204"
        Me.D2C204.Size = New System.Drawing.Size(40, 28)
        Me.D2C204.TabIndex = 94
        Me.D2C204.Text = "Label4"
        Me.D2C204.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C103
        '
        Me.D2C103.BackColor = System.Drawing.Color.White
        Me.D2C103.Location = New System.Drawing.Point(8, 76)
        Me.D2C103.Name = "D2C103"
        Me.D2C103.Size = New System.Drawing.Size(40, 28)
        Me.D2C103.TabIndex = 48
        Me.D2C103.Text = "Label3"
        Me.D2C103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C104
        '
        Me.D2C104.BackColor = System.Drawing.Color.White
        Me.D2C104.Location = New System.Drawing.Point(8, 106)
        Me.D2C104.Name = "D2C104"
        Me.D2C104.Size = New System.Drawing.Size(40, 28)
        Me.D2C104.TabIndex = 51
        Me.D2C104.Text = "Label4"
        Me.D2C104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C203
        '
        Me.D2C203.BackColor = System.Drawing.Color.White
        Me.D2C203.Location = New System.Drawing.Point(54, 76)
        Me.D2C203.Name = "D2C203"
        Me.D2C203.Size = New System.Drawing.Size(40, 28)
        Me.D2C203.TabIndex = 94
        Me.D2C203.Text = "Label3"
        Me.D2C203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C109
        '
        Me.D2C109.BackColor = System.Drawing.Color.White
        Me.D2C109.Location = New System.Drawing.Point(8, 256)
        Me.D2C109.Name = "D2C109"
        Me.D2C109.Size = New System.Drawing.Size(40, 29)
        Me.D2C109.TabIndex = 52
        Me.D2C109.Text = "Label9"
        Me.D2C109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C102
        '
        Me.D2C102.BackColor = System.Drawing.Color.White
        Me.D2C102.Location = New System.Drawing.Point(8, 46)
        Me.D2C102.Name = "D2C102"
        Me.D2C102.Size = New System.Drawing.Size(40, 28)
        Me.D2C102.TabIndex = 47
        Me.D2C102.Text = "Label2"
        Me.D2C102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C202
        '
        Me.D2C202.BackColor = System.Drawing.Color.White
        Me.D2C202.Location = New System.Drawing.Point(54, 46)
        Me.D2C202.Name = "D2C202"
        Me.D2C202.Size = New System.Drawing.Size(40, 28)
        Me.D2C202.TabIndex = 94
        Me.D2C202.Text = "Label2"
        Me.D2C202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C108
        '
        Me.D2C108.BackColor = System.Drawing.Color.White
        Me.D2C108.Location = New System.Drawing.Point(8, 226)
        Me.D2C108.Name = "D2C108"
        Me.D2C108.Size = New System.Drawing.Size(40, 28)
        Me.D2C108.TabIndex = 53
        Me.D2C108.Text = "Label8"
        Me.D2C108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C107
        '
        Me.D2C107.BackColor = System.Drawing.Color.White
        Me.D2C107.Location = New System.Drawing.Point(8, 196)
        Me.D2C107.Name = "D2C107"
        Me.D2C107.Size = New System.Drawing.Size(40, 28)
        Me.D2C107.TabIndex = 54
        Me.D2C107.Text = "Label7"
        Me.D2C107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C201
        '
        Me.D2C201.BackColor = System.Drawing.Color.White
        Me.D2C201.Location = New System.Drawing.Point(54, 16)
        Me.D2C201.Name = "D2C201"
        Me.D2C201.Size = New System.Drawing.Size(40, 28)
        Me.D2C201.TabIndex = 94
        Me.D2C201.Text = "Label1"
        Me.D2C201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C110
        '
        Me.D2C110.BackColor = System.Drawing.Color.White
        Me.D2C110.Location = New System.Drawing.Point(8, 286)
        Me.D2C110.Name = "D2C110"
        Me.D2C110.Size = New System.Drawing.Size(40, 28)
        Me.D2C110.TabIndex = 63
        Me.D2C110.Text = "Label10"
        Me.D2C110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C111
        '
        Me.D2C111.BackColor = System.Drawing.Color.White
        Me.D2C111.Location = New System.Drawing.Point(8, 316)
        Me.D2C111.Name = "D2C111"
        Me.D2C111.Size = New System.Drawing.Size(40, 28)
        Me.D2C111.TabIndex = 62
        Me.D2C111.Text = "Label11"
        Me.D2C111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C118
        '
        Me.D2C118.BackColor = System.Drawing.Color.White
        Me.D2C118.Location = New System.Drawing.Point(8, 526)
        Me.D2C118.Name = "D2C118"
        Me.D2C118.Size = New System.Drawing.Size(40, 28)
        Me.D2C118.TabIndex = 55
        Me.D2C118.Text = "Label18"
        Me.D2C118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C117
        '
        Me.D2C117.BackColor = System.Drawing.Color.White
        Me.D2C117.Location = New System.Drawing.Point(8, 496)
        Me.D2C117.Name = "D2C117"
        Me.D2C117.Size = New System.Drawing.Size(40, 28)
        Me.D2C117.TabIndex = 56
        Me.D2C117.Text = "Label17"
        Me.D2C117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C116
        '
        Me.D2C116.BackColor = System.Drawing.Color.White
        Me.D2C116.Location = New System.Drawing.Point(8, 466)
        Me.D2C116.Name = "D2C116"
        Me.D2C116.Size = New System.Drawing.Size(40, 28)
        Me.D2C116.TabIndex = 57
        Me.D2C116.Text = "Label16"
        Me.D2C116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C115
        '
        Me.D2C115.BackColor = System.Drawing.Color.White
        Me.D2C115.Location = New System.Drawing.Point(8, 436)
        Me.D2C115.Name = "D2C115"
        Me.D2C115.Size = New System.Drawing.Size(40, 28)
        Me.D2C115.TabIndex = 58
        Me.D2C115.Text = "Label15"
        Me.D2C115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C114
        '
        Me.D2C114.BackColor = System.Drawing.Color.White
        Me.D2C114.Location = New System.Drawing.Point(8, 406)
        Me.D2C114.Name = "D2C114"
        Me.D2C114.Size = New System.Drawing.Size(40, 28)
        Me.D2C114.TabIndex = 59
        Me.D2C114.Text = "Label14"
        Me.D2C114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C112
        '
        Me.D2C112.BackColor = System.Drawing.Color.White
        Me.D2C112.Location = New System.Drawing.Point(8, 346)
        Me.D2C112.Name = "D2C112"
        Me.D2C112.Size = New System.Drawing.Size(40, 28)
        Me.D2C112.TabIndex = 61
        Me.D2C112.Text = "Label12"
        Me.D2C112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D2C113
        '
        Me.D2C113.BackColor = System.Drawing.Color.White
        Me.D2C113.Location = New System.Drawing.Point(8, 376)
        Me.D2C113.Name = "D2C113"
        Me.D2C113.Size = New System.Drawing.Size(40, 28)
        Me.D2C113.TabIndex = 60
        Me.D2C113.Text = "Label13"
        Me.D2C113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day3
        '
        Me.Day3.BackColor = System.Drawing.SystemColors.Control
        Me.Day3.Controls.Add(Me.D3C320)
        Me.Day3.Controls.Add(Me.D3C220)
        Me.Day3.Controls.Add(Me.D3C310)
        Me.Day3.Controls.Add(Me.D3C210)
        Me.Day3.Controls.Add(Me.D3C319)
        Me.Day3.Controls.Add(Me.D3C219)
        Me.Day3.Controls.Add(Me.D3C309)
        Me.Day3.Controls.Add(Me.D3C209)
        Me.Day3.Controls.Add(Me.D3C318)
        Me.Day3.Controls.Add(Me.D3C218)
        Me.Day3.Controls.Add(Me.D3C308)
        Me.Day3.Controls.Add(Me.D3C208)
        Me.Day3.Controls.Add(Me.D3C317)
        Me.Day3.Controls.Add(Me.D3C217)
        Me.Day3.Controls.Add(Me.D3C316)
        Me.Day3.Controls.Add(Me.D3C216)
        Me.Day3.Controls.Add(Me.D3C307)
        Me.Day3.Controls.Add(Me.D3C207)
        Me.Day3.Controls.Add(Me.D3C315)
        Me.Day3.Controls.Add(Me.D3C215)
        Me.Day3.Controls.Add(Me.D3C314)
        Me.Day3.Controls.Add(Me.D3C101)
        Me.Day3.Controls.Add(Me.D3C313)
        Me.Day3.Controls.Add(Me.D3C214)
        Me.Day3.Controls.Add(Me.D3C306)
        Me.Day3.Controls.Add(Me.D3C120)
        Me.Day3.Controls.Add(Me.D3C312)
        Me.Day3.Controls.Add(Me.D3C213)
        Me.Day3.Controls.Add(Me.D3C311)
        Me.Day3.Controls.Add(Me.D3C206)
        Me.Day3.Controls.Add(Me.D3C305)
        Me.Day3.Controls.Add(Me.D3C212)
        Me.Day3.Controls.Add(Me.D3C304)
        Me.Day3.Controls.Add(Me.D3C106)
        Me.Day3.Controls.Add(Me.D3C303)
        Me.Day3.Controls.Add(Me.D3C211)
        Me.Day3.Controls.Add(Me.D3C302)
        Me.Day3.Controls.Add(Me.D3C205)
        Me.Day3.Controls.Add(Me.D3C301)
        Me.Day3.Controls.Add(Me.D3C119)
        Me.Day3.Controls.Add(Me.D3C105)
        Me.Day3.Controls.Add(Me.D3C204)
        Me.Day3.Controls.Add(Me.D3C103)
        Me.Day3.Controls.Add(Me.D3C104)
        Me.Day3.Controls.Add(Me.D3C203)
        Me.Day3.Controls.Add(Me.D3C109)
        Me.Day3.Controls.Add(Me.D3C102)
        Me.Day3.Controls.Add(Me.D3C202)
        Me.Day3.Controls.Add(Me.D3C108)
        Me.Day3.Controls.Add(Me.D3C107)
        Me.Day3.Controls.Add(Me.D3C201)
        Me.Day3.Controls.Add(Me.D3C110)
        Me.Day3.Controls.Add(Me.D3C111)
        Me.Day3.Controls.Add(Me.D3C118)
        Me.Day3.Controls.Add(Me.D3C117)
        Me.Day3.Controls.Add(Me.D3C116)
        Me.Day3.Controls.Add(Me.D3C115)
        Me.Day3.Controls.Add(Me.D3C114)
        Me.Day3.Controls.Add(Me.D3C112)
        Me.Day3.Controls.Add(Me.D3C113)
        Me.Day3.Location = New System.Drawing.Point(432, 90)
        Me.Day3.Name = "Day3"
        Me.Day3.Size = New System.Drawing.Size(144, 616)
        Me.Day3.TabIndex = 96
        Me.Day3.TabStop = False
        '
        'D3C320
        '
        Me.D3C320.BackColor = System.Drawing.Color.White
        Me.D3C320.Location = New System.Drawing.Point(100, 586)
        Me.D3C320.Name = "D3C320"
        Me.D3C320.Size = New System.Drawing.Size(40, 28)
        Me.D3C320.TabIndex = 129
        Me.D3C320.Text = "Label7"
        Me.D3C320.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C220
        '
        Me.D3C220.BackColor = System.Drawing.Color.White
        Me.D3C220.Location = New System.Drawing.Point(54, 586)
        Me.D3C220.Name = "D3C220"
        Me.D3C220.Size = New System.Drawing.Size(40, 28)
        Me.D3C220.TabIndex = 109
        Me.D3C220.Text = "Label7"
        Me.D3C220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C310
        '
        Me.D3C310.BackColor = System.Drawing.Color.White
        Me.D3C310.Location = New System.Drawing.Point(100, 286)
        Me.D3C310.Name = "D3C310"
        Me.D3C310.Size = New System.Drawing.Size(40, 28)
        Me.D3C310.TabIndex = 119
        Me.D3C310.Text = "Label7"
        Me.D3C310.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C210
        '
        Me.D3C210.BackColor = System.Drawing.Color.White
        Me.D3C210.Location = New System.Drawing.Point(54, 286)
        Me.D3C210.Name = "D3C210"
        Me.D3C210.Size = New System.Drawing.Size(40, 28)
        Me.D3C210.TabIndex = 99
        Me.D3C210.Text = "Label7"
        Me.D3C210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C319
        '
        Me.D3C319.BackColor = System.Drawing.Color.White
        Me.D3C319.Location = New System.Drawing.Point(100, 556)
        Me.D3C319.Name = "D3C319"
        Me.D3C319.Size = New System.Drawing.Size(40, 28)
        Me.D3C319.TabIndex = 128
        Me.D3C319.Text = "Label6"
        Me.D3C319.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C219
        '
        Me.D3C219.BackColor = System.Drawing.Color.White
        Me.D3C219.Location = New System.Drawing.Point(54, 556)
        Me.D3C219.Name = "D3C219"
        Me.D3C219.Size = New System.Drawing.Size(40, 28)
        Me.D3C219.TabIndex = 108
        Me.D3C219.Text = "Label6"
        Me.D3C219.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C309
        '
        Me.D3C309.BackColor = System.Drawing.Color.White
        Me.D3C309.Location = New System.Drawing.Point(100, 256)
        Me.D3C309.Name = "D3C309"
        Me.D3C309.Size = New System.Drawing.Size(40, 28)
        Me.D3C309.TabIndex = 118
        Me.D3C309.Text = "Label6"
        Me.D3C309.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C209
        '
        Me.D3C209.BackColor = System.Drawing.Color.White
        Me.D3C209.Location = New System.Drawing.Point(54, 256)
        Me.D3C209.Name = "D3C209"
        Me.D3C209.Size = New System.Drawing.Size(40, 28)
        Me.D3C209.TabIndex = 98
        Me.D3C209.Text = "Label6"
        Me.D3C209.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C318
        '
        Me.D3C318.BackColor = System.Drawing.Color.White
        Me.D3C318.Location = New System.Drawing.Point(100, 526)
        Me.D3C318.Name = "D3C318"
        Me.D3C318.Size = New System.Drawing.Size(40, 28)
        Me.D3C318.TabIndex = 127
        Me.D3C318.Text = "Label5"
        Me.D3C318.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C218
        '
        Me.D3C218.BackColor = System.Drawing.Color.White
        Me.D3C218.Location = New System.Drawing.Point(54, 526)
        Me.D3C218.Name = "D3C218"
        Me.D3C218.Size = New System.Drawing.Size(40, 28)
        Me.D3C218.TabIndex = 107
        Me.D3C218.Text = "Label5"
        Me.D3C218.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C308
        '
        Me.D3C308.BackColor = System.Drawing.Color.White
        Me.D3C308.Location = New System.Drawing.Point(100, 226)
        Me.D3C308.Name = "D3C308"
        Me.D3C308.Size = New System.Drawing.Size(40, 28)
        Me.D3C308.TabIndex = 117
        Me.D3C308.Text = "Label5"
        Me.D3C308.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C208
        '
        Me.D3C208.BackColor = System.Drawing.Color.White
        Me.D3C208.Location = New System.Drawing.Point(54, 226)
        Me.D3C208.Name = "D3C208"
        Me.D3C208.Size = New System.Drawing.Size(40, 28)
        Me.D3C208.TabIndex = 97
        Me.D3C208.Text = "Label5"
        Me.D3C208.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C317
        '
        Me.D3C317.BackColor = System.Drawing.Color.White
        Me.D3C317.Location = New System.Drawing.Point(100, 496)
        Me.D3C317.Name = "D3C317"
        Me.D3C317.Size = New System.Drawing.Size(40, 28)
        Me.D3C317.TabIndex = 126
        Me.D3C317.Text = "Label7"
        Me.D3C317.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C217
        '
        Me.D3C217.BackColor = System.Drawing.Color.White
        Me.D3C217.Location = New System.Drawing.Point(54, 496)
        Me.D3C217.Name = "D3C217"
        Me.D3C217.Size = New System.Drawing.Size(40, 28)
        Me.D3C217.TabIndex = 106
        Me.D3C217.Text = "Label7"
        Me.D3C217.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C316
        '
        Me.D3C316.BackColor = System.Drawing.Color.White
        Me.D3C316.Location = New System.Drawing.Point(100, 466)
        Me.D3C316.Name = "D3C316"
        Me.D3C316.Size = New System.Drawing.Size(40, 28)
        Me.D3C316.TabIndex = 125
        Me.D3C316.Text = "Label6"
        Me.D3C316.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C216
        '
        Me.D3C216.BackColor = System.Drawing.Color.White
        Me.D3C216.Location = New System.Drawing.Point(54, 466)
        Me.D3C216.Name = "D3C216"
        Me.D3C216.Size = New System.Drawing.Size(40, 28)
        Me.D3C216.TabIndex = 105
        Me.D3C216.Text = "Label6"
        Me.D3C216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C307
        '
        Me.D3C307.BackColor = System.Drawing.Color.White
        Me.D3C307.Location = New System.Drawing.Point(100, 196)
        Me.D3C307.Name = "D3C307"
        Me.D3C307.Size = New System.Drawing.Size(40, 28)
        Me.D3C307.TabIndex = 116
        Me.D3C307.Text = "Label7"
        Me.D3C307.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C207
        '
        Me.D3C207.BackColor = System.Drawing.Color.White
        Me.D3C207.Location = New System.Drawing.Point(54, 196)
        Me.D3C207.Name = "D3C207"
        Me.D3C207.Size = New System.Drawing.Size(40, 28)
        Me.D3C207.TabIndex = 96
        Me.D3C207.Text = "Label7"
        Me.D3C207.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C315
        '
        Me.D3C315.BackColor = System.Drawing.Color.White
        Me.D3C315.Location = New System.Drawing.Point(100, 436)
        Me.D3C315.Name = "D3C315"
        Me.D3C315.Size = New System.Drawing.Size(40, 28)
        Me.D3C315.TabIndex = 120
        Me.D3C315.Text = "Label5"
        Me.D3C315.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C215
        '
        Me.D3C215.BackColor = System.Drawing.Color.White
        Me.D3C215.Location = New System.Drawing.Point(54, 436)
        Me.D3C215.Name = "D3C215"
        Me.D3C215.Size = New System.Drawing.Size(40, 28)
        Me.D3C215.TabIndex = 100
        Me.D3C215.Text = "Label5"
        Me.D3C215.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C314
        '
        Me.D3C314.BackColor = System.Drawing.Color.White
        Me.D3C314.Location = New System.Drawing.Point(100, 406)
        Me.D3C314.Name = "D3C314"
        Me.D3C314.Size = New System.Drawing.Size(40, 28)
        Me.D3C314.TabIndex = 121
        Me.D3C314.Text = "Label4"
        Me.D3C314.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C101
        '
        Me.D3C101.BackColor = System.Drawing.Color.White
        Me.D3C101.Location = New System.Drawing.Point(8, 16)
        Me.D3C101.Name = "D3C101"
        Me.D3C101.Size = New System.Drawing.Size(40, 28)
        Me.D3C101.TabIndex = 46
        Me.D3C101.Text = "Label1"
        Me.D3C101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C313
        '
        Me.D3C313.BackColor = System.Drawing.Color.White
        Me.D3C313.Location = New System.Drawing.Point(100, 376)
        Me.D3C313.Name = "D3C313"
        Me.D3C313.Size = New System.Drawing.Size(40, 28)
        Me.D3C313.TabIndex = 122
        Me.D3C313.Text = "Label3"
        Me.D3C313.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C214
        '
        Me.D3C214.BackColor = System.Drawing.Color.White
        Me.D3C214.Location = New System.Drawing.Point(54, 406)
        Me.D3C214.Name = "D3C214"
        Me.D3C214.Size = New System.Drawing.Size(40, 28)
        Me.D3C214.TabIndex = 101
        Me.D3C214.Text = "Label4"
        Me.D3C214.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C306
        '
        Me.D3C306.BackColor = System.Drawing.Color.White
        Me.D3C306.Location = New System.Drawing.Point(100, 166)
        Me.D3C306.Name = "D3C306"
        Me.D3C306.Size = New System.Drawing.Size(40, 28)
        Me.D3C306.TabIndex = 115
        Me.D3C306.Text = "Label6"
        Me.D3C306.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C120
        '
        Me.D3C120.BackColor = System.Drawing.Color.White
        Me.D3C120.Location = New System.Drawing.Point(8, 586)
        Me.D3C120.Name = "D3C120"
        Me.D3C120.Size = New System.Drawing.Size(40, 28)
        Me.D3C120.TabIndex = 91
        Me.D3C120.Text = "Label22"
        Me.D3C120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C312
        '
        Me.D3C312.BackColor = System.Drawing.Color.White
        Me.D3C312.Location = New System.Drawing.Point(100, 346)
        Me.D3C312.Name = "D3C312"
        Me.D3C312.Size = New System.Drawing.Size(40, 28)
        Me.D3C312.TabIndex = 123
        Me.D3C312.Text = "Label2"
        Me.D3C312.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C213
        '
        Me.D3C213.BackColor = System.Drawing.Color.White
        Me.D3C213.Location = New System.Drawing.Point(54, 376)
        Me.D3C213.Name = "D3C213"
        Me.D3C213.Size = New System.Drawing.Size(40, 28)
        Me.D3C213.TabIndex = 102
        Me.D3C213.Text = "Label3"
        Me.D3C213.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C311
        '
        Me.D3C311.BackColor = System.Drawing.Color.White
        Me.D3C311.Location = New System.Drawing.Point(100, 316)
        Me.D3C311.Name = "D3C311"
        Me.D3C311.Size = New System.Drawing.Size(40, 28)
        Me.D3C311.TabIndex = 124
        Me.D3C311.Text = "Label11"
        Me.D3C311.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C206
        '
        Me.D3C206.BackColor = System.Drawing.Color.White
        Me.D3C206.Location = New System.Drawing.Point(54, 166)
        Me.D3C206.Name = "D3C206"
        Me.D3C206.Size = New System.Drawing.Size(40, 28)
        Me.D3C206.TabIndex = 95
        Me.D3C206.Text = "Label6"
        Me.D3C206.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C305
        '
        Me.D3C305.BackColor = System.Drawing.Color.White
        Me.D3C305.Location = New System.Drawing.Point(100, 136)
        Me.D3C305.Name = "D3C305"
        Me.D3C305.Size = New System.Drawing.Size(40, 28)
        Me.D3C305.TabIndex = 113
        Me.D3C305.Text = "Label5"
        Me.D3C305.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C212
        '
        Me.D3C212.BackColor = System.Drawing.Color.White
        Me.D3C212.Location = New System.Drawing.Point(54, 346)
        Me.D3C212.Name = "D3C212"
        Me.D3C212.Size = New System.Drawing.Size(40, 28)
        Me.D3C212.TabIndex = 103
        Me.D3C212.Text = "Label2"
        Me.D3C212.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C304
        '
        Me.D3C304.BackColor = System.Drawing.Color.White
        Me.D3C304.Location = New System.Drawing.Point(100, 106)
        Me.D3C304.Name = "D3C304"
        Me.D3C304.Size = New System.Drawing.Size(40, 28)
        Me.D3C304.TabIndex = 112
        Me.D3C304.Text = "Label4"
        Me.D3C304.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C106
        '
        Me.D3C106.BackColor = System.Drawing.Color.White
        Me.D3C106.Location = New System.Drawing.Point(8, 166)
        Me.D3C106.Name = "D3C106"
        Me.D3C106.Size = New System.Drawing.Size(40, 28)
        Me.D3C106.TabIndex = 49
        Me.D3C106.Text = "Label6"
        Me.D3C106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C303
        '
        Me.D3C303.BackColor = System.Drawing.Color.White
        Me.D3C303.Location = New System.Drawing.Point(100, 76)
        Me.D3C303.Name = "D3C303"
        Me.D3C303.Size = New System.Drawing.Size(40, 28)
        Me.D3C303.TabIndex = 111
        Me.D3C303.Text = "Label3"
        Me.D3C303.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C211
        '
        Me.D3C211.BackColor = System.Drawing.Color.White
        Me.D3C211.Location = New System.Drawing.Point(54, 316)
        Me.D3C211.Name = "D3C211"
        Me.D3C211.Size = New System.Drawing.Size(40, 28)
        Me.D3C211.TabIndex = 104
        Me.D3C211.Text = "Label11"
        Me.D3C211.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C302
        '
        Me.D3C302.BackColor = System.Drawing.Color.White
        Me.D3C302.Location = New System.Drawing.Point(100, 46)
        Me.D3C302.Name = "D3C302"
        Me.D3C302.Size = New System.Drawing.Size(40, 28)
        Me.D3C302.TabIndex = 114
        Me.D3C302.Text = "Label2"
        Me.D3C302.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C205
        '
        Me.D3C205.BackColor = System.Drawing.Color.White
        Me.D3C205.Location = New System.Drawing.Point(54, 136)
        Me.D3C205.Name = "D3C205"
        Me.D3C205.Size = New System.Drawing.Size(40, 28)
        Me.D3C205.TabIndex = 94
        Me.D3C205.Text = "Label5"
        Me.D3C205.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C301
        '
        Me.D3C301.BackColor = System.Drawing.Color.White
        Me.D3C301.Location = New System.Drawing.Point(100, 16)
        Me.D3C301.Name = "D3C301"
        Me.D3C301.Size = New System.Drawing.Size(40, 28)
        Me.D3C301.TabIndex = 110
        Me.D3C301.Text = "Label1"
        Me.D3C301.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C119
        '
        Me.D3C119.BackColor = System.Drawing.Color.White
        Me.D3C119.Location = New System.Drawing.Point(8, 556)
        Me.D3C119.Name = "D3C119"
        Me.D3C119.Size = New System.Drawing.Size(40, 28)
        Me.D3C119.TabIndex = 90
        Me.D3C119.Text = "Label21"
        Me.D3C119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C105
        '
        Me.D3C105.BackColor = System.Drawing.Color.White
        Me.D3C105.Location = New System.Drawing.Point(8, 136)
        Me.D3C105.Name = "D3C105"
        Me.D3C105.Size = New System.Drawing.Size(40, 28)
        Me.D3C105.TabIndex = 50
        Me.D3C105.Text = "Label5"
        Me.D3C105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C204
        '
        Me.D3C204.BackColor = System.Drawing.Color.White
        Me.D3C204.Location = New System.Drawing.Point(54, 106)
        Me.D3C204.Name = "D3C204"
        Me.D3C204.Size = New System.Drawing.Size(40, 28)
        Me.D3C204.TabIndex = 94
        Me.D3C204.Text = "Label4"
        Me.D3C204.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C103
        '
        Me.D3C103.BackColor = System.Drawing.Color.White
        Me.D3C103.Location = New System.Drawing.Point(8, 76)
        Me.D3C103.Name = "D3C103"
        Me.D3C103.Size = New System.Drawing.Size(40, 28)
        Me.D3C103.TabIndex = 48
        Me.D3C103.Text = "Label3"
        Me.D3C103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C104
        '
        Me.D3C104.BackColor = System.Drawing.Color.White
        Me.D3C104.Location = New System.Drawing.Point(8, 106)
        Me.D3C104.Name = "D3C104"
        Me.D3C104.Size = New System.Drawing.Size(40, 28)
        Me.D3C104.TabIndex = 51
        Me.D3C104.Text = "Label4"
        Me.D3C104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C203
        '
        Me.D3C203.BackColor = System.Drawing.Color.White
        Me.D3C203.Location = New System.Drawing.Point(54, 76)
        Me.D3C203.Name = "D3C203"
        Me.D3C203.Size = New System.Drawing.Size(40, 28)
        Me.D3C203.TabIndex = 94
        Me.D3C203.Text = "Label3"
        Me.D3C203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C109
        '
        Me.D3C109.BackColor = System.Drawing.Color.White
        Me.D3C109.Location = New System.Drawing.Point(8, 256)
        Me.D3C109.Name = "D3C109"
        Me.D3C109.Size = New System.Drawing.Size(40, 29)
        Me.D3C109.TabIndex = 52
        Me.D3C109.Text = "Label9"
        Me.D3C109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C102
        '
        Me.D3C102.BackColor = System.Drawing.Color.White
        Me.D3C102.Location = New System.Drawing.Point(8, 46)
        Me.D3C102.Name = "D3C102"
        Me.D3C102.Size = New System.Drawing.Size(40, 28)
        Me.D3C102.TabIndex = 47
        Me.D3C102.Text = "Label2"
        Me.D3C102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C202
        '
        Me.D3C202.BackColor = System.Drawing.Color.White
        Me.D3C202.Location = New System.Drawing.Point(54, 46)
        Me.D3C202.Name = "D3C202"
        Me.D3C202.Size = New System.Drawing.Size(40, 28)
        Me.D3C202.TabIndex = 94
        Me.D3C202.Text = "Label2"
        Me.D3C202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C108
        '
        Me.D3C108.BackColor = System.Drawing.Color.White
        Me.D3C108.Location = New System.Drawing.Point(8, 226)
        Me.D3C108.Name = "D3C108"
        Me.D3C108.Size = New System.Drawing.Size(40, 28)
        Me.D3C108.TabIndex = 53
        Me.D3C108.Text = "Label8"
        Me.D3C108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C107
        '
        Me.D3C107.BackColor = System.Drawing.Color.White
        Me.D3C107.Location = New System.Drawing.Point(8, 196)
        Me.D3C107.Name = "D3C107"
        Me.D3C107.Size = New System.Drawing.Size(40, 28)
        Me.D3C107.TabIndex = 54
        Me.D3C107.Text = "Label7"
        Me.D3C107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C201
        '
        Me.D3C201.BackColor = System.Drawing.Color.White
        Me.D3C201.Location = New System.Drawing.Point(54, 16)
        Me.D3C201.Name = "D3C201"
        Me.D3C201.Size = New System.Drawing.Size(40, 28)
        Me.D3C201.TabIndex = 94
        Me.D3C201.Text = "Label1"
        Me.D3C201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C110
        '
        Me.D3C110.BackColor = System.Drawing.Color.White
        Me.D3C110.Location = New System.Drawing.Point(8, 286)
        Me.D3C110.Name = "D3C110"
        Me.D3C110.Size = New System.Drawing.Size(40, 28)
        Me.D3C110.TabIndex = 63
        Me.D3C110.Text = "Label10"
        Me.D3C110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C111
        '
        Me.D3C111.BackColor = System.Drawing.Color.White
        Me.D3C111.Location = New System.Drawing.Point(8, 316)
        Me.D3C111.Name = "D3C111"
        Me.D3C111.Size = New System.Drawing.Size(40, 28)
        Me.D3C111.TabIndex = 62
        Me.D3C111.Text = "Label11"
        Me.D3C111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C118
        '
        Me.D3C118.BackColor = System.Drawing.Color.White
        Me.D3C118.Location = New System.Drawing.Point(8, 526)
        Me.D3C118.Name = "D3C118"
        Me.D3C118.Size = New System.Drawing.Size(40, 28)
        Me.D3C118.TabIndex = 55
        Me.D3C118.Text = "Label18"
        Me.D3C118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C117
        '
        Me.D3C117.BackColor = System.Drawing.Color.White
        Me.D3C117.Location = New System.Drawing.Point(8, 496)
        Me.D3C117.Name = "D3C117"
        Me.D3C117.Size = New System.Drawing.Size(40, 28)
        Me.D3C117.TabIndex = 56
        Me.D3C117.Text = "Label17"
        Me.D3C117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C116
        '
        Me.D3C116.BackColor = System.Drawing.Color.White
        Me.D3C116.Location = New System.Drawing.Point(8, 466)
        Me.D3C116.Name = "D3C116"
        Me.D3C116.Size = New System.Drawing.Size(40, 28)
        Me.D3C116.TabIndex = 57
        Me.D3C116.Text = "Label16"
        Me.D3C116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C115
        '
        Me.D3C115.BackColor = System.Drawing.Color.White
        Me.D3C115.Location = New System.Drawing.Point(8, 436)
        Me.D3C115.Name = "D3C115"
        Me.D3C115.Size = New System.Drawing.Size(40, 28)
        Me.D3C115.TabIndex = 58
        Me.D3C115.Text = "Label15"
        Me.D3C115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C114
        '
        Me.D3C114.BackColor = System.Drawing.Color.White
        Me.D3C114.Location = New System.Drawing.Point(8, 406)
        Me.D3C114.Name = "D3C114"
        Me.D3C114.Size = New System.Drawing.Size(40, 28)
        Me.D3C114.TabIndex = 59
        Me.D3C114.Text = "Label14"
        Me.D3C114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C112
        '
        Me.D3C112.BackColor = System.Drawing.Color.White
        Me.D3C112.Location = New System.Drawing.Point(8, 346)
        Me.D3C112.Name = "D3C112"
        Me.D3C112.Size = New System.Drawing.Size(40, 28)
        Me.D3C112.TabIndex = 61
        Me.D3C112.Text = "Label12"
        Me.D3C112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D3C113
        '
        Me.D3C113.BackColor = System.Drawing.Color.White
        Me.D3C113.Location = New System.Drawing.Point(8, 376)
        Me.D3C113.Name = "D3C113"
        Me.D3C113.Size = New System.Drawing.Size(40, 28)
        Me.D3C113.TabIndex = 60
        Me.D3C113.Text = "Label13"
        Me.D3C113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day4
        '
        Me.Day4.BackColor = System.Drawing.SystemColors.Control
        Me.Day4.Controls.Add(Me.D4C320)
        Me.Day4.Controls.Add(Me.D4C220)
        Me.Day4.Controls.Add(Me.D4C310)
        Me.Day4.Controls.Add(Me.D4C210)
        Me.Day4.Controls.Add(Me.D4C319)
        Me.Day4.Controls.Add(Me.D4C219)
        Me.Day4.Controls.Add(Me.D4C309)
        Me.Day4.Controls.Add(Me.D4C209)
        Me.Day4.Controls.Add(Me.D4C318)
        Me.Day4.Controls.Add(Me.D4C218)
        Me.Day4.Controls.Add(Me.D4C308)
        Me.Day4.Controls.Add(Me.D4C208)
        Me.Day4.Controls.Add(Me.D4C317)
        Me.Day4.Controls.Add(Me.D4C217)
        Me.Day4.Controls.Add(Me.D4C316)
        Me.Day4.Controls.Add(Me.D4C216)
        Me.Day4.Controls.Add(Me.D4C307)
        Me.Day4.Controls.Add(Me.D4C207)
        Me.Day4.Controls.Add(Me.D4C315)
        Me.Day4.Controls.Add(Me.D4C215)
        Me.Day4.Controls.Add(Me.D4C314)
        Me.Day4.Controls.Add(Me.D4C101)
        Me.Day4.Controls.Add(Me.D4C313)
    End Sub
End Class
