Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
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

End Class
