''' <summary>
''' Checks the form's initial state, the pictures and help shown for each choice, and how the
''' module-count list responds to the cabinet type. Mouse hovering is simulated by calling Control's
''' protected handlers through reflection, so the form's MouseEnter and MouseLeave handlers run
''' without a real pointer.
''' </summary>
Public Class StartTests
    <Fact>
    Sub TypeShowsItsPictureUnlocksSizesAndFillsCounts()
        Using f = Opened()
            Assert.Equal(6, f.ComboBox7.Items.Count)
            Assert.Equal({"200", "300", "400", "500", "600", "700", "800", "1000", "1200", "1400"}, Items(f.ComboBox1))
            ' The types and heights are filled at start, but all three size lists stay disabled
            ' until a type is picked.
            Assert.False(f.ComboBox4.Enabled Or f.ComboBox1.Enabled Or f.ComboBox2.Enabled)

            Pick(f.ComboBox7, "Стандартный")
            ' Each type shows only its own picture: ST for the standard type, PictureBox3 for the
            ' rotating frame.
            Assert.Equal({True, False, False, False}, {f.ST.Visible, f.PictureBox1.Visible, f.PictureBox2.Visible, f.PictureBox3.Visible})
            Assert.True(f.ComboBox4.Enabled And f.ComboBox1.Enabled And f.ComboBox2.Enabled)
            Assert.Equal("Модулей, шт", f.Label3.Text)
            Assert.Equal({"другое", "20 (2x10)", "32 (2x16)", "30 (3x10)", "48 (3x16)", "63 (3x21)", "64 (4x16)", "84 (4x21)", "78 (3x26)", "104 (4x26)", "130 (5x26)", "156 (6x26)"}, Items(f.ComboBox3))

            Pick(f.ComboBox7, "С поворотной рамой для 19'' оборудования")
            Assert.Equal({False, False, False, True}, {f.ST.Visible, f.PictureBox1.Visible, f.PictureBox2.Visible, f.PictureBox3.Visible})
            ' Label3 and the contents of ComboBox3 switch from module counts to units with the
            ' type.
            Assert.Equal("Юнитов", f.Label3.Text)
            Assert.Equal({"3U", "6U", "9U", "12U", "15U"}, Items(f.ComboBox3))
        End Using
    End Sub

    <Fact>
    Sub HoverShowsHelpPictureAndHighlight()
        Using f = Opened()
            ' Hovering either the label or the checkbox is expected to highlight both of them and
            ' show PictureBox10, and leaving either one is expected to undo all three changes.
            For Each control As Control In {f.Label9, f.CheckBox3}
                Assert.Equal(Color.White, f.Label9.BackColor)
                Hover(control, "OnMouseEnter")
                Assert.True(f.PictureBox10.Visible)
                Assert.Equal({Color.LightBlue, Color.LightBlue}, {f.Label9.BackColor, f.CheckBox3.BackColor})
                Hover(control, "OnMouseLeave")
                Assert.False(f.PictureBox10.Visible)
                Assert.Equal({Color.White, Color.White}, {f.Label9.BackColor, f.CheckBox3.BackColor})
            Next
        End Using
    End Sub

    ''' <summary>
    ''' OnMouseEnter and OnMouseLeave are protected instance members, so they are found with the
    ''' NonPublic and Instance flags and invoked on the control with EventArgs.Empty.
    ''' </summary>
    Private Shared Sub Hover(control As Control, method As String)
        GetType(Control).GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
    End Sub
End Class
