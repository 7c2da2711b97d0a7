''' <summary>
''' Drives the program's forms as a user would, through menu and button clicks on Form1's default
''' instance, then checks Form1's ration grid and the table files written beside the program. Each
''' test first calls Hazirla, which resets the culture, closes every form and rewrites the feed
''' tables. Yanitla answers the modal dialogs that a click opens, so that the click can return.
''' </summary>
Public Class RasyonTests

    ''' <summary>
    ''' First throws when no row has this name in its first cell, so the test fails at this point.
    ''' </summary>
    Private Function Satir(ByVal isim As String) As DataGridViewRow
        Return Form1.DataGridView2.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = isim)
    End Function

    ' Clicks the button and answers the modal dialogs (InputBox, MsgBox) it opens from a Windows Forms
    ' timer: types the text where the dialog has a box and presses its accept button. Returns their captions.
    Private Function Yanitla(ByVal dugme As Button, ByVal metin As String) As List(Of String)
        Dim gorulen As New List(Of String)
        ' PerformClick blocks while a dialog is modal, so the answers must come from timer ticks,
        ' which run inside the dialog's own message loop.
        Dim zamanlayici As New Timer With {.Interval = 100}
        AddHandler zamanlayici.Tick,
            Sub()
                ' The list is copied because pressing accept closes the form and changes OpenForms
                ' during the loop.
                For Each pencere As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If pencere.Modal Then
                        For Each kutu As TextBox In pencere.Controls.OfType(Of TextBox)()
                            kutu.Text = metin
                        Next
                        gorulen.Add(pencere.Text)
                        CType(pencere.AcceptButton, Button).PerformClick()
                    End If
                Next
            End Sub
        zamanlayici.Start()
        dugme.PerformClick()
        ' Disposing stops the timer, so no later tick answers dialogs from the next click.
        zamanlayici.Dispose()
        Return gorulen
    End Function

    <Fact>
    Public Sub Kesif_yem_bilgileri_rasyonun_sinirlarini_yazar_ve_degerleri_saklar()
        Hazirla()
        Form1.KesifYemBilgileriToolStripMenuItem.PerformClick()
        Dim kesif As Form12 = Application.OpenForms.OfType(Of Form12)().Single()
        kesif.Button1.PerformClick()

        ' AsFed cells hold Integers, while the limits typed in the boxes are stored as text in
        ' column 1. Column 2 holds a Single, for example "19" gives 20 and "0,88" gives 1.78.
        Assert.Equal(New Object() {100, 100, 100}, {Satir("AsFed").Cells(1).Value, Satir("AsFed").Cells(2).Value, Satir("AsFed").Cells(4).Value})
        Assert.Equal(New Object() {"88", 100.0F}, {Satir("Kuru Madde").Cells(1).Value, Satir("Kuru Madde").Cells(2).Value})
        Assert.Equal(New Object() {"19", 20.0F}, {Satir("Ham Protein").Cells(1).Value, Satir("Ham Protein").Cells(2).Value})
        Assert.Equal(New Object() {"0,88", 1.78F}, {Satir("UFL").Cells(1).Value, Satir("UFL").Cells(2).Value})
        Assert.Equal(New Object() {"0,35", 0.45F}, {Satir("Sodyum").Cells(1).Value, Satir("Sodyum").Cells(2).Value})
        Assert.Equal(New Object() {True, True}, {Satir("PDIN").Cells(5).Value, Satir("PDIN").Cells(6).Value})
        Assert.Equal(New Object() {"0", 0.9F, True}, {Satir("UFV").Cells(1).Value, Satir("UFV").Cells(2).Value, Satir("UFV").Cells(6).Value})
        Assert.False(kesif.Visible)

        kesif.TextBox2.Text = "17"
        ' Reopening from the menu shows the same Form12 again, and the text already typed is kept.
        Form1.KesifYemBilgileriToolStripMenuItem.PerformClick()
        Assert.True(kesif.Visible)
        Assert.Equal("17", Application.OpenForms.OfType(Of Form12)().Single().TextBox2.Text)

        ' An emptied box counts as 0, and a point is a decimal mark too.
        kesif.TextBox2.Text = ""
        kesif.TextBox5.Text = "0.88"
        kesif.Button1.PerformClick()
        ' With the box empty, Ham Protein gets 0 + 1 = 1. UFL "0.88" gives 1.78, the same as
        ' "0,88" did.
        Assert.Equal(New Object() {1.0F, 1.78F}, {Satir("Ham Protein").Cells(2).Value, Satir("UFL").Cells(2).Value})
    End Sub

    <Fact>
    Public Sub Yem_olarak_kaydet_rasyonu_secilen_tablonun_ilk_satiri_yapar()
        Hazirla()
        ' Row 0 (AsFed) is skipped, and row i gets i + 0,25. The asserts below read some of these
        ' values back, such as row 3 as PDIN "3,25".
        For i As Integer = 1 To Form1.DataGridView2.Rows.Count - 1
            Form1.DataGridView2.Rows(i).Cells(4).Value = (i + 0.25).ToString()
        Next
        ' The price in Label13, 123,456, comes back as Fiyat "1,23".
        Form1.Label13.Text = "123,456"
        Form1.Label29.Text = "12,5"
        ' yem1.xml is snapshotted to show that only the table ticked in Form14 is rewritten.
        Dim oteki As String = IO.File.ReadAllText(Dosya("yem1.xml"))
        Form1.YemOlarakKaydetToolStripMenuItem.PerformClick()
        Dim kaydet As Form14 = Application.OpenForms.OfType(Of Form14)().Single()
        kaydet.CheckBox1.Checked = True
        kaydet.CheckBox3.Checked = True
        Dim dialoglar As List(Of String) = Yanitla(kaydet.Button1, "Rasyon 1")
        ' Two dialogs are expected: the name prompt and one message after saving.
        Assert.Equal(2, dialoglar.Count)
        Assert.Equal(oteki, IO.File.ReadAllText(Dosya("yem1.xml")))
        Assert.Equal("Rasyon 1", XDocument.Load(Dosya("yem2.xml")).Root.Element("row").Element("cell").Value)

        Dim tablo As Hammaddeler = TabloAc(Form1.SağmalDönemToolStripMenuItem)
        Assert.Equal({"Rasyon 1", "Arpa", "Mısır"}, Isimler(tablo))
        ' Looks up the first row's cell in the column whose header matches the given text.
        Dim deger = Function(baslik As String) tablo.DataGridView1.Rows(0).Cells(tablo.DataGridView1.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.HeaderText = baslik).Index).Value
        Assert.Equal("1,23", deger("Fiyat (Kg/TL)"))
        Assert.Equal("1,25", deger("Kuru Madde %"))
        Assert.Equal("3,25", deger("PDIN"))
        Assert.Equal("6,25", deger("UFL"))
        Assert.Equal("12,5", deger("R.S.D %"))
        Assert.Equal("8,25", deger("Şeker %"))
        Assert.Equal("Seçtiklerim", deger("Sınıf"))
        Assert.Equal("22,25", deger("Nisasta %"))
        Assert.Equal("34,25", deger("A"))
    End Sub

    <Fact>
    Public Sub Yem_olarak_kaydet_secimsiz_ve_isimsiz_hicbir_seyi_yazmaz()
        Hazirla()
        ' Snapshots every table file so the test can show that neither attempt writes anything.
        Dim dosyalar As String() = {"yem.xml", "yem1.xml", "yem2.xml"}.Select(Function(ad) IO.File.ReadAllText(Dosya(ad))).ToArray()
        Form1.YemOlarakKaydetToolStripMenuItem.PerformClick()
        Dim kaydet As Form14 = Application.OpenForms.OfType(Of Form14)().Single()

        Dim dialoglar As List(Of String) = Yanitla(kaydet.Button1, "Rasyon 1")
        ' With no table ticked, only one dialog appears.
        Assert.Equal(1, dialoglar.Count)

        kaydet.CheckBox2.Checked = True
        dialoglar = Yanitla(kaydet.Button1, "")
        ' Even with a table ticked, an empty name also stops the save after one dialog.
        Assert.Equal(1, dialoglar.Count)
        Assert.Equal(dosyalar, {"yem.xml", "yem1.xml", "yem2.xml"}.Select(Function(ad) IO.File.ReadAllText(Dosya(ad))).ToArray())
    End Sub

    <Fact>
    Public Sub Bilgi_ve_kisa_bilgiler_metinlerini_gosterir()
        Hazirla()
        ' Button3 on the Besi table opens the Form13 text.
        TabloAc(Form1.BesiToolStripMenuItem).Button3.PerformClick()
        Assert.Contains("72, 73, 76, 77, 80 - 82, 90 - 150", Application.OpenForms.OfType(Of Form13)().Single().RichTextBox1.Text)
        Form1.KısaBilgilerToolStripMenuItem.PerformClick()
        Assert.Contains("product1.xml", Application.OpenForms.OfType(Of Form15)().Single().RichTextBox1.Text)
    End Sub

End Class
