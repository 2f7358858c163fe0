''' <summary>
''' Drives Button1, Button2 and the entry buttons of a shown Form1 and compares the lines of
''' TextBox1 with the expected articles. The tests rely on i persisting between clicks, on Button2
''' emptying it, and on the fixed order in which Button1 appends lines. Message boxes are closed and
''' counted by Driver, so a test can also assert how many warnings a click shows.
''' </summary>
Public Class SpecificationTests
    <Fact>
    Sub ListsEnclosureFlangesOptionsAndMountingByBlock()
        Using f = Opened()
            Cabinet(f, "Стандартный", "300", "1000", "800")
            For Each box In {f.CheckBox2, f.CheckBox5, f.CheckBox7, f.CheckBox1, f.CheckBox6}
                box.Checked = True
            Next
            Pick(f.ComboBox5, "настенные, до 100 кг")
            ' All three sizes are set, so Button1's own missing-size warning is not among the one
            ' expected box.
            Assert.Equal(1, Boxes(AddressOf f.Button1.PerformClick))
            ' The order follows Button1: b, then c and c1 (both R5FPST01, because R5ST1083 is an
            ' 800-wide entry), then d, then the fixed articles for CheckBox7, CheckBox1 and
            ' CheckBox6, and p, R5S100, last.
            Dim block = {"R5ST1083", "R5FPST01", "R5FPST01", "R5A55", "R5A31", "R5LEST160", "R5FLS01", "R5S100"}
            Assert.Equal(block, f.TextBox1.Lines)
            Assert.True(f.GroupBox3.Visible)
            f.Button1.PerformClick()
            ' i persists, so the second click appends the same block after one empty line.
            Assert.Equal(block.Concat({""}).Concat(block), f.TextBox1.Lines)
            f.Button2.PerformClick()
            f.CheckBox2.Checked = False
            f.Button1.PerformClick()
            ' Except removes both R5FPST01 lines. Because Button2 emptied i, the block starts
            ' fresh instead of following the earlier ones.
            Assert.Equal(block.Except({"R5FPST01"}), f.TextBox1.Lines)
        End Using
        Using f = Opened()
            Cabinet(f, "С внутренней дверью", "200", "500", "400")
            f.CheckBox3.Checked = True
            f.Button1.PerformClick()
            ' The hood line y (R5TT042) comes before the inner-door line z (R5IE54), because
            ' Button1 appends the door-variant lines last.
            Assert.Equal({"R5ST0542", "R5TT042", "R5IE54"}, f.TextBox1.Lines)
        End Using
    End Sub

    <Fact>
    Sub SizeWithoutFlangeHoodOrRailsRefusesEach()
        Using f = Opened()
            Cabinet(f, "Стандартный", "150", "300", "300")
            f.CheckBox2.Checked = True
            f.CheckBox3.Checked = True
            f.CheckBox5.Checked = True
            ' The test expects three warnings for these sizes, one for each of the flange, hood
            ' and rails. It also expects all three boxes to end up unchecked, so only b is listed.
            Assert.Equal(3, Boxes(AddressOf f.Button1.PerformClick))
            Assert.False(f.CheckBox2.Checked Or f.CheckBox3.Checked Or f.CheckBox5.Checked)
            Assert.Equal({"R5ST0331"}, f.TextBox1.Lines)
        End Using
    End Sub

    <Fact>
    Sub MissingSizeWarnsAndDropsEarlierBlocks()
        Using f = Opened()
            Cabinet(f, "Стандартный", "200", "500", "400")
            f.Button1.PerformClick()
            f.Button1.PerformClick()
            ' Depth 150 clears the width, so Button1 reaches the missing-size check, which empties
            ' i and with it both earlier blocks.
            Pick(f.ComboBox4, "150")
            Assert.Equal(1, Boxes(AddressOf f.Button1.PerformClick))
            Assert.Equal("", f.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Sub UnlistedChoiceListsNoEarlierArticle()
        Using f = Opened()
            Cabinet(f, "Стандартный", "200", "500", "400")
            f.CheckBox2.Checked = True
            f.Button1.PerformClick()
            f.Button2.PerformClick()
            Pick(f.ComboBox7, "С панелью для модульного оборудования")
            Pick(f.ComboBox3, "20 (2x10)")
            f.Button1.PerformClick()
            ' Trim drops the line breaks that empty values leave behind. Only g's R5TM43 is
            ' expected, so neither the earlier enclosure article nor the earlier flange line may
            ' come back.
            Assert.Equal("R5TM43", f.TextBox1.Text.Trim())
            f.Button2.PerformClick()
            Pick(f.ComboBox3, "другое")
            ' With "другое" no article is expected, so g must not keep R5TM43 from the previous
            ' count.
            f.Button1.PerformClick()
            Assert.Equal("", f.TextBox1.Text.Trim())
        End Using
        Using f = Opened()
            Cabinet(f, "С внутренней дверью", "200", "500", "400")
            f.CheckBox3.Checked = True
            f.CheckBox5.Checked = True
            f.Button1.PerformClick()
            f.Button2.PerformClick()
            ' Writing Text directly sets sizes the lists do not offer. 250, 900 and 300 match no
            ' FindEnclosure entry, so b is empty, and the first click's hood, rails and inner-door
            ' lines are expected not to carry over.
            f.ComboBox4.Text = "250"
            f.ComboBox1.Text = "900"
            f.ComboBox2.Text = "300"
            f.Button1.PerformClick()
            Assert.Equal("", f.TextBox1.Text.Trim())
        End Using
    End Sub

    <Fact>
    Sub ClearStartsAFreshList()
        Using f = Opened()
            Cabinet(f, "Стандартный", "200", "500", "400")
            f.Button1.PerformClick()
            f.Button2.PerformClick()
            Assert.Equal("", f.TextBox1.Text)
            f.Button1.PerformClick()
            ' After Button2 the next click lists only its own single line, with no empty separator
            ' line in front.
            Assert.Equal({"R5ST0542"}, f.TextBox1.Lines)
        End Using
    End Sub

    <Fact>
    Sub PostMountingFollowsWidth()
        Using f = Opened()
            Cabinet(f, "Стандартный", "200", "500", "300")
            Pick(f.ComboBox5, "к столбам")
            ' The width pick also runs the mounting handler, which handles ComboBox2 as well, so d
            ' becomes R5FB400 without picking the mounting again.
            Pick(f.ComboBox2, "400")
            f.Button1.PerformClick()
            Assert.Equal({"R5ST0542", "R5FB400"}, f.TextBox1.Lines)

            f.Button2.PerformClick()
            Pick(f.ComboBox4, "150")
            Pick(f.ComboBox1, "300")
            Pick(f.ComboBox2, "250")
            f.Button1.PerformClick()
            ' Width 250 gives R5ST0391 (03 for height 300, 9 for width 250, 1 for depth 150), and
            ' d's notice text is listed as if it were an article.
            Assert.Equal({"R5ST0391", "для выбранной ширины отсутсвует крепление к столбам"}, f.TextBox1.Lines)
        End Using
    End Sub

    <Fact>
    Sub EntriesAddTheirArticleAndQuantity()
        Using f = Opened()
            Pick(f.ComboBox13, "d = 8–12 мм (M20)")
            f.TextBox2.Text = "4"
            f.Button3.PerformClick()
            Pick(f.ComboBox11, "d = 9–14 мм (PG 16)")
            f.TextBox3.Text = "3"
            f.Button6.PerformClick()
            Pick(f.ComboBox6, "6 вводов IP65")
            f.TextBox4.Text = "2"
            f.Button8.PerformClick()
            Pick(f.ComboBox6, "6 вводов IP65")
            f.Button8.PerformClick()
            ' The leading empty line shows that each entry begins with a line break. The last
            ' entry has no quantity because TextBox4 was emptied by the previous Button8 click.
            Assert.Equal({"", "R5BCM20, 4 шт", "52900, 3 шт", "R5HTC03, 2 шт", "R5HTC03"}, f.TextBox1.Lines)
            Dim listed = f.TextBox1.Text
            f.Button3.PerformClick()
            f.Button6.PerformClick()
            f.Button8.PerformClick()
            ' With nothing picked, each button adds at most trailing whitespace and changes no
            ' listed line.
            Assert.Equal(listed, f.TextBox1.Text.TrimEnd())
            Assert.Equal("", f.ComboBox13.Text & f.TextBox2.Text & f.ComboBox11.Text & f.TextBox3.Text & f.ComboBox6.Text & f.TextBox4.Text)
        End Using
    End Sub
End Class
