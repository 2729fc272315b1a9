Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'PictureBox129
        '
        Me.PictureBox129.Size = New System.Drawing.Size(501, 20)
        Me.PictureBox129.TabIndex = 147
        Me.PictureBox129.TabStop = False
        '
        'PictureBox130
        '
        Me.PictureBox130.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox130.Location = New System.Drawing.Point(716, 145)
        Me.PictureBox130.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox130.Name = "PictureBox130"
        Me.PictureBox130.Size = New System.Drawing.Size(143, 21)
        Me.PictureBox130.TabIndex = 148
        Me.PictureBox130.TabStop = False
        '
        'PictureBox131
        '
        Me.PictureBox131.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox131.Location = New System.Drawing.Point(707, 156)
        Me.PictureBox131.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox131.Name = "PictureBox131"
        Me.PictureBox131.Size = New System.Drawing.Size(11, 7)
        Me.PictureBox131.TabIndex = 149
        Me.PictureBox131.TabStop = False
        '
        'PictureBox132
        '
        Me.PictureBox132.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox132.Location = New System.Drawing.Point(693, 150)
        Me.PictureBox132.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox132.Name = "PictureBox132"
        Me.PictureBox132.Size = New System.Drawing.Size(23, 7)
        Me.PictureBox132.TabIndex = 150
        Me.PictureBox132.TabStop = False
        '
        'PictureBox133
        '
        Me.PictureBox133.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox133.Location = New System.Drawing.Point(683, 145)
        Me.PictureBox133.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox133.Name = "PictureBox133"
        Me.PictureBox133.Size = New System.Drawing.Size(35, 7)
        Me.PictureBox133.TabIndex = 151
        Me.PictureBox133.TabStop = False
        '
        'PictureBox134
        '
        Me.PictureBox134.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox134.Location = New System.Drawing.Point(477, 236)
        Me.PictureBox134.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox134.Name = "PictureBox134"
        Me.PictureBox134.Size = New System.Drawing.Size(60, 7)
        Me.PictureBox134.TabIndex = 155
        Me.PictureBox134.TabStop = False
        '
        'PictureBox135
        '
        Me.PictureBox135.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox135.Location = New System.Drawing.Point(453, 242)
        Me.PictureBox135.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox135.Name = "PictureBox135"
        Me.PictureBox135.Size = New System.Drawing.Size(85, 7)
        Me.PictureBox135.TabIndex = 154
        Me.PictureBox135.TabStop = False
        '
        'PictureBox136
        '
        Me.PictureBox136.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox136.Location = New System.Drawing.Point(430, 249)
        Me.PictureBox136.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox136.Name = "PictureBox136"
        Me.PictureBox136.Size = New System.Drawing.Size(107, 7)
        Me.PictureBox136.TabIndex = 153
        Me.PictureBox136.TabStop = False
        '
        'PictureBox137
        '
        Me.PictureBox137.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox137.Location = New System.Drawing.Point(397, 255)
        Me.PictureBox137.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox137.Name = "PictureBox137"
        Me.PictureBox137.Size = New System.Drawing.Size(139, 7)
        Me.PictureBox137.TabIndex = 152
        Me.PictureBox137.TabStop = False
        '
        'PictureBox138
        '
        Me.PictureBox138.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox138.Location = New System.Drawing.Point(497, 229)
        Me.PictureBox138.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox138.Name = "PictureBox138"
        Me.PictureBox138.Size = New System.Drawing.Size(41, 7)
        Me.PictureBox138.TabIndex = 156
        Me.PictureBox138.TabStop = False
        '
        'PictureBox139
        '
        Me.PictureBox139.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox139.Location = New System.Drawing.Point(508, 222)
        Me.PictureBox139.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox139.Name = "PictureBox139"
        Me.PictureBox139.Size = New System.Drawing.Size(29, 7)
        Me.PictureBox139.TabIndex = 157
        Me.PictureBox139.TabStop = False
        '
        'PictureBox140
        '
        Me.PictureBox140.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox140.Location = New System.Drawing.Point(519, 217)
        Me.PictureBox140.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox140.Name = "PictureBox140"
        Me.PictureBox140.Size = New System.Drawing.Size(19, 7)
        Me.PictureBox140.TabIndex = 158
        Me.PictureBox140.TabStop = False
        '
        'PictureBox141
        '
        Me.PictureBox141.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox141.Location = New System.Drawing.Point(649, 183)
        Me.PictureBox141.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox141.Name = "PictureBox141"
        Me.PictureBox141.Size = New System.Drawing.Size(35, 7)
        Me.PictureBox141.TabIndex = 159
        Me.PictureBox141.TabStop = False
        '
        'PictureBox142
        '
        Me.PictureBox142.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox142.Location = New System.Drawing.Point(655, 177)
        Me.PictureBox142.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox142.Name = "PictureBox142"
        Me.PictureBox142.Size = New System.Drawing.Size(23, 7)
        Me.PictureBox142.TabIndex = 160
        Me.PictureBox142.TabStop = False
        '
        'PictureBox143
        '
        Me.PictureBox143.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox143.Location = New System.Drawing.Point(613, 145)
        Me.PictureBox143.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox143.Name = "PictureBox143"
        Me.PictureBox143.Size = New System.Drawing.Size(35, 7)
        Me.PictureBox143.TabIndex = 163
        Me.PictureBox143.TabStop = False
        '
        'PictureBox144
        '
        Me.PictureBox144.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox144.Location = New System.Drawing.Point(613, 150)
        Me.PictureBox144.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox144.Name = "PictureBox144"
        Me.PictureBox144.Size = New System.Drawing.Size(23, 7)
        Me.PictureBox144.TabIndex = 162
        Me.PictureBox144.TabStop = False
        '
        'PictureBox145
        '
        Me.PictureBox145.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox145.Location = New System.Drawing.Point(613, 156)
        Me.PictureBox145.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox145.Name = "PictureBox145"
        Me.PictureBox145.Size = New System.Drawing.Size(11, 7)
        Me.PictureBox145.TabIndex = 161
        Me.PictureBox145.TabStop = False
        '
        'PictureBox146
        '
        Me.PictureBox146.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox146.Location = New System.Drawing.Point(420, 145)
        Me.PictureBox146.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox146.Name = "PictureBox146"
        Me.PictureBox146.Size = New System.Drawing.Size(195, 18)
        Me.PictureBox146.TabIndex = 164
        Me.PictureBox146.TabStop = False
        '
        'PictureBox147
        '
        Me.PictureBox147.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox147.Location = New System.Drawing.Point(421, 158)
        Me.PictureBox147.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox147.Name = "PictureBox147"
        Me.PictureBox147.Size = New System.Drawing.Size(145, 15)
        Me.PictureBox147.TabIndex = 165
        Me.PictureBox147.TabStop = False
        '
        'PictureBox148
        '
        Me.PictureBox148.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox148.Location = New System.Drawing.Point(393, 172)
        Me.PictureBox148.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox148.Name = "PictureBox148"
        Me.PictureBox148.Size = New System.Drawing.Size(145, 7)
        Me.PictureBox148.TabIndex = 166
        Me.PictureBox148.TabStop = False
        '
        'PictureBox149
        '
        Me.PictureBox149.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox149.Location = New System.Drawing.Point(365, 178)
        Me.PictureBox149.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox149.Name = "PictureBox149"
        Me.PictureBox149.Size = New System.Drawing.Size(145, 7)
        Me.PictureBox149.TabIndex = 167
        Me.PictureBox149.TabStop = False
        '
        'PictureBox150
        '
        Me.PictureBox150.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox150.Location = New System.Drawing.Point(351, 185)
        Me.PictureBox150.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox150.Name = "PictureBox150"
        Me.PictureBox150.Size = New System.Drawing.Size(145, 7)
        Me.PictureBox150.TabIndex = 168
        Me.PictureBox150.TabStop = False
        '
        'PictureBox151
        '
        Me.PictureBox151.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox151.Location = New System.Drawing.Point(339, 192)
        Me.PictureBox151.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox151.Name = "PictureBox151"
        Me.PictureBox151.Size = New System.Drawing.Size(145, 7)
        Me.PictureBox151.TabIndex = 169
        Me.PictureBox151.TabStop = False
        '
        'PictureBox152
        '
        Me.PictureBox152.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox152.Location = New System.Drawing.Point(331, 198)
        Me.PictureBox152.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox152.Name = "PictureBox152"
        Me.PictureBox152.Size = New System.Drawing.Size(145, 7)
        Me.PictureBox152.TabIndex = 170
        Me.PictureBox152.TabStop = False
        '
        'PictureBox153
        '
        Me.PictureBox153.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox153.Location = New System.Drawing.Point(312, 204)
        Me.PictureBox153.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox153.Name = "PictureBox153"
        Me.PictureBox153.Size = New System.Drawing.Size(145, 7)
        Me.PictureBox153.TabIndex = 171
        Me.PictureBox153.TabStop = False
        '
        'PictureBox154
        '
        Me.PictureBox154.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox154.Location = New System.Drawing.Point(296, 210)
        Me.PictureBox154.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox154.Name = "PictureBox154"
        Me.PictureBox154.Size = New System.Drawing.Size(145, 7)
        Me.PictureBox154.TabIndex = 172
        Me.PictureBox154.TabStop = False
        '
        'PictureBox155
        '
        Me.PictureBox155.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox155.Location = New System.Drawing.Point(277, 218)
        Me.PictureBox155.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox155.Name = "PictureBox155"
        Me.PictureBox155.Size = New System.Drawing.Size(145, 7)
        Me.PictureBox155.TabIndex = 173
        Me.PictureBox155.TabStop = False
        '
        'PictureBox156
        '
        Me.PictureBox156.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox156.Location = New System.Drawing.Point(229, 224)
        Me.PictureBox156.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox156.Name = "PictureBox156"
        Me.PictureBox156.Size = New System.Drawing.Size(145, 7)
        Me.PictureBox156.TabIndex = 174
        Me.PictureBox156.TabStop = False
        '
        'PictureBox157
        '
        Me.PictureBox157.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox157.Location = New System.Drawing.Point(120, 231)
        Me.PictureBox157.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox157.Name = "PictureBox157"
        Me.PictureBox157.Size = New System.Drawing.Size(145, 7)
        Me.PictureBox157.TabIndex = 175
        Me.PictureBox157.TabStop = False
        '
        'PictureBox158
        '
        Me.PictureBox158.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox158.Location = New System.Drawing.Point(92, 238)
        Me.PictureBox158.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox158.Name = "PictureBox158"
        Me.PictureBox158.Size = New System.Drawing.Size(145, 7)
        Me.PictureBox158.TabIndex = 176
        Me.PictureBox158.TabStop = False
        '
        'PictureBox159
        '
        Me.PictureBox159.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox159.Location = New System.Drawing.Point(69, 245)
        Me.PictureBox159.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox159.Name = "PictureBox159"
        Me.PictureBox159.Size = New System.Drawing.Size(145, 7)
        Me.PictureBox159.TabIndex = 177
        Me.PictureBox159.TabStop = False
        '
        'PictureBox160
        '
        Me.PictureBox160.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox160.Location = New System.Drawing.Point(53, 251)
        Me.PictureBox160.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox160.Name = "PictureBox160"
        Me.PictureBox160.Size = New System.Drawing.Size(145, 7)
        Me.PictureBox160.TabIndex = 178
        Me.PictureBox160.TabStop = False
        '
        'PictureBox161
        '
        Me.PictureBox161.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox161.Location = New System.Drawing.Point(40, 258)
        Me.PictureBox161.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox161.Name = "PictureBox161"
        Me.PictureBox161.Size = New System.Drawing.Size(141, 7)
        Me.PictureBox161.TabIndex = 179
        Me.PictureBox161.TabStop = False
        '
        'PictureBox162
        '
        Me.PictureBox162.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox162.Location = New System.Drawing.Point(33, 263)
        Me.PictureBox162.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox162.Name = "PictureBox162"
        Me.PictureBox162.Size = New System.Drawing.Size(137, 7)
        Me.PictureBox162.TabIndex = 180
        Me.PictureBox162.TabStop = False
        '
        'PictureBox163
        '
        Me.PictureBox163.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox163.Location = New System.Drawing.Point(13, 270)
        Me.PictureBox163.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox163.Name = "PictureBox163"
        Me.PictureBox163.Size = New System.Drawing.Size(139, 7)
        Me.PictureBox163.TabIndex = 181
        Me.PictureBox163.TabStop = False
        '
        'PictureBox164
        '
        Me.PictureBox164.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox164.Location = New System.Drawing.Point(0, 277)
        Me.PictureBox164.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox164.Name = "PictureBox164"
        Me.PictureBox164.Size = New System.Drawing.Size(135, 7)
        Me.PictureBox164.TabIndex = 182
        Me.PictureBox164.TabStop = False
        '
        'PictureBox165
        '
        Me.PictureBox165.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox165.Location = New System.Drawing.Point(33, 284)
        Me.PictureBox165.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox165.Name = "PictureBox165"
        Me.PictureBox165.Size = New System.Drawing.Size(88, 7)
        Me.PictureBox165.TabIndex = 183
        Me.PictureBox165.TabStop = False
        '
        'PictureBox166
        '
        Me.PictureBox166.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox166.Location = New System.Drawing.Point(13, 290)
        Me.PictureBox166.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox166.Name = "PictureBox166"
        Me.PictureBox166.Size = New System.Drawing.Size(88, 7)
        Me.PictureBox166.TabIndex = 184
        Me.PictureBox166.TabStop = False
        '
        'PictureBox167
        '
        Me.PictureBox167.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox167.Location = New System.Drawing.Point(5, 297)
        Me.PictureBox167.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox167.Name = "PictureBox167"
        Me.PictureBox167.Size = New System.Drawing.Size(75, 7)
        Me.PictureBox167.TabIndex = 185
        Me.PictureBox167.TabStop = False
        '
        'PictureBox168
        '
        Me.PictureBox168.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox168.Location = New System.Drawing.Point(35, 304)
        Me.PictureBox168.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox168.Name = "PictureBox168"
        Me.PictureBox168.Size = New System.Drawing.Size(31, 7)
        Me.PictureBox168.TabIndex = 186
        Me.PictureBox168.TabStop = False
        '
        'PictureBox169
        '
        Me.PictureBox169.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox169.Location = New System.Drawing.Point(15, 311)
        Me.PictureBox169.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox169.Name = "PictureBox169"
        Me.PictureBox169.Size = New System.Drawing.Size(51, 7)
        Me.PictureBox169.TabIndex = 187
        Me.PictureBox169.TabStop = False
        '
        'PictureBox170
        '
        Me.PictureBox170.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox170.Location = New System.Drawing.Point(1, 318)
        Me.PictureBox170.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox170.Name = "PictureBox170"
        Me.PictureBox170.Size = New System.Drawing.Size(64, 7)
        Me.PictureBox170.TabIndex = 188
        Me.PictureBox170.TabStop = False
        '
        'PictureBox171
        '
        Me.PictureBox171.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox171.Location = New System.Drawing.Point(59, 324)
        Me.PictureBox171.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox171.Name = "PictureBox171"
        Me.PictureBox171.Size = New System.Drawing.Size(7, 139)
        Me.PictureBox171.TabIndex = 189
        Me.PictureBox171.TabStop = False
        '
        'PictureBox172
        '
        Me.PictureBox172.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox172.Location = New System.Drawing.Point(81, 322)
        Me.PictureBox172.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox172.Name = "PictureBox172"
        Me.PictureBox172.Size = New System.Drawing.Size(7, 114)
        Me.PictureBox172.TabIndex = 190
        Me.PictureBox172.TabStop = False
        '
        'PictureBox173
        '
        Me.PictureBox173.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox173.Location = New System.Drawing.Point(53, 455)
        Me.PictureBox173.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox173.Name = "PictureBox173"
        Me.PictureBox173.Size = New System.Drawing.Size(68, 7)
        Me.PictureBox173.TabIndex = 191
        Me.PictureBox173.TabStop = False
        '
        'DodgeBox2
        '
        Me.DodgeBox2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DodgeBox2.Location = New System.Drawing.Point(231, 394)
        Me.DodgeBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DodgeBox2.Name = "DodgeBox2"
        Me.DodgeBox2.Size = New System.Drawing.Size(10, 10)
        Me.DodgeBox2.TabIndex = 200
        Me.DodgeBox2.TabStop = False
        '
        'PictureBox176
        '
        Me.PictureBox176.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox176.Location = New System.Drawing.Point(173, 346)
        Me.PictureBox176.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox176.Name = "PictureBox176"
        Me.PictureBox176.Size = New System.Drawing.Size(127, 7)
        Me.PictureBox176.TabIndex = 198
        Me.PictureBox176.TabStop = False
        '
        'PictureBox177
        '
        Me.PictureBox177.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox177.Location = New System.Drawing.Point(152, 340)
        Me.PictureBox177.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox177.Name = "PictureBox177"
        Me.PictureBox177.Size = New System.Drawing.Size(165, 7)
        Me.PictureBox177.TabIndex = 197
        Me.PictureBox177.TabStop = False
        '
        'PictureBox178
        '
        Me.PictureBox178.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox178.Location = New System.Drawing.Point(81, 334)
        Me.PictureBox178.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox178.Name = "PictureBox178"
        Me.PictureBox178.Size = New System.Drawing.Size(269, 7)
        Me.PictureBox178.TabIndex = 196
        Me.PictureBox178.TabStop = False
        '
        'PictureBox180
        '
        Me.PictureBox180.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox180.Location = New System.Drawing.Point(173, 443)
        Me.PictureBox180.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox180.Name = "PictureBox180"
        Me.PictureBox180.Size = New System.Drawing.Size(127, 7)
        Me.PictureBox180.TabIndex = 194
        Me.PictureBox180.TabStop = False
        '
        'PictureBox181
        '
        Me.PictureBox181.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox181.Location = New System.Drawing.Point(152, 450)
        Me.PictureBox181.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox181.Name = "PictureBox181"
        Me.PictureBox181.Size = New System.Drawing.Size(165, 7)
        Me.PictureBox181.TabIndex = 193
        Me.PictureBox181.TabStop = False
        '
        'PictureBox182
        '
        Me.PictureBox182.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox182.Location = New System.Drawing.Point(120, 455)
        Me.PictureBox182.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox182.Name = "PictureBox182"
        Me.PictureBox182.Size = New System.Drawing.Size(228, 7)
        Me.PictureBox182.TabIndex = 192
        Me.PictureBox182.TabStop = False
        '
        'DodgeBox3
        '
        Me.DodgeBox3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DodgeBox3.Location = New System.Drawing.Point(297, 401)
        Me.DodgeBox3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DodgeBox3.Name = "DodgeBox3"
        Me.DodgeBox3.Size = New System.Drawing.Size(10, 10)
        Me.DodgeBox3.TabIndex = 209
        Me.DodgeBox3.TabStop = False
        '
        'PictureBox185
        '
        Me.PictureBox185.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox185.Location = New System.Drawing.Point(245, 346)
        Me.PictureBox185.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox185.Name = "PictureBox185"
        Me.PictureBox185.Size = New System.Drawing.Size(127, 7)
        Me.PictureBox185.TabIndex = 207
        Me.PictureBox185.TabStop = False
        '
        'PictureBox186
        '
        Me.PictureBox186.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox186.Location = New System.Drawing.Point(224, 340)
        Me.PictureBox186.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox186.Name = "PictureBox186"
        Me.PictureBox186.Size = New System.Drawing.Size(165, 7)
        Me.PictureBox186.TabIndex = 206
        Me.PictureBox186.TabStop = False
        '
        'PictureBox187
        '
        Me.PictureBox187.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox187.Location = New System.Drawing.Point(192, 334)
        Me.PictureBox187.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox187.Name = "PictureBox187"
        Me.PictureBox187.Size = New System.Drawing.Size(228, 7)
        Me.PictureBox187.TabIndex = 205
        Me.PictureBox187.TabStop = False
        '
        'PictureBox189
        '
        Me.PictureBox189.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox189.Location = New System.Drawing.Point(245, 443)
        Me.PictureBox189.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox189.Name = "PictureBox189"
        Me.PictureBox189.Size = New System.Drawing.Size(127, 7)
        Me.PictureBox189.TabIndex = 203
        Me.PictureBox189.TabStop = False
        '
        'PictureBox190
        '
        Me.PictureBox190.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox190.Location = New System.Drawing.Point(224, 450)
        Me.PictureBox190.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox190.Name = "PictureBox190"
        Me.PictureBox190.Size = New System.Drawing.Size(165, 7)
        Me.PictureBox190.TabIndex = 202
        Me.PictureBox190.TabStop = False
        '
        'PictureBox191
        '
        Me.PictureBox191.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox191.Location = New System.Drawing.Point(192, 455)
        Me.PictureBox191.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox191.Name = "PictureBox191"
        Me.PictureBox191.Size = New System.Drawing.Size(228, 7)
        Me.PictureBox191.TabIndex = 201
        Me.PictureBox191.TabStop = False
        '
        'DodgeBox4
        '
        Me.DodgeBox4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DodgeBox4.Location = New System.Drawing.Point(364, 409)
        Me.DodgeBox4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DodgeBox4.Name = "DodgeBox4"
        Me.DodgeBox4.Size = New System.Drawing.Size(10, 10)
        Me.DodgeBox4.TabIndex = 218
        Me.DodgeBox4.TabStop = False
        '
        'PictureBox194
        '
        Me.PictureBox194.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox194.Location = New System.Drawing.Point(304, 346)
        Me.PictureBox194.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox194.Name = "PictureBox194"
        Me.PictureBox194.Size = New System.Drawing.Size(127, 7)
        Me.PictureBox194.TabIndex = 216
        Me.PictureBox194.TabStop = False
        '
        'PictureBox195
        '
        Me.PictureBox195.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox195.Location = New System.Drawing.Point(283, 340)
        Me.PictureBox195.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox195.Name = "PictureBox195"
        Me.PictureBox195.Size = New System.Drawing.Size(165, 7)
        Me.PictureBox195.TabIndex = 215
        Me.PictureBox195.TabStop = False
        '
        'PictureBox196
        '
        Me.PictureBox196.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox196.Location = New System.Drawing.Point(251, 334)
        Me.PictureBox196.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox196.Name = "PictureBox196"
        Me.PictureBox196.Size = New System.Drawing.Size(228, 7)
        Me.PictureBox196.TabIndex = 214
        Me.PictureBox196.TabStop = False
        '
        'PictureBox198
        '
        Me.PictureBox198.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox198.Location = New System.Drawing.Point(304, 443)
        Me.PictureBox198.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox198.Name = "PictureBox198"
        Me.PictureBox198.Size = New System.Drawing.Size(127, 7)
        Me.PictureBox198.TabIndex = 212
        Me.PictureBox198.TabStop = False
        '
        'PictureBox199
        '
        Me.PictureBox199.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox199.Location = New System.Drawing.Point(283, 450)
        Me.PictureBox199.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox199.Name = "PictureBox199"
        Me.PictureBox199.Size = New System.Drawing.Size(165, 7)
        Me.PictureBox199.TabIndex = 211
        Me.PictureBox199.TabStop = False
        '
        'PictureBox200
        '
        Me.PictureBox200.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox200.Location = New System.Drawing.Point(251, 455)
        Me.PictureBox200.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox200.Name = "PictureBox200"
        Me.PictureBox200.Size = New System.Drawing.Size(228, 7)
        Me.PictureBox200.TabIndex = 210
        Me.PictureBox200.TabStop = False
        '
        'PictureBox201
        '
        Me.PictureBox201.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox201.Location = New System.Drawing.Point(247, 266)
        Me.PictureBox201.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox201.Name = "PictureBox201"
        Me.PictureBox201.Size = New System.Drawing.Size(99, 7)
        Me.PictureBox201.TabIndex = 219
        Me.PictureBox201.TabStop = False
        '
        'PictureBox202
        '
        Me.PictureBox202.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox202.Location = New System.Drawing.Point(213, 272)
        Me.PictureBox202.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox202.Name = "PictureBox202"
        Me.PictureBox202.Size = New System.Drawing.Size(131, 7)
        Me.PictureBox202.TabIndex = 220
        Me.PictureBox202.TabStop = False
        '
        'PictureBox203
        '
        Me.PictureBox203.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox203.Location = New System.Drawing.Point(140, 306)
        Me.PictureBox203.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox203.Name = "PictureBox203"
        Me.PictureBox203.Size = New System.Drawing.Size(140, 7)
        Me.PictureBox203.TabIndex = 221
        Me.PictureBox203.TabStop = False
        '
        'PictureBox204
        '
        Me.PictureBox204.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox204.Location = New System.Drawing.Point(120, 313)
        Me.PictureBox204.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox204.Name = "PictureBox204"
        Me.PictureBox204.Size = New System.Drawing.Size(145, 7)
        Me.PictureBox204.TabIndex = 222
        Me.PictureBox204.TabStop = False
        '
        'PictureBox205
        '
        Me.PictureBox205.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox205.Location = New System.Drawing.Point(81, 320)
        Me.PictureBox205.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox205.Name = "PictureBox205"
        Me.PictureBox205.Size = New System.Drawing.Size(140, 7)
        Me.PictureBox205.TabIndex = 223
        Me.PictureBox205.TabStop = False
        '
        'PictureBox175
        '
        Me.PictureBox175.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox175.Location = New System.Drawing.Point(192, 353)
        Me.PictureBox175.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox175.Name = "PictureBox175"
        Me.PictureBox175.Size = New System.Drawing.Size(221, 7)
        Me.PictureBox175.TabIndex = 224
        Me.PictureBox175.TabStop = False
        '
        'PictureBox179
        '
        Me.PictureBox179.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox179.Location = New System.Drawing.Point(192, 437)
        Me.PictureBox179.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox179.Name = "PictureBox179"
        Me.PictureBox179.Size = New System.Drawing.Size(221, 7)
        Me.PictureBox179.TabIndex = 225
        Me.PictureBox179.TabStop = False
        '
        'PictureBox184
        '
        Me.PictureBox184.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox184.Location = New System.Drawing.Point(477, 334)
        Me.PictureBox184.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox184.Name = "PictureBox184"
        Me.PictureBox184.Size = New System.Drawing.Size(171, 7)
        Me.PictureBox184.TabIndex = 226
        Me.PictureBox184.TabStop = False
        '
        'PictureBox188
        '
        Me.PictureBox188.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox188.Location = New System.Drawing.Point(497, 340)
        Me.PictureBox188.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox188.Name = "PictureBox188"
        Me.PictureBox188.Size = New System.Drawing.Size(171, 7)
        Me.PictureBox188.TabIndex = 227
        Me.PictureBox188.TabStop = False
        '
        'PictureBox193
        '
        Me.PictureBox193.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox193.Location = New System.Drawing.Point(515, 346)
        Me.PictureBox193.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox193.Name = "PictureBox193"
        Me.PictureBox193.Size = New System.Drawing.Size(171, 7)
        Me.PictureBox193.TabIndex = 228
        Me.PictureBox193.TabStop = False
        '
        'PictureBox197
        '
        Me.PictureBox197.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox197.Location = New System.Drawing.Point(539, 353)
        Me.PictureBox197.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox197.Name = "PictureBox197"
        Me.PictureBox197.Size = New System.Drawing.Size(171, 7)
        Me.PictureBox197.TabIndex = 229
        Me.PictureBox197.TabStop = False
        '
        'PictureBox206
        '
        Me.PictureBox206.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox206.Location = New System.Drawing.Point(557, 359)
        Me.PictureBox206.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox206.Name = "PictureBox206"
        Me.PictureBox206.Size = New System.Drawing.Size(171, 7)
        Me.PictureBox206.TabIndex = 230
        Me.PictureBox206.TabStop = False
        '
        'PictureBox207
        '
        Me.PictureBox207.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox207.Location = New System.Drawing.Point(571, 366)
        Me.PictureBox207.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox207.Name = "PictureBox207"
        Me.PictureBox207.Size = New System.Drawing.Size(171, 7)
        Me.PictureBox207.TabIndex = 231
        Me.PictureBox207.TabStop = False
        '
        'PictureBox208
        '
        Me.PictureBox208.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox208.Location = New System.Drawing.Point(585, 372)
        Me.PictureBox208.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox208.Name = "PictureBox208"
        Me.PictureBox208.Size = New System.Drawing.Size(171, 7)
        Me.PictureBox208.TabIndex = 232
        Me.PictureBox208.TabStop = False
        '
        'PictureBox209
        '
        Me.PictureBox209.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox209.Location = New System.Drawing.Point(539, 437)
        Me.PictureBox209.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox209.Name = "PictureBox209"
        Me.PictureBox209.Size = New System.Drawing.Size(171, 7)
        Me.PictureBox209.TabIndex = 238
        Me.PictureBox209.TabStop = False
        '
        'PictureBox210
        '
        Me.PictureBox210.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox210.Location = New System.Drawing.Point(515, 443)
        Me.PictureBox210.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox210.Name = "PictureBox210"
        Me.PictureBox210.Size = New System.Drawing.Size(171, 7)
        Me.PictureBox210.TabIndex = 237
        Me.PictureBox210.TabStop = False
        '
        'PictureBox211
        '
        Me.PictureBox211.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox211.Location = New System.Drawing.Point(557, 430)
        Me.PictureBox211.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox211.Name = "PictureBox211"
        Me.PictureBox211.Size = New System.Drawing.Size(171, 7)
        Me.PictureBox211.TabIndex = 236
        Me.PictureBox211.TabStop = False
        '
        'PictureBox212
        '
        Me.PictureBox212.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox212.Location = New System.Drawing.Point(497, 450)
        Me.PictureBox212.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox212.Name = "PictureBox212"
        Me.PictureBox212.Size = New System.Drawing.Size(171, 7)
        Me.PictureBox212.TabIndex = 235
        Me.PictureBox212.TabStop = False
        '
        'PictureBox213
        '
        Me.PictureBox213.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox213.Location = New System.Drawing.Point(571, 423)
        Me.PictureBox213.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox213.Name = "PictureBox213"
        Me.PictureBox213.Size = New System.Drawing.Size(171, 7)
        Me.PictureBox213.TabIndex = 234
        Me.PictureBox213.TabStop = False
        '
        'PictureBox214
        '
        Me.PictureBox214.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox214.Location = New System.Drawing.Point(477, 455)
        Me.PictureBox214.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox214.Name = "PictureBox214"
        Me.PictureBox214.Size = New System.Drawing.Size(171, 7)
        Me.PictureBox214.TabIndex = 233
        Me.PictureBox214.TabStop = False
        '
        'PictureBox215
        '
        Me.PictureBox215.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox215.Location = New System.Drawing.Point(585, 417)
        Me.PictureBox215.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox215.Name = "PictureBox215"
        Me.PictureBox215.Size = New System.Drawing.Size(171, 7)
        Me.PictureBox215.TabIndex = 239
        Me.PictureBox215.TabStop = False
        '
        'PictureBox216
        '
        Me.PictureBox216.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox216.Location = New System.Drawing.Point(597, 379)
        Me.PictureBox216.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox216.Name = "PictureBox216"
        Me.PictureBox216.Size = New System.Drawing.Size(171, 7)
        Me.PictureBox216.TabIndex = 240
        Me.PictureBox216.TabStop = False
        '
        'PictureBox217
        '
        Me.PictureBox217.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox217.Location = New System.Drawing.Point(597, 411)
        Me.PictureBox217.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox217.Name = "PictureBox217"
        Me.PictureBox217.Size = New System.Drawing.Size(171, 7)
        Me.PictureBox217.TabIndex = 241
        Me.PictureBox217.TabStop = False
        '
        'PictureBox218
        '
        Me.PictureBox218.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox218.Location = New System.Drawing.Point(605, 385)
        Me.PictureBox218.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox218.Name = "PictureBox218"
        Me.PictureBox218.Size = New System.Drawing.Size(171, 6)
        Me.PictureBox218.TabIndex = 242
        Me.PictureBox218.TabStop = False
        '
        'PictureBox219
        '
        Me.PictureBox219.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox219.Location = New System.Drawing.Point(605, 404)
        Me.PictureBox219.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox219.Name = "PictureBox219"
        Me.PictureBox219.Size = New System.Drawing.Size(171, 7)
        Me.PictureBox219.TabIndex = 243
        Me.PictureBox219.TabStop = False
        '
        'PictureBox174
        '
        Me.PictureBox174.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox174.Location = New System.Drawing.Point(789, 359)
        Me.PictureBox174.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox174.Name = "PictureBox174"
        Me.PictureBox174.Size = New System.Drawing.Size(7, 59)
        Me.PictureBox174.TabIndex = 249
        Me.PictureBox174.TabStop = False
        '
        'PictureBox183
        '
        Me.PictureBox183.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox183.Location = New System.Drawing.Point(693, 404)
        Me.PictureBox183.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox183.Name = "PictureBox183"
        Me.PictureBox183.Size = New System.Drawing.Size(104, 7)
        Me.PictureBox183.TabIndex = 250
        Me.PictureBox183.TabStop = False
        '
        'PictureBox192
        '
        Me.PictureBox192.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox192.Location = New System.Drawing.Point(769, 332)
        Me.PictureBox192.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox192.Name = "PictureBox192"
        Me.PictureBox192.Size = New System.Drawing.Size(7, 59)
        Me.PictureBox192.TabIndex = 251
        Me.PictureBox192.TabStop = False
        '
        'PictureBox220
        '
        Me.PictureBox220.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox220.Location = New System.Drawing.Point(768, 335)
        Me.PictureBox220.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox220.Name = "PictureBox220"
        Me.PictureBox220.Size = New System.Drawing.Size(427, 7)
        Me.PictureBox220.TabIndex = 252
        Me.PictureBox220.TabStop = False
        '
        'PictureBox221
        '
        Me.PictureBox221.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox221.Location = New System.Drawing.Point(789, 354)
        Me.PictureBox221.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox221.Name = "PictureBox221"
        Me.PictureBox221.Size = New System.Drawing.Size(404, 21)
        Me.PictureBox221.TabIndex = 253
        Me.PictureBox221.TabStop = False
        '
        'PictureBox232
        '
        Me.PictureBox232.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox232.Location = New System.Drawing.Point(1260, 430)
        Me.PictureBox232.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox232.Name = "PictureBox232"
        Me.PictureBox232.Size = New System.Drawing.Size(35, 7)
        Me.PictureBox232.TabIndex = 271
        Me.PictureBox232.TabStop = False
        '
        'PictureBox236
        '
        Me.PictureBox236.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox236.Location = New System.Drawing.Point(1320, 327)
        Me.PictureBox236.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox236.Name = "PictureBox236"
        Me.PictureBox236.Size = New System.Drawing.Size(35, 7)
        Me.PictureBox236.TabIndex = 267
        Me.PictureBox236.TabStop = False
        '
        'PictureBox237
        '
        Me.PictureBox237.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox237.Location = New System.Drawing.Point(1297, 320)
        Me.PictureBox237.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox237.Name = "PictureBox237"
        Me.PictureBox237.Size = New System.Drawing.Size(35, 7)
        Me.PictureBox237.TabIndex = 266
        Me.PictureBox237.TabStop = False
        '
        'PictureBox238
        '
        Me.PictureBox238.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox238.Location = New System.Drawing.Point(1279, 314)
        Me.PictureBox238.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox238.Name = "PictureBox238"
        Me.PictureBox238.Size = New System.Drawing.Size(35, 7)
        Me.PictureBox238.TabIndex = 265
        Me.PictureBox238.TabStop = False
        '
        'PictureBox239
        '
        Me.PictureBox239.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox239.Location = New System.Drawing.Point(1259, 306)
        Me.PictureBox239.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox239.Name = "PictureBox239"
        Me.PictureBox239.Size = New System.Drawing.Size(35, 7)
        Me.PictureBox239.TabIndex = 264
        Me.PictureBox239.TabStop = False
        '
        'PictureBox240
        '
        Me.PictureBox240.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox240.Location = New System.Drawing.Point(973, 411)
        Me.PictureBox240.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox240.Name = "PictureBox240"
        Me.PictureBox240.Size = New System.Drawing.Size(220, 7)
        Me.PictureBox240.TabIndex = 263
        Me.PictureBox240.TabStop = False
        '
        'PictureBox241
        '
        Me.PictureBox241.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox241.Location = New System.Drawing.Point(973, 317)
        Me.PictureBox241.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox241.Name = "PictureBox241"
    End Sub
End Class
