''' <summary>
''' Exercises the Hammaddeler table window as each menu item opens it. The tests cover preselecting
''' feeds already in the ration, filtering by class and name, the detailed view toggle and saving
''' back to each menu's file. They also cover the nutrient calculation on DataGridView4 and adding a
''' feed row from it. Analiz fills the eight analysis rows and the group, and Sonuclar reads back
''' the five result rows 8 to 12 in order.
''' </summary>
Public Class HammaddelerTests

    Private Function Gorunenler(ByVal tablo As Hammaddeler) As String()
        ' Returns the column 1 names of the rows the filter left visible, in grid order.
        Return tablo.DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.Visible).Select(Function(r) CStr(r.Cells(1).Value)).ToArray()
    End Function

    <Fact>
    Public Sub Tablo_kisa_listede_acilir_ve_rasyondaki_yemler_secili_gelir()
        Hazirla()
        Form1.DataGridView1.Rows.Add("Mısır")
        Dim tablo As Hammaddeler = TabloAc(Form1.SağmalDönemToolStripMenuItem)
        Assert.Equal({"Arpa", "Mısır"}, Isimler(tablo))
        ' Mısır was added to the ration first, so it alone arrives ticked in column 0.
        Assert.Equal({False, True}, tablo.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CBool(r.Cells(0).Value)).ToArray())
        Assert.False(tablo.DataGridView1.Columns(6).Visible)
        Assert.True(tablo.DataGridView1.Columns(1).ReadOnly)
        Assert.Equal("HEPSİ", tablo.ComboBox1.Text)
    End Sub

    <Fact>
    Public Sub Sinif_ve_isimle_suzulur_ve_gorunen_satirlar_sirayla_boyanir()
        Hazirla()
        TabloYaz("yem.xml", "Arpa", "Tuz", "Mısır", "Kaya Tuzu")
        Dim tablo As Hammaddeler = TabloAc(Form1.SağmalDönemToolStripMenuItem)

        tablo.ComboBox1.SelectedItem = "Vit ve Min Kaynakları"
        tablo.TextBox1.Text = "a"
        ' Class and name text combine, so only a feed in that class whose name contains "a" stays
        ' visible.
        Assert.Equal({"Kaya Tuzu"}, Gorunenler(tablo))

        tablo.ComboBox1.SelectedItem = "HEPSİ"
        tablo.TextBox1.Text = "r"
        Assert.Equal({"Arpa", "Mısır"}, Gorunenler(tablo))
        ' Rows 0 and 2 are the first and second visible rows once Tuz is hidden, so differing
        ' colours show that shading follows the visible rows.
        Assert.NotEqual(tablo.DataGridView1.Rows(0).InheritedStyle.BackColor, tablo.DataGridView1.Rows(2).InheritedStyle.BackColor)
    End Sub

    <Fact>
    Public Sub Ayrintili_gorunum_formu_genisletir_ve_ismi_acar()
        Hazirla()
        Dim tablo As Hammaddeler = TabloAc(Form1.BesiToolStripMenuItem)
        tablo.CheckBox1.Checked = True
        ' Ticking the box widens the form to 900, shows the analysis grid and makes names
        ' editable; unticking reverses all three.
        Assert.Equal(900, tablo.Width)
        Assert.True(tablo.DataGridView4.Visible)
        Assert.False(tablo.DataGridView1.Columns(1).ReadOnly)
        tablo.CheckBox1.Checked = False
        Assert.Equal(285, tablo.Width)
        Assert.False(tablo.DataGridView4.Visible)
        Assert.True(tablo.DataGridView1.Columns(1).ReadOnly)
    End Sub

    <Fact>
    Public Sub Kaydet_tabloyu_kendi_dosyasina_yazar_eskisini_product1_yapar_ve_tablo_yeniden_acilir()
        Hazirla()
        Dim menuler As ToolStripMenuItem() = {Form1.SağmalDönemToolStripMenuItem, Form1.BesiToolStripMenuItem, Form1.KuruDönemToolStripMenuItem, Form1.DiğerYemlerToolStripMenuItem}
        Dim adlar As String() = {"yem.xml", "yem1.xml", "yem2.xml", "yem3.xml"}
        For i As Integer = 0 To 3
            Dim tablo As Hammaddeler = TabloAc(menuler(i))
            Dim ad As String = adlar(i)
            Dim eski As String = IO.File.ReadAllText(Dosya(ad))
            tablo.DataGridView1.Rows(0).Cells(1).Value = "Yeni Yem"
            ' The Kaydet button is expected to write the edited table to the menu's own file and
            ' to copy that file's previous text to product1.xml.
            tablo.Button4.PerformClick()

            Dim satirlar = XDocument.Load(Dosya(ad)).Root.Elements("row")
            Assert.Equal(Isimler(tablo), satirlar.Select(Function(r) r.Elements("cell").First().Value).ToArray())
            Assert.Equal("Yeni Yem", satirlar.First().Elements("cell").First().Value)
            Assert.Equal(eski, IO.File.ReadAllText(Dosya("product1.xml")))
            Assert.Equal(Isimler(tablo), Isimler(TabloAc(menuler(i))))
        Next
    End Sub

    Private Sub Analiz(ByVal tablo As Hammaddeler, ByVal grup As String)
        ' Rows 0 to 7 receive these analysis figures, with row 0 at 90 as the base for every
        ' percentage.
        Dim degerler As String() = {"90", "20", "10", "3", "6", "30", "15", "20"}
        For i As Integer = 0 To 7
            tablo.DataGridView4.Rows(i).Cells(0).Value = degerler(i)
        Next
        tablo.ComboBox4.Text = grup
    End Sub

    Private Function Sonuclar(ByVal tablo As Hammaddeler) As Object()
        Return Enumerable.Range(8, 5).Select(Function(i) tablo.DataGridView4.Rows(i).Cells(0).Value).ToArray()
    End Function

    <Fact>
    Public Sub Hesapla_grubun_katsayilariyla_hesaplar_grupsuz_dokunmaz()
        Hazirla()
        Dim tablo As Hammaddeler = TabloAc(Form1.BesiToolStripMenuItem)
        tablo.CheckBox1.Checked = True
        Assert.Equal({"Kuru Madde", "Ham Protein", "Ham Selüloz", "Ham Yağ", "Ham Kül", "NDF", "ADF", "Nişasta", "PDIN", "PDIE", "PDIA", "UFL", "UFV"},
                     tablo.DataGridView4.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.HeaderCell.Value)).ToArray())

        ' Group 1 worked out by hand: PDIA = 20 * 1,11 * 0,29 * 91 / 10, PDIN = PDIA + 20 * (1 - 1,11 * 0,29) * 4,608, ...
        Analiz(tablo, "1")
        tablo.Button2.PerformClick()
        ' The expected strings use a comma as the decimal separator, matching ToString("0.00")
        ' under such a culture.
        Assert.Equal({"136,70", "104,17", "58,59", "0,80", "0,74"}, Sonuclar(tablo))

        For Each bos As String In {"", "0", "72"}
            Analiz(tablo, bos)
            ' Row 0 changes to 50 so that any real recalculation would alter the outputs, so
            ' unchanged values show that an empty group, "0" and group 72 write nothing.
            tablo.DataGridView4.Rows(0).Cells(0).Value = "50"
            tablo.Button2.PerformClick()
            Assert.Equal({"136,70", "104,17", "58,59", "0,80", "0,74"}, Sonuclar(tablo))
        Next
    End Sub

    <Fact>
    Public Sub Hamadde_ekle_kutularin_ve_hesabin_degerleriyle_satir_ekler()
        Hazirla()
        Dim tablo As Hammaddeler = TabloAc(Form1.DiğerYemlerToolStripMenuItem)
        tablo.CheckBox1.Checked = True
        tablo.ComboBox2.SelectedItem = "Protein Kaynakları"
        tablo.ComboBox3.SelectedItem = "Kesif"
        Analiz(tablo, "1")

        tablo.Button5.PerformClick()
        Dim satir As DataGridViewRow = tablo.DataGridView1.Rows(2)
        ' With no calculation run yet, the added row holds "0" in its name, PDIN and UFV cells.
        Assert.Equal(New Object() {"0", "0", "0"}, {satir.Cells(1).Value, satir.Cells(8).Value, satir.Cells(12).Value})

        tablo.Button2.PerformClick()
        tablo.Button5.PerformClick()
        satir = tablo.DataGridView1.Rows(3)
        Assert.Equal(4, tablo.DataGridView1.Rows.Count)
        Assert.Equal(False, satir.Cells(0).Value)
        ' After the calculation, the new row carries the five results in cells 8 to 12, in the
        ' same order as rows 8 to 12.
        Assert.Equal(Sonuclar(tablo), Enumerable.Range(8, 5).Select(Function(i) satir.Cells(i).Value).ToArray())
        ' Cells 28, 29 and 34 take the two chosen combo box items and the group number, and cell
        ' 42 holds "0".
        Assert.Equal(New Object() {"Protein Kaynakları", "Kesif", "1"}, {satir.Cells(28).Value, satir.Cells(29).Value, satir.Cells(34).Value})
        Assert.Equal("0", satir.Cells(42).Value)
    End Sub

End Class
