''' <summary>
''' The ration: its ingredients, its nutrient grid, and the menu that opens the tables and dialogs.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Form14 finds each name's table column by these names, so a saved ration gets one cell per column.
        For Each isim As String In {"AsFed", "Kuru Madde", "Ham Protein", "PDIN", "PDIE", "PDIA", "UFL", "UFV", "Şeker", "Ham Yağ", "Ham Selüloz", "NDF", "ADF", "ADL", "Ham Kül", "Kalsiyum", "Fosfor", "Magnezyum", "Potasyum", "Sodyum", "Klor", "Sülfür", "Nişasta", "LysDi", "MetDi", "NFC", "Hızlı Nişasta", "Yavaş Nişasta", "Bypass Nişasta", "Hızlı Karbonhidrat", "Yavaş Karbonhidrat", "Selüloz İndex", "Hızlı Protein", "Yavaş Protein", "A"}
            ' Each name becomes column 0 of a new row, so this list sets the grid's row order, and
            ' inserting or reordering names shifts every row index below it.
            DataGridView2.Rows.Add(isim)
        Next
    End Sub

    ''' <summary>
    ''' One handler serves four menu items: each click builds a new Hammaddeler window, and the
    ''' sender, compared by reference, chooses which loader fills it before it is shown.
    ''' </summary>
    Private Sub Tablo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SağmalDönemToolStripMenuItem.Click, BesiToolStripMenuItem.Click, KuruDönemToolStripMenuItem.Click, DiğerYemlerToolStripMenuItem.Click
        Dim tablo As New Hammaddeler
        tablo.sutungizle()
        If sender Is SağmalDönemToolStripMenuItem Then tablo.ver_getr()
        If sender Is BesiToolStripMenuItem Then tablo.ver_getr1()
        If sender Is KuruDönemToolStripMenuItem Then tablo.ver_getr2()
        If sender Is DiğerYemlerToolStripMenuItem Then tablo.ver_getr3()
        tablo.Show()
    End Sub

    Private Sub KesifYemBilgileriToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KesifYemBilgileriToolStripMenuItem.Click
        ' Form12, Form14 and Form15 are used as Visual Basic default instances, so repeated clicks
        ' show the same window rather than creating a new one.
        Form12.Show()
    End Sub

    Private Sub YemOlarakKaydetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YemOlarakKaydetToolStripMenuItem.Click
        Form14.Show()
    End Sub

    Private Sub KısaBilgilerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KısaBilgilerToolStripMenuItem.Click
        Form15.Show()
    End Sub

End Class
