Partial Class weekappt
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.D6C312.Location = New System.Drawing.Point(100, 346)
        Me.D6C312.Name = "D6C312"
        Me.D6C312.Size = New System.Drawing.Size(40, 28)
        Me.D6C312.TabIndex = 123
        Me.D6C312.Text = "Label2"
        Me.D6C312.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C213
        '
        Me.D6C213.BackColor = System.Drawing.Color.White
        Me.D6C213.Location = New System.Drawing.Point(54, 376)
        Me.D6C213.Name = "D6C213"
        Me.D6C213.Size = New System.Drawing.Size(40, 28)
        Me.D6C213.TabIndex = 102
        Me.D6C213.Text = "Label3"
        Me.D6C213.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C311
        '
        Me.D6C311.BackColor = System.Drawing.Color.White
        Me.D6C311.Location = New System.Drawing.Point(100, 316)
        Me.D6C311.Name = "D6C311"
        Me.D6C311.Size = New System.Drawing.Size(40, 28)
        Me.D6C311.TabIndex = 124
        Me.D6C311.Text = "Label11"
        Me.D6C311.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DD6C206
        '
        Me.DD6C206.BackColor = System.Drawing.Color.White
        Me.DD6C206.Location = New System.Drawing.Point(54, 166)
        Me.DD6C206.Name = "D6C206"
        Me.DD6C206.Size = New System.Drawing.Size(40, 28)
        Me.DD6C206.TabIndex = 95
        Me.DD6C206.Text = "Label6"
        Me.DD6C206.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C305
        '
        Me.D6C305.BackColor = System.Drawing.Color.White
        Me.D6C305.Location = New System.Drawing.Point(100, 136)
        Me.D6C305.Name = "D6C305"
        Me.D6C305.Size = New System.Drawing.Size(40, 28)
        Me.D6C305.TabIndex = 113
        Me.D6C305.Text = "Label5"
        Me.D6C305.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C212
        '
        Me.D6C212.BackColor = System.Drawing.Color.White
        Me.D6C212.Location = New System.Drawing.Point(54, 346)
        Me.D6C212.Name = "D6C212"
        Me.D6C212.Size = New System.Drawing.Size(40, 28)
        Me.D6C212.TabIndex = 103
        Me.D6C212.Text = "Label2"
        Me.D6C212.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C304
        '
        Me.D6C304.BackColor = System.Drawing.Color.White
        Me.D6C304.Location = New System.Drawing.Point(100, 106)
        Me.D6C304.Name = "D6C304"
        Me.D6C304.Size = New System.Drawing.Size(40, 28)
        Me.D6C304.TabIndex = 112
        Me.D6C304.Text = "Label4"
        Me.D6C304.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C106
        '
        Me.D6C106.BackColor = System.Drawing.Color.White
        Me.D6C106.Location = New System.Drawing.Point(8, 166)
        Me.D6C106.Name = "D6C106"
        Me.D6C106.Size = New System.Drawing.Size(40, 28)
        Me.D6C106.TabIndex = 49
        Me.D6C106.Text = "Label6"
        Me.D6C106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C303
        '
        Me.D6C303.BackColor = System.Drawing.Color.White
        Me.D6C303.Location = New System.Drawing.Point(100, 76)
        Me.D6C303.Name = "D6C303"
        Me.D6C303.Size = New System.Drawing.Size(40, 28)
        Me.D6C303.TabIndex = 111
        Me.D6C303.Text = "Label3"
        Me.D6C303.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C211
        '
        Me.D6C211.BackColor = System.Drawing.Color.White
        Me.D6C211.Location = New System.Drawing.Point(54, 316)
        Me.D6C211.Name = "D6C211"
        Me.D6C211.Size = New System.Drawing.Size(40, 28)
        Me.D6C211.TabIndex = 104
        Me.D6C211.Text = "Label11"
        Me.D6C211.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C302
        '
        Me.D6C302.BackColor = System.Drawing.Color.White
        Me.D6C302.Location = New System.Drawing.Point(100, 46)
        Me.D6C302.Name = "D6C302"
        Me.D6C302.Size = New System.Drawing.Size(40, 28)
        Me.D6C302.TabIndex = 114
        Me.D6C302.Text = "Label2"
        Me.D6C302.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C205
        '
        Me.D6C205.BackColor = System.Drawing.Color.White
        Me.D6C205.Location = New System.Drawing.Point(54, 136)
        Me.D6C205.Name = "D6C205"
        Me.D6C205.Size = New System.Drawing.Size(40, 28)
        Me.D6C205.TabIndex = 94
        Me.D6C205.Text = "Label5"
        Me.D6C205.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C301
        '
        Me.D6C301.BackColor = System.Drawing.Color.White
        Me.D6C301.Location = New System.Drawing.Point(100, 16)
        Me.D6C301.Name = "D6C301"
        Me.D6C301.Size = New System.Drawing.Size(40, 28)
        Me.D6C301.TabIndex = 110
        Me.D6C301.Text = "Label1"
        Me.D6C301.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C119
        '
        Me.D6C119.BackColor = System.Drawing.Color.White
        Me.D6C119.Location = New System.Drawing.Point(8, 556)
        Me.D6C119.Name = "D6C119"
        Me.D6C119.Size = New System.Drawing.Size(40, 28)
        Me.D6C119.TabIndex = 90
        Me.D6C119.Text = "Label21"
        Me.D6C119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C105
        '
        Me.D6C105.BackColor = System.Drawing.Color.White
        Me.D6C105.Location = New System.Drawing.Point(8, 136)
        Me.D6C105.Name = "D6C105"
        Me.D6C105.Size = New System.Drawing.Size(40, 28)
        Me.D6C105.TabIndex = 50
        Me.D6C105.Text = "Label5"
        Me.D6C105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C204
        '
        Me.D6C204.BackColor = System.Drawing.Color.White
        Me.D6C204.Location = New System.Drawing.Point(54, 106)
        Me.D6C204.Name = "D6C204"
        Me.D6C204.Size = New System.Drawing.Size(40, 28)
        Me.D6C204.TabIndex = 94
        Me.D6C204.Text = "Label4"
        Me.D6C204.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C103
        '
        Me.D6C103.BackColor = System.Drawing.Color.White
        Me.D6C103.Location = New System.Drawing.Point(8, 76)
        Me.D6C103.Name = "D6C103"
        Me.D6C103.Size = New System.Drawing.Size(40, 28)
        Me.D6C103.TabIndex = 48
        Me.D6C103.Text = "Label3"
        Me.D6C103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C104
        '
        Me.D6C104.BackColor = System.Drawing.Color.White
        Me.D6C104.Location = New System.Drawing.Point(8, 106)
        Me.D6C104.Name = "D6C104"
        Me.D6C104.Size = New System.Drawing.Size(40, 28)
        Me.D6C104.TabIndex = 51
        Me.D6C104.Text = "Label4"
        Me.D6C104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C203
        '
        Me.D6C203.BackColor = System.Drawing.Color.White
        Me.D6C203.Location = New System.Drawing.Point(54, 76)
        Me.D6C203.Name = "D6C203"
        Me.D6C203.Size = New System.Drawing.Size(40, 28)
        Me.D6C203.TabIndex = 94
        Me.D6C203.Text = "Label3"
        Me.D6C203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C109
        '
        Me.D6C109.BackColor = System.Drawing.Color.White
        Me.D6C109.Location = New System.Drawing.Point(8, 256)
        Me.D6C109.Name = "D6C109"
        Me.D6C109.Size = New System.Drawing.Size(40, 29)
        Me.D6C109.TabIndex = 52
        Me.D6C109.Text = "Label9"
        Me.D6C109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C102
        '
        Me.D6C102.BackColor = System.Drawing.Color.White
        Me.D6C102.Location = New System.Drawing.Point(8, 46)
        Me.D6C102.Name = "D6C102"
        Me.D6C102.Size = New System.Drawing.Size(40, 28)
        Me.D6C102.TabIndex = 47
        Me.D6C102.Text = "Label2"
        Me.D6C102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C202
        '
        Me.D6C202.BackColor = System.Drawing.Color.White
        Me.D6C202.Location = New System.Drawing.Point(54, 46)
        Me.D6C202.Name = "D6C202"
        Me.D6C202.Size = New System.Drawing.Size(40, 28)
        Me.D6C202.TabIndex = 94
        Me.D6C202.Text = "Label2"
        Me.D6C202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C108
        '
        Me.D6C108.BackColor = System.Drawing.Color.White
        Me.D6C108.Location = New System.Drawing.Point(8, 226)
        Me.D6C108.Name = "D6C108"
        Me.D6C108.Size = New System.Drawing.Size(40, 28)
        Me.D6C108.TabIndex = 53
        Me.D6C108.Text = "Label8"
        Me.D6C108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C107
        '
        Me.D6C107.BackColor = System.Drawing.Color.White
        Me.D6C107.Location = New System.Drawing.Point(8, 196)
        Me.D6C107.Name = "D6C107"
        Me.D6C107.Size = New System.Drawing.Size(40, 28)
        Me.D6C107.TabIndex = 54
        Me.D6C107.Text = "Label7"
        Me.D6C107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C201
        '
        Me.D6C201.BackColor = System.Drawing.Color.White
        Me.D6C201.Location = New System.Drawing.Point(54, 16)
        Me.D6C201.Name = "D6C201"
        Me.D6C201.Size = New System.Drawing.Size(40, 28)
        Me.D6C201.TabIndex = 94
        Me.D6C201.Text = "Label1"
        Me.D6C201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C110
        '
        Me.D6C110.BackColor = System.Drawing.Color.White
        Me.D6C110.Location = New System.Drawing.Point(8, 286)
        Me.D6C110.Name = "D6C110"
        Me.D6C110.Size = New System.Drawing.Size(40, 28)
        Me.D6C110.TabIndex = 63
        Me.D6C110.Text = "Label10"
        Me.D6C110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C111
        '
        Me.D6C111.BackColor = System.Drawing.Color.White
        Me.D6C111.Location = New System.Drawing.Point(8, 316)
        Me.D6C111.Name = "D6C111"
        Me.D6C111.Size = New System.Drawing.Size(40, 28)
        Me.D6C111.TabIndex = 62
        Me.D6C111.Text = "Label11"
        Me.D6C111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C118
        '
        Me.D6C118.BackColor = System.Drawing.Color.White
        Me.D6C118.Location = New System.Drawing.Point(8, 526)
        Me.D6C118.Name = "D6C118"
        Me.D6C118.Size = New System.Drawing.Size(40, 28)
        Me.D6C118.TabIndex = 55
        Me.D6C118.Text = "Label18"
        Me.D6C118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C117
        '
        Me.D6C117.BackColor = System.Drawing.Color.White
        Me.D6C117.Location = New System.Drawing.Point(8, 496)
        Me.D6C117.Name = "D6C117"
        Me.D6C117.Size = New System.Drawing.Size(40, 28)
        Me.D6C117.TabIndex = 56
        Me.D6C117.Text = "Label17"
        Me.D6C117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C116
        '
        Me.D6C116.BackColor = System.Drawing.Color.White
        Me.D6C116.Location = New System.Drawing.Point(8, 466)
        Me.D6C116.Name = "D6C116"
        Me.D6C116.Size = New System.Drawing.Size(40, 28)
        Me.D6C116.TabIndex = 57
        Me.D6C116.Text = "Label16"
        Me.D6C116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C115
        '
        Me.D6C115.BackColor = System.Drawing.Color.White
        Me.D6C115.Location = New System.Drawing.Point(8, 436)
        Me.D6C115.Name = "D6C115"
        Me.D6C115.Size = New System.Drawing.Size(40, 28)
        Me.D6C115.TabIndex = 58
        Me.D6C115.Text = "Label15"
        Me.D6C115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C114
        '
        Me.D6C114.BackColor = System.Drawing.Color.White
        Me.D6C114.Location = New System.Drawing.Point(8, 406)
        Me.D6C114.Name = "D6C114"
        Me.D6C114.Size = New System.Drawing.Size(40, 28)
        Me.D6C114.TabIndex = 59
        Me.D6C114.Text = "Label14"
        Me.D6C114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C112
        '
        Me.D6C112.BackColor = System.Drawing.Color.White
        Me.D6C112.Location = New System.Drawing.Point(8, 346)
        Me.D6C112.Name = "D6C112"
        Me.D6C112.Size = New System.Drawing.Size(40, 28)
        Me.D6C112.TabIndex = 61
        Me.D6C112.Text = "Label12"
        Me.D6C112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D6C113
        '
        Me.D6C113.BackColor = System.Drawing.Color.White
        Me.D6C113.Location = New System.Drawing.Point(8, 376)
        Me.D6C113.Name = "D6C113"
        Me.D6C113.Size = New System.Drawing.Size(40, 28)
        Me.D6C113.TabIndex = 60
        Me.D6C113.Text = "Label13"
        Me.D6C113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day7
        '
        Me.Day7.BackColor = System.Drawing.SystemColors.Control
        Me.Day7.Controls.Add(Me.D7C320)
        Me.Day7.Controls.Add(Me.D7C220)
        Me.Day7.Controls.Add(Me.D7C310)
        Me.Day7.Controls.Add(Me.D7C210)
        Me.Day7.Controls.Add(Me.D7C319)
        Me.Day7.Controls.Add(Me.D7C219)
        Me.Day7.Controls.Add(Me.D7C309)
        Me.Day7.Controls.Add(Me.D7C209)
        Me.Day7.Controls.Add(Me.D7C318)
        Me.Day7.Controls.Add(Me.D7C218)
        Me.Day7.Controls.Add(Me.D7C308)
        Me.Day7.Controls.Add(Me.D7C208)
        Me.Day7.Controls.Add(Me.D7C317)
        Me.Day7.Controls.Add(Me.D7C217)
        Me.Day7.Controls.Add(Me.D7C316)
        Me.Day7.Controls.Add(Me.D7C216)
        Me.Day7.Controls.Add(Me.D7C307)
        Me.Day7.Controls.Add(Me.D7C207)
        Me.Day7.Controls.Add(Me.D7C315)
        Me.Day7.Controls.Add(Me.D7C215)
        Me.Day7.Controls.Add(Me.D7C314)
        Me.Day7.Controls.Add(Me.D7C101)
        Me.Day7.Controls.Add(Me.D7C313)
        Me.Day7.Controls.Add(Me.D7C214)
        Me.Day7.Controls.Add(Me.D7C306)
        Me.Day7.Controls.Add(Me.D7C120)
        Me.Day7.Controls.Add(Me.D7C312)
        Me.Day7.Controls.Add(Me.D7C213)
        Me.Day7.Controls.Add(Me.D7C311)
        Me.Day7.Controls.Add(Me.D7C206)
        Me.Day7.Controls.Add(Me.D7C305)
        Me.Day7.Controls.Add(Me.D7C212)
        Me.Day7.Controls.Add(Me.D7C304)
        Me.Day7.Controls.Add(Me.D7C106)
        Me.Day7.Controls.Add(Me.D7C303)
        Me.Day7.Controls.Add(Me.D7C211)
        Me.Day7.Controls.Add(Me.D7C302)
        Me.Day7.Controls.Add(Me.D7C205)
        Me.Day7.Controls.Add(Me.D7C301)
        Me.Day7.Controls.Add(Me.D7C119)
        Me.Day7.Controls.Add(Me.D7C105)
        Me.Day7.Controls.Add(Me.D7C204)
        Me.Day7.Controls.Add(Me.D7C103)
        Me.Day7.Controls.Add(Me.D7C104)
        Me.Day7.Controls.Add(Me.D7C203)
        Me.Day7.Controls.Add(Me.D7C109)
        Me.Day7.Controls.Add(Me.D7C102)
        Me.Day7.Controls.Add(Me.D7C202)
        Me.Day7.Controls.Add(Me.D7C108)
        Me.Day7.Controls.Add(Me.D7C107)
        Me.Day7.Controls.Add(Me.D7C201)
        Me.Day7.Controls.Add(Me.D7C110)
        Me.Day7.Controls.Add(Me.D7C111)
        Me.Day7.Controls.Add(Me.D7C118)
        Me.Day7.Controls.Add(Me.D7C117)
        Me.Day7.Controls.Add(Me.D7C116)
        Me.Day7.Controls.Add(Me.D7C115)
        Me.Day7.Controls.Add(Me.D7C114)
        Me.Day7.Controls.Add(Me.D7C112)
        Me.Day7.Controls.Add(Me.D7C113)
        Me.Day7.Location = New System.Drawing.Point(1030, 90)
        Me.Day7.Name = "Day7"
        Me.Day7.Size = New System.Drawing.Size(144, 616)
        Me.Day7.TabIndex = 132
        Me.Day7.TabStop = False
        '
        'D7C320
        '
        Me.D7C320.BackColor = System.Drawing.Color.White
        Me.D7C320.Location = New System.Drawing.Point(100, 586)
        Me.D7C320.Name = "D7C320"
        Me.D7C320.Size = New System.Drawing.Size(40, 28)
        Me.D7C320.TabIndex = 129
        Me.D7C320.Text = "Label7"
        Me.D7C320.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C220
        '
        Me.D7C220.BackColor = System.Drawing.Color.White
        Me.D7C220.Location = New System.Drawing.Point(54, 586)
        Me.D7C220.Name = "D7C220"
        Me.D7C220.Size = New System.Drawing.Size(40, 28)
        Me.D7C220.TabIndex = 109
        Me.D7C220.Text = "Label7"
        Me.D7C220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C310
        '
        Me.D7C310.BackColor = System.Drawing.Color.White
        Me.D7C310.Location = New System.Drawing.Point(100, 286)
        Me.D7C310.Name = "D7C310"
        Me.D7C310.Size = New System.Drawing.Size(40, 28)
        Me.D7C310.TabIndex = 119
        Me.D7C310.Text = "Label7"
        Me.D7C310.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C210
        '
        Me.D7C210.BackColor = System.Drawing.Color.White
        Me.D7C210.Location = New System.Drawing.Point(54, 286)
        Me.D7C210.Name = "D7C210"
        Me.D7C210.Size = New System.Drawing.Size(40, 28)
        Me.D7C210.TabIndex = 99
        Me.D7C210.Text = "Label7"
        Me.D7C210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C319
        '
        Me.D7C319.BackColor = System.Drawing.Color.White
        Me.D7C319.Location = New System.Drawing.Point(100, 556)
        Me.D7C319.Name = "D7C319"
        Me.D7C319.Size = New System.Drawing.Size(40, 28)
        Me.D7C319.TabIndex = 128
        Me.D7C319.Text = "Label6"
        Me.D7C319.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C219
        '
        Me.D7C219.BackColor = System.Drawing.Color.White
        Me.D7C219.Location = New System.Drawing.Point(54, 556)
        Me.D7C219.Name = "D7C219"
        Me.D7C219.Size = New System.Drawing.Size(40, 28)
        Me.D7C219.TabIndex = 108
        Me.D7C219.Text = "Label186"
        Me.D7C219.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C309
        '
        Me.D7C309.BackColor = System.Drawing.Color.White
        Me.D7C309.Location = New System.Drawing.Point(100, 256)
        Me.D7C309.Name = "D7C309"
        Me.D7C309.Size = New System.Drawing.Size(40, 28)
        Me.D7C309.TabIndex = 118
        Me.D7C309.Text = "Label6"
        Me.D7C309.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C209
        '
        Me.D7C209.BackColor = System.Drawing.Color.White
        Me.D7C209.Location = New System.Drawing.Point(54, 256)
        Me.D7C209.Name = "D7C209"
        Me.D7C209.Size = New System.Drawing.Size(40, 28)
        Me.D7C209.TabIndex = 98
        Me.D7C209.Text = "Label6"
        Me.D7C209.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C318
        '
        Me.D7C318.BackColor = System.Drawing.Color.White
        Me.D7C318.Location = New System.Drawing.Point(100, 526)
        Me.D7C318.Name = "D7C318"
        Me.D7C318.Size = New System.Drawing.Size(40, 28)
        Me.D7C318.TabIndex = 127
        Me.D7C318.Text = "Label5"
        Me.D7C318.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C218
        '
        Me.D7C218.BackColor = System.Drawing.Color.White
        Me.D7C218.Location = New System.Drawing.Point(54, 526)
        Me.D7C218.Name = "D7C218"
        Me.D7C218.Size = New System.Drawing.Size(40, 28)
        Me.D7C218.TabIndex = 107
        Me.D7C218.Text = "Label5"
        Me.D7C218.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C308
        '
        Me.D7C308.BackColor = System.Drawing.Color.White
        Me.D7C308.Location = New System.Drawing.Point(100, 226)
        Me.D7C308.Name = "D7C308"
        Me.D7C308.Size = New System.Drawing.Size(40, 28)
        Me.D7C308.TabIndex = 117
        Me.D7C308.Text = "Label5"
        Me.D7C308.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C208
        '
        Me.D7C208.BackColor = System.Drawing.Color.White
        Me.D7C208.Location = New System.Drawing.Point(54, 226)
        Me.D7C208.Name = "D7C208"
        Me.D7C208.Size = New System.Drawing.Size(40, 28)
        Me.D7C208.TabIndex = 97
        Me.D7C208.Text = "Label5"
        Me.D7C208.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C317
        '
        Me.D7C317.BackColor = System.Drawing.Color.White
        Me.D7C317.Location = New System.Drawing.Point(100, 496)
        Me.D7C317.Name = "D7C317"
        Me.D7C317.Size = New System.Drawing.Size(40, 28)
        Me.D7C317.TabIndex = 126
        Me.D7C317.Text = "Label7"
        Me.D7C317.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C217
        '
        Me.D7C217.BackColor = System.Drawing.Color.White
        Me.D7C217.Location = New System.Drawing.Point(54, 496)
        Me.D7C217.Name = "D7C217"
        Me.D7C217.Size = New System.Drawing.Size(40, 28)
        Me.D7C217.TabIndex = 106
        Me.D7C217.Text = "Label7"
        Me.D7C217.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C316
        '
        Me.D7C316.BackColor = System.Drawing.Color.White
        Me.D7C316.Location = New System.Drawing.Point(100, 466)
        Me.D7C316.Name = "D7C316"
        Me.D7C316.Size = New System.Drawing.Size(40, 28)
        Me.D7C316.TabIndex = 125
        Me.D7C316.Text = "Label6"
        Me.D7C316.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C216
        '
        Me.D7C216.BackColor = System.Drawing.Color.White
        Me.D7C216.Location = New System.Drawing.Point(54, 466)
        Me.D7C216.Name = "D7C216"
        Me.D7C216.Size = New System.Drawing.Size(40, 28)
        Me.D7C216.TabIndex = 105
        Me.D7C216.Text = "Label6"
        Me.D7C216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C307
        '
        Me.D7C307.BackColor = System.Drawing.Color.White
        Me.D7C307.Location = New System.Drawing.Point(100, 196)
        Me.D7C307.Name = "D7C307"
        Me.D7C307.Size = New System.Drawing.Size(40, 28)
        Me.D7C307.TabIndex = 116
        Me.D7C307.Text = "Label7"
        Me.D7C307.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C207
        '
        Me.D7C207.BackColor = System.Drawing.Color.White
        Me.D7C207.Location = New System.Drawing.Point(54, 196)
        Me.D7C207.Name = "D7C207"
        Me.D7C207.Size = New System.Drawing.Size(40, 28)
        Me.D7C207.TabIndex = 96
        Me.D7C207.Text = "Label7"
        Me.D7C207.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C315
        '
        Me.D7C315.BackColor = System.Drawing.Color.White
        Me.D7C315.Location = New System.Drawing.Point(100, 436)
        Me.D7C315.Name = "D7C315"
        Me.D7C315.Size = New System.Drawing.Size(40, 28)
        Me.D7C315.TabIndex = 120
        Me.D7C315.Text = "Label5"
        Me.D7C315.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C215
        '
        Me.D7C215.BackColor = System.Drawing.Color.White
        Me.D7C215.Location = New System.Drawing.Point(54, 436)
        Me.D7C215.Name = "D7C215"
        Me.D7C215.Size = New System.Drawing.Size(40, 28)
        Me.D7C215.TabIndex = 100
        Me.D7C215.Text = "Label5"
        Me.D7C215.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C314
        '
        Me.D7C314.BackColor = System.Drawing.Color.White
        Me.D7C314.Location = New System.Drawing.Point(100, 406)
        Me.D7C314.Name = "D7C314"
        Me.D7C314.Size = New System.Drawing.Size(40, 28)
        Me.D7C314.TabIndex = 121
        Me.D7C314.Text = "Label4"
        Me.D7C314.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C101
        '
        Me.D7C101.BackColor = System.Drawing.Color.White
        Me.D7C101.Location = New System.Drawing.Point(8, 16)
        Me.D7C101.Name = "D7C101"
        Me.D7C101.Size = New System.Drawing.Size(40, 28)
        Me.D7C101.TabIndex = 46
        Me.D7C101.Text = "Label1"
        Me.D7C101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C313
        '
        Me.D7C313.BackColor = System.Drawing.Color.White
        Me.D7C313.Location = New System.Drawing.Point(100, 376)
        Me.D7C313.Name = "D7C313"
        Me.D7C313.Size = New System.Drawing.Size(40, 28)
        Me.D7C313.TabIndex = 122
        Me.D7C313.Text = "Label3"
        Me.D7C313.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C214
        '
        Me.D7C214.BackColor = System.Drawing.Color.White
        Me.D7C214.Location = New System.Drawing.Point(54, 406)
        Me.D7C214.Name = "D7C214"
        Me.D7C214.Size = New System.Drawing.Size(40, 28)
        Me.D7C214.TabIndex = 101
        Me.D7C214.Text = "Label4"
        Me.D7C214.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C306
        '
        Me.D7C306.BackColor = System.Drawing.Color.White
        Me.D7C306.Location = New System.Drawing.Point(100, 166)
        Me.D7C306.Name = "D7C306"
        Me.D7C306.Size = New System.Drawing.Size(40, 28)
        Me.D7C306.TabIndex = 115
        Me.D7C306.Text = "Label6"
        Me.D7C306.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C120
        '
        Me.D7C120.BackColor = System.Drawing.Color.White
        Me.D7C120.Location = New System.Drawing.Point(8, 586)
        Me.D7C120.Name = "D7C120"
        Me.D7C120.Size = New System.Drawing.Size(40, 28)
        Me.D7C120.TabIndex = 91
        Me.D7C120.Text = "Label22"
        Me.D7C120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C312
        '
        Me.D7C312.BackColor = System.Drawing.Color.White
        Me.D7C312.Location = New System.Drawing.Point(100, 346)
        Me.D7C312.Name = "D7C312"
        Me.D7C312.Size = New System.Drawing.Size(40, 28)
        Me.D7C312.TabIndex = 123
        Me.D7C312.Text = "Label2"
        Me.D7C312.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C213
        '
        Me.D7C213.BackColor = System.Drawing.Color.White
        Me.D7C213.Location = New System.Drawing.Point(54, 376)
        Me.D7C213.Name = "D7C213"
        Me.D7C213.Size = New System.Drawing.Size(40, 28)
        Me.D7C213.TabIndex = 102
        Me.D7C213.Text = "Label3"
        Me.D7C213.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C311
        '
        Me.D7C311.BackColor = System.Drawing.Color.White
        Me.D7C311.Location = New System.Drawing.Point(100, 316)
        Me.D7C311.Name = "D7C311"
        Me.D7C311.Size = New System.Drawing.Size(40, 28)
        Me.D7C311.TabIndex = 124
        Me.D7C311.Text = "Label11"
        Me.D7C311.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C206
        '
        Me.D7C206.BackColor = System.Drawing.Color.White
        Me.D7C206.Location = New System.Drawing.Point(54, 166)
        Me.D7C206.Name = "D7C206"
        Me.D7C206.Size = New System.Drawing.Size(40, 28)
        Me.D7C206.TabIndex = 95
        Me.D7C206.Text = "Label6"
        Me.D7C206.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C305
        '
        Me.D7C305.BackColor = System.Drawing.Color.White
        Me.D7C305.Location = New System.Drawing.Point(100, 136)
        Me.D7C305.Name = "D7C305"
        Me.D7C305.Size = New System.Drawing.Size(40, 28)
        Me.D7C305.TabIndex = 113
        Me.D7C305.Text = "Label5"
        Me.D7C305.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C212
        '
        Me.D7C212.BackColor = System.Drawing.Color.White
        Me.D7C212.Location = New System.Drawing.Point(54, 346)
        Me.D7C212.Name = "D7C212"
        Me.D7C212.Size = New System.Drawing.Size(40, 28)
        Me.D7C212.TabIndex = 103
        Me.D7C212.Text = "Label2"
        Me.D7C212.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C304
        '
        Me.D7C304.BackColor = System.Drawing.Color.White
        Me.D7C304.Location = New System.Drawing.Point(100, 106)
        Me.D7C304.Name = "D7C304"
        Me.D7C304.Size = New System.Drawing.Size(40, 28)
        Me.D7C304.TabIndex = 112
        Me.D7C304.Text = "Label4"
        Me.D7C304.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C106
        '
        Me.D7C106.BackColor = System.Drawing.Color.White
        Me.D7C106.Location = New System.Drawing.Point(8, 166)
        Me.D7C106.Name = "D7C106"
        Me.D7C106.Size = New System.Drawing.Size(40, 28)
        Me.D7C106.TabIndex = 49
        Me.D7C106.Text = "Label6"
        Me.D7C106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C303
        '
        Me.D7C303.BackColor = System.Drawing.Color.White
        Me.D7C303.Location = New System.Drawing.Point(100, 76)
        Me.D7C303.Name = "D7C303"
        Me.D7C303.Size = New System.Drawing.Size(40, 28)
        Me.D7C303.TabIndex = 111
        Me.D7C303.Text = "Label3"
        Me.D7C303.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C211
        '
        Me.D7C211.BackColor = System.Drawing.Color.White
        Me.D7C211.Location = New System.Drawing.Point(54, 316)
        Me.D7C211.Name = "D7C211"
        Me.D7C211.Size = New System.Drawing.Size(40, 28)
        Me.D7C211.TabIndex = 104
        Me.D7C211.Text = "Label11"
        Me.D7C211.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C302
        '
        Me.D7C302.BackColor = System.Drawing.Color.White
        Me.D7C302.Location = New System.Drawing.Point(100, 46)
        Me.D7C302.Name = "D7C302"
        Me.D7C302.Size = New System.Drawing.Size(40, 28)
        Me.D7C302.TabIndex = 114
        Me.D7C302.Text = "Label2"
        Me.D7C302.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C205
        '
        Me.D7C205.BackColor = System.Drawing.Color.White
        Me.D7C205.Location = New System.Drawing.Point(54, 136)
        Me.D7C205.Name = "D7C205"
        Me.D7C205.Size = New System.Drawing.Size(40, 28)
        Me.D7C205.TabIndex = 94
        Me.D7C205.Text = "Label5"
        Me.D7C205.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C301
        '
        Me.D7C301.BackColor = System.Drawing.Color.White
        Me.D7C301.Location = New System.Drawing.Point(100, 16)
        Me.D7C301.Name = "D7C301"
        Me.D7C301.Size = New System.Drawing.Size(40, 28)
        Me.D7C301.TabIndex = 110
        Me.D7C301.Text = "Label1"
        Me.D7C301.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C119
        '
        Me.D7C119.BackColor = System.Drawing.Color.White
        Me.D7C119.Location = New System.Drawing.Point(8, 556)
        Me.D7C119.Name = "D7C119"
        Me.D7C119.Size = New System.Drawing.Size(40, 28)
        Me.D7C119.TabIndex = 90
        Me.D7C119.Text = "Label21"
        Me.D7C119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C105
        '
        Me.D7C105.BackColor = System.Drawing.Color.White
        Me.D7C105.Location = New System.Drawing.Point(8, 136)
        Me.D7C105.Name = "D7C105"
        Me.D7C105.Size = New System.Drawing.Size(40, 28)
        Me.D7C105.TabIndex = 50
        Me.D7C105.Text = "Label5"
        Me.D7C105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C204
        '
        Me.D7C204.BackColor = System.Drawing.Color.White
        Me.D7C204.Location = New System.Drawing.Point(54, 106)
        Me.D7C204.Name = "D7C204"
        Me.D7C204.Size = New System.Drawing.Size(40, 28)
        Me.D7C204.TabIndex = 94
        Me.D7C204.Text = "Label4"
        Me.D7C204.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C103
        '
        Me.D7C103.BackColor = System.Drawing.Color.White
        Me.D7C103.Location = New System.Drawing.Point(8, 76)
        Me.D7C103.Name = "D7C103"
        Me.D7C103.Size = New System.Drawing.Size(40, 28)
        Me.D7C103.TabIndex = 48
        Me.D7C103.Text = "Label3"
        Me.D7C103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C104
        '
        Me.D7C104.BackColor = System.Drawing.Color.White
        Me.D7C104.Location = New System.Drawing.Point(8, 106)
        Me.D7C104.Name = "D7C104"
        Me.D7C104.Size = New System.Drawing.Size(40, 28)
        Me.D7C104.TabIndex = 51
        Me.D7C104.Text = "Label4"
        Me.D7C104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C203
        '
        Me.D7C203.BackColor = System.Drawing.Color.White
        Me.D7C203.Location = New System.Drawing.Point(54, 76)
        Me.D7C203.Name = "D7C203"
        Me.D7C203.Size = New System.Drawing.Size(40, 28)
        Me.D7C203.TabIndex = 94
        Me.D7C203.Text = "Label3"
        Me.D7C203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C109
        '
        Me.D7C109.BackColor = System.Drawing.Color.White
        Me.D7C109.Location = New System.Drawing.Point(8, 256)
        Me.D7C109.Name = "D7C109"
        Me.D7C109.Size = New System.Drawing.Size(40, 29)
        Me.D7C109.TabIndex = 52
        Me.D7C109.Text = "Label9"
        Me.D7C109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C102
        '
        Me.D7C102.BackColor = System.Drawing.Color.White
        Me.D7C102.Location = New System.Drawing.Point(8, 46)
        Me.D7C102.Name = "D7C102"
        Me.D7C102.Size = New System.Drawing.Size(40, 28)
        Me.D7C102.TabIndex = 47
        Me.D7C102.Text = "Label2"
        Me.D7C102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C202
        '
        Me.D7C202.BackColor = System.Drawing.Color.White
        Me.D7C202.Location = New System.Drawing.Point(54, 46)
        Me.D7C202.Name = "D7C202"
        Me.D7C202.Size = New System.Drawing.Size(40, 28)
        Me.D7C202.TabIndex = 94
        Me.D7C202.Text = "Label2"
        Me.D7C202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C108
        '
        Me.D7C108.BackColor = System.Drawing.Color.White
        Me.D7C108.Location = New System.Drawing.Point(8, 226)
        Me.D7C108.Name = "D7C108"
        Me.D7C108.Size = New System.Drawing.Size(40, 28)
        Me.D7C108.TabIndex = 53
        Me.D7C108.Text = "Label8"
        Me.D7C108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C107
        '
        Me.D7C107.BackColor = System.Drawing.Color.White
        Me.D7C107.Location = New System.Drawing.Point(8, 196)
        Me.D7C107.Name = "D7C107"
        Me.D7C107.Size = New System.Drawing.Size(40, 28)
        Me.D7C107.TabIndex = 54
        Me.D7C107.Text = "Label7"
        Me.D7C107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C201
        '
        Me.D7C201.BackColor = System.Drawing.Color.White
        Me.D7C201.Location = New System.Drawing.Point(54, 16)
        Me.D7C201.Name = "D7C201"
        Me.D7C201.Size = New System.Drawing.Size(40, 28)
        Me.D7C201.TabIndex = 94
        Me.D7C201.Text = "Label1"
        Me.D7C201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C110
        '
        Me.D7C110.BackColor = System.Drawing.Color.White
        Me.D7C110.Location = New System.Drawing.Point(8, 286)
        Me.D7C110.Name = "D7C110"
        Me.D7C110.Size = New System.Drawing.Size(40, 28)
        Me.D7C110.TabIndex = 63
        Me.D7C110.Text = "Label10"
        Me.D7C110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C111
        '
        Me.D7C111.BackColor = System.Drawing.Color.White
        Me.D7C111.Location = New System.Drawing.Point(8, 316)
        Me.D7C111.Name = "D7C111"
        Me.D7C111.Size = New System.Drawing.Size(40, 28)
        Me.D7C111.TabIndex = 62
        Me.D7C111.Text = "Label11"
        Me.D7C111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C118
        '
        Me.D7C118.BackColor = System.Drawing.Color.White
        Me.D7C118.Location = New System.Drawing.Point(8, 526)
        Me.D7C118.Name = "D7C118"
        Me.D7C118.Size = New System.Drawing.Size(40, 28)
        Me.D7C118.TabIndex = 55
        Me.D7C118.Text = "Label18"
        Me.D7C118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C117
        '
        Me.D7C117.BackColor = System.Drawing.Color.White
        Me.D7C117.Location = New System.Drawing.Point(8, 496)
        Me.D7C117.Name = "D7C117"
        Me.D7C117.Size = New System.Drawing.Size(40, 28)
        Me.D7C117.TabIndex = 56
        Me.D7C117.Text = "Label17"
        Me.D7C117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C116
        '
        Me.D7C116.BackColor = System.Drawing.Color.White
        Me.D7C116.Location = New System.Drawing.Point(8, 466)
        Me.D7C116.Name = "D7C116"
        Me.D7C116.Size = New System.Drawing.Size(40, 28)
        Me.D7C116.TabIndex = 57
        Me.D7C116.Text = "Label16"
        Me.D7C116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C115
        '
        Me.D7C115.BackColor = System.Drawing.Color.White
        Me.D7C115.Location = New System.Drawing.Point(8, 436)
        Me.D7C115.Name = "D7C115"
        Me.D7C115.Size = New System.Drawing.Size(40, 28)
        Me.D7C115.TabIndex = 58
        Me.D7C115.Text = "Label15"
        Me.D7C115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C114
        '
        Me.D7C114.BackColor = System.Drawing.Color.White
        Me.D7C114.Location = New System.Drawing.Point(8, 406)
        Me.D7C114.Name = "D7C114"
        Me.D7C114.Size = New System.Drawing.Size(40, 28)
        Me.D7C114.TabIndex = 59
        Me.D7C114.Text = "Label14"
        Me.D7C114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C112
        '
        Me.D7C112.BackColor = System.Drawing.Color.White
        Me.D7C112.Location = New System.Drawing.Point(8, 346)
        Me.D7C112.Name = "D7C112"
        Me.D7C112.Size = New System.Drawing.Size(40, 28)
        Me.D7C112.TabIndex = 61
        Me.D7C112.Text = "Label12"
        Me.D7C112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D7C113
        '
        Me.D7C113.BackColor = System.Drawing.Color.White
        Me.D7C113.Location = New System.Drawing.Point(8, 376)
        Me.D7C113.Name = "D7C113"
        Me.D7C113.Size = New System.Drawing.Size(40, 28)
        Me.D7C113.TabIndex = 60
        Me.D7C113.Text = "Label13"
        Me.D7C113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'denapptDataSet
        '
        Me.denapptDataSet.DataSetName = "denapptDataSet"
        Me.denapptDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DappointBindingSource
        '
        Me.DappointBindingSource.DataMember = "dappoint"
        Me.DappointBindingSource.DataSource = Me.denapptDataSet
        '
        'DappointTableAdapter
        '
        Me.DappointTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.dappointTableAdapter = Me.DappointTableAdapter
        Me.TableAdapterManager.holidaysTableAdapter = Me.HolidaysTableAdapter
        Me.TableAdapterManager.opnameTableAdapter = Me.OpnameTableAdapter
        Me.TableAdapterManager.slotmasterTableAdapter = Me.SlotmasterTableAdapter
        Me.TableAdapterManager.UpdateOrder = WindowsApplication1.denapptDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'HolidaysTableAdapter
        '
        Me.HolidaysTableAdapter.ClearBeforeFill = True
        '
        'OpnameTableAdapter
        '
        Me.OpnameTableAdapter.ClearBeforeFill = True
        '
        'SlotmasterTableAdapter
        '
        Me.SlotmasterTableAdapter.ClearBeforeFill = True
        '
        'HolidaysBindingSource
        '
        Me.HolidaysBindingSource.DataMember = "holidays"
        Me.HolidaysBindingSource.DataSource = Me.denapptDataSet
        '
        'OpnameBindingSource
        '
        Me.OpnameBindingSource.DataMember = "opname"
        Me.OpnameBindingSource.DataSource = Me.denapptDataSet
        '
        'SlotmasterBindingSource
        '
        Me.SlotmasterBindingSource.DataMember = "slotmaster"
        Me.SlotmasterBindingSource.DataSource = Me.denapptDataSet
        '
        'dentalrecords2012DataSet
        '
        Me.Dentalrecords2012DataSet.DataSetName = "dentalrecords2012DataSet"
        Me.Dentalrecords2012DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DpatientBindingSource
        '
        Me.DpatientBindingSource.DataMember = "dpatient"
        Me.DpatientBindingSource.DataSource = Me.Dentalrecords2012DataSet
        '
        'DpatientTableAdapter
        '
        Me.DpatientTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.AnalysisTableAdapter = Nothing
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.chartTableAdapter = Nothing
        Me.TableAdapterManager1.ddigitalTableAdapter = Nothing
        Me.TableAdapterManager1.dfamilyTableAdapter = Nothing
        Me.TableAdapterManager1.dmasterTableAdapter = Nothing
        Me.TableAdapterManager1.dpatientTableAdapter = Me.DpatientTableAdapter
        Me.TableAdapterManager1.dworkTableAdapter = Nothing
        Me.TableAdapterManager1.inventoryTableAdapter = Nothing
        Me.TableAdapterManager1.InvoiceTableAdapter = Nothing
        Me.TableAdapterManager1.labmasterTableAdapter = Nothing
        Me.TableAdapterManager1.LabworkTableAdapter = Nothing
        Me.TableAdapterManager1.medicalhelpTableAdapter = Nothing
        Me.TableAdapterManager1.rxtypesTableAdapter = Nothing
        Me.TableAdapterManager1.SMSdataTableAdapter = Nothing
        Me.TableAdapterManager1.trplanTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = WindowsApplication1.dentalrecords2012DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'weekappt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1344, 733)
        Me.Controls.Add(Me.Day7)
        Me.Controls.Add(Me.Day6)
        Me.Controls.Add(Me.Day5)
        Me.Controls.Add(Me.Day4)
        Me.Controls.Add(Me.Day3)
        Me.Controls.Add(Me.Day2)
        Me.Controls.Add(Me.Day1)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.headlabel)
        Me.Controls.Add(Me.TSgroup)
        Me.Controls.Add(Me.Opgroup)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.dlabel)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Name = "weekappt"
        Me.Text = "Weekly Appt"
        Me.Opgroup.ResumeLayout(False)
        Me.TSgroup.ResumeLayout(False)
        Me.Day1.ResumeLayout(False)
        Me.Day2.ResumeLayout(False)
        Me.Day3.ResumeLayout(False)
        Me.Day4.ResumeLayout(False)
        Me.Day5.ResumeLayout(False)
        Me.Day6.ResumeLayout(False)
        Me.Day7.ResumeLayout(False)
        CType(Me.denapptDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DappointBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HolidaysBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpnameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SlotmasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dentalrecords2012DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DpatientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
