''' <summary>
''' Checks how the cabinet size lists respond to the type, door and module count picked before them.
''' Every pick goes through Pick, so the form's SelectedIndexChanged handlers fill, clear and lock
''' the later lists just as a user's choice would.
''' </summary>
Public Class SizeTests
    <Fact>
    Sub DoorOffersDepthsOfType()
        Using f = Opened()
            Pick(f.ComboBox7, "Стандартный")
            Pick(f.ComboBox8, "Одностворчатая")
            Assert.Equal({"150", "200", "250", "300", "400"}, Items(f.ComboBox4))
            Pick(f.ComboBox7, "С внутренней дверью")
            ' After a type change the depth list stays empty until the door is picked again, so
            ' the door pick is what refills it.
            Assert.Empty(Items(f.ComboBox4))
            Pick(f.ComboBox8, "Одностворчатая")
            Assert.Equal({"200", "250", "300", "400"}, Items(f.ComboBox4))
        End Using
    End Sub

    <Fact>
    Sub HeightOffersWidthsOfTypeAndDepth()
        Using f = Opened()
            Cabinet(f, "С внутренней дверью", "200", "500", "400")
            Assert.Equal({"300", "400", "500"}, Items(f.ComboBox2))
            Cabinet(f, "Стандартный", "200", "500", "400")
            Assert.Equal({"300", "400", "500", "600"}, Items(f.ComboBox2))
        End Using
    End Sub

    <Fact>
    Sub DepthChangeRebuildsWidths()
        Using f = Opened()
            Cabinet(f, "Стандартный", "200", "500", "400")
            Pick(f.ComboBox4, "150")
            ' Only 300 fits depth 150, and the width 400 chosen earlier is expected to be cleared,
            ' not kept.
            Assert.Equal({"300"}, Items(f.ComboBox2))
            Assert.Equal("", f.ComboBox2.Text)
        End Using
    End Sub

    <Fact>
    Sub CountSetsAndLocksSizes()
        Using f = Opened()
            Pick(f.ComboBox7, "С панелью для модульного оборудования")
            Pick(f.ComboBox8, "Одностворчатая")
            ' Count 48 (3x16) sets depth 200, height 500 and width 400, which FindEnclosure turns
            ' into R5ST0542. Button1 then appends g, R5TM54, for the module-panel type.
            Pick(f.ComboBox3, "48 (3x16)")
            f.Button1.PerformClick()
            Assert.Equal({"R5ST0542", "R5TM54"}, f.TextBox1.Lines)
            Assert.Equal({"200", "500", "400"}, {f.ComboBox4.Text, f.ComboBox1.Text, f.ComboBox2.Text})
            Assert.False(f.ComboBox4.Enabled Or f.ComboBox1.Enabled Or f.ComboBox2.Enabled)
            Pick(f.ComboBox3, "другое")
            Assert.True(f.ComboBox4.Enabled And f.ComboBox1.Enabled And f.ComboBox2.Enabled)

            f.Button2.PerformClick()
            Pick(f.ComboBox7, "С поворотной рамой для 19'' оборудования")
            Pick(f.ComboBox8, "Одностворчатая")
            ' 9U leads to R5ST0669, which by FindEnclosure's code scheme means height 600, width
            ' 600 and depth 250 (the 9 stands for 250).
            Pick(f.ComboBox3, "9U")
            f.Button1.PerformClick()
            Assert.Equal({"R5ST0669", "R5TIE660"}, f.TextBox1.Lines)
            Pick(f.ComboBox7, "Стандартный")
            Assert.True(f.ComboBox4.Enabled And f.ComboBox1.Enabled And f.ComboBox2.Enabled)
        End Using
    End Sub
End Class
