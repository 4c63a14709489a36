<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 魔物機率ui
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(魔物機率ui))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.主目標機率 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.小目標yn = New System.Windows.Forms.CheckBox()
        Me.subaUI = New System.Windows.Forms.Label()
        Me.suba機率 = New System.Windows.Forms.TextBox()
        Me.subbUI = New System.Windows.Forms.Label()
        Me.suba趴 = New System.Windows.Forms.Label()
        Me.subb機率 = New System.Windows.Forms.TextBox()
        Me.subb趴 = New System.Windows.Forms.Label()
        Me.魔物了結ui = New System.Windows.Forms.Label()
        Me.剝取機率 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.魔物數量ui = New System.Windows.Forms.Label()
        Me.剝取次數 = New System.Windows.Forms.TextBox()
        Me.運氣 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.報酬術 = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.主目標數量 = New System.Windows.Forms.TextBox()
        Me.suba量 = New System.Windows.Forms.Label()
        Me.subb量 = New System.Windows.Forms.Label()
        Me.suba數量 = New System.Windows.Forms.TextBox()
        Me.subb數量 = New System.Windows.Forms.TextBox()
        Me.評價 = New System.Windows.Forms.Label()
        Me.計算鈕 = New System.Windows.Forms.Button()
        Me.討伐 = New System.Windows.Forms.RadioButton()
        Me.捕獲 = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.破壞機率1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.破壞數量1 = New System.Windows.Forms.TextBox()
        Me.總機率 = New System.Windows.Forms.TextBox()
        Me.總期望值 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.破壞機率2 = New System.Windows.Forms.TextBox()
        Me.破壞機率3 = New System.Windows.Forms.TextBox()
        Me.破壞機率4 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.破壞數量2 = New System.Windows.Forms.TextBox()
        Me.破壞數量3 = New System.Windows.Forms.TextBox()
        Me.破壞數量4 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.斷尾機率 = New System.Windows.Forms.TextBox()
        Me.斷尾次數 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.落物機率 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(286, 65)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "主要目標機率:"
        '
        '主目標機率
        '
        Me.主目標機率.Location = New System.Drawing.Point(372, 62)
        Me.主目標機率.MaxLength = 3
        Me.主目標機率.Name = "主目標機率"
        Me.主目標機率.Size = New System.Drawing.Size(24, 22)
        Me.主目標機率.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(402, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(14, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "%"
        '
        '小目標yn
        '
        Me.小目標yn.AutoSize = True
        Me.小目標yn.Location = New System.Drawing.Point(408, 10)
        Me.小目標yn.Name = "小目標yn"
        Me.小目標yn.Size = New System.Drawing.Size(72, 16)
        Me.小目標yn.TabIndex = 3
        Me.小目標yn.Text = "有小目標"
        Me.小目標yn.UseVisualStyleBackColor = True
        '
        'subaUI
        '
        Me.subaUI.AutoSize = True
        Me.subaUI.Location = New System.Drawing.Point(286, 93)
        Me.subaUI.Name = "subaUI"
        Me.subaUI.Size = New System.Drawing.Size(80, 12)
        Me.subaUI.TabIndex = 4
        Me.subaUI.Text = "小目標Ａ機率:"
        Me.subaUI.Visible = False
        '
        'suba機率
        '
        Me.suba機率.Location = New System.Drawing.Point(372, 90)
        Me.suba機率.MaxLength = 3
        Me.suba機率.Name = "suba機率"
        Me.suba機率.Size = New System.Drawing.Size(24, 22)
        Me.suba機率.TabIndex = 7
        Me.suba機率.Visible = False
        Me.suba機率.WordWrap = False
        '
        'subbUI
        '
        Me.subbUI.AutoSize = True
        Me.subbUI.Location = New System.Drawing.Point(286, 121)
        Me.subbUI.Name = "subbUI"
        Me.subbUI.Size = New System.Drawing.Size(80, 12)
        Me.subbUI.TabIndex = 7
        Me.subbUI.Text = "小目標Ｂ機率:"
        Me.subbUI.Visible = False
        '
        'suba趴
        '
        Me.suba趴.AutoSize = True
        Me.suba趴.Location = New System.Drawing.Point(402, 93)
        Me.suba趴.Name = "suba趴"
        Me.suba趴.Size = New System.Drawing.Size(14, 12)
        Me.suba趴.TabIndex = 9
        Me.suba趴.Text = "%"
        Me.suba趴.Visible = False
        '
        'subb機率
        '
        Me.subb機率.Location = New System.Drawing.Point(372, 118)
        Me.subb機率.MaxLength = 3
        Me.subb機率.Name = "subb機率"
        Me.subb機率.Size = New System.Drawing.Size(24, 22)
        Me.subb機率.TabIndex = 9
        Me.subb機率.Visible = False
        Me.subb機率.WordWrap = False
        '
        'subb趴
        '
        Me.subb趴.AutoSize = True
        Me.subb趴.Location = New System.Drawing.Point(402, 121)
        Me.subb趴.Name = "subb趴"
        Me.subb趴.Size = New System.Drawing.Size(14, 12)
        Me.subb趴.TabIndex = 11
        Me.subb趴.Text = "%"
        Me.subb趴.Visible = False
        '
        '魔物了結ui
        '
        Me.魔物了結ui.AutoSize = True
        Me.魔物了結ui.Location = New System.Drawing.Point(12, 9)
        Me.魔物了結ui.Name = "魔物了結ui"
        Me.魔物了結ui.Size = New System.Drawing.Size(80, 12)
        Me.魔物了結ui.TabIndex = 12
        Me.魔物了結ui.Text = "魔物剝取機率:"
        '
        '剝取機率
        '
        Me.剝取機率.Location = New System.Drawing.Point(98, 6)
        Me.剝取機率.MaxLength = 3
        Me.剝取機率.Name = "剝取機率"
        Me.剝取機率.Size = New System.Drawing.Size(35, 22)
        Me.剝取機率.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(139, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(14, 12)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "%"
        '
        '魔物數量ui
        '
        Me.魔物數量ui.AutoSize = True
        Me.魔物數量ui.Location = New System.Drawing.Point(159, 9)
        Me.魔物數量ui.Name = "魔物數量ui"
        Me.魔物數量ui.Size = New System.Drawing.Size(80, 12)
        Me.魔物數量ui.TabIndex = 15
        Me.魔物數量ui.Text = "魔物剝取次數:"
        '
        '剝取次數
        '
        Me.剝取次數.Location = New System.Drawing.Point(245, 6)
        Me.剝取次數.MaxLength = 2
        Me.剝取次數.Name = "剝取次數"
        Me.剝取次數.Size = New System.Drawing.Size(35, 22)
        Me.剝取次數.TabIndex = 2
        Me.剝取次數.Text = "3"
        '
        '運氣
        '
        Me.運氣.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.運氣.FormattingEnabled = True
        Me.運氣.Items.AddRange(New Object() {"非常好運", "幸運", "無技能", "不幸", "災難"})
        Me.運氣.Location = New System.Drawing.Point(324, 146)
        Me.運氣.Name = "運氣"
        Me.運氣.Size = New System.Drawing.Size(72, 20)
        Me.運氣.TabIndex = 11
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(286, 149)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(32, 12)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "運氣:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(402, 149)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(44, 12)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "報酬術:"
        '
        '報酬術
        '
        Me.報酬術.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.報酬術.FormattingEnabled = True
        Me.報酬術.Items.AddRange(New Object() {"發動", "不發動", "機率計算"})
        Me.報酬術.Location = New System.Drawing.Point(452, 146)
        Me.報酬術.Name = "報酬術"
        Me.報酬術.Size = New System.Drawing.Size(72, 20)
        Me.報酬術.TabIndex = 12
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 178)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(152, 12)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "每次任務至少取得一個機率:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(12, 199)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(140, 12)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "每次任務取得數量期望值:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(423, 65)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(32, 12)
        Me.Label14.TabIndex = 24
        Me.Label14.Text = "數量:"
        '
        '主目標數量
        '
        Me.主目標數量.Location = New System.Drawing.Point(461, 62)
        Me.主目標數量.MaxLength = 2
        Me.主目標數量.Name = "主目標數量"
        Me.主目標數量.Size = New System.Drawing.Size(19, 22)
        Me.主目標數量.TabIndex = 6
        Me.主目標數量.Text = "1"
        '
        'suba量
        '
        Me.suba量.AutoSize = True
        Me.suba量.Location = New System.Drawing.Point(423, 93)
        Me.suba量.Name = "suba量"
        Me.suba量.Size = New System.Drawing.Size(32, 12)
        Me.suba量.TabIndex = 26
        Me.suba量.Text = "數量:"
        Me.suba量.Visible = False
        '
        'subb量
        '
        Me.subb量.AutoSize = True
        Me.subb量.Location = New System.Drawing.Point(423, 121)
        Me.subb量.Name = "subb量"
        Me.subb量.Size = New System.Drawing.Size(32, 12)
        Me.subb量.TabIndex = 27
        Me.subb量.Text = "數量:"
        Me.subb量.Visible = False
        '
        'suba數量
        '
        Me.suba數量.Location = New System.Drawing.Point(461, 90)
        Me.suba數量.MaxLength = 2
        Me.suba數量.Name = "suba數量"
        Me.suba數量.Size = New System.Drawing.Size(19, 22)
        Me.suba數量.TabIndex = 8
        Me.suba數量.Text = "1"
        Me.suba數量.Visible = False
        '
        'subb數量
        '
        Me.subb數量.Location = New System.Drawing.Point(461, 118)
        Me.subb數量.MaxLength = 2
        Me.subb數量.Name = "subb數量"
        Me.subb數量.Size = New System.Drawing.Size(19, 22)
        Me.subb數量.TabIndex = 10
        Me.subb數量.Text = "1"
        Me.subb數量.Visible = False
        '
        '評價
        '
        Me.評價.AutoSize = True
        Me.評價.ForeColor = System.Drawing.Color.DarkBlue
        Me.評價.Location = New System.Drawing.Point(11, 220)
        Me.評價.Name = "評價"
        Me.評價.Size = New System.Drawing.Size(130, 12)
        Me.評價.TabIndex = 32
        Me.評價.Text = "你確定你在玩魔物獵人?"
        Me.評價.Visible = False
        '
        '計算鈕
        '
        Me.計算鈕.Location = New System.Drawing.Point(443, 181)
        Me.計算鈕.Name = "計算鈕"
        Me.計算鈕.Size = New System.Drawing.Size(75, 23)
        Me.計算鈕.TabIndex = 13
        Me.計算鈕.Text = "計算"
        Me.計算鈕.UseVisualStyleBackColor = True
        '
        '討伐
        '
        Me.討伐.AutoSize = True
        Me.討伐.Checked = True
        Me.討伐.Location = New System.Drawing.Point(288, 9)
        Me.討伐.Name = "討伐"
        Me.討伐.Size = New System.Drawing.Size(47, 16)
        Me.討伐.TabIndex = 36
        Me.討伐.TabStop = True
        Me.討伐.Text = "討伐"
        Me.討伐.UseVisualStyleBackColor = True
        '
        '捕獲
        '
        Me.捕獲.AutoSize = True
        Me.捕獲.Location = New System.Drawing.Point(341, 9)
        Me.捕獲.Name = "捕獲"
        Me.捕獲.Size = New System.Drawing.Size(47, 16)
        Me.捕獲.TabIndex = 37
        Me.捕獲.Text = "捕獲"
        Me.捕獲.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 37)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 12)
        Me.Label3.TabIndex = 38
        Me.Label3.Text = "部位破壞機率:"
        '
        '破壞機率1
        '
        Me.破壞機率1.Location = New System.Drawing.Point(98, 34)
        Me.破壞機率1.MaxLength = 3
        Me.破壞機率1.Name = "破壞機率1"
        Me.破壞機率1.Size = New System.Drawing.Size(35, 22)
        Me.破壞機率1.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(139, 37)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(14, 12)
        Me.Label4.TabIndex = 40
        Me.Label4.Text = "%"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(159, 37)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 12)
        Me.Label5.TabIndex = 41
        Me.Label5.Text = "部位破壞數量:"
        '
        '破壞數量1
        '
        Me.破壞數量1.Location = New System.Drawing.Point(245, 34)
        Me.破壞數量1.MaxLength = 2
        Me.破壞數量1.Name = "破壞數量1"
        Me.破壞數量1.Size = New System.Drawing.Size(35, 22)
        Me.破壞數量1.TabIndex = 4
        Me.破壞數量1.Text = "1"
        '
        '總機率
        '
        Me.總機率.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.總機率.Location = New System.Drawing.Point(170, 178)
        Me.總機率.Name = "總機率"
        Me.總機率.ReadOnly = True
        Me.總機率.Size = New System.Drawing.Size(81, 15)
        Me.總機率.TabIndex = 42
        '
        '總期望值
        '
        Me.總期望值.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.總期望值.Location = New System.Drawing.Point(170, 199)
        Me.總期望值.Name = "總期望值"
        Me.總期望值.ReadOnly = True
        Me.總期望值.Size = New System.Drawing.Size(81, 15)
        Me.總期望值.TabIndex = 43
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label6.Location = New System.Drawing.Point(486, 220)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 12)
        Me.Label6.TabIndex = 44
        Me.Label6.Text = "Ver 1.0"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label7.Location = New System.Drawing.Point(5, 166)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(521, 12)
        Me.Label7.TabIndex = 46
        Me.Label7.Text = "───────────────────────────────────────────"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 65)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 12)
        Me.Label8.TabIndex = 47
        Me.Label8.Text = "部位破壞機率:"
        '
        '破壞機率2
        '
        Me.破壞機率2.Location = New System.Drawing.Point(98, 62)
        Me.破壞機率2.MaxLength = 3
        Me.破壞機率2.Name = "破壞機率2"
        Me.破壞機率2.Size = New System.Drawing.Size(35, 22)
        Me.破壞機率2.TabIndex = 48
        '
        '破壞機率3
        '
        Me.破壞機率3.Location = New System.Drawing.Point(98, 90)
        Me.破壞機率3.MaxLength = 3
        Me.破壞機率3.Name = "破壞機率3"
        Me.破壞機率3.Size = New System.Drawing.Size(35, 22)
        Me.破壞機率3.TabIndex = 49
        '
        '破壞機率4
        '
        Me.破壞機率4.Location = New System.Drawing.Point(98, 118)
        Me.破壞機率4.MaxLength = 3
        Me.破壞機率4.Name = "破壞機率4"
        Me.破壞機率4.Size = New System.Drawing.Size(35, 22)
        Me.破壞機率4.TabIndex = 50
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(12, 93)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(80, 12)
        Me.Label15.TabIndex = 51
        Me.Label15.Text = "部位破壞機率:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(12, 121)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 12)
        Me.Label16.TabIndex = 52
        Me.Label16.Text = "部位破壞機率:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(139, 65)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(14, 12)
        Me.Label17.TabIndex = 53
        Me.Label17.Text = "%"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(139, 93)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(14, 12)
        Me.Label18.TabIndex = 54
        Me.Label18.Text = "%"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(139, 121)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(14, 12)
        Me.Label19.TabIndex = 55
        Me.Label19.Text = "%"
        '
        '破壞數量2
        '
        Me.破壞數量2.Location = New System.Drawing.Point(245, 62)
        Me.破壞數量2.MaxLength = 2
        Me.破壞數量2.Name = "破壞數量2"
        Me.破壞數量2.Size = New System.Drawing.Size(35, 22)
        Me.破壞數量2.TabIndex = 56
        Me.破壞數量2.Text = "1"
        '
        '破壞數量3
        '
        Me.破壞數量3.Location = New System.Drawing.Point(245, 90)
        Me.破壞數量3.MaxLength = 2
        Me.破壞數量3.Name = "破壞數量3"
        Me.破壞數量3.Size = New System.Drawing.Size(35, 22)
        Me.破壞數量3.TabIndex = 57
        Me.破壞數量3.Text = "1"
        '
        '破壞數量4
        '
        Me.破壞數量4.Location = New System.Drawing.Point(245, 118)
        Me.破壞數量4.MaxLength = 2
        Me.破壞數量4.Name = "破壞數量4"
        Me.破壞數量4.Size = New System.Drawing.Size(35, 22)
        Me.破壞數量4.TabIndex = 58
        Me.破壞數量4.Text = "1"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(159, 65)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(80, 12)
        Me.Label20.TabIndex = 59
        Me.Label20.Text = "部位破壞數量:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(159, 93)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(80, 12)
        Me.Label21.TabIndex = 59
        Me.Label21.Text = "部位破壞數量:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(159, 121)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(80, 12)
        Me.Label22.TabIndex = 60
        Me.Label22.Text = "部位破壞數量:"
        '
        '斷尾機率
        '
        Me.斷尾機率.Location = New System.Drawing.Point(98, 146)
        Me.斷尾機率.MaxLength = 3
        Me.斷尾機率.Name = "斷尾機率"
        Me.斷尾機率.Size = New System.Drawing.Size(35, 22)
        Me.斷尾機率.TabIndex = 61
        '
        '斷尾次數
        '
        Me.斷尾次數.Location = New System.Drawing.Point(245, 146)
        Me.斷尾次數.MaxLength = 2
        Me.斷尾次數.Name = "斷尾次數"
        Me.斷尾次數.Size = New System.Drawing.Size(35, 22)
        Me.斷尾次數.TabIndex = 62
        Me.斷尾次數.Text = "1"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(12, 149)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(80, 12)
        Me.Label23.TabIndex = 63
        Me.Label23.Text = "額外剝取機率:"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(139, 149)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(14, 12)
        Me.Label24.TabIndex = 64
        Me.Label24.Text = "%"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(159, 149)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(80, 12)
        Me.Label25.TabIndex = 65
        Me.Label25.Text = "額外剝取次數:"
        '
        '落物機率
        '
        Me.落物機率.Location = New System.Drawing.Point(360, 34)
        Me.落物機率.MaxLength = 3
        Me.落物機率.Name = "落物機率"
        Me.落物機率.Size = New System.Drawing.Size(35, 22)
        Me.落物機率.TabIndex = 66
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(286, 37)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(68, 12)
        Me.Label26.TabIndex = 67
        Me.Label26.Text = "掉落物機率:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(401, 37)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(14, 12)
        Me.Label27.TabIndex = 68
        Me.Label27.Text = "%"
        '
        '魔物機率ui
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(530, 238)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.落物機率)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.斷尾次數)
        Me.Controls.Add(Me.斷尾機率)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.破壞數量4)
        Me.Controls.Add(Me.破壞數量3)
        Me.Controls.Add(Me.破壞數量2)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.破壞機率4)
        Me.Controls.Add(Me.破壞機率3)
        Me.Controls.Add(Me.破壞機率2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.總期望值)
        Me.Controls.Add(Me.總機率)
        Me.Controls.Add(Me.破壞數量1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.破壞機率1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.捕獲)
        Me.Controls.Add(Me.討伐)
        Me.Controls.Add(Me.計算鈕)
        Me.Controls.Add(Me.評價)
        Me.Controls.Add(Me.subb數量)
        Me.Controls.Add(Me.suba數量)
        Me.Controls.Add(Me.subb量)
        Me.Controls.Add(Me.suba量)
        Me.Controls.Add(Me.主目標數量)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.報酬術)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.運氣)
        Me.Controls.Add(Me.剝取次數)
        Me.Controls.Add(Me.魔物數量ui)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.剝取機率)
        Me.Controls.Add(Me.魔物了結ui)
        Me.Controls.Add(Me.subb趴)
        Me.Controls.Add(Me.subb機率)
        Me.Controls.Add(Me.suba趴)
        Me.Controls.Add(Me.subbUI)
        Me.Controls.Add(Me.suba機率)
        Me.Controls.Add(Me.subaUI)
        Me.Controls.Add(Me.小目標yn)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.主目標機率)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(538, 272)
        Me.MinimumSize = New System.Drawing.Size(538, 272)
        Me.Name = "魔物機率ui"
        Me.Text = "魔物獵人Frotier素材取得機率計算機 by Mivoza"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents 主目標機率 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents 小目標yn As System.Windows.Forms.CheckBox
    Friend WithEvents subaUI As System.Windows.Forms.Label
    Friend WithEvents suba機率 As System.Windows.Forms.TextBox
    Friend WithEvents subbUI As System.Windows.Forms.Label
    Friend WithEvents suba趴 As System.Windows.Forms.Label
    Friend WithEvents subb機率 As System.Windows.Forms.TextBox
    Friend WithEvents subb趴 As System.Windows.Forms.Label
    Friend WithEvents 魔物了結ui As System.Windows.Forms.Label
    Friend WithEvents 剝取機率 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents 魔物數量ui As System.Windows.Forms.Label
    Friend WithEvents 剝取次數 As System.Windows.Forms.TextBox
    Friend WithEvents 運氣 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents 報酬術 As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents 主目標數量 As System.Windows.Forms.TextBox
    Friend WithEvents suba量 As System.Windows.Forms.Label
    Friend WithEvents subb量 As System.Windows.Forms.Label
    Friend WithEvents suba數量 As System.Windows.Forms.TextBox
    Friend WithEvents subb數量 As System.Windows.Forms.TextBox
    Friend WithEvents 評價 As System.Windows.Forms.Label
    Friend WithEvents 計算鈕 As System.Windows.Forms.Button
    Friend WithEvents 討伐 As System.Windows.Forms.RadioButton
    Friend WithEvents 捕獲 As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents 破壞機率1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents 破壞數量1 As System.Windows.Forms.TextBox
    Friend WithEvents 總機率 As System.Windows.Forms.TextBox
    Friend WithEvents 總期望值 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents 破壞機率2 As System.Windows.Forms.TextBox
    Friend WithEvents 破壞機率3 As System.Windows.Forms.TextBox
    Friend WithEvents 破壞機率4 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents 破壞數量2 As System.Windows.Forms.TextBox
    Friend WithEvents 破壞數量3 As System.Windows.Forms.TextBox
    Friend WithEvents 破壞數量4 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents 斷尾機率 As System.Windows.Forms.TextBox
    Friend WithEvents 斷尾次數 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents 落物機率 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label

End Class
