' Computes five feed values for the feed group chosen in ComboBox4 from the nutrient column of
' DataGridView4, and writes them back into rows 8 to 12 of that column as two-decimal text in
' blue. The single click handler works in three stages. It turns rows 1 to 7 into percentages of
' row 0. It picks the group constants kopro, dogp, mcp, ka and tool_add and an f10 equation from a
' long ElseIf chain. It then chains them through hcp, x1, metab and the energy factors. Nothing is
' kept between clicks: every input comes from the grid and the combo text, and every result
' overwrites rows 8 to 12.
Partial Public Class Hammaddeler
    Inherits Form

    ''' <summary>
    ''' Grid cells are read as Object, so the divisions and sums below are late bound. A cell text
    ''' that cannot convert to a number raises an exception at run time, and rows 0 to 7 must all
    ''' hold numbers before the click.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Only the exact texts "" and "0" fall into this empty branch. Other blank-looking text
        ' such as a space goes on into the chain, matches no group, and leaves the handler at the
        ' mcp check.
        If ComboBox4.Text = "" Or ComboBox4.Text = "0" Then
        Else
            ' Every Single local starts at 0 on each click. mcp staying 0 is what later tells the
            ' handler that no group branch ran.
            Dim kopro, hamprotein, hamseluloz, hamyag, dogp, mcp, hamkul, sumgerek, ndf, organikmadde, ka, adf As Single
            Dim syu As Single
            Dim f10 As Single
            Dim pdia As Single
            Dim x1, x45, sdog, hcp As Single
            Dim hamseluloz_om, hamprotein_om, metab, qm, kl, km, kf, kmf, ufl, ufv, kalan, idf, oran As Single
            Dim tool_add, pdimn, pdin, pdie, pdime As Single
            ' Rows 1 to 7 become percentages of row 0, so row 0 must be non-zero. Example: row 1 =
            ' 35 and row 0 = 90 give hamprotein = 38.89. The quotient is narrowed to Single.
            hamprotein = DataGridView4.Rows(1).Cells(0).Value / DataGridView4.Rows(0).Cells(0).Value * 100
            hamseluloz = DataGridView4.Rows(2).Cells(0).Value / DataGridView4.Rows(0).Cells(0).Value * 100
            hamyag = DataGridView4.Rows(3).Cells(0).Value / DataGridView4.Rows(0).Cells(0).Value * 100
            ' hamkul lowers both hcp and x1, with coefficients -0.244 and -0.1867.
            hamkul = DataGridView4.Rows(4).Cells(0).Value / DataGridView4.Rows(0).Cells(0).Value * 100
            ndf = DataGridView4.Rows(5).Cells(0).Value / DataGridView4.Rows(0).Cells(0).Value * 100
            adf = DataGridView4.Rows(6).Cells(0).Value / DataGridView4.Rows(0).Cells(0).Value * 100
            Dim nisasta As Single = DataGridView4.Rows(7).Cells(0).Value / DataGridView4.Rows(0).Cells(0).Value * 100
            ' organikmadde is row 0 less row 4, not a percentage. It is the base of hamseluloz_om,
            ' hamprotein_om and syu, so rows 0 and 4 must differ.
            organikmadde = DataGridView4.Rows(0).Cells(0).Value - DataGridView4.Rows(4).Cells(0).Value
            ' Exactly one branch below sets kopro, dogp, mcp, ka and f10 for the group. The test
            ' is an exact text match, so "01" or " 1" selects nothing. Groups 72, 73, 76, 77, 80,
            ' 81 and 82, and any text outside 1 to 89, assign nothing: mcp stays 0, and the line
            ' after the branches leaves rows 8 to 12 as they are.
            If ComboBox4.Text = "1" Then
                tool_add = -2.54
                kopro = 0.15
                ' dogp is read only as dogp / 100 in kdog_adj, pdimn and pdia, so it acts as a
                ' percentage: 71 here becomes 0.71.
                dogp = 71
                ' mcp multiplies only pdia. It also marks that a branch ran, so a group that
                ' assigned 0 here would be treated like an unhandled one.
                mcp = 91
                ' ka scales only pdime. Values in the chain range from 0.6 to 1.
                ka = 0.95
                ' tool_add is -2.54 in groups 1 to 19 and 28 to 32 and +2.54 in groups 20 to 27.
                ' Example: hamseluloz = 25 with -2.54 gives 95.81 - 47.775 - 2.54 = 45.495.
                f10 = 95.81 - 1.911 * hamseluloz + tool_add '%TMR
            ElseIf ComboBox4.Text = "2" Then
                tool_add = -2.54
                kopro = 0.31
                dogp = 43
                mcp = 90
                ka = 0.6
                f10 = 95.81 - 1.911 * hamseluloz + tool_add '%TMR
            ElseIf ComboBox4.Text = "3" Then
                tool_add = -2.54
                kopro = 0.31
                dogp = 81
                mcp = 79
                ka = 0.95
                f10 = 95.81 - 1.911 * hamseluloz + tool_add '%TMR
            ElseIf ComboBox4.Text = "4" Then
                tool_add = -2.54
                kopro = 0.31
                dogp = 81
                mcp = 85
                ka = 0.95
                f10 = 95.81 - 1.911 * hamseluloz + tool_add '%TMR
            ElseIf ComboBox4.Text = "5" Then
                tool_add = -2.54
                kopro = 0
                dogp = 71
                mcp = 90
                ka = 0.6
                f10 = 95.81 - 1.911 * hamseluloz + tool_add '%TMR
            ElseIf ComboBox4.Text = "6" Then
                tool_add = -2.54
                kopro = 0
                dogp = 77
                mcp = 88
                ka = 0.95
                f10 = 95.81 - 1.911 * hamseluloz + tool_add '%TMR
            ElseIf ComboBox4.Text = "7" Then
                tool_add = -2.54
                kopro = 0.31
                dogp = 39
                mcp = 78
                ka = 0.6
                f10 = 95.81 - 1.911 * hamseluloz + tool_add '%TMR
            ElseIf ComboBox4.Text = "8" Then
                tool_add = -2.54
                kopro = 0
                dogp = 79
                mcp = 90
                ka = 0.95
                f10 = 95.81 - 1.911 * hamseluloz + tool_add '%TMR
            ElseIf ComboBox4.Text = "9" Then
                tool_add = -2.54
                kopro = 0
                dogp = 76
                mcp = 90
                ka = 0.95
                f10 = 95.81 - 1.911 * hamseluloz + tool_add '%TMR
            ElseIf ComboBox4.Text = "10" Then
                tool_add = -2.54
                kopro = 0
                dogp = 76
                mcp = 92
                ka = 0.95
                f10 = 95.81 - 1.911 * hamseluloz + tool_add '%TMR
            ElseIf ComboBox4.Text = "11" Then
                tool_add = -2.54
                kopro = 0.31
                dogp = 75
                mcp = 80
                ka = 0.95
                f10 = 95.81 - 1.911 * hamseluloz + tool_add '%TMR
            ElseIf ComboBox4.Text = "12" Then
                tool_add = -2.54
                kopro = 0.31
                dogp = 76
                mcp = 87
                ka = 0.95
                f10 = 95.81 - 1.911 * hamseluloz + tool_add '%TMR
            ElseIf ComboBox4.Text = "13" Then
                tool_add = -2.54
                kopro = 0.31
                dogp = 76
                mcp = 87
                ka = 0.95
                f10 = 95.81 - 1.911 * hamseluloz + tool_add '%TMR
            ElseIf ComboBox4.Text = "14" Then
                tool_add = -2.54
                kopro = 0.31
                dogp = 76
                mcp = 90
                ka = 0.95
                f10 = 95.81 - 1.911 * hamseluloz + tool_add '%TMR
            ElseIf ComboBox4.Text = "15" Then
                tool_add = -2.54
                kopro = 0.31
                dogp = 76
                mcp = 80
                ka = 0.95
                f10 = 95.81 - 1.911 * hamseluloz + tool_add '%TMR
            ElseIf ComboBox4.Text = "16" Then
                tool_add = -2.54
                kopro = 0.31
                dogp = 76
                mcp = 85
                ka = 0.95
                f10 = 95.81 - 1.911 * hamseluloz + tool_add '%TMR
            ElseIf ComboBox4.Text = "17" Then
                tool_add = -2.54
                kopro = 0.58
                dogp = 68
                mcp = 85
                ka = 0.95
                f10 = 95.81 - 1.911 * hamseluloz + tool_add '%TMR
            ElseIf ComboBox4.Text = "18" Then
                tool_add = -2.54
                kopro = 0.58
                dogp = 77
                mcp = 85
                ka = 1
                f10 = 95.81 - 1.911 * hamseluloz + tool_add '%TMR
            ElseIf ComboBox4.Text = "19" Then
                tool_add = -2.54
                kopro = 0.58
                dogp = 76
                mcp = 85
                ka = 0.95
                f10 = 95.81 - 1.911 * hamseluloz + tool_add '%TMR
            ElseIf ComboBox4.Text = "20" Then
                ' Example with +2.54 and hamseluloz = 25: 95.81 - 47.775 + 2.54 = 50.575, which is
                ' 5.08 above the same input in groups 1 to 19.
                tool_add = 2.54
                kopro = 0.31
                dogp = 56
                mcp = 90
                ka = 0.95
                f10 = 95.81 - 1.911 * hamseluloz + tool_add '%TMR
            ElseIf ComboBox4.Text = "21" Then
                tool_add = 2.54
                kopro = 0.31
                dogp = 73
                mcp = 85
                ka = 0.95
                f10 = 95.81 - 1.911 * hamseluloz + tool_add '%TMR
            ElseIf ComboBox4.Text = "22" Then
                tool_add = 2.54
                kopro = 1.29
                dogp = 29
                mcp = 90
                ka = 0.95
                f10 = 95.81 - 1.911 * hamseluloz + tool_add '%TMR
            ElseIf ComboBox4.Text = "23" Then
                tool_add = 2.54
                kopro = 0.58
                dogp = 43
                mcp = 80
                ka = 0.8
                f10 = 95.81 - 1.911 * hamseluloz + tool_add '%TMR
            ElseIf ComboBox4.Text = "24" Then
                tool_add = 2.54
                kopro = 0.31
                dogp = 43
                mcp = 85
                ka = 0.6
                f10 = 95.81 - 1.911 * hamseluloz + tool_add '%TMR
            ElseIf ComboBox4.Text = "25" Then
                tool_add = 2.54
                kopro = 0.31
                dogp = 72
                mcp = 88
                ka = 0.8
                f10 = 95.81 - 1.911 * hamseluloz + tool_add '%TMR
            ElseIf ComboBox4.Text = "26" Then
                tool_add = 2.54
                kopro = 0.31
                dogp = 52
                mcp = 88
                ka = 0.8
                f10 = 95.81 - 1.911 * hamseluloz + tool_add '%TMR
            ElseIf ComboBox4.Text = "27" Then
                tool_add = 2.54
                kopro = 0.31
                dogp = 72
                mcp = 88
                ka = 0.8
                f10 = 95.81 - 1.911 * hamseluloz + tool_add '%TMR
            ElseIf ComboBox4.Text = "28" Then
                tool_add = -2.54
                ' kopro enters only x1, as a plain addend. A negative value such as -0.18 lowers
                ' x1, and through sdog it lowers x45, metab, ufl and ufv.
                kopro = -0.18
                dogp = 74
                mcp = 72
                ka = 0.95
                f10 = 95.81 - 1.911 * hamseluloz + tool_add '%TMR
            ElseIf ComboBox4.Text = "29" Then
                tool_add = -2.54
                kopro = 0
                dogp = 44
                mcp = 84
                ka = 0.95
                f10 = 95.81 - 1.911 * hamseluloz + tool_add '%TMR
            ElseIf ComboBox4.Text = "30" Then
                tool_add = -2.54
                kopro = 0.58
                dogp = 49
                mcp = 80
                ka = 0.8
                ' Groups 30 and 31 use their own line, which tool_add does not enter. Example:
                ' hamseluloz = 25 gives 80.42169 - 30.1205 = 50.30.
                f10 = -1.20482 * hamseluloz + 80.42169 '%TMR
            ElseIf ComboBox4.Text = "31" Then
                tool_add = -2.54
                kopro = 0.58
                dogp = 68
                mcp = 80
                ka = 0.8
                f10 = -1.20482 * hamseluloz + 80.42169 '%TMR
            ElseIf ComboBox4.Text = "32" Then
                tool_add = -2.54
                kopro = 0
                dogp = 71
                mcp = 90
                ka = 0.6
                f10 = 95.81 - 1.911 * hamseluloz + tool_add '%TMR
            ElseIf ComboBox4.Text = "33" Then
                tool_add = 6.2
                kopro = 0
                dogp = 79
                mcp = 91
                ka = 0.8
                ' The 87.75 - 0.314 form serves groups 33, 35, 36, 38 to 40 and 57 to 59 with
                ' +6.2, groups 50 and 51 with -1.86, and group 79 with 0. Example: hamseluloz = 10
                ' with +6.2 gives 87.75 - 3.14 + 6.2 = 90.81.
                f10 = 87.75 - 0.314 * hamseluloz + tool_add '%TMR
            ElseIf ComboBox4.Text = "34" Then
                tool_add = 0
                kopro = 0.49
                dogp = 71
                mcp = 71
                ka = 1
                ' Group 34 has its own slope. Example: hamseluloz = 20 gives 77.6546 - 10.5727 ≈
                ' 67.08.
                f10 = hamseluloz * (-0.528634361233481) + 77.6546255506608 '%TMR
            ElseIf ComboBox4.Text = "35" Then
                tool_add = 6.2
                kopro = -0.36
                dogp = 82
                mcp = 89
                ka = 0.8
                f10 = 87.75 - 0.314 * hamseluloz + tool_add  '%TMR
            ElseIf ComboBox4.Text = "36" Then
                tool_add = 6.2
                kopro = -0.36
                dogp = 83
                mcp = 89
                ka = 0.8
                f10 = 87.75 - 0.314 * hamseluloz + tool_add  '%TMR
            ElseIf ComboBox4.Text = "37" Then
                tool_add = 0
                kopro = -0.19
                dogp = 78
                mcp = 85
                ka = 1
                ' The 97.51 - 1.498 form has no tool_add term. It serves groups 37, 41, 44, 46 to
                ' 48, 52 to 56, 60 and 61. Example: hamseluloz = 20 gives 97.51 - 29.96 = 67.55.
                f10 = 97.51 - 1.498 * hamseluloz  '%TMR
            ElseIf ComboBox4.Text = "38" Then
                tool_add = 6.2
                kopro = -0.36
                dogp = 79
                mcp = 89
                ka = 1
                f10 = 87.75 - 0.314 * hamseluloz + tool_add    '%TMR
            ElseIf ComboBox4.Text = "39" Then
                tool_add = 6.2
                kopro = -0.36
                dogp = 86
                mcp = 89
                ka = 1
                f10 = 87.75 - 0.314 * hamseluloz + tool_add    '%TMR
            ElseIf ComboBox4.Text = "40" Then
                tool_add = 6.2
                kopro = -0.36
                dogp = 86
                mcp = 89
                ka = 0.8
                f10 = 87.75 - 0.314 * hamseluloz + tool_add    '%TMR
            ElseIf ComboBox4.Text = "41" Then
                tool_add = 0
                kopro = 0.49
                dogp = 79
                mcp = 80
                ka = 1
                f10 = 97.51 - 1.498 * hamseluloz  '%TMR
            ElseIf ComboBox4.Text = "42" Then
                tool_add = 0
                kopro = -0.19
                dogp = 47
                mcp = 88
                ka = 1
                ' Groups 42 and 43 share a shallow slope. Example: hamseluloz = 20 gives 83.025 -
                ' 5.0 ≈ 78.03.
                f10 = -0.249999 * hamseluloz + 83.02499999  '%TMR
            ElseIf ComboBox4.Text = "43" Then
                tool_add = 0
                kopro = -0.19
                dogp = 63
                mcp = 82
                ka = 1
                f10 = -0.249999 * hamseluloz + 83.02499999  '%TMR
            ElseIf ComboBox4.Text = "44" Then
                tool_add = 0
                kopro = -0.19
                dogp = 89
                mcp = 80
                ka = 1
                f10 = 97.51 - 1.498 * hamseluloz  '%TMR
            ElseIf ComboBox4.Text = "45" Then
                tool_add = 0
                kopro = 0
                dogp = 89
                mcp = 80
                ka = 1
                ' Group 45 fixes f10 at 47 whatever the fibre rows hold, so hcp and syu then vary
                ' only with the other inputs.
                f10 = 47  '%TMR
            ElseIf ComboBox4.Text = "46" Then
                tool_add = 0
                kopro = 0
                dogp = 50
                mcp = 89
                ka = 1
                f10 = 97.51 - 1.498 * hamseluloz  '%TMR
            ElseIf ComboBox4.Text = "47" Then
                tool_add = 0
                kopro = 0.49
                dogp = 61
                mcp = 90
                ka = 1
                f10 = 97.51 - 1.498 * hamseluloz  '%TMR
            ElseIf ComboBox4.Text = "48" Then
                tool_add = 0
                kopro = 0.49
                dogp = 61
                mcp = 86
                ka = 1
                f10 = 97.51 - 1.498 * hamseluloz  '%TMR
            ElseIf ComboBox4.Text = "49" Then
                tool_add = 0
                kopro = 0.49
                dogp = 61
                mcp = 86
                ka = 1
                ' Unlike the other groups, f10 here rises with hamseluloz. It is negative for
                ' hamseluloz below about 44.12, which makes syu negative too.
                f10 = 5.238095238 * hamseluloz + -231.1142857  '%TMR
            ElseIf ComboBox4.Text = "50" Then
                tool_add = -1.86
                kopro = 0
                dogp = 67
                mcp = 94
                ka = 1
                ' Example for groups 50 and 51: hamseluloz = 10 gives 87.75 - 3.14 - 1.86 = 82.75.
                f10 = 87.75 - 0.314 * hamseluloz + tool_add    '%TMR
            ElseIf ComboBox4.Text = "51" Then
                tool_add = -1.86
                kopro = 0
                dogp = 67
                mcp = 91
                ka = 1
                f10 = 87.75 - 0.314 * hamseluloz + tool_add    '%TMR
            ElseIf ComboBox4.Text = "52" Then
                tool_add = 0
                kopro = -0.19
                dogp = 55
                mcp = 85
                ka = 0.95
                f10 = 97.51 - 1.498 * hamseluloz  '%TMR
            ElseIf ComboBox4.Text = "53" Then
                tool_add = 0
                kopro = -0.19
                dogp = 55
                mcp = 85
                ka = 0.95
                f10 = 97.51 - 1.498 * hamseluloz  '%TMR
            ElseIf ComboBox4.Text = "54" Then
                tool_add = 0
                kopro = -0.19
                dogp = 43
                mcp = 79
                ka = 0.95
                f10 = 97.51 - 1.498 * hamseluloz  '%TMR
            ElseIf ComboBox4.Text = "55" Then
                tool_add = 0
                kopro = 0
                dogp = 69
                mcp = 79
                ka = 1
                f10 = 97.51 - 1.498 * hamseluloz  '%TMR
            ElseIf ComboBox4.Text = "56" Then
                tool_add = 0
                kopro = 0
                dogp = 72
                mcp = 97
                ka = 1
                f10 = 97.51 - 1.498 * hamseluloz  '%TMR
            ElseIf ComboBox4.Text = "57" Then
                tool_add = 6.2
                kopro = -0.19
                dogp = 63
                mcp = 95
                ka = 1
                f10 = 87.75 - 0.314 * hamseluloz + tool_add    '%TMR
            ElseIf ComboBox4.Text = "58" Then
                tool_add = 6.2
                kopro = -0.19
                dogp = 63
                mcp = 95
                ka = 1
                f10 = 87.75 - 0.314 * hamseluloz + tool_add    '%TMR
            ElseIf ComboBox4.Text = "59" Then
                tool_add = 6.2
                kopro = -0.19
                dogp = 63
                mcp = 96
                ka = 1
                f10 = 87.75 - 0.314 * hamseluloz + tool_add    '%TMR
            ElseIf ComboBox4.Text = "60" Then
                tool_add = 0
                kopro = -0.19
                dogp = 77
                mcp = 89
                ka = 1
                f10 = 97.51 - 1.498 * hamseluloz  '%TMR
            ElseIf ComboBox4.Text = "61" Then
                tool_add = 0
                kopro = -0.19
                dogp = 77
                mcp = 84
                ka = 1
                f10 = 97.51 - 1.498 * hamseluloz  '%TMR
            ElseIf ComboBox4.Text = "62" Then
                tool_add = 0
                kopro = -0.23
                dogp = 59
                mcp = 85
                ka = 0.8
                ' Groups 62, 63, 65, 66, 75 and 78 base f10 on ndf, and groups 67 and 83 to 89
                ' base it on adf, so for them hamseluloz does not enter f10.
                f10 = 97.81 - 1.12 * ndf
            ElseIf ComboBox4.Text = "63" Then
                tool_add = 0
                kopro = -0.23
                dogp = 59
                mcp = 85
                ka = 0.8
                ' Example for the ndf form: ndf = 40 gives 97.81 - 44.8 = 53.01.
                f10 = 97.81 - 1.12 * ndf
            ElseIf ComboBox4.Text = "64" Then
                ' Group 64 also takes the +2.54 offset, like groups 20 to 27.
                tool_add = 2.54
                kopro = 0.31
                dogp = 45
                mcp = 95
                ka = 0.8
                f10 = 95.81 - 1.911 * hamseluloz + tool_add
            ElseIf ComboBox4.Text = "65" Then
                tool_add = 0
                kopro = 0
                dogp = 75
                mcp = 85
                ka = 0.8
                f10 = 97.81 - 1.12 * ndf
            ElseIf ComboBox4.Text = "66" Then
                tool_add = 0
                kopro = 0
                dogp = 70
                mcp = 85
                ka = 0.8
                f10 = 97.81 - 1.12 * ndf
            ElseIf ComboBox4.Text = "67" Then
                tool_add = 0
                kopro = 1.04
                dogp = 25
                mcp = 95
                ka = 1
                ' Group 67 centres adf at 29.33, while groups 83 to 89 centre it at 29.83.
                ' Example: adf = 35 gives 65.9 - 0.919 * 5.67 ≈ 60.69.
                f10 = 65.9 - 0.919 * (adf - 29.33)
            ElseIf ComboBox4.Text = "68" Then
                tool_add = 0
                kopro = -0.43
                dogp = 52
                mcp = 85
                ka = 1
                ' Groups 68 to 70 centre hamseluloz at 16.39, so that value gives exactly 87.2.
                ' Example: hamseluloz = 26.39 gives 87.2 - 9.51 = 77.69.
                f10 = 87.2 - 0.951 * (hamseluloz - 16.39)
            ElseIf ComboBox4.Text = "69" Then
                tool_add = 0
                kopro = -0.43
                dogp = 74
                mcp = 85
                ka = 1
                f10 = 87.2 - 0.951 * (hamseluloz - 16.39)
            ElseIf ComboBox4.Text = "70" Then
                tool_add = 0
                kopro = -0.43
                dogp = 60
                mcp = 85
                ka = 1
                f10 = 87.2 - 0.951 * (hamseluloz - 16.39)
            ElseIf ComboBox4.Text = "71" Then
                tool_add = -2.54
                kopro = 0
                dogp = 84
                mcp = 95
                ka = 1
                ' Group 71 uses intercept 89.81 rather than 95.81 but keeps the -2.54 offset.
                ' Example: hamseluloz = 10 gives 89.81 - 19.11 - 2.54 = 68.16.
                f10 = 89.81 - 1.911 * hamseluloz + tool_add
            ElseIf ComboBox4.Text = "72" Then
                'NDF si yoq
            ElseIf ComboBox4.Text = "73" Then
                'NDF si yoq
            ElseIf ComboBox4.Text = "74" Then
                tool_add = 0
                kopro = 0
                dogp = 66
                mcp = 92
                ka = 1
                ' Example: hamseluloz = 26.39 gives 84.11 - 13.74 = 70.37.
                f10 = 84.11 - 1.374 * (hamseluloz - 16.39)
            ElseIf ComboBox4.Text = "75" Then
                tool_add = 0
                kopro = 0
                dogp = 50
                mcp = 60
                ka = 0.95
                ' Group 75 uses intercept 95.81 with ndf, 2 below the 97.81 of the other ndf
                ' groups. Example: ndf = 40 gives 51.01.
                f10 = 95.81 - 1.12 * ndf
            ElseIf ComboBox4.Text = "76" Then
            ElseIf ComboBox4.Text = "77" Then
                'NDF si yoq
            ElseIf ComboBox4.Text = "78" Then
                tool_add = 0
                kopro = -0.43
                dogp = 65
                mcp = 75
                ka = 0.8
                f10 = 97.81 - 1.12 * ndf
            ElseIf ComboBox4.Text = "79" Then
                tool_add = 0
                kopro = -0.43
                dogp = 65
                mcp = 75
                ka = 1
                ' With tool_add at 0, group 79 reduces to 87.75 - 0.314 * hamseluloz.
                f10 = 87.75 - 0.314 * hamseluloz + tool_add
            ElseIf ComboBox4.Text = "80" Then
            ElseIf ComboBox4.Text = "81" Then
                'NDF si yoq
            ElseIf ComboBox4.Text = "82" Then
                'NDF si yoq
            ElseIf ComboBox4.Text = "83" Then
                tool_add = 0
                kopro = 0
                dogp = 60
                mcp = 70
                ka = 1
                ' adf = 29.83 gives exactly 65.9 here, and each further point of adf takes 0.919
                ' off.
                f10 = 65.9 - 0.919 * (adf - 29.83)
            ElseIf ComboBox4.Text = "84" Then
                tool_add = 0
                kopro = 0
                dogp = 60
                mcp = 75
                ka = 1
                f10 = 65.9 - 0.919 * (adf - 29.83)
            ElseIf ComboBox4.Text = "85" Then
                tool_add = 0
                kopro = 0
                dogp = 60
                mcp = 75
                ka = 1
                f10 = 65.9 - 0.919 * (adf - 29.83)
            ElseIf ComboBox4.Text = "86" Then
                tool_add = 0
                kopro = 0
                dogp = 60
                mcp = 80
                ka = 1
                f10 = 65.9 - 0.919 * (adf - 29.83)
            ElseIf ComboBox4.Text = "87" Then
                tool_add = 0
                kopro = 0
                dogp = 60
                mcp = 80
                ka = 1
                ' Groups 87 and 88 use the steeper 1.364 slope. Example: adf = 35 gives 74.13 -
                ' 7.05 ≈ 67.08.
                f10 = 74.13 - 1.364 * (adf - 29.83)
            ElseIf ComboBox4.Text = "88" Then
                tool_add = 0
                kopro = 0.19
                dogp = 60
                mcp = 65
                ka = 1
                f10 = 74.13 - 1.364 * (adf - 29.83)
            ElseIf ComboBox4.Text = "89" Then
                tool_add = 0
                kopro = 0
                dogp = 72
                mcp = 70
                ka = 0.95
                f10 = 65.9 - 0.919 * (adf - 29.83)
                '-----------------------------Mo ARPA sekmesi için onemli formüller-------------------------
            End If
            ' This is the only guard after the chain. When no branch ran, the handler returns with
            ' no message before anything is written or recoloured.
            If mcp = 0 Then Exit Sub
            ' hcp depends on f10 from the branch above, so the group parameters must be set before
            ' this line. Example: f10 = 45.5, hamprotein = 40, hamyag = 5, ndf = 30 and hamkul = 10
            ' give 45.5 - 3.94 + 4.16 + 0.745 + 0.66 - 2.44 = 44.685.
            hcp = f10 - 3.94 + 0.104 * hamprotein + 0.149 * hamyag + 0.022 * ndf - 0.244 * hamkul '%SCP
            ' kopro is the group's additive term. Example: hamprotein = 40, hamyag = 5, hamseluloz
            ' = 25, hamkul = 10 and kopro = 0.15 give 17.3 + 2.468 + 1.0965 + 0.9675 - 1.867 +
            ' 0.15 = 20.115.
            x1 = 17.3 + 0.0617 * hamprotein + 0.2193 * hamyag + 0.0387 * hamseluloz - 0.1867 * hamkul + kopro '%Sindirim katsayýsý
            ' x1 is scaled by the raw row 0 value, not a percentage. Example: x1 = 20.115 and row
            ' 0 = 90 give sdog ≈ 18.10. sdog is the divisor of qm, so a zero x1 or row 0 makes qm
            ' non-finite.
            sdog = x1 * DataGridView4.Rows(0).Cells(0).Value / 100 'TDN% CPK hesabý için
            ' Example: hcp = 44.685 and sdog = 18.10 give x45 ≈ 8.09.
            x45 = (hcp * sdog / 100)
            ' These two take row values over organikmadde, while hamprotein and hamseluloz take them
            ' over row 0. Example: row 2 = 20, row 0 = 90 and row 4 = 10 give hamseluloz_om = 20 /
            ' 0.8 = 25, while hamseluloz = 22.22.
            hamseluloz_om = DataGridView4.Rows(2).Cells(0).Value / (organikmadde / 100)
            hamprotein_om = DataGridView4.Rows(1).Cells(0).Value / (organikmadde / 100)
            ' The bracket shrinks as either per-organikmadde value grows. Example: hamseluloz_om =
            ' 25 and hamprotein_om = 40 give 86.38 - 2.475 - 7.84 = 76.065, so metab ≈ 0.76065 *
            ' 8.09 ≈ 6.15.
            metab = x45 * (86.38 - 0.099 * hamseluloz_om - 0.196 * hamprotein_om) / 100
            ' metab already carries sdog through x45, so qm equals hcp * bracket / 10000 and does
            ' not depend on x1 or row 0 while sdog is non-zero. Example: 44.685 * 76.065 / 10000 ≈
            ' 0.34.
            qm = metab / sdog
            ' kl is 0.6 when qm = 0.57 and moves 0.24 per unit of qm. Example: qm = 0.34 gives 0.6
            ' - 0.0552 = 0.5448.
            kl = 0.6 + 0.24 * (qm - 0.57)
            km = 0.287 * qm + 0.554
            kf = 0.78 * qm + 0.006
            ' kmf combines km and kf, so it needs both lines above first. Example: qm = 0.34 gives
            ' km ≈ 0.6516, kf ≈ 0.2712, and kmf = 0.2651 / 0.5970 ≈ 0.444.
            kmf = km * kf * 1.5 / (kf + 0.5 * km)
            ' ufl and ufv share metab and differ only in factor and divisor. Example: metab =
            ' 6.15, kl = 0.5448 and kmf = 0.444 give ufl ≈ 0.47 and ufv ≈ 0.36.
            ufl = metab * kl / 7.12
            ufv = metab * kmf / 7.62
            kalan = 100 - f10
            idf = 0.519 + 0.178 * hamprotein + 0.095 * kalan - 0.036 * adf
            oran = 100 * (hamprotein - idf) / hamprotein
            ' kdog_adj, pdimn and pdia take row 1 as entered, not the hamprotein percentage.
            Dim kdog_adj As Single = DataGridView4.Rows(1).Cells(0).Value * (1 - dogp / 100)
            ' With dogp = 0 the bracket is 1 - 1.11 = -0.11, so pdimn turns negative, and it goes
            ' below zero whenever dogp is under about 9.9. The trailing factors multiply to 4.608.
            ' Example: row 1 = 20 and dogp = 71 give 20 * (1 - 0.3219) * 4.608 ≈ 62.49.
            pdimn = DataGridView4.Rows(1).Cells(0).Value * (1 - 1.11 * (1 - dogp / 100)) * 0.9 * 0.8 * 0.8 * 10
            ' f10 is applied as a percentage of organikmadde. Example: f10 = 45.5 and organikmadde =
            ' 80 give syu = 36.4.
            syu = f10 * organikmadde / 100
            ' Row 3 is subtracted as entered. sumgerek can go negative, and pdime then turns
            ' negative with it.
            sumgerek = syu - kdog_adj - DataGridView4.Rows(3).Cells(0).Value
            ' The constant factors multiply to 0.928. Example: sumgerek = 30 and ka = 0.95 give
            ' pdime ≈ 26.45.
            pdime = (sumgerek * 0.145 * 0.8 * 0.8) * ka * 10
            ' The bracket 1.11 * (1 - dogp / 100) is the same term that pdimn subtracts from 1, so
            ' row 1 is split between the two. Example: row 1 = 20, dogp = 71 and mcp = 91 give 20
            ' * 0.3219 * 91 / 10 ≈ 58.59.
            pdia = (DataGridView4.Rows(1).Cells(0).Value * (1.11 * (1 - dogp / 100)) * mcp) / 10
            ' pdia feeds rows 8, 9 and 10 at once, so changing it shifts all three.
            pdin = pdia + pdimn
            ' Every part is ready here: pdia, pdimn and pdime come from lines above that all ran
            ' after the branch. Example: pdia = 58.59 with pdimn = 62.49 and pdime = 26.45 gives
            ' pdin ≈ 121.08 and pdie ≈ 85.04.
            pdie = pdia + pdime
            ' Results are stored as strings formatted with the current culture's decimal
            ' separator, so a later read of rows 8 to 12 gets text, not a Single. A non-finite
            ' value is written as its text form. The write order among rows 8 to 12 does not
            ' matter, because all five values are computed before any write.
            DataGridView4.Rows(11).Cells(0).Value = ufl.ToString("0.00")
            DataGridView4.Rows(12).Cells(0).Value = ufv.ToString("0.00")
            DataGridView4.Rows(10).Cells(0).Value = pdia.ToString("0.00")
            DataGridView4.Rows(8).Cells(0).Value = pdin.ToString("0.00")
            DataGridView4.Rows(9).Cells(0).Value = pdie.ToString("0.00")
            ' The colour marks the cells this handler filled. It is set on each cell's own Style,
            ' and nothing in this handler resets it, so the cells stay blue across later clicks.
            DataGridView4.Rows(8).Cells(0).Style.ForeColor = Color.Blue
            DataGridView4.Rows(9).Cells(0).Style.ForeColor = Color.Blue
            DataGridView4.Rows(10).Cells(0).Style.ForeColor = Color.Blue
            DataGridView4.Rows(11).Cells(0).Style.ForeColor = Color.Blue
            DataGridView4.Rows(12).Cells(0).Style.ForeColor = Color.Blue
        End If
    End Sub
End Class
