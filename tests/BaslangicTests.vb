''' <summary>
''' Checks that the main form opens titled Rasyon with its 35-row nutrient grid running from AsFed
''' to A, and that the Besi menu item opens a visible table of three feeds.
''' </summary>
Public Class BaslangicTests

    <Fact>
    Public Sub Form1_rasyon_tablosuyla_acilir_ve_menusu_tabloyu_acar()
        Hazirla()
        Assert.Equal("Rasyon", Form1.Text)
        Assert.Equal(35, Form1.DataGridView2.Rows.Count)
        Assert.Equal("AsFed", Form1.DataGridView2.Rows(0).Cells(0).Value)
        Assert.Equal("A", Form1.DataGridView2.Rows(34).Cells(0).Value)

        Dim tablo As Hammaddeler = TabloAc(Form1.BesiToolStripMenuItem)
        Assert.True(tablo.Visible)
        Assert.Equal({"Buğday Kepeği", "Arpa", "Buğday Samanı"}, Isimler(tablo))
        Assert.Equal("6,5", tablo.DataGridView1.Rows(0).Cells(6).Value)
    End Sub

End Class
