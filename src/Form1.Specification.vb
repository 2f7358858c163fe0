' Builds a text list of article codes for the enclosure configuration chosen on the form.
' Button1_Click runs lookups that fill form-level string fields with article codes, then joins
' them in a fixed order and shows the result in TextBox1. The order is the enclosure, the flange,
' the mounting, the fixed accessory codes, then p, y and the door-variant part. The fields keep
' their values between clicks, so each click adds one more block to i until Button2 or a failed
' size check clears it. The mounting code d is not computed on the click: it is recomputed
' whenever ComboBox5 or ComboBox2 changes selection.
Partial Public Class Form1
    ''' <summary>
    ''' Enclosure article, written only by FindEnclosure. It is empty when no table entry matches
    ''' the selected door type and sizes.
    ''' </summary>
    Dim b As String
    Dim c As String
    Dim c1 As String
    Dim d As String
    Dim f As String
    Dim g As String
    Dim u As String
    Dim z As String
    Dim p As String
    Dim y As String
    ''' <summary>
    ''' Accumulated output text. It persists across Button1 clicks, so each click appends to it.
    ''' Only Button2 and the empty-size branch of Button1_Click reset it.
    ''' </summary>
    Dim i As String

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The group box is shown before any checks, so it stays visible even when the click ends
        ' with a message.
        GroupBox3.Visible = True

        Try
            ' Every door variant takes its enclosure article from FindEnclosure. The variant-specific
            ' call on the following line always runs after it.
            If ComboBox7.Text = "Стандартный" Then FindEnclosure()
            If ComboBox7.Text = "С внутренней дверью" Then FindEnclosure()
            If ComboBox7.Text = "С внутренней дверью" Then FindInnerDoor()
            If ComboBox7.Text = "С поворотной рамой для 19'' оборудования" Then FindEnclosure()
            If ComboBox7.Text = "С поворотной рамой для 19'' оборудования" Then FindRotatingFrame()
            If ComboBox7.Text = "С панелью для модульного оборудования" Then FindEnclosure()
            If ComboBox7.Text = "С панелью для модульного оборудования" Then FindModulePanel()
            If CheckBox2.Checked = True Then FindFlange()
            If CheckBox3.Checked = True Then FindHood()
            If CheckBox5.Checked = True Then FindDoorRails()


        Catch ex As Exception
            MsgBox("Неверно указаны габариты шкафа")
        End Try

        ' This check runs after the lookups. Clearing i here discards every block gathered by
        ' earlier clicks, and nothing is listed for the incomplete sizes.
        If ComboBox4.Text = "" Or ComboBox1.Text = "" Or ComboBox2.Text = "" Then
            i = ""
            MsgBox("Необходимо указать габариты шкафа")
            TextBox1.Text = i
            Exit Sub
        End If

        ' The first block starts at the top with no leading blank lines. Each later block is
        ' separated from the one before it by an empty line.
        If i = "" Then
            i = b
        Else
            i = i + vbNewLine + vbNewLine + b
        End If


        ' c is listed whenever the flange box is ticked. This does not depend on the size, unlike
        ' c1 below.
        If CheckBox2.Checked = True Then
            i = i + vbNewLine + c
        End If

        ' c1 is the flange's second article: like c, it is listed only with CheckBox2 ticked.
        ' These eight articles are exactly the FindEnclosure entries with ComboBox2 equal to "800". A
        ' new 800-wide entry in FindEnclosure must also be added here, or c1 will not be listed for it.
        If CheckBox2.Checked = True And (b = "R5ST0882" Or b = "R5ST0883" Or b = "R5ST1083" Or b = "R5ST1283" Or b = "R5ST1483" Or b = "R5ST0884" Or b = "R5ST1084" Or b = "R5ST1284") Then
            i = i + vbNewLine + c1
        End If

        ' Any() over the string's characters is true for any non-empty text. For example, "к
        ' столбам" with width 250 makes d the explanatory message rather than an article, and that
        ' message is listed as a line of its own.
        If ComboBox5.Text.Any() Then
            i = i + vbNewLine + d
        End If

        ' These three accessories have fixed codes, so they are written directly from the check
        ' boxes. They need no lookup.
        If CheckBox7.Checked = True Then
            i = i & vbNewLine & "R5A31"
        End If
        If CheckBox1.Checked = True Then
            i = i & vbNewLine & "R5LEST160"
        End If

        If CheckBox6.Checked = True Then
            i = i & vbNewLine & "R5FLS01"
        End If

        ' p and y follow the same check boxes that trigger FindDoorRails and FindHood in the Try
        ' block. Each value is therefore listed only when its lookup was requested on this click.
        If CheckBox5.Checked = True Then
            i = i + vbNewLine + p
        End If
        If CheckBox3.Checked = True Then
            i = i + vbNewLine + y
        End If

        ' The variant-specific part is always appended last. Each branch matches one ComboBox7
        ' text, so at most one of g, u and z is added.
        If ComboBox7.Text = "С панелью для модульного оборудования" Then
            i = i + vbNewLine + g
        End If
        If ComboBox7.Text = "С поворотной рамой для 19'' оборудования" Then
            i = i + vbNewLine + u
        End If
        If ComboBox7.Text = "С внутренней дверью" Then
            i = i + vbNewLine + z
        End If

        TextBox1.Text = i

    End Sub


    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged

    End Sub

    Private Sub ComboBox5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox5.SelectedIndexChanged, ComboBox2.SelectedIndexChanged
        ' d is cleared first, so a mounting text with no matching rule leaves nothing to list.
        ' This includes an empty ComboBox5, which also fails the Any() check in Button1_Click.
        d = ""

        ' The two wall-mount options do not depend on the width. They are set the same way
        ' whatever ComboBox2 holds.
        If ComboBox5.Text = "настенные, до 60 кг" Then d = "R5A50"
        If ComboBox5.Text = "настенные, до 100 кг" Then d = "R5A55"
        ' Post mounting depends on the width in ComboBox2, so a change of the width recomputes d
        ' as well. Widths not listed below leave d empty.
        If ComboBox5.Text = "к столбам" And ComboBox2.Text = "300" Then d = "R5FB300"
        If ComboBox5.Text = "к столбам" And ComboBox2.Text = "400" Then d = "R5FB400"
        If ComboBox5.Text = "к столбам" And ComboBox2.Text = "500" Then d = "R5FB500"
        If ComboBox5.Text = "к столбам" And ComboBox2.Text = "600" Then d = "R5FB600"
        If ComboBox5.Text = "к столбам" And ComboBox2.Text = "800" Then d = "R5FB800"
        If ComboBox5.Text = "к столбам" And ComboBox2.Text = "250" Then d = "для выбранной ширины отсутсвует крепление к столбам"

        ' Every selection change in either combo box resets this label colour and hides the
        ' picture. This includes a change of the width alone.
        Label6.BackColor = Color.White
        PictureBox16.Visible = False

    End Sub

    ''' <summary>
    ''' f is set only when the box becomes ticked and is not cleared when it is unticked.
    ''' Button1_Click writes the same code directly from CheckBox7 instead.
    ''' </summary>
    Private Sub CheckBox7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox7.CheckedChanged
        If CheckBox7.Checked = True Then
            f = "R5A31"
        End If

    End Sub

    Private Sub CheckBox6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox6.CheckedChanged

    End Sub


    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' Clearing both the box and i makes the next Button1 click start a new list instead of
        ' appending to the old text.
        TextBox1.Text = ""
        i = ""

    End Sub

    ''' <summary>
    ''' Looks up the enclosure article from the door type in ComboBox8 and the three dimensions,
    ''' compared as exact text. No two conditions can both match, so at most one assigns b and their
    ''' order does not matter. A combination that matches none leaves b empty.
    ''' </summary>
    Private Sub FindEnclosure()
        ' Resetting b first keeps a code found on an earlier click from being listed for sizes
        ' that match no entry here.
        b = ""

        ' Each condition compares the texts exactly, so "300 " or "0300" match nothing. Worked
        ' case: ComboBox8 "Одностворчатая", ComboBox4 "300", ComboBox1 "1000", ComboBox2 "800"
        ' matches only the R5ST1083 entry. Because its width is "800", the flange check in
        ' Button1_Click also lists c1 for it.
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "150" And ComboBox1.Text = "200" And ComboBox2.Text = "300" Then b = "R5ST0231"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "150" And ComboBox1.Text = "300" And ComboBox2.Text = "250" Then b = "R5ST0391"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "150" And ComboBox1.Text = "300" And ComboBox2.Text = "300" Then b = "R5ST0331"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "150" And ComboBox1.Text = "300" And ComboBox2.Text = "400" Then b = "R5ST0341"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "150" And ComboBox1.Text = "400" And ComboBox2.Text = "300" Then b = "R5ST0431"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "150" And ComboBox1.Text = "500" And ComboBox2.Text = "300" Then b = "R5ST0531"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "200" And ComboBox1.Text = "300" And ComboBox2.Text = "400" Then b = "R5ST0342"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "200" And ComboBox1.Text = "400" And ComboBox2.Text = "300" Then b = "R5ST0432"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "200" And ComboBox1.Text = "400" And ComboBox2.Text = "400" Then b = "R5ST0442"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "200" And ComboBox1.Text = "400" And ComboBox2.Text = "600" Then b = "R5ST0462"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "200" And ComboBox1.Text = "500" And ComboBox2.Text = "300" Then b = "R5ST0532"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "200" And ComboBox1.Text = "500" And ComboBox2.Text = "400" Then b = "R5ST0542"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "200" And ComboBox1.Text = "500" And ComboBox2.Text = "500" Then b = "R5ST0552"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "200" And ComboBox1.Text = "500" And ComboBox2.Text = "600" Then b = "R5ST0562"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "200" And ComboBox1.Text = "600" And ComboBox2.Text = "400" Then b = "R5ST0642"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "200" And ComboBox1.Text = "600" And ComboBox2.Text = "500" Then b = "R5ST0652"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "200" And ComboBox1.Text = "700" And ComboBox2.Text = "500" Then b = "R5ST0752"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "200" And ComboBox1.Text = "800" And ComboBox2.Text = "600" Then b = "R5ST0862"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "200" And ComboBox1.Text = "800" And ComboBox2.Text = "800" Then b = "R5ST0882"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "200" And ComboBox1.Text = "1200" And ComboBox2.Text = "600" Then b = "R5ST1262"

        ' Entries are grouped by the ComboBox4 value: 150, 200, 250, 300, then 400. Within a group
        ' they are sorted by ComboBox1 and then ComboBox2, which makes duplicate keys easy to spot
        ' when adding rows.
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "250" And ComboBox1.Text = "500" And ComboBox2.Text = "400" Then b = "R5ST0549"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "250" And ComboBox1.Text = "600" And ComboBox2.Text = "400" Then b = "R5ST0649"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "250" And ComboBox1.Text = "600" And ComboBox2.Text = "600" Then b = "R5ST0669"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "250" And ComboBox1.Text = "700" And ComboBox2.Text = "500" Then b = "R5ST0759"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "250" And ComboBox1.Text = "800" And ComboBox2.Text = "600" Then b = "R5ST0869"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "250" And ComboBox1.Text = "1000" And ComboBox2.Text = "600" Then b = "R5ST1069"

        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "300" And ComboBox1.Text = "500" And ComboBox2.Text = "500" Then b = "R5ST0553"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "300" And ComboBox1.Text = "500" And ComboBox2.Text = "600" Then b = "R5ST0563"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "300" And ComboBox1.Text = "800" And ComboBox2.Text = "600" Then b = "R5ST0863"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "300" And ComboBox1.Text = "800" And ComboBox2.Text = "800" Then b = "R5ST0883"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "300" And ComboBox1.Text = "1000" And ComboBox2.Text = "600" Then b = "R5ST1063"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "300" And ComboBox1.Text = "1000" And ComboBox2.Text = "800" Then b = "R5ST1083"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "300" And ComboBox1.Text = "1200" And ComboBox2.Text = "600" Then b = "R5ST1263"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "300" And ComboBox1.Text = "1200" And ComboBox2.Text = "800" Then b = "R5ST1283"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "300" And ComboBox1.Text = "1400" And ComboBox2.Text = "600" Then b = "R5ST1463"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "300" And ComboBox1.Text = "1400" And ComboBox2.Text = "800" Then b = "R5ST1483"

        ' Each entry tests ComboBox8 for "Одностворчатая", so any other door text leaves b empty.
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "400" And ComboBox1.Text = "600" And ComboBox2.Text = "400" Then b = "R5ST0644"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "400" And ComboBox1.Text = "600" And ComboBox2.Text = "600" Then b = "R5ST0664"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "400" And ComboBox1.Text = "800" And ComboBox2.Text = "600" Then b = "R5ST0864"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "400" And ComboBox1.Text = "800" And ComboBox2.Text = "800" Then b = "R5ST0884"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "400" And ComboBox1.Text = "1000" And ComboBox2.Text = "600" Then b = "R5ST1064"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "400" And ComboBox1.Text = "1000" And ComboBox2.Text = "800" Then b = "R5ST1084"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "400" And ComboBox1.Text = "1200" And ComboBox2.Text = "600" Then b = "R5ST1264"
        If ComboBox8.Text = "Одностворчатая" And ComboBox4.Text = "400" And ComboBox1.Text = "1200" And ComboBox2.Text = "800" Then b = "R5ST1284"

    End Sub

End Class
