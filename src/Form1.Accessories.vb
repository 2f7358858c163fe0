' Turns drop-down selections and typed quantities into catalog-code lines for a growing
' specification text. Each Find routine compares a combo box's text against fixed item strings and
' writes the matching code, optionally followed by a quantity and the unit "шт", into a shared
' string field. Each Button click handler calls its Find routine first, then appends that field to
' i on a new line, shows i in TextBox1, and clears its own inputs for the next entry.
' FindModulePanel and FindFlange write g, c and c1 from other selections. FindFlange can also show
' message boxes and untick CheckBox2.
Partial Public Class Form1
    ''' <summary>
    ''' g, l, t and q are filled by the Find routines below. i accumulates every appended line and is
    ''' what TextBox1 shows.
    ''' </summary>
    Private l As String
    ''' <summary>
    ''' Holds the last metric gland line built by FindMetricGland and is read right after it by
    ''' Button3_Click.
    ''' </summary>
    Private t As String
    ''' <summary>
    ''' Holds the last PG gland line built by FindPgGland and is read right after it by
    ''' Button6_Click.
    ''' </summary>
    Private q As String

#Region "Блок Модульное оборудование"

    ''' <summary>
    ''' Sets g only when ComboBox7 selects the modular-equipment panel and ComboBox3 matches one of
    ''' these items; otherwise g is left empty. Items are compared as whole strings, so editing
    ''' a combo item needs the same edit here. In each item the leading count equals the product in
    ''' brackets, e.g. "78 (3x26)" is 3 × 26.
    ''' </summary>
    Private Sub FindModulePanel()
        g = ""
        ' Each line is tested on its own, so matching relies on the item strings being distinct.
        ' For example, "63 (3x21)" sets g to "R5TM55" and none of the other lines fires.
        If ComboBox7.Text = "С панелью для модульного оборудования" And ComboBox3.Text = "20 (2x10)" Then g = "R5TM43"
        If ComboBox7.Text = "С панелью для модульного оборудования" And ComboBox3.Text = "32 (2x16)" Then g = "R5TM44"
        If ComboBox7.Text = "С панелью для модульного оборудования" And ComboBox3.Text = "30 (3x10)" Then g = "R5TM53"
        If ComboBox7.Text = "С панелью для модульного оборудования" And ComboBox3.Text = "48 (3x16)" Then g = "R5TM54"
        If ComboBox7.Text = "С панелью для модульного оборудования" And ComboBox3.Text = "63 (3x21)" Then g = "R5TM55"
        If ComboBox7.Text = "С панелью для модульного оборудования" And ComboBox3.Text = "64 (4x16)" Then g = "R5TM64"
        ' The code suffix does not follow the count order: "84 (4x21)" gives "R5TM75", but the
        ' larger-count "104 (4x26)" gives "R5TM86". The codes therefore cannot be computed from
        ' the item text and must stay in this table.
        If ComboBox7.Text = "С панелью для модульного оборудования" And ComboBox3.Text = "84 (4x21)" Then g = "R5TM75"
        If ComboBox7.Text = "С панелью для модульного оборудования" And ComboBox3.Text = "78 (3x26)" Then g = "R5TM66"
        If ComboBox7.Text = "С панелью для модульного оборудования" And ComboBox3.Text = "104 (4x26)" Then g = "R5TM86"
        If ComboBox7.Text = "С панелью для модульного оборудования" And ComboBox3.Text = "130 (5x26)" Then g = "R5TM106"
        If ComboBox7.Text = "С панелью для модульного оборудования" And ComboBox3.Text = "156 (6x26)" Then g = "R5TM126"
    End Sub

    ''' <summary>
    ''' Writes only the bare code, with no quantity. Unlike FindMembraneEntry, it does not clear l
    ''' first, so a text that matches no item leaves l as the previous call set it. It has no branch
    ''' for the "10 вводов IP 55 V0 " item.
    ''' </summary>
    Private Sub FindMembraneEntryCode()
        If ComboBox6.Text = "6 вводов IP65" Then l = "R5HTC03"
        If ComboBox6.Text = "16 вводов IP54" Then l = "R5HTC16"
        If ComboBox6.Text = "25 вводов IP55-IP65" Then l = "R5HTC25"
        If ComboBox6.Text = "35 вводов IP65" Then l = "R5HTC35"
        If ComboBox6.Text = "36 вводов IP65" Then l = "R5HTKC36"
        If ComboBox6.Text = "50 вводов IP65" Then l = "R5HTC50"
    End Sub

    Private Sub Label16_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label21_Click(sender As Object, e As EventArgs) Handles Label21.Click

    End Sub

    Private Sub Label19_Click(sender As Object, e As EventArgs) Handles Label19.Click

    End Sub


    Private Sub FindMetricGland()

        ' The quantity is copied as typed: "R5BCM20, " & "4" & " шт" gives "R5BCM20, 4 шт". If the
        ' combo text matches no item, t is left empty.
        t = ""
        ' The item texts use an en dash between the diameters, and the combo items must use that
        ' same character to match. If TextBox2 is empty, the comma and unit are still added,
        ' giving "R5BCM12,  шт".
        If ComboBox13.Text = "d = 3–7 мм (M12)" Then t = "R5BCM12, " & TextBox2.Text & " шт"
        If ComboBox13.Text = "d = 4–8 мм (M16)" Then t = "R5BCM16, " & TextBox2.Text & " шт"
        If ComboBox13.Text = "d = 6–10 мм (M18)" Then t = "R5BCM18, " & TextBox2.Text & " шт"
        If ComboBox13.Text = "d = 8–12 мм (M20)" Then t = "R5BCM20, " & TextBox2.Text & " шт"
        If ComboBox13.Text = "d = 10–14 мм (M24)" Then t = "R5BCM24, " & TextBox2.Text & " шт"
        If ComboBox13.Text = "d = 13–18 мм (M27)" Then t = "R5BCM27, " & TextBox2.Text & " шт"
        If ComboBox13.Text = "d = 15–22 мм (M32)" Then t = "R5BCM32, " & TextBox2.Text & " шт"
        If ComboBox13.Text = "d = 18–25 мм (M36)" Then t = "R5BCM36, " & TextBox2.Text & " шт"
        If ComboBox13.Text = "d = 22–28 мм (M40)" Then t = "R5BCM40, " & TextBox2.Text & " шт"
        If ComboBox13.Text = "d = 25–32 мм (M48)" Then t = "R5BCM48, " & TextBox2.Text & " шт"
        If ComboBox13.Text = "d = 32–38 мм (M54)" Then t = "R5BCM54, " & TextBox2.Text & " шт"
        If ComboBox13.Text = "d = 37–44 мм (M60)" Then t = "R5BCM60, " & TextBox2.Text & " шт"
        If ComboBox13.Text = "d = 42–52 мм (M72)" Then t = "R5BCM72, " & TextBox2.Text & " шт"
        If ComboBox13.Text = "d = 55–60 мм (M80)" Then t = "R5BCM80, " & TextBox2.Text & " шт"
        If ComboBox13.Text = "d = 65–70 мм (M85)" Then t = "R5BCM85, " & TextBox2.Text & " шт"
        If ComboBox13.Text = "d = 75–80 мм (M100)" Then t = "R5BCM100, " & TextBox2.Text & " шт"
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' FindMetricGland reads ComboBox13 and TextBox2, so it has to run before both are cleared
        ' below.
        FindMetricGland()
        ' String + String concatenates here. Each click adds a line break followed by t, so an
        ' unmatched selection still appends an empty line to i.
        i = i + vbCrLf + t
        TextBox1.Text = i
        ' Clearing both the selection and the text resets the combo, whether the value was picked
        ' from the list or typed in.
        ComboBox13.SelectedIndex = -1
        ComboBox13.Text = ""
        TextBox2.Text = ""
    End Sub

    Private Sub GroupBox4_Enter(sender As Object, e As EventArgs) Handles GroupBox4.Enter

    End Sub

    Private Sub FindPgGland()

        ' Same scheme with numeric codes: "d = 9–14 мм (PG 16)" with quantity 3 gives "52900, 3
        ' шт". If the combo text matches no item, q is left empty.
        q = ""
        ' The codes go up by 100 in list order, from 52500 for PG 7 to 53400 for PG 48. The tenth
        ' item is PG 48, so it gives 53400. Decimal parts in the item texts use a comma, as in
        ' "6,5" and "13,5".
        If ComboBox11.Text = "d = 3–6,5 мм (PG 7)" Then q = "52500, " & TextBox3.Text & " шт"
        If ComboBox11.Text = "d = 4–8 мм (PG 9)" Then q = "52600, " & TextBox3.Text & " шт"
        If ComboBox11.Text = "d = 5–10 мм (PG 11)" Then q = "52700, " & TextBox3.Text & " шт"
        If ComboBox11.Text = "d = 6–12 мм (PG 13,5)" Then q = "52800, " & TextBox3.Text & " шт"
        If ComboBox11.Text = "d = 9–14 мм (PG 16)" Then q = "52900, " & TextBox3.Text & " шт"
        If ComboBox11.Text = "d = 13–18 мм (PG 21)" Then q = "53000, " & TextBox3.Text & " шт"
        If ComboBox11.Text = "d = 15–25 мм (PG 29)" Then q = "53100, " & TextBox3.Text & " шт"
        If ComboBox11.Text = "d = 20–31 мм (PG 36)" Then q = "53200, " & TextBox3.Text & " шт"
        If ComboBox11.Text = "d = 28–38 мм (PG 42)" Then q = "53300, " & TextBox3.Text & " шт"
        If ComboBox11.Text = "d = 34–43 мм (PG 48)" Then q = "53400, " & TextBox3.Text & " шт"

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' FindPgGland reads ComboBox11 and TextBox3, so it must run before the lines below clear
        ' them.
        FindPgGland()
        ' If FindPgGland found no match, q is empty and an empty line is appended.
        i = i + vbCrLf + q
        TextBox1.Text = i
        ComboBox11.SelectedIndex = -1
        ComboBox11.Text = ""
        TextBox3.Text = ""
    End Sub

    Private Sub FindMembraneEntry()

        ' Any on a String is true when it holds at least one character, so each pair of lines is
        ' exclusive. With a quantity the line reads "R5HTC03, 2 шт"; without one it is just
        ' "R5HTC03". If the combo text matches no item, l is left empty.
        l = ""
        ' And evaluates both conditions. A quantity made only of spaces still counts for Any, so
        ' "R5HTC03, " is followed by those spaces and " шт".
        If ComboBox6.Text = "6 вводов IP65" And TextBox4.Text.Any Then l = "R5HTC03, " & TextBox4.Text & " шт"
        If ComboBox6.Text = "6 вводов IP65" And TextBox4.Text = "" Then l = "R5HTC03"

        If ComboBox6.Text = "16 вводов IP54" And TextBox4.Text.Any Then l = "R5HTC16, " & TextBox4.Text & " шт"
        If ComboBox6.Text = "16 вводов IP54" And TextBox4.Text = "" Then l = "R5HTC16"

        If ComboBox6.Text = "25 вводов IP55-IP65" And TextBox4.Text.Any Then l = "R5HTC25, " & TextBox4.Text & " шт"
        If ComboBox6.Text = "25 вводов IP55-IP65" And TextBox4.Text = "" Then l = "R5HTC25"

        If ComboBox6.Text = "35 вводов IP65" And TextBox4.Text.Any Then l = "R5HTC35, " & TextBox4.Text & " шт"
        If ComboBox6.Text = "35 вводов IP65" And TextBox4.Text = "" Then l = "R5HTC35"

        If ComboBox6.Text = "50 вводов IP65" And TextBox4.Text.Any Then l = "R5HTC50, " & TextBox4.Text & " шт"
        If ComboBox6.Text = "50 вводов IP65" And TextBox4.Text = "" Then l = "R5HTC50"

        ' The 36-entry code uses the prefix R5HTKC, unlike the R5HTC prefix of the other items.
        ' FindMembraneEntryCode uses the same code.
        If ComboBox6.Text = "36 вводов IP65" And TextBox4.Text.Any Then l = "R5HTKC36, " & TextBox4.Text & " шт"
        If ComboBox6.Text = "36 вводов IP65" And TextBox4.Text = "" Then l = "R5HTKC36"

        ' This item text ends with a space and spells "IP 55" with a space, unlike the others. The
        ' combo item must carry exactly the same characters, or neither branch fires.
        If ComboBox6.Text = "10 вводов IP 55 V0 " And TextBox4.Text.Any Then l = "R5HTB10, " & TextBox4.Text & " шт"
        If ComboBox6.Text = "10 вводов IP 55 V0 " And TextBox4.Text = "" Then l = "R5HTB10"

    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' FindMembraneEntry reads ComboBox6 and TextBox4, so it must run before the lines below
        ' clear them.
        FindMembraneEntry()
        i = i + vbCrLf + l
        TextBox1.Text = i
        ComboBox6.SelectedIndex = -1
        ComboBox6.Text = ""
        TextBox4.Text = ""
    End Sub


    ''' <summary>
    ''' Picks the cable flange for cabinet code b. Sizes that take no flange show a message that
    ''' none is provided and untick CheckBox2. R5FPST03 sizes warn that a flange with two cutouts
    ''' was added and that at least two membrane entries are advised. For codes listed with no
    ''' flange, and for codes not listed, c is left empty.
    ''' </summary>
    Private Sub FindFlange()
        ' Only c is reset here. c1 is written only by the two-flange branches below, so for any
        ' other code it keeps the value it had before this call.
        c = ""
        ' MsgBox is modal, so CheckBox2 is unticked only after the user closes the message.
        If b = "R5ST0231" Then MsgBox("для данного типоразмера не предусмотрен кабельный фланец") : CheckBox2.Checked = False
        If b = "R5ST0391" Then MsgBox("для данного типоразмера не предусмотрен кабельный фланец") : CheckBox2.Checked = False
        If b = "R5ST0331" Then MsgBox("для данного типоразмера не предусмотрен кабельный фланец") : CheckBox2.Checked = False
        If b = "R5ST0341" Then MsgBox("для данного типоразмера не предусмотрен кабельный фланец") : CheckBox2.Checked = False
        If b = "R5ST0431" Then MsgBox("для данного типоразмера не предусмотрен кабельный фланец") : CheckBox2.Checked = False
        If b = "R5ST0531" Then MsgBox("для данного типоразмера не предусмотрен кабельный фланец") : CheckBox2.Checked = False
        ' Three outcomes recur below. R5FPST01 and R5FPST02 are set with no message. R5FPST03
        ' comes with the two-cutout warning. Two-flange sizes set c and c1 to R5FPST01 each. For
        ' example, b = "R5ST0462" sets c to "R5FPST02" silently.
        If b = "R5ST0342" Then c = "R5FPST01"
        If b = "R5ST0432" Then MsgBox("для данного типоразмера не предусмотрен кабельный фланец") : CheckBox2.Checked = False
        If b = "R5ST0442" Then c = "R5FPST01"
        If b = "R5ST0462" Then c = "R5FPST02"
        If b = "R5ST0532" Then MsgBox("для данного типоразмера не предусмотрен кабельный фланец") : CheckBox2.Checked = False
        If b = "R5ST0542" Then c = "R5FPST01"
        If b = "R5ST0552" Then c = "R5FPST02"
        ' The leading spaces are part of the message text and appear as an indent in the message
        ' box.
        If b = "R5ST0562" Then c = "R5FPST03" : MsgBox("     Для выбранного габарита в спецификацию заложен фланец мембранного ввода с двумя вырезами, рекомендуется добавить минимум два мембранных кабельных ввода")
        If b = "R5ST0642" Then c = "R5FPST01"
        If b = "R5ST0652" Then c = "R5FPST02"
        If b = "R5ST0752" Then c = "R5FPST02"
        If b = "R5ST0862" Then c = "R5FPST03" : MsgBox("     Для выбранного габарита в спецификацию заложен фланец мембранного ввода с двумя вырезами, рекомендуется добавить минимум два мембранных кабельных ввода")
        ' For this size both c and c1 get "R5FPST01", matching the message that two flanges were
        ' included in the specification.
        If b = "R5ST0882" Then c = "R5FPST01" : c1 = "R5FPST01" : MsgBox("         Для выбранного габарита в спецификацию заложено два фланца мембранного ввода, рекомендуется добавить минимум два мембранных кабельных ввода")
        If b = "R5ST1262" Then c = "R5FPST03" : MsgBox("     Для выбранного габарита в спецификацию заложен фланец мембранного ввода с двумя вырезами, рекомендуется добавить минимум два мембранных кабельных ввода")

        ' Every code in this group ending in 9 gets a flange, so none of them shows the no-flange
        ' message or unticks CheckBox2.
        If b = "R5ST0549" Then c = "R5FPST01"
        If b = "R5ST0649" Then c = "R5FPST01"
        If b = "R5ST0669" Then c = "R5FPST03" : MsgBox("     Для выбранного габарита в спецификацию заложен фланец мембранного ввода с двумя вырезами, рекомендуется добавить минимум два мембранных кабельных ввода")
        If b = "R5ST0759" Then c = "R5FPST02"
        If b = "R5ST0869" Then c = "R5FPST03" : MsgBox("     Для выбранного габарита в спецификацию заложен фланец мембранного ввода с двумя вырезами, рекомендуется добавить минимум два мембранных кабельных ввода")
        If b = "R5ST1069" Then c = "R5FPST03" : MsgBox("     Для выбранного габарита в спецификацию заложен фланец мембранного ввода с двумя вырезами, рекомендуется добавить минимум два мембранных кабельных ввода")

        ' Every code in this group ending in 3 also gets a flange. The 83 sizes (0883, 1083, 1283,
        ' 1483) are the two-flange case, and the 63 sizes (0563 through 1463) take R5FPST03.
        If b = "R5ST0553" Then c = "R5FPST02"
        If b = "R5ST0563" Then c = "R5FPST03" : MsgBox("     Для выбранного габарита в спецификацию заложен фланец мембранного ввода с двумя вырезами, рекомендуется добавить минимум два мембранных кабельных ввода")
        If b = "R5ST0863" Then c = "R5FPST03" : MsgBox("     Для выбранного габарита в спецификацию заложен фланец мембранного ввода с двумя вырезами, рекомендуется добавить минимум два мембранных кабельных ввода")
        If b = "R5ST0883" Then c = "R5FPST01" : c1 = "R5FPST01" : MsgBox("         Для выбранного габарита в спецификацию заложено два фланца мембранного ввода, рекомендуется добавить минимум два мембранных кабельных ввода")
        If b = "R5ST1063" Then c = "R5FPST03" : MsgBox("     Для выбранного габарита в спецификацию заложен фланец мембранного ввода с двумя вырезами, рекомендуется добавить минимум два мембранных кабельных ввода")
        If b = "R5ST1083" Then c = "R5FPST01" : c1 = "R5FPST01" : MsgBox("         Для выбранного габарита в спецификацию заложено два фланца мембранного ввода, рекомендуется добавить минимум два мембранных кабельных ввода")
        If b = "R5ST1263" Then c = "R5FPST03" : MsgBox("     Для выбранного габарита в спецификацию заложен фланец мембранного ввода с двумя вырезами, рекомендуется добавить минимум два мембранных кабельных ввода")
        If b = "R5ST1283" Then c = "R5FPST01" : c1 = "R5FPST01" : MsgBox("         Для выбранного габарита в спецификацию заложено два фланца мембранного ввода, рекомендуется добавить минимум два мембранных кабельных ввода")
        If b = "R5ST1463" Then c = "R5FPST03" : MsgBox("     Для выбранного габарита в спецификацию заложен фланец мембранного ввода с двумя вырезами, рекомендуется добавить минимум два мембранных кабельных ввода")
        If b = "R5ST1483" Then c = "R5FPST01" : c1 = "R5FPST01" : MsgBox("         Для выбранного габарита в спецификацию заложено два фланца мембранного ввода, рекомендуется добавить минимум два мембранных кабельных ввода")

        ' The group ending in 4 follows the same split: 0644 gets R5FPST01, the 64 sizes get
        ' R5FPST03 with the warning, and the 84 sizes get two R5FPST01 flanges.
        If b = "R5ST0644" Then c = "R5FPST01"
        If b = "R5ST0664" Then c = "R5FPST03" : MsgBox("     Для выбранного габарита в спецификацию заложен фланец мембранного ввода с двумя вырезами, рекомендуется добавить минимум два мембранных кабельных ввода")
        If b = "R5ST0864" Then c = "R5FPST03" : MsgBox("     Для выбранного габарита в спецификацию заложен фланец мембранного ввода с двумя вырезами, рекомендуется добавить минимум два мембранных кабельных ввода")
        If b = "R5ST0884" Then c = "R5FPST01" : c1 = "R5FPST01" : MsgBox("         Для выбранного габарита в спецификацию заложено два фланца мембранного ввода, рекомендуется добавить минимум два мембранных кабельных ввода")
        If b = "R5ST1064" Then c = "R5FPST03" : MsgBox("     Для выбранного габарита в спецификацию заложен фланец мембранного ввода с двумя вырезами, рекомендуется добавить минимум два мембранных кабельных ввода")
        If b = "R5ST1084" Then c = "R5FPST01" : c1 = "R5FPST01" : MsgBox("         Для выбранного габарита в спецификацию заложено два фланца мембранного ввода, рекомендуется добавить минимум два мембранных кабельных ввода")
        If b = "R5ST1264" Then c = "R5FPST03" : MsgBox("     Для выбранного габарита в спецификацию заложен фланец мембранного ввода с двумя вырезами, рекомендуется добавить минимум два мембранных кабельных ввода")
        If b = "R5ST1284" Then c = "R5FPST01" : c1 = "R5FPST01" : MsgBox("         Для выбранного габарита в спецификацию заложено два фланца мембранного ввода, рекомендуется добавить минимум два мембранных кабельных ввода")

    End Sub

#End Region

End Class
