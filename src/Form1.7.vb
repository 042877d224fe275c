Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Narrows lst by every enabled rule section on the TabControl2 pages and logs one row per
    ''' applied rule in dgv过滤记录. When 兑奖 is False, a candidate that fails a rule is removed or has
    ''' the miss counted. When 兑奖 is True, the rule grids remove nothing, and each rule check adds
    ''' one pass or fail entry to lstfail instead. The final list goes to 过滤结果处理 only when 兑奖 is
    ''' False.
    ''' </summary>
    Private Sub 过滤(ByVal lst As List(Of String), ByVal 兑奖 As Boolean)
        ' licOk stays zero unless an entry of tmp3 passes the day check further down. A zero value
        ' at that point sends the list through the random trimming step, and any other value
        ' leaves the list alone. Nothing before that check reads licOk.
        Dim licOk As Integer
        ' 计次 holds the index of the next TabControl2 page to read. After the six rule sections it
        ' reaches 6. The two increments near the end then make the draw-list row carry Tag 6 and
        ' the past-draw row carry Tag 7.
        Dim 计次 As Integer
        Dim nNum As Integer
        ' tmin and tmax are the section-level bounds on lstn. They are set only when a section's
        ' range radio button is checked and are read only under t1, so values left over from an
        ' earlier section are never used by a later one.
        Dim tmin As Integer
        Dim tmax As Integer
        Dim t9 As Integer
        Dim maxErr As Integer
        ' ttaa walks the page's controls and later the option group boxes. It is typed as Control,
        ' so each use tests the runtime type before treating it as a Panel or GroupBox.
        Dim ttaa As Control
        ' ctlc is reused for whichever control list is current: the range ComboBoxes, a grid's
        ' NumericUpDowns, the star-count Panels, the option check boxes, and, after each pair
        ' split, the upper-bound controls. Its meaning at any point depends on the most recent
        ' assignment.
        Dim ctlc As Control()
        Dim tchk As CheckBox
        ' chkb holds the add-back check boxes. It is built near the end, and its length depends on
        ' 星数.
        Dim chkb As CheckBox()
        ' chkc holds the check boxes beside a grid, or the group boxes of the option section. What
        ' each entry controls depends only on its position in the array.
        Dim chkc As Control()
        Dim dgvc As DataGridView()
        Dim dic As Dictionary(Of String, Integer)
        Dim tgrp As GroupBox
        ' tt0 is a scratch value with several uses: the count of candidates outside the first
        ' section's range, the 返回和尾 result in the day check, the number of numbers added back, and
        ' the failure tally in 兑奖 mode.
        Dim tt0 As Integer
        ' arr1 is replaced before every read by a zero array sized to lst. It seeds lstd for each
        ' grid, and in the final stage it holds the per-candidate exclusion marks.
        Dim arr1(1) As Integer
        Dim tLbl As Label
        ' tmp1 is cleared and refilled by each stage that uses it: the checked option texts, then
        ' the past draw strings, and finally the surviving candidates used to build the new list.
        Dim tmp1 As New List(Of String)
        Dim tmp2 As New List(Of String)
        ' lstc is scratch space for splitting a NumericUpDown list into its even and odd
        ' positions. It is cleared before each half is gathered.
        Dim lstc As New List(Of Control)
        Dim lstb As List(Of Integer)
        Dim lstd As List(Of Integer)
        Dim lstn As List(Of Integer)
        ' ctlp holds the lower-bound controls, one per candidate type index. They line up with the
        ' upper bounds left in ctlc after each split.
        Dim ctlp As Control()
        Dim tpnl As Panel
        Dim trad As RadioButton
        Dim t7 As String
        Dim arr11() As String
        Dim tmp5() As String
        Dim tTxt As TextBox
        Dim tabp As TabPage
        Dim max As Integer
        ' min and max are the per-grid miss bounds for the 两码 and positional grids. min is also
        ' reused to hold the type index from 返回直选号码类型的编号, so its meaning depends on the stage.
        Dim min As Integer
        ' flg mirrors the current section's enable box and gates the whole section.
        Dim flg As Boolean
        Dim s1 As String
        Dim r1 As String
        Dim t4 As String
        Dim t8 As String
        ' t1 is True when the current section's range radio button is checked. It decides whether
        ' grid misses are judged against bounds or added directly into lstb.
        Dim t1 As Boolean
        ' t2 sets the sense of a panel or option test. When True, a value missing from the set
        ' fails. When False, a value found in the set fails.
        Dim t2 As Boolean
        ' t3 copies a panel's force box. When True, a failed panel test is counted in lstn instead
        ' of removing the candidate.
        Dim t3 As Boolean
        ' t5 is the tolerance flag. It comes from a grid row's Boolean cell or from an option
        ' group's last check box. True counts a miss, and False removes the candidate at once.
        Dim t5 As Boolean
        ' t6 decides what happens under t1 to a candidate outside a grid's miss bounds. True adds
        ' one to lstn, and False removes the candidate.
        Dim t6 As Boolean
        ' bj is read from a check box or fixed at False. It is then passed unchanged as the last
        ' argument of the matcher for every row of the grids that take it.
        Dim bj As Boolean
        Dim tgrd As DataGridView
        Dim dgvrow As Integer
        Dim myI As Integer
        Dim i As Integer
        Dim bindex As Integer
        ' rnd is created only when the day check fails, and it picks both the removal count and
        ' the positions.
        Dim rnd As Random
        ' lstfail collects one 强制 or 复选失败 string per candidate per rule check. Every Add is
        ' guarded by 兑奖, so the list stays empty outside that mode. Its positions are later
        ' matched to dgv过滤记录 rows.
        Dim lstfail As New List(Of String)

        ' lst, lstb, lstn and lstd are parallel lists indexed by candidate position. Every
        ' RemoveAt on lst must also be applied to each of the others that is read afterwards, or
        ' later indexes point at the wrong candidate.
        lstb = New List(Of Integer)()
        ' lstn holds a candidate's misses within the current section. lstb holds the total across
        ' all sections, and lstd holds the misses within the current grid only.
        lstn = New List(Of Integer)()
        lstd = New List(Of Integer)()
        ' dic is reused as a lookup set by several stages: the checked option values, the draw
        ' list, the past draws, the survivors and the TextBox50 tokens. Each stage clears it
        ' before filling it.
        dic = New Dictionary(Of String, Integer)()

        ' Computed before any filtering. Its entries are checked against the current time further
        ' down.
        Dim tmp3() As String = evaluate(My.Forms.用户登录.成功用户名, 星数)

        ' Cleared so that record row positions start at zero for this run. The 兑奖 colouring at the
        ' end addresses these rows by position.
        dgv过滤记录.Rows.Clear()

        ' One zero miss total per starting candidate; lstn and lstd start parallel to it, so the
        ' licence rule's removals below find every index even when no section ran.
        For myI = 0 To lst.Count - 1
            lstb.Add(0) : lstn.Add(0) : lstd.Add(0)
        Next

        ' 计次 starts at zero and advances once per section, whether or not the section is enabled.
        ' Each section therefore always reads the tab page at its fixed position and tags its
        ' record rows with that page index, and reordering the pages shifts every section.
        tabp = TabControl2.TabPages(计次)
        计次 += 1
        ' The first group box on the page holds the section's enable box, the range-mode radio
        ' button and the two bound boxes.
        tgrp = 找控件组(False, tabp, "GroupBox组")(0)
        ' The first CheckBox in the section's first group box is the section's enable switch.
        tchk = 找控件(tgrp, "CheckBox")
        If tchk.Checked Then
            flg = True
        Else
            flg = False
        End If
        ' A disabled section writes no record rows and leaves lst, lstb and lstn as they were. 计次
        ' has already moved on, so the next section still reads its own page.
        If flg Then
            ' Only the first RadioButton in the group is read, and it alone selects the
            ' section-level range mode.
            trad = 找控件组(tgrp, "RadioButton组")(0)
            ' With the radio button checked (t1), a section-level range applies: tmin and tmax
            ' bound how many of this section's rules a candidate may miss. Example: tmin 0 and
            ' tmax 1 allow one miss.
            If trad.Checked Then
                t1 = True
                ctlc = 找控件组(tgrp, "ComboBox")
                ' The Text goes through an implicit String to Integer conversion, so these boxes
                ' must hold whole numbers.
                tmin = ctlc(0).Text
                tmax = ctlc(1).Text
            Else
                ' Without the range mode, every miss collected for this section is added to lstb
                ' at full weight, one per miss.
                t1 = False
            End If
            ' Section miss counts restart at zero for every remaining candidate.
            lstn.Clear()
            For myI = 0 To lst.Count - 1
                lstn.Add(0)
            Next
            ' The three grids run in this order against the same list, which shrinks as they go.
            dgvc = New DataGridView() {dgv多组不定位两码1, dgv多组不定位两码2, dgv多组不定位两码3}
            ' i selects the grid. The three grids share lstn and lstb, but each one rebuilds its
            ' own lstd before its rows run.
            For i = 0 To dgvc.Length - 1
                tgrd = dgvc(i)
                ' The check box roles here depend on position. chkc(0) is passed to 中两码 as bj,
                ' chkc(1) enables the grid, and chkc(2) chooses counting over removal for the
                ' range check. A different order from 找控件组 changes which box does what.
                chkc = 找控件组(False, tgrd.Parent, "CheckBox")
                ' ctlc(0) and ctlc(1) become the lower and upper per-grid bounds, and they are
                ' read only after the row loop.
                ctlc = 找控件组(False, tgrd.Parent, "NumericUpDown组")
                If CType(chkc(1), CheckBox).Checked Then
                    ' An enabled grid with no rows is skipped completely. It logs no record row,
                    ' does not reset lstd and runs no range check, so it affects no candidate.
                    If tgrd.RowCount > 0 Then
                        ' t8 becomes the title column of every record row this grid writes.
                        t8 = StringResources.StringTable.GetString(2844)
                        ' A fresh zero counter for each remaining candidate in this grid. Its
                        ' length must equal lst.Count at this point, because removals inside the
                        ' row loop index it.
                        arr1 = New Integer(lst.Count - 1) {}
                        lstd = arr1.ToList
                        bj = CType(chkc(0), CheckBox).Checked
                        ' Each row is a separate rule, checked against every remaining candidate
                        ' before the next row runs. Candidates removed by an earlier row are not
                        ' tested by later ones.
                        For dgvrow = 0 To tgrd.RowCount - 1
                            ' Each row supplies the rule in cell 0, a second argument in cell 1
                            ' and a Boolean in cell 2.
                            s1 = tgrd.Rows(dgvrow).Cells(0).Value.ToString
                            ' Cells 0 and 1 must hold values. An empty cell has a Nothing Value,
                            ' and the ToString call would throw.
                            r1 = tgrd.Rows(dgvrow).Cells(1).Value.ToString
                            ' When t5 is True, a miss on this row is only counted in lstd. When it
                            ' is False, the candidate is dropped outright.
                            t5 = CType(tgrd.Rows(dgvrow).Cells(2).Value, Boolean)
                            ' nNum goes up by one for every rule row logged.
                            nNum += 1
                            ' The columns are the running number RowCount + 1, the title, both
                            ' rule cells on two lines, a fixed 强制, and 强制 only for a tolerant row.
                            ' Example: with two rows already present and cells 12 and 1, the new
                            ' row reads 3, t8, then 12 and 1 on separate lines.
                            dgv过滤记录.Rows.Add(dgv过滤记录.RowCount + 1, t8, s1 & vbCrLf & r1, "强制", IIf(t5, "强制", "").ToString)
                            ' The Tag ties the record row to its tab page index.
                            dgv过滤记录.Rows(dgv过滤记录.RowCount - 1).Tag = (计次 - 1)
                            ' Walks backwards so that RemoveAt only shifts entries already
                            ' visited.
                            For myI = lst.Count - 1 To 0 Step -1
                                t4 = lst(myI)
                                ' 中两码 returns True when the candidate satisfies the row. The row's
                                ' strictness matters only when it returns False.
                                If Not 中两码(t4, s1, r1, bj) Then
                                    ' In 兑奖 mode each candidate adds exactly one entry per rule
                                    ' row, either a fail or a pass.
                                    If 兑奖 Then
                                        lstfail.Add("复选失败")
                                    Else
                                        If Not t5 Then
                                            ' A strict row drops a failing candidate immediately,
                                            ' so the remaining rows of this grid never test it.
                                            lst.RemoveAt(myI)
                                            lstd.RemoveAt(myI)
                                            lstn.RemoveAt(myI)
                                            lstb.RemoveAt(myI)
                                        Else
                                            ' A tolerant row only counts the miss. The count is
                                            ' judged once all rows of the grid are done.
                                            lstd(myI) += 1
                                        End If
                                    End If
                                Else
                                    If 兑奖 Then
                                        lstfail.Add("强制")
                                    End If
                                End If
                            Next
                        Next
                        ' Read after all rows are done. With t6, candidates whose lstd is out of
                        ' range are added to the section count lstn instead of being removed.
                        t6 = CType(chkc(2), CheckBox).Checked
                        ' Convert.ToInt32 rounds the Decimal Value to the nearest whole number, so
                        ' controls set to whole numbers pass through unchanged.
                        min = Convert.ToInt32(CType(ctlc(0), NumericUpDown).Value)
                        max = Convert.ToInt32(CType(ctlc(1), NumericUpDown).Value)
                        ' Without t1, the grid's misses go straight into the overall count lstb,
                        ' with no per-grid bound.
                        If t1 Then
                            If t6 Then
                                For myI = lst.Count - 1 To 0 Step -1
                                    ' Example: min 1 and max 2 keep candidates that missed one or
                                    ' two tolerant rows. Zero misses is also outside this range.
                                    If lstd(myI) < min Or lstd(myI) > max Then
                                        lstn(myI) += 1
                                    End If
                                Next
                            Else
                                ' Removal here is skipped in 兑奖 mode, so that mode keeps every
                                ' candidate.
                                For myI = lst.Count - 1 To 0 Step -1
                                    If lstd(myI) < min Or lstd(myI) > max Then
                                        If Not 兑奖 Then
                                            lst.RemoveAt(myI)
                                            lstd.RemoveAt(myI)
                                            lstn.RemoveAt(myI)
                                            lstb.RemoveAt(myI)
                                        End If
                                    End If
                                Next
                            End If
                        Else
                            ' Example: a candidate that missed three tolerant rows here gets 3
                            ' added to lstb. The final stage then weighs that total against the
                            ' bounds for the candidate's type.
                            For myI = lst.Count - 1 To 0 Step -1
                                lstb(myI) += lstd(myI)
                            Next
                        End If
                    End If
                End If
            Next

            ' Each Panel on the page is one single-value rule. It has a text box of values, a
            ' force box, a radio button, and a label naming the measure.
            For Each ttaa In tabp.Controls
                ' Only direct children of the page are examined, in the order of its Controls
                ' collection. A Panel nested inside another container is not treated as a rule
                ' here.
                If Not TypeOf (ttaa) Is Panel Then
                    Continue For
                End If
                tpnl = ttaa
                ' 找控件 gives the panel's value box and force box, and 找控件组 below gives its first
                ' RadioButton and first Label.
                tTxt = 找控件(tpnl, "TextBox")
                tchk = 找控件(tpnl, "CheckBox")
                ' With trad checked (t2), a candidate fails when its value is not in the text.
                ' Unchecked reverses this, so a value found in the text fails.
                trad = 找控件组(tpnl, "RadioButton组")(0)
                tLbl = 找控件组(tpnl, "Label组")(0)
                If trad.Checked Then
                    t2 = True
                Else
                    t2 = False
                End If
                If tchk.Checked Then
                    t3 = True
                Else
                    t3 = False
                End If
                ' The label text selects the 条件计算 method named "返回" plus the label, found by
                ' reflection. The label must match a method name exactly, and renaming either one
                ' breaks the lookup.
                r1 = tLbl.Text
                ' r1 now holds the measure name and s1 the raw value text. Both also feed the
                ' record row written after the filter.
                s1 = tTxt.Text
                ' The normalised text is written back so the box shows what was tested. A panel
                ' whose text is not numeric is skipped and logs no row.
                s1 = 返回数字(s1)
                tTxt.Text = s1
                ' A panel skipped here writes no record row, so neither nNum nor the record
                ' numbering counts it.
                If Not IsNumeric(s1) Then
                    Continue For
                End If
                ' GetMethod with only a name searches public methods and throws
                ' AmbiguousMatchException when several overloads share that name. An unmatched
                ' name leaves rl as Nothing, and the Invoke below then throws. Example: a label
                ' reading X looks up 返回X.
                rl = GetType(条件计算).GetMethod("返回" & r1)
                ' t3 chooses between the counting loop and the removing loop. Both loops run the
                ' same test against s1.
                If t3 Then '强制来用
                    ' With the force box checked, a mismatch only adds to lstn, and the section
                    ' range below decides the outcome.
                    For myI = lst.Count - 1 To 0 Step -1
                        t4 = lst(myI)
                        ' The test is substring containment on strings, so a measure passes when
                        ' it appears anywhere in s1. Example: s1 "123" contains both "12" and "3".
                        t7 = rl.Invoke(dd, New Object() {t4}).ToString
                        If t2 Then '不
                            If Not s1.Contains(t7) Then
                                ' The count waits for the section range check that runs after all
                                ' panels and grids on this page.
                                lstn(myI) += 1
                                If 兑奖 Then
                                    lstfail.Add("复选失败")
                                    ' Continue For skips the pass entry below, which keeps one
                                    ' lstfail entry per candidate.
                                    Continue For
                                End If
                            End If
                        Else
                            If s1.Contains(t7) Then
                                lstn(myI) += 1
                                If 兑奖 Then
                                    lstfail.Add("复选失败")
                                    Continue For
                                End If
                            End If
                        End If
                        If 兑奖 Then
                            lstfail.Add("强制")
                        End If
                    Next
                Else
                    ' This loop runs the same test as the counting loop above, but a failure
                    ' removes the candidate unless 兑奖 is set.
                    For myI = lst.Count - 1 To 0 Step -1
                        t4 = lst(myI)
                        ' Invoke passes the candidate string as the single argument, and ToString
                        ' turns the result into the text searched for in s1.
                        t7 = rl.Invoke(dd, New Object() {t4}).ToString
                        If t2 Then '不
                            If Not s1.Contains(t7) Then
                                If 兑奖 Then
                                    lstfail.Add("复选失败")
                                    Continue For
                                End If
                                ' lstd is not read by the panel rules, so only lst, lstb and lstn
                                ' are trimmed here.
                                lst.RemoveAt(myI)
                                lstb.RemoveAt(myI)
                                lstn.RemoveAt(myI)
                            End If
                        Else
                            If s1.Contains(t7) Then
                                If 兑奖 Then
                                    lstfail.Add("复选失败")
                                    Continue For
                                End If
                                lst.RemoveAt(myI)
                                lstb.RemoveAt(myI)
                                lstn.RemoveAt(myI)
                            End If
                        End If
                        If 兑奖 Then
                            lstfail.Add("强制")
                        End If
                    Next
                End If

                ' One record row per panel that passed the numeric check, written after its filter
                ' has run.
                nNum += 1
                ' The columns are the number, the label, the normalised values, 强制 when t2 is
                ' True, and 强制 when the force box is checked.
                dgv过滤记录.Rows.Add(dgv过滤记录.RowCount + 1, r1, s1, IIf(t2, "强制", "").ToString, IIf(t3, "强制", "").ToString)
                dgv过滤记录.Rows(dgv过滤记录.RowCount - 1).Tag = (计次 - 1)
            Next
            ' Section-level range check. A candidate whose lstn lies outside tmin..tmax gets
            ' exactly one added to lstb, however far outside it is. Example: tmin 0, tmax 1 and
            ' lstn 3 add 1.
            If t1 Then
                ' tt0 tallies the candidates that fall outside the section range.
                tt0 = 0
                For myI = 0 To lstn.Count - 1
                    ' The range is inclusive at both ends, so an lstn equal to tmin or tmax
                    ' passes.
                    If Not (lstn(myI) >= tmin AndAlso lstn(myI) <= tmax) Then
                        lstb(myI) += 1
                        tt0 += 1
                    End If
                Next
            Else
                ' Without the range, each panel miss recorded in lstn adds one to lstb, because
                ' grid misses went to lstb directly. Example: two missed forced panels add 2.
                For myI = 0 To lstn.Count - 1
                    lstb(myI) += lstn(myI)
                Next
            End If
        End If


        ' Next section: the option check box groups.
        tabp = TabControl2.TabPages(计次)
        计次 += 1
        ' The second section reads page index 1 and repeats the enable and range setup of the
        ' first.
        tgrp = 找控件组(False, tabp, "GroupBox组")(0)
        tchk = 找控件(tgrp, "CheckBox")
        If tchk.Checked Then
            flg = True
        Else
            flg = False
        End If
        If flg Then
            trad = 找控件组(tgrp, "RadioButton组")(0)
            If trad.Checked Then
                t1 = True
                ctlc = 找控件组(tgrp, "ComboBox")
                tmin = ctlc(0).Text
                tmax = ctlc(1).Text
            Else
                t1 = False
            End If
            ' lstn restarts at zero so that this section's range judges only its own option
            ' misses.
            lstn.Clear()
            For myI = 0 To lst.Count - 1
                lstn.Add(0)
            Next
            ' t2 is fixed True here, so a candidate fails when its value is not among the checked
            ' options.
            t2 = True
            ' Each GroupBox returned is one option rule. The TypeOf test below skips any other
            ' control type the lookup returns.
            chkc = 找控件组(True, tabp, "GroupBox组")
            For Each ttaa In chkc
                If Not TypeOf (ttaa) Is GroupBox Then
                    Continue For
                End If
                ' The group titled 选号 is not a rule and is skipped.
                If ttaa.Text = "选号" Then
                    Continue For
                End If
                tgrp = ttaa
                ' ctlc holds every CheckBox in the group, including 全不选 and the force box, so
                ' ctlc.Length counts those as well.
                ctlc = 找控件组(tgrp, "CheckBox")
                ' The last check box in each group is its force box.
                tchk = ctlc(ctlc.Count - 1)

                ' In this section t5 comes from the group's force box, not from a grid cell.
                If tchk.Checked Then
                    t5 = True
                Else
                    t5 = False
                End If

                ' The group title names the 条件计算 method, as the panel labels do above.
                r1 = tgrp.Text

                ' tmp1 and dic are rebuilt for each group, so values from one group never carry
                ' into the next.
                tmp1.Clear()
                dic.Clear()
                ' Example: with boxes 1, 3 and 全不选 checked, tmp1 and dic receive "1" and "3".
                For myI = 0 To ctlc.Length - 1
                    ' The 全不选 box only drives selection and never counts as a value.
                    If Not CType(ctlc(myI), CheckBox).Checked OrElse ctlc(myI).Text = "全不选" Then
                        Continue For
                    End If

                    ' tmp1 keeps the checked texts in box order for the record row's content
                    ' column.
                    tmp1.Add(ctlc(myI).Text)
                    ' dic gives constant-time lookup of the checked values. Two boxes with the
                    ' same text would make Add throw.
                    dic.Add(ctlc(myI).Text, 0)

                Next

                ' A group with nothing selected, or with ctlc.Length - 1 or more boxes selected,
                ' imposes nothing and logs no row.
                If tmp1.Count > 0 AndAlso tmp1.Count < ctlc.Length - 1 Then
                    ' This is reached only with 1 to ctlc.Length - 2 checked values. Example: with
                    ' 11 boxes, 1 to 9 checked values apply the rule, and 10 or more do not.
                    rl = GetType(条件计算).GetMethod("返回" & r1)
                    ' A forced group counts misses in lstn, and an unforced group removes failing
                    ' candidates, as the panels do.
                    If t5 Then
                        For myI = lst.Count - 1 To 0 Step -1
                            t4 = lst(myI)
                            t7 = rl.Invoke(dd, New Object() {t4}).ToString
                            If t2 Then
                                ' Membership here is exact text equality with a checked box,
                                ' unlike the substring test used by the panels.
                                If Not dic.ContainsKey(t7) Then
                                    lstn(myI) += 1
                                    If 兑奖 Then
                                        lstfail.Add("复选失败")
                                        Continue For
                                    End If
                                End If
                            Else
                                If dic.ContainsKey(t7) Then
                                    lstn(myI) += 1
                                    If 兑奖 Then
                                        lstfail.Add("复选失败")
                                        Continue For
                                    End If
                                End If
                            End If
                            If 兑奖 Then
                                lstfail.Add("强制")
                            End If
                        Next
                    Else
                        For myI = lst.Count - 1 To 0 Step -1
                            t4 = lst(myI)
                            t7 = rl.Invoke(dd, New Object() {t4}).ToString
                            If t2 Then
                                If Not dic.ContainsKey(t7) Then
                                    If 兑奖 Then
                                        lstfail.Add("复选失败")
                                        Continue For
                                    End If
                                    lst.RemoveAt(myI)
                                    lstb.RemoveAt(myI)
                                    lstn.RemoveAt(myI)
                                End If
                            Else
                                If dic.ContainsKey(t7) Then
                                    If 兑奖 Then
                                        lstfail.Add("复选失败")
                                        Continue For
                                    End If
                                    lst.RemoveAt(myI)
                                    lstb.RemoveAt(myI)
                                    lstn.RemoveAt(myI)
                                End If
                            End If
                            If 兑奖 Then
                                lstfail.Add("强制")
                            End If
                        Next
                    End If

                    nNum += 1
                    ' The content column lists the checked values joined with commas.
                    dgv过滤记录.Rows.Add(dgv过滤记录.RowCount + 1, r1, Join(tmp1.ToArray, ","), IIf(t2, "强制", "").ToString, IIf(t5, "强制", "").ToString)
                    dgv过滤记录.Rows(dgv过滤记录.RowCount - 1).Tag = (计次 - 1)
                End If
            Next
            ' With t1 the section range applies to lstn. Otherwise every miss in lstn is added to
            ' lstb.
            If t1 Then
                ' Each candidate outside tmin..tmax gets exactly one added to lstb, however many
                ' groups it missed.
                For myI = 0 To lstn.Count - 1
                    If Not (lstn(myI) >= tmin AndAlso lstn(myI) <= tmax) Then
                        lstb(myI) += 1
                    End If
                Next
            Else
                ' Example: a candidate that missed two forced groups gets 2 added to lstb.
                For myI = 0 To lstn.Count - 1
                    lstb(myI) += lstn(myI)
                Next
            End If
        End If


        ' Next section: three unordered multi-match grids, then the 两码积 grid.
        tabp = TabControl2.TabPages(计次)
        计次 += 1
        ' The third section reads page index 2.
        tgrp = 找控件组(False, tabp, "GroupBox组")(0)
        tchk = 找控件(tgrp, "CheckBox")
        If tchk.Checked Then
            flg = True
        Else
            flg = False
        End If
        If flg Then
            trad = 找控件组(tgrp, "RadioButton组")(0)
            If trad.Checked Then
                t1 = True
                ctlc = 找控件组(tgrp, "ComboBox")
                tmin = ctlc(0).Text
                tmax = ctlc(1).Text
            Else
                t1 = False
            End If
            lstn.Clear()
            For myI = 0 To lst.Count - 1
                lstn.Add(0)
            Next
            ' The three unordered grids run in order on the shrinking list. Misses in one grid do
            ' not carry into the next grid's lstd.
            dgvc = New DataGridView() {dgv多组不定位匹配1, dgv多组不定位匹配2, dgv多组不定位匹配3}
            For i = 0 To dgvc.Length - 1
                tgrd = dgvc(i)
                ' chkc(0) enables the grid, chkc(1) chooses counting and chkc(2) is bj. This is a
                ' different order from the 两码 grids above.
                chkc = 找控件组(False, tgrd.Parent, "CheckBox")
                ' The bounds come from the Panel whose Tag is 星数 followed by "星", for example "3星"
                ' when 星数 is 3. If no Panel matches, tpnl stays Nothing.
                ctlc = 找控件组(True, tgrd.Parent, "Panel组")
                ' tpnl is reset first, so a match from an earlier lookup can never be reused for
                ' this grid.
                tpnl = Nothing

                For myI = 0 To ctlc.Length - 1
                    ' The Tag is compared as a string. A Panel with no Tag gives Nothing and does
                    ' not match.
                    If CType(ctlc(myI).Tag, String) = 星数 & "星" Then
                        tpnl = ctlc(myI)
                        Exit For
                    End If
                Next

                ' The NumericUpDowns come from the Panel chosen for the current 星数, so each star
                ' count keeps its own bounds.
                ctlc = 找控件组(False, tpnl, "NumericUpDown组")

                If CType(chkc(0), CheckBox).Checked Then
                    ' Skipping an empty grid also skips its bound checks, so this grid affects no
                    ' candidate.
                    If tgrd.RowCount > 0 Then
                        ' The record title carries the 1-based grid number.
                        t8 = StringResources.StringTable.GetString(64404) & (i + 1)
                        ' lstd restarts at zero for this grid, with one entry per candidate in lst
                        ' at this moment.
                        arr1 = New Integer(lst.Count - 1) {}
                        lstd = arr1.ToList
                        bj = CType(chkc(2), CheckBox).Checked

                        ' Every row is logged before its test runs, so the record order follows
                        ' the grid order.
                        For dgvrow = 0 To tgrd.RowCount - 1
                            s1 = tgrd.Rows(dgvrow).Cells(0).Value.ToString
                            r1 = tgrd.Rows(dgvrow).Cells(1).Value.ToString
                            t5 = CType(tgrd.Rows(dgvrow).Cells(2).Value, Boolean)
                            nNum += 1
                            dgv过滤记录.Rows.Add(dgv过滤记录.RowCount + 1, t8, s1 & vbCrLf & r1, "强制", IIf(t5, "强制", "").ToString)
                            dgv过滤记录.Rows(dgv过滤记录.RowCount - 1).Tag = (计次 - 1)
                            For myI = lst.Count - 1 To 0 Step -1
                                t4 = lst(myI)
                                ' 中不定位复式匹配 takes the candidate, both rule cells and bj, and
                                ' returns True when the candidate passes.
                                If Not 中不定位复式匹配(t4, s1, r1, bj) Then
                                    If 兑奖 Then
                                        lstfail.Add("复选失败")
                                    Else
                                        If Not t5 Then
                                            lst.RemoveAt(myI)
                                            lstd.RemoveAt(myI)
                                            lstn.RemoveAt(myI)
                                            lstb.RemoveAt(myI)
                                        Else
                                            ' Counted misses wait for the type-based bounds below.
                                            lstd(myI) += 1
                                        End If
                                    End If
                                Else
                                    If 兑奖 Then
                                        lstfail.Add("强制")
                                    End If
                                End If
                            Next
                        Next
                        t6 = CType(chkc(1), CheckBox).Checked

                        ' lstc is cleared before each half of the split, so the two arrays never
                        ' mix.
                        lstc.Clear()
                        ' The NumericUpDown controls come in lower/upper pairs. Even positions are
                        ' lower bounds (ctlp) and odd positions are upper bounds (ctlc). Example:
                        ' [a0, b0, a1, b1] gives ctlp = [a0, a1] and ctlc = [b0, b1].
                        For myI = 0 To ctlc.Length - 1 Step 2
                            lstc.Add(ctlc(myI))
                        Next
                        ' Example: six controls give three lower bounds in ctlp and three upper
                        ' bounds in ctlc, one pair for each type index from 0 to 2.
                        ctlp = lstc.ToArray
                        lstc.Clear()
                        For myI = 1 To ctlc.Length - 1 Step 2
                            lstc.Add(ctlc(myI))
                        Next
                        ctlc = lstc.ToArray

                        ' Under t1 the bounds depend on each candidate's type. Without t1 the
                        ' misses go straight into lstb.
                        If t1 Then
                            If t6 Then
                                For myI = lst.Count - 1 To 0 Step -1
                                    ' min is reused here as the type index from 返回直选号码类型的编号. With
                                    ' -1 (no type), any miss at all fails. Otherwise the pair at
                                    ' that index applies. Example: type 1 with lstd 2 passes when
                                    ' ctlp(1) <= 2 <= ctlc(1).
                                    min = 返回直选号码类型的编号(lst(myI))
                                    If min = -1 Then
                                        If lstd(myI) > 0 Then
                                            lstn(myI) += 1
                                        End If
                                    Else
                                        ' The Integer count is widened to Decimal for the
                                        ' comparison with each control's Value, so the bounds are
                                        ' used exactly, without the rounding applied in the 两码
                                        ' grids.
                                        If lstd(myI) < CType(ctlp(min), NumericUpDown).Value OrElse lstd(myI) > CType(ctlc(min), NumericUpDown).Value Then
                                            lstn(myI) += 1
                                        End If
                                    End If
                                Next
                            Else
                                ' The removing variant uses the same type test. In 兑奖 mode it
                                ' keeps every candidate.
                                For myI = lst.Count - 1 To 0 Step -1
                                    min = 返回直选号码类型的编号(lst(myI))
                                    If min = -1 Then
                                        If lstd(myI) > 0 Then
                                            If Not 兑奖 Then
                                                lst.RemoveAt(myI)
                                                lstd.RemoveAt(myI)
                                                lstn.RemoveAt(myI)
                                                lstb.RemoveAt(myI)
                                            End If
                                        End If
                                    Else
                                        If lstd(myI) < CType(ctlp(min), NumericUpDown).Value OrElse lstd(myI) > CType(ctlc(min), NumericUpDown).Value Then
                                            If Not 兑奖 Then
                                                lst.RemoveAt(myI)
                                                lstd.RemoveAt(myI)
                                                lstn.RemoveAt(myI)
                                                lstb.RemoveAt(myI)
                                            End If
                                        End If
                                    End If
                                Next
                            End If
                        Else
                            For myI = lst.Count - 1 To 0 Step -1
                                lstb(myI) += lstd(myI)
                            Next
                        End If
                    End If
                End If
            Next

            '两码积匹配
            tgrd = dgv多组两码积匹配1
            ' The 两码积 grid finds its bound Panel the same way, by a Tag equal to 星数 followed by 星.
            ctlc = 找控件组(True, tgrd.Parent, "Panel组")
            tpnl = Nothing

            For myI = 0 To ctlc.Length - 1
                If CType(ctlc(myI).Tag, String) = 星数 & "星" Then
                    tpnl = ctlc(myI)
                    Exit For
                End If
            Next

            ctlc = 找控件组(False, tpnl, "NumericUpDown组")

            ' Fixed controls replace the position-based boxes here: CheckBox138 enables the grid,
            ' CheckBox17 gives bj and CheckBox139 chooses counting.
            If CheckBox138.Checked Then
                If tgrd.RowCount > 0 Then
                    ' t8 is the record title for the 两码积 rows.
                    t8 = StringResources.StringTable.GetString(13544)
                    arr1 = New Integer(lst.Count - 1) {}
                    lstd = arr1.ToList
                    bj = CheckBox17.Checked

                    For dgvrow = 0 To tgrd.RowCount - 1
                        s1 = tgrd.Rows(dgvrow).Cells(0).Value.ToString
                        r1 = tgrd.Rows(dgvrow).Cells(1).Value.ToString
                        t5 = CType(tgrd.Rows(dgvrow).Cells(2).Value, Boolean)
                        nNum += 1
                        dgv过滤记录.Rows.Add(dgv过滤记录.RowCount + 1, t8, s1 & vbCrLf & r1, "强制", IIf(t5, "强制", "").ToString)
                        dgv过滤记录.Rows(dgv过滤记录.RowCount - 1).Tag = (计次 - 1)
                        For myI = lst.Count - 1 To 0 Step -1
                            t4 = lst(myI)
                            ' The rule is matched against the derived 两码积 string. Removal, the
                            ' counters and the type lookup still use the original candidate at
                            ' lst(myI).
                            t4 = 条件计算.返回两码积(t4, False)
                            ' This grid uses the same matcher as the unordered grids, applied to
                            ' the derived string instead of the candidate.
                            If Not 中不定位复式匹配(t4, s1, r1, bj) Then
                                If 兑奖 Then
                                    lstfail.Add("复选失败")
                                Else
                                    If Not t5 Then
                                        lst.RemoveAt(myI)
                                        lstd.RemoveAt(myI)
                                        lstn.RemoveAt(myI)
                                        lstb.RemoveAt(myI)
                                    Else
                                        lstd(myI) += 1
                                    End If
                                End If
                            Else
                                If 兑奖 Then
                                    lstfail.Add("强制")
                                End If
                            End If
                        Next
                    Next
                    t6 = CheckBox139.Checked

                    lstc.Clear()
                    For myI = 0 To ctlc.Length - 1 Step 2
                        lstc.Add(ctlc(myI))
                    Next
                    ctlp = lstc.ToArray
                    lstc.Clear()
                    For myI = 1 To ctlc.Length - 1 Step 2
                        lstc.Add(ctlc(myI))
                    Next
                    ctlc = lstc.ToArray

                    If t1 Then
                        If t6 Then
                            For myI = lst.Count - 1 To 0 Step -1
                                min = 返回直选号码类型的编号(lst(myI))
                                If min = -1 Then
                                    If lstd(myI) > 0 Then
                                        lstn(myI) += 1
                                    End If
                                Else
                                    If lstd(myI) < CType(ctlp(min), NumericUpDown).Value OrElse lstd(myI) > CType(ctlc(min), NumericUpDown).Value Then
                                        lstn(myI) += 1
                                    End If
                                End If
                            Next
                        Else
                            For myI = lst.Count - 1 To 0 Step -1
                                min = 返回直选号码类型的编号(lst(myI))
                                If min = -1 Then
                                    If lstd(myI) > 0 Then
                                        If Not 兑奖 Then
                                            lst.RemoveAt(myI)
                                            lstd.RemoveAt(myI)
                                            lstn.RemoveAt(myI)
                                            lstb.RemoveAt(myI)
                                        End If
                                    End If
                                Else
                                    If lstd(myI) < CType(ctlp(min), NumericUpDown).Value OrElse lstd(myI) > CType(ctlc(min), NumericUpDown).Value Then
                                        If Not 兑奖 Then
                                            lst.RemoveAt(myI)
                                            lstd.RemoveAt(myI)
                                            lstn.RemoveAt(myI)
                                            lstb.RemoveAt(myI)
                                        End If
                                    End If
                                End If
                            Next
                        End If
                    Else
                        For myI = lst.Count - 1 To 0 Step -1
                            lstb(myI) += lstd(myI)
                        Next
                    End If
                End If
            End If

            ' Runs once after both the multi-match grids and 两码积, so a single section bound covers
            ' all of them together.
            If t1 Then
                ' There is no Else here. lstn is raised only inside the t1 branches, so without t1
                ' it stays zero and no miss is lost.
                For myI = 0 To lstn.Count - 1
                    If Not (lstn(myI) >= tmin AndAlso lstn(myI) <= tmax) Then
                        lstb(myI) += 1
                    End If
                Next
            End If
        End If

        '两码差不进位
        tabp = TabControl2.TabPages(计次)
        计次 += 1
        ' The fourth section reads page index 3 and holds the four 两码差 and 两码合差 grids.
        tgrp = 找控件组(False, tabp, "GroupBox组")(0)
        tchk = 找控件(tgrp, "CheckBox")
        If tchk.Checked Then
            flg = True
        Else
            flg = False
        End If
        If flg Then
            trad = 找控件组(tgrp, "RadioButton组")(0)
            If trad.Checked Then
                t1 = True
                ctlc = 找控件组(tgrp, "ComboBox")
                tmin = ctlc(0).Text
                tmax = ctlc(1).Text
            Else
                t1 = False
            End If
            ' lstn restarts so that the section bound at the end counts only these four grids.
            lstn.Clear()
            For myI = 0 To lst.Count - 1
                lstn.Add(0)
            Next

            ' This section has four derived-value grids. Within each pair, the grids differ only
            ' in the third Boolean passed to the 条件计算 method.
            tgrd = dgv多组两码差不进位
            ' Each of the four grids looks up its own Panel by 星数, so their per-type bounds are
            ' set independently.
            ctlc = 找控件组(True, tgrd.Parent, "Panel组")
            tpnl = Nothing

            For myI = 0 To ctlc.Length - 1
                If CType(ctlc(myI).Tag, String) = 星数 & "星" Then
                    tpnl = ctlc(myI)
                    Exit For
                End If
            Next

            ctlc = 找控件组(False, tpnl, "NumericUpDown组")

            ' Enabled by CheckBox88, with bj from CheckBox18 and counting chosen by CheckBox89.
            If CheckBox88.Checked Then
                If tgrd.RowCount > 0 Then
                    t8 = StringResources.StringTable.GetString(64414)
                    arr1 = New Integer(lst.Count - 1) {}
                    lstd = arr1.ToList
                    bj = CheckBox18.Checked

                    For dgvrow = 0 To tgrd.RowCount - 1
                        s1 = tgrd.Rows(dgvrow).Cells(0).Value.ToString
                        r1 = tgrd.Rows(dgvrow).Cells(1).Value.ToString
                        t5 = CType(tgrd.Rows(dgvrow).Cells(2).Value, Boolean)
                        nNum += 1
                        dgv过滤记录.Rows.Add(dgv过滤记录.RowCount + 1, t8, s1 & vbCrLf & r1, "强制", IIf(t5, "强制", "").ToString)
                        dgv过滤记录.Rows(dgv过滤记录.RowCount - 1).Tag = (计次 - 1)
                        For myI = lst.Count - 1 To 0 Step -1
                            t4 = lst(myI)
                            ' 返回两码差 is called here with False, False. The dgv多组两码差进位 grid below
                            ' passes False, True.
                            t4 = 条件计算.返回两码差(t4, False, False)
                            If Not 中不定位复式匹配(t4, s1, r1, bj) Then
                                If 兑奖 Then
                                    lstfail.Add("复选失败")
                                Else
                                    If Not t5 Then
                                        lst.RemoveAt(myI)
                                        lstd.RemoveAt(myI)
                                        lstn.RemoveAt(myI)
                                        lstb.RemoveAt(myI)
                                    Else
                                        lstd(myI) += 1
                                    End If
                                End If
                            Else
                                If 兑奖 Then
                                    lstfail.Add("强制")
                                End If
                            End If
                        Next
                    Next
                    t6 = CheckBox89.Checked

                    lstc.Clear()
                    For myI = 0 To ctlc.Length - 1 Step 2
                        lstc.Add(ctlc(myI))
                    Next
                    ctlp = lstc.ToArray
                    lstc.Clear()
                    For myI = 1 To ctlc.Length - 1 Step 2
                        lstc.Add(ctlc(myI))
                    Next
                    ctlc = lstc.ToArray

                    If t1 Then
                        If t6 Then
                            For myI = lst.Count - 1 To 0 Step -1
                                min = 返回直选号码类型的编号(lst(myI))
                                If min = -1 Then
                                    If lstd(myI) > 0 Then
                                        lstn(myI) += 1
                                    End If
                                Else
                                    If lstd(myI) < CType(ctlp(min), NumericUpDown).Value OrElse lstd(myI) > CType(ctlc(min), NumericUpDown).Value Then
                                        lstn(myI) += 1
                                    End If
                                End If
                            Next
                        Else
                            For myI = lst.Count - 1 To 0 Step -1
                                min = 返回直选号码类型的编号(lst(myI))
                                If min = -1 Then
                                    If lstd(myI) > 0 Then
                                        If Not 兑奖 Then
                                            lst.RemoveAt(myI)
                                            lstd.RemoveAt(myI)
                                            lstn.RemoveAt(myI)
                                            lstb.RemoveAt(myI)
                                        End If
                                    End If
                                Else
                                    If lstd(myI) < CType(ctlp(min), NumericUpDown).Value OrElse lstd(myI) > CType(ctlc(min), NumericUpDown).Value Then
                                        If Not 兑奖 Then
                                            lst.RemoveAt(myI)
                                            lstd.RemoveAt(myI)
                                            lstn.RemoveAt(myI)
                                            lstb.RemoveAt(myI)
                                        End If
                                    End If
                                End If
                            Next
                        End If
                    Else
                        For myI = lst.Count - 1 To 0 Step -1
                            lstb(myI) += lstd(myI)
                        Next
                    End If
                End If
            End If

            ' This grid runs on the list left by dgv多组两码差不进位, so candidates removed there are
            ' never tested here.
            tgrd = dgv多组两码差进位
            ctlc = 找控件组(True, tgrd.Parent, "Panel组")
            tpnl = Nothing

            For myI = 0 To ctlc.Length - 1
                If CType(ctlc(myI).Tag, String) = 星数 & "星" Then
                    tpnl = ctlc(myI)
                    Exit For
                End If
            Next

            ctlc = 找控件组(False, tpnl, "NumericUpDown组")

            ' Enabled by CheckBox91, with bj from CheckBox19 and counting chosen by CheckBox92.
            If CheckBox91.Checked Then
                If tgrd.RowCount > 0 Then
                    t8 = StringResources.StringTable.GetString(64434)
                    arr1 = New Integer(lst.Count - 1) {}
                    lstd = arr1.ToList
                    bj = CheckBox19.Checked

                    For dgvrow = 0 To tgrd.RowCount - 1
                        s1 = tgrd.Rows(dgvrow).Cells(0).Value.ToString
                        r1 = tgrd.Rows(dgvrow).Cells(1).Value.ToString
                        t5 = CType(tgrd.Rows(dgvrow).Cells(2).Value, Boolean)
                        nNum += 1
                        dgv过滤记录.Rows.Add(dgv过滤记录.RowCount + 1, t8, s1 & vbCrLf & r1, "强制", IIf(t5, "强制", "").ToString)
                        dgv过滤记录.Rows(dgv过滤记录.RowCount - 1).Tag = (计次 - 1)
                        For myI = lst.Count - 1 To 0 Step -1
                            t4 = lst(myI)
                            t4 = 条件计算.返回两码差(t4, False, True)
                            If Not 中不定位复式匹配(t4, s1, r1, bj) Then
                                If 兑奖 Then
                                    lstfail.Add("复选失败")
                                Else
                                    If Not t5 Then
                                        lst.RemoveAt(myI)
                                        lstd.RemoveAt(myI)
                                        lstn.RemoveAt(myI)
                                        lstb.RemoveAt(myI)
                                    Else
                                        lstd(myI) += 1
                                    End If
                                End If
                            Else
                                If 兑奖 Then
                                    lstfail.Add("强制")
                                End If
                            End If
                        Next
                    Next
                    t6 = CheckBox92.Checked

                    lstc.Clear()
                    For myI = 0 To ctlc.Length - 1 Step 2
                        lstc.Add(ctlc(myI))
                    Next
                    ctlp = lstc.ToArray
                    lstc.Clear()
                    For myI = 1 To ctlc.Length - 1 Step 2
                        lstc.Add(ctlc(myI))
                    Next
                    ctlc = lstc.ToArray

                    If t1 Then
                        If t6 Then
                            For myI = lst.Count - 1 To 0 Step -1
                                min = 返回直选号码类型的编号(lst(myI))
                                If min = -1 Then
                                    If lstd(myI) > 0 Then
                                        lstn(myI) += 1
                                    End If
                                Else
                                    If lstd(myI) < CType(ctlp(min), NumericUpDown).Value OrElse lstd(myI) > CType(ctlc(min), NumericUpDown).Value Then
                                        lstn(myI) += 1
                                    End If
                                End If
                            Next
                        Else
                            For myI = lst.Count - 1 To 0 Step -1
                                min = 返回直选号码类型的编号(lst(myI))
                                If min = -1 Then
                                    If lstd(myI) > 0 Then
                                        If Not 兑奖 Then
                                            lst.RemoveAt(myI)
                                            lstd.RemoveAt(myI)
                                            lstn.RemoveAt(myI)
                                            lstb.RemoveAt(myI)
                                        End If
                                    End If
                                Else
                                    If lstd(myI) < CType(ctlp(min), NumericUpDown).Value OrElse lstd(myI) > CType(ctlc(min), NumericUpDown).Value Then
                                        If Not 兑奖 Then
                                            lst.RemoveAt(myI)
                                            lstd.RemoveAt(myI)
                                            lstn.RemoveAt(myI)
                                            lstb.RemoveAt(myI)
                                        End If
                                    End If
                                End If
                            Next
                        End If
                    Else
                        For myI = lst.Count - 1 To 0 Step -1
                            lstb(myI) += lstd(myI)
                        Next
                    End If
                End If
            End If

            '两码合差不进位
            tgrd = dgv多组两码合差不进位
            ' The two 两码合差 grids follow the same pattern, each with its own Panel lookup and its
            ' own enable and counting boxes.
            ctlc = 找控件组(True, tgrd.Parent, "Panel组")
            tpnl = Nothing

            For myI = 0 To ctlc.Length - 1
                If CType(ctlc(myI).Tag, String) = 星数 & "星" Then
                    tpnl = ctlc(myI)
                    Exit For
                End If
            Next

            ctlc = 找控件组(False, tpnl, "NumericUpDown组")

            ' CheckBox94 enables this grid, and CheckBox95 below chooses counting.
            If CheckBox94.Checked Then
                If tgrd.RowCount > 0 Then
                    t8 = StringResources.StringTable.GetString(64452)
                    arr1 = New Integer(lst.Count - 1) {}
                    lstd = arr1.ToList
                    ' bj is fixed at False for both 两码合差 grids. They have no bj box.
                    bj = False

                    For dgvrow = 0 To tgrd.RowCount - 1
                        s1 = tgrd.Rows(dgvrow).Cells(0).Value.ToString
                        r1 = tgrd.Rows(dgvrow).Cells(1).Value.ToString
                        t5 = CType(tgrd.Rows(dgvrow).Cells(2).Value, Boolean)
                        nNum += 1
                        dgv过滤记录.Rows.Add(dgv过滤记录.RowCount + 1, t8, s1 & vbCrLf & r1, "强制", IIf(t5, "强制", "").ToString)
                        dgv过滤记录.Rows(dgv过滤记录.RowCount - 1).Tag = (计次 - 1)
                        For myI = lst.Count - 1 To 0 Step -1
                            t4 = lst(myI)
                            ' 返回两码合差 is called with False, False here and with False, True in the
                            ' next grid.
                            t4 = 条件计算.返回两码合差(t4, False, False)
                            If Not 中不定位复式匹配(t4, s1, r1, bj) Then
                                If 兑奖 Then
                                    lstfail.Add("复选失败")
                                Else
                                    If Not t5 Then
                                        lst.RemoveAt(myI)
                                        lstd.RemoveAt(myI)
                                        lstn.RemoveAt(myI)
                                        lstb.RemoveAt(myI)
                                    Else
                                        lstd(myI) += 1
                                    End If
                                End If
                            Else
                                If 兑奖 Then
                                    lstfail.Add("强制")
                                End If
                            End If
                        Next
                    Next
                    t6 = CheckBox95.Checked

                    lstc.Clear()
                    For myI = 0 To ctlc.Length - 1 Step 2
                        lstc.Add(ctlc(myI))
                    Next
                    ctlp = lstc.ToArray
                    lstc.Clear()
                    For myI = 1 To ctlc.Length - 1 Step 2
                        lstc.Add(ctlc(myI))
                    Next
                    ctlc = lstc.ToArray

                    If t1 Then
                        If t6 Then
                            For myI = lst.Count - 1 To 0 Step -1
                                min = 返回直选号码类型的编号(lst(myI))
                                If min = -1 Then
                                    If lstd(myI) > 0 Then
                                        lstn(myI) += 1
                                    End If
                                Else
                                    If lstd(myI) < CType(ctlp(min), NumericUpDown).Value OrElse lstd(myI) > CType(ctlc(min), NumericUpDown).Value Then
                                        lstn(myI) += 1
                                    End If
                                End If
                            Next
                        Else
                            For myI = lst.Count - 1 To 0 Step -1
                                min = 返回直选号码类型的编号(lst(myI))
                                If min = -1 Then
                                    If lstd(myI) > 0 Then
                                        If Not 兑奖 Then
                                            lst.RemoveAt(myI)
                                            lstd.RemoveAt(myI)
                                            lstn.RemoveAt(myI)
                                            lstb.RemoveAt(myI)
                                        End If
                                    End If
                                Else
                                    If lstd(myI) < CType(ctlp(min), NumericUpDown).Value OrElse lstd(myI) > CType(ctlc(min), NumericUpDown).Value Then
                                        If Not 兑奖 Then
                                            lst.RemoveAt(myI)
                                            lstd.RemoveAt(myI)
                                            lstn.RemoveAt(myI)
                                            lstb.RemoveAt(myI)
                                        End If
                                    End If
                                End If
                            Next
                        End If
                    Else
                        For myI = lst.Count - 1 To 0 Step -1
                            lstb(myI) += lstd(myI)
                        Next
                    End If
                End If
            End If

            '两码合差进位
            tgrd = dgv多组两码合差进位
            ctlc = 找控件组(True, tgrd.Parent, "Panel组")
            tpnl = Nothing

            For myI = 0 To ctlc.Length - 1
                If CType(ctlc(myI).Tag, String) = 星数 & "星" Then
                    tpnl = ctlc(myI)
                    Exit For
                End If
            Next

            ctlc = 找控件组(False, tpnl, "NumericUpDown组")

            ' CheckBox97 enables this grid, and CheckBox98 chooses counting.
            If CheckBox97.Checked Then
                If tgrd.RowCount > 0 Then
                    t8 = StringResources.StringTable.GetString(64474)
                    arr1 = New Integer(lst.Count - 1) {}
                    lstd = arr1.ToList
                    bj = False

                    For dgvrow = 0 To tgrd.RowCount - 1
                        s1 = tgrd.Rows(dgvrow).Cells(0).Value.ToString
                        r1 = tgrd.Rows(dgvrow).Cells(1).Value.ToString
                        t5 = CType(tgrd.Rows(dgvrow).Cells(2).Value, Boolean)
                        nNum += 1
                        dgv过滤记录.Rows.Add(dgv过滤记录.RowCount + 1, t8, s1 & vbCrLf & r1, "强制", IIf(t5, "强制", "").ToString)
                        dgv过滤记录.Rows(dgv过滤记录.RowCount - 1).Tag = (计次 - 1)
                        For myI = lst.Count - 1 To 0 Step -1
                            t4 = lst(myI)
                            t4 = 条件计算.返回两码合差(t4, False, True)
                            If Not 中不定位复式匹配(t4, s1, r1, bj) Then
                                If 兑奖 Then
                                    lstfail.Add("复选失败")
                                Else
                                    If Not t5 Then
                                        lst.RemoveAt(myI)
                                        lstd.RemoveAt(myI)
                                        lstn.RemoveAt(myI)
                                        lstb.RemoveAt(myI)
                                    Else
                                        lstd(myI) += 1
                                    End If
                                End If
                            Else
                                If 兑奖 Then
                                    lstfail.Add("强制")
                                End If
                            End If
                        Next
                    Next
                    t6 = CheckBox98.Checked

                    lstc.Clear()
                    For myI = 0 To ctlc.Length - 1 Step 2
                        lstc.Add(ctlc(myI))
                    Next
                    ctlp = lstc.ToArray
                    lstc.Clear()
                    For myI = 1 To ctlc.Length - 1 Step 2
                        lstc.Add(ctlc(myI))
                    Next
                    ctlc = lstc.ToArray

                    If t1 Then
                        If t6 Then
                            For myI = lst.Count - 1 To 0 Step -1
                                min = 返回直选号码类型的编号(lst(myI))
                                If min = -1 Then
                                    If lstd(myI) > 0 Then
                                        lstn(myI) += 1
                                    End If
                                Else
                                    If lstd(myI) < CType(ctlp(min), NumericUpDown).Value OrElse lstd(myI) > CType(ctlc(min), NumericUpDown).Value Then
                                        lstn(myI) += 1
                                    End If
                                End If
                            Next
                        Else
                            For myI = lst.Count - 1 To 0 Step -1
                                min = 返回直选号码类型的编号(lst(myI))
                                If min = -1 Then
                                    If lstd(myI) > 0 Then
                                        If Not 兑奖 Then
                                            lst.RemoveAt(myI)
                                            lstd.RemoveAt(myI)
                                            lstn.RemoveAt(myI)
                                            lstb.RemoveAt(myI)
                                        End If
                                    End If
                                Else
                                    If lstd(myI) < CType(ctlp(min), NumericUpDown).Value OrElse lstd(myI) > CType(ctlc(min), NumericUpDown).Value Then
                                        If Not 兑奖 Then
                                            lst.RemoveAt(myI)
                                            lstd.RemoveAt(myI)
                                            lstn.RemoveAt(myI)
                                            lstb.RemoveAt(myI)
                                        End If
                                    End If
                                End If
                            Next
                        End If
                    Else
                        For myI = lst.Count - 1 To 0 Step -1
                            lstb(myI) += lstd(myI)
                        Next
                    End If
                End If
            End If
            ' One section bound covers all four grids together.
            If t1 Then
                For myI = 0 To lstn.Count - 1
                    If Not (lstn(myI) >= tmin AndAlso lstn(myI) <= tmax) Then
                        lstb(myI) += 1
                    End If
                Next
            End If
        End If

        ' Each entry of tmp3 is reduced with 返回和尾. The check passes when one equals today's
        ' DayOfWeek (Sunday 0 to Saturday 6), or whenever the clock reads 00:01.
        For myI = 0 To tmp3.Length - 1
            ' This check sits between the fourth and fifth sections. A failure therefore trims
            ' what the first four sections left, and the last two sections filter the trimmed
            ' list.
            tt0 = 条件计算.返回和尾(tmp3(myI))
            ' _currentTime is read again for each entry. licOk keeps the value from the last
            ' matching entry, and any match makes it non-zero.
            If tt0 = _currentTime.DayOfWeek OrElse (_currentTime.Hour = 0 AndAlso _currentTime.Minute = 1) Then
                ' Stores tt0 + 1 so that a match on Sunday (0) still leaves licOk non-zero.
                licOk = tt0 + 1
            End If
        Next
        ' On failure, a random number of candidates between 0 and lst.Count - 1 is removed from
        ' random positions, so a non-empty list keeps at least one. An empty list gives Next(0, 0)
        ' = 0 and nothing is removed. nNum is overwritten with that count, which is added to 条件总数.
        If licOk = 0 Then
            rnd = New Random()
            nNum = rnd.Next(0, lst.Count)
            For myI = 0 To nNum - 1
                ' Each position is drawn from the current size of lst, so the range shrinks as
                ' removal goes on and every index stays valid for lst.
                tt0 = rnd.Next(0, lst.Count)
                lst.RemoveAt(tt0)
                lstd.RemoveAt(tt0)
                lstn.RemoveAt(tt0)
                lstb.RemoveAt(tt0)
            Next
            条件总数 += nNum
        End If

        ' Next section: the positional multi-match grids, then the two 两码合 grids.
        tabp = TabControl2.TabPages(计次)
        计次 += 1
        ' The fifth section reads page index 4.
        tgrp = 找控件组(False, tabp, "GroupBox组")(0)
        tchk = 找控件(tgrp, "CheckBox")
        If tchk.Checked Then
            flg = True
        Else
            flg = False
        End If
        If flg Then
            trad = 找控件组(tgrp, "RadioButton组")(0)
            If trad.Checked Then
                t1 = True
                ctlc = 找控件组(tgrp, "ComboBox")
                tmin = ctlc(0).Text
                tmax = ctlc(1).Text
            Else
                t1 = False
            End If
            lstn.Clear()
            For myI = 0 To lst.Count - 1
                lstn.Add(0)
            Next

            ' Enabled by CheckBox35, with counting chosen by CheckBox56.
            tgrd = dgv多组定位复式匹配1
            If CheckBox35.Checked Then
                If tgrd.RowCount > 0 Then
                    ' t8 is the record title for the first positional grid.
                    t8 = StringResources.StringTable.GetString(64494)
                    arr1 = New Integer(lst.Count - 1) {}
                    lstd = arr1.ToList

                    For dgvrow = 0 To tgrd.RowCount - 1

                        s1 = tgrd.Rows(dgvrow).Cells(0).Value.ToString
                        r1 = tgrd.Rows(dgvrow).Cells(1).Value.ToString
                        t5 = CType(tgrd.Rows(dgvrow).Cells(2).Value, Boolean)
                        nNum += 1
                        dgv过滤记录.Rows.Add(dgv过滤记录.RowCount + 1, t8, s1 & vbCrLf & r1, "强制", IIf(t5, "强制", "").ToString)
                        dgv过滤记录.Rows(dgv过滤记录.RowCount - 1).Tag = (计次 - 1)

                        ' Cell 0 holds one entry per line. Blank lines are dropped before
                        ' matching.
                        arr11 = s1.Split(New String() {vbCrLf}, StringSplitOptions.RemoveEmptyEntries)

                        For myI = lst.Count - 1 To 0 Step -1
                            t4 = lst(myI)
                            ' 中定位复式匹配 gets the candidate, the split lines and r1. It takes no bj
                            ' argument and returns True when the candidate passes.
                            If Not 中定位复式匹配(t4, arr11, r1) Then
                                If 兑奖 Then
                                    lstfail.Add("复选失败")
                                Else
                                    If Not t5 Then
                                        lst.RemoveAt(myI)
                                        lstd.RemoveAt(myI)
                                        lstn.RemoveAt(myI)
                                        lstb.RemoveAt(myI)
                                    Else
                                        lstd(myI) += 1
                                    End If
                                End If
                            Else
                                If 兑奖 Then
                                    lstfail.Add("强制")
                                End If
                            End If
                        Next
                    Next
                    t6 = CheckBox56.Checked
                    ' NumericUpDown2 is the lower bound and NumericUpDown1 the upper. The control
                    ' numbering runs opposite to their roles, so keep this pairing.
                    min = Convert.ToInt32(NumericUpDown2.Value)
                    max = Convert.ToInt32(NumericUpDown1.Value)
                    ' These positional grids use one fixed bound pair for every candidate, with no
                    ' type lookup.
                    If t1 Then
                        If t6 Then
                            For myI = lst.Count - 1 To 0 Step -1
                                ' Example: min 0 and max 1 keep candidates with zero or one
                                ' tolerant miss in this grid.
                                If lstd(myI) < min Or lstd(myI) > max Then
                                    lstn(myI) += 1
                                End If
                            Next
                        Else
                            For myI = lst.Count - 1 To 0 Step -1
                                If lstd(myI) < min Or lstd(myI) > max Then
                                    If Not 兑奖 Then
                                        lst.RemoveAt(myI)
                                        lstd.RemoveAt(myI)
                                        lstn.RemoveAt(myI)
                                        lstb.RemoveAt(myI)
                                    End If
                                End If
                            Next
                        End If
                    Else
                        For myI = lst.Count - 1 To 0 Step -1
                            lstb(myI) += lstd(myI)
                        Next
                    End If
                End If
            End If

            ' The second positional grid uses CheckBox36 to enable it, CheckBox37 for counting,
            ' and its own NumericUpDown pair.
            tgrd = dgv多组定位复式匹配2
            If CheckBox36.Checked Then
                If tgrd.RowCount > 0 Then
                    t8 = StringResources.StringTable.GetString(64512)
                    arr1 = New Integer(lst.Count - 1) {}
                    lstd = arr1.ToList

                    For dgvrow = 0 To tgrd.RowCount - 1

                        s1 = tgrd.Rows(dgvrow).Cells(0).Value.ToString
                        r1 = tgrd.Rows(dgvrow).Cells(1).Value.ToString
                        t5 = CType(tgrd.Rows(dgvrow).Cells(2).Value, Boolean)
                        nNum += 1
                        dgv过滤记录.Rows.Add(dgv过滤记录.RowCount + 1, t8, s1 & vbCrLf & r1, "强制", IIf(t5, "强制", "").ToString)
                        dgv过滤记录.Rows(dgv过滤记录.RowCount - 1).Tag = (计次 - 1)

                        arr11 = s1.Split(New String() {vbCrLf}, StringSplitOptions.RemoveEmptyEntries)

                        For myI = lst.Count - 1 To 0 Step -1
                            t4 = lst(myI)
                            If Not 中定位复式匹配(t4, arr11, r1) Then
                                If 兑奖 Then
                                    lstfail.Add("复选失败")
                                Else
                                    If Not t5 Then
                                        lst.RemoveAt(myI)
                                        lstd.RemoveAt(myI)
                                        lstn.RemoveAt(myI)
                                        lstb.RemoveAt(myI)
                                    Else
                                        lstd(myI) += 1
                                    End If
                                End If
                            Else
                                If 兑奖 Then
                                    lstfail.Add("强制")
                                End If
                            End If
                        Next
                    Next
                    t6 = CheckBox37.Checked
                    ' NumericUpDown4 is the lower bound and NumericUpDown3 the upper, matching the
                    ' pairing above.
                    min = Convert.ToInt32(NumericUpDown4.Value)
                    max = Convert.ToInt32(NumericUpDown3.Value)
                    If t1 Then
                        If t6 Then
                            For myI = lst.Count - 1 To 0 Step -1
                                If lstd(myI) < min Or lstd(myI) > max Then
                                    lstn(myI) += 1
                                End If
                            Next
                        Else
                            For myI = lst.Count - 1 To 0 Step -1
                                If lstd(myI) < min Or lstd(myI) > max Then
                                    If Not 兑奖 Then
                                        lst.RemoveAt(myI)
                                        lstd.RemoveAt(myI)
                                        lstn.RemoveAt(myI)
                                        lstb.RemoveAt(myI)
                                    End If
                                End If
                            Next
                        End If
                    Else
                        For myI = lst.Count - 1 To 0 Step -1
                            lstb(myI) += lstd(myI)
                        Next
                    End If
                End If
            End If

            ' dgv多组两码合 is enabled by CheckBox85, takes bj from CheckBox22 and gets counting from
            ' CheckBox86.
            tgrd = dgv多组两码合
            ctlc = 找控件组(True, tgrd.Parent, "Panel组")
            tpnl = Nothing

            For myI = 0 To ctlc.Length - 1
                If CType(ctlc(myI).Tag, String) = 星数 & "星" Then
                    tpnl = ctlc(myI)
                    Exit For
                End If
            Next

            ctlc = 找控件组(False, tpnl, "NumericUpDown组")

            If CheckBox85.Checked Then
                If tgrd.RowCount > 0 Then
                    t8 = StringResources.StringTable.GetString(38768)
                    arr1 = New Integer(lst.Count - 1) {}
                    lstd = arr1.ToList
                    bj = CheckBox22.Checked

                    For dgvrow = 0 To tgrd.RowCount - 1
                        s1 = tgrd.Rows(dgvrow).Cells(0).Value.ToString
                        r1 = tgrd.Rows(dgvrow).Cells(1).Value.ToString
                        t5 = CType(tgrd.Rows(dgvrow).Cells(2).Value, Boolean)
                        nNum += 1
                        dgv过滤记录.Rows.Add(dgv过滤记录.RowCount + 1, t8, s1 & vbCrLf & r1, "强制", IIf(t5, "强制", "").ToString)
                        dgv过滤记录.Rows(dgv过滤记录.RowCount - 1).Tag = (计次 - 1)
                        For myI = lst.Count - 1 To 0 Step -1
                            t4 = lst(myI)
                            ' Both 两码合 grids match the derived 两码合 string, each with its own
                            ' enable, bj and counting boxes and its own bounds.
                            t4 = 条件计算.返回两码合(t4, False)
                            If Not 中不定位复式匹配(t4, s1, r1, bj) Then
                                If 兑奖 Then
                                    lstfail.Add("复选失败")
                                Else
                                    If Not t5 Then
                                        lst.RemoveAt(myI)
                                        lstd.RemoveAt(myI)
                                        lstn.RemoveAt(myI)
                                        lstb.RemoveAt(myI)
                                    Else
                                        lstd(myI) += 1
                                    End If
                                End If
                            Else
                                If 兑奖 Then
                                    lstfail.Add("强制")
                                End If
                            End If
                        Next
                    Next
                    t6 = CheckBox86.Checked

                    lstc.Clear()
                    For myI = 0 To ctlc.Length - 1 Step 2
                        lstc.Add(ctlc(myI))
                    Next
                    ctlp = lstc.ToArray
                    lstc.Clear()
                    For myI = 1 To ctlc.Length - 1 Step 2
                        lstc.Add(ctlc(myI))
                    Next
                    ctlc = lstc.ToArray

                    If t1 Then
                        If t6 Then
                            For myI = lst.Count - 1 To 0 Step -1
                                min = 返回直选号码类型的编号(lst(myI))
                                If min = -1 Then
                                    If lstd(myI) > 0 Then
                                        lstn(myI) += 1
                                    End If
                                Else
                                    If lstd(myI) < CType(ctlp(min), NumericUpDown).Value OrElse lstd(myI) > CType(ctlc(min), NumericUpDown).Value Then
                                        lstn(myI) += 1
                                    End If
                                End If
                            Next
                        Else
                            For myI = lst.Count - 1 To 0 Step -1
                                min = 返回直选号码类型的编号(lst(myI))
                                If min = -1 Then
                                    If lstd(myI) > 0 Then
                                        If Not 兑奖 Then
                                            lst.RemoveAt(myI)
                                            lstd.RemoveAt(myI)
                                            lstn.RemoveAt(myI)
                                            lstb.RemoveAt(myI)
                                        End If
                                    End If
                                Else
                                    If lstd(myI) < CType(ctlp(min), NumericUpDown).Value OrElse lstd(myI) > CType(ctlc(min), NumericUpDown).Value Then
                                        If Not 兑奖 Then
                                            lst.RemoveAt(myI)
                                            lstd.RemoveAt(myI)
                                            lstn.RemoveAt(myI)
                                            lstb.RemoveAt(myI)
                                        End If
                                    End If
                                End If
                            Next
                        End If
                    Else
                        For myI = lst.Count - 1 To 0 Step -1
                            lstb(myI) += lstd(myI)
                        Next
                    End If
                End If
            End If

            ' dgv多组两码合1 uses CheckBox135 to enable it, CheckBox23 for bj and CheckBox136 for
            ' counting.
            tgrd = dgv多组两码合1
            ctlc = 找控件组(True, tgrd.Parent, "Panel组")
            tpnl = Nothing

            For myI = 0 To ctlc.Length - 1
                If CType(ctlc(myI).Tag, String) = 星数 & "星" Then
                    tpnl = ctlc(myI)
                    Exit For
                End If
            Next

            ctlc = 找控件组(False, tpnl, "NumericUpDown组")

            If CheckBox135.Checked Then
                If tgrd.RowCount > 0 Then
                    t8 = StringResources.StringTable.GetString(64530)
                    arr1 = New Integer(lst.Count - 1) {}
                    lstd = arr1.ToList
                    bj = CheckBox23.Checked

                    For dgvrow = 0 To tgrd.RowCount - 1
                        s1 = tgrd.Rows(dgvrow).Cells(0).Value.ToString
                        r1 = tgrd.Rows(dgvrow).Cells(1).Value.ToString
                        t5 = CType(tgrd.Rows(dgvrow).Cells(2).Value, Boolean)
                        nNum += 1
                        dgv过滤记录.Rows.Add(dgv过滤记录.RowCount + 1, t8, s1 & vbCrLf & r1, "强制", IIf(t5, "强制", "").ToString)
                        dgv过滤记录.Rows(dgv过滤记录.RowCount - 1).Tag = (计次 - 1)
                        For myI = lst.Count - 1 To 0 Step -1
                            t4 = lst(myI)
                            t4 = 条件计算.返回两码合(t4, False)
                            If Not 中不定位复式匹配(t4, s1, r1, bj) Then
                                If 兑奖 Then
                                    lstfail.Add("复选失败")
                                Else
                                    If Not t5 Then
                                        lst.RemoveAt(myI)
                                        lstd.RemoveAt(myI)
                                        lstn.RemoveAt(myI)
                                        lstb.RemoveAt(myI)
                                    Else
                                        lstd(myI) += 1
                                    End If
                                End If
                            Else
                                If 兑奖 Then
                                    lstfail.Add("强制")
                                End If
                            End If
                        Next
                    Next
                    t6 = CheckBox136.Checked

                    lstc.Clear()
                    For myI = 0 To ctlc.Length - 1 Step 2
                        lstc.Add(ctlc(myI))
                    Next
                    ctlp = lstc.ToArray
                    lstc.Clear()
                    For myI = 1 To ctlc.Length - 1 Step 2
                        lstc.Add(ctlc(myI))
                    Next
                    ctlc = lstc.ToArray

                    If t1 Then
                        If t6 Then
                            For myI = lst.Count - 1 To 0 Step -1
                                min = 返回直选号码类型的编号(lst(myI))
                                If min = -1 Then
                                    If lstd(myI) > 0 Then
                                        lstn(myI) += 1
                                    End If
                                Else
                                    If lstd(myI) < CType(ctlp(min), NumericUpDown).Value OrElse lstd(myI) > CType(ctlc(min), NumericUpDown).Value Then
                                        lstn(myI) += 1
                                    End If
                                End If
                            Next
                        Else
                            For myI = lst.Count - 1 To 0 Step -1
                                min = 返回直选号码类型的编号(lst(myI))
                                If min = -1 Then
                                    If lstd(myI) > 0 Then
                                        If Not 兑奖 Then
                                            lst.RemoveAt(myI)
                                            lstd.RemoveAt(myI)
                                            lstn.RemoveAt(myI)
                                            lstb.RemoveAt(myI)
                                        End If
                                    End If
                                Else
                                    If lstd(myI) < CType(ctlp(min), NumericUpDown).Value OrElse lstd(myI) > CType(ctlc(min), NumericUpDown).Value Then
                                        If Not 兑奖 Then
                                            lst.RemoveAt(myI)
                                            lstd.RemoveAt(myI)
                                            lstn.RemoveAt(myI)
                                            lstb.RemoveAt(myI)
                                        End If
                                    End If
                                End If
                            Next
                        End If
                    Else
                        For myI = lst.Count - 1 To 0 Step -1
                            lstb(myI) += lstd(myI)
                        Next
                    End If
                End If
            End If

            ' One section bound covers the positional and 两码合 grids together.
            If t1 Then
                For myI = 0 To lstn.Count - 1
                    If Not (lstn(myI) >= tmin AndAlso lstn(myI) <= tmax) Then
                        lstb(myI) += 1
                    End If
                Next
            End If
        End If

        ' Next section: the 段组 grids over the candidate itself and its derived 两码合, 两码差 and 两码积
        ' strings, then 分解式.
        tabp = TabControl2.TabPages(计次)
        计次 += 1
        ' The sixth and last rule section reads page index 5.
        tgrp = 找控件组(False, tabp, "GroupBox组")(0)
        tchk = 找控件(tgrp, "CheckBox")
        If tchk.Checked Then
            flg = True
        Else
            flg = False
        End If
        If flg Then
            trad = 找控件组(tgrp, "RadioButton组")(0)
            If trad.Checked Then
                t1 = True
                ctlc = 找控件组(tgrp, "ComboBox")
                tmin = ctlc(0).Text
                tmax = ctlc(1).Text
            Else
                t1 = False
            End If
            lstn.Clear()
            For myI = 0 To lst.Count - 1
                lstn.Add(0)
            Next

            tgrd = dgv多组段组
            ctlc = 找控件组(True, tgrd.Parent, "Panel组")
            tpnl = Nothing

            For myI = 0 To ctlc.Length - 1
                If CType(ctlc(myI).Tag, String) = 星数 & "星" Then
                    tpnl = ctlc(myI)
                    Exit For
                End If
            Next

            ctlc = 找控件组(False, tpnl, "NumericUpDown组")

            ' CheckBox99 enables the 段组 grid, and CheckBox100 chooses counting. This grid has no
            ' bj.
            If CheckBox99.Checked Then
                If tgrd.RowCount > 0 Then
                    t8 = StringResources.StringTable.GetString(42426)
                    arr1 = New Integer(lst.Count - 1) {}
                    lstd = arr1.ToList

                    For dgvrow = 0 To tgrd.RowCount - 1
                        s1 = tgrd.Rows(dgvrow).Cells(0).Value.ToString
                        r1 = tgrd.Rows(dgvrow).Cells(1).Value.ToString
                        t5 = CType(tgrd.Rows(dgvrow).Cells(2).Value, Boolean)
                        nNum += 1
                        dgv过滤记录.Rows.Add(dgv过滤记录.RowCount + 1, t8, s1 & vbCrLf & r1, "强制", IIf(t5, "强制", "").ToString)
                        dgv过滤记录.Rows(dgv过滤记录.RowCount - 1).Tag = (计次 - 1)
                        ' Each line of cell 0 becomes one entry passed to 中段组. Blank lines are
                        ' dropped.
                        arr11 = s1.Split(New String() {vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
                        For myI = lst.Count - 1 To 0 Step -1
                            t4 = lst(myI)
                            ' 中段组 takes the candidate, the split lines and r1, and returns True
                            ' when the candidate passes.
                            If Not 中段组(t4, arr11, r1) Then
                                If 兑奖 Then
                                    lstfail.Add("复选失败")
                                Else
                                    If Not t5 Then
                                        lst.RemoveAt(myI)
                                        lstd.RemoveAt(myI)
                                        lstn.RemoveAt(myI)
                                        lstb.RemoveAt(myI)
                                    Else
                                        lstd(myI) += 1
                                    End If
                                End If
                            Else
                                If 兑奖 Then
                                    lstfail.Add("强制")
                                End If
                            End If
                        Next
                    Next
                    t6 = CheckBox100.Checked

                    lstc.Clear()
                    For myI = 0 To ctlc.Length - 1 Step 2
                        lstc.Add(ctlc(myI))
                    Next
                    ctlp = lstc.ToArray
                    lstc.Clear()
                    For myI = 1 To ctlc.Length - 1 Step 2
                        lstc.Add(ctlc(myI))
                    Next
                    ctlc = lstc.ToArray

                    If t1 Then
                        If t6 Then
                            For myI = lst.Count - 1 To 0 Step -1
                                min = 返回直选号码类型的编号(lst(myI))
                                If min = -1 Then
                                    If lstd(myI) > 0 Then
                                        lstn(myI) += 1
                                    End If
                                Else
                                    If lstd(myI) < CType(ctlp(min), NumericUpDown).Value OrElse lstd(myI) > CType(ctlc(min), NumericUpDown).Value Then
                                        lstn(myI) += 1
                                    End If
                                End If
                            Next
                        Else
                            For myI = lst.Count - 1 To 0 Step -1
                                min = 返回直选号码类型的编号(lst(myI))
                                If min = -1 Then
                                    If lstd(myI) > 0 Then
                                        If Not 兑奖 Then
                                            lst.RemoveAt(myI)
                                            lstd.RemoveAt(myI)
                                            lstn.RemoveAt(myI)
                                            lstb.RemoveAt(myI)
                                        End If
                                    End If
                                Else
                                    If lstd(myI) < CType(ctlp(min), NumericUpDown).Value OrElse lstd(myI) > CType(ctlc(min), NumericUpDown).Value Then
                                        If Not 兑奖 Then
                                            lst.RemoveAt(myI)
                                            lstd.RemoveAt(myI)
                                            lstn.RemoveAt(myI)
                                            lstb.RemoveAt(myI)
                                        End If
                                    End If
                                End If
                            Next
                        End If
                    Else
                        For myI = lst.Count - 1 To 0 Step -1
                            lstb(myI) += lstd(myI)
                        Next
                    End If
                End If
            End If

            ' dgv多组两码合段组 applies 中段组 to the 两码合 string. It is enabled by CheckBox109, with
            ' counting from CheckBox110.
            tgrd = dgv多组两码合段组
            ctlc = 找控件组(True, tgrd.Parent, "Panel组")
            tpnl = Nothing

            For myI = 0 To ctlc.Length - 1
                If CType(ctlc(myI).Tag, String) = 星数 & "星" Then
                    tpnl = ctlc(myI)
                    Exit For
                End If
            Next

            ctlc = 找控件组(False, tpnl, "NumericUpDown组")

            If CheckBox109.Checked Then
                If tgrd.RowCount > 0 Then
                    t8 = StringResources.StringTable.GetString(64542)
                    arr1 = New Integer(lst.Count - 1) {}
                    lstd = arr1.ToList

                    For dgvrow = 0 To tgrd.RowCount - 1
                        s1 = tgrd.Rows(dgvrow).Cells(0).Value.ToString
                        r1 = tgrd.Rows(dgvrow).Cells(1).Value.ToString
                        t5 = CType(tgrd.Rows(dgvrow).Cells(2).Value, Boolean)
                        nNum += 1
                        dgv过滤记录.Rows.Add(dgv过滤记录.RowCount + 1, t8, s1 & vbCrLf & r1, "强制", IIf(t5, "强制", "").ToString)
                        dgv过滤记录.Rows(dgv过滤记录.RowCount - 1).Tag = (计次 - 1)

                        arr11 = s1.Split(New String() {vbCrLf}, StringSplitOptions.RemoveEmptyEntries)

                        For myI = lst.Count - 1 To 0 Step -1
                            t4 = lst(myI)
                            t4 = 条件计算.返回两码合(t4, False)
                            If Not 中段组(t4, arr11, r1) Then
                                If 兑奖 Then
                                    lstfail.Add("复选失败")
                                Else
                                    If Not t5 Then
                                        lst.RemoveAt(myI)
                                        lstd.RemoveAt(myI)
                                        lstn.RemoveAt(myI)
                                        lstb.RemoveAt(myI)
                                    Else
                                        lstd(myI) += 1
                                    End If
                                End If
                            Else
                                If 兑奖 Then
                                    lstfail.Add("强制")
                                End If
                            End If
                        Next
                    Next
                    t6 = CheckBox110.Checked

                    lstc.Clear()
                    For myI = 0 To ctlc.Length - 1 Step 2
                        lstc.Add(ctlc(myI))
                    Next
                    ctlp = lstc.ToArray
                    lstc.Clear()
                    For myI = 1 To ctlc.Length - 1 Step 2
                        lstc.Add(ctlc(myI))
                    Next
                    ctlc = lstc.ToArray

                    If t1 Then
                        If t6 Then
                            For myI = lst.Count - 1 To 0 Step -1
                                min = 返回直选号码类型的编号(lst(myI))
                                If min = -1 Then
                                    If lstd(myI) > 0 Then
                                        lstn(myI) += 1
                                    End If
                                Else
                                    If lstd(myI) < CType(ctlp(min), NumericUpDown).Value OrElse lstd(myI) > CType(ctlc(min), NumericUpDown).Value Then
                                        lstn(myI) += 1
                                    End If
                                End If
                            Next
                        Else
                            For myI = lst.Count - 1 To 0 Step -1
                                min = 返回直选号码类型的编号(lst(myI))
                                If min = -1 Then
                                    If lstd(myI) > 0 Then
                                        If Not 兑奖 Then
                                            lst.RemoveAt(myI)
                                            lstd.RemoveAt(myI)
                                            lstn.RemoveAt(myI)
                                            lstb.RemoveAt(myI)
                                        End If
                                    End If
                                Else
                                    If lstd(myI) < CType(ctlp(min), NumericUpDown).Value OrElse lstd(myI) > CType(ctlc(min), NumericUpDown).Value Then
                                        If Not 兑奖 Then
                                            lst.RemoveAt(myI)
                                            lstd.RemoveAt(myI)
                                            lstn.RemoveAt(myI)
                                            lstb.RemoveAt(myI)
                                        End If
                                    End If
                                End If
                            Next
                        End If
                    Else
                        For myI = lst.Count - 1 To 0 Step -1
                            lstb(myI) += lstd(myI)
                        Next
                    End If
                End If
            End If

            ' For dgv多组两码差不进位段组, CheckBox112 enables the grid, CheckBox113 chooses counting, and
            ' 返回两码差 is called with False, False.
            tgrd = dgv多组两码差不进位段组
            ctlc = 找控件组(True, tgrd.Parent, "Panel组")
            tpnl = Nothing

            For myI = 0 To ctlc.Length - 1
                If CType(ctlc(myI).Tag, String) = 星数 & "星" Then
                    tpnl = ctlc(myI)
                    Exit For
                End If
            Next

            ctlc = 找控件组(False, tpnl, "NumericUpDown组")

            If CheckBox112.Checked Then
                If tgrd.RowCount > 0 Then
                    t8 = StringResources.StringTable.GetString(64556)
                    arr1 = New Integer(lst.Count - 1) {}
                    lstd = arr1.ToList

                    For dgvrow = 0 To tgrd.RowCount - 1
                        s1 = tgrd.Rows(dgvrow).Cells(0).Value.ToString
                        r1 = tgrd.Rows(dgvrow).Cells(1).Value.ToString
                        t5 = CType(tgrd.Rows(dgvrow).Cells(2).Value, Boolean)
                        nNum += 1
                        dgv过滤记录.Rows.Add(dgv过滤记录.RowCount + 1, t8, s1 & vbCrLf & r1, "强制", IIf(t5, "强制", "").ToString)
                        dgv过滤记录.Rows(dgv过滤记录.RowCount - 1).Tag = (计次 - 1)

                        arr11 = s1.Split(New String() {vbCrLf}, StringSplitOptions.RemoveEmptyEntries)

                        For myI = lst.Count - 1 To 0 Step -1
                            t4 = lst(myI)
                            t4 = 条件计算.返回两码差(t4, False, False)
                            If Not 中段组(t4, arr11, r1) Then
                                If 兑奖 Then
                                    lstfail.Add("复选失败")
                                Else
                                    If Not t5 Then
                                        lst.RemoveAt(myI)
                                        lstd.RemoveAt(myI)
                                        lstn.RemoveAt(myI)
                                        lstb.RemoveAt(myI)
                                    Else
                                        lstd(myI) += 1
                                    End If
                                End If
                            Else
                                If 兑奖 Then
                                    lstfail.Add("强制")
                                End If
                            End If
                        Next
                    Next
                    t6 = CheckBox113.Checked

                    lstc.Clear()
                    For myI = 0 To ctlc.Length - 1 Step 2
                        lstc.Add(ctlc(myI))
                    Next
                    ctlp = lstc.ToArray
                    lstc.Clear()
                    For myI = 1 To ctlc.Length - 1 Step 2
                        lstc.Add(ctlc(myI))
                    Next
                    ctlc = lstc.ToArray

                    If t1 Then
                        If t6 Then
                            For myI = lst.Count - 1 To 0 Step -1
                                min = 返回直选号码类型的编号(lst(myI))
                                If min = -1 Then
                                    If lstd(myI) > 0 Then
                                        lstn(myI) += 1
                                    End If
                                Else
                                    If lstd(myI) < CType(ctlp(min), NumericUpDown).Value OrElse lstd(myI) > CType(ctlc(min), NumericUpDown).Value Then
                                        lstn(myI) += 1
                                    End If
                                End If
                            Next
                        Else
                            For myI = lst.Count - 1 To 0 Step -1
                                min = 返回直选号码类型的编号(lst(myI))
                                If min = -1 Then
                                    If lstd(myI) > 0 Then
                                        If Not 兑奖 Then
                                            lst.RemoveAt(myI)
                                            lstd.RemoveAt(myI)
                                            lstn.RemoveAt(myI)
                                            lstb.RemoveAt(myI)
                                        End If
                                    End If
                                Else
                                    If lstd(myI) < CType(ctlp(min), NumericUpDown).Value OrElse lstd(myI) > CType(ctlc(min), NumericUpDown).Value Then
                                        If Not 兑奖 Then
                                            lst.RemoveAt(myI)
                                            lstd.RemoveAt(myI)
                                            lstn.RemoveAt(myI)
                                            lstb.RemoveAt(myI)
                                        End If
                                    End If
                                End If
                            Next
                        End If
                    Else
                        For myI = lst.Count - 1 To 0 Step -1
                            lstb(myI) += lstd(myI)
                        Next
                    End If
                End If
            End If

            ' For dgv多组两码差进位段组, CheckBox132 enables the grid, CheckBox133 chooses counting, and
            ' 返回两码差 is called with False, True.
            tgrd = dgv多组两码差进位段组
            ctlc = 找控件组(True, tgrd.Parent, "Panel组")
            tpnl = Nothing

            For myI = 0 To ctlc.Length - 1
                If CType(ctlc(myI).Tag, String) = 星数 & "星" Then
                    tpnl = ctlc(myI)
                    Exit For
                End If
            Next

            ctlc = 找控件组(False, tpnl, "NumericUpDown组")

            If CheckBox132.Checked Then
                If tgrd.RowCount > 0 Then
                    t8 = StringResources.StringTable.GetString(64580)
                    arr1 = New Integer(lst.Count - 1) {}
                    lstd = arr1.ToList

                    For dgvrow = 0 To tgrd.RowCount - 1
                        s1 = tgrd.Rows(dgvrow).Cells(0).Value.ToString
                        r1 = tgrd.Rows(dgvrow).Cells(1).Value.ToString
                        t5 = CType(tgrd.Rows(dgvrow).Cells(2).Value, Boolean)
                        nNum += 1
                        dgv过滤记录.Rows.Add(dgv过滤记录.RowCount + 1, t8, s1 & vbCrLf & r1, "强制", IIf(t5, "强制", "").ToString)
                        dgv过滤记录.Rows(dgv过滤记录.RowCount - 1).Tag = (计次 - 1)

                        arr11 = s1.Split(New String() {vbCrLf}, StringSplitOptions.RemoveEmptyEntries)

                        For myI = lst.Count - 1 To 0 Step -1
                            t4 = lst(myI)
                            t4 = 条件计算.返回两码差(t4, False, True)
                            If Not 中段组(t4, arr11, r1) Then
                                If 兑奖 Then
                                    lstfail.Add("复选失败")
                                Else
                                    If Not t5 Then
                                        lst.RemoveAt(myI)
                                        lstd.RemoveAt(myI)
                                        lstn.RemoveAt(myI)
                                        lstb.RemoveAt(myI)
                                    Else
                                        lstd(myI) += 1
                                    End If
                                End If
                            Else
                                If 兑奖 Then
                                    lstfail.Add("强制")
                                End If
                            End If
                        Next
                    Next
                    t6 = CheckBox133.Checked

                    lstc.Clear()
                    For myI = 0 To ctlc.Length - 1 Step 2
                        lstc.Add(ctlc(myI))
                    Next
                    ctlp = lstc.ToArray
                    lstc.Clear()
                    For myI = 1 To ctlc.Length - 1 Step 2
                        lstc.Add(ctlc(myI))
                    Next
                    ctlc = lstc.ToArray

                    If t1 Then
                        If t6 Then
                            For myI = lst.Count - 1 To 0 Step -1
                                min = 返回直选号码类型的编号(lst(myI))
                                If min = -1 Then
                                    If lstd(myI) > 0 Then
                                        lstn(myI) += 1
                                    End If
                                Else
                                    If lstd(myI) < CType(ctlp(min), NumericUpDown).Value OrElse lstd(myI) > CType(ctlc(min), NumericUpDown).Value Then
                                        lstn(myI) += 1
                                    End If
                                End If
                            Next
                        Else
                            For myI = lst.Count - 1 To 0 Step -1
                                min = 返回直选号码类型的编号(lst(myI))
                                If min = -1 Then
                                    If lstd(myI) > 0 Then
                                        If Not 兑奖 Then
                                            lst.RemoveAt(myI)
                                            lstd.RemoveAt(myI)
                                            lstn.RemoveAt(myI)
                                            lstb.RemoveAt(myI)
                                        End If
                                    End If
                                Else
                                    If lstd(myI) < CType(ctlp(min), NumericUpDown).Value OrElse lstd(myI) > CType(ctlc(min), NumericUpDown).Value Then
                                        If Not 兑奖 Then
                                            lst.RemoveAt(myI)
                                            lstd.RemoveAt(myI)
                                            lstn.RemoveAt(myI)
                                            lstb.RemoveAt(myI)
                                        End If
                                    End If
                                End If
                            Next
                        End If
                    Else
                        For myI = lst.Count - 1 To 0 Step -1
                            lstb(myI) += lstd(myI)
                        Next
                    End If
                End If
            End If

            ' For dgv多组两码积段组, CheckBox115 enables the grid, CheckBox116 chooses counting, and the
            ' match runs on the 返回两码积 string.
            tgrd = dgv多组两码积段组
            ctlc = 找控件组(True, tgrd.Parent, "Panel组")
            tpnl = Nothing

            For myI = 0 To ctlc.Length - 1
                If CType(ctlc(myI).Tag, String) = 星数 & "星" Then
                    tpnl = ctlc(myI)
                    Exit For
                End If
            Next

            ctlc = 找控件组(False, tpnl, "NumericUpDown组")

            If CheckBox115.Checked Then
                If tgrd.RowCount > 0 Then
                    t8 = StringResources.StringTable.GetString(64602)
                    arr1 = New Integer(lst.Count - 1) {}
                    lstd = arr1.ToList

                    For dgvrow = 0 To tgrd.RowCount - 1
                        s1 = tgrd.Rows(dgvrow).Cells(0).Value.ToString
                        r1 = tgrd.Rows(dgvrow).Cells(1).Value.ToString
                        t5 = CType(tgrd.Rows(dgvrow).Cells(2).Value, Boolean)
                        nNum += 1
                        dgv过滤记录.Rows.Add(dgv过滤记录.RowCount + 1, t8, s1 & vbCrLf & r1, "强制", IIf(t5, "强制", "").ToString)
                        dgv过滤记录.Rows(dgv过滤记录.RowCount - 1).Tag = (计次 - 1)

                        arr11 = s1.Split(New String() {vbCrLf}, StringSplitOptions.RemoveEmptyEntries)

                        For myI = lst.Count - 1 To 0 Step -1
                            t4 = lst(myI)
                            t4 = 条件计算.返回两码积(t4, False)
                            If Not 中段组(t4, arr11, r1) Then
                                If 兑奖 Then
                                    lstfail.Add("复选失败")
                                Else
                                    If Not t5 Then
                                        lst.RemoveAt(myI)
                                        lstd.RemoveAt(myI)
                                        lstn.RemoveAt(myI)
                                        lstb.RemoveAt(myI)
                                    Else
                                        lstd(myI) += 1
                                    End If
                                End If
                            Else
                                If 兑奖 Then
                                    lstfail.Add("强制")
                                End If
                            End If
                        Next
                    Next
                    t6 = CheckBox116.Checked

                    lstc.Clear()
                    For myI = 0 To ctlc.Length - 1 Step 2
                        lstc.Add(ctlc(myI))
                    Next
                    ctlp = lstc.ToArray
                    lstc.Clear()
                    For myI = 1 To ctlc.Length - 1 Step 2
                        lstc.Add(ctlc(myI))
                    Next
                    ctlc = lstc.ToArray

                    If t1 Then
                        If t6 Then
                            For myI = lst.Count - 1 To 0 Step -1
                                min = 返回直选号码类型的编号(lst(myI))
                                If min = -1 Then
                                    If lstd(myI) > 0 Then
                                        lstn(myI) += 1
                                    End If
                                Else
                                    If lstd(myI) < CType(ctlp(min), NumericUpDown).Value OrElse lstd(myI) > CType(ctlc(min), NumericUpDown).Value Then
                                        lstn(myI) += 1
                                    End If
                                End If
                            Next
                        Else
                            For myI = lst.Count - 1 To 0 Step -1
                                min = 返回直选号码类型的编号(lst(myI))
                                If min = -1 Then
                                    If lstd(myI) > 0 Then
                                        If Not 兑奖 Then
                                            lst.RemoveAt(myI)
                                            lstd.RemoveAt(myI)
                                            lstn.RemoveAt(myI)
                                            lstb.RemoveAt(myI)
                                        End If
                                    End If
                                Else
                                    If lstd(myI) < CType(ctlp(min), NumericUpDown).Value OrElse lstd(myI) > CType(ctlc(min), NumericUpDown).Value Then
                                        If Not 兑奖 Then
                                            lst.RemoveAt(myI)
                                            lstd.RemoveAt(myI)
                                            lstn.RemoveAt(myI)
                                            lstb.RemoveAt(myI)
                                        End If
                                    End If
                                End If
                            Next
                        End If
                    Else
                        For myI = lst.Count - 1 To 0 Step -1
                            lstb(myI) += lstd(myI)
                        Next
                    End If
                End If
            End If

            ' For dgv多组分解式, CheckBox102 enables the grid and CheckBox103 chooses counting. 中分解式
            ' takes only the candidate and the split lines.
            tgrd = dgv多组分解式
            ctlc = 找控件组(True, tgrd.Parent, "Panel组")
            tpnl = Nothing

            For myI = 0 To ctlc.Length - 1
                If CType(ctlc(myI).Tag, String) = 星数 & "星" Then
                    tpnl = ctlc(myI)
                    Exit For
                End If
            Next

            ctlc = 找控件组(False, tpnl, "NumericUpDown组")

            If CheckBox102.Checked Then
                If tgrd.RowCount > 0 Then
                    t8 = StringResources.StringTable.GetString(44228)
                    arr1 = New Integer(lst.Count - 1) {}
                    lstd = arr1.ToList

                    For dgvrow = 0 To tgrd.RowCount - 1
                        s1 = tgrd.Rows(dgvrow).Cells(0).Value.ToString
                        ' The 分解式 grid has only two columns: the content in cell 0 and the Boolean
                        ' in cell 1.
                        t5 = CType(tgrd.Rows(dgvrow).Cells(1).Value, Boolean)
                        nNum += 1
                        ' The content column is cell 0 alone, because this grid has no second rule
                        ' cell.
                        dgv过滤记录.Rows.Add(dgv过滤记录.RowCount + 1, t8, s1, "强制", IIf(t5, "强制", "").ToString)
                        dgv过滤记录.Rows(dgv过滤记录.RowCount - 1).Tag = (计次 - 1)

                        arr11 = s1.Split(New String() {vbCrLf}, StringSplitOptions.RemoveEmptyEntries)

                        For myI = lst.Count - 1 To 0 Step -1
                            t4 = lst(myI)
                            If Not 中分解式(t4, arr11) Then
                                If 兑奖 Then
                                    lstfail.Add("复选失败")
                                Else
                                    If Not t5 Then
                                        lst.RemoveAt(myI)
                                        lstd.RemoveAt(myI)
                                        lstn.RemoveAt(myI)
                                        lstb.RemoveAt(myI)
                                    Else
                                        lstd(myI) += 1
                                    End If
                                End If
                            Else
                                If 兑奖 Then
                                    lstfail.Add("强制")
                                End If
                            End If
                        Next
                    Next
                    t6 = CheckBox103.Checked

                    lstc.Clear()
                    For myI = 0 To ctlc.Length - 1 Step 2
                        lstc.Add(ctlc(myI))
                    Next
                    ctlp = lstc.ToArray
                    lstc.Clear()
                    For myI = 1 To ctlc.Length - 1 Step 2
                        lstc.Add(ctlc(myI))
                    Next
                    ctlc = lstc.ToArray

                    If t1 Then
                        If t6 Then
                            For myI = lst.Count - 1 To 0 Step -1
                                min = 返回直选号码类型的编号(lst(myI))
                                If min = -1 Then
                                    If lstd(myI) > 0 Then
                                        lstn(myI) += 1
                                    End If
                                Else
                                    If lstd(myI) < CType(ctlp(min), NumericUpDown).Value OrElse lstd(myI) > CType(ctlc(min), NumericUpDown).Value Then
                                        lstn(myI) += 1
                                    End If
                                End If
                            Next
                        Else
                            For myI = lst.Count - 1 To 0 Step -1
                                min = 返回直选号码类型的编号(lst(myI))
                                If min = -1 Then
                                    If lstd(myI) > 0 Then
                                        If Not 兑奖 Then
                                            lst.RemoveAt(myI)
                                            lstd.RemoveAt(myI)
                                            lstn.RemoveAt(myI)
                                            lstb.RemoveAt(myI)
                                        End If
                                    End If
                                Else
                                    If lstd(myI) < CType(ctlp(min), NumericUpDown).Value OrElse lstd(myI) > CType(ctlc(min), NumericUpDown).Value Then
                                        If Not 兑奖 Then
                                            lst.RemoveAt(myI)
                                            lstd.RemoveAt(myI)
                                            lstn.RemoveAt(myI)
                                            lstb.RemoveAt(myI)
                                        End If
                                    End If
                                End If
                            Next
                        End If
                    Else
                        For myI = lst.Count - 1 To 0 Step -1
                            lstb(myI) += lstd(myI)
                        Next
                    End If
                End If
            End If

            ' One section bound covers every grid on this page.
            If t1 Then
                For myI = 0 To lstn.Count - 1
                    If Not (lstn(myI) >= tmin AndAlso lstn(myI) <= tmax) Then
                        lstb(myI) += 1
                    End If
                Next
            End If
        End If
        ' Final stage, run only when 兑奖 is False. arr1 marks candidates whose total lstb is
        ' outside the bounds for their type, using the same Panel lookup and pair split under
        ' Panel4. arr1(i) > 0 means excluded. Nothing is removed from lst until the rebuild below.
        If Not 兑奖 Then
            ' The overall bounds come from the Panel under Panel4 whose Tag matches 星数, and they
            ' are split into lower and upper pairs as in the grids.
            ctlc = 找控件组(True, Panel4, "Panel组")
            tpnl = Nothing

            For myI = 0 To ctlc.Length - 1
                If CType(ctlc(myI).Tag, String) = 星数 & "星" Then
                    tpnl = ctlc(myI)
                    Exit For
                End If
            Next
            ctlc = 找控件组(False, tpnl, "NumericUpDown组")
            lstc.Clear()
            For myI = 0 To ctlc.Length - 1 Step 2
                lstc.Add(ctlc(myI))
            Next
            ctlp = lstc.ToArray
            lstc.Clear()
            For myI = 1 To ctlc.Length - 1 Step 2
                lstc.Add(ctlc(myI))
            Next
            ctlc = lstc.ToArray

            ' A fresh zero array sized to the current list. The later stages read and mark it at
            ' the same indexes.
            arr1 = New Integer(lst.Count - 1) {}
            ' tmp1 is emptied here. It is filled again later with past draws and then with the
            ' survivors.
            tmp1.Clear()
            For myI = 0 To lst.Count - 1
                ' Example: a candidate of type 1 with lstb 4 and bounds 0 to 3 is marked. A
                ' candidate of type -1 is marked for any non-zero lstb.
                min = 返回直选号码类型的编号(lst(myI))
                If min = -1 Then
                    '没有
                    If lstb(myI) <> 0 Then
                        If Not 兑奖 Then
                            arr1(myI) += 1
                        End If
                    End If
                Else
                    '有
                    If lstb(myI) < CType(ctlp(min), NumericUpDown).Value OrElse lstb(myI) > CType(ctlc(min), NumericUpDown).Value Then
                        If Not 兑奖 Then
                            arr1(myI) += 1
                        End If
                    End If
                End If
            Next
        End If
        计次 += 1
        ' Draw list: when enabled, a candidate not found in the list from TextBox29 is excluded.
        ' Repeated entries in the text are dropped by the ContainsKey check.
        If CheckBox149.Checked Then
            ' tmp5 receives the entries that 返回数字数组 parses from TextBox29.
            tmp5 = 返回数字数组(True, TextBox29.Text, "奖号")
            dic.Clear()
            For myI = 0 To tmp5.Length - 1
                If Not dic.ContainsKey(tmp5(myI)) Then
                    dic.Add(tmp5(myI), 0)
                End If
            Next
            ' An empty list applies nothing and logs no row.
            If tmp5.Length > 0 Then
                ' Only candidates not yet marked are tested, in forward index order.
                For myI = 0 To lst.Count - 1
                    ' Candidates already excluded are skipped, so each one is marked at most once.
                    If arr1(myI) > 0 Then
                        Continue For
                    End If
                    '包含奖号就通过
                    If Not dic.ContainsKey(lst(myI)) Then
                        ' Outside 兑奖 mode a candidate that is not in the list is only marked. lst
                        ' is rebuilt from the marks afterwards.
                        If Not 兑奖 Then
                            arr1(myI) += 1
                        Else
                            lstfail.Add("复选失败")
                        End If
                    Else
                        If 兑奖 Then
                            lstfail.Add("强制")
                        End If
                    End If
                Next
                ' Tagged with the index reserved by the 计次 increment above.
                dgv过滤记录.Rows.Add(dgv过滤记录.RowCount + 1, "详情", TextBox29.Text, "强制", "")
                dgv过滤记录.Rows(dgv过滤记录.RowCount - 1).Tag = (计次 - 1)
            End If
        End If
        计次 += 1
        ' Past-draw exclusion. NumericUpDown304 sets how far back from the end of dgv奖号 to reach,
        ' and NumericUpDown303 how many of the latest rows to skip. Example: 100 rows, 304 = 10
        ' and 303 = 2 give rows 90 to 97. With both at zero the step is off.
        If NumericUpDown303.Value <> 0 OrElse NumericUpDown304.Value <> 0 Then
            tmp1.Clear()
            tgrd = dgv奖号
            ' With 星数 4, each draw in cell 1 is cut down by 按位取号1 using ComboBox26 before
            ' comparing. Otherwise the full draw string is compared.
            If 星数 = 4 Then
                ' Example: with 100 rows, NumericUpDown303 at 2 and NumericUpDown304 at 0, the
                ' loop would start at 100 and end at 97. It runs no iteration, and nothing is
                ' logged.
                For i = Math.Max(0, Convert.ToInt32(tgrd.RowCount - NumericUpDown304.Value)) To Math.Min(tgrd.RowCount - 1, Convert.ToInt32(tgrd.RowCount - 1 - NumericUpDown303.Value))
                    s1 = tgrd.Rows(i).Cells(1).Value.ToString
                    s1 = 按位取号1(s1, ComboBox26.Text)
                    tmp1.Add(s1)
                Next
            Else
                For i = Math.Max(0, Convert.ToInt32(tgrd.RowCount - NumericUpDown304.Value)) To Math.Min(tgrd.RowCount - 1, Convert.ToInt32(tgrd.RowCount - 1 - NumericUpDown303.Value))
                    s1 = tgrd.Rows(i).Cells(1).Value.ToString
                    tmp1.Add(s1)
                Next
            End If
            tmp5 = tmp1.ToArray
            tgrd = Nothing
            ' An empty window marks nothing and logs no row.
            If tmp5.Length > 0 Then
                dic.Clear()
                For myI = 0 To tmp5.Length - 1
                    If Not dic.ContainsKey(tmp5(myI)) Then
                        dic.Add(tmp5(myI), 0)
                    End If
                Next
                ' This loop runs backwards, but it only marks arr1, so the direction does not
                ' change the result.
                For myI = lst.Count - 1 To 0 Step -1
                    If arr1(myI) > 0 Then
                        Continue For
                    End If
                    ' A candidate equal to one of those draws is excluded.
                    If dic.ContainsKey(lst(myI)) Then
                        If Not 兑奖 Then
                            arr1(myI) += 1
                        Else
                            lstfail.Add("复选失败")
                        End If
                    Else
                        If 兑奖 Then
                            lstfail.Add("强制")
                        End If
                    End If
                Next
                ' The content column lists every collected draw joined with commas, repeats
                ' included.
                dgv过滤记录.Rows.Add(dgv过滤记录.RowCount + 1, "排除上期", Join(tmp5, ","), "强制", "")
                dgv过滤记录.Rows(dgv过滤记录.RowCount - 1).Tag = (计次 - 1)
            End If
        End If

        ' chkb(bindex) adds back every number from 直选全集 whose 返回最大同号数 equals bindex + 2:
        ' CheckBox11 gives 2, CheckBox12 3, CheckBox13 4 and CheckBox66 5. With 星数 4 the fourth
        ' box is left out.
        If 星数 = 4 Then
            chkb = New CheckBox() {CheckBox11, CheckBox12, CheckBox13}
        Else
            chkb = New CheckBox() {CheckBox11, CheckBox12, CheckBox13, CheckBox66}
        End If

        ' dic tracks the survivors so the add-back below skips numbers already kept. A repeated
        ' candidate in lst would make Add throw.
        tmp1.Clear()
        dic.Clear()
        ' Only unmarked candidates survive, and they keep their current order.
        For myI = 0 To lst.Count - 1
            If arr1(myI) = 0 Then
                tmp1.Add(lst(myI))
                dic.Add(lst(myI), 0)
            End If
        Next
        ' The earlier RemoveAt calls changed the caller's list object. From here on lst is a new
        ' list, so the rebuild and the add-backs are not seen through the caller's reference.
        lst = New List(Of String)(tmp1)
        ' tt0 now counts the numbers added back.
        tt0 = 0
        For bindex = 0 To chkb.Length - 1
            ' An unchecked box adds nothing and logs no row.
            If Not chkb(bindex).Checked Then
                Continue For
            End If
            ' 直选全集 is walked in full for every checked box.
            For myI = 0 To 直选全集.Count - 1
                t4 = (直选全集(myI))
                If 返回最大同号数(t4) <> bindex + 2 Then
                    Continue For
                End If
                ' dic is not extended with added numbers. A given entry is matched by at most one
                ' box, because each box selects a different 返回最大同号数.
                If Not dic.ContainsKey(t4) Then
                    lst.Add(t4)
                    tt0 += 1
                End If
            Next
            ' Each checked box logs a row even when it added nothing.
            dgv过滤记录.Rows.Add(dgv过滤记录.RowCount + 1, chkb(bindex).Text, chkb(bindex).Text, "强制", "")
        Next
        ' Added numbers are appended at the end, so the list is sorted only when something was
        ' added.
        If tt0 > 0 Then
            ' Sort uses the default string comparison on the whole list, so the survivors are
            ' reordered together with the added numbers.
            lst.Sort()
        End If

        ' Rows of dgv过滤记录 are coloured by lstfail position, so the entries must line up one-to-one
        ' with record rows. With a single candidate in lst, each rule row adds exactly one entry.
        If 兑奖 Then
            ' tt0 now counts the failure entries in lstfail.
            tt0 = 0
            For myI = 0 To lstfail.Count - 1
                ' Row myI of dgv过滤记录 takes the colour of lstfail entry myI: empty for a pass and
                ' red for a failure.
                If lstfail(myI) = "强制" Then
                    ' t9 counts consecutive failures and resets on a pass, and maxErr keeps the
                    ' longest run. Example: fail, fail, pass, fail gives tt0 3 and maxErr 2.
                    t9 = 0
                    dgv过滤记录.Rows(myI).DefaultCellStyle.BackColor = Color.Empty
                Else
                    dgv过滤记录.Rows(myI).DefaultCellStyle.BackColor = Color.Red
                    t9 += 1
                    If maxErr < t9 Then
                        maxErr = t9
                    End If
                    tt0 += 1
                End If
            Next
            ' Split with no arguments breaks on whitespace. A repeated token is added only once.
            tmp5 = TextBox50.Text.Split
            dic.Clear()
            For myI = 0 To tmp5.Length - 1
                If Not dic.ContainsKey(tmp5(myI)) Then
                    dic.Add(tmp5(myI), 0)
                End If
            Next
            ' The whole of lst, joined without separators, is looked up among those tokens. The
            ' two messages differ only in the suffix string.
            If dic.ContainsKey(Join(lst.ToArray, "")) Then
                ' The pass count is the lstfail length minus the failures. Example: 10 entries
                ' with 3 failures show 满足:7,失败:3.
                Label546.Text = "满足:" & (lstfail.Count - tt0) & ",失败:" & tt0 & ",连错:" & maxErr & StringResources.StringTable.GetString(64688)
            Else
                Label546.Text = "满足:" & (lstfail.Count - tt0) & ",失败:" & tt0 & ",连错:" & maxErr & StringResources.StringTable.GetString(64698)
            End If
        Else
            过滤结果处理(lst)
        End If
    End Sub
End Class
