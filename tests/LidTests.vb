''' <summary>
''' Checks the lid tab of a shown Form1 through Driver's Opened and Pick, so that the form's own
''' selection handlers run. The lid choice in ComboBox17 should show exactly one of PictureBox8 and
''' PictureBox9, and the three size lists narrow one another until TextBox13 shows a height.
''' </summary>
Public Class LidTests
    <Fact>
    Sub LidShowsItsPicture()
        Using f = Opened()
            f.TabControl1.SelectedTab = f.TabPage2
            Pick(f.ComboBox17, "с непрозрачной крышкой")
            Assert.Equal({True, False}, {f.PictureBox8.Visible, f.PictureBox9.Visible})
            Pick(f.ComboBox17, "с прозрачной крышкой")
            Assert.Equal({False, True}, {f.PictureBox8.Visible, f.PictureBox9.Visible})
        End Using
    End Sub

    <Fact>
    Sub SizesOfferWhatFitsAndGiveHeight()
        Using f = Opened()
            Pick(f.ComboBox18, "300")
            Assert.True(f.ComboBox19.Enabled)
            Assert.Equal({"150", "200"}, Items(f.ComboBox19))
            Pick(f.ComboBox19, "150")
            Assert.Equal({"21", "35"}, Items(f.ComboBox20))
            Pick(f.ComboBox20, "35")
            Assert.Equal("160", f.TextBox13.Text)

            ' Width 400 is expected to disable ComboBox19 and set it to 300, while ComboBox20
            ' still offers 21 and 35.
            Pick(f.ComboBox18, "400")
            Assert.False(f.ComboBox19.Enabled)
            Assert.Equal("300", f.ComboBox19.Text)
            Assert.Equal({"21", "35"}, Items(f.ComboBox20))
            Pick(f.ComboBox20, "21")
            Assert.Equal("146", f.TextBox13.Text)
        End Using
    End Sub
End Class
