''' <summary>
''' Form14 saves the mix currently shown in Form1's DataGridView2 as a new feed row in up to three
''' XML feed tables (yem.xml, yem1.xml, yem2.xml), one per ticked check box. Button1_Click asks for
''' a name and rejects it if any ticked table already has it. It then maps each grid row's
''' ingredient name to a column number through isimdensutunbul and orders the amounts by that
''' number. From these it builds one row element with fixed leading cells and a few extra cells
''' inserted at set columns. Only the files whose boxes are ticked are written back.
''' </summary>
Public Class Form14

    ''' <summary>
    ''' With no box ticked, nothing is loaded or saved and only a prompt is shown.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If CheckBox1.Checked Or CheckBox2.Checked Or CheckBox3.Checked Then
            ' Cancelling the input box also returns an empty string, so it ends the save the same
            ' way.
            Dim yeml As String = InputBox("Yem hangi isimle kaydedilsin?", "!!")
            If yeml = "" Then Exit Sub
            Dim xmlDoc As XDocument = XDocument.Load(Application.StartupPath + "\yem.xml")
            Dim xmlDoc1 As XDocument = XDocument.Load(Application.StartupPath + "\yem1.xml")
            Dim xmlDoc2 As XDocument = XDocument.Load(Application.StartupPath + "\yem2.xml")
            ' Looks for a cell whose whole text equals the name, searching only the first "yem"
            ' element of each table.
            Dim ifvarmi As Boolean = xmlDoc.Descendants("yem")(0).ToString.Contains("<cell>" + yeml + "</cell>")
            Dim ifvarmi1 As Boolean = xmlDoc1.Descendants("yem")(0).ToString.Contains("<cell>" + yeml + "</cell>")
            Dim ifvarmi2 As Boolean = xmlDoc2.Descendants("yem")(0).ToString.Contains("<cell>" + yeml + "</cell>")
            ' A name that a ticked table already holds stops the save, and the form stays open.
            If (CheckBox1.Checked And ifvarmi) Or (CheckBox2.Checked And ifvarmi1) Or (CheckBox3.Checked And ifvarmi2) Then
                MsgBox("Bu isimde bir yem zaten var", MsgBoxStyle.Information)
                Exit Sub
            End If

            Dim alarak As New Dictionary(Of Integer, String)
            Dim rsd As String = Form1.Label29.Text
            Dim deger As String
            Dim fiyat As Decimal = 0
            Dim nokta As New System.Globalization.CultureInfo("tr-TR", True)
            ' Keeps two decimals of the percentage as a fraction: 123.456 becomes 12345, then
            ' 1.2345. If parsing fails, fiyat stays 0.
            Decimal.TryParse(Math.Truncate(CDbl(Form1.Label13.Text) * 100) / 10000, fiyat)
            Dim sutunindex As Integer = 0
            Dim miktar As Double
            For Each row As DataGridViewRow In Form1.DataGridView2.Rows
                ' Column 4 holds the amount and column 0 holds the ingredient name.
                miktar = row.Cells(4).Value
                deger = row.Cells(0).Value
                sutunindex = isimdensutunbul(deger)
                ' Dictionary.Add throws if a column repeats, so each grid name must map to a
                ' different column; two unrecognised names both map to -1 and collide.
                alarak.Add(sutunindex, CStr(miktar))
            Next
            Dim alarak1 As Dictionary(Of Integer, String)
            ' Sorting by column number writes the cells in column order, whatever order the grid
            ' rows are in.
            alarak1 = alarak.OrderBy(Function(entry) entry.Key).ToDictionary(Function(pair) pair.Key, Function(pair) pair.Value)
            Dim xobje As New XElement("row")
            xobje.Add(New XElement("cell", yeml))
            xobje.Add(New XElement("cell", "0"))
            xobje.Add(New XElement("cell", "15"))
            xobje.Add(New XElement("cell", "0"))
            ' With the tr-TR culture, N2 uses a comma as the decimal mark: 1.2345 becomes "1,23".
            xobje.Add(New XElement("cell", fiyat.ToString("N2", nokta)))
            For Each item As KeyValuePair(Of Integer, String) In alarak1
                ' Names that matched no column (key -1) are left out of the row.
                If item.Key >= 0 Then
                    xobje.Add(New XElement("cell", item.Value))
                End If
                ' Keys are list positions plus one, so key 12 is "UFV" (position 11): its value is
                ' followed by the RSD text taken from Form1.Label29.
                If item.Key = 12 Then
                    xobje.Add(New XElement("cell", rsd))
                End If
                If item.Key = 27 Then
                    xobje.Add(New XElement("cell", "Seçtiklerim"))
                    xobje.Add(New XElement("cell", "Kesif"))
                End If
                If item.Key = 33 Then
                    xobje.Add(New XElement("cell", ""))
                End If
            Next
            ' An XElement that already has a parent is copied when it is added again, so each
            ' document gets its own copy of the row, placed first.
            xmlDoc.Descendants("yem")(0).AddFirst(xobje)
            xmlDoc1.Descendants("yem")(0).AddFirst(xobje)
            xmlDoc2.Descendants("yem")(0).AddFirst(xobje)
            ' Unticked documents were changed only in memory and are dropped unsaved.
            If CheckBox1.Checked Then
                xmlDoc.Save(Application.StartupPath + "\yem.xml")
            End If
            If CheckBox2.Checked Then
                xmlDoc1.Save(Application.StartupPath + "\yem1.xml")
            End If
            If CheckBox3.Checked Then
                xmlDoc2.Save(Application.StartupPath + "\yem2.xml")
            End If
            MsgBox("Veritabanlarına kaydedildi", MsgBoxStyle.Information, "ZenneDor Mix")
            Close()
        Else
            MsgBox("Lütfen seçim yapınız", MsgBoxStyle.Information, "ZenneDor Mix")
            Exit Sub
        End If

    End Sub


    ''' <summary>
    ''' Matches the name against the list without regard to case and returns its position plus one,
    ''' so "Hammadde Adı" gives 1 and "A" gives 43.
    ''' </summary>
    Private Function isimdensutunbul(ByVal isim As String) As Integer
        Dim sutunarray() As Integer = {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16, 17, 18, 19, 20, 21, 22, 23, 24, 25, 26, 27, 28, 29, 30, 31, 32, 33, 34, 35, 36, 37, 38, 39, 40, 41, 42, 43}
        Dim stringarray() As String = {"Hammadde Adı", "En az", "En çok", "ver mik", "fiyat", "Kuru Madde", "Ham Protein", "PDIN", "PDIE", "PDIA", "UFL", "UFV", "RSD", "Şeker", "Ham Yağ", "Ham Selüloz", "NDF", "ADF", "ADL", "Ham Kül", "Kalsiyum", "Fosfor", "Magnezyum", "Potasyum", "Sodyum", "Klor", "Sülfür", "Seçtiklerim", "Mahiyet", "Nişasta", "LysDi", "MetDi", "NFC", "Hammaddeno", "Hızlı Nişasta", "Yavaş Nişasta", "Bypass Nişasta", "Hızlı Karbonhidrat", "Yavaş Karbonhidrat", "Selüloz İndex", "Hızlı Protein", "Yavaş Protein", "A"}
        For Each arraydizi As String In stringarray
            If arraydizi.ToUpper = isim.ToUpper Then
                Return sutunarray(Array.IndexOf(stringarray, arraydizi))
            End If
        Next
        ' -1 means the name is not in the list.
        Return -1
    End Function
    Private Sub Form14_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub


End Class
