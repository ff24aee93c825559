Partial Public Class 查询
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the entry form in update mode and fills it from the selected grid row by column
    ''' position. The grid's column order must match the indices used here; inserting or reordering
    ''' a column shifts every later field.
    ''' </summary>
    Private Sub xgButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xgButton.Click
        ' Acts only when the index is non-negative and the grid has at least one row; otherwise
        ' nothing is copied.
        If RowIndex >= 0 And jbxxDGV.Rows.Count > 0 Then '选中行
            数据录入.Show()
            数据录入.Button1.Text = "更新"
            数据录入.Button2.Text = "已录诊断"

            数据录入.TextBox1.Text = jbxxDGV.Rows(RowIndex).Cells(1).Value.ToString()
            数据录入.TextBox10.Text = jbxxDGV.Rows(RowIndex).Cells(2).Value.ToString()
            数据录入.TextBox2.Text = jbxxDGV.Rows(RowIndex).Cells(2).Value.ToString()
            数据录入.ComboBox1.Text = jbxxDGV.Rows(RowIndex).Cells(3).Value.ToString()
            数据录入.TextBox3.Text = jbxxDGV.Rows(RowIndex).Cells(4).Value.ToString()
            数据录入.ChTB.Text = jbxxDGV.Rows(RowIndex).Cells(5).Value.ToString()
            数据录入.ComboBox2.Text = jbxxDGV.Rows(RowIndex).Cells(6).Value.ToString()
            数据录入.DateTimePicker1.Value = CDate(jbxxDGV.Rows(RowIndex).Cells(7).Value.ToString())
            数据录入.DateTimePicker2.Value = CDate(jbxxDGV.Rows(RowIndex).Cells(8).Value.ToString())
            数据录入.TextBox80.Text = jbxxDGV.Rows(RowIndex).Cells(9).Value.ToString()
            数据录入.ComboBox3.Text = jbxxDGV.Rows(RowIndex).Cells(10).Value.ToString()
            数据录入.ComboBox4.Text = jbxxDGV.Rows(RowIndex).Cells(11).Value.ToString()
            数据录入.TextBox4.Text = jbxxDGV.Rows(RowIndex).Cells(12).Value.ToString()
            数据录入.TextBox5.Text = jbxxDGV.Rows(RowIndex).Cells(13).Value.ToString()
            数据录入.TextBox8.Text = jbxxDGV.Rows(RowIndex).Cells(14).Value.ToString()
            数据录入.ComboBox5.Text = jbxxDGV.Rows(RowIndex).Cells(15).Value.ToString()
            ' These columns store the checkbox's own caption text, not a boolean. A match checks
            ' the box; any other value leaves the box as it already is, since nothing here sets
            ' Checked to False.
            If jbxxDGV.Rows(RowIndex).Cells(16).Value.ToString() = 数据录入.CheckBox20.Text Then
                数据录入.CheckBox20.Checked = True
            End If
            ' Each test turns the cell into text with ToString, and a database null becomes "", so
            ' it can only match a checkbox whose caption is empty.
            If jbxxDGV.Rows(RowIndex).Cells(17).Value.ToString() = 数据录入.CheckBox21.Text Then
                数据录入.CheckBox21.Checked = True
            End If
            ' The comparison is exact. Nothing here trims the stored value, so a value with spaces
            ' around the caption text leaves the box unchanged.
            If jbxxDGV.Rows(RowIndex).Cells(18).Value.ToString() = 数据录入.CheckBox22.Text Then
                数据录入.CheckBox22.Checked = True
            End If
            ' The entry form is shown before any of these values are written, so each field and
            ' checkbox changes on the visible form as it is filled.
            If jbxxDGV.Rows(RowIndex).Cells(19).Value.ToString() = 数据录入.CheckBox23.Text Then
                数据录入.CheckBox23.Checked = True
            End If
            ' Cells are paired with boxes by this list, not by box number. Cells 16 to 19 go to
            ' CheckBox20 to CheckBox23, and cells 20 and 21 go to CheckBox30 and CheckBox31.
            If jbxxDGV.Rows(RowIndex).Cells(20).Value.ToString() = 数据录入.CheckBox30.Text Then
                数据录入.CheckBox30.Checked = True
            End If
            ' The order of these tests does not matter, because each one reads a different cell
            ' and can only set its own box to checked.
            If jbxxDGV.Rows(RowIndex).Cells(21).Value.ToString() = 数据录入.CheckBox31.Text Then
                数据录入.CheckBox31.Checked = True
            End If
            ' Cell 22 goes to CheckBox1 and ends this block of checkboxes. Cells 23 to 25 then
            ' fill plain text boxes, and the yw fields start at cell 26.
            If jbxxDGV.Rows(RowIndex).Cells(22).Value.ToString() = 数据录入.CheckBox1.Text Then
                数据录入.CheckBox1.Checked = True
            End If
            数据录入.TextBox6.Text = jbxxDGV.Rows(RowIndex).Cells(23).Value.ToString()
            数据录入.TextBox7.Text = jbxxDGV.Rows(RowIndex).Cells(24).Value.ToString()
            数据录入.TextBox9.Text = jbxxDGV.Rows(RowIndex).Cells(25).Value.ToString()

            数据录入.yw1.Text = jbxxDGV.Rows(RowIndex).Cells(26).Value.ToString()
            数据录入.yw1a.Text = jbxxDGV.Rows(RowIndex).Cells(27).Value.ToString()
            数据录入.yw1b.Text = jbxxDGV.Rows(RowIndex).Cells(28).Value.ToString()
            数据录入.yw1c.Text = jbxxDGV.Rows(RowIndex).Cells(29).Value.ToString()
            数据录入.yw2.Text = jbxxDGV.Rows(RowIndex).Cells(30).Value.ToString()
            数据录入.yw2a.Text = jbxxDGV.Rows(RowIndex).Cells(31).Value.ToString()
            数据录入.yw2b.Text = jbxxDGV.Rows(RowIndex).Cells(32).Value.ToString()
            数据录入.yw2c.Text = jbxxDGV.Rows(RowIndex).Cells(33).Value.ToString()
            数据录入.yw3.Text = jbxxDGV.Rows(RowIndex).Cells(34).Value.ToString()
            数据录入.yw3a.Text = jbxxDGV.Rows(RowIndex).Cells(35).Value.ToString()
            数据录入.yw3b.Text = jbxxDGV.Rows(RowIndex).Cells(36).Value.ToString()
            数据录入.yw3c.Text = jbxxDGV.Rows(RowIndex).Cells(37).Value.ToString()
            数据录入.yw4.Text = jbxxDGV.Rows(RowIndex).Cells(38).Value.ToString()
            数据录入.yw4a.Text = jbxxDGV.Rows(RowIndex).Cells(39).Value.ToString()
            数据录入.yw4b.Text = jbxxDGV.Rows(RowIndex).Cells(40).Value.ToString()
            数据录入.yw4c.Text = jbxxDGV.Rows(RowIndex).Cells(41).Value.ToString()
            数据录入.yw5.Text = jbxxDGV.Rows(RowIndex).Cells(42).Value.ToString()
            数据录入.yw5a.Text = jbxxDGV.Rows(RowIndex).Cells(43).Value.ToString()
            数据录入.yw5b.Text = jbxxDGV.Rows(RowIndex).Cells(44).Value.ToString()
            数据录入.yw5c.Text = jbxxDGV.Rows(RowIndex).Cells(45).Value.ToString()
            数据录入.yw6.Text = jbxxDGV.Rows(RowIndex).Cells(46).Value.ToString()
            数据录入.yw6a.Text = jbxxDGV.Rows(RowIndex).Cells(47).Value.ToString()
            数据录入.yw6b.Text = jbxxDGV.Rows(RowIndex).Cells(48).Value.ToString()
            数据录入.yw6c.Text = jbxxDGV.Rows(RowIndex).Cells(49).Value.ToString()
            数据录入.yw7.Text = jbxxDGV.Rows(RowIndex).Cells(50).Value.ToString()
            数据录入.yw7a.Text = jbxxDGV.Rows(RowIndex).Cells(51).Value.ToString()
            数据录入.yw7b.Text = jbxxDGV.Rows(RowIndex).Cells(52).Value.ToString()
            数据录入.yw7c.Text = jbxxDGV.Rows(RowIndex).Cells(53).Value.ToString()
            数据录入.yw8.Text = jbxxDGV.Rows(RowIndex).Cells(54).Value.ToString()
            数据录入.yw8a.Text = jbxxDGV.Rows(RowIndex).Cells(55).Value.ToString()
            数据录入.yw8b.Text = jbxxDGV.Rows(RowIndex).Cells(56).Value.ToString()
            数据录入.yw8c.Text = jbxxDGV.Rows(RowIndex).Cells(57).Value.ToString()
            数据录入.yw9.Text = jbxxDGV.Rows(RowIndex).Cells(58).Value.ToString()
            数据录入.yw9a.Text = jbxxDGV.Rows(RowIndex).Cells(59).Value.ToString()
            数据录入.yw9b.Text = jbxxDGV.Rows(RowIndex).Cells(60).Value.ToString()
            数据录入.yw9c.Text = jbxxDGV.Rows(RowIndex).Cells(61).Value.ToString()
            数据录入.yw10.Text = jbxxDGV.Rows(RowIndex).Cells(62).Value.ToString()
            数据录入.yw10a.Text = jbxxDGV.Rows(RowIndex).Cells(63).Value.ToString()
            数据录入.yw10b.Text = jbxxDGV.Rows(RowIndex).Cells(64).Value.ToString()
            数据录入.yw10c.Text = jbxxDGV.Rows(RowIndex).Cells(65).Value.ToString()
            数据录入.yw11.Text = jbxxDGV.Rows(RowIndex).Cells(66).Value.ToString()
            数据录入.yw11a.Text = jbxxDGV.Rows(RowIndex).Cells(67).Value.ToString()
            数据录入.yw11b.Text = jbxxDGV.Rows(RowIndex).Cells(68).Value.ToString()
            数据录入.yw11c.Text = jbxxDGV.Rows(RowIndex).Cells(69).Value.ToString()
            数据录入.yw12.Text = jbxxDGV.Rows(RowIndex).Cells(70).Value.ToString()
            数据录入.yw12a.Text = jbxxDGV.Rows(RowIndex).Cells(71).Value.ToString()
            数据录入.yw12b.Text = jbxxDGV.Rows(RowIndex).Cells(72).Value.ToString()
            数据录入.yw12c.Text = jbxxDGV.Rows(RowIndex).Cells(73).Value.ToString()

            ' Cells 74 to 81 follow the same caption-match rule as cells 16 to 22.
            If jbxxDGV.Rows(RowIndex).Cells(74).Value.ToString() = 数据录入.CheckBox8.Text Then
                数据录入.CheckBox8.Checked = True
            End If
            ' Cell 75 is paired with CheckBox2, after CheckBox8 at cell 74. Cells 75 to 80 then
            ' follow CheckBox2 to CheckBox7 in order.
            If jbxxDGV.Rows(RowIndex).Cells(75).Value.ToString() = 数据录入.CheckBox2.Text Then
                数据录入.CheckBox2.Checked = True
            End If
            ' These matches use each box's current caption, so a caption changed on the entry form
            ' stops matching values that were stored under the old caption.
            If jbxxDGV.Rows(RowIndex).Cells(76).Value.ToString() = 数据录入.CheckBox3.Text Then
                数据录入.CheckBox3.Checked = True
            End If
            ' A match sets the box to checked and nothing sets it back to unchecked. A box that is
            ' already checked on the open form stays checked when its cell holds other text.
            If jbxxDGV.Rows(RowIndex).Cells(77).Value.ToString() = 数据录入.CheckBox4.Text Then
                数据录入.CheckBox4.Checked = True
            End If
            If jbxxDGV.Rows(RowIndex).Cells(78).Value.ToString() = 数据录入.CheckBox5.Text Then
                数据录入.CheckBox5.Checked = True
            End If
            ' Each cell is read and converted again for its own comparison, so these tests do not
            ' depend on each other.
            If jbxxDGV.Rows(RowIndex).Cells(79).Value.ToString() = 数据录入.CheckBox6.Text Then
                数据录入.CheckBox6.Checked = True
            End If
            If jbxxDGV.Rows(RowIndex).Cells(80).Value.ToString() = 数据录入.CheckBox7.Text Then
                数据录入.CheckBox7.Checked = True
            End If
            ' Cell 81 goes to CheckBox10 and is the last cell of this block. The grzd and wsw
            ' groups start at cell 82.
            If jbxxDGV.Rows(RowIndex).Cells(81).Value.ToString() = 数据录入.CheckBox10.Text Then
                数据录入.CheckBox10.Checked = True
            End If

            数据录入.grzd1.Text = jbxxDGV.Rows(RowIndex).Cells(82).Value.ToString()
            数据录入.wsw1a.Text = jbxxDGV.Rows(RowIndex).Cells(85).Value.ToString()
            数据录入.wsw1b.Text = jbxxDGV.Rows(RowIndex).Cells(86).Value.ToString()
            数据录入.wsw1c.Text = jbxxDGV.Rows(RowIndex).Cells(87).Value.ToString()
            数据录入.wsw1d.Text = jbxxDGV.Rows(RowIndex).Cells(88).Value.ToString()
            数据录入.wsw1e.Text = jbxxDGV.Rows(RowIndex).Cells(89).Value.ToString()

            数据录入.grzd2.Text = jbxxDGV.Rows(RowIndex).Cells(90).Value.ToString()
            数据录入.wsw2a.Text = jbxxDGV.Rows(RowIndex).Cells(93).Value.ToString()
            数据录入.wsw2b.Text = jbxxDGV.Rows(RowIndex).Cells(94).Value.ToString()
            数据录入.wsw2c.Text = jbxxDGV.Rows(RowIndex).Cells(95).Value.ToString()
            数据录入.wsw2d.Text = jbxxDGV.Rows(RowIndex).Cells(96).Value.ToString()
            数据录入.wsw2e.Text = jbxxDGV.Rows(RowIndex).Cells(97).Value.ToString()

            数据录入.grzd3.Text = jbxxDGV.Rows(RowIndex).Cells(98).Value.ToString()
            数据录入.wsw3a.Text = jbxxDGV.Rows(RowIndex).Cells(101).Value.ToString()
            数据录入.wsw3b.Text = jbxxDGV.Rows(RowIndex).Cells(102).Value.ToString()
            数据录入.wsw3c.Text = jbxxDGV.Rows(RowIndex).Cells(103).Value.ToString()
            数据录入.wsw3d.Text = jbxxDGV.Rows(RowIndex).Cells(104).Value.ToString()
            数据录入.wsw3e.Text = jbxxDGV.Rows(RowIndex).Cells(105).Value.ToString()

            数据录入.grzd4.Text = jbxxDGV.Rows(RowIndex).Cells(106).Value.ToString()
            数据录入.wsw4a.Text = jbxxDGV.Rows(RowIndex).Cells(109).Value.ToString()
            数据录入.wsw4b.Text = jbxxDGV.Rows(RowIndex).Cells(110).Value.ToString()
            数据录入.wsw4c.Text = jbxxDGV.Rows(RowIndex).Cells(111).Value.ToString()
            数据录入.wsw4d.Text = jbxxDGV.Rows(RowIndex).Cells(112).Value.ToString()
            数据录入.wsw4e.Text = jbxxDGV.Rows(RowIndex).Cells(113).Value.ToString()

            数据录入.grzd5.Text = jbxxDGV.Rows(RowIndex).Cells(114).Value.ToString()
            数据录入.wsw5a.Text = jbxxDGV.Rows(RowIndex).Cells(117).Value.ToString()
            数据录入.wsw5b.Text = jbxxDGV.Rows(RowIndex).Cells(118).Value.ToString()
            数据录入.wsw5c.Text = jbxxDGV.Rows(RowIndex).Cells(119).Value.ToString()
            数据录入.wsw5d.Text = jbxxDGV.Rows(RowIndex).Cells(120).Value.ToString()
            数据录入.wsw5e.Text = jbxxDGV.Rows(RowIndex).Cells(121).Value.ToString()

            数据录入.grzd6.Text = jbxxDGV.Rows(RowIndex).Cells(122).Value.ToString()
            数据录入.wsw6a.Text = jbxxDGV.Rows(RowIndex).Cells(125).Value.ToString()
            数据录入.wsw6b.Text = jbxxDGV.Rows(RowIndex).Cells(126).Value.ToString()
            数据录入.wsw6c.Text = jbxxDGV.Rows(RowIndex).Cells(127).Value.ToString()
            数据录入.wsw6d.Text = jbxxDGV.Rows(RowIndex).Cells(128).Value.ToString()
            数据录入.wsw6e.Text = jbxxDGV.Rows(RowIndex).Cells(129).Value.ToString()

            ' Cells 82 to 129 form six groups of eight: grzd, a 耐药 flag, a 院感 flag, then wsw a to
            ' e. Group n starts at 82 + 8 × (n − 1). For group 3 that is 98, with the flags at 99
            ' and 100 and wsw3a to wsw3e at 101 to 105. These flags are compared against fixed
            ' words rather than captions.
            If jbxxDGV.Rows(RowIndex).Cells(83).Value.ToString() = "耐药" Then
                数据录入.ny1.Checked = True
            End If
            ' Cell 84 is group 1's 院感 flag: 82 for grzd1, plus 2.
            If jbxxDGV.Rows(RowIndex).Cells(84).Value.ToString() = "院感" Then
                数据录入.yg1.Checked = True
            End If
            ' Group 2 starts at 82 + 8 = 90, so its 耐药 flag is at cell 91 and its 院感 flag at cell
            ' 92.
            If jbxxDGV.Rows(RowIndex).Cells(91).Value.ToString() = "耐药" Then
                数据录入.ny2.Checked = True
            End If
            ' Because these flags are matched against fixed words, changing the captions of ny or
            ' yg boxes on the entry form does not affect them.
            If jbxxDGV.Rows(RowIndex).Cells(92).Value.ToString() = "院感" Then
                数据录入.yg2.Checked = True
            End If
            ' Group 3 starts at 98, so ny3 reads cell 99 and yg3 reads cell 100.
            If jbxxDGV.Rows(RowIndex).Cells(99).Value.ToString() = "耐药" Then
                数据录入.ny3.Checked = True
            End If
            If jbxxDGV.Rows(RowIndex).Cells(100).Value.ToString() = "院感" Then
                数据录入.yg3.Checked = True
            End If
            ' Group 4 starts at 82 + 24 = 106, so its flags are at cells 107 and 108.
            If jbxxDGV.Rows(RowIndex).Cells(107).Value.ToString() = "耐药" Then
                数据录入.ny4.Checked = True
            End If
            If jbxxDGV.Rows(RowIndex).Cells(108).Value.ToString() = "院感" Then
                数据录入.yg4.Checked = True
            End If
            ' Group 5 starts at 114, so ny5 reads cell 115 and yg5 reads cell 116.
            If jbxxDGV.Rows(RowIndex).Cells(115).Value.ToString() = "耐药" Then
                数据录入.ny5.Checked = True
            End If
            If jbxxDGV.Rows(RowIndex).Cells(116).Value.ToString() = "院感" Then
                数据录入.yg5.Checked = True
            End If
            ' Group 6 starts at 122, so its flags are at cells 123 and 124 and wsw6a to wsw6e take
            ' cells 125 to 129.
            If jbxxDGV.Rows(RowIndex).Cells(123).Value.ToString() = "耐药" Then
                数据录入.ny6.Checked = True
            End If
            ' Cell 124 holds the last grzd-group flag. Cell 130 after it starts the "是" checks.
            If jbxxDGV.Rows(RowIndex).Cells(124).Value.ToString() = "院感" Then
                数据录入.yg6.Checked = True
            End If

            ' Cells 130 and 135, like the bundle cells around them, count as checked only when they
            ' hold exactly "是", as Yanzheng and gx store them.
            If jbxxDGV.Rows(RowIndex).Cells(130).Value.ToString() = "是" Then
                数据录入.CheckBox11.Checked = True
            End If
            ' bundle1 to bundle4 take cells 131 to 134, CheckBox12 sits at 135 between them, and
            ' bundle5 to bundle7 take cells 136 to 138.
            If jbxxDGV.Rows(RowIndex).Cells(131).Value.ToString() = "是" Then
                数据录入.bundle1.Checked = True
            End If
            If jbxxDGV.Rows(RowIndex).Cells(132).Value.ToString() = "是" Then
                数据录入.bundle2.Checked = True
            End If
            If jbxxDGV.Rows(RowIndex).Cells(133).Value.ToString() = "是" Then
                数据录入.bundle3.Checked = True
            End If
            If jbxxDGV.Rows(RowIndex).Cells(134).Value.ToString() = "是" Then
                数据录入.bundle4.Checked = True
            End If
            ' Text such as "否" or an empty value leaves the box unchanged, because only exact "是"
            ' sets a box to checked.
            If jbxxDGV.Rows(RowIndex).Cells(135).Value.ToString() = "是" Then
                数据录入.CheckBox12.Checked = True
            End If
            If jbxxDGV.Rows(RowIndex).Cells(136).Value.ToString() = "是" Then
                数据录入.bundle5.Checked = True
            End If
            If jbxxDGV.Rows(RowIndex).Cells(137).Value.ToString() = "是" Then
                数据录入.bundle6.Checked = True
            End If
            ' Cell 138 is the last flag. Cells 139 to 150 then fill zd1 to zd12 in order, with zd
            ' n at cell 138 + n, so zd5 reads cell 143.
            If jbxxDGV.Rows(RowIndex).Cells(138).Value.ToString() = "是" Then
                数据录入.bundle7.Checked = True
            End If

            数据录入.zd1.Text = jbxxDGV.Rows(RowIndex).Cells(139).Value.ToString()
            数据录入.zd2.Text = jbxxDGV.Rows(RowIndex).Cells(140).Value.ToString()
            数据录入.zd3.Text = jbxxDGV.Rows(RowIndex).Cells(141).Value.ToString()
            数据录入.zd4.Text = jbxxDGV.Rows(RowIndex).Cells(142).Value.ToString()
            数据录入.zd5.Text = jbxxDGV.Rows(RowIndex).Cells(143).Value.ToString()
            数据录入.zd6.Text = jbxxDGV.Rows(RowIndex).Cells(144).Value.ToString()
            数据录入.zd7.Text = jbxxDGV.Rows(RowIndex).Cells(145).Value.ToString()
            数据录入.zd8.Text = jbxxDGV.Rows(RowIndex).Cells(146).Value.ToString()
            数据录入.zd9.Text = jbxxDGV.Rows(RowIndex).Cells(147).Value.ToString()
            数据录入.zd10.Text = jbxxDGV.Rows(RowIndex).Cells(148).Value.ToString()
            数据录入.zd11.Text = jbxxDGV.Rows(RowIndex).Cells(149).Value.ToString()
            数据录入.zd12.Text = jbxxDGV.Rows(RowIndex).Cells(150).Value.ToString()
        End If
    End Sub
    ''' <summary>
    ''' Refreshes the statistics only; the grid is not reloaded.
    ''' </summary>
    Private Sub sxButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sxButton.Click

        统计()
    End Sub

    '删除
    Private Sub scButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles scButton.Click
        ' Same selection guard as the update button.
        If RowIndex >= 0 And jbxxDGV.Rows.Count > 0 Then '选中行
            ' Cell 2 holds the 住院号 that Del_Record matches on. It is trimmed, so the match is
            ' against the value without surrounding spaces.
            Dim df As String = Trim(CStr(jbxxDGV.Rows(RowIndex).Cells(2).Value))
            ' The Boolean result is not checked, and Del_Record always returns True.
            Del_Record(df)
            ' The reloaded list is shorter, so the old index could point past its end. 0 refers to
            ' the first row while any rows remain.
            RowIndex = 0
            ' MsgBox is modal, so the grid is rebound only after this box is closed. Until then
            ' the deleted row still shows in the list.
            MsgBox("成功删除", MsgBoxStyle.Exclamation, "消息框")
            ' Rebinding to a fresh jbxx() result is what removes the deleted row from view.
            jbxxDGV.DataSource = jbxx()
        End If
        ' Runs whether or not a row was deleted, so the count also refreshes when the click does
        ' nothing else.
        TextBox5.Text = jbxxDGV.Rows.GetRowCount(DataGridViewElementStates.Visible)
        统计()
    End Sub
    ''' <summary>
    ''' Removes every row of 基本信息 whose 住院号 equals str, so more than one row goes if the number is
    ''' duplicated.
    ''' </summary>
    Public Function Del_Record(ByVal str As String) As Boolean
        ' Each single quote is doubled so it stays inside the SQL literal; for example, a'b
        ' becomes 'a''b'.
        Dim del As String = "DELETE FROM 基本信息 WHERE 住院号='" & Replace(str, "'", "''") & "'"
        ' DBOperate's result is ignored here. For str = 123 the statement is DELETE FROM 基本信息
        ' WHERE 住院号='123'. Del_Record does not trim str itself, so callers pass a trimmed value.
        DBOperate(del)
        ' True is returned whatever DBOperate did, so the result does not say whether any row
        ' matched. A number not present in 基本信息 deletes nothing and still returns True.
        Return True
    End Function

End Class
