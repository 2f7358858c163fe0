Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As Label
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label4 As Label
    Friend WithEvents ComboBox4 As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents ComboBox3 As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents ComboBox8 As ComboBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents ComboBox7 As ComboBox
    Friend WithEvents Label14 As Label
    Friend WithEvents CheckBox7 As CheckBox
    Friend WithEvents Label13 As Label
    Friend WithEvents CheckBox6 As CheckBox
    Friend WithEvents Label12 As Label
    Friend WithEvents CheckBox5 As CheckBox
    Friend WithEvents Label11 As Label
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents Label9 As Label
    Friend WithEvents ComboBox6 As ComboBox
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents Label6 As Label
    Friend WithEvents ST As PictureBox
    Friend WithEvents Button1 As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Button2 As Button
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Label21 As Label
    Friend WithEvents ComboBox13 As ComboBox
    Friend WithEvents Label19 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents ComboBox11 As ComboBox
    Friend WithEvents Button8 As Button
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents Button6 As Button
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents Button3 As Button
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Label20 As Label
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents Label7 As Label
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents CheckBox19 As CheckBox
    Friend WithEvents Label51 As Label
    Friend WithEvents ComboBox20 As ComboBox
    Friend WithEvents GroupBox11 As GroupBox
    Friend WithEvents Button12 As Button
    Friend WithEvents TextBox14 As TextBox
    Friend WithEvents Button13 As Button
    Friend WithEvents TextBox15 As TextBox
    Friend WithEvents Button14 As Button
    Friend WithEvents TextBox16 As TextBox
    Friend WithEvents Label53 As Label
    Friend WithEvents ComboBox21 As ComboBox
    Friend WithEvents Label55 As Label
    Friend WithEvents ComboBox22 As ComboBox
    Friend WithEvents Label56 As Label
    Friend WithEvents Label57 As Label
    Friend WithEvents ComboBox23 As ComboBox
    Friend WithEvents Button15 As Button
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents PictureBox10 As PictureBox
    Friend WithEvents PictureBox12 As PictureBox
    Friend WithEvents PictureBox11 As PictureBox
    Friend WithEvents PictureBox13 As PictureBox
    Friend WithEvents PictureBox14 As PictureBox
    Friend WithEvents PictureBox15 As PictureBox
    Friend WithEvents PictureBox16 As PictureBox
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents ComboBox5 As ComboBox
    Friend WithEvents ToolTip1 As ToolTip

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ST = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ComboBox13 = New System.Windows.Forms.ComboBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ComboBox11 = New System.Windows.Forms.ComboBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.ComboBox17 = New System.Windows.Forms.ComboBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.ComboBox18 = New System.Windows.Forms.ComboBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.ComboBox19 = New System.Windows.Forms.ComboBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.ComboBox20 = New System.Windows.Forms.ComboBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Name = "TabControl1"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.ST)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.PictureBox2)
        Me.TabPage1.Controls.Add(Me.PictureBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.PictureBox10)
        Me.TabPage1.Controls.Add(Me.PictureBox11)
        Me.TabPage1.Controls.Add(Me.PictureBox12)
        Me.TabPage1.Controls.Add(Me.PictureBox13)
        Me.TabPage1.Controls.Add(Me.PictureBox14)
        Me.TabPage1.Controls.Add(Me.PictureBox15)
        Me.TabPage1.Controls.Add(Me.PictureBox16)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Text = "Навесной шкаф"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label51)
        Me.TabPage2.Controls.Add(Me.ComboBox17)
        Me.TabPage2.Controls.Add(Me.PictureBox8)
        Me.TabPage2.Controls.Add(Me.PictureBox9)
        Me.TabPage2.Controls.Add(Me.Label53)
        Me.TabPage2.Controls.Add(Me.ComboBox18)
        Me.TabPage2.Controls.Add(Me.Label55)
        Me.TabPage2.Controls.Add(Me.ComboBox19)
        Me.TabPage2.Controls.Add(Me.Label56)
        Me.TabPage2.Controls.Add(Me.ComboBox20)
        Me.TabPage2.Controls.Add(Me.Label57)
        Me.TabPage2.Controls.Add(Me.TextBox13)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Text = "Корпус с крышкой"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.ComboBox7)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.ComboBox8)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.ComboBox4)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.ComboBox3)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(400, 200)
        Me.GroupBox1.Text = "Шкаф"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(10, 28)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 20)
        Me.Label5.Text = "Тип шкафа"
        '
        'ComboBox7
        '
        Me.ComboBox7.Items.AddRange(New Object() {"Стандартный", "С панелью для модульного оборудования", "С внутренней дверью", "С поворотной рамой для 19'' оборудования", "Нержавеющая сталь AISI 304", "Нержавеющая сталь AISI 316"})
        Me.ComboBox7.Location = New System.Drawing.Point(125, 25)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(265, 21)
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(10, 56)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(110, 20)
        Me.Label10.Text = "Дверь"
        '
        'ComboBox8
        '
        Me.ComboBox8.Items.AddRange(New Object() {"Одностворчатая"})
        Me.ComboBox8.Location = New System.Drawing.Point(125, 53)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(265, 21)
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(10, 84)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 20)
        Me.Label4.Text = "Глубина, мм"
        '
        'ComboBox4
        '
        Me.ComboBox4.Enabled = False
        Me.ComboBox4.Location = New System.Drawing.Point(125, 81)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(265, 21)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 112)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 20)
        Me.Label1.Text = "Высота, мм"
        '
        'ComboBox1
        '
        Me.ComboBox1.Enabled = False
        Me.ComboBox1.Items.AddRange(New Object() {"200", "300", "400", "500", "600", "700", "800", "1000", "1200", "1400"})
        Me.ComboBox1.Location = New System.Drawing.Point(125, 109)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(265, 21)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 140)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 20)
        Me.Label2.Text = "Ширина, мм"
        '
        'ComboBox2
        '
        Me.ComboBox2.Enabled = False
        Me.ComboBox2.Location = New System.Drawing.Point(125, 137)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(265, 21)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(10, 168)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 20)
        Me.Label3.Text = "Модулей, шт"
        '
        'ComboBox3
        '
        Me.ComboBox3.Location = New System.Drawing.Point(125, 165)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(265, 21)
        '
        'ST
        '
        Me.ST.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ST.Visible = False
        Me.ST.Location = New System.Drawing.Point(420, 15)
        Me.ST.Name = "ST"
        Me.ST.Size = New System.Drawing.Size(200, 195)
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Visible = False
        Me.PictureBox1.Location = New System.Drawing.Point(420, 15)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(200, 195)
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Visible = False
        Me.PictureBox2.Location = New System.Drawing.Point(420, 15)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(200, 195)
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Visible = False
        Me.PictureBox3.Location = New System.Drawing.Point(420, 15)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(200, 195)
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox2)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.CheckBox3)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.CheckBox5)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.CheckBox7)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.CheckBox6)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.CheckBox1)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.ComboBox5)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 220)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(400, 225)
        Me.GroupBox2.Text = "Комплектация"
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(10, 25)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(20, 20)
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(35, 28)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(200, 20)
        Me.Label18.Text = "Кабельный фланец"
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(10, 51)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(20, 20)
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(35, 54)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(200, 20)
        Me.Label9.Text = "Защитный козырек"
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(10, 77)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(20, 20)
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(35, 80)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(200, 20)
        Me.Label11.Text = "Дверные рейки"
        '
        'CheckBox7
        '
        Me.CheckBox7.Location = New System.Drawing.Point(10, 103)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(20, 20)
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(35, 106)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(200, 20)
        Me.Label13.Text = "R5A31"
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(10, 129)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(20, 20)
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(35, 132)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(200, 20)
        Me.Label12.Text = "R5FLS01"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(10, 155)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(20, 20)
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(35, 158)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(200, 20)
        Me.Label7.Text = "R5LEST160"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(10, 188)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(110, 20)
        Me.Label6.Text = "Крепление"
        '
        'ComboBox5
        '
        Me.ComboBox5.Items.AddRange(New Object() {"настенные, до 60 кг", "настенные, до 100 кг", "к столбам"})
        Me.ComboBox5.Location = New System.Drawing.Point(125, 185)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(265, 21)
        '
        'PictureBox10
        '
        Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox10.Visible = False
        Me.PictureBox10.Location = New System.Drawing.Point(420, 225)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(200, 195)
        '
        'PictureBox11
        '
        Me.PictureBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox11.Visible = False
        Me.PictureBox11.Location = New System.Drawing.Point(420, 225)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(200, 195)
        '
        'PictureBox12
        '
        Me.PictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox12.Visible = False
        Me.PictureBox12.Location = New System.Drawing.Point(420, 225)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(200, 195)
        '
        'PictureBox13
        '
        Me.PictureBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox13.Visible = False
        Me.PictureBox13.Location = New System.Drawing.Point(420, 225)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(200, 195)
        '
        'PictureBox14
        '
        Me.PictureBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox14.Visible = False
        Me.PictureBox14.Location = New System.Drawing.Point(420, 225)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(200, 195)
        '
        'PictureBox15
        '
        Me.PictureBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox15.Visible = False
        Me.PictureBox15.Location = New System.Drawing.Point(420, 225)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(200, 195)
        '
        'PictureBox16
        '
        Me.PictureBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox16.Visible = False
        Me.PictureBox16.Location = New System.Drawing.Point(420, 225)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(200, 195)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(10, 455)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(400, 30)
        Me.Button1.Text = "Сформировать спецификацию"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(Me.ComboBox13)
        Me.GroupBox4.Controls.Add(Me.TextBox2)
        Me.GroupBox4.Controls.Add(Me.Button3)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.ComboBox11)
        Me.GroupBox4.Controls.Add(Me.TextBox3)
        Me.GroupBox4.Controls.Add(Me.Button6)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.ComboBox6)
        Me.GroupBox4.Controls.Add(Me.TextBox4)
        Me.GroupBox4.Controls.Add(Me.Button8)
        Me.GroupBox4.Location = New System.Drawing.Point(10, 495)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(620, 120)
        Me.GroupBox4.Text = "Кабельные вводы"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(455, 15)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(80, 18)
        Me.Label20.Text = "Кол-во, шт"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(10, 38)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(150, 20)
        Me.Label21.Text = "Кабельные вводы M"
        '
        'ComboBox13
        '
        Me.ComboBox13.Items.AddRange(New Object() {"d = 3–7 мм (M12)", "d = 4–8 мм (M16)", "d = 6–10 мм (M18)", "d = 8–12 мм (M20)", "d = 10–14 мм (M24)", "d = 13–18 мм (M27)", "d = 15–22 мм (M32)", "d = 18–25 мм (M36)", "d = 22–28 мм (M40)", "d = 25–32 мм (M48)", "d = 32–38 мм (M54)", "d = 37–44 мм (M60)", "d = 42–52 мм (M72)", "d = 55–60 мм (M80)", "d = 65–70 мм (M85)", "d = 75–80 мм (M100)"})
        Me.ComboBox13.Location = New System.Drawing.Point(165, 35)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(280, 21)
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(455, 35)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(70, 20)
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(535, 34)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.Text = "Добавить"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(10, 65)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(150, 20)
        Me.Label19.Text = "Кабельные вводы PG"
        '
        'ComboBox11
        '
        Me.ComboBox11.Items.AddRange(New Object() {"d = 3–6,5 мм (PG 7)", "d = 4–8 мм (PG 9)", "d = 5–10 мм (PG 11)", "d = 6–12 мм (PG 13,5)", "d = 9–14 мм (PG 16)", "d = 13–18 мм (PG 21)", "d = 15–25 мм (PG 29)", "d = 20–31 мм (PG 36)", "d = 28–38 мм (PG 42)", "d = 34–43 мм (PG 48)"})
        Me.ComboBox11.Location = New System.Drawing.Point(165, 62)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(280, 21)
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(455, 62)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(70, 20)
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(535, 61)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.Text = "Добавить"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(10, 92)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(150, 20)
        Me.Label16.Text = "Мембранные вводы"
        '
        'ComboBox6
        '
        Me.ComboBox6.Items.AddRange(New Object() {"6 вводов IP65", "10 вводов IP 55 V0 ", "16 вводов IP54", "25 вводов IP55-IP65", "35 вводов IP65", "36 вводов IP65", "50 вводов IP65"})
        Me.ComboBox6.Location = New System.Drawing.Point(165, 89)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(280, 21)
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(455, 89)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(70, 20)
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(535, 88)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.Text = "Добавить"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBox1)
        Me.GroupBox3.Controls.Add(Me.Button2)
        Me.GroupBox3.Visible = False
        Me.GroupBox3.Location = New System.Drawing.Point(640, 10)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(330, 605)
        Me.GroupBox3.Text = "Спецификация"
        '
        'TextBox1
        '
        Me.TextBox1.Multiline = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Location = New System.Drawing.Point(10, 20)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(310, 535)
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(10, 565)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(310, 30)
        Me.Button2.Text = "Очистить"
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(10, 18)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(130, 20)
        Me.Label51.Text = "Крышка"
        '
        'ComboBox17
        '
        Me.ComboBox17.Items.AddRange(New Object() {"с непрозрачной крышкой", "с прозрачной крышкой"})
        Me.ComboBox17.Location = New System.Drawing.Point(145, 15)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(200, 21)
        '
        'PictureBox8
        '
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox8.Visible = False
        Me.PictureBox8.Location = New System.Drawing.Point(420, 15)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(200, 195)
        '
        'PictureBox9
        '
        Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox9.Visible = False
        Me.PictureBox9.Location = New System.Drawing.Point(420, 15)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(200, 195)
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(10, 48)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(130, 20)
        Me.Label53.Text = "Длина, мм"
        '
        'ComboBox18
        '
        Me.ComboBox18.Items.AddRange(New Object() {"300", "400", "600"})
        Me.ComboBox18.Location = New System.Drawing.Point(145, 45)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(200, 21)
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(10, 78)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(130, 20)
        Me.Label55.Text = "Ширина, мм"
        '
        'ComboBox19
        '
        Me.ComboBox19.Enabled = False
        Me.ComboBox19.Location = New System.Drawing.Point(145, 75)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(200, 21)
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(10, 108)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(130, 20)
        Me.Label56.Text = "Высота крышки, мм"
        '
        'ComboBox20
        '
        Me.ComboBox20.Location = New System.Drawing.Point(145, 105)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(200, 21)
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(10, 138)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(130, 20)
        Me.Label57.Text = "Высота, мм"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(145, 135)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(200, 20)
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(1000, 680)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Form1"
        Me.Text = "Конфигуратор навесного шкафа"
    End Sub
End Class
