''' <summary>
''' What every test starts from: Turkish culture, no open form, and table files of its own beside the program.
''' </summary>
Module Yardimci

    Public Sub Hazirla()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("tr-TR")
        For Each acik As Form In Application.OpenForms.Cast(Of Form)().ToList()
            acik.Close()
            acik.Dispose()
        Next
        TabloYaz("yem.xml", "Arpa", "Mısır")
        TabloYaz("yem1.xml", "Buğday Kepeği", "Arpa", "Buğday Samanı")
        TabloYaz("yem2.xml", "Yonca Kuru Otu")
        TabloYaz("yem3.xml", "Melas", "Tuz")
        IO.File.Delete(Dosya("product1.xml"))
        Form1.Show()
    End Sub

    ' The program's own default instance of Form1, the one its other forms read and write.
    Public ReadOnly Property Form1 As PeldaRa.Form1
        Get
            Return PeldaRa.My.MyProject.Forms.Form1
        End Get
    End Property

    Public Function Dosya(ByVal ad As String) As String
        Return IO.Path.Combine(Application.StartupPath, ad)
    End Function

    ' One feed a row, 44 cells in the column order: cell i holds i + 0,5 but for the name,
    ' Sınıf (28), Mahiyeti (29) and HMNO (34).
    Public Sub TabloYaz(ByVal ad As String, ParamArray isimler As String())
        Dim yem As New XElement("yem")
        For Each isim As String In isimler
            Dim satir As New XElement("row")
            For i As Integer = 1 To 44
                Dim deger As String = (i + 0.5).ToString()
                If i = 1 Then deger = isim
                If i = 28 Then deger = If(isim Like "*Tuz*", "Vit ve Min Kaynakları", "Enerji Kaynakları")
                If i = 29 Then deger = "Kesif"
                If i = 34 Then deger = "38"
                satir.Add(New XElement("cell", deger))
            Next
            yem.Add(satir)
        Next
        yem.Save(Dosya(ad))
    End Sub

    ' Opens a table from Form1's menu, as the user does, and returns its window.
    Public Function TabloAc(ByVal menu As ToolStripMenuItem) As Hammaddeler
        menu.PerformClick()
        Return Application.OpenForms.OfType(Of Hammaddeler)().Last()
    End Function

    Public Function Isimler(ByVal tablo As Hammaddeler) As String()
        Return tablo.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(1).Value)).ToArray()
    End Function

End Module
