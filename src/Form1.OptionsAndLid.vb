' Part of the Form1 window: option lookups, lid-size handlers and hover highlights. FindHood,
' FindDoorRails, FindInnerDoor and FindRotatingFrame each match the selected size texts against
' fixed tables and write a part code into y, p, z or u. Where a size has no hood or no door rails,
' the lookup shows a message and unchecks the matching check box instead. ComboBox18, ComboBox19,
' ComboBox20 and TextBox13 form a cascade: each upstream choice clears and refills the controls
' below it. Each option's label and its check box (or ComboBox5 for Label6) share one pair of
' enter and leave actions that highlight them and show a picture.
Partial Public Class Form1
    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents is what lets the Handles clauses below attach to these controls. TextBox13 is
    ''' only written by the ComboBox18 and ComboBox20 handlers in this class.
    ''' </summary>
    Friend WithEvents TextBox13 As TextBox
    Friend WithEvents ComboBox17 As ComboBox
    Friend WithEvents ComboBox18 As ComboBox
    Friend WithEvents ComboBox19 As ComboBox

    ''' <summary>
    ''' Picks y from the pair ComboBox4 and ComboBox2. Each pair is a separate exact text match and
    ''' no two pairs overlap, so at most one branch fires. Some pairs are in neither the code list
    ''' nor the warning list, such as 250 with 300 or 300 with 400. Those leave y empty and warn
    ''' nothing.
    ''' </summary>
    Private Sub FindHood()
        ' Resetting y first stops a pair with no code from keeping the code of an earlier call.
        ' For example, switching from 200 by 400 to 200 by 300 turns R5TT042 into an empty string
        ' and shows the warning.
        Me.y = ""
        If ComboBox4.Text = "200" And ComboBox2.Text = "400" Then
            Me.y = "R5TT042"
        End If
        If ComboBox4.Text = "200" And ComboBox2.Text = "500" Then
            Me.y = "R5TT052"
        End If
        If ComboBox4.Text = "250" And ComboBox2.Text = "400" Then
            Me.y = "R5TT049"
        End If
        If ComboBox4.Text = "250" And ComboBox2.Text = "500" Then
            Me.y = "R5TT059"
        End If
        If ComboBox4.Text = "250" And ComboBox2.Text = "600" Then
            Me.y = "R5TT069"
        End If
        If ComboBox4.Text = "300" And ComboBox2.Text = "600" Then
            Me.y = "R5TT063"
        End If
        If ComboBox4.Text = "300" And ComboBox2.Text = "800" Then
            Me.y = "R5TT083"
        End If

        ' The warned sizes never overlap each other or the coded pairs, so one call shows at most
        ' one message box. Sizes 150 and 400 warn whatever ComboBox2 holds, even when it is empty.
        If ComboBox4.Text = "150" Then
            MsgBox("для данного типоразмера не предусмотрен защитный козырек")
            CheckBox3.Checked = False
        End If

        If ComboBox4.Text = "400" Then
            MsgBox("для данного типоразмера не предусмотрен защитный козырек")
            CheckBox3.Checked = False
        End If

        If ComboBox4.Text = "200" And ComboBox2.Text = "300" Then
            MsgBox("для данного типоразмера не предусмотрен защитный козырек")
            CheckBox3.Checked = False
        End If

        If ComboBox4.Text = "200" And ComboBox2.Text = "600" Then
            MsgBox("для данного типоразмера не предусмотрен защитный козырек")
            CheckBox3.Checked = False
        End If

        If ComboBox4.Text = "200" And ComboBox2.Text = "800" Then
            MsgBox("для данного типоразмера не предусмотрен защитный козырек")
            CheckBox3.Checked = False
        End If

        If ComboBox4.Text = "300" And ComboBox2.Text = "500" Then
            MsgBox("для данного типоразмера не предусмотрен защитный козырек")
            CheckBox3.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' The code is R5S followed by ComboBox1 divided by ten: 500 gives R5S50 and 1400 gives R5S140.
    ''' Values 200, 300 and 400 refuse door rails and clear CheckBox5. Any other value, such as 900,
    ''' leaves p empty and shows no warning.
    ''' </summary>
    Private Sub FindDoorRails()
        ' Cleared first for the same reason as y in FindHood. Going from 1400 to 200 turns R5S140
        ' into an empty string and shows the warning.
        Me.p = ""
        If ComboBox1.Text = "500" Then
            Me.p = "R5S50"
        End If
        If ComboBox1.Text = "600" Then
            Me.p = "R5S60"
        End If
        If ComboBox1.Text = "700" Then
            Me.p = "R5S70"
        End If
        If ComboBox1.Text = "800" Then
            Me.p = "R5S80"
        End If
        If ComboBox1.Text = "1000" Then
            Me.p = "R5S100"
        End If
        If ComboBox1.Text = "1200" Then
            Me.p = "R5S120"
        End If
        If ComboBox1.Text = "1400" Then
            Me.p = "R5S140"
        End If

        ' The refused sizes and the coded sizes are disjoint, so a call never both sets p and
        ' warns.
        If ComboBox1.Text = "200" Then
            MsgBox("для данного типоразмера не предусмотренны дверные рейки")
            CheckBox5.Checked = False
        End If
        If ComboBox1.Text = "300" Then
            MsgBox("для данного типоразмера не предусмотренны дверные рейки")
            CheckBox5.Checked = False
        End If
        If ComboBox1.Text = "400" Then
            MsgBox("для данного типоразмера не предусмотренны дверные рейки")
            CheckBox5.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Appends without clearing, so ComboBox3 must be emptied before this or AddUnitCounts runs, or
    ''' the entries pile up. Each total is the product in brackets, for example 4x26 = 104. None of
    ''' these texts is matched by FindRotatingFrame.
    ''' </summary>
    Private Sub AddModuleCounts()
        ' This is the only entry with no product in brackets.
        ComboBox3.Items.Add("другое")
        ComboBox3.Items.Add("20 (2x10)")
        ComboBox3.Items.Add("32 (2x16)")
        ComboBox3.Items.Add("30 (3x10)")
        ComboBox3.Items.Add("48 (3x16)")
        ComboBox3.Items.Add("63 (3x21)")
        ComboBox3.Items.Add("64 (4x16)")
        ComboBox3.Items.Add("84 (4x21)")
        ComboBox3.Items.Add("78 (3x26)")
        ComboBox3.Items.Add("104 (4x26)")
        ComboBox3.Items.Add("130 (5x26)")
        ComboBox3.Items.Add("156 (6x26)")
    End Sub

    ''' <summary>
    ''' These are the only ComboBox3 texts FindRotatingFrame recognises. Like AddModuleCounts, this
    ''' appends without clearing.
    ''' </summary>
    Private Sub AddUnitCounts()
        ComboBox3.Items.Add("3U")
        ComboBox3.Items.Add("6U")
        ComboBox3.Items.Add("9U")
        ComboBox3.Items.Add("12U")
        ComboBox3.Items.Add("15U")
    End Sub

    ''' <summary>
    ''' Sets u from the unit count in ComboBox3, but only when ComboBox7 holds the rotating frame
    ''' for 19-inch equipment. For example, 3U gives R5TIE460, 9U gives R5TIE660 and 15U gives
    ''' R5TIE861. Unlike the other lookups, u is not cleared first. When nothing matches, u keeps
    ''' the value it had before the call. That happens for any other ComboBox7 text and for any
    ''' module-count text in ComboBox3.
    ''' </summary>
    Private Sub FindRotatingFrame()
        If ComboBox7.Text = "С поворотной рамой для 19'' оборудования" And ComboBox3.Text = "3U" Then
            Me.u = "R5TIE460"
        End If

        If ComboBox7.Text = "С поворотной рамой для 19'' оборудования" And ComboBox3.Text = "6U" Then
            Me.u = "R5TIE461"
        End If

        If ComboBox7.Text = "С поворотной рамой для 19'' оборудования" And ComboBox3.Text = "9U" Then
            Me.u = "R5TIE660"
        End If

        If ComboBox7.Text = "С поворотной рамой для 19'' оборудования" And ComboBox3.Text = "12U" Then
            Me.u = "R5TIE860"
        End If
        If ComboBox7.Text = "С поворотной рамой для 19'' оборудования" And ComboBox3.Text = "15U" Then
            Me.u = "R5TIE861"
        End If
    End Sub

    ''' <summary>
    ''' Picks z from ComboBox1 and ComboBox2 when ComboBox7 holds the inner-door option. The digits
    ''' are ComboBox1 in hundreds followed by ComboBox2 in hundreds, except that 1000 and 1200 drop
    ''' the leading 1. So 500 by 400 gives R5IE54 and 1200 by 800 gives R5IE28. Unlisted pairs leave
    ''' z empty and, unlike in FindHood and FindDoorRails, raise no warning.
    ''' </summary>
    Private Sub FindInnerDoor()
        Me.z = ""
        ' The ComboBox7 test is repeated in every branch. With any other ComboBox7 text, z stays
        ' empty whatever sizes are picked.
        If ComboBox7.Text = "С внутренней дверью" And ComboBox1.Text = "400" And ComboBox2.Text = "300" Then
            Me.z = "R5IE43"
        End If
        If ComboBox7.Text = "С внутренней дверью" And ComboBox1.Text = "400" And ComboBox2.Text = "400" Then
            Me.z = "R5IE44"
        End If
        If ComboBox7.Text = "С внутренней дверью" And ComboBox1.Text = "400" And ComboBox2.Text = "600" Then
            Me.z = "R5IE46"
        End If
        If ComboBox7.Text = "С внутренней дверью" And ComboBox1.Text = "500" And ComboBox2.Text = "300" Then
            Me.z = "R5IE53"
        End If
        If ComboBox7.Text = "С внутренней дверью" And ComboBox1.Text = "500" And ComboBox2.Text = "400" Then
            Me.z = "R5IE54"
        End If
        If ComboBox7.Text = "С внутренней дверью" And ComboBox1.Text = "500" And ComboBox2.Text = "500" Then
            Me.z = "R5IE55"
        End If
        If ComboBox7.Text = "С внутренней дверью" And ComboBox1.Text = "600" And ComboBox2.Text = "400" Then
            Me.z = "R5IE64"
        End If
        If ComboBox7.Text = "С внутренней дверью" And ComboBox1.Text = "600" And ComboBox2.Text = "600" Then
            Me.z = "R5IE66"
        End If
        If ComboBox7.Text = "С внутренней дверью" And ComboBox1.Text = "700" And ComboBox2.Text = "500" Then
            Me.z = "R5IE75"
        End If
        If ComboBox7.Text = "С внутренней дверью" And ComboBox1.Text = "800" And ComboBox2.Text = "600" Then
            Me.z = "R5IE86"
        End If
        If ComboBox7.Text = "С внутренней дверью" And ComboBox1.Text = "1000" And ComboBox2.Text = "600" Then
            Me.z = "R5IE16"
        End If
        If ComboBox7.Text = "С внутренней дверью" And ComboBox1.Text = "1000" And ComboBox2.Text = "800" Then
            Me.z = "R5IE18"
        End If
        If ComboBox7.Text = "С внутренней дверью" And ComboBox1.Text = "1200" And ComboBox2.Text = "600" Then
            Me.z = "R5IE26"
        End If
        If ComboBox7.Text = "С внутренней дверью" And ComboBox1.Text = "1200" And ComboBox2.Text = "800" Then
            Me.z = "R5IE28"
        End If
    End Sub

    ''' <summary>
    ''' Empty handlers such as this one do nothing. Only the MouseEnter and MouseLeave handlers
    ''' further down react to these labels.
    ''' </summary>
    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click

    End Sub


    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub ComboBox6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox6.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Left empty, so unchecking CheckBox3 in FindHood sets off nothing further and FindHood is not
    ''' re-entered.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged

    End Sub

    Private Sub TabPage2_Click(sender As Object, e As EventArgs) Handles TabPage2.Click

    End Sub

    Private Sub ComboBox17_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox17.SelectedIndexChanged
        ' Exactly one of the two lid pictures is shown for the two known texts. Any other text
        ' leaves both pictures as they were.
        If ComboBox17.Text = "с непрозрачной крышкой" Then
            PictureBox9.Visible = False
            PictureBox8.Visible = True
        End If
        If ComboBox17.Text = "с прозрачной крышкой" Then
            PictureBox9.Visible = True
            PictureBox8.Visible = False
        End If
    End Sub

    Private Sub ComboBox18_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox18.SelectedIndexChanged
        ' Everything downstream of ComboBox18 is reset before the new choice is read. Without
        ' this, ComboBox19 and ComboBox20 would collect duplicate entries, and a stale size would
        ' stay in TextBox13.
        ComboBox19.Items.Clear()
        ComboBox19.Text = ""
        TextBox13.Text = ""
        ComboBox20.Text = ""
        ComboBox20.Items.Clear()

        ' Text is compared with a number, so Visual Basic converts the text and compares
        ' numerically rather than as strings. A value outside 300, 400 and 600 leaves ComboBox19's
        ' Enabled state as it was before.
        If ComboBox18.Text = 300 Then

            ' For 300 the user must first pick 150 or 200 here. ComboBox20 stays empty until that
            ' pick, because the ComboBox19 handler is what fills it.
            ComboBox19.Items.Add("150")
            ComboBox19.Items.Add("200")
            ComboBox19.Enabled = True


        End If

        If ComboBox18.Text = 400 Then
            ' For 400 and 600 the second size is fixed. ComboBox19 is locked showing 300, which is
            ' only text because its list was just cleared, and ComboBox20 is filled straight away,
            ' skipping the ComboBox19 step.
            ComboBox19.Enabled = False
            ComboBox19.Text = "300"

            ComboBox20.Items.Add("21")
            ComboBox20.Items.Add("35")

        End If

        If ComboBox18.Text = 600 Then
            ComboBox19.Enabled = False
            ComboBox19.Text = "300"

            ComboBox20.Items.Add("21")
            ComboBox20.Items.Add("35")


        End If
    End Sub

    Private Sub ComboBox20_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox20.SelectedIndexChanged
        ' Maps the ComboBox20 choice to TextBox13: 21 gives 146 and 35 gives 160. Any other text
        ' leaves TextBox13 untouched, including the empty text left after ComboBox18 or ComboBox19
        ' clears this list.
        If ComboBox20.Text = "21" Then

            TextBox13.Text = "146"
        End If
        If ComboBox20.Text = "35" Then

            TextBox13.Text = "160"
        End If

    End Sub

    Private Sub ComboBox19_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox19.SelectedIndexChanged
        ' Both ComboBox19 choices, 150 and 200, lead to the same two ComboBox20 options. Clearing
        ' first keeps the list at exactly 21 and 35, and it forces a fresh pick after every
        ' change.
        ComboBox20.Text = ""
        ComboBox20.Items.Clear()
        ComboBox20.Items.Add("21")
        ComboBox20.Items.Add("35")
    End Sub

    ''' <summary>
    ''' Label7, CheckBox1 and PictureBox12 act as one hover group. The CheckBox1 handlers repeat
    ''' this exact work, so pointing at either the label or the check box gives the same highlight
    ''' and picture.
    ''' </summary>
    Private Sub Label7_MouseEnter(sender As Object, e As EventArgs) Handles Label7.MouseEnter
        Label7.BackColor = Drawing.Color.LightBlue
        CheckBox1.BackColor = Drawing.Color.LightBlue
        PictureBox12.Visible = True
    End Sub

    Private Sub Label7_MouseLeave(sender As Object, e As EventArgs) Handles Label7.MouseLeave
        ' Leaving resets to White rather than to an earlier colour, so these controls are assumed
        ' to start white. When the pointer moves from the label onto its check box, this leave
        ' runs before the check box's enter, so the picture is hidden and then shown again.
        Label7.BackColor = Drawing.Color.White
        CheckBox1.BackColor = Drawing.Color.White
        PictureBox12.Visible = False
    End Sub

    Private Sub Label9_MouseEnter(sender As Object, e As EventArgs) Handles Label9.MouseEnter
        ' Same group pattern: Label9 with CheckBox3 and PictureBox10, which is the hood option
        ' that FindHood may uncheck.
        Label9.BackColor = Drawing.Color.LightBlue
        CheckBox3.BackColor = Drawing.Color.LightBlue
        PictureBox10.Visible = True
    End Sub

    Private Sub Label9_MouseLeave(sender As Object, e As EventArgs) Handles Label9.MouseLeave
        Label9.BackColor = Drawing.Color.White
        CheckBox3.BackColor = Drawing.Color.White
        PictureBox10.Visible = False
    End Sub

    Private Sub Label11_Click(sender As Object, e As EventArgs) Handles Label11.Click

    End Sub

    Private Sub Label11_MouseEnter(sender As Object, e As EventArgs) Handles Label11.MouseEnter
        ' Label11 groups with CheckBox5 and PictureBox11, which is the door-rail option that
        ' FindDoorRails may uncheck.
        Label11.BackColor = Drawing.Color.LightBlue
        CheckBox5.BackColor = Drawing.Color.LightBlue
        PictureBox11.Visible = True
    End Sub

    Private Sub Label11_MouseLeave(sender As Object, e As EventArgs) Handles Label11.MouseLeave
        Label11.BackColor = Drawing.Color.White
        CheckBox5.BackColor = Drawing.Color.White
        PictureBox11.Visible = False
    End Sub

    Private Sub Label12_Click(sender As Object, e As EventArgs) Handles Label12.Click

    End Sub

    Private Sub Label12_MouseEnter(sender As Object, e As EventArgs) Handles Label12.MouseEnter
        ' Label12 groups with CheckBox6 and PictureBox13.
        Label12.BackColor = Drawing.Color.LightBlue
        CheckBox6.BackColor = Drawing.Color.LightBlue
        PictureBox13.Visible = True
    End Sub

    Private Sub Label12_MouseLeave(sender As Object, e As EventArgs) Handles Label12.MouseLeave
        Label12.BackColor = Drawing.Color.White
        CheckBox6.BackColor = Drawing.Color.White
        PictureBox13.Visible = False
    End Sub

    Private Sub Label13_Click(sender As Object, e As EventArgs) Handles Label13.Click

    End Sub

    Private Sub Label13_MouseEnter(sender As Object, e As EventArgs) Handles Label13.MouseEnter
        ' Label13 groups with CheckBox7 and PictureBox14.
        Label13.BackColor = Drawing.Color.LightBlue
        CheckBox7.BackColor = Drawing.Color.LightBlue
        PictureBox14.Visible = True
    End Sub

    Private Sub Label13_MouseLeave(sender As Object, e As EventArgs) Handles Label13.MouseLeave
        Label13.BackColor = Drawing.Color.White
        CheckBox7.BackColor = Drawing.Color.White
        PictureBox14.Visible = False
    End Sub

    Private Sub Label18_Click(sender As Object, e As EventArgs) Handles Label18.Click

    End Sub

    Private Sub Label18_MouseEnter(sender As Object, e As EventArgs) Handles Label18.MouseEnter
        ' Label18 groups with CheckBox2 and PictureBox15.
        Label18.BackColor = Drawing.Color.LightBlue
        CheckBox2.BackColor = Drawing.Color.LightBlue
        PictureBox15.Visible = True
    End Sub

    Private Sub Label18_MouseLeave(sender As Object, e As EventArgs) Handles Label18.MouseLeave
        Label18.BackColor = Drawing.Color.White
        CheckBox2.BackColor = Drawing.Color.White
        PictureBox15.Visible = False
    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click

    End Sub

    Private Sub Label6_MouseEnter(sender As Object, e As EventArgs) Handles Label6.MouseEnter
        ' Label6 pairs with ComboBox5 rather than with a check box. Only the label is recoloured,
        ' and ComboBox5 keeps its own background both here and in its own handlers.
        Label6.BackColor = Drawing.Color.LightBlue
        PictureBox16.Visible = True
    End Sub

    Private Sub Label6_MouseLeave(sender As Object, e As EventArgs) Handles Label6.MouseLeave
        Label6.BackColor = Drawing.Color.White
        PictureBox16.Visible = False
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged

    End Sub

    ''' <summary>
    ''' Mirror of the Label7 handlers, so this highlight also covers the label.
    ''' </summary>
    Private Sub CheckBox1_MouseEnter(sender As Object, e As EventArgs) Handles CheckBox1.MouseEnter
        Label7.BackColor = Drawing.Color.LightBlue
        CheckBox1.BackColor = Drawing.Color.LightBlue
        PictureBox12.Visible = True
    End Sub

    Private Sub CheckBox1_MouseLeave(sender As Object, e As EventArgs) Handles CheckBox1.MouseLeave
        Label7.BackColor = Drawing.Color.White
        CheckBox1.BackColor = Drawing.Color.White
        PictureBox12.Visible = False
    End Sub

    Private Sub CheckBox3_MouseEnter(sender As Object, e As EventArgs) Handles CheckBox3.MouseEnter
        Label9.BackColor = Drawing.Color.LightBlue
        CheckBox3.BackColor = Drawing.Color.LightBlue
        PictureBox10.Visible = True
    End Sub

    Private Sub CheckBox3_MouseLeave(sender As Object, e As EventArgs) Handles CheckBox3.MouseLeave
        Label9.BackColor = Drawing.Color.White
        CheckBox3.BackColor = Drawing.Color.White
        PictureBox10.Visible = False
    End Sub

    ''' <summary>
    ''' Also empty, so unchecking CheckBox5 in FindDoorRails triggers nothing further.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox5.CheckedChanged

    End Sub

    Private Sub CheckBox5_MouseEnter(sender As Object, e As EventArgs) Handles CheckBox5.MouseEnter
        Label11.BackColor = Drawing.Color.LightBlue
        CheckBox5.BackColor = Drawing.Color.LightBlue
        PictureBox11.Visible = True
    End Sub

    Private Sub CheckBox5_MouseLeave(sender As Object, e As EventArgs) Handles CheckBox5.MouseLeave
        Label11.BackColor = Drawing.Color.White
        CheckBox5.BackColor = Drawing.Color.White
        PictureBox11.Visible = False
    End Sub

    Private Sub CheckBox6_MouseEnter(sender As Object, e As EventArgs) Handles CheckBox6.MouseEnter
        Label12.BackColor = Drawing.Color.LightBlue
        CheckBox6.BackColor = Drawing.Color.LightBlue
        PictureBox13.Visible = True
    End Sub

    Private Sub CheckBox6_MouseLeave(sender As Object, e As EventArgs) Handles CheckBox6.MouseLeave
        Label12.BackColor = Drawing.Color.White
        CheckBox6.BackColor = Drawing.Color.White
        PictureBox13.Visible = False
    End Sub

    Private Sub CheckBox7_MouseEnter(sender As Object, e As EventArgs) Handles CheckBox7.MouseEnter
        Label13.BackColor = Drawing.Color.LightBlue
        CheckBox7.BackColor = Drawing.Color.LightBlue
        PictureBox14.Visible = True
    End Sub

    Private Sub CheckBox7_MouseLeave(sender As Object, e As EventArgs) Handles CheckBox7.MouseLeave
        Label13.BackColor = Drawing.Color.White
        CheckBox7.BackColor = Drawing.Color.White
        PictureBox14.Visible = False
    End Sub

    Private Sub CheckBox2_MouseEnter(sender As Object, e As EventArgs) Handles CheckBox2.MouseEnter
        Label18.BackColor = Drawing.Color.LightBlue
        CheckBox2.BackColor = Drawing.Color.LightBlue
        PictureBox15.Visible = True
    End Sub

    Private Sub CheckBox2_MouseLeave(sender As Object, e As EventArgs) Handles CheckBox2.MouseLeave
        Label18.BackColor = Drawing.Color.White
        CheckBox2.BackColor = Drawing.Color.White
        PictureBox15.Visible = False
    End Sub

    ''' <summary>
    ''' Shows the Label6 picture while the pointer is over the combo box itself. The combo box
    ''' colour is left unchanged.
    ''' </summary>
    Private Sub ComboBox5_MouseEnter(sender As Object, e As EventArgs) Handles ComboBox5.MouseEnter
        Label6.BackColor = Drawing.Color.LightBlue
        PictureBox16.Visible = True
    End Sub

    Private Sub ComboBox5_MouseLeave(sender As Object, e As EventArgs) Handles ComboBox5.MouseLeave
        Label6.BackColor = Drawing.Color.White
        PictureBox16.Visible = False
    End Sub

    Private Sub TabPage1_Click(sender As Object, e As EventArgs) Handles TabPage1.Click

    End Sub

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components is only disposed on an explicit dispose (disposing True). It is skipped
            ' if the designer never created it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally, so the base form is disposed even if disposing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
