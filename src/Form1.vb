' Drives a cascading enclosure picker. The type list (ComboBox7) resets the later choices, shows
' one picture and sets the count caption. The door list (ComboBox8) fills the depths (ComboBox4),
' and depth together with height (ComboBox1) fills the widths (ComboBox2). The count list
' (ComboBox3) is a shortcut: it writes a fixed depth, height and width through SetSizes and locks
' those three lists. Every choice is read back as control text, so the tables match exact strings,
' and any text outside them adds nothing.
Partial Public Class Form1
    ''' <summary>
    ''' Holds the type text copied from ComboBox7 at the start of its handler; only that handler
    ''' reads it, and it overwrites the value first each time.
    ''' </summary>
    Dim a As String

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    ''' <summary>
    ''' The four enclosure branches repeat the same reset and differ only in which picture is shown
    ''' and which count-filling call runs.
    ''' </summary>
    Private Sub ComboBox7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox7.SelectedIndexChanged
        a = ComboBox7.Text
        ' Every entry of this list, the steel ones included, empties the depth list, and only the
        ' door handler refills it.
        ComboBox4.Items.Clear()
        ' The caption follows the type: the rotating-frame type counts units and the other three
        ' count modules, while the steel entries leave the caption as it was.
        If a = "С поворотной рамой для 19'' оборудования" Then Label3.Text = "Юнитов"
        If a = "Стандартный" Or a = "С панелью для модульного оборудования" Or a = "С внутренней дверью" Then Label3.Text = "Модулей, шт"
        If a = "Стандартный" Then
            ' Exactly one picture is shown for each type: ST for standard, PictureBox1 for the
            ' modular panel, PictureBox2 for the inner door and PictureBox3 for the rotating
            ' frame.
            ST.Visible = True
            PictureBox1.Visible = False
            PictureBox2.Visible = False
            PictureBox3.Visible = False
            ' The count items, and at 29 the count text, are emptied before AddModuleCounts runs,
            ' so a count picked for the previous type is not left on screen.
            ComboBox3.Items.Clear()
            ' Clears the door, depth, height and width text so that no earlier choice stays shown
            ' beside the new type, and unselects the door, height and width so that the same item
            ' can be picked again. The width list itself is only rebuilt in the height handler.
            ComboBox8.SelectedIndex = -1
            ComboBox8.Text = ""
            ComboBox3.Text = ""
            ComboBox4.Text = ""
            ' When a height was selected, unselecting it raises ComboBox1_SelectedIndexChanged,
            ' which empties the width items and text before the width is cleared here as well.
            ComboBox1.SelectedIndex = -1
            ComboBox1.Text = ""
            ComboBox2.SelectedIndex = -1
            ComboBox2.Text = ""
            ' SetSizes may have locked these three lists after an earlier count, so re-enabling
            ' them here means a change to any of the four types frees depth, height and width
            ' again.
            ComboBox1.Enabled = True
            ComboBox2.Enabled = True
            ComboBox4.Enabled = True
            AddModuleCounts()
        End If
        If a = "С панелью для модульного оборудования" Then
            ST.Visible = False
            PictureBox1.Visible = True
            PictureBox2.Visible = False
            PictureBox3.Visible = False
            ComboBox3.Items.Clear()
            ComboBox8.SelectedIndex = -1
            ComboBox8.Text = ""
            ComboBox3.Text = ""
            ComboBox4.Text = ""
            ComboBox1.SelectedIndex = -1
            ComboBox1.Text = ""
            ComboBox2.SelectedIndex = -1
            ComboBox2.Text = ""
            ComboBox1.Enabled = True
            ComboBox2.Enabled = True
            ComboBox4.Enabled = True
            AddModuleCounts()
        End If
        If a = "С внутренней дверью" Then
            ST.Visible = False
            PictureBox1.Visible = False
            PictureBox2.Visible = True
            PictureBox3.Visible = False
            ComboBox3.Items.Clear()
            ComboBox8.SelectedIndex = -1
            ComboBox8.Text = ""
            ComboBox3.Text = ""
            ComboBox4.Text = ""
            ComboBox1.SelectedIndex = -1
            ComboBox1.Text = ""
            ComboBox2.SelectedIndex = -1
            ComboBox2.Text = ""
            ComboBox1.Enabled = True
            ComboBox2.Enabled = True
            ComboBox4.Enabled = True
            AddModuleCounts()
        End If
        If a = "С поворотной рамой для 19'' оборудования" Then
            ST.Visible = False
            PictureBox1.Visible = False
            PictureBox2.Visible = False
            PictureBox3.Visible = True
            ComboBox3.Items.Clear()
            ComboBox8.SelectedIndex = -1
            ComboBox8.Text = ""
            ComboBox3.Text = ""
            ComboBox4.Text = ""
            ComboBox1.SelectedIndex = -1
            ComboBox1.Text = ""
            ComboBox2.SelectedIndex = -1
            ComboBox2.Text = ""
            ComboBox1.Enabled = True
            ComboBox2.Enabled = True
            ComboBox4.Enabled = True
            ' The rotating-frame type calls AddUnitCounts while the other three types call
            ' AddModuleCounts.
            AddUnitCounts()
        End If

        ' Both steel entries hide every picture. They do not clear the other choices, re-enable
        ' the lists or call AddModuleCounts or AddUnitCounts.
        If a = "Нержавеющая сталь AISI 304" Then
            ST.Visible = False
            PictureBox1.Visible = False
            PictureBox2.Visible = False
            PictureBox3.Visible = False
        End If
        If a = "Нержавеющая сталь AISI 316" Then
            ST.Visible = False
            PictureBox1.Visible = False
            PictureBox2.Visible = False
            PictureBox3.Visible = False
        End If
    End Sub

    Private Sub TableLayoutPanel1_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    ''' <summary>
    ''' Builds the width list from all four earlier choices: type, door, depth and height. For
    ''' example, standard, single-leaf, depth 200 and height 500 gives widths 300, 400, 500 and 600,
    ''' while the inner-door type with the same sizes gives 300, 400 and 500. It runs when the height
    ''' or the depth changes, so the widths always belong to the depth shown.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged, ComboBox4.SelectedIndexChanged

        ' The width items and text are wiped on every depth or height change, so a width picked
        ' for the old pair never survives; SetSizes relies on this by writing the width only after
        ' depth and height.
        ComboBox2.Items.Clear()
        ComboBox2.Text = ""
        ' Each test joins four exact text matches with And. Where a line also uses Or, And binds
        ' tighter, so it reads as (standard, single-leaf, depth, height) Or (inner door with the
        ' same three). Because no two tests match the same texts, only one block adds widths and
        ' no width appears twice.
        If ComboBox7.Text = "Стандартный" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "150" And ComboBox1.Text = "200" Then ComboBox2.Items.Add("300")
        If ComboBox7.Text = "Стандартный" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "150" And ComboBox1.Text = "300" Then
            ComboBox2.Items.Add("250")
            ComboBox2.Items.Add("300")
            ComboBox2.Items.Add("400")
        End If
        If ComboBox7.Text = "Стандартный" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "150" And ComboBox1.Text = "400" Then ComboBox2.Items.Add("300")
        If ComboBox7.Text = "Стандартный" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "150" And ComboBox1.Text = "500" Then ComboBox2.Items.Add("300")

        If ComboBox7.Text = "Стандартный" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "200" And ComboBox1.Text = "300" Then ComboBox2.Items.Add("400")
        If ComboBox7.Text = "Стандартный" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "200" And ComboBox1.Text = "400" Or ComboBox7.Text = "С внутренней дверью" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "200" And ComboBox1.Text = "400" Then
            ComboBox2.Items.Add("300")
            ComboBox2.Items.Add("400")
            ComboBox2.Items.Add("600")
        End If
        If ComboBox7.Text = "Стандартный" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "200" And ComboBox1.Text = "500" Then
            ComboBox2.Items.Add("300")
            ComboBox2.Items.Add("400")
            ComboBox2.Items.Add("500")
            ComboBox2.Items.Add("600")
        End If
        If ComboBox7.Text = "С внутренней дверью" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "200" And ComboBox1.Text = "500" Then
            ComboBox2.Items.Add("300")
            ComboBox2.Items.Add("400")
            ComboBox2.Items.Add("500")
        End If
        If ComboBox7.Text = "Стандартный" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "200" And ComboBox1.Text = "600" Then
            ComboBox2.Items.Add("400")
            ComboBox2.Items.Add("500")
        End If
        If ComboBox7.Text = "С внутренней дверью" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "200" And ComboBox1.Text = "600" Then ComboBox2.Items.Add("400")
        If ComboBox7.Text = "Стандартный" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "200" And ComboBox1.Text = "700" Or ComboBox7.Text = "С внутренней дверью" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "200" And ComboBox1.Text = "700" Then ComboBox2.Items.Add("500")
        If ComboBox7.Text = "Стандартный" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "200" And ComboBox1.Text = "800" Then
            ComboBox2.Items.Add("600")
            ComboBox2.Items.Add("800")
        End If
        If ComboBox7.Text = "С внутренней дверью" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "200" And ComboBox1.Text = "800" Then ComboBox2.Items.Add("600")


        If ComboBox7.Text = "Стандартный" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "250" And ComboBox1.Text = "500" Or ComboBox7.Text = "С внутренней дверью" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "250" And ComboBox1.Text = "500" Then ComboBox2.Items.Add("400")
        If ComboBox7.Text = "Стандартный" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "250" And ComboBox1.Text = "600" Or ComboBox7.Text = "С внутренней дверью" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "250" And ComboBox1.Text = "600" Then
            ComboBox2.Items.Add("400")
            ComboBox2.Items.Add("600")
        End If


        If ComboBox7.Text = "Стандартный" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "250" And ComboBox1.Text = "700" Or ComboBox7.Text = "С внутренней дверью" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "250" And ComboBox1.Text = "700" Then ComboBox2.Items.Add("500")
        If ComboBox7.Text = "Стандартный" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "250" And ComboBox1.Text = "800" Or ComboBox7.Text = "С внутренней дверью" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "250" And ComboBox1.Text = "800" Then ComboBox2.Items.Add("600")
        If ComboBox7.Text = "Стандартный" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "250" And ComboBox1.Text = "1000" Or ComboBox7.Text = "С внутренней дверью" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "250" And ComboBox1.Text = "1000" Then ComboBox2.Items.Add("600")
        ' Depth 300 with height 500 gives 500 and 600 for the standard type but only 500 for the
        ' inner door. The smaller inner-door list recurs at depth 200 with heights 500, 600 and
        ' 800, and at depth 300 and 400 with height 800.
        If ComboBox7.Text = "Стандартный" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "300" And ComboBox1.Text = "500" Then
            ComboBox2.Items.Add("500")
            ComboBox2.Items.Add("600")
        End If
        If ComboBox7.Text = "С внутренней дверью" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "300" And ComboBox1.Text = "500" Then ComboBox2.Items.Add("500")
        If ComboBox7.Text = "Стандартный" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "300" And ComboBox1.Text = "800" Then
            ComboBox2.Items.Add("600")
            ComboBox2.Items.Add("800")
        End If
        If ComboBox7.Text = "С внутренней дверью" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "300" And ComboBox1.Text = "800" Then ComboBox2.Items.Add("600")
        If ComboBox7.Text = "Стандартный" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "300" And ComboBox1.Text = "1000" Or ComboBox7.Text = "С внутренней дверью" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "300" And ComboBox1.Text = "1000" Then
            ComboBox2.Items.Add("600")
            ComboBox2.Items.Add("800")
        End If

        If ComboBox7.Text = "Стандартный" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "300" And ComboBox1.Text = "1200" Or ComboBox7.Text = "С внутренней дверью" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "300" And ComboBox1.Text = "1200" Then
            ComboBox2.Items.Add("600")
            ComboBox2.Items.Add("800")
        End If
        If ComboBox7.Text = "Стандартный" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "300" And ComboBox1.Text = "1400" Then
            ComboBox2.Items.Add("600")
            ComboBox2.Items.Add("800")
        End If


        If ComboBox7.Text = "Стандартный" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "400" And ComboBox1.Text = "600" Or ComboBox7.Text = "С внутренней дверью" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "400" And ComboBox1.Text = "600" Then
            ComboBox2.Items.Add("400")
            ComboBox2.Items.Add("600")
        End If
        If ComboBox7.Text = "Стандартный" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "400" And ComboBox1.Text = "800" Then
            ComboBox2.Items.Add("600")
            ComboBox2.Items.Add("800")
        End If
        If ComboBox7.Text = "С внутренней дверью" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "400" And ComboBox1.Text = "800" Then ComboBox2.Items.Add("600")
        If ComboBox7.Text = "Стандартный" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "400" And ComboBox1.Text = "1000" Or ComboBox7.Text = "С внутренней дверью" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "400" And ComboBox1.Text = "1000" Then
            ComboBox2.Items.Add("600")
            ComboBox2.Items.Add("800")
        End If

        ' This is the last test. Any pair not tested above, such as depth 150 with height 600,
        ' leaves the width list with no items. The same happens for any type other than standard
        ' and inner door, or any door other than single-leaf.
        If ComboBox7.Text = "Стандартный" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "400" And ComboBox1.Text = "1200" Or ComboBox7.Text = "С внутренней дверью" And ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "400" And ComboBox1.Text = "1200" Then
            ComboBox2.Items.Add("600")
            ComboBox2.Items.Add("800")
        End If

    End Sub

    Private Sub ComboBox8_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox8.SelectedIndexChanged

        ' Empties the depth list first, so choosing a door again for the same type adds no depth
        ' twice.
        ComboBox4.Items.Clear()
        ' Only the single-leaf door of the standard and inner-door types has depths; any other
        ' type or door leaves the list empty. The inner-door set has no 150, which matches the
        ' width table, where no inner-door test uses depth 150.
        If ComboBox7.Text = "Стандартный" And ComboBox8.Text = "Одностворчатая" Then
            ComboBox4.Items.Add("150")
            ComboBox4.Items.Add("200")
            ComboBox4.Items.Add("250")
            ComboBox4.Items.Add("300")
            ComboBox4.Items.Add("400")
        End If
        If ComboBox7.Text = "С внутренней дверью" And ComboBox8.Text = "Одностворчатая" Then
            ComboBox4.Items.Add("200")
            ComboBox4.Items.Add("250")
            ComboBox4.Items.Add("300")
            ComboBox4.Items.Add("400")
        End If

    End Sub

    ''' <summary>
    ''' A module or unit count sets the depth, height and width of the smallest enclosure that takes
    ''' it and locks the three lists; "другое" unlocks them for a free choice.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox3.SelectedIndexChanged
        ' "другое" only unlocks the lists; it does not touch their texts, so the sizes written by
        ' the previous count stay shown until changed.
        If ComboBox3.Text = "другое" Then
            ComboBox4.Enabled = True
            ComboBox1.Enabled = True
            ComboBox2.Enabled = True
        End If
        ' Example: "48 (3x16)" writes depth 200, height 500 and width 400, then locks the three
        ' lists. A text that matches none of these tests, such as an empty one after the type
        ' handler clears the list, changes nothing.
        If ComboBox3.Text = "20 (2x10)" Then SetSizes("150", "400", "300")
        If ComboBox3.Text = "32 (2x16)" Then SetSizes("200", "400", "400")
        If ComboBox3.Text = "30 (3x10)" Then SetSizes("150", "500", "300")
        If ComboBox3.Text = "48 (3x16)" Then SetSizes("200", "500", "400")
        If ComboBox3.Text = "63 (3x21)" Then SetSizes("200", "500", "500")
        If ComboBox3.Text = "64 (4x16)" Then SetSizes("200", "600", "400")
        If ComboBox3.Text = "84 (4x21)" Then SetSizes("200", "700", "500")
        If ComboBox3.Text = "78 (3x26)" Then SetSizes("250", "600", "600")
        If ComboBox3.Text = "104 (4x26)" Then SetSizes("200", "800", "600")
        If ComboBox3.Text = "130 (5x26)" Then SetSizes("250", "1000", "600")
        If ComboBox3.Text = "156 (6x26)" Then SetSizes("200", "1200", "600")
        ' Some unit counts share sizes: 3U and 6U both give depth 200, height 400 and width 600,
        ' and 12U and 15U both give 200, 800 and 600.
        If ComboBox3.Text = "3U" Then SetSizes("200", "400", "600")
        If ComboBox3.Text = "6U" Then SetSizes("200", "400", "600")
        If ComboBox3.Text = "9U" Then SetSizes("250", "600", "600")
        If ComboBox3.Text = "12U" Then SetSizes("200", "800", "600")
        If ComboBox3.Text = "15U" Then SetSizes("200", "800", "600")
    End Sub

    ''' <summary>
    ''' Writes the three size texts and then locks their lists, so a count fixes the enclosure size.
    ''' The lists open again only through "другое" or a change to one of the four enclosure types;
    ''' the steel entries leave them locked.
    ''' </summary>
    Private Sub SetSizes(depth As String, height As String, width As String)
        ' Depth, then height, then width: setting a list's text can fire the handlers that clear
        ' the lists after it.
        ComboBox4.Text = depth
        ComboBox1.Text = height
        ComboBox2.Text = width
        ComboBox4.Enabled = False
        ComboBox1.Enabled = False
        ComboBox2.Enabled = False
    End Sub

End Class
