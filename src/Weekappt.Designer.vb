Partial Class weekappt
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.D1C101 = New System.Windows.Forms.Label()
        Me.D1C102 = New System.Windows.Forms.Label()
        Me.D1C103 = New System.Windows.Forms.Label()
        Me.D1C104 = New System.Windows.Forms.Label()
        Me.D1C105 = New System.Windows.Forms.Label()
        Me.D1C106 = New System.Windows.Forms.Label()
        Me.D1C107 = New System.Windows.Forms.Label()
        Me.D1C108 = New System.Windows.Forms.Label()
        Me.D1C109 = New System.Windows.Forms.Label()
        Me.D1C110 = New System.Windows.Forms.Label()
        Me.D1C111 = New System.Windows.Forms.Label()
        Me.D1C112 = New System.Windows.Forms.Label()
        Me.D1C113 = New System.Windows.Forms.Label()
        Me.D1C114 = New System.Windows.Forms.Label()
        Me.D1C115 = New System.Windows.Forms.Label()
        Me.D1C116 = New System.Windows.Forms.Label()
        Me.D1C117 = New System.Windows.Forms.Label()
        Me.D1C118 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.dlabel = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Opgroup = New System.Windows.Forms.GroupBox()
        Me.TSgroup = New System.Windows.Forms.GroupBox()
        Me.headlabel = New System.Windows.Forms.Label()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.D1C119 = New System.Windows.Forms.Label()
        Me.D1C120 = New System.Windows.Forms.Label()
        Me.Day1 = New System.Windows.Forms.GroupBox()
        Me.D1C320 = New System.Windows.Forms.Label()
        Me.D1C220 = New System.Windows.Forms.Label()
        Me.D1C310 = New System.Windows.Forms.Label()
        Me.D1C210 = New System.Windows.Forms.Label()
        Me.D1C319 = New System.Windows.Forms.Label()
        Me.D1C219 = New System.Windows.Forms.Label()
        Me.D1C309 = New System.Windows.Forms.Label()
        Me.D1C209 = New System.Windows.Forms.Label()
        Me.D1C318 = New System.Windows.Forms.Label()
        Me.D1C218 = New System.Windows.Forms.Label()
        Me.D1C308 = New System.Windows.Forms.Label()
        Me.D1C208 = New System.Windows.Forms.Label()
        Me.D1C317 = New System.Windows.Forms.Label()
        Me.D1C217 = New System.Windows.Forms.Label()
        Me.D1C316 = New System.Windows.Forms.Label()
        Me.D1C216 = New System.Windows.Forms.Label()
        Me.D1C307 = New System.Windows.Forms.Label()
        Me.D1C207 = New System.Windows.Forms.Label()
        Me.D1C315 = New System.Windows.Forms.Label()
        Me.D1C215 = New System.Windows.Forms.Label()
        Me.D1C314 = New System.Windows.Forms.Label()
        Me.D1C313 = New System.Windows.Forms.Label()
        Me.D1C214 = New System.Windows.Forms.Label()
        Me.D1C306 = New System.Windows.Forms.Label()
        Me.D1C312 = New System.Windows.Forms.Label()
        Me.D1C213 = New System.Windows.Forms.Label()
        Me.D1C311 = New System.Windows.Forms.Label()
        Me.D1C206 = New System.Windows.Forms.Label()
        Me.D1C305 = New System.Windows.Forms.Label()
        Me.D1C212 = New System.Windows.Forms.Label()
        Me.D1C304 = New System.Windows.Forms.Label()
        Me.D1C303 = New System.Windows.Forms.Label()
        Me.D1C211 = New System.Windows.Forms.Label()
        Me.D1C302 = New System.Windows.Forms.Label()
        Me.D1C205 = New System.Windows.Forms.Label()
        Me.D1C301 = New System.Windows.Forms.Label()
        Me.D1C204 = New System.Windows.Forms.Label()
        Me.D1C203 = New System.Windows.Forms.Label()
        Me.D1C202 = New System.Windows.Forms.Label()
        Me.D1C201 = New System.Windows.Forms.Label()
        Me.Day2 = New System.Windows.Forms.GroupBox()
        Me.D2C320 = New System.Windows.Forms.Label()
        Me.D2C220 = New System.Windows.Forms.Label()
        Me.D2C310 = New System.Windows.Forms.Label()
        Me.D2C210 = New System.Windows.Forms.Label()
        Me.D2C319 = New System.Windows.Forms.Label()
        Me.D2C219 = New System.Windows.Forms.Label()
        Me.D2C309 = New System.Windows.Forms.Label()
        Me.D2C209 = New System.Windows.Forms.Label()
        Me.D2C318 = New System.Windows.Forms.Label()
        Me.D2C218 = New System.Windows.Forms.Label()
        Me.D2C308 = New System.Windows.Forms.Label()
        Me.D2C208 = New System.Windows.Forms.Label()
        Me.D2C317 = New System.Windows.Forms.Label()
        Me.D2C217 = New System.Windows.Forms.Label()
        Me.D2C316 = New System.Windows.Forms.Label()
        Me.D2C216 = New System.Windows.Forms.Label()
        Me.D2C307 = New System.Windows.Forms.Label()
        Me.D2C207 = New System.Windows.Forms.Label()
        Me.D2C315 = New System.Windows.Forms.Label()
        Me.D2C215 = New System.Windows.Forms.Label()
        Me.D2C314 = New System.Windows.Forms.Label()
        Me.D2C101 = New System.Windows.Forms.Label()
        Me.D2C313 = New System.Windows.Forms.Label()
        Me.D2C214 = New System.Windows.Forms.Label()
        Me.D2C306 = New System.Windows.Forms.Label()
        Me.D2C120 = New System.Windows.Forms.Label()
        Me.D2C312 = New System.Windows.Forms.Label()
        Me.D2C213 = New System.Windows.Forms.Label()
        Me.D2C311 = New System.Windows.Forms.Label()
        Me.D2C206 = New System.Windows.Forms.Label()
        Me.D2C305 = New System.Windows.Forms.Label()
        Me.D2C212 = New System.Windows.Forms.Label()
        Me.D2C304 = New System.Windows.Forms.Label()
        Me.D2C106 = New System.Windows.Forms.Label()
        Me.D2C303 = New System.Windows.Forms.Label()
        Me.D2C211 = New System.Windows.Forms.Label()
        Me.D2C302 = New System.Windows.Forms.Label()
        Me.D2C205 = New System.Windows.Forms.Label()
        Me.D2C301 = New System.Windows.Forms.Label()
        Me.D2C119 = New System.Windows.Forms.Label()
        Me.D2C105 = New System.Windows.Forms.Label()
        Me.D2C204 = New System.Windows.Forms.Label()
        Me.D2C103 = New System.Windows.Forms.Label()
        Me.D2C104 = New System.Windows.Forms.Label()
        Me.D2C203 = New System.Windows.Forms.Label()
        Me.D2C109 = New System.Windows.Forms.Label()
        Me.D2C102 = New System.Windows.Forms.Label()
        Me.D2C202 = New System.Windows.Forms.Label()
        Me.D2C108 = New System.Windows.Forms.Label()
        Me.D2C107 = New System.Windows.Forms.Label()
        Me.D2C201 = New System.Windows.Forms.Label()
        Me.D2C110 = New System.Windows.Forms.Label()
        Me.D2C111 = New System.Windows.Forms.Label()
        Me.D2C118 = New System.Windows.Forms.Label()
        Me.D2C117 = New System.Windows.Forms.Label()
        Me.D2C116 = New System.Windows.Forms.Label()
        Me.D2C115 = New System.Windows.Forms.Label()
        Me.D2C114 = New System.Windows.Forms.Label()
        Me.D2C112 = New System.Windows.Forms.Label()
        Me.D2C113 = New System.Windows.Forms.Label()
        Me.Day3 = New System.Windows.Forms.GroupBox()
        Me.D3C320 = New System.Windows.Forms.Label()
        Me.D3C220 = New System.Windows.Forms.Label()
        Me.D3C310 = New System.Windows.Forms.Label()
        Me.D3C210 = New System.Windows.Forms.Label()
        Me.D3C319 = New System.Windows.Forms.Label()
        Me.D3C219 = New System.Windows.Forms.Label()
        Me.D3C309 = New System.Windows.Forms.Label()
        Me.D3C209 = New System.Windows.Forms.Label()
        Me.D3C318 = New System.Windows.Forms.Label()
        Me.D3C218 = New System.Windows.Forms.Label()
        Me.D3C308 = New System.Windows.Forms.Label()
        Me.D3C208 = New System.Windows.Forms.Label()
        Me.D3C317 = New System.Windows.Forms.Label()
        Me.D3C217 = New System.Windows.Forms.Label()
        Me.D3C316 = New System.Windows.Forms.Label()
        Me.D3C216 = New System.Windows.Forms.Label()
        Me.D3C307 = New System.Windows.Forms.Label()
        Me.D3C207 = New System.Windows.Forms.Label()
        Me.D3C315 = New System.Windows.Forms.Label()
        Me.D3C215 = New System.Windows.Forms.Label()
        Me.D3C314 = New System.Windows.Forms.Label()
        Me.D3C101 = New System.Windows.Forms.Label()
        Me.D3C313 = New System.Windows.Forms.Label()
        Me.D3C214 = New System.Windows.Forms.Label()
        Me.D3C306 = New System.Windows.Forms.Label()
        Me.D3C120 = New System.Windows.Forms.Label()
        Me.D3C312 = New System.Windows.Forms.Label()
        Me.D3C213 = New System.Windows.Forms.Label()
        Me.D3C311 = New System.Windows.Forms.Label()
        Me.D3C206 = New System.Windows.Forms.Label()
        Me.D3C305 = New System.Windows.Forms.Label()
        Me.D3C212 = New System.Windows.Forms.Label()
        Me.D3C304 = New System.Windows.Forms.Label()
        Me.D3C106 = New System.Windows.Forms.Label()
        Me.D3C303 = New System.Windows.Forms.Label()
        Me.D3C211 = New System.Windows.Forms.Label()
        Me.D3C302 = New System.Windows.Forms.Label()
        Me.D3C205 = New System.Windows.Forms.Label()
        Me.D3C301 = New System.Windows.Forms.Label()
        Me.D3C119 = New System.Windows.Forms.Label()
        Me.D3C105 = New System.Windows.Forms.Label()
        Me.D3C204 = New System.Windows.Forms.Label()
        Me.D3C103 = New System.Windows.Forms.Label()
        Me.D3C104 = New System.Windows.Forms.Label()
        Me.D3C203 = New System.Windows.Forms.Label()
        Me.D3C109 = New System.Windows.Forms.Label()
        Me.D3C102 = New System.Windows.Forms.Label()
        Me.D3C202 = New System.Windows.Forms.Label()
        Me.D3C108 = New System.Windows.Forms.Label()
        Me.D3C107 = New System.Windows.Forms.Label()
        Me.D3C201 = New System.Windows.Forms.Label()
        Me.D3C110 = New System.Windows.Forms.Label()
        Me.D3C111 = New System.Windows.Forms.Label()
        Me.D3C118 = New System.Windows.Forms.Label()
        Me.D3C117 = New System.Windows.Forms.Label()
        Me.D3C116 = New System.Windows.Forms.Label()
        Me.D3C115 = New System.Windows.Forms.Label()
        Me.D3C114 = New System.Windows.Forms.Label()
        Me.D3C112 = New System.Windows.Forms.Label()
        Me.D3C113 = New System.Windows.Forms.Label()
        Me.Day4 = New System.Windows.Forms.GroupBox()
        Me.D4C320 = New System.Windows.Forms.Label()
        Me.D4C220 = New System.Windows.Forms.Label()
        Me.D4C310 = New System.Windows.Forms.Label()
        Me.D4C210 = New System.Windows.Forms.Label()
        Me.D4C319 = New System.Windows.Forms.Label()
        Me.D4C219 = New System.Windows.Forms.Label()
        Me.D4C309 = New System.Windows.Forms.Label()
        Me.D4C209 = New System.Windows.Forms.Label()
        Me.D4C318 = New System.Windows.Forms.Label()
        Me.D4C218 = New System.Windows.Forms.Label()
        Me.D4C308 = New System.Windows.Forms.Label()
        Me.D4C208 = New System.Windows.Forms.Label()
        Me.D4C317 = New System.Windows.Forms.Label()
        Me.D4C217 = New System.Windows.Forms.Label()
        Me.D4C316 = New System.Windows.Forms.Label()
        Me.D4C216 = New System.Windows.Forms.Label()
        Me.D4C307 = New System.Windows.Forms.Label()
        Me.D4C207 = New System.Windows.Forms.Label()
        Me.D4C315 = New System.Windows.Forms.Label()
        Me.D4C215 = New System.Windows.Forms.Label()
        Me.D4C314 = New System.Windows.Forms.Label()
        Me.D4C101 = New System.Windows.Forms.Label()
        Me.D4C313 = New System.Windows.Forms.Label()
        Me.D4C214 = New System.Windows.Forms.Label()
        Me.D4C306 = New System.Windows.Forms.Label()
        Me.D4C120 = New System.Windows.Forms.Label()
        Me.D4C312 = New System.Windows.Forms.Label()
        Me.D4C213 = New System.Windows.Forms.Label()
        Me.D4C311 = New System.Windows.Forms.Label()
        Me.D4C206 = New System.Windows.Forms.Label()
        Me.D4C305 = New System.Windows.Forms.Label()
        Me.D4C212 = New System.Windows.Forms.Label()
        Me.D4C304 = New System.Windows.Forms.Label()
        Me.D4C106 = New System.Windows.Forms.Label()
        Me.D4C303 = New System.Windows.Forms.Label()
        Me.D4C211 = New System.Windows.Forms.Label()
        Me.D4C302 = New System.Windows.Forms.Label()
        Me.D4C205 = New System.Windows.Forms.Label()
        Me.D4C301 = New System.Windows.Forms.Label()
        Me.D4C119 = New System.Windows.Forms.Label()
        Me.D4C105 = New System.Windows.Forms.Label()
        Me.D4C204 = New System.Windows.Forms.Label()
        Me.D4C103 = New System.Windows.Forms.Label()
        Me.D4C104 = New System.Windows.Forms.Label()
        Me.D4C203 = New System.Windows.Forms.Label()
        Me.D4C109 = New System.Windows.Forms.Label()
        Me.D4C102 = New System.Windows.Forms.Label()
        Me.D4C202 = New System.Windows.Forms.Label()
        Me.D4C108 = New System.Windows.Forms.Label()
        Me.D4C107 = New System.Windows.Forms.Label()
        Me.D4C201 = New System.Windows.Forms.Label()
        Me.D4C110 = New System.Windows.Forms.Label()
        Me.D4C111 = New System.Windows.Forms.Label()
        Me.D4C118 = New System.Windows.Forms.Label()
        Me.D4C117 = New System.Windows.Forms.Label()
        Me.D4C116 = New System.Windows.Forms.Label()
        Me.D4C115 = New System.Windows.Forms.Label()
        Me.D4C114 = New System.Windows.Forms.Label()
        Me.D4C112 = New System.Windows.Forms.Label()
        Me.D4C113 = New System.Windows.Forms.Label()
        Me.Day5 = New System.Windows.Forms.GroupBox()
        Me.D5C320 = New System.Windows.Forms.Label()
        Me.D5C220 = New System.Windows.Forms.Label()
        Me.D5C310 = New System.Windows.Forms.Label()
        Me.D5C210 = New System.Windows.Forms.Label()
        Me.D5C319 = New System.Windows.Forms.Label()
        Me.D5C219 = New System.Windows.Forms.Label()
        Me.D5C309 = New System.Windows.Forms.Label()
        Me.D5C209 = New System.Windows.Forms.Label()
        Me.D5C318 = New System.Windows.Forms.Label()
        Me.D5C218 = New System.Windows.Forms.Label()
        Me.D5C308 = New System.Windows.Forms.Label()
        Me.D5C208 = New System.Windows.Forms.Label()
        Me.D5C317 = New System.Windows.Forms.Label()
        Me.D5C217 = New System.Windows.Forms.Label()
        Me.D5C316 = New System.Windows.Forms.Label()
        Me.D5C216 = New System.Windows.Forms.Label()
        Me.D5C307 = New System.Windows.Forms.Label()
        Me.D5C207 = New System.Windows.Forms.Label()
        Me.D5C315 = New System.Windows.Forms.Label()
        Me.D5C215 = New System.Windows.Forms.Label()
        Me.D5C314 = New System.Windows.Forms.Label()
        Me.D5C101 = New System.Windows.Forms.Label()
        Me.D5C313 = New System.Windows.Forms.Label()
        Me.D5C214 = New System.Windows.Forms.Label()
        Me.D5C306 = New System.Windows.Forms.Label()
        Me.D5C120 = New System.Windows.Forms.Label()
        Me.D5C312 = New System.Windows.Forms.Label()
        Me.D5C213 = New System.Windows.Forms.Label()
        Me.D5C311 = New System.Windows.Forms.Label()
        Me.D5C206 = New System.Windows.Forms.Label()
        Me.D5C305 = New System.Windows.Forms.Label()
        Me.D5C212 = New System.Windows.Forms.Label()
        Me.D5C304 = New System.Windows.Forms.Label()
        Me.D5C106 = New System.Windows.Forms.Label()
        Me.D5C303 = New System.Windows.Forms.Label()
        Me.D5C211 = New System.Windows.Forms.Label()
        Me.D5C302 = New System.Windows.Forms.Label()
        Me.D5C205 = New System.Windows.Forms.Label()
        Me.D5C301 = New System.Windows.Forms.Label()
        Me.D5C119 = New System.Windows.Forms.Label()
        Me.D5C105 = New System.Windows.Forms.Label()
        Me.D5C204 = New System.Windows.Forms.Label()
        Me.D5C103 = New System.Windows.Forms.Label()
        Me.D5C104 = New System.Windows.Forms.Label()
        Me.D5C203 = New System.Windows.Forms.Label()
        Me.D5C109 = New System.Windows.Forms.Label()
        Me.D5C102 = New System.Windows.Forms.Label()
        Me.D5C202 = New System.Windows.Forms.Label()
        Me.D5C108 = New System.Windows.Forms.Label()
        Me.D5C107 = New System.Windows.Forms.Label()
        Me.D5C201 = New System.Windows.Forms.Label()
        Me.D5C110 = New System.Windows.Forms.Label()
        Me.D5C111 = New System.Windows.Forms.Label()
        Me.D5C118 = New System.Windows.Forms.Label()
        Me.D5C117 = New System.Windows.Forms.Label()
        Me.D5C116 = New System.Windows.Forms.Label()
        Me.D5C115 = New System.Windows.Forms.Label()
        Me.D5C114 = New System.Windows.Forms.Label()
        Me.D5C112 = New System.Windows.Forms.Label()
        Me.D5C113 = New System.Windows.Forms.Label()
        Me.Day6 = New System.Windows.Forms.GroupBox()
        Me.D6C320 = New System.Windows.Forms.Label()
        Me.D6C220 = New System.Windows.Forms.Label()
        Me.D6C310 = New System.Windows.Forms.Label()
        Me.D6C210 = New System.Windows.Forms.Label()
        Me.D6C319 = New System.Windows.Forms.Label()
        Me.D6C219 = New System.Windows.Forms.Label()
        Me.D6C309 = New System.Windows.Forms.Label()
        Me.D6C209 = New System.Windows.Forms.Label()
        Me.D6C318 = New System.Windows.Forms.Label()
        Me.D6C218 = New System.Windows.Forms.Label()
        Me.D6C308 = New System.Windows.Forms.Label()
        Me.D6C208 = New System.Windows.Forms.Label()
        Me.D6C317 = New System.Windows.Forms.Label()
        Me.D6C217 = New System.Windows.Forms.Label()
        Me.D6C316 = New System.Windows.Forms.Label()
        Me.D6C216 = New System.Windows.Forms.Label()
        Me.D6C307 = New System.Windows.Forms.Label()
        Me.D6C207 = New System.Windows.Forms.Label()
        Me.D6C315 = New System.Windows.Forms.Label()
        Me.D6C215 = New System.Windows.Forms.Label()
        Me.D6C314 = New System.Windows.Forms.Label()
        Me.D6C101 = New System.Windows.Forms.Label()
        Me.D6C313 = New System.Windows.Forms.Label()
        Me.D6C214 = New System.Windows.Forms.Label()
        Me.D6C306 = New System.Windows.Forms.Label()
        Me.D6C120 = New System.Windows.Forms.Label()
        Me.D6C312 = New System.Windows.Forms.Label()
        Me.D6C213 = New System.Windows.Forms.Label()
        Me.D6C311 = New System.Windows.Forms.Label()
        Me.DD6C206 = New System.Windows.Forms.Label()
        Me.D6C305 = New System.Windows.Forms.Label()
        Me.D6C212 = New System.Windows.Forms.Label()
        Me.D6C304 = New System.Windows.Forms.Label()
        Me.D6C106 = New System.Windows.Forms.Label()
        Me.D6C303 = New System.Windows.Forms.Label()
        Me.D6C211 = New System.Windows.Forms.Label()
        Me.D6C302 = New System.Windows.Forms.Label()
        Me.D6C205 = New System.Windows.Forms.Label()
        Me.D6C301 = New System.Windows.Forms.Label()
        Me.D6C119 = New System.Windows.Forms.Label()
        Me.D6C105 = New System.Windows.Forms.Label()
        Me.D6C204 = New System.Windows.Forms.Label()
        Me.D6C103 = New System.Windows.Forms.Label()
        Me.D6C104 = New System.Windows.Forms.Label()
        Me.D6C203 = New System.Windows.Forms.Label()
        Me.D6C109 = New System.Windows.Forms.Label()
        Me.D6C102 = New System.Windows.Forms.Label()
        Me.D6C202 = New System.Windows.Forms.Label()
        Me.D6C108 = New System.Windows.Forms.Label()
        Me.D6C107 = New System.Windows.Forms.Label()
        Me.D6C201 = New System.Windows.Forms.Label()
        Me.D6C110 = New System.Windows.Forms.Label()
        Me.D6C111 = New System.Windows.Forms.Label()
        Me.D6C118 = New System.Windows.Forms.Label()
        Me.D6C117 = New System.Windows.Forms.Label()
        Me.D6C116 = New System.Windows.Forms.Label()
        Me.D6C115 = New System.Windows.Forms.Label()
        Me.D6C114 = New System.Windows.Forms.Label()
        Me.D6C112 = New System.Windows.Forms.Label()
        Me.D6C113 = New System.Windows.Forms.Label()
        Me.Day7 = New System.Windows.Forms.GroupBox()
        Me.D7C320 = New System.Windows.Forms.Label()
        Me.D7C220 = New System.Windows.Forms.Label()
        Me.D7C310 = New System.Windows.Forms.Label()
        Me.D7C210 = New System.Windows.Forms.Label()
        Me.D7C319 = New System.Windows.Forms.Label()
        Me.D7C219 = New System.Windows.Forms.Label()
        Me.D7C309 = New System.Windows.Forms.Label()
        Me.D7C209 = New System.Windows.Forms.Label()
        Me.D7C318 = New System.Windows.Forms.Label()
        Me.D7C218 = New System.Windows.Forms.Label()
        Me.D7C308 = New System.Windows.Forms.Label()
        Me.D7C208 = New System.Windows.Forms.Label()
        Me.D7C317 = New System.Windows.Forms.Label()
        Me.D7C217 = New System.Windows.Forms.Label()
        Me.D7C316 = New System.Windows.Forms.Label()
        Me.D7C216 = New System.Windows.Forms.Label()
        Me.D7C307 = New System.Windows.Forms.Label()
        Me.D7C207 = New System.Windows.Forms.Label()
        Me.D7C315 = New System.Windows.Forms.Label()
        Me.D7C215 = New System.Windows.Forms.Label()
        Me.D7C314 = New System.Windows.Forms.Label()
        Me.D7C101 = New System.Windows.Forms.Label()
        Me.D7C313 = New System.Windows.Forms.Label()
        Me.D7C214 = New System.Windows.Forms.Label()
        Me.D7C306 = New System.Windows.Forms.Label()
        Me.D7C120 = New System.Windows.Forms.Label()
        Me.D7C312 = New System.Windows.Forms.Label()
        Me.D7C213 = New System.Windows.Forms.Label()
        Me.D7C311 = New System.Windows.Forms.Label()
        Me.D7C206 = New System.Windows.Forms.Label()
        Me.D7C305 = New System.Windows.Forms.Label()
        Me.D7C212 = New System.Windows.Forms.Label()
        Me.D7C304 = New System.Windows.Forms.Label()
        Me.D7C106 = New System.Windows.Forms.Label()
        Me.D7C303 = New System.Windows.Forms.Label()
        Me.D7C211 = New System.Windows.Forms.Label()
        Me.D7C302 = New System.Windows.Forms.Label()
        Me.D7C205 = New System.Windows.Forms.Label()
        Me.D7C301 = New System.Windows.Forms.Label()
        Me.D7C119 = New System.Windows.Forms.Label()
        Me.D7C105 = New System.Windows.Forms.Label()
        Me.D7C204 = New System.Windows.Forms.Label()
        Me.D7C103 = New System.Windows.Forms.Label()
        Me.D7C104 = New System.Windows.Forms.Label()
        Me.D7C203 = New System.Windows.Forms.Label()
        Me.D7C109 = New System.Windows.Forms.Label()
        Me.D7C102 = New System.Windows.Forms.Label()
        Me.D7C202 = New System.Windows.Forms.Label()
        Me.D7C108 = New System.Windows.Forms.Label()
        Me.D7C107 = New System.Windows.Forms.Label()
        Me.D7C201 = New System.Windows.Forms.Label()
        Me.D7C110 = New System.Windows.Forms.Label()
        Me.D7C111 = New System.Windows.Forms.Label()
        Me.D7C118 = New System.Windows.Forms.Label()
        Me.D7C117 = New System.Windows.Forms.Label()
        Me.D7C116 = New System.Windows.Forms.Label()
        Me.D7C115 = New System.Windows.Forms.Label()
        Me.D7C114 = New System.Windows.Forms.Label()
        Me.D7C112 = New System.Windows.Forms.Label()
        Me.D7C113 = New System.Windows.Forms.Label()
        Me.DenapptDataSet = New WindowsApplication1.denapptDataSet()
        Me.DappointBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DappointTableAdapter = New WindowsApplication1.denapptDataSetTableAdapters.dappointTableAdapter()
        Me.TableAdapterManager = New WindowsApplication1.denapptDataSetTableAdapters.TableAdapterManager()
        Me.HolidaysTableAdapter = New WindowsApplication1.denapptDataSetTableAdapters.holidaysTableAdapter()
        Me.OpnameTableAdapter = New WindowsApplication1.denapptDataSetTableAdapters.opnameTableAdapter()
        Me.SlotmasterTableAdapter = New WindowsApplication1.denapptDataSetTableAdapters.slotmasterTableAdapter()
        Me.HolidaysBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OpnameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SlotmasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dentalrecords2012DataSet = New WindowsApplication1.dentalrecords2012DataSet()
        Me.DpatientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DpatientTableAdapter = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.dpatientTableAdapter()
        Me.TableAdapterManager1 = New WindowsApplication1.dentalrecords2012DataSetTableAdapters.TableAdapterManager()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Opgroup.SuspendLayout()
        Me.TSgroup.SuspendLayout()
        Me.Day1.SuspendLayout()
        Me.Day2.SuspendLayout()
        Me.Day3.SuspendLayout()
        Me.Day4.SuspendLayout()
        Me.Day5.SuspendLayout()
        Me.Day6.SuspendLayout()
        Me.Day7.SuspendLayout()
        CType(Me.DenapptDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DappointBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HolidaysBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpnameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SlotmasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dentalrecords2012DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DpatientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(142, 54)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(140, 36)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Button"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(290, 54)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(140, 36)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.Silver
        Me.Button29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button29.Location = New System.Drawing.Point(10, 580)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(75, 28)
        Me.Button29.TabIndex = 43
        Me.Button29.Text = "Slot 20"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.Silver
        Me.Button30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button30.Location = New System.Drawing.Point(10, 550)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(75, 28)
        Me.Button30.TabIndex = 45
        Me.Button30.Text = "Slot 19"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.Silver
        Me.Button31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button31.Location = New System.Drawing.Point(10, 520)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(75, 28)
        Me.Button31.TabIndex = 44
        Me.Button31.Text = "Slot 18"
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.Silver
        Me.Button32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button32.Location = New System.Drawing.Point(10, 490)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(75, 28)
        Me.Button32.TabIndex = 42
        Me.Button32.Text = "Slot 17"
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.Silver
        Me.Button33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button33.Location = New System.Drawing.Point(10, 460)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(75, 28)
        Me.Button33.TabIndex = 40
        Me.Button33.Text = "Slot 16"
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.Silver
        Me.Button34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button34.Location = New System.Drawing.Point(10, 430)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(75, 28)
        Me.Button34.TabIndex = 41
        Me.Button34.Text = "Slot 15"
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.Silver
        Me.Button35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button35.Location = New System.Drawing.Point(10, 400)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(75, 28)
        Me.Button35.TabIndex = 36
        Me.Button35.Text = "Slot 14"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.Silver
        Me.Button36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button36.Location = New System.Drawing.Point(10, 370)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(75, 28)
        Me.Button36.TabIndex = 37
        Me.Button36.Text = "Slot 13"
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.Silver
        Me.Button37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button37.Location = New System.Drawing.Point(10, 340)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(75, 28)
        Me.Button37.TabIndex = 34
        Me.Button37.Text = "Slot 12"
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.Silver
        Me.Button38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button38.Location = New System.Drawing.Point(10, 310)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(75, 28)
        Me.Button38.TabIndex = 39
        Me.Button38.Text = "Slot 11"
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.Silver
        Me.Button39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button39.Location = New System.Drawing.Point(10, 280)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(75, 28)
        Me.Button39.TabIndex = 32
        Me.Button39.Text = "Slot 10"
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.Silver
        Me.Button40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button40.Location = New System.Drawing.Point(10, 250)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(75, 28)
        Me.Button40.TabIndex = 28
        Me.Button40.Text = "Slot 9"
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.Silver
        Me.Button41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button41.Location = New System.Drawing.Point(10, 220)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(75, 28)
        Me.Button41.TabIndex = 30
        Me.Button41.Text = "Slot 8"
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.Silver
        Me.Button42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button42.Location = New System.Drawing.Point(10, 190)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(75, 28)
        Me.Button42.TabIndex = 29
        Me.Button42.Text = "Slot7"
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.Silver
        Me.Button43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button43.Location = New System.Drawing.Point(10, 160)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(75, 28)
        Me.Button43.TabIndex = 27
        Me.Button43.Text = "Slot 6"
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.Silver
        Me.Button44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button44.Location = New System.Drawing.Point(10, 130)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(75, 28)
        Me.Button44.TabIndex = 31
        Me.Button44.Text = "Slot5"
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.Silver
        Me.Button45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button45.Location = New System.Drawing.Point(10, 100)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(75, 28)
        Me.Button45.TabIndex = 33
        Me.Button45.Text = "Slot4"
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.Silver
        Me.Button46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button46.Location = New System.Drawing.Point(10, 70)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(75, 28)
        Me.Button46.TabIndex = 35
        Me.Button46.Text = "Slot3"
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.Silver
        Me.Button47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button47.Location = New System.Drawing.Point(10, 40)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(75, 28)
        Me.Button47.TabIndex = 38
        Me.Button47.Text = "Slot2"
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.Silver
        Me.Button48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button48.Location = New System.Drawing.Point(10, 10)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(75, 28)
        Me.Button48.TabIndex = 26
        Me.Button48.Text = "Slot1"
        Me.Button48.UseVisualStyleBackColor = False
        '
        'D1C101
        '
        Me.D1C101.BackColor = System.Drawing.Color.White
        Me.D1C101.Location = New System.Drawing.Point(8, 16)
        Me.D1C101.Name = "D1C101"
        Me.D1C101.Size = New System.Drawing.Size(40, 28)
        Me.D1C101.TabIndex = 46
        Me.D1C101.Text = "Label1"
        Me.D1C101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C102
        '
        Me.D1C102.BackColor = System.Drawing.Color.White
        Me.D1C102.Location = New System.Drawing.Point(8, 46)
        Me.D1C102.Name = "D1C102"
        Me.D1C102.Size = New System.Drawing.Size(40, 28)
        Me.D1C102.TabIndex = 47
        Me.D1C102.Text = "Label2"
        Me.D1C102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C103
        '
        Me.D1C103.BackColor = System.Drawing.Color.White
        Me.D1C103.Location = New System.Drawing.Point(8, 76)
        Me.D1C103.Name = "D1C103"
        Me.D1C103.Size = New System.Drawing.Size(40, 28)
        Me.D1C103.TabIndex = 48
        Me.D1C103.Text = "Label3"
        Me.D1C103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C104
        '
        Me.D1C104.BackColor = System.Drawing.Color.White
        Me.D1C104.Location = New System.Drawing.Point(8, 106)
        Me.D1C104.Name = "D1C104"
        Me.D1C104.Size = New System.Drawing.Size(40, 28)
        Me.D1C104.TabIndex = 51
        Me.D1C104.Text = "Label4"
        Me.D1C104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C105
        '
        Me.D1C105.BackColor = System.Drawing.Color.White
        Me.D1C105.Location = New System.Drawing.Point(8, 136)
        Me.D1C105.Name = "D1C105"
        Me.D1C105.Size = New System.Drawing.Size(40, 28)
        Me.D1C105.TabIndex = 50
        Me.D1C105.Text = "Label5"
        Me.D1C105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C106
        '
        Me.D1C106.BackColor = System.Drawing.Color.White
        Me.D1C106.Location = New System.Drawing.Point(8, 166)
        Me.D1C106.Name = "D1C106"
        Me.D1C106.Size = New System.Drawing.Size(40, 28)
        Me.D1C106.TabIndex = 49
        Me.D1C106.Text = "Label6"
        Me.D1C106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C107
        '
        Me.D1C107.BackColor = System.Drawing.Color.White
        Me.D1C107.Location = New System.Drawing.Point(8, 196)
        Me.D1C107.Name = "D1C107"
        Me.D1C107.Size = New System.Drawing.Size(40, 28)
        Me.D1C107.TabIndex = 54
        Me.D1C107.Text = "Label7"
        Me.D1C107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C108
        '
        Me.D1C108.BackColor = System.Drawing.Color.White
        Me.D1C108.Location = New System.Drawing.Point(8, 226)
        Me.D1C108.Name = "D1C108"
        Me.D1C108.Size = New System.Drawing.Size(40, 28)
        Me.D1C108.TabIndex = 53
        Me.D1C108.Text = "Label8"
        Me.D1C108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C109
        '
        Me.D1C109.BackColor = System.Drawing.Color.White
        Me.D1C109.Location = New System.Drawing.Point(8, 256)
        Me.D1C109.Name = "D1C109"
        Me.D1C109.Size = New System.Drawing.Size(40, 29)
        Me.D1C109.TabIndex = 52
        Me.D1C109.Text = "Label9"
        Me.D1C109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C110
        '
        Me.D1C110.BackColor = System.Drawing.Color.White
        Me.D1C110.Location = New System.Drawing.Point(8, 286)
        Me.D1C110.Name = "D1C110"
        Me.D1C110.Size = New System.Drawing.Size(40, 28)
        Me.D1C110.TabIndex = 63
        Me.D1C110.Text = "Label10"
        Me.D1C110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C111
        '
        Me.D1C111.BackColor = System.Drawing.Color.White
        Me.D1C111.Location = New System.Drawing.Point(8, 316)
        Me.D1C111.Name = "D1C111"
        Me.D1C111.Size = New System.Drawing.Size(40, 28)
        Me.D1C111.TabIndex = 62
        Me.D1C111.Text = "Label11"
        Me.D1C111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C112
        '
        Me.D1C112.BackColor = System.Drawing.Color.White
        Me.D1C112.Location = New System.Drawing.Point(8, 346)
        Me.D1C112.Name = "D1C112"
        Me.D1C112.Size = New System.Drawing.Size(40, 28)
        Me.D1C112.TabIndex = 61
        Me.D1C112.Text = "Label12"
        Me.D1C112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C113
        '
        Me.D1C113.BackColor = System.Drawing.Color.White
        Me.D1C113.Location = New System.Drawing.Point(8, 376)
        Me.D1C113.Name = "D1C113"
        Me.D1C113.Size = New System.Drawing.Size(40, 28)
        Me.D1C113.TabIndex = 60
        Me.D1C113.Text = "Label13"
        Me.D1C113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C114
        '
        Me.D1C114.BackColor = System.Drawing.Color.White
        Me.D1C114.Location = New System.Drawing.Point(8, 406)
        Me.D1C114.Name = "D1C114"
        Me.D1C114.Size = New System.Drawing.Size(40, 28)
        Me.D1C114.TabIndex = 59
        Me.D1C114.Text = "Label14"
        Me.D1C114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C115
        '
        Me.D1C115.BackColor = System.Drawing.Color.White
        Me.D1C115.Location = New System.Drawing.Point(8, 436)
        Me.D1C115.Name = "D1C115"
        Me.D1C115.Size = New System.Drawing.Size(40, 28)
        Me.D1C115.TabIndex = 58
        Me.D1C115.Text = "Label15"
        Me.D1C115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C116
        '
        Me.D1C116.BackColor = System.Drawing.Color.White
        Me.D1C116.Location = New System.Drawing.Point(8, 466)
        Me.D1C116.Name = "D1C116"
        Me.D1C116.Size = New System.Drawing.Size(40, 28)
        Me.D1C116.TabIndex = 57
        Me.D1C116.Text = "Label16"
        Me.D1C116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C117
        '
        Me.D1C117.BackColor = System.Drawing.Color.White
        Me.D1C117.Location = New System.Drawing.Point(8, 496)
        Me.D1C117.Name = "D1C117"
        Me.D1C117.Size = New System.Drawing.Size(40, 28)
        Me.D1C117.TabIndex = 56
        Me.D1C117.Text = "Label17"
        Me.D1C117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C118
        '
        Me.D1C118.BackColor = System.Drawing.Color.White
        Me.D1C118.Location = New System.Drawing.Point(8, 526)
        Me.D1C118.Name = "D1C118"
        Me.D1C118.Size = New System.Drawing.Size(40, 28)
        Me.D1C118.TabIndex = 55
        Me.D1C118.Text = "Label18"
        Me.D1C118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(12, 12)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(124, 20)
        Me.DateTimePicker1.TabIndex = 66
        '
        'dlabel
        '
        Me.dlabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.dlabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dlabel.Location = New System.Drawing.Point(12, 35)
        Me.dlabel.Name = "dlabel"
        Me.dlabel.Size = New System.Drawing.Size(124, 23)
        Me.dlabel.TabIndex = 67
        Me.dlabel.Text = "dlabel"
        Me.dlabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.LawnGreen
        Me.Button3.Location = New System.Drawing.Point(12, 61)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(49, 23)
        Me.Button3.TabIndex = 68
        Me.Button3.Text = "<<<"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.LawnGreen
        Me.Button4.Location = New System.Drawing.Point(87, 61)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(49, 23)
        Me.Button4.TabIndex = 69
        Me.Button4.Text = ">>>"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.MediumVioletRed
        Me.Button16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button16.Location = New System.Drawing.Point(5, 460)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(120, 30)
        Me.Button16.TabIndex = 81
        Me.Button16.Text = "Operator12"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.BlueViolet
        Me.Button15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button15.Location = New System.Drawing.Point(5, 420)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(120, 30)
        Me.Button15.TabIndex = 80
        Me.Button15.Text = "Operator11"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Turquoise
        Me.Button14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button14.Location = New System.Drawing.Point(5, 380)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(120, 30)
        Me.Button14.TabIndex = 79
        Me.Button14.Text = "Operator10"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.ForestGreen
        Me.Button13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button13.Location = New System.Drawing.Point(5, 340)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(120, 30)
        Me.Button13.TabIndex = 78
        Me.Button13.Text = "Operator9"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Button12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button12.Location = New System.Drawing.Point(5, 300)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(120, 30)
        Me.Button12.TabIndex = 77
        Me.Button12.Text = "Operator8"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.GreenYellow
        Me.Button11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button11.Location = New System.Drawing.Point(5, 260)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(120, 30)
        Me.Button11.TabIndex = 76
        Me.Button11.Text = "Operator7"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Olive
        Me.Button10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button10.Location = New System.Drawing.Point(5, 220)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(120, 30)
        Me.Button10.TabIndex = 75
        Me.Button10.Text = "Operator6"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Yellow
        Me.Button9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button9.Location = New System.Drawing.Point(5, 180)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(120, 30)
        Me.Button9.TabIndex = 74
        Me.Button9.Text = "Operator5"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Goldenrod
        Me.Button8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button8.Location = New System.Drawing.Point(5, 140)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(120, 30)
        Me.Button8.TabIndex = 73
        Me.Button8.Text = "Operator4"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.SandyBrown
        Me.Button7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button7.Location = New System.Drawing.Point(5, 100)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(120, 30)
        Me.Button7.TabIndex = 72
        Me.Button7.Text = "Operator3"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.OrangeRed
        Me.Button6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button6.Location = New System.Drawing.Point(5, 60)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(120, 30)
        Me.Button6.TabIndex = 71
        Me.Button6.Text = "Operator2"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.LightCoral
        Me.Button5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button5.Location = New System.Drawing.Point(5, 20)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(120, 30)
        Me.Button5.TabIndex = 70
        Me.Button5.Text = "Button12"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Opgroup
        '
        Me.Opgroup.BackColor = System.Drawing.Color.MistyRose
        Me.Opgroup.Controls.Add(Me.Button5)
        Me.Opgroup.Controls.Add(Me.Button16)
        Me.Opgroup.Controls.Add(Me.Button6)
        Me.Opgroup.Controls.Add(Me.Button15)
        Me.Opgroup.Controls.Add(Me.Button7)
        Me.Opgroup.Controls.Add(Me.Button14)
        Me.Opgroup.Controls.Add(Me.Button8)
        Me.Opgroup.Controls.Add(Me.Button13)
        Me.Opgroup.Controls.Add(Me.Button9)
        Me.Opgroup.Controls.Add(Me.Button12)
        Me.Opgroup.Controls.Add(Me.Button10)
        Me.Opgroup.Controls.Add(Me.Button11)
        Me.Opgroup.Location = New System.Drawing.Point(1194, 97)
        Me.Opgroup.Name = "Opgroup"
        Me.Opgroup.Size = New System.Drawing.Size(130, 513)
        Me.Opgroup.TabIndex = 82
        Me.Opgroup.TabStop = False
        '
        'TSgroup
        '
        Me.TSgroup.BackColor = System.Drawing.Color.Wheat
        Me.TSgroup.Controls.Add(Me.Button31)
        Me.TSgroup.Controls.Add(Me.Button32)
        Me.TSgroup.Controls.Add(Me.Button33)
        Me.TSgroup.Controls.Add(Me.Button34)
        Me.TSgroup.Controls.Add(Me.Button35)
        Me.TSgroup.Controls.Add(Me.Button36)
        Me.TSgroup.Controls.Add(Me.Button37)
        Me.TSgroup.Controls.Add(Me.Button38)
        Me.TSgroup.Controls.Add(Me.Button39)
        Me.TSgroup.Controls.Add(Me.Button40)
        Me.TSgroup.Controls.Add(Me.Button41)
        Me.TSgroup.Controls.Add(Me.Button42)
        Me.TSgroup.Controls.Add(Me.Button43)
        Me.TSgroup.Controls.Add(Me.Button44)
        Me.TSgroup.Controls.Add(Me.Button45)
        Me.TSgroup.Controls.Add(Me.Button46)
        Me.TSgroup.Controls.Add(Me.Button47)
        Me.TSgroup.Controls.Add(Me.Button48)
        Me.TSgroup.Controls.Add(Me.Button29)
        Me.TSgroup.Controls.Add(Me.Button30)
        Me.TSgroup.Location = New System.Drawing.Point(12, 95)
        Me.TSgroup.Name = "TSgroup"
        Me.TSgroup.Size = New System.Drawing.Size(99, 618)
        Me.TSgroup.TabIndex = 83
        Me.TSgroup.TabStop = False
        Me.TSgroup.Text = " "
        '
        'headlabel
        '
        Me.headlabel.BackColor = System.Drawing.Color.DarkKhaki
        Me.headlabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.headlabel.Location = New System.Drawing.Point(149, 12)
        Me.headlabel.Name = "headlabel"
        Me.headlabel.Size = New System.Drawing.Size(314, 28)
        Me.headlabel.TabIndex = 84
        Me.headlabel.Text = "WEEKLY APPOINTMENT CALENDAR"
        Me.headlabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(436, 54)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(140, 36)
        Me.Button17.TabIndex = 85
        Me.Button17.Text = "Button17"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(584, 54)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(140, 36)
        Me.Button18.TabIndex = 86
        Me.Button18.Text = "Button18"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(734, 54)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(140, 36)
        Me.Button19.TabIndex = 87
        Me.Button19.Text = "Button19"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(884, 54)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(140, 36)
        Me.Button20.TabIndex = 88
        Me.Button20.Text = "Button20"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(1030, 54)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(140, 36)
        Me.Button21.TabIndex = 89
        Me.Button21.Text = "Button21"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'D1C119
        '
        Me.D1C119.BackColor = System.Drawing.Color.White
        Me.D1C119.Location = New System.Drawing.Point(8, 556)
        Me.D1C119.Name = "D1C119"
        Me.D1C119.Size = New System.Drawing.Size(40, 28)
        Me.D1C119.TabIndex = 90
        Me.D1C119.Text = "Label21"
        Me.D1C119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C120
        '
        Me.D1C120.BackColor = System.Drawing.Color.White
        Me.D1C120.Location = New System.Drawing.Point(8, 586)
        Me.D1C120.Name = "D1C120"
        Me.D1C120.Size = New System.Drawing.Size(40, 28)
        Me.D1C120.TabIndex = 91
        Me.D1C120.Text = "Label22"
        Me.D1C120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day1
        '
        Me.Day1.BackColor = System.Drawing.SystemColors.Control
        Me.Day1.Controls.Add(Me.D1C320)
        Me.Day1.Controls.Add(Me.D1C220)
        Me.Day1.Controls.Add(Me.D1C310)
        Me.Day1.Controls.Add(Me.D1C210)
        Me.Day1.Controls.Add(Me.D1C319)
        Me.Day1.Controls.Add(Me.D1C219)
        Me.Day1.Controls.Add(Me.D1C309)
        Me.Day1.Controls.Add(Me.D1C209)
        Me.Day1.Controls.Add(Me.D1C318)
        Me.Day1.Controls.Add(Me.D1C218)
        Me.Day1.Controls.Add(Me.D1C308)
        Me.Day1.Controls.Add(Me.D1C208)
        Me.Day1.Controls.Add(Me.D1C317)
        Me.Day1.Controls.Add(Me.D1C217)
        Me.Day1.Controls.Add(Me.D1C316)
        Me.Day1.Controls.Add(Me.D1C216)
        Me.Day1.Controls.Add(Me.D1C307)
        Me.Day1.Controls.Add(Me.D1C207)
        Me.Day1.Controls.Add(Me.D1C315)
        Me.Day1.Controls.Add(Me.D1C215)
        Me.Day1.Controls.Add(Me.D1C314)
        Me.Day1.Controls.Add(Me.D1C101)
        Me.Day1.Controls.Add(Me.D1C313)
        Me.Day1.Controls.Add(Me.D1C214)
        Me.Day1.Controls.Add(Me.D1C306)
        Me.Day1.Controls.Add(Me.D1C120)
        Me.Day1.Controls.Add(Me.D1C312)
        Me.Day1.Controls.Add(Me.D1C213)
        Me.Day1.Controls.Add(Me.D1C311)
        Me.Day1.Controls.Add(Me.D1C206)
        Me.Day1.Controls.Add(Me.D1C305)
        Me.Day1.Controls.Add(Me.D1C212)
        Me.Day1.Controls.Add(Me.D1C304)
        Me.Day1.Controls.Add(Me.D1C106)
        Me.Day1.Controls.Add(Me.D1C303)
        Me.Day1.Controls.Add(Me.D1C211)
        Me.Day1.Controls.Add(Me.D1C302)
        Me.Day1.Controls.Add(Me.D1C205)
        Me.Day1.Controls.Add(Me.D1C301)
        Me.Day1.Controls.Add(Me.D1C119)
        Me.Day1.Controls.Add(Me.D1C105)
        Me.Day1.Controls.Add(Me.D1C204)
        Me.Day1.Controls.Add(Me.D1C103)
        Me.Day1.Controls.Add(Me.D1C104)
        Me.Day1.Controls.Add(Me.D1C203)
        Me.Day1.Controls.Add(Me.D1C109)
        Me.Day1.Controls.Add(Me.D1C102)
        Me.Day1.Controls.Add(Me.D1C202)
        Me.Day1.Controls.Add(Me.D1C108)
        Me.Day1.Controls.Add(Me.D1C107)
        Me.Day1.Controls.Add(Me.D1C201)
        Me.Day1.Controls.Add(Me.D1C110)
        Me.Day1.Controls.Add(Me.D1C111)
        Me.Day1.Controls.Add(Me.D1C118)
        Me.Day1.Controls.Add(Me.D1C117)
        Me.Day1.Controls.Add(Me.D1C116)
        Me.Day1.Controls.Add(Me.D1C115)
        Me.Day1.Controls.Add(Me.D1C114)
        Me.Day1.Controls.Add(Me.D1C112)
        Me.Day1.Controls.Add(Me.D1C113)
        Me.Day1.Location = New System.Drawing.Point(140, 90)
        Me.Day1.Name = "Day1"
        Me.Day1.Size = New System.Drawing.Size(144, 616)
        Me.Day1.TabIndex = 92
        Me.Day1.TabStop = False
        '
        'D1C320
        '
        Me.D1C320.BackColor = System.Drawing.Color.White
        Me.D1C320.Location = New System.Drawing.Point(100, 586)
        Me.D1C320.Name = "D1C320"
        Me.D1C320.Size = New System.Drawing.Size(40, 28)
        Me.D1C320.TabIndex = 129
        Me.D1C320.Text = "Label7"
        Me.D1C320.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C220
        '
        Me.D1C220.BackColor = System.Drawing.Color.White
        Me.D1C220.Location = New System.Drawing.Point(54, 586)
        Me.D1C220.Name = "D1C220"
        Me.D1C220.Size = New System.Drawing.Size(40, 28)
        Me.D1C220.TabIndex = 109
        Me.D1C220.Text = "Label7"
        Me.D1C220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C310
        '
        Me.D1C310.BackColor = System.Drawing.Color.White
        Me.D1C310.Location = New System.Drawing.Point(100, 286)
        Me.D1C310.Name = "D1C310"
        Me.D1C310.Size = New System.Drawing.Size(40, 28)
        Me.D1C310.TabIndex = 119
        Me.D1C310.Text = "Label7"
        Me.D1C310.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C210
        '
        Me.D1C210.BackColor = System.Drawing.Color.White
        Me.D1C210.Location = New System.Drawing.Point(54, 286)
        Me.D1C210.Name = "D1C210"
        Me.D1C210.Size = New System.Drawing.Size(40, 28)
        Me.D1C210.TabIndex = 99
        Me.D1C210.Text = "Label7"
        Me.D1C210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C319
        '
        Me.D1C319.BackColor = System.Drawing.Color.White
        Me.D1C319.Location = New System.Drawing.Point(100, 556)
        Me.D1C319.Name = "D1C319"
        Me.D1C319.Size = New System.Drawing.Size(40, 28)
        Me.D1C319.TabIndex = 128
        Me.D1C319.Text = "Label6"
        Me.D1C319.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C219
        '
        Me.D1C219.BackColor = System.Drawing.Color.White
        Me.D1C219.Location = New System.Drawing.Point(54, 556)
        Me.D1C219.Name = "D1C219"
        Me.D1C219.Size = New System.Drawing.Size(40, 28)
        Me.D1C219.TabIndex = 108
        Me.D1C219.Text = "Label6"
        Me.D1C219.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C309
        '
        Me.D1C309.BackColor = System.Drawing.Color.White
        Me.D1C309.Location = New System.Drawing.Point(100, 256)
        Me.D1C309.Name = "D1C309"
        Me.D1C309.Size = New System.Drawing.Size(40, 28)
        Me.D1C309.TabIndex = 118
        Me.D1C309.Text = "Label6"
        Me.D1C309.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C209
        '
        Me.D1C209.BackColor = System.Drawing.Color.White
        Me.D1C209.Location = New System.Drawing.Point(54, 256)
        Me.D1C209.Name = "D1C209"
        Me.D1C209.Size = New System.Drawing.Size(40, 28)
        Me.D1C209.TabIndex = 98
        Me.D1C209.Text = "Label6"
        Me.D1C209.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C318
        '
        Me.D1C318.BackColor = System.Drawing.Color.White
        Me.D1C318.Location = New System.Drawing.Point(100, 526)
        Me.D1C318.Name = "D1C318"
        Me.D1C318.Size = New System.Drawing.Size(40, 28)
        Me.D1C318.TabIndex = 127
        Me.D1C318.Text = "Label5"
        Me.D1C318.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C218
        '
        Me.D1C218.BackColor = System.Drawing.Color.White
        Me.D1C218.Location = New System.Drawing.Point(54, 526)
        Me.D1C218.Name = "D1C218"
        Me.D1C218.Size = New System.Drawing.Size(40, 28)
        Me.D1C218.TabIndex = 107
        Me.D1C218.Text = "Label5"
        Me.D1C218.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'D1C308
        '
        Me.D1C308.BackColor = System.Drawing.Color.White
        Me.D1C308.Location = New System.Drawing.Point(100, 226)
        Me.D1C308.Name = "D1C308"
        Me.D1C308.Size = New System.Drawing.Size(40, 28)
        Me.D1C308.TabIndex = 117
        Me.D1C308.Text = "Label5"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub
End Class
