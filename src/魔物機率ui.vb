''' <summary>
''' Estimates, for one reward item, the chance of getting at least one and the expected number
''' obtained, from chances and counts typed into a form. Each TextChanged or SelectedIndexChanged
''' handler parses its control into a class field, dividing percentage boxes by 100 and resetting
''' rejected input, so 計算鈕_Click reads only fields and works from the last accepted values. The
''' click folds every source into two running values: the chance that all sources miss, multiplied
''' factor by factor as if the sources were independent, and a summed expectation. It then writes
''' both as text and picks a rating message from the expectation.
''' </summary>
Public Class 魔物機率ui

    ''' <summary>
    ''' Number of reward slots the main-target loop can reach: 10 normally, 8 while 小目標yn is
    ''' checked. With the first three slots counted up front in 計算鈕_Click, the loop then covers
    ''' slots 4 to 10 or 4 to 8.
    ''' </summary>
    Dim 主目標最大格數 As Integer = 10
    Dim 主目標取得機率 As Single = 0
    Dim 主目標取得數量 As Integer = 1
    Dim 小目標有無 As Boolean = False
    Dim 小目標A機率 As Single = 0
    Dim 小目標B機率 As Single = 0
    Dim 小目標A數量 As Single = 1
    Dim 小目標B數量 As Single = 1
    Dim 狩獵機率 As Single = 0
    Dim 狩獵數量 As Integer = 1
    Dim 狩獵次數 As Integer = 3
    Dim 部位破壞機率1 As Single = 0
    Dim 部位破壞數量1 As Integer = 1
    Dim 部位破壞機率2 As Single = 0
    Dim 部位破壞數量2 As Integer = 1
    Dim 部位破壞機率3 As Single = 0
    Dim 部位破壞數量3 As Integer = 1
    Dim 部位破壞機率4 As Single = 0
    Dim 部位破壞數量4 As Integer = 1
    Dim 額外機率 As Single = 0
    Dim 額外次數 As Integer = 1
    Dim 掉落物機率 As Single = 0
    ''' <summary>
    ''' Chance of reaching each further slot. The default equals what 運氣 index 2 sets on load, so
    ''' results match the combo box before it is touched.
    ''' </summary>
    Dim 增加格數機率 As Single = 0.6875
    ''' <summary>
    ''' Mirrors 報酬術.SelectedIndex and picks the Select Case branch in 計算鈕_Click; 1 is also the index
    ''' that Load selects.
    ''' </summary>
    Dim 報酬術狀態 As Integer = 1

    '顯示有小目標所需之方框、文字
    Private Sub 小目標yn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 小目標yn.CheckedChanged
        ' Shows or hides the ten sub-target controls together and also changes 主目標最大格數, which
        ' shortens the main-target loop in cases 1 and 2 of 計算鈕_Click but not case 0.
        If 小目標yn.Checked Then
            Me.subaUI.Visible = True
            Me.suba趴.Visible = True
            Me.suba量.Visible = True
            Me.suba數量.Visible = True
            Me.suba機率.Visible = True

            Me.subbUI.Visible = True
            Me.subb趴.Visible = True
            Me.subb量.Visible = True
            Me.subb數量.Visible = True
            Me.subb機率.Visible = True
            主目標最大格數 = 8
            小目標有無 = True
        Else
            Me.subaUI.Visible = False
            Me.suba趴.Visible = False
            Me.suba量.Visible = False
            Me.suba數量.Visible = False
            Me.suba機率.Visible = False

            Me.subbUI.Visible = False
            Me.subb趴.Visible = False
            Me.subb量.Visible = False
            Me.subb數量.Visible = False
            Me.subb機率.Visible = False
            主目標最大格數 = 10
            小目標有無 = False
        End If
    End Sub

    '報酬術
    Private Sub 報酬術_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 報酬術.SelectedIndexChanged
        報酬術狀態 = 報酬術.SelectedIndex
    End Sub

    '主目標機率
    Private Sub 主目標機率_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 主目標機率.TextChanged
        ' The division converts the text, so "50" becomes 0.5. Rejected text shows a message and
        ' blanks the box; the blank raises this handler again, where the empty string skips the
        ' message and keeps the chance at 0.
        If IsNumeric(主目標機率.Text) Then
            主目標取得機率 = 主目標機率.Text / 100
        Else
            If 主目標機率.Text <> "" Then
                MsgBox("請輸入數字")
            End If
            主目標機率.Text = ""
            主目標取得機率 = 0
        End If
    End Sub

    '主目標數量
    Private Sub 主目標數量_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 主目標數量.TextChanged
        ' Rejected text is replaced by 1, which raises this handler again and stores 1 through the
        ' numeric branch, so an emptied count box also returns to 1.
        If IsNumeric(主目標數量.Text) Then
            主目標取得數量 = 主目標數量.Text
        Else
            If 主目標數量.Text <> "" Then
                MsgBox("請輸入數字")
            End If
            主目標數量.Text = 1
        End If
    End Sub

    '討伐or捕獲
    Private Sub 討伐_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 討伐.CheckedChanged
        ' Setting 剝取次數.Text raises 剝取次數_TextChanged after Checked has already changed, so the 3
        ' lands in 狩獵次數 in 討伐 mode and the 1 lands in 狩獵數量 otherwise. The field assigned directly
        ' here is the one the box stops driving.
        If 討伐.Checked Then
            魔物了結ui.Text = "魔物剝取機率"
            魔物數量ui.Text = "魔物剝取次數"
            剝取次數.Text = 3
            狩獵數量 = 1
        Else
            魔物了結ui.Text = "魔物捕獲機率"
            魔物數量ui.Text = "魔物捕獲數量"
            剝取次數.Text = 1
            狩獵次數 = 3
        End If
    End Sub

    '小目標Ａ機率
    Private Sub suba機率_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles suba機率.TextChanged
        If IsNumeric(suba機率.Text) Then
            小目標A機率 = suba機率.Text / 100
        Else
            If suba機率.Text <> "" Then
                MsgBox("請輸入數字")
            End If
            suba機率.Text = ""
            小目標A機率 = 0
        End If
    End Sub

    '剝取機率
    Private Sub 剝取機率_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 剝取機率.TextChanged
        If IsNumeric(剝取機率.Text) Then
            狩獵機率 = 剝取機率.Text / 100
        Else
            If 剝取機率.Text <> "" Then
                MsgBox("請輸入數字")
            End If
            剝取機率.Text = ""
            狩獵機率 = 0
        End If
    End Sub

    '剝取次數
    Private Sub 剝取次數_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 剝取次數.TextChanged
        ' One box feeds two fields: in 討伐 mode it is the number of tries 狩獵次數, otherwise the
        ' quantity 狩獵數量. A rejected entry returns to that mode's default, which re-enters this
        ' handler through the numeric branch.
        If IsNumeric(剝取次數.Text) Then
            If 討伐.Checked Then
                狩獵次數 = 剝取次數.Text
            Else
                狩獵數量 = 剝取次數.Text
            End If
        Else
            If 剝取次數.Text <> "" Then
                MsgBox("請輸入數字")
            End If
            If 討伐.Checked Then
                剝取次數.Text = 3
            Else
                剝取次數.Text = 1
            End If

        End If
    End Sub

    '部位破壞機率1
    Private Sub 破壞機率1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 破壞機率1.TextChanged
        If IsNumeric(破壞機率1.Text) Then
            部位破壞機率1 = 破壞機率1.Text / 100
        Else
            If 破壞機率1.Text <> "" Then
                MsgBox("請輸入數字")
            End If
            破壞機率1.Text = ""
            部位破壞機率1 = 0
        End If
    End Sub

    '部位破壞數量1
    Private Sub 破壞數量1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 破壞數量1.TextChanged
        If IsNumeric(破壞數量1.Text) Then
            部位破壞數量1 = 破壞數量1.Text
        Else
            If 破壞數量1.Text <> "" Then
                MsgBox("請輸入數字")
            End If
            破壞數量1.Text = 1
        End If
    End Sub

    '運氣
    Private Sub 運氣_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 運氣.SelectedIndexChanged
        ' Higher indexes give a lower chance of reaching later slots; an index outside 0 to 4
        ' leaves the previous value.
        Select Case 運氣.SelectedIndex
            Case 0
                增加格數機率 = 0.90625
            Case 1
                增加格數機率 = 0.8125
            Case 2
                增加格數機率 = 0.6875
            Case 3
                增加格數機率 = 0.5
            Case 4
                增加格數機率 = 0.25
        End Select
    End Sub

    '小目標Ａ數量
    Private Sub suba數量_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles suba數量.TextChanged
        ' The field is Single, so a fractional count such as 1.5 is kept as typed.
        If IsNumeric(suba數量.Text) Then
            小目標A數量 = suba數量.Text
        Else
            If suba數量.Text <> "" Then
                MsgBox("請輸入數字")
            End If
            suba數量.Text = 1
        End If
    End Sub

    '小目標Ｂ機率
    Private Sub subb機率_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subb機率.TextChanged
        If IsNumeric(subb機率.Text) Then
            小目標B機率 = subb機率.Text / 100
        Else
            If subb機率.Text <> "" Then
                MsgBox("請輸入數字")
            End If
            subb機率.Text = ""
            小目標B機率 = 0
        End If
    End Sub

    '小目標Ｂ數量
    Private Sub subb數量_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subb數量.TextChanged
        If IsNumeric(subb數量.Text) Then
            小目標B數量 = subb數量.Text
        Else
            If subb數量.Text <> "" Then
                MsgBox("請輸入數字")
            End If
            subb數量.Text = 1
        End If
    End Sub

    '開始計算
    Private Sub 計算鈕_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 計算鈕.Click
        Dim loopTime As Integer
        Dim R, Q As Single

        '基礎參數
        Dim 連續不中 As Single = 1
        ' 目標失敗機率 and 一次期望值 start as main-target values for the loops below; every later source
        ' overwrites them as scratch, so after the Select Case they no longer hold main-target
        ' values. If 主目標取得機率 is 0 the whole main block is skipped, leaving 連續不中 at 1 and 目標期望值 at
        ' 0.
        Dim 承接機率 As Single = 增加格數機率
        Dim 目標失敗機率 As Single = 1 - 主目標取得機率
        Dim 一次期望值 As Single = 主目標取得機率 * 主目標取得數量
        Dim 目標期望值 As Single = 0

        '主目標機率計算
        If 主目標取得機率 > 0 Then '機率大於0才進來計算
            連續不中 = (目標失敗機率) ^ 3 '先預帶3次空格機率，已達7格。
            目標期望值 = 一次期望值 * 3 '先預帶3次空格期望值，已達7格

            '報酬術發動狀態
            Select Case 報酬術狀態
                Case 0 '發動報酬術，20格都可以有額外機會，考慮運氣裝的話，11格出現的機率不到0.1%，就包含到計算。
                    For loopTime = 1 To 21
                        ' Slot 3+loopTime is reached with chance 承接機率^loopTime, so its miss factor
                        ' is 1 minus reach times p. Example: 承接機率 0.6875 and p 0.5 give R =
                        ' 0.65625 for loopTime 1 and Q = 0.34375 times the count.
                        R = ((承接機率 ^ loopTime) * (目標失敗機率)) + (1 - (承接機率 ^ loopTime))
                        連續不中 = 連續不中 * R
                        Q = (承接機率 ^ loopTime) * (主目標取得數量 * 主目標取得機率)
                        目標期望值 = 目標期望值 + Q
                    Next

                Case 1 '報酬術未發動，只到9格，再多就沒有機會再跳格。
                    ' The bound follows 主目標最大格數: 10 gives loopTime 1 to 7, while 8 gives 1 to 5.
                    For loopTime = 1 To 主目標最大格數 - 3
                        R = ((承接機率 ^ loopTime) * (目標失敗機率)) + (1 - (承接機率 ^ loopTime))
                        連續不中 = 連續不中 * R '將本次的連續失敗機率與前面相乘。
                        Q = (承接機率 ^ loopTime) * (主目標取得數量 * 主目標取得機率)
                        目標期望值 = 目標期望值 + Q
                    Next

                Case 2 '機率計算，額外計算不發動報酬術時超高格數的機率。
                    For loopTime = 1 To 主目標最大格數 - 3 '機率計算部分，結果跟不發動報酬術一樣。
                        R = ((承接機率 ^ loopTime) * (目標失敗機率)) + (1 - (承接機率 ^ loopTime))
                        連續不中 = 連續不中 * R
                        Q = (承接機率 ^ loopTime) * (主目標取得數量 * 主目標取得機率)
                        目標期望值 = 目標期望值 + Q
                    Next
                    ' Continues from the first slot past the ordinary bound up to loopTime 21,
                    ' with each reach chance scaled by 0.125. With 10 slots this covers loopTime 8
                    ' to 21, and with sub targets 6 to 21.
                    For loopTime = 主目標最大格數 - 2 To 21 '機率計算部分，額外計算用效果拔群拿到的跳格機會
                        R = ((承接機率 ^ loopTime) * 0.125 * (目標失敗機率)) + (1 - (承接機率 ^ loopTime) * 0.125)
                        連續不中 = 連續不中 * R
                        Q = (承接機率 ^ loopTime) * (主目標取得數量 * 主目標取得機率) * 0.125
                        目標期望值 = 目標期望值 + Q
                    Next
            End Select
        End If

        '部分額外參數
        If 部位破壞機率1 > 0 Then '先處理部位破壞機率，因為與大目標數量無關，所以跟報酬術無關。
            連續不中 = 連續不中 * (1 - 部位破壞機率1)
            目標期望值 = 目標期望值 + (部位破壞機率1 * 部位破壞數量1)
        End If
        ' Each break part is one roll with no dependence on 報酬術. Example: parts at 20% and 50%
        ' multiply the miss chance by 0.8 and 0.5, giving 0.4, and add 0.2 and 0.5 times their
        ' counts.
        If 部位破壞機率2 > 0 Then
            連續不中 = 連續不中 * (1 - 部位破壞機率2)
            目標期望值 = 目標期望值 + (部位破壞機率2 * 部位破壞數量2)
        End If
        If 部位破壞機率3 > 0 Then
            連續不中 = 連續不中 * (1 - 部位破壞機率3)
            目標期望值 = 目標期望值 + (部位破壞機率3 * 部位破壞數量3)
        End If
        If 部位破壞機率4 > 0 Then
            連續不中 = 連續不中 * (1 - 部位破壞機率4)
            目標期望值 = 目標期望值 + (部位破壞機率4 * 部位破壞數量4)
        End If
        ' This uses a fixed four-slot pattern for the sub target: two sure slots, then slots
        ' reached with 承接機率 and 承接機率^2. It ignores 報酬術. Example: 承接機率 0.6875 at 50% gives a miss
        ' of about 0.125 and an expectation of about 1.58.
        ' Both sub targets count only while 小目標yn is checked, so hidden values are left out.
        If 小目標有無 And 小目標A機率 > 0 Then '小目標A取得，在原本10格最大值上減少一格。目標A有所增減的話，通常也會跟著一起消失，所以設定為獨立增減。
            目標失敗機率 = (1 - 小目標A機率)
            一次期望值 = 小目標A機率 * 小目標A數量
            連續不中 = 連續不中 * 目標失敗機率 * 目標失敗機率 * ((承接機率 * 目標失敗機率) + (1 - 承接機率)) * ((承接機率 ^ 2 * 目標失敗機率) + (1 - (承接機率 ^ 2)))
            目標期望值 = 目標期望值 + 一次期望值 + 一次期望值 + 一次期望值 * 承接機率 + 一次期望值 * (承接機率 ^ 2)
        End If
        ' Same four-slot formula as target A, using target B's own fields.
        If 小目標有無 And 小目標B機率 > 0 Then '小目標B取得，在原本10格最大值上減少一格。目標A有所增減的話，通常也會跟著一起消失，所以設定為獨立增減。
            目標失敗機率 = (1 - 小目標B機率)
            一次期望值 = 小目標B機率 * 小目標B數量
            連續不中 = 連續不中 * 目標失敗機率 * 目標失敗機率 * ((承接機率 * 目標失敗機率) + (1 - 承接機率)) * ((承接機率 ^ 2 * 目標失敗機率) + (1 - (承接機率 ^ 2)))
            目標期望值 = 目標期望值 + 一次期望值 + 一次期望值 + 一次期望值 * 承接機率 + 一次期望值 * (承接機率 ^ 2)
        End If
        ' Each of 狩獵次數 tries is an independent roll. Example: 10% over 3 tries leaves a miss
        ' chance of 0.729 and adds 0.3 times 狩獵數量.
        If 狩獵機率 > 0 Then '狩獵成功，依設定次數攻擊已取得目標級果實機率，如果已有成功就讓目標數量增加。目標率與數量會獨立操作。
            目標失敗機率 = (1 - 狩獵機率)
            一次期望值 = 狩獵機率 * 狩獵數量
            連續不中 = 連續不中 * (目標失敗機率 ^ 狩獵次數)
            目標期望值 = 目標期望值 + 一次期望值 * 狩獵次數
        End If
        ' Works like the hunt block, but each success counts as one item because no quantity field
        ' exists for it.
        If 額外機率 > 0 Then '額外由剝取得到素材的可能性，公布出來怕會釣出SB。
            目標失敗機率 = (1 - 額外機率)
            一次期望值 = 額外機率
            連續不中 = 連續不中 * (目標失敗機率 ^ 額外次數)
            目標期望值 = 目標期望值 + 一次期望值 * 額外次數
        End If
        ' A single roll with one item per success, so no count multiplies it.
        If 掉落物機率 > 0 Then '掉落物取得。因為掉落物不需要打擊，理論上不可能是0次。
            目標失敗機率 = (1 - 掉落物機率)
            一次期望值 = 掉落物機率
            連續不中 = 連續不中 * 目標失敗機率
            目標期望值 = 目標期望值 + 一次期望值
        End If

        '結算
        If 連續不中 <> 1 Then '必須要有取得目標物條件才運作
            總機率.Text = Str(Format((1 - 連續不中) * 100, ".####")) + "%" '製作讀取機率的文本
        Else
            總機率.Text = "0%" '製作讀取機率的文本
        End If

        ' The expectation keeps at most two decimals, so 1.5 shows as "1.5個". As with the
        ' percentage above, the zero case is written as a fixed string.
        If 目標期望值 <> 0 Then '必須要有取得目標物條件才運作
            總期望值.Text = Format(目標期望值, "0.##") + "個" '製作讀取機率的文本
        Else
            總期望值.Text = "0個" '製作讀取機率的文本
        End If

        '總評
        If 目標期望值 = 0 Then
            評價.Text = "你根本沒輸入數字吧，別鬧了。"
        ElseIf 目標期望值 > 0 And 目標期望值 <= 0.1 Then
            評價.Text = "最好去燒香拜佛，祈禱孫子會燒給你。"
        ElseIf 目標期望值 > 0.1 And 目標期望值 <= 0.2 Then
            評價.Text = "這東西真的存在嗎？"
        ElseIf 目標期望值 > 0.2 And 目標期望值 <= 0.3 Then
            評價.Text = "好不容易挖到卻被霞龍偷走了！"
        ElseIf 目標期望值 > 0.3 And 目標期望值 <= 0.5 Then
            評價.Text = "有時候真想砸了讀心晶片。"
        ElseIf 目標期望值 > 0.5 And 目標期望值 <= 0.8 Then
            評價.Text = "缺錢時應急用素材。"
        ElseIf 目標期望值 > 0.8 And 目標期望值 <= 1.2 Then
            評價.Text = "毫無反應，就是個素材。"
        ElseIf 目標期望值 > 1.2 And 目標期望值 <= 1.5 Then
            評價.Text = "讀心晶片發動的臨界點。"
        ElseIf 目標期望值 > 1.5 And 目標期望值 <= 1.7 Then
            評價.Text = "想不起來上次缺是什麼時候了。"
        ElseIf 目標期望值 > 1.7 And 目標期望值 <= 1.8 Then
            評價.Text = "一不小心就堆到兩格。"
        ElseIf 目標期望值 > 1.8 And 目標期望值 <= 1.9 Then
            評價.Text = "開始懷疑素材會自我增殖。"
        ElseIf 目標期望值 > 1.9 Then
            評價.Text = "你確定你玩的是魔物獵人嗎？"
        End If

        ' These checks run after the band chain and overwrite its text. The first needs 狩獵次數 set
        ' to 9, which only happens through 剝取次數 in 討伐 mode. The second fires whenever all four
        ' break chances are non-zero. A negative expectation matches no band, so without these
        ' overrides the earlier text stays.
        If 狩獵機率 <= 0.04 And 狩獵次數 = 9 And 部位破壞機率1 + 部位破壞機率2 + 部位破壞機率3 + 部位破壞機率4 < 1 Then
            評價.Text = "其實你要的是老山龍的紅玉對吧（ ´,_ゝ`) "
        ElseIf 部位破壞機率1 <> 0 And 部位破壞機率2 <> 0 And 部位破壞機率3 <> 0 And 部位破壞機率4 <> 0 Then
            評價.Text = "其實你要的是部位破壞保證書對吧（ ´,_ゝ`) "
        End If
        評價.Visible = True

    End Sub

    ''' <summary>
    ''' Setting the indexes raises 運氣_SelectedIndexChanged and 報酬術_SelectedIndexChanged, which fill
    ''' 增加格數機率 and 報酬術狀態 before any calculation.
    ''' </summary>
    Private Sub 魔物機率ui_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        運氣.SelectedIndex = 2
        報酬術.SelectedIndex = 1
    End Sub

    '部位破壞機率2
    Private Sub 破壞機率2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 破壞機率2.TextChanged
        ' Parts 2 to 4 repeat the part 1 handlers; their values only feed the break factors in
        ' 計算鈕_Click.
        If IsNumeric(破壞機率2.Text) Then
            部位破壞機率2 = 破壞機率2.Text / 100
        Else
            If 破壞機率2.Text <> "" Then
                MsgBox("請輸入數字")
            End If
            破壞機率2.Text = ""
            部位破壞機率2 = 0
        End If
    End Sub

    '部位破壞數量2
    Private Sub 破壞數量2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 破壞數量2.TextChanged
        If IsNumeric(破壞數量2.Text) Then
            部位破壞數量2 = 破壞數量2.Text
        Else
            If 破壞數量2.Text <> "" Then
                MsgBox("請輸入數字")
            End If
            破壞數量2.Text = 1
        End If
    End Sub

    '部位破壞機率3
    Private Sub 破壞機率3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 破壞機率3.TextChanged
        If IsNumeric(破壞機率3.Text) Then
            部位破壞機率3 = 破壞機率3.Text / 100
        Else
            If 破壞機率3.Text <> "" Then
                MsgBox("請輸入數字")
            End If
            破壞機率3.Text = ""
            部位破壞機率3 = 0
        End If
    End Sub

    '部位破壞數量3
    Private Sub 破壞數量3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 破壞數量3.TextChanged
        If IsNumeric(破壞數量3.Text) Then
            部位破壞數量3 = 破壞數量3.Text
        Else
            If 破壞數量3.Text <> "" Then
                MsgBox("請輸入數字")
            End If
            破壞數量3.Text = 1
        End If
    End Sub

    '部位破壞機率4
    Private Sub 破壞機率4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 破壞機率4.TextChanged
        If IsNumeric(破壞機率4.Text) Then
            部位破壞機率4 = 破壞機率4.Text / 100
        Else
            If 破壞機率4.Text <> "" Then
                MsgBox("請輸入數字")
            End If
            破壞機率4.Text = ""
            部位破壞機率4 = 0
        End If
    End Sub

    '部位破壞數量4
    Private Sub 破壞數量4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 破壞數量4.TextChanged
        If IsNumeric(破壞數量4.Text) Then
            部位破壞數量4 = 破壞數量4.Text
        Else
            If 破壞數量4.Text <> "" Then
                MsgBox("請輸入數字")
            End If
            破壞數量4.Text = 1
        End If
    End Sub

    '額外剝取機率
    Private Sub 斷尾機率_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 斷尾機率.TextChanged
        ' The 斷尾 boxes feed 額外機率 and 額外次數, used as the chance and the number of tries in the
        ' extra-source block.
        If IsNumeric(斷尾機率.Text) Then
            額外機率 = 斷尾機率.Text / 100
        Else
            If 斷尾機率.Text <> "" Then
                MsgBox("請輸入數字")
            End If
            斷尾機率.Text = ""
            額外機率 = 0
        End If
    End Sub

    '額外剝取次數
    Private Sub 斷尾次數_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 斷尾次數.TextChanged
        ' 額外次數 serves as both the exponent of the miss chance and the multiplier of the
        ' expectation, so 0 tries removes the source's effect even when a chance is set.
        If IsNumeric(斷尾次數.Text) Then
            額外次數 = 斷尾次數.Text
        Else
            If 斷尾次數.Text <> "" Then
                MsgBox("請輸入數字")
            End If
            斷尾次數.Text = 1
        End If
    End Sub

    '掉落物機率
    Private Sub 落物機率_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 落物機率.TextChanged
        ' The drop source has only a chance box, so every success counts as exactly one item.
        If IsNumeric(落物機率.Text) Then
            掉落物機率 = 落物機率.Text / 100
        Else
            If 落物機率.Text <> "" Then
                MsgBox("請輸入數字")
            End If
            落物機率.Text = ""
            掉落物機率 = 0
        End If
    End Sub
End Class
