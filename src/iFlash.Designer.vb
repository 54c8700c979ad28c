<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class iFlash
    Inherits System.Windows.Forms.Form

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.ListBox12 = New System.Windows.Forms.ListBox()
        Me.ListBox11 = New System.Windows.Forms.ListBox()
        Me.ListBox10 = New System.Windows.Forms.ListBox()
        Me.ListBox9 = New System.Windows.Forms.ListBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ListBox5 = New System.Windows.Forms.ListBox()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.ListBox6 = New System.Windows.Forms.ListBox()
        Me.ListBox8 = New System.Windows.Forms.ListBox()
        Me.ListBox7 = New System.Windows.Forms.ListBox()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label8.Location = New System.Drawing.Point(270, 21)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(160, 21)
        Me.Label8.TabIndex = 97
        Me.Label8.Text = "Результаты поиска"
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.White
        Me.TextBox6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(248, 170)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(378, 26)
        Me.TextBox6.TabIndex = 73
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.White
        Me.TextBox5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(248, 125)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(378, 26)
        Me.TextBox5.TabIndex = 72
        '
        'ListBox2
        '
        Me.ListBox2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 19
        Me.ListBox2.Location = New System.Drawing.Point(256, 19)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(390, 156)
        Me.ListBox2.TabIndex = 92
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.White
        Me.TextBox7.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(248, 217)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(378, 26)
        Me.TextBox7.TabIndex = 74
        '
        'ListBox12
        '
        Me.ListBox12.FormattingEnabled = True
        Me.ListBox12.Location = New System.Drawing.Point(193, 149)
        Me.ListBox12.Name = "ListBox12"
        Me.ListBox12.Size = New System.Drawing.Size(38, 30)
        Me.ListBox12.TabIndex = 96
        Me.ListBox12.Visible = False
        '
        'ListBox11
        '
        Me.ListBox11.FormattingEnabled = True
        Me.ListBox11.Location = New System.Drawing.Point(75, 149)
        Me.ListBox11.Name = "ListBox11"
        Me.ListBox11.Size = New System.Drawing.Size(56, 30)
        Me.ListBox11.TabIndex = 95
        Me.ListBox11.Visible = False
        '
        'ListBox10
        '
        Me.ListBox10.FormattingEnabled = True
        Me.ListBox10.Location = New System.Drawing.Point(404, 92)
        Me.ListBox10.Name = "ListBox10"
        Me.ListBox10.Size = New System.Drawing.Size(56, 17)
        Me.ListBox10.TabIndex = 94
        Me.ListBox10.Visible = False
        '
        'ListBox9
        '
        Me.ListBox9.FormattingEnabled = True
        Me.ListBox9.Location = New System.Drawing.Point(687, 8)
        Me.ListBox9.Name = "ListBox9"
        Me.ListBox9.Size = New System.Drawing.Size(56, 30)
        Me.ListBox9.TabIndex = 93
        Me.ListBox9.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox7)
        Me.GroupBox1.Controls.Add(Me.TextBox6)
        Me.GroupBox1.Controls.Add(Me.TextBox5)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 185)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(638, 260)
        Me.GroupBox1.TabIndex = 91
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Подробно"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.White
        Me.TextBox4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(248, 82)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(378, 26)
        Me.TextBox4.TabIndex = 71
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.White
        Me.TextBox3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(248, 43)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(378, 26)
        Me.TextBox3.TabIndex = 70
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.Location = New System.Drawing.Point(13, 219)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(228, 19)
        Me.Label6.TabIndex = 69
        Me.Label6.Text = "Утилита для восстановления:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label5.Location = New System.Drawing.Point(13, 172)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(114, 19)
        Me.Label5.TabIndex = 68
        Me.Label5.Text = "Memory CHIP:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label4.Location = New System.Drawing.Point(13, 127)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 19)
        Me.Label4.TabIndex = 67
        Me.Label4.Text = "Контроллер:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label3.Location = New System.Drawing.Point(13, 84)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 19)
        Me.Label3.TabIndex = 66
        Me.Label3.Text = "Объём:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 19)
        Me.Label1.TabIndex = 65
        Me.Label1.Text = "Модель:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(8, 9)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(241, 127)
        Me.GroupBox2.TabIndex = 90
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Данные для поиска"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.Location = New System.Drawing.Point(50, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 22)
        Me.Label2.TabIndex = 65
        Me.Label2.Text = "VID"
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(103, 81)
        Me.TextBox2.MaxLength = 4
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(88, 26)
        Me.TextBox2.TabIndex = 67
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label7.Location = New System.Drawing.Point(50, 83)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 22)
        Me.Label7.TabIndex = 64
        Me.Label7.Text = "PID"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(103, 43)
        Me.TextBox1.MaxLength = 4
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(88, 26)
        Me.TextBox1.TabIndex = 66
        '
        'ListBox5
        '
        Me.ListBox5.FormattingEnabled = True
        Me.ListBox5.Items.AddRange(New Object() { _
            "0151", "6387", "6545", "1f00", "6387", "6387", "8012", "6387", "1f23", "24D2", "-", "-", "-", "-", "7777", "7777", "7777", "7777", "7777", "0000", _
            "7777", "7777", "4144", "0163", "6025", "6025", "6025", "6025", "6026", "6025", "6025", "6025", "6025", "1976", "6025", "6025", "6025", "1234", "BC06", "BC06", _
            "bc06", "bc08", "BC06", "AC02", "ac02", "ac02", "AC02", "AC02", "AC02", "ac02", "ac02", "ac02", "5668", "5668", "1307", "1307", "1307", "1307", "1307", "0071", _
            "0071", "0151", "0151", "0151", "0151", "0151", "0151", "0151", "0151", "0151", "0151", "0151", "0151", "0151", "0151", "0151", "0151", "151", "0151", "0151", _
            "0151", "0151", "0151", "0151", "0151", "0150", "0151", "0844", "082b", "0C25", "0c15", "6366", "0243", "1234", "6387", "1234", "8377", "6387", "6387", "1234", _
            "9380", "6387", "9380", "9380", "6387", "1234", "6387", "9380", "1234", "6387", "6387", "6387", "6387", "1234", "6387", "6362", "1234", "9380", "6387", "6387", _
            "6387", "1234", "9380", "6387", "6387", "9380", "6387", "9382", "1234", "6387", "-", "6387", "9380", "6387", "6387", "6387", "6387", "6387", "6387", "6387", _
            "1234", "1234", "1234", "6362", "1234", "9380", "1234", "1234", "6387", "6387", "1234", "6387", "1234", "6387", "1234", "6387", "6387", "1234", "1234", "1234", _
            "6387", "1234", "9380", "6387", "6387", "6387", "6387", "1234", "1234", "9380", "1234", "6387", "9380", "6387", "6387", "6387", "1234", "1234", "6362", "6362", _
            "6387", "6387", "1234", "1234", "6387", "9380", "6387", "6387", "6387", "1234", "1234", "1234", "6387", "1234", "1234", "1234", "6387", "6387", "6387", "6387", _
            "6387", "9380", "9380", "6387", "1234", "6387", "6387", "6387", "6387", "6387", "6387", "9380", "1234", "6387", "6387", "6387", "6387", "1234", "6387", "9380", _
            "1234", "1234", "1234", "1234", "1234", "1234", "6387", "1234", "1234", "6387", "1234", "1234", "1234", "1234", "6387", "6387", "1234", "6387", "1234", "6387", _
            "9380", "6387", "1324", "9380", "1234", "6387", "6387", "6387", "6387", "1234", "6387", "6387", "6331", "6387", "6387", "6387", "6387", "1234", "6387", "6387", _
            "1234", "6387", "6387", "6387", "6387", "6387", "6387", "1234", "9380", "6387", "6387", "6387", "6387", "6366", "1234", "6387", "6387", "1234", "9380", "1234", _
            "6387", "6387", "9381", "9381", "6387", "1234", "1234", "1234", "1234", "1234", "6383", "1234", "6387", "6387", "6387", "6386", "1234", "1234", "9380", "6387", _
            "1234", "6387", "1234", "1234", "6387", "9380", "6387", "9380", "6387", "1234", "6387", "6387", "6387", "1234", "6387", "6387", "1234", "6387", "1234", "6387", _
            "6387", "9380", "1234", "1234", "6387", "6362", "6387", "9380", "1234", "6387", "6362", "6387", "9380", "9380", "1234", "6387", "1234", "6387", "1234", "6387", _
            "6377", "6387", "6387", "1234", "6387", "6387", "1300", "1261", "a702", "a712", "070E", "0714", "0710", "0702", "0715", "0711", "B5D2", "8000", "82E0", "8204", _
            "2517", "2528", "2517", "2528", "2517", "2528", "2528", "2517", "2517", "2528", "2528", "2517", "2517", "2517", "2528", "0158", "3203", "5150", "540e", "5408", _
            "5406", "a7c1", "5406", "5151", "1234", "1234", "6387", "2038", "204a", "0015", "1000", "1000", "1000", "1000", "3000", "1000", "1000", "1000", "3000", "1000", _
            "1000", "1000", "1000", "1000", "3000", "1000", "1000", "1000", "1000", "1000", "3000", "0x1000", "1000", "3000", "1000", "3000", "1000", "1000", "1000", "1000", _
            "1000", "1000", "3000", "3000", "1000", "1000", "3000", "3000", "1000", "3000", "3000", "3000", "1000", "3000", "1000", "1000", "1000", "1000", "1000", "1000", _
            "6545", "6545", "653c", "6545", "6545", "6545", "", "6533", "6545", "6540", "6533", "6540", "6545", "6545", "6545", "6545", "1607", "1601", "1603", "1602", _
            "1603", "1606", "1601", "1607", "1603", "1603", "1603", "1602", "1605", "160E", "1602", "1607", "1621", "1607", "1602", "1601", "1613", "1607", "1603", "160b", _
            "1603", "1605", "1601", "1613", "1603", "1607", "1604", "1607", "160f", "1603", "1614", "1603", "1603", "1603", "1613", "1603", "1604", "1607", "1607", "1613", _
            "1600", "1607", "1613", "1613", "1605", "1613", "8001", "3260", "0603", "0163", "0163", "0163", "0158", "0116", "0005", "0005", "0005", "0005", "0005", "0005", _
            "0005", "00005", "0005", "0005", "0005", "6225", "1900", "1900", "430", "1430", "1430", "1438", "1438", "e203", "14A8", "1438", "1438", "1438", "1430", "1438", _
            "1438", "1438", "1430", "14a8", "1438", "1430", "1430", "d202", "1430", "14A8", "14a8", "0002", "2168", "2168", "2168", "2168", "2168", "2168", "2168", "6828", _
            "2168", "2168", "e038", "0x9380", "B113", "B113", "B113", "B113", "B113", "B113", "b113", "B160", "B113", "B113", "b113", "B113", "b113", "b113", "b113", "b113", _
            "b113", "B113", "8012", "8012", "8012", "0012", "8012", "8012", "8012", "8012", "8012", "8012", "8006", "8012", "8012", "8012", "8012", "8012", "8012", "8012", _
            "8006", "8006", "8006", "8006", "8012", "8012", "8012", "8012", "8012", "8006", "8012", "8012", "8012", "8012", "8012", "8012", "8012", "8012", "8012", "8012", _
            "8012", "8006", "1100", "1100", "3038", "3323", "3234", "3234", "3234", "3234", "3234", "3234", "3234", "3234", "3234", "3234", "3234", "3234", "3234", "3234", _
            "3234", "3234", "3234", "3234", "3234", "1001", "1017", "1015", "102f", "102f", "1040", "1040", "102D", "1016", "102E", "1040", "1001", "102e", "1039", "5037", _
            "102e", "2136", "1a21", "1a21", "0163", "2136", "1E23", "0163", "0163", "0163", "0165", "0163", "0163", "0163", "0163", "0163", "0163", "0163", "0163", "0165", _
            "0163", "0163", "0163", "0163", "0163", "0163", "0165", "0163", "0163", "0163", "0163", "0165", "0163", "0163", "0163", "0163", "0163", "0163", "0163", "0163", _
            "0163", "0163", "0163", "0163", "0163", "0163", "0163", "0165", "0163", "0165", "0163", "0163", "0163", "0163", "0310", "0163", "0163", "0163", "0163", "0163", _
            "0165", "0163", "0163", "0163", "0163", "0163", "0163", "0163", "0165", "0163", "0163", "0163", "0163", "0163", "00165", "0163", "0163", "0165", "163", "0165", _
            "0163", "0163", "0165", "0163", "163", "0163", "0163", "0163", "0163", "0165", "0163", "0163", "0163", "0163", "0163", "0163", "163", "0163", "0163", "0163", _
            "0165", "163", "0163", "0163", "0165", "0163", "0165", "0163", "0163", "0163", "163", "0163", "0163", "0163", "0163", "0163", "0163", "165", "165", "0163", _
            "0163", "0163", "0163", "0163", "0165", "0163", "0163", "0163", "0165", "0163", "0165", "0165", "0163", "0163", "165", "0163", "0163", "0165", "0165", "0163", _
            "0165", "0163", "0163", "0163", "0163", "0190", "0163", "0163", "0163", "0163", "0163", "0163", "0163", "0163", "0165", "0165", "0163", "0163", "0163", "0163", _
            "0163", "0163", "0163", "0165", "0163", "0163", "0163", "163", "0163", "1d23", "1d23", "1A00", "1d00", "1D00", "1d00", "1E00", "1d23", "1F00", "1a00", "1D23", _
            "AD00", "1c00", "2240", "1f23", "1A00", "1a00", "1E23", "1D00", "1D00", "1A00", "1D00", "1a00", "1a20", "1a00", "3100", "1D00", "1A24", "1D00", "1D00", "1E00", _
            "1E00", "1d00", "1e23", "1A00", "1d00", "1f23", "1d00", "1d00", "1D00", "1E00", "1a00", "1A00", "1D00", "1e00", "3100", "1d00", "1f23", "1F23", "1d00", "8628", _
            "1603", "8628", "8628", "8628", "8628", "8628", "8628", "8628", "8628", "8628", "2339", "6281", "6211", "0163", "0163", "6281", "6211", "6211", "0165", "0000", _
            "0000", "0000", "0000", "0000", "0000", "3825", "3825", "3818", "67D1", "0201", "0201", "0201", "0ab1", "0AB1", "0b31", "0b29", "0ab1", "0B31", "2008", "2008", _
            "2008", "2008", "2008", "2008", "2018", "2018", "2018", "1018", "0054", "0050", "0055", "0054", "0042", "0054", "0054", "0054", "0054", "0059", "0059", "0054", _
            "0054", "0054", "0054", "0059", "0050", "0054", "0054", "0054", "0059", "0059", "0054", "0055", "0054", "0054", "0054", "0059", "BA63", "BA63", "BA63", "ba63", _
            "BA63", "BA65", "1026", "1234", "24D2", "27C8", "2937", "2834", "2658", "24C2", "24D2", "24D2", "3A37", "24C2", "1516", "?", "?", "1", "ef0b", "EF0B", _
            "EF0B", "EF0B", "1300", "1300", "USB", "Pid_1a00", "хз"})
        Me.ListBox5.Location = New System.Drawing.Point(137, 149)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.Size = New System.Drawing.Size(50, 30)
        Me.ListBox5.TabIndex = 85
        Me.ListBox5.Visible = False
        '
        'ListBox4
        '
        Me.ListBox4.FormattingEnabled = True
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()

    End Sub
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents ListBox12 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox11 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox10 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox9 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox6 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox8 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox7 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class
