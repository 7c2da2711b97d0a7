''' <summary>
''' Copies a feed entry from ten text boxes into DataGridView2 on the shared Form1 instance, then
''' hides itself. On click, each grid row is matched by the exact text in its first cell. Column 1
''' takes the box's raw text and column 2 a number built from it. Any row whose column 2 then holds
''' a nonzero value gets columns 5 and 6 checked. Rows whose first-cell text matches none of the
''' names keep their cells as they were.
''' </summary>
Public Class Form12

    ''' <summary>
    ''' No work happens as this text changes; TextBox7 is read only when Button1 is clicked.
    ''' </summary>
    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Each result is a Single, so the Double from Val is narrowed. kurumade is fixed at 100,
        ' whatever TextBox1 holds.
        Dim kurumade, hamprotein, pdin, pdie, ufl, ufv, nisasta, kalsiyum, fosfor, sodyum As Single
        kurumade = 100
        ' Val reads a comma or a point as the decimal mark, and empty or non-numeric text as 0.
        ' The default "19" gives 20, and "0,88" plus 0.9 gives 1.78.
        hamprotein = Val(TextBox2.Text.Replace(",", ".")) + 1
        ' Each offset is added even to blank input, so an empty PDIN box gives 50 and an empty
        ' Sodyum box gives 0.1.
        pdin = Val(TextBox3.Text.Replace(",", ".")) + 50
        pdie = Val(TextBox4.Text.Replace(",", ".")) + 50
        ufl = Val(TextBox5.Text.Replace(",", ".")) + 0.9
        ufv = Val(TextBox6.Text.Replace(",", ".")) + 0.9
        nisasta = Val(TextBox7.Text.Replace(",", ".")) + 3
        kalsiyum = Val(TextBox8.Text.Replace(",", ".")) + 1
        fosfor = Val(TextBox9.Text.Replace(",", ".")) + 0.5
        sodyum = Val(TextBox10.Text.Replace(",", ".")) + 0.1

        ' Names are compared case-sensitively with Equals, so "pdin" or a trailing space matches
        ' nothing. If two rows share a name, both get the same values.
        For Each row As DataGridViewRow In Form1.DataGridView2.Rows
            If row.Cells(0).Value.ToString().Equals("AsFed") Then Form1.DataGridView2.Rows(row.Index).Cells(1).Value = 100
            ' Column 1 keeps the text exactly as typed, comma included, while column 2 gets the
            ' parsed number.
            If row.Cells(0).Value.ToString().Equals("Kuru Madde") Then Form1.DataGridView2.Rows(row.Index).Cells(1).Value = TextBox1.Text
            If row.Cells(0).Value.ToString().Equals("Ham Protein") Then Form1.DataGridView2.Rows(row.Index).Cells(1).Value = TextBox2.Text
            If row.Cells(0).Value.ToString().Equals("PDIN") Then Form1.DataGridView2.Rows(row.Index).Cells(1).Value = TextBox3.Text
            If row.Cells(0).Value.ToString().Equals("PDIE") Then Form1.DataGridView2.Rows(row.Index).Cells(1).Value = TextBox4.Text
            If row.Cells(0).Value.ToString().Equals("UFL") Then Form1.DataGridView2.Rows(row.Index).Cells(1).Value = TextBox5.Text
            If row.Cells(0).Value.ToString().Equals("UFV") Then Form1.DataGridView2.Rows(row.Index).Cells(1).Value = TextBox6.Text
            If row.Cells(0).Value.ToString().Equals("Nişasta") Then Form1.DataGridView2.Rows(row.Index).Cells(1).Value = TextBox7.Text
            If row.Cells(0).Value.ToString().Equals("Kalsiyum") Then Form1.DataGridView2.Rows(row.Index).Cells(1).Value = TextBox8.Text
            If row.Cells(0).Value.ToString().Equals("Fosfor") Then Form1.DataGridView2.Rows(row.Index).Cells(1).Value = TextBox9.Text
            If row.Cells(0).Value.ToString().Equals("Sodyum") Then Form1.DataGridView2.Rows(row.Index).Cells(1).Value = TextBox10.Text


            ' AsFed takes 100 in columns 2 and 4; no other row has column 4 written here.
            If row.Cells(0).Value.ToString().Equals("AsFed") Then Form1.DataGridView2.Rows(row.Index).Cells(2).Value = 100
            If row.Cells(0).Value.ToString().Equals("AsFed") Then Form1.DataGridView2.Rows(row.Index).Cells(4).Value = 100
            If row.Cells(0).Value.ToString().Equals("Kuru Madde") Then Form1.DataGridView2.Rows(row.Index).Cells(2).Value = kurumade
            If row.Cells(0).Value.ToString().Equals("Ham Protein") Then Form1.DataGridView2.Rows(row.Index).Cells(2).Value = hamprotein
            If row.Cells(0).Value.ToString().Equals("PDIN") Then Form1.DataGridView2.Rows(row.Index).Cells(2).Value = pdin
            If row.Cells(0).Value.ToString().Equals("PDIE") Then Form1.DataGridView2.Rows(row.Index).Cells(2).Value = pdie
            If row.Cells(0).Value.ToString().Equals("UFL") Then Form1.DataGridView2.Rows(row.Index).Cells(2).Value = ufl
            If row.Cells(0).Value.ToString().Equals("UFV") Then Form1.DataGridView2.Rows(row.Index).Cells(2).Value = ufv
            If row.Cells(0).Value.ToString().Equals("Nişasta") Then Form1.DataGridView2.Rows(row.Index).Cells(2).Value = nisasta
            If row.Cells(0).Value.ToString().Equals("Kalsiyum") Then Form1.DataGridView2.Rows(row.Index).Cells(2).Value = kalsiyum
            If row.Cells(0).Value.ToString().Equals("Fosfor") Then Form1.DataGridView2.Rows(row.Index).Cells(2).Value = fosfor
            If row.Cells(0).Value.ToString().Equals("Sodyum") Then Form1.DataGridView2.Rows(row.Index).Cells(2).Value = sodyum


        Next

        ' This loop covers every row, not just those written above, so an unmatched row with an
        ' earlier nonzero column 2 also gets checked. A row is never unchecked here: "-1" for Ham
        ' Protein gives 0 in column 2, and that row's columns 5 and 6 keep whatever they held. The
        ' comparison is late-bound on the cell's Object value, and an empty cell counts as 0.
        For i As Integer = 0 To Form1.DataGridView2.Rows.Count - 1
            If Form1.DataGridView2.Rows(i).Cells(2).Value <> 0 Then
                Form1.DataGridView2.Rows(i).Cells(5).Value = True
                Form1.DataGridView2.Rows(i).Cells(6).Value = True
            End If
        Next
        ' Hide keeps this instance and its box text alive, so showing it again shows the last
        ' entry.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Load does no work, so no box is cleared or filled before the user types.
    ''' </summary>
    Private Sub Form12_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
