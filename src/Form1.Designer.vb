Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.FrontBox = New System.Windows.Forms.PictureBox()
        Me.Box1 = New System.Windows.Forms.PictureBox()
        Me.Box2 = New System.Windows.Forms.PictureBox()
        Me.Box3 = New System.Windows.Forms.PictureBox()
        Me.Box4 = New System.Windows.Forms.PictureBox()
        Me.Box5 = New System.Windows.Forms.PictureBox()
        Me.Box6 = New System.Windows.Forms.PictureBox()
        Me.Box7 = New System.Windows.Forms.PictureBox()
        Me.Box8 = New System.Windows.Forms.PictureBox()
        Me.Box9 = New System.Windows.Forms.PictureBox()
        Me.Box10 = New System.Windows.Forms.PictureBox()
        Me.Box11 = New System.Windows.Forms.PictureBox()
        Me.Box12 = New System.Windows.Forms.PictureBox()
        Me.Box13 = New System.Windows.Forms.PictureBox()
        Me.Box14 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DodgeBox = New System.Windows.Forms.PictureBox()
        Me.DodgeBox2 = New System.Windows.Forms.PictureBox()
        Me.DodgeBox3 = New System.Windows.Forms.PictureBox()
        Me.DodgeBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.PictureBox32 = New System.Windows.Forms.PictureBox()
        Me.PictureBox33 = New System.Windows.Forms.PictureBox()
        Me.PictureBox34 = New System.Windows.Forms.PictureBox()
        Me.PictureBox35 = New System.Windows.Forms.PictureBox()
        Me.PictureBox36 = New System.Windows.Forms.PictureBox()
        Me.PictureBox37 = New System.Windows.Forms.PictureBox()
        Me.PictureBox38 = New System.Windows.Forms.PictureBox()
        Me.PictureBox39 = New System.Windows.Forms.PictureBox()
        Me.PictureBox40 = New System.Windows.Forms.PictureBox()
        Me.PictureBox41 = New System.Windows.Forms.PictureBox()
        Me.PictureBox42 = New System.Windows.Forms.PictureBox()
        Me.PictureBox43 = New System.Windows.Forms.PictureBox()
        Me.PictureBox44 = New System.Windows.Forms.PictureBox()
        Me.PictureBox45 = New System.Windows.Forms.PictureBox()
        Me.PictureBox46 = New System.Windows.Forms.PictureBox()
        Me.PictureBox47 = New System.Windows.Forms.PictureBox()
        Me.PictureBox48 = New System.Windows.Forms.PictureBox()
        Me.PictureBox49 = New System.Windows.Forms.PictureBox()
        Me.PictureBox50 = New System.Windows.Forms.PictureBox()
        Me.PictureBox51 = New System.Windows.Forms.PictureBox()
        Me.PictureBox52 = New System.Windows.Forms.PictureBox()
        Me.PictureBox53 = New System.Windows.Forms.PictureBox()
        Me.PictureBox54 = New System.Windows.Forms.PictureBox()
        Me.PictureBox55 = New System.Windows.Forms.PictureBox()
        Me.PictureBox56 = New System.Windows.Forms.PictureBox()
        Me.PictureBox57 = New System.Windows.Forms.PictureBox()
        Me.PictureBox58 = New System.Windows.Forms.PictureBox()
        Me.PictureBox59 = New System.Windows.Forms.PictureBox()
        Me.PictureBox60 = New System.Windows.Forms.PictureBox()
        Me.PictureBox61 = New System.Windows.Forms.PictureBox()
        Me.PictureBox62 = New System.Windows.Forms.PictureBox()
        Me.PictureBox63 = New System.Windows.Forms.PictureBox()
        Me.PictureBox64 = New System.Windows.Forms.PictureBox()
        Me.PictureBox65 = New System.Windows.Forms.PictureBox()
        Me.PictureBox66 = New System.Windows.Forms.PictureBox()
        Me.PictureBox67 = New System.Windows.Forms.PictureBox()
        Me.PictureBox68 = New System.Windows.Forms.PictureBox()
        Me.PictureBox69 = New System.Windows.Forms.PictureBox()
        Me.PictureBox70 = New System.Windows.Forms.PictureBox()
        Me.PictureBox71 = New System.Windows.Forms.PictureBox()
        Me.PictureBox72 = New System.Windows.Forms.PictureBox()
        Me.PictureBox73 = New System.Windows.Forms.PictureBox()
        Me.PictureBox74 = New System.Windows.Forms.PictureBox()
        Me.PictureBox75 = New System.Windows.Forms.PictureBox()
        Me.PictureBox76 = New System.Windows.Forms.PictureBox()
        Me.PictureBox77 = New System.Windows.Forms.PictureBox()
        Me.PictureBox78 = New System.Windows.Forms.PictureBox()
        Me.PictureBox79 = New System.Windows.Forms.PictureBox()
        Me.PictureBox80 = New System.Windows.Forms.PictureBox()
        Me.PictureBox81 = New System.Windows.Forms.PictureBox()
        Me.PictureBox82 = New System.Windows.Forms.PictureBox()
        Me.PictureBox83 = New System.Windows.Forms.PictureBox()
        Me.PictureBox84 = New System.Windows.Forms.PictureBox()
        Me.PictureBox85 = New System.Windows.Forms.PictureBox()
        Me.PictureBox86 = New System.Windows.Forms.PictureBox()
        Me.PictureBox87 = New System.Windows.Forms.PictureBox()
        Me.PictureBox88 = New System.Windows.Forms.PictureBox()
        Me.PictureBox89 = New System.Windows.Forms.PictureBox()
        Me.PictureBox90 = New System.Windows.Forms.PictureBox()
        Me.PictureBox91 = New System.Windows.Forms.PictureBox()
        Me.PictureBox92 = New System.Windows.Forms.PictureBox()
        Me.PictureBox93 = New System.Windows.Forms.PictureBox()
        Me.PictureBox94 = New System.Windows.Forms.PictureBox()
        Me.PictureBox95 = New System.Windows.Forms.PictureBox()
        Me.PictureBox96 = New System.Windows.Forms.PictureBox()
        Me.PictureBox97 = New System.Windows.Forms.PictureBox()
        Me.PictureBox98 = New System.Windows.Forms.PictureBox()
        Me.PictureBox99 = New System.Windows.Forms.PictureBox()
        Me.PictureBox100 = New System.Windows.Forms.PictureBox()
        Me.PictureBox101 = New System.Windows.Forms.PictureBox()
        Me.PictureBox102 = New System.Windows.Forms.PictureBox()
        Me.PictureBox103 = New System.Windows.Forms.PictureBox()
        Me.PictureBox104 = New System.Windows.Forms.PictureBox()
        Me.PictureBox105 = New System.Windows.Forms.PictureBox()
        Me.PictureBox106 = New System.Windows.Forms.PictureBox()
        Me.PictureBox107 = New System.Windows.Forms.PictureBox()
        Me.PictureBox108 = New System.Windows.Forms.PictureBox()
        Me.PictureBox109 = New System.Windows.Forms.PictureBox()
        Me.PictureBox111 = New System.Windows.Forms.PictureBox()
        Me.PictureBox112 = New System.Windows.Forms.PictureBox()
        Me.PictureBox113 = New System.Windows.Forms.PictureBox()
        Me.PictureBox114 = New System.Windows.Forms.PictureBox()
        Me.PictureBox115 = New System.Windows.Forms.PictureBox()
        Me.PictureBox116 = New System.Windows.Forms.PictureBox()
        Me.PictureBox117 = New System.Windows.Forms.PictureBox()
        Me.PictureBox118 = New System.Windows.Forms.PictureBox()
        Me.PictureBox119 = New System.Windows.Forms.PictureBox()
        Me.PictureBox120 = New System.Windows.Forms.PictureBox()
        Me.PictureBox121 = New System.Windows.Forms.PictureBox()
        Me.PictureBox122 = New System.Windows.Forms.PictureBox()
        Me.PictureBox123 = New System.Windows.Forms.PictureBox()
        Me.PictureBox124 = New System.Windows.Forms.PictureBox()
        Me.PictureBox125 = New System.Windows.Forms.PictureBox()
        Me.PictureBox126 = New System.Windows.Forms.PictureBox()
        Me.PictureBox127 = New System.Windows.Forms.PictureBox()
        Me.PictureBox128 = New System.Windows.Forms.PictureBox()
        Me.PictureBox129 = New System.Windows.Forms.PictureBox()
        Me.PictureBox130 = New System.Windows.Forms.PictureBox()
        Me.PictureBox131 = New System.Windows.Forms.PictureBox()
        Me.PictureBox132 = New System.Windows.Forms.PictureBox()
        Me.PictureBox133 = New System.Windows.Forms.PictureBox()
        Me.PictureBox134 = New System.Windows.Forms.PictureBox()
        Me.PictureBox135 = New System.Windows.Forms.PictureBox()
        Me.PictureBox136 = New System.Windows.Forms.PictureBox()
        Me.PictureBox137 = New System.Windows.Forms.PictureBox()
        Me.PictureBox138 = New System.Windows.Forms.PictureBox()
        Me.PictureBox139 = New System.Windows.Forms.PictureBox()
        Me.PictureBox140 = New System.Windows.Forms.PictureBox()
        Me.PictureBox141 = New System.Windows.Forms.PictureBox()
        Me.PictureBox142 = New System.Windows.Forms.PictureBox()
        Me.PictureBox143 = New System.Windows.Forms.PictureBox()
        Me.PictureBox144 = New System.Windows.Forms.PictureBox()
        Me.PictureBox145 = New System.Windows.Forms.PictureBox()
        Me.PictureBox146 = New System.Windows.Forms.PictureBox()
        Me.PictureBox147 = New System.Windows.Forms.PictureBox()
        Me.PictureBox148 = New System.Windows.Forms.PictureBox()
        Me.PictureBox149 = New System.Windows.Forms.PictureBox()
        Me.PictureBox150 = New System.Windows.Forms.PictureBox()
        Me.PictureBox151 = New System.Windows.Forms.PictureBox()
        Me.PictureBox152 = New System.Windows.Forms.PictureBox()
        Me.PictureBox153 = New System.Windows.Forms.PictureBox()
        Me.PictureBox154 = New System.Windows.Forms.PictureBox()
        Me.PictureBox155 = New System.Windows.Forms.PictureBox()
        Me.PictureBox156 = New System.Windows.Forms.PictureBox()
        Me.PictureBox157 = New System.Windows.Forms.PictureBox()
        Me.PictureBox158 = New System.Windows.Forms.PictureBox()
        Me.PictureBox159 = New System.Windows.Forms.PictureBox()
        Me.PictureBox160 = New System.Windows.Forms.PictureBox()
        Me.PictureBox161 = New System.Windows.Forms.PictureBox()
        Me.PictureBox162 = New System.Windows.Forms.PictureBox()
        Me.PictureBox163 = New System.Windows.Forms.PictureBox()
        Me.PictureBox164 = New System.Windows.Forms.PictureBox()
        Me.PictureBox165 = New System.Windows.Forms.PictureBox()
        Me.PictureBox166 = New System.Windows.Forms.PictureBox()
        Me.PictureBox167 = New System.Windows.Forms.PictureBox()
        Me.PictureBox168 = New System.Windows.Forms.PictureBox()
        Me.PictureBox169 = New System.Windows.Forms.PictureBox()
        Me.PictureBox170 = New System.Windows.Forms.PictureBox()
        Me.PictureBox171 = New System.Windows.Forms.PictureBox()
        Me.PictureBox172 = New System.Windows.Forms.PictureBox()
        Me.PictureBox173 = New System.Windows.Forms.PictureBox()
        Me.PictureBox174 = New System.Windows.Forms.PictureBox()
        Me.PictureBox175 = New System.Windows.Forms.PictureBox()
        Me.PictureBox176 = New System.Windows.Forms.PictureBox()
        Me.PictureBox177 = New System.Windows.Forms.PictureBox()
        Me.PictureBox178 = New System.Windows.Forms.PictureBox()
        Me.PictureBox179 = New System.Windows.Forms.PictureBox()
        Me.PictureBox180 = New System.Windows.Forms.PictureBox()
        Me.PictureBox181 = New System.Windows.Forms.PictureBox()
        Me.PictureBox182 = New System.Windows.Forms.PictureBox()
        Me.PictureBox183 = New System.Windows.Forms.PictureBox()
        Me.PictureBox184 = New System.Windows.Forms.PictureBox()
        Me.PictureBox185 = New System.Windows.Forms.PictureBox()
        Me.PictureBox186 = New System.Windows.Forms.PictureBox()
        Me.PictureBox187 = New System.Windows.Forms.PictureBox()
        Me.PictureBox188 = New System.Windows.Forms.PictureBox()
        Me.PictureBox189 = New System.Windows.Forms.PictureBox()
        Me.PictureBox190 = New System.Windows.Forms.PictureBox()
        Me.PictureBox191 = New System.Windows.Forms.PictureBox()
        Me.PictureBox192 = New System.Windows.Forms.PictureBox()
        Me.PictureBox193 = New System.Windows.Forms.PictureBox()
        Me.PictureBox194 = New System.Windows.Forms.PictureBox()
        Me.PictureBox195 = New System.Windows.Forms.PictureBox()
        Me.PictureBox196 = New System.Windows.Forms.PictureBox()
        Me.PictureBox197 = New System.Windows.Forms.PictureBox()
        Me.PictureBox198 = New System.Windows.Forms.PictureBox()
        Me.PictureBox199 = New System.Windows.Forms.PictureBox()
        Me.PictureBox200 = New System.Windows.Forms.PictureBox()
        Me.PictureBox201 = New System.Windows.Forms.PictureBox()
        Me.PictureBox202 = New System.Windows.Forms.PictureBox()
        Me.PictureBox203 = New System.Windows.Forms.PictureBox()
        Me.PictureBox204 = New System.Windows.Forms.PictureBox()
        Me.PictureBox205 = New System.Windows.Forms.PictureBox()
        Me.PictureBox206 = New System.Windows.Forms.PictureBox()
        Me.PictureBox207 = New System.Windows.Forms.PictureBox()
        Me.PictureBox208 = New System.Windows.Forms.PictureBox()
        Me.PictureBox209 = New System.Windows.Forms.PictureBox()
        Me.PictureBox210 = New System.Windows.Forms.PictureBox()
        Me.PictureBox211 = New System.Windows.Forms.PictureBox()
        Me.PictureBox212 = New System.Windows.Forms.PictureBox()
        Me.PictureBox213 = New System.Windows.Forms.PictureBox()
        Me.PictureBox214 = New System.Windows.Forms.PictureBox()
        Me.PictureBox215 = New System.Windows.Forms.PictureBox()
        Me.PictureBox216 = New System.Windows.Forms.PictureBox()
        Me.PictureBox217 = New System.Windows.Forms.PictureBox()
        Me.PictureBox218 = New System.Windows.Forms.PictureBox()
        Me.PictureBox219 = New System.Windows.Forms.PictureBox()
        Me.PictureBox220 = New System.Windows.Forms.PictureBox()
        Me.PictureBox221 = New System.Windows.Forms.PictureBox()
        Me.PictureBox232 = New System.Windows.Forms.PictureBox()
        Me.PictureBox233 = New System.Windows.Forms.PictureBox()
        Me.PictureBox234 = New System.Windows.Forms.PictureBox()
        Me.PictureBox235 = New System.Windows.Forms.PictureBox()
        Me.PictureBox236 = New System.Windows.Forms.PictureBox()
        Me.PictureBox237 = New System.Windows.Forms.PictureBox()
        Me.PictureBox238 = New System.Windows.Forms.PictureBox()
        Me.PictureBox239 = New System.Windows.Forms.PictureBox()
        Me.PictureBox240 = New System.Windows.Forms.PictureBox()
        Me.PictureBox241 = New System.Windows.Forms.PictureBox()
        Me.PictureBox242 = New System.Windows.Forms.PictureBox()
        Me.PictureBox243 = New System.Windows.Forms.PictureBox()
        Me.PictureBox244 = New System.Windows.Forms.PictureBox()
        Me.PictureBox245 = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        Me.PictureBox24.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox24.Location = New System.Drawing.Point(476, 88)
        Me.PictureBox24.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.PictureBox241.Size = New System.Drawing.Size(220, 7)
        Me.PictureBox241.TabIndex = 262
        Me.PictureBox241.TabStop = False
        '
        'PictureBox233
        '
        Me.PictureBox233.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox233.Location = New System.Drawing.Point(1279, 422)
        Me.PictureBox233.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox233.Name = "PictureBox233"
        Me.PictureBox233.Size = New System.Drawing.Size(35, 7)
        Me.PictureBox233.TabIndex = 272
        Me.PictureBox233.TabStop = False
        '
        'PictureBox234
        '
        Me.PictureBox234.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox234.Location = New System.Drawing.Point(1297, 416)
        Me.PictureBox234.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox234.Name = "PictureBox234"
        Me.PictureBox234.Size = New System.Drawing.Size(35, 7)
        Me.PictureBox234.TabIndex = 273
        Me.PictureBox234.TabStop = False
        '
        'PictureBox235
        '
        Me.PictureBox235.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox235.Location = New System.Drawing.Point(1320, 409)
        Me.PictureBox235.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox235.Name = "PictureBox235"
        Me.PictureBox235.Size = New System.Drawing.Size(35, 7)
        Me.PictureBox235.TabIndex = 274
        Me.PictureBox235.TabStop = False
        '
        'PictureBox242
        '
        Me.PictureBox242.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox242.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox242.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox242.Name = "PictureBox242"
        Me.PictureBox242.Size = New System.Drawing.Size(1440, 7)
        Me.PictureBox242.TabIndex = 275
        Me.PictureBox242.TabStop = False
        '
        'PictureBox243
        '
        Me.PictureBox243.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox243.Location = New System.Drawing.Point(0, 463)
        Me.PictureBox243.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox243.Name = "PictureBox243"
        Me.PictureBox243.Size = New System.Drawing.Size(1440, 7)
        Me.PictureBox243.TabIndex = 276
        Me.PictureBox243.TabStop = False
        '
        'PictureBox244
        '
        Me.PictureBox244.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox244.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox244.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox244.Name = "PictureBox244"
        Me.PictureBox244.Size = New System.Drawing.Size(7, 470)
        Me.PictureBox244.TabIndex = 277
        Me.PictureBox244.TabStop = False
        '
        'PictureBox245
        '
        Me.PictureBox245.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox245.Location = New System.Drawing.Point(1433, 0)
        Me.PictureBox245.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox245.Name = "PictureBox245"
        Me.PictureBox245.Size = New System.Drawing.Size(7, 470)
        Me.PictureBox245.TabIndex = 278
        Me.PictureBox245.TabStop = False
        '
        'FrontBox
        '
        Me.FrontBox.BackColor = System.Drawing.Color.Green
        Me.FrontBox.Location = New System.Drawing.Point(112, 35)
        Me.FrontBox.Name = "FrontBox"
        Me.FrontBox.Size = New System.Drawing.Size(7, 7)
        Me.FrontBox.TabIndex = 279
        Me.FrontBox.TabStop = False
        Me.FrontBox.Tag = "R"
        '
        'Box1
        '
        Me.Box1.BackColor = System.Drawing.Color.Green
        Me.Box1.Location = New System.Drawing.Point(105, 35)
        Me.Box1.Name = "Box1"
        Me.Box1.Size = New System.Drawing.Size(7, 7)
        Me.Box1.TabIndex = 280
        Me.Box1.TabStop = False
        Me.Box1.Tag = "R"
        '
        'Box2
        '
        Me.Box2.BackColor = System.Drawing.Color.Green
        Me.Box2.Location = New System.Drawing.Point(98, 35)
        Me.Box2.Name = "Box2"
        Me.Box2.Size = New System.Drawing.Size(7, 7)
        Me.Box2.TabIndex = 281
        Me.Box2.TabStop = False
        Me.Box2.Tag = "R"
        '
        'Box3
        '
        Me.Box3.BackColor = System.Drawing.Color.Green
        Me.Box3.Location = New System.Drawing.Point(91, 35)
        Me.Box3.Name = "Box3"
        Me.Box3.Size = New System.Drawing.Size(7, 7)
        Me.Box3.TabIndex = 282
        Me.Box3.TabStop = False
        Me.Box3.Tag = "R"
        '
        'Box4
        '
        Me.Box4.BackColor = System.Drawing.Color.Green
        Me.Box4.Location = New System.Drawing.Point(84, 35)
        Me.Box4.Name = "Box4"
        Me.Box4.Size = New System.Drawing.Size(7, 7)
        Me.Box4.TabIndex = 283
        Me.Box4.TabStop = False
        Me.Box4.Tag = "R"
        '
        'Box5
        '
        Me.Box5.BackColor = System.Drawing.Color.Green
        Me.Box5.Location = New System.Drawing.Point(77, 35)
        Me.Box5.Name = "Box5"
        Me.Box5.Size = New System.Drawing.Size(7, 7)
        Me.Box5.TabIndex = 284
        Me.Box5.TabStop = False
        Me.Box5.Tag = "R"
        '
        'Box6
        '
        Me.Box6.BackColor = System.Drawing.Color.Green
        Me.Box6.Location = New System.Drawing.Point(70, 35)
        Me.Box6.Name = "Box6"
        Me.Box6.Size = New System.Drawing.Size(7, 7)
        Me.Box6.TabIndex = 285
        Me.Box6.TabStop = False
        Me.Box6.Tag = "R"
        '
        'Box7
        '
        Me.Box7.BackColor = System.Drawing.Color.Green
        Me.Box7.Location = New System.Drawing.Point(63, 35)
        Me.Box7.Name = "Box7"
        Me.Box7.Size = New System.Drawing.Size(7, 7)
        Me.Box7.TabIndex = 286
        Me.Box7.TabStop = False
        Me.Box7.Tag = "R"
        '
        'Box8
        '
        Me.Box8.BackColor = System.Drawing.Color.Green
        Me.Box8.Location = New System.Drawing.Point(56, 35)
        Me.Box8.Name = "Box8"
        Me.Box8.Size = New System.Drawing.Size(7, 7)
        Me.Box8.TabIndex = 287
        Me.Box8.TabStop = False
        Me.Box8.Tag = "R"
        '
        'Box9
        '
        Me.Box9.BackColor = System.Drawing.Color.Green
        Me.Box9.Location = New System.Drawing.Point(49, 35)
        Me.Box9.Name = "Box9"
        Me.Box9.Size = New System.Drawing.Size(7, 7)
        Me.Box9.TabIndex = 288
        Me.Box9.TabStop = False
        Me.Box9.Tag = "R"
        '
        'Box10
        '
        Me.Box10.BackColor = System.Drawing.Color.Green
        Me.Box10.Location = New System.Drawing.Point(42, 35)
        Me.Box10.Name = "Box10"
        Me.Box10.Size = New System.Drawing.Size(7, 7)
        Me.Box10.TabIndex = 289
        Me.Box10.TabStop = False
        Me.Box10.Tag = "R"
        '
        'Box11
        '
        Me.Box11.BackColor = System.Drawing.Color.Green
        Me.Box11.Location = New System.Drawing.Point(35, 35)
        Me.Box11.Name = "Box11"
        Me.Box11.Size = New System.Drawing.Size(7, 7)
        Me.Box11.TabIndex = 290
        Me.Box11.TabStop = False
        Me.Box11.Tag = "R"
        '
        'Box12
        '
        Me.Box12.BackColor = System.Drawing.Color.Green
        Me.Box12.Location = New System.Drawing.Point(28, 35)
        Me.Box12.Name = "Box12"
        Me.Box12.Size = New System.Drawing.Size(7, 7)
        Me.Box12.TabIndex = 291
        Me.Box12.TabStop = False
        Me.Box12.Tag = "R"
        '
        'Box13
        '
        Me.Box13.BackColor = System.Drawing.Color.Green
        Me.Box13.Location = New System.Drawing.Point(21, 35)
        Me.Box13.Name = "Box13"
        Me.Box13.Size = New System.Drawing.Size(7, 7)
        Me.Box13.TabIndex = 292
        Me.Box13.TabStop = False
        Me.Box13.Tag = "R"
        '
        'Box14
        '
        Me.Box14.BackColor = System.Drawing.Color.Green
        Me.Box14.Location = New System.Drawing.Point(14, 35)
        Me.Box14.Name = "Box14"
        Me.Box14.Size = New System.Drawing.Size(7, 7)
        Me.Box14.TabIndex = 293
        Me.Box14.TabStop = False
        Me.Box14.Tag = "R"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(1127, 98)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 294
        Me.Label1.Text = "Goal"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(1210, 196)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 295
        Me.Label2.Text = "Goal"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(520, 392)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 296
        Me.Label3.Text = "Goal"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(1385, 364)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 297
        Me.Label4.Text = "Goal"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(420, 232)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 298
        Me.Label5.Text = "Goal"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(196, 392)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 299
        Me.Label6.Text = "Checkpoint"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(1211, 343)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 300
        Me.Label7.Text = "Checkpoint"
        '
        'Timer1
        '
        Me.Timer1.Interval = 100
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(1440, 470)
        Me.Controls.Add(Me.FrontBox)
        Me.Controls.Add(Me.Box1)
        Me.Controls.Add(Me.Box2)
        Me.Controls.Add(Me.Box3)
        Me.Controls.Add(Me.Box4)
        Me.Controls.Add(Me.Box5)
        Me.Controls.Add(Me.Box6)
        Me.Controls.Add(Me.Box7)
        Me.Controls.Add(Me.Box8)
        Me.Controls.Add(Me.Box9)
        Me.Controls.Add(Me.Box10)
        Me.Controls.Add(Me.Box11)
        Me.Controls.Add(Me.Box12)
        Me.Controls.Add(Me.Box13)
        Me.Controls.Add(Me.Box14)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.DodgeBox)
        Me.Controls.Add(Me.DodgeBox2)
        Me.Controls.Add(Me.DodgeBox3)
        Me.Controls.Add(Me.DodgeBox4)
        Me.Controls.Add(Me.PictureBox24)
        Me.Controls.Add(Me.PictureBox25)
        Me.Controls.Add(Me.PictureBox28)
        Me.Controls.Add(Me.PictureBox29)
        Me.Controls.Add(Me.PictureBox30)
        Me.Controls.Add(Me.PictureBox31)
        Me.Controls.Add(Me.PictureBox32)
        Me.Controls.Add(Me.PictureBox33)
        Me.Controls.Add(Me.PictureBox34)
        Me.Controls.Add(Me.PictureBox35)
        Me.Controls.Add(Me.PictureBox36)
        Me.Controls.Add(Me.PictureBox37)
        Me.Controls.Add(Me.PictureBox38)
        Me.Controls.Add(Me.PictureBox39)
        Me.Controls.Add(Me.PictureBox40)
        Me.Controls.Add(Me.PictureBox41)
        Me.Controls.Add(Me.PictureBox42)
        Me.Controls.Add(Me.PictureBox43)
        Me.Controls.Add(Me.PictureBox44)
        Me.Controls.Add(Me.PictureBox45)
        Me.Controls.Add(Me.PictureBox46)
        Me.Controls.Add(Me.PictureBox47)
        Me.Controls.Add(Me.PictureBox48)
        Me.Controls.Add(Me.PictureBox49)
        Me.Controls.Add(Me.PictureBox50)
        Me.Controls.Add(Me.PictureBox51)
        Me.Controls.Add(Me.PictureBox52)
        Me.Controls.Add(Me.PictureBox53)
        Me.Controls.Add(Me.PictureBox54)
        Me.Controls.Add(Me.PictureBox55)
        Me.Controls.Add(Me.PictureBox56)
        Me.Controls.Add(Me.PictureBox57)
        Me.Controls.Add(Me.PictureBox58)
        Me.Controls.Add(Me.PictureBox59)
        Me.Controls.Add(Me.PictureBox60)
        Me.Controls.Add(Me.PictureBox61)
        Me.Controls.Add(Me.PictureBox62)
        Me.Controls.Add(Me.PictureBox63)
        Me.Controls.Add(Me.PictureBox64)
        Me.Controls.Add(Me.PictureBox65)
        Me.Controls.Add(Me.PictureBox66)
        Me.Controls.Add(Me.PictureBox67)
        Me.Controls.Add(Me.PictureBox68)
        Me.Controls.Add(Me.PictureBox69)
        Me.Controls.Add(Me.PictureBox70)
        Me.Controls.Add(Me.PictureBox71)
        Me.Controls.Add(Me.PictureBox72)
        Me.Controls.Add(Me.PictureBox73)
        Me.Controls.Add(Me.PictureBox74)
        Me.Controls.Add(Me.PictureBox75)
        Me.Controls.Add(Me.PictureBox76)
        Me.Controls.Add(Me.PictureBox77)
        Me.Controls.Add(Me.PictureBox78)
        Me.Controls.Add(Me.PictureBox79)
        Me.Controls.Add(Me.PictureBox80)
        Me.Controls.Add(Me.PictureBox81)
        Me.Controls.Add(Me.PictureBox82)
        Me.Controls.Add(Me.PictureBox83)
        Me.Controls.Add(Me.PictureBox84)
        Me.Controls.Add(Me.PictureBox85)
        Me.Controls.Add(Me.PictureBox86)
        Me.Controls.Add(Me.PictureBox87)
        Me.Controls.Add(Me.PictureBox88)
        Me.Controls.Add(Me.PictureBox89)
        Me.Controls.Add(Me.PictureBox90)
        Me.Controls.Add(Me.PictureBox91)
        Me.Controls.Add(Me.PictureBox92)
        Me.Controls.Add(Me.PictureBox93)
        Me.Controls.Add(Me.PictureBox94)
        Me.Controls.Add(Me.PictureBox95)
        Me.Controls.Add(Me.PictureBox96)
        Me.Controls.Add(Me.PictureBox97)
        Me.Controls.Add(Me.PictureBox98)
        Me.Controls.Add(Me.PictureBox99)
        Me.Controls.Add(Me.PictureBox100)
        Me.Controls.Add(Me.PictureBox101)
        Me.Controls.Add(Me.PictureBox102)
        Me.Controls.Add(Me.PictureBox103)
        Me.Controls.Add(Me.PictureBox104)
        Me.Controls.Add(Me.PictureBox105)
        Me.Controls.Add(Me.PictureBox106)
        Me.Controls.Add(Me.PictureBox107)
        Me.Controls.Add(Me.PictureBox108)
        Me.Controls.Add(Me.PictureBox109)
        Me.Controls.Add(Me.PictureBox111)
        Me.Controls.Add(Me.PictureBox112)
        Me.Controls.Add(Me.PictureBox113)
        Me.Controls.Add(Me.PictureBox114)
        Me.Controls.Add(Me.PictureBox115)
        Me.Controls.Add(Me.PictureBox116)
        Me.Controls.Add(Me.PictureBox117)
        Me.Controls.Add(Me.PictureBox118)
        Me.Controls.Add(Me.PictureBox119)
        Me.Controls.Add(Me.PictureBox120)
        Me.Controls.Add(Me.PictureBox121)
        Me.Controls.Add(Me.PictureBox122)
        Me.Controls.Add(Me.PictureBox123)
        Me.Controls.Add(Me.PictureBox124)
        Me.Controls.Add(Me.PictureBox125)
        Me.Controls.Add(Me.PictureBox126)
        Me.Controls.Add(Me.PictureBox127)
        Me.Controls.Add(Me.PictureBox128)
        Me.Controls.Add(Me.PictureBox129)
        Me.Controls.Add(Me.PictureBox130)
        Me.Controls.Add(Me.PictureBox131)
        Me.Controls.Add(Me.PictureBox132)
        Me.Controls.Add(Me.PictureBox133)
        Me.Controls.Add(Me.PictureBox134)
        Me.Controls.Add(Me.PictureBox135)
        Me.Controls.Add(Me.PictureBox136)
        Me.Controls.Add(Me.PictureBox137)
        Me.Controls.Add(Me.PictureBox138)
        Me.Controls.Add(Me.PictureBox139)
        Me.Controls.Add(Me.PictureBox140)
        Me.Controls.Add(Me.PictureBox141)
        Me.Controls.Add(Me.PictureBox142)
        Me.Controls.Add(Me.PictureBox143)
        Me.Controls.Add(Me.PictureBox144)
        Me.Controls.Add(Me.PictureBox145)
        Me.Controls.Add(Me.PictureBox146)
        Me.Controls.Add(Me.PictureBox147)
        Me.Controls.Add(Me.PictureBox148)
        Me.Controls.Add(Me.PictureBox149)
        Me.Controls.Add(Me.PictureBox150)
        Me.Controls.Add(Me.PictureBox151)
        Me.Controls.Add(Me.PictureBox152)
        Me.Controls.Add(Me.PictureBox153)
        Me.Controls.Add(Me.PictureBox154)
        Me.Controls.Add(Me.PictureBox155)
        Me.Controls.Add(Me.PictureBox156)
        Me.Controls.Add(Me.PictureBox157)
        Me.Controls.Add(Me.PictureBox158)
        Me.Controls.Add(Me.PictureBox159)
        Me.Controls.Add(Me.PictureBox160)
        Me.Controls.Add(Me.PictureBox161)
        Me.Controls.Add(Me.PictureBox162)
        Me.Controls.Add(Me.PictureBox163)
        Me.Controls.Add(Me.PictureBox164)
        Me.Controls.Add(Me.PictureBox165)
        Me.Controls.Add(Me.PictureBox166)
        Me.Controls.Add(Me.PictureBox167)
        Me.Controls.Add(Me.PictureBox168)
        Me.Controls.Add(Me.PictureBox169)
        Me.Controls.Add(Me.PictureBox170)
        Me.Controls.Add(Me.PictureBox171)
        Me.Controls.Add(Me.PictureBox172)
        Me.Controls.Add(Me.PictureBox173)
        Me.Controls.Add(Me.PictureBox174)
        Me.Controls.Add(Me.PictureBox175)
        Me.Controls.Add(Me.PictureBox176)
        Me.Controls.Add(Me.PictureBox177)
        Me.Controls.Add(Me.PictureBox178)
        Me.Controls.Add(Me.PictureBox179)
        Me.Controls.Add(Me.PictureBox180)
        Me.Controls.Add(Me.PictureBox181)
        Me.Controls.Add(Me.PictureBox182)
        Me.Controls.Add(Me.PictureBox183)
        Me.Controls.Add(Me.PictureBox184)
        Me.Controls.Add(Me.PictureBox185)
        Me.Controls.Add(Me.PictureBox186)
        Me.Controls.Add(Me.PictureBox187)
        Me.Controls.Add(Me.PictureBox188)
        Me.Controls.Add(Me.PictureBox189)
        Me.Controls.Add(Me.PictureBox190)
        Me.Controls.Add(Me.PictureBox191)
        Me.Controls.Add(Me.PictureBox192)
        Me.Controls.Add(Me.PictureBox193)
        Me.Controls.Add(Me.PictureBox194)
        Me.Controls.Add(Me.PictureBox195)
        Me.Controls.Add(Me.PictureBox196)
        Me.Controls.Add(Me.PictureBox197)
        Me.Controls.Add(Me.PictureBox198)
        Me.Controls.Add(Me.PictureBox199)
        Me.Controls.Add(Me.PictureBox200)
        Me.Controls.Add(Me.PictureBox201)
        Me.Controls.Add(Me.PictureBox202)
        Me.Controls.Add(Me.PictureBox203)
        Me.Controls.Add(Me.PictureBox204)
        Me.Controls.Add(Me.PictureBox205)
        Me.Controls.Add(Me.PictureBox206)
        Me.Controls.Add(Me.PictureBox207)
        Me.Controls.Add(Me.PictureBox208)
        Me.Controls.Add(Me.PictureBox209)
        Me.Controls.Add(Me.PictureBox210)
        Me.Controls.Add(Me.PictureBox211)
        Me.Controls.Add(Me.PictureBox212)
        Me.Controls.Add(Me.PictureBox213)
        Me.Controls.Add(Me.PictureBox214)
        Me.Controls.Add(Me.PictureBox215)
        Me.Controls.Add(Me.PictureBox216)
        Me.Controls.Add(Me.PictureBox217)
        Me.Controls.Add(Me.PictureBox218)
        Me.Controls.Add(Me.PictureBox219)
        Me.Controls.Add(Me.PictureBox220)
        Me.Controls.Add(Me.PictureBox221)
        Me.Controls.Add(Me.PictureBox232)
        Me.Controls.Add(Me.PictureBox233)
        Me.Controls.Add(Me.PictureBox234)
        Me.Controls.Add(Me.PictureBox235)
        Me.Controls.Add(Me.PictureBox236)
        Me.Controls.Add(Me.PictureBox237)
        Me.Controls.Add(Me.PictureBox238)
        Me.Controls.Add(Me.PictureBox239)
        Me.Controls.Add(Me.PictureBox240)
        Me.Controls.Add(Me.PictureBox241)
        Me.Controls.Add(Me.PictureBox242)
        Me.Controls.Add(Me.PictureBox243)
        Me.Controls.Add(Me.PictureBox244)
        Me.Controls.Add(Me.PictureBox245)
        Me.KeyPreview = True
        Me.Name = "Form1"
        Me.Text = "Snake"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'PictureBox24
        '
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(228, 7)
        Me.PictureBox24.TabIndex = 44
        Me.PictureBox24.TabStop = False
        '
        'PictureBox28
        '
        Me.PictureBox28.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox28.Location = New System.Drawing.Point(723, 81)
        Me.PictureBox28.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(223, 7)
        Me.PictureBox28.TabIndex = 45
        Me.PictureBox28.TabStop = False
        '
        'PictureBox29
        '
        Me.PictureBox29.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox29.Location = New System.Drawing.Point(739, 75)
        Me.PictureBox29.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(196, 7)
        Me.PictureBox29.TabIndex = 46
        Me.PictureBox29.TabStop = False
        '
        'PictureBox30
        '
        Me.PictureBox30.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox30.Location = New System.Drawing.Point(757, 69)
        Me.PictureBox30.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(187, 7)
        Me.PictureBox30.TabIndex = 47
        Me.PictureBox30.TabStop = False
        '
        'PictureBox31
        '
        Me.PictureBox31.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox31.Location = New System.Drawing.Point(779, 63)
        Me.PictureBox31.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(149, 7)
        Me.PictureBox31.TabIndex = 48
        Me.PictureBox31.TabStop = False
        '
        'PictureBox32
        '
        Me.PictureBox32.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox32.Location = New System.Drawing.Point(792, 56)
        Me.PictureBox32.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(143, 7)
        Me.PictureBox32.TabIndex = 49
        Me.PictureBox32.TabStop = False
        '
        'PictureBox33
        '
        Me.PictureBox33.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox33.Location = New System.Drawing.Point(807, 50)
        Me.PictureBox33.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(139, 7)
        Me.PictureBox33.TabIndex = 50
        Me.PictureBox33.TabStop = False
        '
        'PictureBox34
        '
        Me.PictureBox34.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox34.Location = New System.Drawing.Point(817, 43)
        Me.PictureBox34.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(109, 7)
        Me.PictureBox34.TabIndex = 51
        Me.PictureBox34.TabStop = False
        '
        'PictureBox35
        '
        Me.PictureBox35.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox35.Location = New System.Drawing.Point(827, 38)
        Me.PictureBox35.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(109, 7)
        Me.PictureBox35.TabIndex = 52
        Me.PictureBox35.TabStop = False
        '
        'PictureBox36
        '
        Me.PictureBox36.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox36.Location = New System.Drawing.Point(997, 12)
        Me.PictureBox36.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(7, 78)
        Me.PictureBox36.TabIndex = 53
        Me.PictureBox36.TabStop = False
        '
        'PictureBox37
        '
        Me.PictureBox37.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox37.Location = New System.Drawing.Point(991, 12)
        Me.PictureBox37.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(7, 55)
        Me.PictureBox37.TabIndex = 54
        Me.PictureBox37.TabStop = False
        '
        'PictureBox38
        '
        Me.PictureBox38.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox38.Location = New System.Drawing.Point(985, 12)
        Me.PictureBox38.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(7, 27)
        Me.PictureBox38.TabIndex = 55
        Me.PictureBox38.TabStop = False
        '
        'PictureBox39
        '
        Me.PictureBox39.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox39.Location = New System.Drawing.Point(1004, 12)
        Me.PictureBox39.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(7, 55)
        Me.PictureBox39.TabIndex = 56
        Me.PictureBox39.TabStop = False
        '
        'PictureBox40
        '
        Me.PictureBox40.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox40.Location = New System.Drawing.Point(1011, 12)
        Me.PictureBox40.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(7, 27)
        Me.PictureBox40.TabIndex = 57
        Me.PictureBox40.TabStop = False
        '
        'PictureBox41
        '
        Me.PictureBox41.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox41.Location = New System.Drawing.Point(1065, 13)
        Me.PictureBox41.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(7, 34)
        Me.PictureBox41.TabIndex = 62
        Me.PictureBox41.TabStop = False
        '
        'PictureBox42
        '
        Me.PictureBox42.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox42.Location = New System.Drawing.Point(1059, 12)
        Me.PictureBox42.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(7, 62)
        Me.PictureBox42.TabIndex = 61
        Me.PictureBox42.TabStop = False
        '
        'PictureBox43
        '
        Me.PictureBox43.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox43.Location = New System.Drawing.Point(1039, 13)
        Me.PictureBox43.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(7, 34)
        Me.PictureBox43.TabIndex = 60
        Me.PictureBox43.TabStop = False
        '
        'PictureBox44
        '
        Me.PictureBox44.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox44.Location = New System.Drawing.Point(1045, 12)
        Me.PictureBox44.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(7, 62)
        Me.PictureBox44.TabIndex = 59
        Me.PictureBox44.TabStop = False
        '
        'PictureBox45
        '
        Me.PictureBox45.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox45.Location = New System.Drawing.Point(1052, 10)
        Me.PictureBox45.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(7, 89)
        Me.PictureBox45.TabIndex = 58
        Me.PictureBox45.TabStop = False
        '
        'PictureBox46
        '
        Me.PictureBox46.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox46.Location = New System.Drawing.Point(1113, 92)
        Me.PictureBox46.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(7, 27)
        Me.PictureBox46.TabIndex = 67
        Me.PictureBox46.TabStop = False
        '
        'PictureBox47
        '
        Me.PictureBox47.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox47.Location = New System.Drawing.Point(1107, 64)
        Me.PictureBox47.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(7, 55)
        Me.PictureBox47.TabIndex = 66
        Me.PictureBox47.TabStop = False
        '
        'PictureBox48
        '
        Me.PictureBox48.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox48.Location = New System.Drawing.Point(1087, 92)
        Me.PictureBox48.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(7, 27)
        Me.PictureBox48.TabIndex = 65
        Me.PictureBox48.TabStop = False
        '
        'PictureBox49
        '
        Me.PictureBox49.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox49.Location = New System.Drawing.Point(1093, 64)
        Me.PictureBox49.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.Size = New System.Drawing.Size(7, 55)
        Me.PictureBox49.TabIndex = 64
        Me.PictureBox49.TabStop = False
        '
        'PictureBox50
        '
        Me.PictureBox50.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox50.Location = New System.Drawing.Point(1100, 42)
        Me.PictureBox50.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox50.Name = "PictureBox50"
        Me.PictureBox50.Size = New System.Drawing.Size(7, 78)
        Me.PictureBox50.TabIndex = 63
        Me.PictureBox50.TabStop = False
        '
        'PictureBox51
        '
        Me.PictureBox51.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox51.Location = New System.Drawing.Point(1157, 12)
        Me.PictureBox51.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox51.Name = "PictureBox51"
        Me.PictureBox51.Size = New System.Drawing.Size(7, 27)
        Me.PictureBox51.TabIndex = 72
        Me.PictureBox51.TabStop = False
        '
        'PictureBox52
        '
        Me.PictureBox52.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox52.Location = New System.Drawing.Point(1151, 12)
        Me.PictureBox52.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox52.Name = "PictureBox52"
        Me.PictureBox52.Size = New System.Drawing.Size(7, 55)
        Me.PictureBox52.TabIndex = 71
        Me.PictureBox52.TabStop = False
        '
        'PictureBox53
        '
        Me.PictureBox53.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox53.Location = New System.Drawing.Point(1132, 12)
        Me.PictureBox53.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox53.Name = "PictureBox53"
        Me.PictureBox53.Size = New System.Drawing.Size(7, 27)
        Me.PictureBox53.TabIndex = 70
        Me.PictureBox53.TabStop = False
        '
        'PictureBox54
        '
        Me.PictureBox54.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox54.Location = New System.Drawing.Point(1139, 12)
        Me.PictureBox54.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox54.Name = "PictureBox54"
        Me.PictureBox54.Size = New System.Drawing.Size(7, 55)
        Me.PictureBox54.TabIndex = 69
        Me.PictureBox54.TabStop = False
        '
        'PictureBox55
        '
        Me.PictureBox55.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox55.Location = New System.Drawing.Point(1145, 12)
        Me.PictureBox55.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox55.Name = "PictureBox55"
        Me.PictureBox55.Size = New System.Drawing.Size(7, 78)
        Me.PictureBox55.TabIndex = 68
        Me.PictureBox55.TabStop = False
        '
        'PictureBox56
        '
        Me.PictureBox56.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox56.Location = New System.Drawing.Point(1207, 13)
        Me.PictureBox56.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox56.Name = "PictureBox56"
        Me.PictureBox56.Size = New System.Drawing.Size(7, 20)
        Me.PictureBox56.TabIndex = 77
        Me.PictureBox56.TabStop = False
        '
        'PictureBox57
        '
        Me.PictureBox57.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox57.Location = New System.Drawing.Point(1200, 13)
        Me.PictureBox57.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox57.Name = "PictureBox57"
        Me.PictureBox57.Size = New System.Drawing.Size(7, 46)
        Me.PictureBox57.TabIndex = 76
        Me.PictureBox57.TabStop = False
        '
        'PictureBox58
        '
        Me.PictureBox58.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox58.Location = New System.Drawing.Point(1181, 13)
        Me.PictureBox58.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox58.Name = "PictureBox58"
        Me.PictureBox58.Size = New System.Drawing.Size(7, 20)
        Me.PictureBox58.TabIndex = 75
        Me.PictureBox58.TabStop = False
        '
        'PictureBox59
        '
        Me.PictureBox59.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox59.Location = New System.Drawing.Point(1188, 13)
        Me.PictureBox59.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox59.Name = "PictureBox59"
        Me.PictureBox59.Size = New System.Drawing.Size(7, 46)
        Me.PictureBox59.TabIndex = 74
        Me.PictureBox59.TabStop = False
        '
        'PictureBox60
        '
        Me.PictureBox60.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox60.Location = New System.Drawing.Point(1195, 13)
        Me.PictureBox60.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox60.Name = "PictureBox60"
        Me.PictureBox60.Size = New System.Drawing.Size(7, 66)
        Me.PictureBox60.TabIndex = 73
        Me.PictureBox60.TabStop = False
        '
        'PictureBox61
        '
        Me.PictureBox61.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox61.Location = New System.Drawing.Point(1207, 110)
        Me.PictureBox61.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox61.Name = "PictureBox61"
        Me.PictureBox61.Size = New System.Drawing.Size(7, 10)
        Me.PictureBox61.TabIndex = 82
        Me.PictureBox61.TabStop = False
        '
        'PictureBox62
        '
        Me.PictureBox62.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox62.Location = New System.Drawing.Point(1201, 100)
        Me.PictureBox62.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox62.Name = "PictureBox62"
        Me.PictureBox62.Size = New System.Drawing.Size(7, 20)
        Me.PictureBox62.TabIndex = 81
        Me.PictureBox62.TabStop = False
        '
        'PictureBox63
        '
        Me.PictureBox63.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox63.Location = New System.Drawing.Point(1181, 110)
        Me.PictureBox63.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox63.Name = "PictureBox63"
        Me.PictureBox63.Size = New System.Drawing.Size(7, 10)
        Me.PictureBox63.TabIndex = 80
        Me.PictureBox63.TabStop = False
        '
        'PictureBox64
        '
        Me.PictureBox64.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox64.Location = New System.Drawing.Point(1188, 100)
        Me.PictureBox64.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox64.Name = "PictureBox64"
        Me.PictureBox64.Size = New System.Drawing.Size(7, 20)
        Me.PictureBox64.TabIndex = 79
        Me.PictureBox64.TabStop = False
        '
        'PictureBox65
        '
        Me.PictureBox65.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox65.Location = New System.Drawing.Point(1195, 95)
        Me.PictureBox65.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox65.Name = "PictureBox65"
        Me.PictureBox65.Size = New System.Drawing.Size(7, 26)
        Me.PictureBox65.TabIndex = 78
        Me.PictureBox65.TabStop = False
        '
        'PictureBox25
        '
        Me.PictureBox25.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox25.Location = New System.Drawing.Point(420, 88)
        Me.PictureBox25.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(56, 7)
        Me.PictureBox25.TabIndex = 41
        Me.PictureBox25.TabStop = False
        '
        'PictureBox66
        '
        Me.PictureBox66.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox66.Location = New System.Drawing.Point(1255, 92)
        Me.PictureBox66.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox66.Name = "PictureBox66"
        Me.PictureBox66.Size = New System.Drawing.Size(7, 27)
        Me.PictureBox66.TabIndex = 87
        Me.PictureBox66.TabStop = False
        '
        'PictureBox67
        '
        Me.PictureBox67.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox67.Location = New System.Drawing.Point(1249, 64)
        Me.PictureBox67.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox67.Name = "PictureBox67"
        Me.PictureBox67.Size = New System.Drawing.Size(7, 55)
        Me.PictureBox67.TabIndex = 86
        Me.PictureBox67.TabStop = False
        '
        'PictureBox68
        '
        Me.PictureBox68.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox68.Location = New System.Drawing.Point(1229, 92)
        Me.PictureBox68.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox68.Name = "PictureBox68"
        Me.PictureBox68.Size = New System.Drawing.Size(7, 27)
        Me.PictureBox68.TabIndex = 85
        Me.PictureBox68.TabStop = False
        '
        'PictureBox69
        '
        Me.PictureBox69.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox69.Location = New System.Drawing.Point(1236, 64)
        Me.PictureBox69.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox69.Name = "PictureBox69"
        Me.PictureBox69.Size = New System.Drawing.Size(7, 55)
        Me.PictureBox69.TabIndex = 84
        Me.PictureBox69.TabStop = False
        '
        'PictureBox70
        '
        Me.PictureBox70.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox70.Location = New System.Drawing.Point(1243, 43)
        Me.PictureBox70.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox70.Name = "PictureBox70"
        Me.PictureBox70.Size = New System.Drawing.Size(7, 76)
        Me.PictureBox70.TabIndex = 83
        Me.PictureBox70.TabStop = False
        '
        'PictureBox71
        '
        Me.PictureBox71.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox71.Location = New System.Drawing.Point(1304, 12)
        Me.PictureBox71.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox71.Name = "PictureBox71"
        Me.PictureBox71.Size = New System.Drawing.Size(7, 27)
        Me.PictureBox71.TabIndex = 92
        Me.PictureBox71.TabStop = False
        '
        'PictureBox72
        '
        Me.PictureBox72.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox72.Location = New System.Drawing.Point(1297, 12)
        Me.PictureBox72.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox72.Name = "PictureBox72"
        Me.PictureBox72.Size = New System.Drawing.Size(7, 55)
        Me.PictureBox72.TabIndex = 91
        Me.PictureBox72.TabStop = False
        '
        'PictureBox73
        '
        Me.PictureBox73.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox73.Location = New System.Drawing.Point(1277, 12)
        Me.PictureBox73.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox73.Name = "PictureBox73"
        Me.PictureBox73.Size = New System.Drawing.Size(7, 27)
        Me.PictureBox73.TabIndex = 90
        Me.PictureBox73.TabStop = False
        '
        'PictureBox74
        '
        Me.PictureBox74.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox74.Location = New System.Drawing.Point(1284, 12)
        Me.PictureBox74.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox74.Name = "PictureBox74"
        Me.PictureBox74.Size = New System.Drawing.Size(7, 55)
        Me.PictureBox74.TabIndex = 89
        Me.PictureBox74.TabStop = False
        '
        'PictureBox75
        '
        Me.PictureBox75.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox75.Location = New System.Drawing.Point(1291, 12)
        Me.PictureBox75.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox75.Name = "PictureBox75"
        Me.PictureBox75.Size = New System.Drawing.Size(7, 78)
        Me.PictureBox75.TabIndex = 88
        Me.PictureBox75.TabStop = False
        '
        'PictureBox76
        '
        Me.PictureBox76.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox76.Location = New System.Drawing.Point(1356, 12)
        Me.PictureBox76.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox76.Name = "PictureBox76"
        Me.PictureBox76.Size = New System.Drawing.Size(7, 14)
        Me.PictureBox76.TabIndex = 97
        Me.PictureBox76.TabStop = False
        '
        'PictureBox77
        '
        Me.PictureBox77.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox77.Location = New System.Drawing.Point(1349, 12)
        Me.PictureBox77.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox77.Name = "PictureBox77"
        Me.PictureBox77.Size = New System.Drawing.Size(7, 30)
        Me.PictureBox77.TabIndex = 96
        Me.PictureBox77.TabStop = False
        '
        'PictureBox78
        '
        Me.PictureBox78.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox78.Location = New System.Drawing.Point(1331, 12)
        Me.PictureBox78.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox78.Name = "PictureBox78"
        Me.PictureBox78.Size = New System.Drawing.Size(7, 14)
        Me.PictureBox78.TabIndex = 95
        Me.PictureBox78.TabStop = False
        '
        'PictureBox79
        '
        Me.PictureBox79.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox79.Location = New System.Drawing.Point(1337, 12)
        Me.PictureBox79.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox79.Name = "PictureBox79"
        Me.PictureBox79.Size = New System.Drawing.Size(7, 30)
        Me.PictureBox79.TabIndex = 94
        Me.PictureBox79.TabStop = False
        '
        'PictureBox80
        '
        Me.PictureBox80.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox80.Location = New System.Drawing.Point(1344, 11)
        Me.PictureBox80.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox80.Name = "PictureBox80"
        Me.PictureBox80.Size = New System.Drawing.Size(7, 47)
        Me.PictureBox80.TabIndex = 93
        Me.PictureBox80.TabStop = False
        '
        'PictureBox81
        '
        Me.PictureBox81.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox81.Location = New System.Drawing.Point(1356, 106)
        Me.PictureBox81.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox81.Name = "PictureBox81"
        Me.PictureBox81.Size = New System.Drawing.Size(7, 14)
        Me.PictureBox81.TabIndex = 102
        Me.PictureBox81.TabStop = False
        '
        'PictureBox82
        '
        Me.PictureBox82.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox82.Location = New System.Drawing.Point(1349, 90)
        Me.PictureBox82.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox82.Name = "PictureBox82"
        Me.PictureBox82.Size = New System.Drawing.Size(7, 30)
        Me.PictureBox82.TabIndex = 101
        Me.PictureBox82.TabStop = False
        '
        'PictureBox83
        '
        Me.PictureBox83.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox83.Location = New System.Drawing.Point(1331, 106)
        Me.PictureBox83.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox83.Name = "PictureBox83"
        Me.PictureBox83.Size = New System.Drawing.Size(7, 14)
        Me.PictureBox83.TabIndex = 100
        Me.PictureBox83.TabStop = False
        '
        'PictureBox84
        '
        Me.PictureBox84.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox84.Location = New System.Drawing.Point(1337, 90)
        Me.PictureBox84.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox84.Name = "PictureBox84"
        Me.PictureBox84.Size = New System.Drawing.Size(7, 30)
        Me.PictureBox84.TabIndex = 99
        Me.PictureBox84.TabStop = False
        '
        'PictureBox85
        '
        Me.PictureBox85.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox85.Location = New System.Drawing.Point(1344, 80)
        Me.PictureBox85.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox85.Name = "PictureBox85"
        Me.PictureBox85.Size = New System.Drawing.Size(7, 39)
        Me.PictureBox85.TabIndex = 98
        Me.PictureBox85.TabStop = False
        '
        'PictureBox86
        '
        Me.PictureBox86.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox86.Location = New System.Drawing.Point(1415, 13)
        Me.PictureBox86.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox86.Name = "PictureBox86"
        Me.PictureBox86.Size = New System.Drawing.Size(7, 34)
        Me.PictureBox86.TabIndex = 107
        Me.PictureBox86.TabStop = False
        '
        'PictureBox87
        '
        Me.PictureBox87.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox87.Location = New System.Drawing.Point(1408, 13)
        Me.PictureBox87.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox87.Name = "PictureBox87"
        Me.PictureBox87.Size = New System.Drawing.Size(7, 62)
        Me.PictureBox87.TabIndex = 106
        Me.PictureBox87.TabStop = False
        '
        'PictureBox88
        '
        Me.PictureBox88.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox88.Location = New System.Drawing.Point(1389, 13)
        Me.PictureBox88.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox88.Name = "PictureBox88"
        Me.PictureBox88.Size = New System.Drawing.Size(7, 34)
        Me.PictureBox88.TabIndex = 105
        Me.PictureBox88.TabStop = False
        '
        'PictureBox89
        '
        Me.PictureBox89.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox89.Location = New System.Drawing.Point(1396, 13)
        Me.PictureBox89.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox89.Name = "PictureBox89"
        Me.PictureBox89.Size = New System.Drawing.Size(7, 62)
        Me.PictureBox89.TabIndex = 104
        Me.PictureBox89.TabStop = False
        '
        'PictureBox90
        '
        Me.PictureBox90.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox90.Location = New System.Drawing.Point(1403, 13)
        Me.PictureBox90.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox90.Name = "PictureBox90"
        Me.PictureBox90.Size = New System.Drawing.Size(7, 87)
        Me.PictureBox90.TabIndex = 103
        Me.PictureBox90.TabStop = False
        '
        'PictureBox91
        '
        Me.PictureBox91.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox91.Location = New System.Drawing.Point(1403, 126)
        Me.PictureBox91.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox91.Name = "PictureBox91"
        Me.PictureBox91.Size = New System.Drawing.Size(7, 110)
        Me.PictureBox91.TabIndex = 108
        Me.PictureBox91.TabStop = False
        '
        'PictureBox92
        '
        Me.PictureBox92.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox92.Location = New System.Drawing.Point(1369, 169)
        Me.PictureBox92.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox92.Name = "PictureBox92"
        Me.PictureBox92.Size = New System.Drawing.Size(7, 98)
        Me.PictureBox92.TabIndex = 109
        Me.PictureBox92.TabStop = False
        '
        'PictureBox93
        '
        Me.PictureBox93.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox93.Location = New System.Drawing.Point(1369, 268)
        Me.PictureBox93.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox93.Name = "PictureBox93"
        Me.PictureBox93.Size = New System.Drawing.Size(68, 7)
        Me.PictureBox93.TabIndex = 110
        Me.PictureBox93.TabStop = False
        '
        'PictureBox94
        '
        Me.PictureBox94.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox94.Location = New System.Drawing.Point(908, 268)
        Me.PictureBox94.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox94.Name = "PictureBox94"
        Me.PictureBox94.Size = New System.Drawing.Size(461, 7)
        Me.PictureBox94.TabIndex = 111
        Me.PictureBox94.TabStop = False
        '
        'PictureBox95
        '
        Me.PictureBox95.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox95.Location = New System.Drawing.Point(1037, 261)
        Me.PictureBox95.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox95.Name = "PictureBox95"
        Me.PictureBox95.Size = New System.Drawing.Size(228, 7)
        Me.PictureBox95.TabIndex = 112
        Me.PictureBox95.TabStop = False
        '
        'PictureBox96
        '
        Me.PictureBox96.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox96.Location = New System.Drawing.Point(1069, 255)
        Me.PictureBox96.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox96.Name = "PictureBox96"
        Me.PictureBox96.Size = New System.Drawing.Size(165, 7)
        Me.PictureBox96.TabIndex = 113
        Me.PictureBox96.TabStop = False
        '
        'PictureBox97
        '
        Me.PictureBox97.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox97.Location = New System.Drawing.Point(1091, 249)
        Me.PictureBox97.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox97.Name = "PictureBox97"
        Me.PictureBox97.Size = New System.Drawing.Size(127, 7)
        Me.PictureBox97.TabIndex = 114
        Me.PictureBox97.TabStop = False
        '
        'PictureBox98
        '
        Me.PictureBox98.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox98.Location = New System.Drawing.Point(1115, 242)
        Me.PictureBox98.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox98.Name = "PictureBox98"
        Me.PictureBox98.Size = New System.Drawing.Size(80, 7)
        Me.PictureBox98.TabIndex = 115
        Me.PictureBox98.TabStop = False
        '
        'PictureBox99
        '
        Me.PictureBox99.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox99.Location = New System.Drawing.Point(1115, 158)
        Me.PictureBox99.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox99.Name = "PictureBox99"
        Me.PictureBox99.Size = New System.Drawing.Size(80, 7)
        Me.PictureBox99.TabIndex = 119
        Me.PictureBox99.TabStop = False
        '
        'PictureBox100
        '
        Me.PictureBox100.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox100.Location = New System.Drawing.Point(1091, 151)
        Me.PictureBox100.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox100.Name = "PictureBox100"
        Me.PictureBox100.Size = New System.Drawing.Size(127, 7)
        Me.PictureBox100.TabIndex = 118
        Me.PictureBox100.TabStop = False
        '
        'PictureBox101
        '
        Me.PictureBox101.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox101.Location = New System.Drawing.Point(1069, 145)
        Me.PictureBox101.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox101.Name = "PictureBox101"
        Me.PictureBox101.Size = New System.Drawing.Size(165, 7)
        Me.PictureBox101.TabIndex = 117
        Me.PictureBox101.TabStop = False
        '
        'PictureBox102
        '
        Me.PictureBox102.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox102.Location = New System.Drawing.Point(1037, 138)
        Me.PictureBox102.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox102.Name = "PictureBox102"
        Me.PictureBox102.Size = New System.Drawing.Size(228, 7)
        Me.PictureBox102.TabIndex = 116
        Me.PictureBox102.TabStop = False
        '
        'DodgeBox
        '
        Me.DodgeBox.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DodgeBox.Location = New System.Drawing.Point(1151, 199)
        Me.DodgeBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DodgeBox.Name = "DodgeBox"
        Me.DodgeBox.Size = New System.Drawing.Size(10, 10)
        Me.DodgeBox.TabIndex = 120
        Me.DodgeBox.TabStop = False
        '
        'Timer2
        '
        Me.Timer2.Interval = 300
        '
        'PictureBox103
        '
        Me.PictureBox103.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox103.Location = New System.Drawing.Point(909, 126)
        Me.PictureBox103.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox103.Name = "PictureBox103"
        Me.PictureBox103.Size = New System.Drawing.Size(494, 14)
        Me.PictureBox103.TabIndex = 121
        Me.PictureBox103.TabStop = False
        '
        'PictureBox104
        '
        Me.PictureBox104.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox104.Location = New System.Drawing.Point(849, 274)
        Me.PictureBox104.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox104.Name = "PictureBox104"
        Me.PictureBox104.Size = New System.Drawing.Size(223, 7)
        Me.PictureBox104.TabIndex = 122
        Me.PictureBox104.TabStop = False
        '
        'PictureBox105
        '
        Me.PictureBox105.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox105.Location = New System.Drawing.Point(827, 281)
        Me.PictureBox105.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox105.Name = "PictureBox105"
        Me.PictureBox105.Size = New System.Drawing.Size(223, 7)
        Me.PictureBox105.TabIndex = 123
        Me.PictureBox105.TabStop = False
        '
        'PictureBox106
        '
        Me.PictureBox106.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox106.Location = New System.Drawing.Point(807, 287)
        Me.PictureBox106.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox106.Name = "PictureBox106"
        Me.PictureBox106.Size = New System.Drawing.Size(233, 7)
        Me.PictureBox106.TabIndex = 124
        Me.PictureBox106.TabStop = False
        '
        'PictureBox107
        '
        Me.PictureBox107.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox107.Location = New System.Drawing.Point(788, 294)
        Me.PictureBox107.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox107.Name = "PictureBox107"
        Me.PictureBox107.Size = New System.Drawing.Size(223, 7)
        Me.PictureBox107.TabIndex = 125
        Me.PictureBox107.TabStop = False
        '
        'PictureBox108
        '
        Me.PictureBox108.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox108.Location = New System.Drawing.Point(152, 299)
        Me.PictureBox108.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox108.Name = "PictureBox108"
        Me.PictureBox108.Size = New System.Drawing.Size(804, 7)
        Me.PictureBox108.TabIndex = 126
        Me.PictureBox108.TabStop = False
        '
        'PictureBox109
        '
        Me.PictureBox109.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox109.Location = New System.Drawing.Point(605, 255)
        Me.PictureBox109.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox109.Name = "PictureBox109"
        Me.PictureBox109.Size = New System.Drawing.Size(171, 7)
        Me.PictureBox109.TabIndex = 127
        Me.PictureBox109.TabStop = False
        '
        'PictureBox111
        '
        Me.PictureBox111.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox111.Location = New System.Drawing.Point(571, 249)
        Me.PictureBox111.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox111.Name = "PictureBox111"
        Me.PictureBox111.Size = New System.Drawing.Size(249, 7)
        Me.PictureBox111.TabIndex = 129
        Me.PictureBox111.TabStop = False
        '
        'PictureBox112
        '
        Me.PictureBox112.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox112.Location = New System.Drawing.Point(557, 242)
        Me.PictureBox112.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox112.Name = "PictureBox112"
        Me.PictureBox112.Size = New System.Drawing.Size(301, 7)
        Me.PictureBox112.TabIndex = 130
        Me.PictureBox112.TabStop = False
        '
        'PictureBox113
        '
        Me.PictureBox113.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox113.Location = New System.Drawing.Point(168, 292)
        Me.PictureBox113.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox113.Name = "PictureBox113"
        Me.PictureBox113.Size = New System.Drawing.Size(455, 7)
        Me.PictureBox113.TabIndex = 131
        Me.PictureBox113.TabStop = False
        '
        'PictureBox114
        '
        Me.PictureBox114.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox114.Location = New System.Drawing.Point(192, 286)
        Me.PictureBox114.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox114.Name = "PictureBox114"
        Me.PictureBox114.Size = New System.Drawing.Size(396, 7)
        Me.PictureBox114.TabIndex = 132
        Me.PictureBox114.TabStop = False
        '
        'PictureBox115
        '
        Me.PictureBox115.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox115.Location = New System.Drawing.Point(201, 278)
        Me.PictureBox115.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox115.Name = "PictureBox115"
        Me.PictureBox115.Size = New System.Drawing.Size(144, 9)
        Me.PictureBox115.TabIndex = 133
        Me.PictureBox115.TabStop = False
        '
        'PictureBox116
        '
        Me.PictureBox116.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox116.Location = New System.Drawing.Point(557, 249)
        Me.PictureBox116.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox116.Name = "PictureBox116"
        Me.PictureBox116.Size = New System.Drawing.Size(7, 36)
        Me.PictureBox116.TabIndex = 134
        Me.PictureBox116.TabStop = False
        '
        'PictureBox117
        '
        Me.PictureBox117.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox117.Location = New System.Drawing.Point(589, 235)
        Me.PictureBox117.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox117.Name = "PictureBox117"
        Me.PictureBox117.Size = New System.Drawing.Size(223, 7)
        Me.PictureBox117.TabIndex = 135
        Me.PictureBox117.TabStop = False
        '
        'PictureBox118
        '
        Me.PictureBox118.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox118.Location = New System.Drawing.Point(605, 229)
        Me.PictureBox118.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox118.Name = "PictureBox118"
        Me.PictureBox118.Size = New System.Drawing.Size(181, 7)
        Me.PictureBox118.TabIndex = 136
        Me.PictureBox118.TabStop = False
        '
        'PictureBox119
        '
        Me.PictureBox119.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox119.Location = New System.Drawing.Point(623, 222)
        Me.PictureBox119.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox119.Name = "PictureBox119"
        Me.PictureBox119.Size = New System.Drawing.Size(145, 7)
        Me.PictureBox119.TabIndex = 137
        Me.PictureBox119.TabStop = False
        '
        'PictureBox120
        '
        Me.PictureBox120.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox120.Location = New System.Drawing.Point(589, 190)
        Me.PictureBox120.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox120.Name = "PictureBox120"
        Me.PictureBox120.Size = New System.Drawing.Size(223, 7)
        Me.PictureBox120.TabIndex = 138
        Me.PictureBox120.TabStop = False
        '
        'PictureBox121
        '
        Me.PictureBox121.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox121.Location = New System.Drawing.Point(792, 197)
        Me.PictureBox121.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox121.Name = "PictureBox121"
        Me.PictureBox121.Size = New System.Drawing.Size(43, 7)
        Me.PictureBox121.TabIndex = 139
        Me.PictureBox121.TabStop = False
        '
        'PictureBox122
        '
        Me.PictureBox122.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox122.Location = New System.Drawing.Point(807, 203)
        Me.PictureBox122.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox122.Name = "PictureBox122"
        Me.PictureBox122.Size = New System.Drawing.Size(52, 7)
        Me.PictureBox122.TabIndex = 140
        Me.PictureBox122.TabStop = False
        '
        'PictureBox123
        '
        Me.PictureBox123.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox123.Location = New System.Drawing.Point(571, 197)
        Me.PictureBox123.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox123.Name = "PictureBox123"
        Me.PictureBox123.Size = New System.Drawing.Size(43, 7)
        Me.PictureBox123.TabIndex = 141
        Me.PictureBox123.TabStop = False
        '
        'PictureBox124
        '
        Me.PictureBox124.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox124.Location = New System.Drawing.Point(547, 203)
        Me.PictureBox124.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox124.Name = "PictureBox124"
        Me.PictureBox124.Size = New System.Drawing.Size(43, 7)
        Me.PictureBox124.TabIndex = 142
        Me.PictureBox124.TabStop = False
        '
        'PictureBox125
        '
        Me.PictureBox125.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox125.Location = New System.Drawing.Point(531, 210)
        Me.PictureBox125.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox125.Name = "PictureBox125"
        Me.PictureBox125.Size = New System.Drawing.Size(33, 7)
        Me.PictureBox125.TabIndex = 143
        Me.PictureBox125.TabStop = False
        '
        'PictureBox126
        '
        Me.PictureBox126.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox126.Location = New System.Drawing.Point(531, 213)
        Me.PictureBox126.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox126.Name = "PictureBox126"
        Me.PictureBox126.Size = New System.Drawing.Size(7, 49)
        Me.PictureBox126.TabIndex = 144
        Me.PictureBox126.TabStop = False
        '
        'PictureBox127
        '
        Me.PictureBox127.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox127.Location = New System.Drawing.Point(269, 259)
        Me.PictureBox127.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox127.Name = "PictureBox127"
        Me.PictureBox127.Size = New System.Drawing.Size(269, 7)
        Me.PictureBox127.TabIndex = 145
        Me.PictureBox127.TabStop = False
        '
        'PictureBox128
        '
        Me.PictureBox128.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox128.Location = New System.Drawing.Point(339, 268)
        Me.PictureBox128.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox128.Name = "PictureBox128"
        Me.PictureBox128.Size = New System.Drawing.Size(7, 14)
        Me.PictureBox128.TabIndex = 146
        Me.PictureBox128.TabStop = False
        '
        'PictureBox129
        '
        Me.PictureBox129.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox129.Location = New System.Drawing.Point(413, 126)
        Me.PictureBox129.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox129.Name = "PictureBox129"
    End Sub

    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents FrontBox As System.Windows.Forms.PictureBox
    Friend WithEvents Box1 As System.Windows.Forms.PictureBox
    Friend WithEvents Box2 As System.Windows.Forms.PictureBox
    Friend WithEvents Box3 As System.Windows.Forms.PictureBox
    Friend WithEvents Box4 As System.Windows.Forms.PictureBox
    Friend WithEvents Box5 As System.Windows.Forms.PictureBox
    Friend WithEvents Box6 As System.Windows.Forms.PictureBox
    Friend WithEvents Box7 As System.Windows.Forms.PictureBox
    Friend WithEvents Box8 As System.Windows.Forms.PictureBox
    Friend WithEvents Box9 As System.Windows.Forms.PictureBox
    Friend WithEvents Box10 As System.Windows.Forms.PictureBox
    Friend WithEvents Box11 As System.Windows.Forms.PictureBox
    Friend WithEvents Box12 As System.Windows.Forms.PictureBox
    Friend WithEvents Box13 As System.Windows.Forms.PictureBox
    Friend WithEvents Box14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox38 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox39 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox40 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox41 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox42 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox43 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox44 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox45 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox46 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox47 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox48 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox49 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox50 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox51 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox52 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox53 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox54 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox55 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox56 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox57 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox58 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox59 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox60 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox61 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox62 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox63 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox64 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox65 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox66 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox67 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox68 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox69 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox70 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox71 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox72 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox73 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox74 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox75 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox76 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox77 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox78 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox79 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox80 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox81 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox82 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox83 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox84 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox85 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox86 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox87 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox88 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox89 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox90 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox91 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox92 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox93 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox94 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox95 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox96 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox97 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox100 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox101 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox102 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox103 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox104 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox105 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox106 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox107 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox108 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox109 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox111 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox112 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox113 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox114 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox115 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox116 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox117 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox118 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox119 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox120 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox121 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox122 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox123 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox124 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox125 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox126 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox127 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox128 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox129 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox130 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox131 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox132 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox133 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox134 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox135 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox136 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox137 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox138 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox139 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox140 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox141 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox142 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox143 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox144 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox145 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox146 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox147 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox148 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox149 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox150 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox151 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox152 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox153 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox154 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox155 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox156 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox157 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox158 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox159 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox160 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox161 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox162 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox163 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox164 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox165 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox166 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox167 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox168 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox169 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox170 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox171 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox172 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox173 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox174 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox176 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox177 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox178 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox180 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox181 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox182 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox183 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox184 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox185 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox186 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox187 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox188 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox189 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox190 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox191 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox192 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox193 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox194 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox195 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox196 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox197 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox198 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox199 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox200 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox201 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox202 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox203 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox204 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox205 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox206 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox207 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox208 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox209 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox210 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox211 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox212 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox213 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox214 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox215 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox216 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox217 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox218 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox219 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox220 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox221 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox232 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox236 As System.Windows.Forms.PictureBox
End Class
