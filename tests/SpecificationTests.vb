Public Class SpecificationTests
    <Fact>
    Sub WidthChangeRecomputesPostMounting()
        Using f = Opened()
            Cabinet(f, "Стандартный", "200", "500", "300")
            Pick(f.ComboBox5, "к столбам")
            Pick(f.ComboBox2, "400")
            f.Button1.PerformClick()
            Assert.Equal({"R5ST0542", "R5FB400"}, f.TextBox1.Lines)
        End Using
    End Sub
End Class
