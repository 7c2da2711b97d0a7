' Shows one of four feed tables in DataGridView1, each read from an XML file beside the
' executable, and writes the table back to the file it came from. One of the four ver_getr loaders
' fills the grid, stores the file name in adres and ticks rows already in Form1's ration. Button4
' then uses adres to pick the matching writer, which keeps the previous file as product1.xml. The
' loaders, the writers, the filter and Button5 all depend on the same column layout. CheckBox1
' switches between a narrow list view and a wide edit view, and Button5 builds new rows partly
' from DataGridView4.
Imports System.Xml

Partial Public Class Hammaddeler
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The document most recently read by a loader; the writers save from the grid, not from this
    ''' document.
    ''' </summary>
    Public liste As XDocument
    ''' <summary>
    ''' Values for the next row Button5 adds; datagridviewtemizle resets every field first, so
    ''' nothing carries over from the previous added row.
    ''' </summary>
    Dim hmadde As Hammadde
    ' The file the open table was loaded from, which Button4 writes back.
    Dim adres As String

    ''' <summary>
    ''' Columns used by index below: 0 is the Seç checkbox, 1 the feed name, 13 stays shown in the
    ''' narrow view and 28 holds the class that ComboBox1 filters on.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' Loads yem3.xml; the other three loaders do the same for yem.xml, yem1.xml and yem2.xml, so a
    ''' change to one must be made in all four. Rows are appended to whatever the grid already
    ''' holds.
    ''' </summary>
    Sub ver_getr3()

        DataGridView1.RowHeadersVisible = False
        ' Runs before this load adds any rows, so it only restripes existing rows; new rows take
        ' the Lavender alternating style it sets.
        renklendir()
        ' Load throws on a missing or malformed file before adres changes, so Button4 would still
        ' target the previous file.
        liste = XDocument.Load(Application.StartupPath & "\yem3.xml")
        adres = "yem3.xml"
        Dim proCount As Integer
        ' Takes row elements under any yem element at any depth and reads each row's children in
        ' document order, whatever their names, so the cell elements the writers produce load back
        ' in column order.
        Dim rowC = From c In liste.Descendants("yem").Elements("row")
        ' 53 slots, indexes 0 to 52; a row with more than 53 child elements throws
        ' IndexOutOfRangeException at the assignment below.
        Dim dizi(52) As String

        For Each c In rowC

            ' Restarts at 0 so each row's first element lands in dizi(0).
            proCount = 0
            For Each cell In c.Elements
                If IsNumeric(cell.Value) Then
                    ' Cuts to two decimals instead of rounding: "12.3456" gives 1234.56, truncated
                    ' to 1234, then 12.34; "-1.239" gives -1.23, because Truncate moves toward
                    ' zero. IsNumeric and CDbl follow the current culture's decimal separator.
                    dizi(proCount) = Math.Truncate(CDbl(cell.Value) * 100) / 100
                Else
                    dizi(proCount) = cell.Value
                End If
                proCount += 1
            Next
            ' Column 0 is the selection checkbox, so dizi(0) lands in column 1. Only the grid's 45
            ' columns get a value: Mono makes a cell for each value past them and throws once one
            ' is not empty.
            DataGridView1.Rows.Add(False, dizi(0), dizi(1), dizi(2), dizi(3), dizi(4), dizi(5), dizi(6), dizi(7), dizi(8), dizi(9), dizi(10), dizi(11), dizi(12), dizi(13), dizi(14), dizi(15), dizi(16), dizi(17), dizi(18), dizi(19), dizi(20), dizi(21), dizi(22), dizi(23), dizi(24), dizi(25), dizi(26), dizi(27), dizi(28), dizi(29), dizi(30), dizi(31), dizi(32), dizi(33), dizi(34), dizi(35), dizi(36), dizi(37), dizi(38), dizi(39), dizi(40), dizi(41), dizi(42), dizi(43))
        Next
        ' Removes the blank entry row, so the writers save only real rows and Button5 is the way
        ' to add one.
        DataGridView1.AllowUserToAddRows = False

        ' Runs only when Form1's ration grid has rows; sec_checkbox itself skips that grid's
        ' new-row placeholder.
        If Form1.DataGridView1.RowCount > 0 Then sec_checkbox()

    End Sub

    ''' <summary>
    ''' Same steps as ver_getr3, for yem1.xml.
    ''' </summary>
    Sub ver_getr1()
        DataGridView1.RowHeadersVisible = False
        renklendir()
        liste = XDocument.Load(Application.StartupPath & "\yem1.xml")
        adres = "yem1.xml"
        Dim proCount As Integer
        Dim rowC = From c In liste.Descendants("yem").Elements("row")
        Dim dizi(52) As String

        For Each c In rowC

            proCount = 0
            For Each cell In c.Elements
                If IsNumeric(cell.Value) Then
                    dizi(proCount) = Math.Truncate(CDbl(cell.Value) * 100) / 100
                Else
                    dizi(proCount) = cell.Value
                End If
                proCount += 1
            Next
            DataGridView1.Rows.Add(False, dizi(0), dizi(1), dizi(2), dizi(3), dizi(4), dizi(5), dizi(6), dizi(7), dizi(8), dizi(9), dizi(10), dizi(11), dizi(12), dizi(13), dizi(14), dizi(15), dizi(16), dizi(17), dizi(18), dizi(19), dizi(20), dizi(21), dizi(22), dizi(23), dizi(24), dizi(25), dizi(26), dizi(27), dizi(28), dizi(29), dizi(30), dizi(31), dizi(32), dizi(33), dizi(34), dizi(35), dizi(36), dizi(37), dizi(38), dizi(39), dizi(40), dizi(41), dizi(42), dizi(43))
        Next
        DataGridView1.AllowUserToAddRows = False

        If Form1.DataGridView1.RowCount > 0 Then sec_checkbox()

    End Sub
    ''' <summary>
    ''' Same steps as ver_getr3, for yem2.xml.
    ''' </summary>
    Sub ver_getr2()
        DataGridView1.RowHeadersVisible = False
        renklendir()
        liste = XDocument.Load(Application.StartupPath & "\yem2.xml")
        adres = "yem2.xml"
        Dim proCount As Integer
        Dim rowC = From c In liste.Descendants("yem").Elements("row")
        Dim dizi(52) As String

        For Each c In rowC

            proCount = 0
            For Each cell In c.Elements
                If IsNumeric(cell.Value) Then
                    dizi(proCount) = Math.Truncate(CDbl(cell.Value) * 100) / 100
                Else
                    dizi(proCount) = cell.Value
                End If
                proCount += 1
            Next
            DataGridView1.Rows.Add(False, dizi(0), dizi(1), dizi(2), dizi(3), dizi(4), dizi(5), dizi(6), dizi(7), dizi(8), dizi(9), dizi(10), dizi(11), dizi(12), dizi(13), dizi(14), dizi(15), dizi(16), dizi(17), dizi(18), dizi(19), dizi(20), dizi(21), dizi(22), dizi(23), dizi(24), dizi(25), dizi(26), dizi(27), dizi(28), dizi(29), dizi(30), dizi(31), dizi(32), dizi(33), dizi(34), dizi(35), dizi(36), dizi(37), dizi(38), dizi(39), dizi(40), dizi(41), dizi(42), dizi(43))
        Next
        DataGridView1.AllowUserToAddRows = False

        If Form1.DataGridView1.RowCount > 0 Then sec_checkbox()

    End Sub
    ''' <summary>
    ''' Same steps as ver_getr3, for yem.xml.
    ''' </summary>
    Sub ver_getr()


        DataGridView1.RowHeadersVisible = False
        renklendir()
        liste = XDocument.Load(Application.StartupPath & "\yem.xml")
        adres = "yem.xml"
        Dim proCount As Integer
        Dim rowC = From c In liste.Descendants("yem").Elements("row")
        Dim dizi(52) As String

        For Each c In rowC

            proCount = 0
            For Each cell In c.Elements
                If IsNumeric(cell.Value) Then
                    dizi(proCount) = Math.Truncate(CDbl(cell.Value) * 100) / 100
                Else
                    dizi(proCount) = cell.Value
                End If
                proCount += 1
            Next
            DataGridView1.Rows.Add(False, dizi(0), dizi(1), dizi(2), dizi(3), dizi(4), dizi(5), dizi(6), dizi(7), dizi(8), dizi(9), dizi(10), dizi(11), dizi(12), dizi(13), dizi(14), dizi(15), dizi(16), dizi(17), dizi(18), dizi(19), dizi(20), dizi(21), dizi(22), dizi(23), dizi(24), dizi(25), dizi(26), dizi(27), dizi(28), dizi(29), dizi(30), dizi(31), dizi(32), dizi(33), dizi(34), dizi(35), dizi(36), dizi(37), dizi(38), dizi(39), dizi(40), dizi(41), dizi(42), dizi(43))
        Next
        DataGridView1.AllowUserToAddRows = False

        If Form1.DataGridView1.RowCount > 0 Then sec_checkbox()

    End Sub


    Private Sub Hammaddeler_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The filter starts on every class.
        ComboBox1.Items.Add("HEPSİ")
        ' The class choices are Column23's items, in their order, after HEPSİ.
        For Each sinif As Object In Column23.Items
            ComboBox1.Items.Add(sinif)
        Next
        ComboBox1.SelectedItem = "HEPSİ"
        ' Hesapla reads rows 0 to 7 and writes rows 8 to 12.
        For Each baslik As String In {"Kuru Madde", "Ham Protein", "Ham Selüloz", "Ham Yağ", "Ham Kül", "NDF", "ADF", "Nişasta", "PDIN", "PDIE", "PDIA", "UFL", "UFV"}
            ' Rows.Add() returns the new row's index, so the 13 titles fill rows 0 to 12 in list
            ' order. That puts PDIN in row 8 and UFV in row 12, the rows Button5 reads.
            DataGridView4.Rows(DataGridView4.Rows.Add()).HeaderCell.Value = baslik
        Next
    End Sub

    ''' <summary>
    ''' Nothing is saved when adres matches none of the four names, as before any load. Each writer
    ''' saves the whole grid, including rows added by Button5.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If adres = "yem.xml" Then hmkaydet(adres)
        If adres = "yem1.xml" Then hmkaydet1(adres)
        If adres = "yem2.xml" Then hmkaydet2(adres)
        If adres = "yem3.xml" Then hmkaydet3(adres)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Show is not modal, so both forms stay open.
        Form13.Show()
    End Sub

    ''' <summary>
    ''' Builds a row from default values, the three ComboBoxes and DataGridView4, then appends it to
    ''' DataGridView1; it reaches the file only when Button4 saves.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        datagridviewtemizle()
        hmadde.sinif = ComboBox2.Text
        hmadde.mahiyeti = ComboBox3.Text
        hmadde.yeni1 = ComboBox4.Text
        ' Hesapla's results, where it has filled them.
        If DataGridView4.Rows(8).Cells(0).Value IsNot Nothing Then hmadde.pdin = DataGridView4.Rows(8).Cells(0).Value
        If DataGridView4.Rows(9).Cells(0).Value IsNot Nothing Then hmadde.pdie = DataGridView4.Rows(9).Cells(0).Value
        If DataGridView4.Rows(10).Cells(0).Value IsNot Nothing Then hmadde.pdia = DataGridView4.Rows(10).Cells(0).Value
        If DataGridView4.Rows(11).Cells(0).Value IsNot Nothing Then hmadde.ufl = DataGridView4.Rows(11).Cells(0).Value
        If DataGridView4.Rows(12).Cells(0).Value IsNot Nothing Then hmadde.ufv = DataGridView4.Rows(12).Cells(0).Value
        ' The 43 values fill columns 0 to 42 in this order, so sinif, the 29th, lands in column 28
        ' where the class filter looks. The name stays "0" until edited in column 1, which
        ' CheckBox1 makes writable, and sec False leaves the row unticked.
        DataGridView1.Rows.Add(hmadde.sec, hmadde.hammaddeadı, hmadde.enaz, hmadde.encok, hmadde.vermix, hmadde.fiyat, hmadde.km, hmadde.hp, hmadde.pdin, hmadde.pdie, hmadde.pdia, hmadde.ufl, hmadde.ufv, hmadde.rsd, hmadde.uel, hmadde.hy, hmadde.hs, hmadde.ndf, hmadde.adf, hmadde.lignin, hmadde.hk, hmadde.caaps, hmadde.paaps, hmadde.mg, hmadde.k, hmadde.na, hmadde.cl, hmadde.s, hmadde.sinif, hmadde.mahiyeti, hmadde.nisasta, hmadde.lydpdie, hmadde.metpdie, hmadde.nfc, hmadde.yeni1, hmadde.yeni2, hmadde.yeni3, hmadde.yeni4, hmadde.yeni5, hmadde.yeni6, hmadde.yeni7, hmadde.yeni8, hmadde.yeni9)
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub


    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Checked is the edit view: the name becomes editable and the form widens to 900 to show
        ' the three side grids. Unchecked returns to the 285-wide layout that sutungizle sets up.
        If CheckBox1.Checked Then
            DataGridView1.Columns(1).ReadOnly = False
            Me.Size = New Size(900, 510)
            DataGridView2.Visible = True
            DataGridView3.Visible = True
            DataGridView4.Visible = True
            For i As Integer = 2 To 27

            Next
        Else
            DataGridView1.Columns(1).ReadOnly = True
            Me.Size = New Size(285, 510)
            DataGridView2.Visible = False
            DataGridView3.Visible = False
            DataGridView4.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Sets up the narrow list: fixed column widths, the name read-only, and only columns 0, 1 and
    ''' 13 shown.
    ''' </summary>
    Public Sub sutungizle()
        Dim col As DataGridViewColumn
        For Each col In DataGridView1.Columns
            ' With AutoSizeMode None, the fixed Width set below is kept instead of being
            ' recalculated from content.
            col.AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        Next
        DataGridView1.Columns(0).Width = 35
        DataGridView1.Columns(1).ReadOnly = True
        Me.Size = New Size(285, 510)
        DataGridView1.Size = New Size(255, 390)
        ' Starts at 2 so the checkbox and name columns stay shown; column 13 is shown again after
        ' the loop.
        For i As Integer = 2 To DataGridView1.Columns.Count - 1

            DataGridView1.Columns(i).Visible = False
        Next
        DataGridView1.Columns(13).Visible = True
        DataGridView1.Columns(14).Visible = False
    End Sub
    ''' <summary>
    ''' Called after each load and after each filter change, so the stripes follow the rows still
    ''' shown.
    ''' </summary>
    Private Sub renklendir()
        ' Rows added later alternate by index; the visible rows are then striped by their place on
        ' screen, so rows hidden by the filter leave no gap in the stripes.
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.Lavender
        Dim sira As Integer = 0
        For Each dgrow As DataGridViewRow In DataGridView1.Rows
            If dgrow.Visible Then
                ' A row's own BackColor takes precedence over AlternatingRowsDefaultCellStyle, so
                ' a counted row keeps this stripe whatever its index.
                dgrow.DefaultCellStyle.BackColor = If(sira Mod 2 = 0, Color.White, Color.Lavender)
                sira += 1
            End If
        Next
    End Sub
    Private Sub sec_checkbox()
        ' Ticks Seç for every feed that the ration in Form1 already holds.
        For Each dgrow As DataGridViewRow In DataGridView1.Rows
            For Each rasyon As DataGridViewRow In Form1.DataGridView1.Rows
                ' Matches the name in column 1 against column 0 of Form1's grid, comparing every
                ' pair of rows. It only sets True, so ticks that are already set are never
                ' cleared.
                If Not rasyon.IsNewRow AndAlso dgrow.Cells(1).Value = rasyon.Cells(0).Value Then dgrow.Cells(0).Value = True
            Next
        Next
    End Sub
    ''' <summary>
    ''' Filters by name, and by class unless HEPSİ is chosen. Lowercasing both sides and wrapping
    ''' the text in * makes a case-insensitive contains test: typing "arp" keeps "Arpa", since
    ''' "arpa" Like "*arp*".
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If (ComboBox1.Text = "HEPSİ") Then
            For Each dgrow As DataGridViewRow In DataGridView1.Rows
                ' The typed text becomes part of a Like pattern, so *, ? and # in it act as
                ' wildcards; [ is put in brackets and matched literally.
                dgrow.Visible = dgrow.Cells(1).Value.ToString.ToLower Like "*" & TextBox1.Text.ToLower.Replace("[", "[[]") & "*"
            Next
        Else
            For Each dgrow As DataGridViewRow In DataGridView1.Rows
                ' The class must equal the ComboBox1 text; the name test runs only on rows that
                ' pass it.
                dgrow.Visible = dgrow.Cells(28).Value = ComboBox1.Text
                If dgrow.Visible Then dgrow.Visible = dgrow.Cells(1).Value.ToString.ToLower Like "*" & TextBox1.Text.ToLower.Replace("[", "[[]") & "*"
            Next
        End If

        ' Restripes after visibility changes so hidden rows leave no gap.
        renklendir()
    End Sub


    ''' <summary>
    ''' Sets every field of hmadde to "0" and sec to False, so each row added by Button5 starts from
    ''' the same defaults.
    ''' </summary>
    Private Sub datagridviewtemizle()
        hmadde.sec = False
        hmadde.hammaddeadı = "0"
        hmadde.enaz = "0"
        hmadde.encok = "0"
        hmadde.vermix = "0"
        hmadde.fiyat = "0"
        hmadde.km = "0"
        hmadde.hp = "0"
        hmadde.pdin = "0"
        hmadde.pdie = "0"
        hmadde.pdia = "0"
        hmadde.ufl = "0"
        hmadde.ufv = "0"
        hmadde.rsd = "0"
        hmadde.uel = "0"
        hmadde.hy = "0"
        hmadde.hs = "0"
        hmadde.ndf = "0"
        hmadde.adf = "0"
        hmadde.lignin = "0"
        hmadde.hk = "0"
        hmadde.caaps = "0"
        hmadde.paaps = "0"
        hmadde.mg = "0"
        hmadde.k = "0"
        hmadde.na = "0"
        hmadde.cl = "0"
        hmadde.s = "0"
        hmadde.sinif = "0"
        hmadde.mahiyeti = "0"
        hmadde.nisasta = "0"
        hmadde.lydpdie = "0"
        hmadde.metpdie = "0"
        hmadde.nfc = "0"
        hmadde.yeni1 = "0"
        hmadde.yeni2 = "0"
        hmadde.yeni3 = "0"
        hmadde.yeni4 = "0"
        hmadde.yeni5 = "0"
        hmadde.yeni6 = "0"
        hmadde.yeni7 = "0"
        hmadde.yeni8 = "0"
        hmadde.yeni9 = "0"
    End Sub


    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub
    ''' <summary>
    ''' Saves the grid to yem2.xml after renaming the old file to product1.xml. All four writers
    ''' share that one backup name, so saving any table replaces the previous backup.
    ''' </summary>
    Private Sub hmkaydet2(ByVal adres As String)
        ' File.Move throws when the destination exists, so the old backup is deleted first.
        If System.IO.File.Exists(Application.StartupPath & "\product1.xml") = True Then
            System.IO.File.Delete(Application.StartupPath & "\product1.xml")
        End If
        ' On a first save there may be no file to back up.
        If System.IO.File.Exists(Application.StartupPath & "\yem2.xml") = True Then
            System.IO.File.Move(Application.StartupPath & "\yem2.xml", Application.StartupPath & "\product1.xml")
        End If
        ' Writes a yem root with one row per grid row and one cell per column from 1 on. Column 0
        ' is skipped, so ticks are not saved and the loader's dizi(0) is again the name.
        Dim yaz As XmlTextWriter = New XmlTextWriter(Application.StartupPath & "\yem2.xml", System.Text.Encoding.UTF8)
        yaz.WriteStartDocument(True)
        yaz.Formatting = Formatting.Indented
        yaz.Indentation = 2
        yaz.WriteStartElement("yem")
        For Each row As DataGridViewRow In DataGridView1.Rows
            yaz.WriteStartElement("row")
            For Each cell As DataGridViewCell In row.Cells
                If cell.ColumnIndex > 0 Then
                    yaz.WriteStartElement("cell")
                    ' Values are saved as shown in the grid, so numbers cut to two decimals during
                    ' loading stay cut in the file.
                    yaz.WriteString(cell.Value)
                    yaz.WriteEndElement()
                End If

            Next
            yaz.WriteEndElement()
        Next
        yaz.WriteEndElement()
        yaz.WriteEndDocument()
        ' Close flushes the remaining output and releases the file.
        yaz.Close()
    End Sub
    ''' <summary>
    ''' Same steps as hmkaydet2, for yem3.xml.
    ''' </summary>
    Private Sub hmkaydet3(ByVal adres As String)
        If System.IO.File.Exists(Application.StartupPath & "\product1.xml") = True Then
            System.IO.File.Delete(Application.StartupPath & "\product1.xml")
        End If
        If System.IO.File.Exists(Application.StartupPath & "\yem3.xml") = True Then
            System.IO.File.Move(Application.StartupPath & "\yem3.xml", Application.StartupPath & "\product1.xml")
        End If
        Dim yaz As XmlTextWriter = New XmlTextWriter(Application.StartupPath & "\yem3.xml", System.Text.Encoding.UTF8)
        yaz.WriteStartDocument(True)
        yaz.Formatting = Formatting.Indented
        yaz.Indentation = 2
        yaz.WriteStartElement("yem")
        For Each row As DataGridViewRow In DataGridView1.Rows
            yaz.WriteStartElement("row")
            For Each cell As DataGridViewCell In row.Cells
                If cell.ColumnIndex > 0 Then
                    yaz.WriteStartElement("cell")
                    yaz.WriteString(cell.Value)
                    yaz.WriteEndElement()
                End If

            Next
            yaz.WriteEndElement()
        Next
        yaz.WriteEndElement()
        yaz.WriteEndDocument()
        yaz.Close()
    End Sub
    ''' <summary>
    ''' Same steps as hmkaydet2, for yem1.xml.
    ''' </summary>
    Private Sub hmkaydet1(ByVal adres As String)
        If System.IO.File.Exists(Application.StartupPath & "\product1.xml") = True Then
            System.IO.File.Delete(Application.StartupPath & "\product1.xml")
        End If
        If System.IO.File.Exists(Application.StartupPath & "\yem1.xml") = True Then
            System.IO.File.Move(Application.StartupPath & "\yem1.xml", Application.StartupPath & "\product1.xml")
        End If
        Dim yaz As XmlTextWriter = New XmlTextWriter(Application.StartupPath & "\yem1.xml", System.Text.Encoding.UTF8)
        yaz.WriteStartDocument(True)
        yaz.Formatting = Formatting.Indented
        yaz.Indentation = 2
        yaz.WriteStartElement("yem")
        For Each row As DataGridViewRow In DataGridView1.Rows
            yaz.WriteStartElement("row")
            For Each cell As DataGridViewCell In row.Cells
                If cell.ColumnIndex > 0 Then
                    yaz.WriteStartElement("cell")
                    yaz.WriteString(cell.Value)
                    yaz.WriteEndElement()
                End If
            Next
            yaz.WriteEndElement()
        Next
        yaz.WriteEndElement()
        yaz.WriteEndDocument()
        yaz.Close()
    End Sub
    ''' <summary>
    ''' Same steps as hmkaydet2, for yem.xml.
    ''' </summary>
    Private Sub hmkaydet(ByVal adres As String)
        If System.IO.File.Exists(Application.StartupPath & "\product1.xml") = True Then
            System.IO.File.Delete(Application.StartupPath & "\product1.xml")
        End If
        If System.IO.File.Exists(Application.StartupPath & "\yem.xml") = True Then
            System.IO.File.Move(Application.StartupPath & "\yem.xml", Application.StartupPath & "\product1.xml")
        End If
        Dim yaz As XmlTextWriter = New XmlTextWriter(Application.StartupPath & "\yem.xml", System.Text.Encoding.UTF8)
        yaz.WriteStartDocument(True)
        yaz.Formatting = Formatting.Indented
        yaz.Indentation = 2
        yaz.WriteStartElement("yem")
        For Each row As DataGridViewRow In DataGridView1.Rows
            yaz.WriteStartElement("row")
            For Each cell As DataGridViewCell In row.Cells
                If cell.ColumnIndex > 0 Then
                    yaz.WriteStartElement("cell")
                    yaz.WriteString(cell.Value)
                    yaz.WriteEndElement()
                End If
            Next
            yaz.WriteEndElement()
        Next
        yaz.WriteEndElement()
        yaz.WriteEndDocument()
        yaz.Close()
    End Sub


End Class
