''' <summary>
''' xUnit tests that drive a 魔物機率ui window the way a user would: controls are found by name, filled
''' in, and then the 計算鈕 button is clicked. The results are read back from the 總機率 and 總期望值 text and
''' compared as exact strings. xUnit builds a new instance of this class for each test, so each test
''' gets its own window, shown by the constructor and closed by Dispose. The helpers build on each
''' other: 評價 runs 計算 first, and 輸入並按確定 wraps 輸入 to dismiss the pop-up forms that bad input raises.
''' </summary>
Public Class 魔物機率uiTests
    Implements IDisposable

    Private ReadOnly 視窗 As New 魔物機率ui()

    ''' <summary>
    ''' Showing the window matters because WinForms reports Visible as False for a child of a hidden
    ''' form, and PerformClick does nothing when the button cannot be selected.
    ''' </summary>
    Public Sub New()
        視窗.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        視窗.Close()
    End Sub

    Private Function 控制項(ByVal 名稱 As String) As Control
        ' Only the window's direct children are searched by Name, and an unknown name gives
        ' Nothing, so the caller's member access throws.
        Return 視窗.Controls(名稱)
    End Function

    Private Sub 輸入(ByVal 名稱 As String, ByVal 文字 As String)
        控制項(名稱).Text = 文字
    End Sub

    Private Sub 選(ByVal 名稱 As String, ByVal 項目 As String)
        ' The cast throws if the named control is not a ComboBox.
        CType(控制項(名稱), ComboBox).SelectedItem = 項目
    End Sub

    Private Sub 勾(ByVal 名稱 As String, ByVal 勾選 As Boolean)
        CType(控制項(名稱), CheckBox).Checked = 勾選
    End Sub

    '按下計算，傳回機率與期望值
    Private Function 計算() As String()
        ' PerformClick runs the form's click handler synchronously, so the result texts are
        ' already updated when they are read.
        CType(控制項("計算鈕"), Button).PerformClick()
        Return {控制項("總機率").Text, 控制項("總期望值").Text}
    End Function

    Private Function 評價() As String
        計算()
        ' The 評價 text is only refreshed by a calculation, so 計算 must run before it is read.
        Return 控制項("評價").Text
    End Function

    '輸入文字，並像使用者按確定一樣關閉跳出的訊息框，傳回關閉的訊息框數
    Private Function 輸入並按確定(ByVal 名稱 As String, ByVal 文字 As String) As Integer
        Dim 訊息框 As New List(Of Form)
        ' A WinForms Timer ticks on the UI thread, so it keeps firing while a modal form opened by
        ' the text change pumps messages. Each tick closes that form, which lets 輸入 return.
        Using 計時器 As New Timer With {.Interval = 50}
            AddHandler 計時器.Tick,
                Sub()
                    ' The list is a snapshot because Close changes Application.OpenForms during
                    ' the loop. 訊息框 keeps a form from being counted twice.
                    For Each 表單 As Form In Application.OpenForms.Cast(Of Form).ToList()
                        If 表單 IsNot 視窗 AndAlso Not 訊息框.Contains(表單) Then
                            訊息框.Add(表單)
                            表單.Close()
                        End If
                    Next
                End Sub
            計時器.Start()
            輸入(名稱, 文字)
        End Using
        ' 0 means the input raised no pop-up.
        Return 訊息框.Count
    End Function

    <Fact>
    Public Sub 啟動後未輸入就計算()
        Assert.Equal("無技能", 控制項("運氣").Text)
        Assert.Equal("不發動", 控制項("報酬術").Text)
        Assert.Equal("3", 控制項("剝取次數").Text)
        ' Empty input gives "0%" with no leading space, while computed results start with a space.
        Assert.Equal({"0%", "0個"}, 計算())
        Assert.Equal("你根本沒輸入數字吧，別鬧了。", 控制項("評價").Text)
        Assert.True(控制項("評價").Visible)
    End Sub

    <Fact>
    Public Sub 主要目標隨報酬術與數量()
        輸入("主目標機率", "10")
        Assert.Equal({" 40.8289%", "0.5個"}, 計算())
        選("報酬術", "發動")
        Assert.Equal({" 41.7629%", "0.52個"}, 計算())
        選("報酬術", "機率計算")
        Assert.Equal({" 40.9463%", "0.51個"}, 計算())
        輸入("主目標數量", "2")
        ' The quantity scales only the expectation, from 0.51 to 1.01, and leaves the probability
        ' unchanged.
        Assert.Equal({" 40.9463%", "1.01個"}, 計算())
    End Sub

    <Fact>
    Public Sub 運氣改變跳格機率()
        輸入("主目標機率", "10")
        選("運氣", "非常好運")
        Assert.Equal({" 55.7596%", "0.78個"}, 計算())
        選("運氣", "災難")
        Assert.Equal({" 29.5137%", "0.33個"}, 計算())
    End Sub

    <Fact>
    Public Sub 小目標佔用主要目標格數()
        Dim 小目標方框 = {"subaUI", "suba趴", "suba量", "suba數量", "suba機率", "subbUI", "subb趴", "subb量", "subb數量", "subb機率"}
        輸入("主目標機率", "10")
        勾("小目標yn", True)
        Assert.All(小目標方框, Sub(名稱) Assert.True(控制項(名稱).Visible))
        Assert.Equal({" 39.7601%", "0.49個"}, 計算())
        輸入("suba機率", "50")
        Assert.Equal({" 92.4526%", "2.07個"}, 計算())
        '機率計算的額外跳格從縮減後的第 7 格接續
        選("報酬術", "機率計算")
        Assert.Equal({" 92.4843%", "2.07個"}, 計算())
        勾("小目標yn", False)
        Assert.All(小目標方框, Sub(名稱) Assert.False(控制項(名稱).Visible))
        '隱藏的小目標機率不再計入
        Assert.Equal({" 40.9463%", "0.51個"}, 計算())
    End Sub

    <Fact>
    Public Sub 討伐剝取與捕獲()
        輸入("剝取機率", "10")
        ' With 10% over 3 carves, 1 − 0.9³ = 0.271 gives 27.1%, and 3 × 0.1 gives 0.3.
        Assert.Equal({" 27.1%", "0.3個"}, 計算())
        輸入("剝取次數", "4")
        Assert.Equal({" 34.39%", "0.4個"}, 計算())
        CType(控制項("捕獲"), RadioButton).Checked = True
        Assert.Equal("魔物捕獲機率", 控制項("魔物了結ui").Text)
        Assert.Equal("魔物捕獲數量", 控制項("魔物數量ui").Text)
        Assert.Equal("1", 控制項("剝取次數").Text)
        ' In capture mode the count resets to 1, yet the results stay at 27.1% and 0.3. Setting it
        ' to 2 then doubles only the expectation.
        Assert.Equal({" 27.1%", "0.3個"}, 計算())
        輸入("剝取次數", "2")
        Assert.Equal({" 27.1%", "0.6個"}, 計算())
        CType(控制項("討伐"), RadioButton).Checked = True
        Assert.Equal("魔物剝取機率", 控制項("魔物了結ui").Text)
        Assert.Equal({" 27.1%", "0.3個"}, 計算())
    End Sub

    <Fact>
    Public Sub 部位破壞額外剝取與掉落物()
        輸入("破壞機率3", "50")
        Assert.Equal({" 50%", "0.5個"}, 計算())
        輸入("破壞數量3", "2")
        ' 破壞數量 multiplies the expectation but not the probability.
        Assert.Equal({" 50%", "1個"}, 計算())
        輸入("破壞機率3", "")
        輸入("落物機率", "20")
        Assert.Equal({" 20%", "0.2個"}, 計算())
        輸入("落物機率", "")
        輸入("斷尾機率", "10")
        輸入("斷尾次數", "2")
        ' With 10% tried twice, 1 − 0.9² = 19%.
        Assert.Equal({" 19%", "0.2個"}, 計算())
    End Sub

    <Fact>
    Public Sub 評價隨期望值與特例()
        '主要目標每 1% 約得 0.05 個，各值都落在區間中段
        Dim 區間 = {
            ({"1", "最好去燒香拜佛，祈禱孫子會燒給你。"}),
            ({"3", "這東西真的存在嗎？"}),
            ({"5", "好不容易挖到卻被霞龍偷走了！"}),
            ({"8", "有時候真想砸了讀心晶片。"}),
            ({"12", "缺錢時應急用素材。"}),
            ({"20", "毫無反應，就是個素材。"}),
            ({"27", "讀心晶片發動的臨界點。"}),
            ({"32", "想不起來上次缺是什麼時候了。"}),
            ({"35", "一不小心就堆到兩格。"}),
            ({"37", "開始懷疑素材會自我增殖。"}),
            ({"40", "你確定你玩的是魔物獵人嗎？"})}
        For Each 機率與評價 In 區間
            輸入("主目標機率", 機率與評價(0))
            Assert.Equal(機率與評價(1), 評價())
        Next
        For Each 部位 In {"破壞機率1", "破壞機率2", "破壞機率3", "破壞機率4"}
            輸入(部位, "10")
        Next
        ' When all four 破壞機率 boxes are set, this special message replaces the expectation-based
        ' one.
        Assert.Equal("其實你要的是部位破壞保證書對吧（ ´,_ゝ`) ", 評價())
        輸入("剝取機率", "3")
        輸入("剝取次數", "9")
        ' This message wins even though the break rates are still set.
        Assert.Equal("其實你要的是老山龍的紅玉對吧（ ´,_ゝ`) ", 評價())
    End Sub

    <Fact>
    Public Sub 非數字輸入跳出訊息並重設()
        輸入("主目標機率", "10")
        Assert.Equal(1, 輸入並按確定("主目標機率", "abc"))
        Assert.Equal("", 控制項("主目標機率").Text)
        Assert.Equal({"0%", "0個"}, 計算())
        輸入("破壞數量2", "5")
        Assert.Equal(1, 輸入並按確定("破壞數量2", "x"))
        ' An invalid 破壞數量 resets to "1" rather than to empty.
        Assert.Equal("1", 控制項("破壞數量2").Text)
        輸入("破壞機率2", "50")
        Assert.Equal({" 50%", "0.5個"}, 計算())
        Assert.Equal(1, 輸入並按確定("剝取次數", "x"))
        ' 剝取次數 resets to its mode default, which is 3 in 討伐 and 1 in 捕獲.
        Assert.Equal("3", 控制項("剝取次數").Text)
        CType(控制項("捕獲"), RadioButton).Checked = True
        Assert.Equal(1, 輸入並按確定("剝取次數", "x"))
        Assert.Equal("1", 控制項("剝取次數").Text)
        ' Empty 斷尾次數 silently becomes "1" without any pop-up.
        Assert.Equal(0, 輸入並按確定("斷尾次數", ""))
        Assert.Equal("1", 控制項("斷尾次數").Text)
    End Sub
End Class
