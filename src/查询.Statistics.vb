Partial Public Class 查询
    Inherits Form

    ''' <summary>
    ''' Walks every row of jbxxDGV once to build the counts, then writes each count and its rate
    ''' into the form's fields. Cells are read by fixed column index, so the grid's column order is
    ''' part of this method's contract. Every cell read through Value.ToString must hold a value. A
    ''' Nothing cell stops the method with a NullReferenceException, while DBNull reads as an empty
    ''' string. TextBox5 must already hold numeric text, because it is the denominator of most rates
    ''' below. The string-to-number comparisons and text-box arithmetic depend on VB's implicit
    ''' conversions under Option Strict Off.
    ''' </summary>
    Private Sub sum() '计算统计
        ' Counts rows whose cell 3 is exactly "男", across every row of the grid. The count is
        ' shown in TextBox3, and it is also subtracted from the visible row count to give
        ' TextBox4.
        Dim maletotal As Double = 0 '总男性量
        ' Deaths plus abandons. A cell 11 value can equal at most one of the two texts, so a row
        ' adds at most 1 to this sum, and the sum therefore counts distinct rows.
        Dim deathabandontotal As Double = 0 '死亡+放弃
        ' Besides feeding the sum above, deathtotal is read directly near the end, where it is
        ' subtracted inside the denominator of the 48h-return rate.
        Dim deathtotal As Double = 0
        ' This count reaches the form only through deathabandontotal. It has no output field of
        ' its own.
        Dim abandontotal As Double = 0
        ' Rows whose cell 22 is "是". The count is written to TextBox11, which later serves as the
        ' denominator of the culture rate, so this count shapes two outputs.
        Dim antibiotictotal As Double = 0
        ' Rows whose cell 74 reads "病原送检". The count is shown as a rate over TextBox11, the
        ' antibiotic count, not over the full total in TextBox5.
        Dim culturetotal As Double = 0 '病原送检量
        ' The meaning of this count depends on CheckBox2. Unchecked, it counts "无" rows and the
        ' output subtracts it from TextBox5. Checked, it counts rows matching ComboBox5 and is
        ' shown as it is.
        Dim dvttotal As Double = 0
        ' Rows with cell 16 "是". The count is written to TextBox24, which the extubation rate then
        ' divides by.
        Dim ventilatedtotal As Double = 0 '算总上机量
        ' Rows with cell 17 "拔管". The count is written to TextBox26, the shared denominator of the
        ' unplanned-extubation rate and the 48h-reintubation rate.
        Dim extubationtotal As Double = 0 '拔管
        Dim unplannedextubationtotal As Double = 0 '非计划拔管
        ' Rows with cell 20 exactly "非计划转入ICU". Its rate is taken over the full total in TextBox5.
        Dim unplannedadmissiontotal As Double = 0 '非计划转入
        Dim return48htotal As Double = 0 '48h重返
        Dim reintubation48htotal As Double = 0 '48h再插管
        ' Rows with an empty outcome cell 11. The count is written to TextBox36 and then
        ' subtracted inside the 48h-return denominator.
        Dim notdischargedtotal As Double = 0
        ' Rows whose cell 9 reads as 30 or more through Val. This figure is shown only as a count.
        Dim stay30total As Double = 0

        ' Counts rows that score 15 or more in cell 12. This band overlaps the three upper bands,
        ' so it stands outside the partition that the other five bands form.
        Dim pf15atotal As Double = 0 '15分以上人数
        ' These are the row counts of the five non-overlapping cell-12 bands. Each pairs with a
        ' cell-13 total declared further down, and together they yield a count, a rate over
        ' TextBox5 and a mean.
        Dim pf010total As Double = 0
        Dim pf1015total As Double = 0
        Dim pf1520atotal As Double = 0
        Dim pf2025atotal As Double = 0
        Dim pf25atotal As Double = 0
        ' Infection rows, taken from cell 75. The count is written to gr1, which every site rate
        ' and every pathogen rate divides by.
        Dim infectiontotal As Double = 0
        ' Rows with cell 76 "院感", subject to the CheckBox4 filter. The rate is taken over
        ' TextBox5.
        Dim haitotal As Double = 0
        ' Rows with cell 77 "耐药", under the same CheckBox4 filter as the infection and HAI counts.
        Dim resistancetotal As Double = 0
        ' grbw1 to grbw10 each count the site cells whose text equals the label with the same
        ' number, grbw1L to grbw10L. They count cells, not rows.
        Dim grbw1 As Double = 0
        Dim grbw2 As Double = 0
        Dim grbw3 As Double = 0
        Dim grbw4 As Double = 0
        Dim grbw5 As Double = 0
        Dim grbw6 As Double = 0
        Dim grbw7 As Double = 0
        Dim grbw8 As Double = 0
        Dim grbw9 As Double = 0
        Dim grbw10 As Double = 0
        ' Catch-all count for non-empty site cells that match none of the ten site labels.
        Dim grbw11 As Double = 0
        ' Locals declared without an initializer start at 0 in VB, the same as the ones set
        ' explicitly.
        Dim zbj1total, zbj2total, zbj3total, zbj4total, zbj5total, zbj6total, zbj7total, zbj8total, zbj9total, zbj10total As Double
        ' Rows with cell 81 "是". The count becomes grxxk0. The same cell also gates the sex and
        ' age counts, and, when CheckBox4 is checked, the infection, site and pathogen figures.
        Dim shocktotal As Double = 0 '感染性休克
        ' One bundle count for each of cells 130 to 138. Every row is counted, whatever cell 81
        ' holds.
        Dim Bundle1a As Double = 0
        Dim Bundle6a As Double = 0
        Dim Bundle2a As Double = 0
        Dim Bundle3a As Double = 0
        Dim Bundle4a As Double = 0
        Dim Bundle5a As Double = 0
        Dim Bundle7a As Double = 0
        Dim Bundle8a As Double = 0
        Dim Bundle9a As Double = 0
        ' Sex counts, limited to cell-81 rows. They match "男" and "女" exactly, so a row with any
        ' other value in cell 3 falls into neither.
        Dim grmale As Double = 0
        Dim grfemale As Double = 0
        ' Age-band counts, limited to cell-81 rows. The eight bands cover every numeric age
        ' exactly once, so together they equal shocktotal.
        Dim grage18 As Double = 0
        Dim grage1830 As Double = 0
        Dim grage3140 As Double = 0
        Dim grage4150 As Double = 0
        Dim grage5160 As Double = 0
        Dim grage6170 As Double = 0
        Dim grage7180 As Double = 0
        Dim grage80 As Double = 0
        ' These Double totals take Decimal values from cell 13, so each addition widens Decimal to
        ' Double.
        Dim pf15ctotal, pf010ctotal, pf1015ctotal, pf1520ctotal, pf2025ctotal, pf25ctotal As Double

        ' The loop visits each row once by index, hidden rows included. With no rows the body
        ' never runs, every count stays 0, and most outputs take their zero branch.
        For i = 0 To jbxxDGV.Rows.Count - 1
            ' This is an exact string match, so a value with surrounding spaces is not counted as
            ' male.
            If jbxxDGV.Rows(i).Cells(3).Value.ToString = "男" Then
                maletotal = maletotal + 1
            End If
            ' Cell 11 is compared with three texts in this loop: "死亡", "出院（放弃）" and empty. The
            ' three are distinct, so a row lands in at most one of death, abandon and
            ' not-discharged.
            If jbxxDGV.Rows(i).Cells(11).Value.ToString = "死亡" Then
                deathtotal = deathtotal + 1
            End If
            ' The literal uses full-width parentheses, so a value typed with ASCII parentheses is
            ' not counted as abandoned.
            If jbxxDGV.Rows(i).Cells(11).Value.ToString = "出院（放弃）" Then
                abandontotal = abandontotal + 1
            End If
            ' This is recomputed on every row; only the value after the last row is used.
            deathabandontotal = deathtotal + abandontotal
            ' Cell 22 must read exactly "是". Any other text, an empty one included, leaves the row
            ' out of the antibiotic count.
            If jbxxDGV.Rows(i).Cells(22).Value.ToString = "是" Then
                antibiotictotal = antibiotictotal + 1
            End If
            ' This is an exact match on cell 74. The resulting count is later divided by the
            ' antibiotic count, not by the full total.
            If jbxxDGV.Rows(i).Cells(74).Value.ToString = "病原送检" Then
                culturetotal = culturetotal + 1
            End If
            ' With CheckBox2 unchecked, this counts rows whose cell 15 is "无", and the output
            ' later shows the complement. With it checked, it counts rows whose cell 15 equals the
            ' ComboBox5 text, and the output shows that count directly.
            If CheckBox2.Checked = False Then
                ' Unchecked branch: this counts rows whose cell 15 is "无". The output later turns
                ' it into the number of rows whose cell 15 does not read "无".
                If jbxxDGV.Rows(i).Cells(15).Value.ToString = "无" Then
                    dvttotal = dvttotal + 1
                ElseIf jbxxDGV.Rows(i).Cells(15).Value.ToString = "无" Then
                    dvttotal = 0
                End If
            ElseIf CheckBox2.Checked = True Then
                ' ComboBox5.Text is read again on every row. The match is exact, so spacing and
                ' character width in the combo text must agree with the cell.
                If jbxxDGV.Rows(i).Cells(15).Value.ToString = ComboBox5.Text Then
                    dvttotal = dvttotal + 1
                End If
            End If
            ' Cell 16 "是" marks a ventilated row. This count is the denominator of the extubation
            ' rate.
            If jbxxDGV.Rows(i).Cells(16).Value.ToString = "是" Then
                ventilatedtotal = ventilatedtotal + 1
            End If

            ' Cell 17 is tested without looking at cell 16, so this code does not limit the
            ' extubation count to ventilated rows.
            If jbxxDGV.Rows(i).Cells(17).Value.ToString = "拔管" Then
                extubationtotal = extubationtotal + 1
            End If
            ' Cell 18 must read "非计划拔管". Its count is later divided by the cell-17 extubation
            ' count.
            If jbxxDGV.Rows(i).Cells(18).Value.ToString = "非计划拔管" Then
                unplannedextubationtotal = unplannedextubationtotal + 1
            End If
            ' Cell 19 must read "48h再插管". Its rate also divides by the cell-17 extubation count,
            ' through TextBox26.
            If jbxxDGV.Rows(i).Cells(19).Value.ToString = "48h再插管" Then
                reintubation48htotal = reintubation48htotal + 1
            End If
            ' Cell 20 must match "非计划转入ICU" in full, the Latin letters included.
            If jbxxDGV.Rows(i).Cells(20).Value.ToString = "非计划转入ICU" Then
                unplannedadmissiontotal = unplannedadmissiontotal + 1
            End If
            ' Cell 21 must read "48h重返ICU". Its rate uses the reduced denominator built from
            ' TextBox5, TextBox36 and deathtotal.
            If jbxxDGV.Rows(i).Cells(21).Value.ToString = "48h重返ICU" Then
                return48htotal = return48htotal + 1
            End If
            ' Counts rows whose outcome cell 11 is empty; a DBNull cell also reads as "". The
            ' count reaches the 48h-return denominator through TextBox36.
            If jbxxDGV.Rows(i).Cells(11).Value.ToString = "" Then

                notdischargedtotal = notdischargedtotal + 1
            End If
            ' Val reads cells 9, 12 and 13 as numbers, so an empty field, a database null included,
            ' counts as 0. A value like "12.5" compares numerically, not as text.
            If Val(jbxxDGV.Rows(i).Cells(9).Value.ToString) >= 30 Then
                ' Val reads only the leading numeric part of the text, so "31天" counts as 31, and
                ' it takes "." as the decimal point whatever the culture. A stay of exactly 30
                ' qualifies because the test is >=.
                stay30total = stay30total + 1
            End If
            ' The 15-and-over band overlaps the three upper bands. A score of 17 counts here and
            ' in the 15–20 band, so pf15atotal equals the sum of the 15–20, 20–25 and 25-and-over
            ' counts. The other five bands are half-open: below 10, [10,15), [15,20), [20,25) and
            ' 25 and over. Each numeric score falls in exactly one of them.
            If Val(jbxxDGV.Rows(i).Cells(12).Value.ToString) >= 15 Then
                pf15atotal = pf15atotal + 1
                ' Cell 13 is added to a Double total. The row is counted in the band either way,
                ' so an empty value adds 0 and lowers that band's mean.
                pf15ctotal += Val(jbxxDGV.Rows(i).Cells(13).Value.ToString)
            End If
            ' A cell 12 that is empty or does not start with a number reads as 0, so that row
            ' falls in the below-10 band and its cell 13 adds to this band's total. Example: an
            ' empty score with a cell 13 of 6 adds 1 to the count and 6 to the total.
            If Val(jbxxDGV.Rows(i).Cells(12).Value.ToString) < 10 Then
                pf010total = pf010total + 1
                pf010ctotal += Val(jbxxDGV.Rows(i).Cells(13).Value.ToString)
            End If
            ' Both bounds test the same parsed score, so a score of 10 counts here and a score of
            ' 15 moves up to the next band.
            If Val(jbxxDGV.Rows(i).Cells(12).Value.ToString) >= 10 And Val(jbxxDGV.Rows(i).Cells(12).Value.ToString) < 15 Then
                pf1015total = pf1015total + 1
                pf1015ctotal += Val(jbxxDGV.Rows(i).Cells(13).Value.ToString)
            End If
            ' This band runs from 15 up to, but not including, 20. A score of 15 also counts in
            ' pf15atotal above.
            If Val(jbxxDGV.Rows(i).Cells(12).Value.ToString) >= 15 And Val(jbxxDGV.Rows(i).Cells(12).Value.ToString) < 20 Then
                pf1520atotal = pf1520atotal + 1
                pf1520ctotal += Val(jbxxDGV.Rows(i).Cells(13).Value.ToString)
            End If
            ' A score of 20 counts here, while 25 moves up to the open top band.
            If Val(jbxxDGV.Rows(i).Cells(12).Value.ToString) >= 20 And Val(jbxxDGV.Rows(i).Cells(12).Value.ToString) < 25 Then
                pf2025atotal = pf2025atotal + 1
                pf2025ctotal += Val(jbxxDGV.Rows(i).Cells(13).Value.ToString)
            End If
            ' This is the open-ended top band. Its count equals pf15atotal minus the 15–20 and
            ' 20–25 counts.
            If Val(jbxxDGV.Rows(i).Cells(12).Value.ToString) >= 25 Then
                pf25atotal = pf25atotal + 1
                pf25ctotal += Val(jbxxDGV.Rows(i).Cells(13).Value.ToString)
            End If
            ' With CheckBox4 checked, the infection, resistance, site and pathogen counts only
            ' take rows whose cell 81 is "是". Unchecked, every row counts. shocktotal below always
            ' tests cell 81, whatever the box says.
            If CheckBox4.Checked = True Then
                ' VB's And evaluates both operands, so cell 81 is read even when cell 75 fails the
                ' test. While CheckBox4 is checked, both cells must therefore hold a value on
                ' every row.
                If jbxxDGV.Rows(i).Cells(75).Value.ToString = "是" And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                    infectiontotal = infectiontotal + 1
                End If
                ' Cell 76 must read exactly "院感" and cell 77 exactly "耐药" to count; other texts
                ' are ignored.
                If jbxxDGV.Rows(i).Cells(76).Value.ToString = "院感" And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                    haitotal = haitotal + 1
                End If
                If jbxxDGV.Rows(i).Cells(77).Value.ToString = "耐药" And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                    resistancetotal = resistancetotal + 1
                End If

            Else
                ' Unchecked branch: the three counts come from cells 75, 76 and 77 alone, with no
                ' cell-81 condition.
                If jbxxDGV.Rows(i).Cells(75).Value.ToString = "是" Then
                    infectiontotal = infectiontotal + 1
                End If
                If jbxxDGV.Rows(i).Cells(76).Value.ToString = "院感" Then
                    haitotal = haitotal + 1
                End If
                If jbxxDGV.Rows(i).Cells(77).Value.ToString = "耐药" Then
                    resistancetotal = resistancetotal + 1
                End If
            End If
            ' shocktotal counts rows whose cell 81 is "是", regardless of CheckBox4. It becomes
            ' grxxk0, the shared denominator for the bundle, sex and age rates.
            If jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                shocktotal = shocktotal + 1
            End If

            ' The sex and age breakdowns only cover rows whose cell 81 is "是", so their rates
            ' share the grxxk0 denominator.
            If jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then

                ' Matches "男" exactly, as maletotal does, but only on rows already known to have
                ' cell 81 "是".
                If jbxxDGV.Rows(i).Cells(3).Value.ToString = "男" Then
                    grmale = grmale + 1

                End If
                ' grfemale is a direct count of "女", so it can differ from TextBox4, which is
                ' derived by subtraction.
                If jbxxDGV.Rows(i).Cells(3).Value.ToString = "女" Then
                    grfemale = grfemale + 1

                End If
                ' Age bands are under 18, 18–30, 31–40, 41–50, 51–60, 61–70, 71–80 and over 80.
                ' Each upper bound is exclusive except 80. A fractional age like 30.5 falls in
                ' 18–30 because it is below 31.
                If jbxxDGV.Rows(i).Cells(4).Value.ToString < 18 Then
                    ' Here the cell text is compared with an Integer, so VB converts the text to
                    ' Double before comparing. Unlike Val, this conversion throws
                    ' InvalidCastException on empty or non-numeric text, so every cell-81 row
                    ' needs a numeric age in cell 4.
                    grage18 = grage18 + 1

                End If
                ' Each comparison converts the cell text again. An age of 18 falls in this band,
                ' and 31 moves up to the next one.
                If jbxxDGV.Rows(i).Cells(4).Value.ToString >= 18 And jbxxDGV.Rows(i).Cells(4).Value.ToString < 31 Then
                    grage1830 = grage1830 + 1

                End If
                If jbxxDGV.Rows(i).Cells(4).Value.ToString >= 31 And jbxxDGV.Rows(i).Cells(4).Value.ToString < 41 Then
                    grage3140 = grage3140 + 1

                End If
                If jbxxDGV.Rows(i).Cells(4).Value.ToString >= 41 And jbxxDGV.Rows(i).Cells(4).Value.ToString < 51 Then
                    grage4150 = grage4150 + 1

                End If
                If jbxxDGV.Rows(i).Cells(4).Value.ToString >= 51 And jbxxDGV.Rows(i).Cells(4).Value.ToString < 61 Then
                    grage5160 = grage5160 + 1

                End If
                If jbxxDGV.Rows(i).Cells(4).Value.ToString >= 61 And jbxxDGV.Rows(i).Cells(4).Value.ToString < 71 Then
                    grage6170 = grage6170 + 1

                End If
                ' This band closes with <= 80, so an age of exactly 80 counts here. An age of 80.5
                ' goes to grage80 instead.
                If jbxxDGV.Rows(i).Cells(4).Value.ToString >= 71 And jbxxDGV.Rows(i).Cells(4).Value.ToString <= 80 Then
                    grage7180 = grage7180 + 1

                End If
                ' Strictly above 80. Together with the band above, this leaves no gap and no
                ' overlap at 80.
                If jbxxDGV.Rows(i).Cells(4).Value.ToString > 80 Then
                    grage80 = grage80 + 1

                End If


            End If

            ' Bundle counts take every row, whatever cell 81 holds, but their rates are taken over
            ' grxxk0, the cell-81 count. BundleN reads cell 129+N; Bundle6a is tested out of order
            ' but still reads cell 135.
            If jbxxDGV.Rows(i).Cells(130).Value.ToString = "是" Then
                ' Each bundle cell is tested on its own, so a single row can add to several bundle
                ' counts.
                Bundle1a = Bundle1a + 1
            End If
            If jbxxDGV.Rows(i).Cells(135).Value.ToString = "是" Then
                Bundle6a = Bundle6a + 1
            End If
            If jbxxDGV.Rows(i).Cells(131).Value.ToString = "是" Then
                Bundle2a = Bundle2a + 1
            End If
            If jbxxDGV.Rows(i).Cells(132).Value.ToString = "是" Then
                Bundle3a = Bundle3a + 1
            End If
            If jbxxDGV.Rows(i).Cells(133).Value.ToString = "是" Then
                Bundle4a = Bundle4a + 1
            End If
            If jbxxDGV.Rows(i).Cells(134).Value.ToString = "是" Then
                Bundle5a = Bundle5a + 1
            End If
            If jbxxDGV.Rows(i).Cells(136).Value.ToString = "是" Then
                Bundle7a = Bundle7a + 1
            End If
            If jbxxDGV.Rows(i).Cells(137).Value.ToString = "是" Then
                Bundle8a = Bundle8a + 1
            End If
            If jbxxDGV.Rows(i).Cells(138).Value.ToString = "是" Then
                Bundle9a = Bundle9a + 1
            End If

            ' The site cells are 82, 90, 98, 106, 114 and 122, one at the start of each of six
            ' 8-column blocks. Each cell is tested on its own, so one row can add to several site
            ' counts, or to the same count more than once.
            For a = 82 To 122 Step 8

                ' CheckBox4 is read again for every site cell. Both branches apply the same label
                ' tests and differ only in the cell-81 condition.
                If CheckBox4.Checked = False Then
                    ' Each label test is separate, so if two labels hold the same text, one cell
                    ' adds to both counts.
                    If jbxxDGV.Rows(i).Cells(a).Value.ToString = grbw1L.Text Then
                        grbw1 = grbw1 + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(a).Value.ToString = grbw2L.Text Then
                        grbw2 = grbw2 + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(a).Value.ToString = grbw3L.Text Then
                        grbw3 = grbw3 + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(a).Value.ToString = grbw4L.Text Then
                        grbw4 = grbw4 + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(a).Value.ToString = grbw5L.Text Then
                        grbw5 = grbw5 + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(a).Value.ToString = grbw6L.Text Then
                        grbw6 = grbw6 + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(a).Value.ToString = grbw7L.Text Then
                        grbw7 = grbw7 + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(a).Value.ToString = grbw8L.Text Then
                        grbw8 = grbw8 + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(a).Value.ToString = grbw9L.Text Then
                        grbw9 = grbw9 + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(a).Value.ToString = grbw10L.Text Then
                        grbw10 = grbw10 + 1
                    End If
                    ' grbw11 collects any non-empty site value that matches none of the ten label
                    ' texts. The labels are read at run time, so changing a label's text moves
                    ' rows between its own count and this one.
                    If jbxxDGV.Rows(i).Cells(a).Value.ToString <> grbw1L.Text And jbxxDGV.Rows(i).Cells(a).Value.ToString <> grbw2L.Text And jbxxDGV.Rows(i).Cells(a).Value.ToString <> grbw3L.Text And jbxxDGV.Rows(i).Cells(a).Value.ToString <> grbw4L.Text And jbxxDGV.Rows(i).Cells(a).Value.ToString <> grbw5L.Text And jbxxDGV.Rows(i).Cells(a).Value.ToString <> grbw6L.Text And jbxxDGV.Rows(i).Cells(a).Value.ToString <> grbw7L.Text And jbxxDGV.Rows(i).Cells(a).Value.ToString <> grbw8L.Text And jbxxDGV.Rows(i).Cells(a).Value.ToString <> grbw9L.Text And jbxxDGV.Rows(i).Cells(a).Value.ToString <> grbw10L.Text And jbxxDGV.Rows(i).Cells(a).Value.ToString <> "" Then
                        grbw11 = grbw11 + 1
                    End If
                Else
                    ' In the checked branch, each label match also requires cell 81 to be "是" on
                    ' that row.
                    If jbxxDGV.Rows(i).Cells(a).Value.ToString = grbw1L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        grbw1 = grbw1 + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(a).Value.ToString = grbw2L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        grbw2 = grbw2 + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(a).Value.ToString = grbw3L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        grbw3 = grbw3 + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(a).Value.ToString = grbw4L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        grbw4 = grbw4 + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(a).Value.ToString = grbw5L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        grbw5 = grbw5 + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(a).Value.ToString = grbw6L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        grbw6 = grbw6 + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(a).Value.ToString = grbw7L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        grbw7 = grbw7 + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(a).Value.ToString = grbw8L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        grbw8 = grbw8 + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(a).Value.ToString = grbw9L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        grbw9 = grbw9 + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(a).Value.ToString = grbw10L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        grbw10 = grbw10 + 1
                    End If
                    ' Catch-all in the checked branch. A cell counts here only if it is non-empty,
                    ' matches no label, and sits on a row whose cell 81 is "是".
                    If jbxxDGV.Rows(i).Cells(a).Value.ToString <> grbw1L.Text And jbxxDGV.Rows(i).Cells(a).Value.ToString <> grbw2L.Text And jbxxDGV.Rows(i).Cells(a).Value.ToString <> grbw3L.Text And jbxxDGV.Rows(i).Cells(a).Value.ToString <> grbw4L.Text And jbxxDGV.Rows(i).Cells(a).Value.ToString <> grbw5L.Text And jbxxDGV.Rows(i).Cells(a).Value.ToString <> grbw6L.Text And jbxxDGV.Rows(i).Cells(a).Value.ToString <> grbw7L.Text And jbxxDGV.Rows(i).Cells(a).Value.ToString <> grbw8L.Text And jbxxDGV.Rows(i).Cells(a).Value.ToString <> grbw9L.Text And jbxxDGV.Rows(i).Cells(a).Value.ToString <> grbw10L.Text And jbxxDGV.Rows(i).Cells(a).Value.ToString <> "" And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        grbw11 = grbw11 + 1
                    End If

                End If

            Next

            ' The pathogen cells sit 3 to 7 columns into each 8-column block: block 82 gives
            ' 85–89. The later loops cover 93–97, 101–105, 109–113, 117–121 and 125–129. The six
            ' blocks end at 129, just before the bundle cells 130–138.
            For b = 85 To 89

                ' CheckBox4 is read once per pathogen cell. Unchecked, every row's pathogen cells
                ' are counted.
                If CheckBox4.Checked = False Then
                    ' As with the sites, the nine label tests are independent, so two labels with
                    ' equal text would both count the same cell.
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj1L.Text Then
                        zbj1total = zbj1total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj2L.Text Then
                        zbj2total = zbj2total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj3L.Text Then
                        zbj3total = zbj3total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj4L.Text Then
                        zbj4total = zbj4total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj5L.Text Then
                        zbj5total = zbj5total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj6L.Text Then
                        zbj6total = zbj6total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj7L.Text Then
                        zbj7total = zbj7total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj8L.Text Then
                        zbj8total = zbj8total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj9L.Text Then
                        zbj9total = zbj9total + 1
                    End If
                    ' zbj10total collects any non-empty pathogen value that matches none of the
                    ' nine label texts, tested once per cell.
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj1L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj2L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj3L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj4L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj5L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj6L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj7L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj8L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj9L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> "" Then
                        zbj10total = zbj10total + 1
                    End If
                Else
                    ' Same matching as the unchecked branch, plus the requirement that cell 81 is
                    ' "是".
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj1L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj1total = zbj1total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj2L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj2total = zbj2total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj3L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj3total = zbj3total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj4L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj4total = zbj4total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj5L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj5total = zbj5total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj6L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj6total = zbj6total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj7L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj7total = zbj7total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj8L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj8total = zbj8total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj9L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj9total = zbj9total + 1

                    End If
                    ' Catch-all in the checked branch. It needs a non-empty value that matches no
                    ' pathogen label, on a row whose cell 81 is "是".
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj1L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj2L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj3L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj4L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj5L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj6L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj7L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj8L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj9L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> "" And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj10total = zbj10total + 1

                    End If
                End If

            Next


            ' Same tests as the 85–89 loop, applied to the second block's pathogen cells.
            For b = 93 To 97
                If CheckBox4.Checked = False Then
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj1L.Text Then
                        zbj1total = zbj1total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj2L.Text Then
                        zbj2total = zbj2total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj3L.Text Then
                        zbj3total = zbj3total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj4L.Text Then
                        zbj4total = zbj4total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj5L.Text Then
                        zbj5total = zbj5total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj6L.Text Then
                        zbj6total = zbj6total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj7L.Text Then
                        zbj7total = zbj7total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj8L.Text Then
                        zbj8total = zbj8total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj9L.Text Then
                        zbj9total = zbj9total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj1L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj2L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj3L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj4L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj5L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj6L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj7L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj8L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj9L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> "" Then
                        zbj10total = zbj10total + 1
                    End If
                Else
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj1L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj1total = zbj1total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj2L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj2total = zbj2total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj3L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj3total = zbj3total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj4L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj4total = zbj4total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj5L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj5total = zbj5total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj6L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj6total = zbj6total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj7L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj7total = zbj7total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj8L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj8total = zbj8total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj9L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj9total = zbj9total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj1L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj2L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj3L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj4L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj5L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj6L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj7L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj8L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj9L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> "" And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj10total = zbj10total + 1

                    End If
                End If

            Next

            ' Same tests, applied to the third block's pathogen cells.
            For b = 101 To 105
                If CheckBox4.Checked = False Then

                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj1L.Text Then
                        zbj1total = zbj1total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj2L.Text Then
                        zbj2total = zbj2total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj3L.Text Then
                        zbj3total = zbj3total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj4L.Text Then
                        zbj4total = zbj4total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj5L.Text Then
                        zbj5total = zbj5total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj6L.Text Then
                        zbj6total = zbj6total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj7L.Text Then
                        zbj7total = zbj7total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj8L.Text Then
                        zbj8total = zbj8total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj9L.Text Then
                        zbj9total = zbj9total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj1L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj2L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj3L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj4L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj5L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj6L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj7L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj8L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj9L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> "" Then
                        zbj10total = zbj10total + 1
                    End If
                Else
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj1L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj1total = zbj1total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj2L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj2total = zbj2total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj3L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj3total = zbj3total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj4L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj4total = zbj4total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj5L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj5total = zbj5total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj6L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj6total = zbj6total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj7L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj7total = zbj7total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj8L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj8total = zbj8total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj9L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj9total = zbj9total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj1L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj2L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj3L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj4L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj5L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj6L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj7L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj8L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj9L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> "" And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj10total = zbj10total + 1

                    End If
                End If

            Next

            ' Same tests, applied to the fourth block's pathogen cells.
            For b = 109 To 113
                If CheckBox4.Checked = False Then

                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj1L.Text Then
                        zbj1total = zbj1total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj2L.Text Then
                        zbj2total = zbj2total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj3L.Text Then
                        zbj3total = zbj3total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj4L.Text Then
                        zbj4total = zbj4total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj5L.Text Then
                        zbj5total = zbj5total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj6L.Text Then
                        zbj6total = zbj6total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj7L.Text Then
                        zbj7total = zbj7total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj8L.Text Then
                        zbj8total = zbj8total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj9L.Text Then
                        zbj9total = zbj9total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj1L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj2L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj3L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj4L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj5L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj6L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj7L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj8L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj9L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> "" Then
                        zbj10total = zbj10total + 1
                    End If
                Else
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj1L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj1total = zbj1total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj2L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj2total = zbj2total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj3L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj3total = zbj3total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj4L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj4total = zbj4total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj5L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj5total = zbj5total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj6L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj6total = zbj6total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj7L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj7total = zbj7total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj8L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj8total = zbj8total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj9L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj9total = zbj9total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj1L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj2L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj3L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj4L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj5L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj6L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj7L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj8L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj9L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> "" And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj10total = zbj10total + 1

                    End If
                End If

            Next

            ' Same tests, applied to the fifth block's pathogen cells.
            For b = 117 To 121
                If CheckBox4.Checked = False Then

                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj1L.Text Then
                        zbj1total = zbj1total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj2L.Text Then
                        zbj2total = zbj2total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj3L.Text Then
                        zbj3total = zbj3total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj4L.Text Then
                        zbj4total = zbj4total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj5L.Text Then
                        zbj5total = zbj5total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj6L.Text Then
                        zbj6total = zbj6total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj7L.Text Then
                        zbj7total = zbj7total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj8L.Text Then
                        zbj8total = zbj8total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj9L.Text Then
                        zbj9total = zbj9total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj1L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj2L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj3L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj4L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj5L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj6L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj7L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj8L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj9L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> "" Then
                        zbj10total = zbj10total + 1
                    End If
                Else
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj1L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj1total = zbj1total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj2L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj2total = zbj2total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj3L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj3total = zbj3total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj4L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj4total = zbj4total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj5L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj5total = zbj5total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj6L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj6total = zbj6total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj7L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj7total = zbj7total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj8L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj8total = zbj8total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj9L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj9total = zbj9total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj1L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj2L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj3L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj4L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj5L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj6L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj7L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj8L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj9L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> "" And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj10total = zbj10total + 1

                    End If
                End If

            Next

            ' Same tests, applied to the sixth block's pathogen cells, which end at 129.
            For b = 125 To 129
                If CheckBox4.Checked = False Then

                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj1L.Text Then
                        zbj1total = zbj1total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj2L.Text Then
                        zbj2total = zbj2total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj3L.Text Then
                        zbj3total = zbj3total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj4L.Text Then
                        zbj4total = zbj4total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj5L.Text Then
                        zbj5total = zbj5total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj6L.Text Then
                        zbj6total = zbj6total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj7L.Text Then
                        zbj7total = zbj7total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj8L.Text Then
                        zbj8total = zbj8total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj9L.Text Then
                        zbj9total = zbj9total + 1
                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj1L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj2L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj3L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj4L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj5L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj6L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj7L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj8L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj9L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> "" Then
                        zbj10total = zbj10total + 1
                    End If
                Else
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj1L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj1total = zbj1total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj2L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj2total = zbj2total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj3L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj3total = zbj3total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj4L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj4total = zbj4total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj5L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj5total = zbj5total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj6L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj6total = zbj6total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj7L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj7total = zbj7total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj8L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj8total = zbj8total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString = zbj9L.Text And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj9total = zbj9total + 1

                    End If
                    If jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj1L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj2L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj3L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj4L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj5L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj6L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj7L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj8L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> zbj9L.Text And jbxxDGV.Rows(i).Cells(b).Value.ToString <> "" And jbxxDGV.Rows(i).Cells(81).Value.ToString = "是" Then
                        zbj10total = zbj10total + 1

                    End If
                End If

            Next
        Next

        ' The Double count is converted to text on assignment, so a count of 12 shows as "12".
        TextBox3.Text = maletotal '男
        ' The female figure is derived, not counted: the visible row count minus the male count.
        ' The loop above runs over every row, hidden or not, and any sex value other than "男"
        ' lands in this figure. grfemale below counts only "女".
        TextBox4.Text = jbxxDGV.Rows.GetRowCount(DataGridViewElementStates.Visible) - maletotal '女
        ' Both branches write the same number.
        If notdischargedtotal = 0 Then
            TextBox36.Text = 0
        Else
            TextBox36.Text = notdischargedtotal
        End If
        ' The zero branches in this section exist so that a zero count shows "0". Format(0,
        ' "#.##") yields an empty string, and a rate of 0.5 yields ".5". Example: 5 of 40 gives
        ' 12.5.
        If deathabandontotal = 0 Then
            ' The zero branch writes 0 into all three fields. Otherwise TextBox10 would divide a
            ' rate read back from TextBox9.
            TextBox8.Text = 0 '死亡+放弃
            TextBox9.Text = 0
            TextBox10.Text = 0
        Else
            ' The count goes into TextBox8 first, because the next line reads it back as the
            ' numerator.
            TextBox8.Text = deathabandontotal
            ' The division works on text-box contents, which VB converts to Double. A non-numeric
            ' TextBox5 throws InvalidCastException.
            TextBox9.Text = Format(TextBox8.Text / TextBox5.Text * 100, "#.##")
            ' TextBox10 divides the rate just written to TextBox9, not the raw count, by TextBox7.
            ' Example: a rate of 12.5 over 25 gives 50.
            TextBox10.Text = Format(TextBox9.Text / TextBox7.Text * 100, "#.##")
        End If
        ' When no row has antibiotics, TextBox11 is left at "0", the value the culture block below
        ' divides by.
        If antibiotictotal = 0 Then
            TextBox11.Text = 0
            TextBox12.Text = 0
        Else
            TextBox11.Text = antibiotictotal
            ' Antibiotic rate over TextBox5. Example: 8 of 40 gives 20.
            TextBox12.Text = Format(TextBox11.Text / TextBox5.Text * 100, "#.##")
        End If
        If culturetotal = 0 Then
            ' With no culture rows, both the count and its rate show 0, and no division is done.
            TextBox14.Text = 0
            TextBox15.Text = 0
        Else
            TextBox14.Text = culturetotal
            ' The denominator is TextBox11, read back from the block above, so that block must run
            ' first. The same order rule applies to grxxk0, TextBox24, TextBox26, TextBox36 and
            ' gr1 below. Each is read as a denominator after being written, and it holds "0" when
            ' its own count was zero.
            TextBox15.Text = Format(TextBox14.Text / TextBox11.Text * 100, "#.##")
        End If

        ' Unchecked, TextBox16 holds the rows whose cell 15 is not "无". Example: 40 in TextBox5
        ' minus 10 such rows gives 30, shown as a rate of 75. Checked, the matching count is shown
        ' as it is.
        If CheckBox2.Checked = False Then
            TextBox16.Text = TextBox5.Text - dvttotal
            TextBox17.Text = Format(TextBox16.Text / TextBox5.Text * 100, "#.##")
        ElseIf dvttotal = 0 Then
            ' Checked path with no matching rows: both fields show 0, and no division is done.
            TextBox16.Text = 0
            TextBox17.Text = 0

        Else
            TextBox16.Text = dvttotal
            ' Checked rate: the matching rows over TextBox5. Example: 6 of 40 gives 15.
            TextBox17.Text = Format(TextBox16.Text / TextBox5.Text * 100, "#.##")
        End If
        ' grxxk0 is the denominator for all bundle, sex and age rates below, so it must be written
        ' before them. The Bundle1 and Bundle6 fields set here are written again just below from
        ' their own counts.
        If shocktotal = 0 Then
            ' With no cell-81 rows, grxxk0 reads "0". This branch also clears the first and sixth
            ' bundle fields before their own blocks run.
            grxxk0.Text = 0
            grxxk1.Text = 0
            Bundle1.Text = 0
            Bundle11.Text = 0
            Bundle6.Text = 0
            Bundle16.Text = 0
        Else
            grxxk0.Text = shocktotal
            ' The shock rate is taken over TextBox5. Example: 5 of 40 gives 12.5.
            grxxk1.Text = Format(grxxk0.Text / TextBox5.Text * 100, "#.##")
        End If
        If Bundle1a = 0 Then
            ' This zero branch also clears Bundle6 and Bundle16. The Bundle6a block right after
            ' writes them again, so they end up reflecting Bundle6a either way.
            Bundle1.Text = 0
            Bundle11.Text = 0
            Bundle6.Text = 0
            Bundle16.Text = 0
        Else
            Bundle1.Text = Bundle1a
            ' Example: 3 bundle-1 rows over a grxxk0 of 12 give 25.
            Bundle11.Text = Format(Bundle1.Text / grxxk0.Text * 100, "#.##")
        End If
        If Bundle6a = 0 Then
            Bundle6.Text = 0
            Bundle16.Text = 0
        Else
            ' Bundle6 is written after Bundle1, so it overwrites whatever the Bundle1a zero branch
            ' put there.
            Bundle6.Text = Bundle6a
            Bundle16.Text = Format(Bundle6.Text / grxxk0.Text * 100, "#.##")
        End If
        If Bundle2a = 0 Then
            Bundle2.Text = 0
            Bundle12.Text = 0
        Else
            Bundle2.Text = Bundle2a
            ' Each remaining bundle follows the same pattern: write the count, then read it back
            ' over grxxk0. Example: 6 over 12 gives 50.
            Bundle12.Text = Format(Bundle2.Text / grxxk0.Text * 100, "#.##")
        End If
        If Bundle3a = 0 Then
            Bundle3.Text = 0
            Bundle13.Text = 0
        Else
            Bundle3.Text = Bundle3a
            Bundle13.Text = Format(Bundle3.Text / grxxk0.Text * 100, "#.##")
        End If
        If Bundle4a = 0 Then
            Bundle4.Text = 0
            Bundle14.Text = 0
        Else
            Bundle4.Text = Bundle4a
            Bundle14.Text = Format(Bundle4.Text / grxxk0.Text * 100, "#.##")
        End If
        If Bundle5a = 0 Then
            Bundle5.Text = 0
            Bundle15.Text = 0
        Else
            Bundle5.Text = Bundle5a
            Bundle15.Text = Format(Bundle5.Text / grxxk0.Text * 100, "#.##")

        End If
        If Bundle7a = 0 Then
            Bundle7.Text = 0
            Bundle17.Text = 0
        Else
            Bundle7.Text = Bundle7a

            Bundle17.Text = Format(Bundle7.Text / grxxk0.Text * 100, "#.##")
        End If
        If Bundle8a = 0 Then
            Bundle8.Text = 0
            Bundle18.Text = 0
        Else
            Bundle8.Text = Bundle8a
            Bundle18.Text = Format(Bundle8.Text / grxxk0.Text * 100, "#.##")
        End If
        If Bundle9a = 0 Then
            Bundle9.Text = 0
            Bundle19.Text = 0
        Else
            Bundle9.Text = Bundle9a
            Bundle19.Text = Format(Bundle9.Text / grxxk0.Text * 100, "#.##")

        End If
        ' grmale and grfemale are written with no zero branch. Their rates are corrected just
        ' afterwards.
        rqfb1.Text = grmale
        rqfb2.Text = grfemale
        ' The sex rates are formatted first and then forced to 0 below, because "#.##" turns a
        ' zero into an empty string.
        rqfb11.Text = Format(rqfb1.Text / grxxk0.Text * 100, "#.##")
        ' grmale and grfemale count only cell-81 rows, so neither can exceed grxxk0 and each rate
        ' stays at or below 100. The two rates together fall short of 100 when some cell-81 rows
        ' hold another value in cell 3.
        rqfb12.Text = Format(rqfb2.Text / grxxk0.Text * 100, "#.##")
        ' rqfb1.Text is compared with 0 as a number, so the text "0" matches and the rate field is
        ' overwritten with 0.
        If rqfb1.Text = 0 Then
            rqfb11.Text = 0
        End If
        If rqfb2.Text = 0 Then
            rqfb12.Text = 0
        End If
        ' Each age block follows the zero-branch pattern. The eight bands partition the cell-81
        ' rows, so their rates add up to about 100, apart from rounding to two decimals.
        If grage18 = 0 Then
            rqfb3.Text = 0
            rqfb13.Text = 0
        Else
            rqfb3.Text = grage18
            ' Example: 2 rows under 18 over a grxxk0 of 8 give 25.
            rqfb13.Text = Format(rqfb3.Text / grxxk0.Text * 100, "#.##")
        End If
        If grage1830 = 0 Then
            rqfb4.Text = 0
            rqfb14.Text = 0
        Else
            rqfb4.Text = grage1830
            rqfb14.Text = Format(rqfb4.Text / grxxk0.Text * 100, "#.##")
        End If
        If grage3140 = 0 Then
            rqfb5.Text = 0
            rqfb15.Text = 0
        Else
            rqfb5.Text = grage3140
            rqfb15.Text = Format(rqfb5.Text / grxxk0.Text * 100, "#.##")
        End If
        If grage4150 = 0 Then
            rqfb6.Text = 0
            rqfb16.Text = 0
        Else
            rqfb6.Text = grage4150
            rqfb16.Text = Format(rqfb6.Text / grxxk0.Text * 100, "#.##")
        End If
        If grage5160 = 0 Then
            rqfb7.Text = 0
            rqfb17.Text = 0
        Else
            rqfb7.Text = grage5160
            rqfb17.Text = Format(rqfb7.Text / grxxk0.Text * 100, "#.##")
        End If
        If grage6170 = 0 Then
            rqfb8.Text = 0
            rqfb18.Text = 0
        Else
            rqfb8.Text = grage6170
            rqfb18.Text = Format(rqfb8.Text / grxxk0.Text * 100, "#.##")
        End If
        If grage7180 = 0 Then
            rqfb9.Text = 0
            rqfb19.Text = 0
        Else
            rqfb9.Text = grage7180
            rqfb19.Text = Format(rqfb9.Text / grxxk0.Text * 100, "#.##")
        End If
        If grage80 = 0 Then
            rqfb10.Text = 0
            rqfb20.Text = 0
        Else
            rqfb10.Text = grage80
            ' Rate of the over-80 band. Example: 1 of 8 gives 12.5.
            rqfb20.Text = Format(rqfb10.Text / grxxk0.Text * 100, "#.##")
        End If
        ' TextBox26 to TextBox29 are zeroed here, but the two blocks below write them again from
        ' their own counts.
        If ventilatedtotal = 0 Then
            ' With no ventilated rows, all six ventilation and extubation fields become 0 here.
            TextBox24.Text = 0
            TextBox25.Text = 0
            TextBox26.Text = 0
            TextBox27.Text = 0
            TextBox28.Text = 0
            TextBox29.Text = 0
        Else
            TextBox24.Text = ventilatedtotal
            ' Ventilation rate over TextBox5. Example: 10 of 40 gives 25, and TextBox24, now
            ' holding 10, then serves as the extubation denominator.
            TextBox25.Text = Format(TextBox24.Text / TextBox5.Text * 100, "#.##")
        End If
        If extubationtotal = 0 Then
            ' With no extubation rows, TextBox26 holds "0", and that is the value the two blocks
            ' below read as their denominator.
            TextBox26.Text = 0
            TextBox27.Text = 0
        Else
            TextBox26.Text = extubationtotal '拔管
            ' The extubation rate is taken over the ventilated count in TextBox24.
            TextBox27.Text = Format(TextBox26.Text / TextBox24.Text * 100, "#.##") '拔管
        End If
        If unplannedextubationtotal = 0 Then
            ' With no unplanned extubations, the count and the rate show 0, and TextBox26 is not
            ' read.
            TextBox28.Text = 0
            TextBox29.Text = 0

        Else
            ' Example: 1 unplanned extubation with TextBox26 holding 4 gives a rate of 25.
            TextBox28.Text = unplannedextubationtotal '非计划拔管
            ' The unplanned-extubation rate is taken over the extubation count in TextBox26, not
            ' over all patients.
            TextBox29.Text = Format(TextBox28.Text / TextBox26.Text * 100, "#.##")
        End If
        If reintubation48htotal = 0 Then
            TextBox30.Text = 0
            TextBox31.Text = 0
        Else
            ' Example: 2 reintubations over 8 extubations give 25.
            TextBox30.Text = reintubation48htotal '48h再插管
            ' The 48h reintubation rate also uses TextBox26 as its denominator.
            TextBox31.Text = Format(TextBox30.Text / TextBox26.Text * 100, "#.##") '48h再插管占比
        End If


        If unplannedadmissiontotal = 0 Then
            TextBox32.Text = 0
            TextBox33.Text = 0
        Else
            ' Example: 4 unplanned admissions over 40 give 10.
            TextBox32.Text = unplannedadmissiontotal '非计划入住ICU
            ' The unplanned-admission rate is taken over the full total in TextBox5.
            TextBox33.Text = Format(TextBox32.Text / TextBox5.Text * 100, "#.##") '非计划入住ICU占比
        End If
        If return48htotal = 0 Then
            ' With no 48h returns, the reduced denominator is never computed.
            TextBox34.Text = 0
            TextBox35.Text = 0
        Else
            TextBox34.Text = return48htotal '48h重返ICU
            ' The 48h-return rate uses a reduced denominator: the total in TextBox5, minus the
            ' rows whose outcome cell 11 is empty (TextBox36), minus deaths. Example: 40 rows, 6
            ' empty outcomes and 4 deaths give 30, so 3 returns give 10.
            TextBox35.Text = Format(TextBox34.Text / (TextBox5.Text - TextBox36.Text - deathtotal) * 100, "#.##") '48h重返ICU
        End If

        If stay30total = 0 Then
            ' A zero count shows "0". There is no rate field for this figure.
            TextBox38.Text = 0
        Else
            ' This figure is shown as a count only, with no rate.
            TextBox38.Text = stay30total
        End If
        If pf15atotal = 0 Then
            ' The zero branch also sets the mean field to 0, so no 0/0 division is attempted for
            ' an empty band.
            pf15aTB.Text = 0
            pf15bTB.Text = 0
            pf15cTB.Text = 0
        Else
            pf15aTB.Text = pf15atotal '15分以上人数
            ' The rate is taken over TextBox5. Because the band overlaps, it equals, up to
            ' rounding, the sum of the three upper-band rates. Example: 2, 1 and 1 rows of 40 give
            ' 10 = 5 + 2.5 + 2.5.
            pf15bTB.Text = Format(pf15aTB.Text / TextBox5.Text * 100, "#.##") '15分以上占比
            ' The mean uses the accumulated Double totals, not the formatted fields. Example:
            ' scores 16, 18 and 23 give 57 / 3 = 19.
            pf15cTB.Text = Format(pf15ctotal / pf15atotal, "#.##") '15分以上平均值
        End If
        If pf010total = 0 Then
            pf010aTB.Text = 0
            pf010bTB.Text = 0
            pf010cTB.Text = 0
        Else
            pf010aTB.Text = pf010total '0-10分人数
            pf010bTB.Text = Format(pf010aTB.Text / TextBox5.Text * 100, "#.##") '0-10分占比
            ' Mean of cell 13 over the rows in this band. Example: values 4 and 6 give 5. Format
            ' keeps at most two decimals, so 10 over 3 shows 3.33.
            pf010cTB.Text = Format(pf010ctotal / pf010total, "#.##") '0-10分平均值
        End If
        If pf1015total = 0 Then
            pf1015aTB.Text = 0
            pf1015bTB.Text = 0
            pf1015cTB.Text = 0
        Else
            pf1015aTB.Text = pf1015total '10-15分人数
            pf1015bTB.Text = Format(pf1015aTB.Text / TextBox5.Text * 100, "#.##") '10-15分占比
            ' Mean for the 10–15 band. Example: values 7, 8 and 12 give 27 / 3 = 9.
            pf1015cTB.Text = Format(pf1015ctotal / pf1015total, "#.##") '10-15分平均值
        End If
        If pf1520atotal = 0 Then
            pf1520aTB.Text = 0
            pf1520bTB.Text = 0
            pf1520cTB.Text = 0
        Else
            pf1520aTB.Text = pf1520atotal '15-20分人数
            pf1520bTB.Text = Format(pf1520aTB.Text / TextBox5.Text * 100, "#.##") '15-20分占比
            ' Mean for the 15–20 band, computed the same way, from pf1520ctotal over the band
            ' count.
            pf1520cTB.Text = Format(pf1520ctotal / pf1520atotal, "#.##") '15-20分平均值
        End If
        If pf2025atotal = 0 Then
            pf2025aTB.Text = 0
            pf2025bTB.Text = 0
            pf2025cTB.Text = 0
        Else
            pf2025aTB.Text = pf2025atotal '20-25分人数
            pf2025bTB.Text = Format(pf2025aTB.Text / TextBox5.Text * 100, "#.##") '20-25分占比
            ' Mean for the 20–25 band. Example: values 20 and 25 give 22.5.
            pf2025cTB.Text = Format(pf2025ctotal / pf2025atotal, "#.##") '20-25分平均值
        End If
        If pf25atotal = 0 Then
            pf25aTB.Text = 0
            pf25bTB.Text = 0
            pf25cTB.Text = 0
        Else
            pf25aTB.Text = pf25atotal '25分以上人数
            pf25bTB.Text = Format(pf25aTB.Text / TextBox5.Text * 100, "#.##") '25分以上占比
            ' Mean for the 25-and-over band, from its own Double total divided by its count.
            pf25cTB.Text = Format(pf25ctotal / pf25atotal, "#.##") '25分以上平均值
        End If

        If infectiontotal = 0 Then
            ' With no infection rows, gr1 reads "0". Every site and pathogen block below reads gr1
            ' as its denominator.
            gr1.Text = 0
            gr11.Text = 0
        Else
            gr1.Text = infectiontotal '感染总
            ' The infection, healthcare-associated and resistance rates are all taken over
            ' TextBox5.
            gr11.Text = Format(gr1.Text / TextBox5.Text * 100, "#.##")

        End If
        If haitotal = 0 Then
            gr2.Text = 0
            gr12.Text = 0
        Else
            gr2.Text = haitotal 'HAI
            ' HAI rate. With CheckBox4 checked, only the numerator narrows to cell-81 rows; the
            ' denominator stays TextBox5.
            gr12.Text = Format(gr2.Text / TextBox5.Text * 100, "#.##")

        End If
        If resistancetotal = 0 Then
            gr3.Text = 0
            gr13.Text = 0
        Else
            gr3.Text = resistancetotal '耐药
            ' Resistance rate over TextBox5. Example: 3 of 40 gives 7.5.
            gr13.Text = Format(gr3.Text / TextBox5.Text * 100, "#.##")

        End If
        If grbw1 = 0 Then
            ' A site with no matching cell shows 0 for both its count and its rate.
            grbw1a.Text = 0
            grbw1b.Text = 0
        Else
            grbw1a.Text = grbw1
            ' Site and pathogen rates are taken over gr1, the cell-75 count. One row can add to
            ' several sites, so these rates can sum to more than 100. Example: 8 matches over 10
            ' gives 80.
            grbw1b.Text = Format(grbw1a.Text / gr1.Text * 100, "#.##")
        End If
        If grbw2 = 0 Then
            grbw2a.Text = 0
            grbw2b.Text = 0
        Else
            grbw2a.Text = grbw2
            ' Each site block repeats the same steps: write the count, then read it back over gr1.
            ' Example: 3 over 12 gives 25.
            grbw2b.Text = Format(grbw2a.Text / gr1.Text * 100, "#.##")
        End If
        If grbw3 = 0 Then
            grbw3a.Text = 0
            grbw3b.Text = 0
        Else
            grbw3a.Text = grbw3
            grbw3b.Text = Format(grbw3a.Text / gr1.Text * 100, "#.##")
        End If
        If grbw4 = 0 Then
            grbw4a.Text = 0
            grbw4b.Text = 0
        Else
            grbw4a.Text = grbw4
            grbw4b.Text = Format(grbw4a.Text / gr1.Text * 100, "#.##")
        End If
        If grbw5 = 0 Then
            grbw5a.Text = 0
            grbw5b.Text = 0
        Else
            grbw5a.Text = grbw5
            grbw5b.Text = Format(grbw5a.Text / gr1.Text * 100, "#.##")
        End If
        If grbw6 = 0 Then
            grbw6a.Text = 0
            grbw6b.Text = 0
        Else
            grbw6a.Text = grbw6
            grbw6b.Text = Format(grbw6a.Text / gr1.Text * 100, "#.##")
        End If
        If grbw7 = 0 Then
            grbw7a.Text = 0
            grbw7b.Text = 0
        Else
            grbw7a.Text = grbw7
            grbw7b.Text = Format(grbw7a.Text / gr1.Text * 100, "#.##")
        End If
        If grbw8 = 0 Then
            grbw8a.Text = 0
            grbw8b.Text = 0
        Else
            grbw8a.Text = grbw8
            grbw8b.Text = Format(grbw8a.Text / gr1.Text * 100, "#.##")
        End If
        If grbw9 = 0 Then
            grbw9a.Text = 0
            grbw9b.Text = 0
        Else
            grbw9a.Text = grbw9
            grbw9b.Text = Format(grbw9a.Text / gr1.Text * 100, "#.##")
        End If
        If grbw10 = 0 Then
            grbw10a.Text = 0
            grbw10b.Text = 0
        Else
            grbw10a.Text = grbw10
            grbw10b.Text = Format(grbw10a.Text / gr1.Text * 100, "#.##")
        End If
        If grbw11 = 0 Then
            grbw11a.Text = 0
            grbw11b.Text = 0
        Else
            grbw11a.Text = grbw11
            ' The catch-all site rate over gr1. It rises when label texts change so that fewer
            ' cells match them.
            grbw11b.Text = Format(grbw11a.Text / gr1.Text * 100, "#.##")
        End If
        If zbj1total = 0 Then
            ' A pathogen with no matching cell shows 0 for both its count and its rate.
            zbj1a.Text = 0
            zbj1b.Text = 0
        Else
            zbj1a.Text = zbj1total
            ' Pathogen rates share gr1 with the site rates, and each of a row's thirty pathogen
            ' cells can add one match.
            zbj1b.Text = Format(zbj1a.Text / gr1.Text * 100, "#.##")
        End If
        If zbj2total = 0 Then
            zbj2a.Text = 0
            zbj2b.Text = 0
        Else
            zbj2a.Text = zbj2total
            ' Same pattern for every pathogen: the count is read back over gr1. Example: 2 over 8
            ' gives 25.
            zbj2b.Text = Format(zbj2a.Text / gr1.Text * 100, "#.##")
        End If
        If zbj3total = 0 Then
            zbj3a.Text = 0
            zbj3b.Text = 0
        Else
            zbj3a.Text = zbj3total
            zbj3b.Text = Format(zbj3a.Text / gr1.Text * 100, "#.##")
        End If
        If zbj4total = 0 Then
            zbj4a.Text = 0
            zbj4b.Text = 0
        Else
            zbj4a.Text = zbj4total
            zbj4b.Text = Format(zbj4a.Text / gr1.Text * 100, "#.##")
        End If
        If zbj5total = 0 Then
            zbj5a.Text = 0
            zbj5b.Text = 0
        Else
            zbj5a.Text = zbj5total
            zbj5b.Text = Format(zbj5a.Text / gr1.Text * 100, "#.##")
        End If
        If zbj6total = 0 Then
            zbj6a.Text = 0
            zbj6b.Text = 0
        Else
            zbj6a.Text = zbj6total
            zbj6b.Text = Format(zbj6a.Text / gr1.Text * 100, "#.##")
        End If
        If zbj7total = 0 Then
            zbj7a.Text = 0
            zbj7b.Text = 0
        Else
            zbj7a.Text = zbj7total
            zbj7b.Text = Format(zbj7a.Text / gr1.Text * 100, "#.##")
        End If
        If zbj8total = 0 Then
            zbj8a.Text = 0
            zbj8b.Text = 0
        Else
            zbj8a.Text = zbj8total
            zbj8b.Text = Format(zbj8a.Text / gr1.Text * 100, "#.##")
        End If
        If zbj9total = 0 Then
            zbj9a.Text = 0
            zbj9b.Text = 0
        Else
            zbj9a.Text = zbj9total
            zbj9b.Text = Format(zbj9a.Text / gr1.Text * 100, "#.##")
        End If
        If zbj10total = 0 Then
            zbj10a.Text = 0
            zbj10b.Text = 0
        Else
            zbj10a.Text = zbj10total
            ' The catch-all pathogen rate over gr1. Example: 5 unmatched cells over 20 infection
            ' rows give 25.
            zbj10b.Text = Format(zbj10a.Text / gr1.Text * 100, "#.##")
        End If

    End Sub

End Class
