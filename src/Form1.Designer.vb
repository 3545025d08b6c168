<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.BPartCheck = New System.Windows.Forms.Button()
        Me.BAllCheckFalse = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.CBEqual = New System.Windows.Forms.CheckBox()
        Me.CBHat = New System.Windows.Forms.CheckBox()
        Me.CBDoubleQuotation = New System.Windows.Forms.CheckBox()
        Me.CBTilde = New System.Windows.Forms.CheckBox()
        Me.CBComma = New System.Windows.Forms.CheckBox()
        Me.CBBackApostrophe = New System.Windows.Forms.CheckBox()
        Me.CBExclamation = New System.Windows.Forms.CheckBox()
        Me.CBSemiColon = New System.Windows.Forms.CheckBox()
        Me.CBAmpersand = New System.Windows.Forms.CheckBox()
        Me.CBApostrophe = New System.Windows.Forms.CheckBox()
        Me.CBPeriod = New System.Windows.Forms.CheckBox()
        Me.CBInequalR = New System.Windows.Forms.CheckBox()
        Me.CBPercent = New System.Windows.Forms.CheckBox()
        Me.CBSlash = New System.Windows.Forms.CheckBox()
        Me.CBAt = New System.Windows.Forms.CheckBox()
        Me.CBVerticalBar = New System.Windows.Forms.CheckBox()
        Me.CBInequalL = New System.Windows.Forms.CheckBox()
        Me.CBUnderline = New System.Windows.Forms.CheckBox()
        Me.CBAsterisk = New System.Windows.Forms.CheckBox()
        Me.CBParenthesisR = New System.Windows.Forms.CheckBox()
        Me.CBBraceR = New System.Windows.Forms.CheckBox()
        Me.CBMinus = New System.Windows.Forms.CheckBox()
        Me.CBQuestion = New System.Windows.Forms.CheckBox()
        Me.CBBraceL = New System.Windows.Forms.CheckBox()
        Me.CBYen = New System.Windows.Forms.CheckBox()
        Me.CBSquareBracketR = New System.Windows.Forms.CheckBox()
        Me.CBParenthesisL = New System.Windows.Forms.CheckBox()
        Me.CBSquareBracketL = New System.Windows.Forms.CheckBox()
        Me.CBPlus = New System.Windows.Forms.CheckBox()
        Me.CBDollar = New System.Windows.Forms.CheckBox()
        Me.CBColon = New System.Windows.Forms.CheckBox()
        Me.CBSharp = New System.Windows.Forms.CheckBox()
        Me.BAllCheckTrue = New System.Windows.Forms.Button()
        Me.CBBig = New System.Windows.Forms.CheckBox()
        Me.CBSmall = New System.Windows.Forms.CheckBox()
        Me.CBNum = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TBOutput = New System.Windows.Forms.TextBox()
        Me.BMakePassword = New System.Windows.Forms.Button()
        Me.BClipCopy = New System.Windows.Forms.Button()
        Me.TBNumLength = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.BPartCheck)
        Me.GroupBox1.Controls.Add(Me.BAllCheckFalse)
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox1.Controls.Add(Me.BAllCheckTrue)
        Me.GroupBox1.Controls.Add(Me.CBBig)
        Me.GroupBox1.Controls.Add(Me.CBSmall)
        Me.GroupBox1.Controls.Add(Me.CBNum)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(710, 229)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "文字種選択"
        '
        'BPartCheck
        '
        Me.BPartCheck.Location = New System.Drawing.Point(402, 18)
        Me.BPartCheck.Name = "BPartCheck"
        Me.BPartCheck.Size = New System.Drawing.Size(136, 23)
        Me.BPartCheck.TabIndex = 3
        Me.BPartCheck.Text = "よく使われる文字種選択"
        Me.BPartCheck.UseVisualStyleBackColor = True
        '
        'BAllCheckFalse
        '
        Me.BAllCheckFalse.Location = New System.Drawing.Point(346, 18)
        Me.BAllCheckFalse.Name = "BAllCheckFalse"
        Me.BAllCheckFalse.Size = New System.Drawing.Size(50, 23)
        Me.BAllCheckFalse.TabIndex = 3
        Me.BAllCheckFalse.Text = "全解除"
        Me.BAllCheckFalse.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.CBEqual, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.CBHat, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.CBDoubleQuotation, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.CBTilde, 3, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.CBComma, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.CBBackApostrophe, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.CBExclamation, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CBSemiColon, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.CBAmpersand, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CBApostrophe, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.CBPeriod, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.CBInequalR, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.CBPercent, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.CBSlash, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.CBAt, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.CBVerticalBar, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.CBInequalL, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.CBUnderline, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.CBAsterisk, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.CBParenthesisR, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.CBBraceR, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.CBMinus, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.CBQuestion, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CBBraceL, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.CBYen, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.CBSquareBracketR, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.CBParenthesisL, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.CBSquareBracketL, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.CBPlus, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.CBDollar, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.CBColon, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.CBSharp, 2, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(6, 47)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 8
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(698, 176)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'CBEqual
        '
        Me.CBEqual.AutoSize = True
        Me.CBEqual.Location = New System.Drawing.Point(3, 91)
        Me.CBEqual.Name = "CBEqual"
        Me.CBEqual.Size = New System.Drawing.Size(73, 16)
        Me.CBEqual.TabIndex = 2
        Me.CBEqual.Text = "＝イコール"
        Me.CBEqual.UseVisualStyleBackColor = True
        '
        'CBHat
        '
        Me.CBHat.AutoSize = True
        Me.CBHat.Location = New System.Drawing.Point(525, 91)
        Me.CBHat.Name = "CBHat"
        Me.CBHat.Size = New System.Drawing.Size(169, 16)
        Me.CBHat.TabIndex = 2
        Me.CBHat.Text = "＾ハットアクサンシルコンフレックス"
        Me.CBHat.UseVisualStyleBackColor = True
        '
        'CBDoubleQuotation
        '
        Me.CBDoubleQuotation.AutoSize = True
        Me.CBDoubleQuotation.Location = New System.Drawing.Point(177, 157)
        Me.CBDoubleQuotation.Name = "CBDoubleQuotation"
        Me.CBDoubleQuotation.Size = New System.Drawing.Size(128, 16)
        Me.CBDoubleQuotation.TabIndex = 2
        Me.CBDoubleQuotation.Text = """ダブルクォーテーション"
        Me.CBDoubleQuotation.UseVisualStyleBackColor = True
        '
        'CBTilde
        '
        Me.CBTilde.AutoSize = True
        Me.CBTilde.Location = New System.Drawing.Point(525, 157)
        Me.CBTilde.Name = "CBTilde"
        Me.CBTilde.Size = New System.Drawing.Size(64, 16)
        Me.CBTilde.TabIndex = 2
        Me.CBTilde.Text = "～チルダ"
        Me.CBTilde.UseVisualStyleBackColor = True
        '
        'CBComma
        '
        Me.CBComma.AutoSize = True
        Me.CBComma.Location = New System.Drawing.Point(177, 135)
        Me.CBComma.Name = "CBComma"
        Me.CBComma.Size = New System.Drawing.Size(58, 16)
        Me.CBComma.TabIndex = 2
        Me.CBComma.Text = "，コンマ"
        Me.CBComma.UseVisualStyleBackColor = True
        '
        'CBBackApostrophe
        '
        Me.CBBackApostrophe.AutoSize = True
        Me.CBBackApostrophe.Location = New System.Drawing.Point(351, 157)
        Me.CBBackApostrophe.Name = "CBBackApostrophe"
        Me.CBBackApostrophe.Size = New System.Drawing.Size(89, 16)
        Me.CBBackApostrophe.TabIndex = 2
        Me.CBBackApostrophe.Text = "｀バッククォート"
        Me.CBBackApostrophe.UseVisualStyleBackColor = True
        '
        'CBExclamation
        '
        Me.CBExclamation.AutoSize = True
        Me.CBExclamation.Location = New System.Drawing.Point(3, 3)
        Me.CBExclamation.Name = "CBExclamation"
        Me.CBExclamation.Size = New System.Drawing.Size(121, 16)
        Me.CBExclamation.TabIndex = 2
        Me.CBExclamation.Text = "！エクスクラメーション"
        Me.CBExclamation.UseVisualStyleBackColor = True
        '
        'CBSemiColon
        '
        Me.CBSemiColon.AutoSize = True
        Me.CBSemiColon.Location = New System.Drawing.Point(525, 135)
        Me.CBSemiColon.Name = "CBSemiColon"
        Me.CBSemiColon.Size = New System.Drawing.Size(73, 16)
        Me.CBSemiColon.TabIndex = 2
        Me.CBSemiColon.Text = "；セミコロン"
        Me.CBSemiColon.UseVisualStyleBackColor = True
        '
        'CBAmpersand
        '
        Me.CBAmpersand.AutoSize = True
        Me.CBAmpersand.Location = New System.Drawing.Point(525, 3)
        Me.CBAmpersand.Name = "CBAmpersand"
        Me.CBAmpersand.Size = New System.Drawing.Size(92, 16)
        Me.CBAmpersand.TabIndex = 2
        Me.CBAmpersand.Text = "＆アンパサンド"
        Me.CBAmpersand.UseVisualStyleBackColor = True
        '
        'CBApostrophe
        '
        Me.CBApostrophe.AutoSize = True
        Me.CBApostrophe.Location = New System.Drawing.Point(3, 157)
        Me.CBApostrophe.Name = "CBApostrophe"
        Me.CBApostrophe.Size = New System.Drawing.Size(100, 16)
        Me.CBApostrophe.TabIndex = 2
        Me.CBApostrophe.Text = "’アポストロフィー"
        Me.CBApostrophe.UseVisualStyleBackColor = True
        '
        'CBPeriod
        '
        Me.CBPeriod.AutoSize = True
        Me.CBPeriod.Location = New System.Drawing.Point(3, 135)
        Me.CBPeriod.Name = "CBPeriod"
        Me.CBPeriod.Size = New System.Drawing.Size(66, 16)
        Me.CBPeriod.TabIndex = 2
        Me.CBPeriod.Text = "．ピリオド"
        Me.CBPeriod.UseVisualStyleBackColor = True
        '
        'CBInequalR
        '
        Me.CBInequalR.AutoSize = True
        Me.CBInequalR.Location = New System.Drawing.Point(525, 47)
        Me.CBInequalR.Name = "CBInequalR"
        Me.CBInequalR.Size = New System.Drawing.Size(147, 16)
        Me.CBInequalR.TabIndex = 2
        Me.CBInequalR.Text = "＞不等号(より大)、大なり"
        Me.CBInequalR.UseVisualStyleBackColor = True
        '
        'CBPercent
        '
        Me.CBPercent.AutoSize = True
        Me.CBPercent.Location = New System.Drawing.Point(525, 113)
        Me.CBPercent.Name = "CBPercent"
        Me.CBPercent.Size = New System.Drawing.Size(83, 16)
        Me.CBPercent.TabIndex = 2
        Me.CBPercent.Text = "％パーセント"
        Me.CBPercent.UseVisualStyleBackColor = True
        '
        'CBSlash
        '
        Me.CBSlash.AutoSize = True
        Me.CBSlash.Location = New System.Drawing.Point(525, 69)
        Me.CBSlash.Name = "CBSlash"
        Me.CBSlash.Size = New System.Drawing.Size(78, 16)
        Me.CBSlash.TabIndex = 2
        Me.CBSlash.Text = "／スラッシュ"
        Me.CBSlash.UseVisualStyleBackColor = True
        '
        'CBAt
        '
        Me.CBAt.AutoSize = True
        Me.CBAt.Location = New System.Drawing.Point(351, 113)
        Me.CBAt.Name = "CBAt"
        Me.CBAt.Size = New System.Drawing.Size(143, 16)
        Me.CBAt.TabIndex = 2
        Me.CBAt.Text = "＠アットマーク、単価記号"
        Me.CBAt.UseVisualStyleBackColor = True
        '
        'CBVerticalBar
        '
        Me.CBVerticalBar.AutoSize = True
        Me.CBVerticalBar.Location = New System.Drawing.Point(351, 91)
        Me.CBVerticalBar.Name = "CBVerticalBar"
        Me.CBVerticalBar.Size = New System.Drawing.Size(122, 16)
        Me.CBVerticalBar.TabIndex = 2
        Me.CBVerticalBar.Text = "｜縦線、パイプライン"
        Me.CBVerticalBar.UseVisualStyleBackColor = True
        '
        'CBInequalL
        '
        Me.CBInequalL.AutoSize = True
        Me.CBInequalL.Location = New System.Drawing.Point(351, 47)
        Me.CBInequalL.Name = "CBInequalL"
        Me.CBInequalL.Size = New System.Drawing.Size(147, 16)
        Me.CBInequalL.TabIndex = 2
        Me.CBInequalL.Text = "＜不等号(より小)、小なり"
        Me.CBInequalL.UseVisualStyleBackColor = True
        '
        'CBUnderline
        '
        Me.CBUnderline.AutoSize = True
        Me.CBUnderline.Location = New System.Drawing.Point(177, 91)
        Me.CBUnderline.Name = "CBUnderline"
        Me.CBUnderline.Size = New System.Drawing.Size(99, 16)
        Me.CBUnderline.TabIndex = 2
        Me.CBUnderline.Text = "＿アンダーライン"
        Me.CBUnderline.UseVisualStyleBackColor = True
        '
        'CBAsterisk
        '
        Me.CBAsterisk.AutoSize = True
        Me.CBAsterisk.Location = New System.Drawing.Point(351, 69)
        Me.CBAsterisk.Name = "CBAsterisk"
        Me.CBAsterisk.Size = New System.Drawing.Size(86, 16)
        Me.CBAsterisk.TabIndex = 2
        Me.CBAsterisk.Text = "＊アスタリスク"
        Me.CBAsterisk.UseVisualStyleBackColor = True
        '
        'CBParenthesisR
        '
        Me.CBParenthesisR.AutoSize = True
        Me.CBParenthesisR.Location = New System.Drawing.Point(177, 25)
        Me.CBParenthesisR.Name = "CBParenthesisR"
        Me.CBParenthesisR.Size = New System.Drawing.Size(81, 16)
        Me.CBParenthesisR.TabIndex = 2
        Me.CBParenthesisR.Text = "丸カッコ閉じ"
        Me.CBParenthesisR.UseVisualStyleBackColor = True
        '
        'CBBraceR
        '
        Me.CBBraceR.AutoSize = True
        Me.CBBraceR.Location = New System.Drawing.Point(177, 47)
        Me.CBBraceR.Name = "CBBraceR"
        Me.CBBraceR.Size = New System.Drawing.Size(87, 16)
        Me.CBBraceR.TabIndex = 2
        Me.CBBraceR.Text = "｝波カッコ閉じ"
        Me.CBBraceR.UseVisualStyleBackColor = True
        '
        'CBMinus
        '
        Me.CBMinus.AutoSize = True
        Me.CBMinus.Location = New System.Drawing.Point(177, 69)
        Me.CBMinus.Name = "CBMinus"
        Me.CBMinus.Size = New System.Drawing.Size(73, 16)
        Me.CBMinus.TabIndex = 2
        Me.CBMinus.Text = "－マイナス"
        Me.CBMinus.UseVisualStyleBackColor = True
        '
        'CBQuestion
        '
        Me.CBQuestion.AutoSize = True
        Me.CBQuestion.Location = New System.Drawing.Point(177, 3)
        Me.CBQuestion.Name = "CBQuestion"
        Me.CBQuestion.Size = New System.Drawing.Size(113, 16)
        Me.CBQuestion.TabIndex = 2
        Me.CBQuestion.Text = "？クエスチョンマーク"
        Me.CBQuestion.UseVisualStyleBackColor = True
        '
        'CBBraceL
        '
        Me.CBBraceL.AutoSize = True
        Me.CBBraceL.Location = New System.Drawing.Point(3, 47)
        Me.CBBraceL.Name = "CBBraceL"
        Me.CBBraceL.Size = New System.Drawing.Size(87, 16)
        Me.CBBraceL.TabIndex = 2
        Me.CBBraceL.Text = "｛波カッコ開き"
        Me.CBBraceL.UseVisualStyleBackColor = True
        '
        'CBYen
        '
        Me.CBYen.AutoSize = True
        Me.CBYen.Location = New System.Drawing.Point(177, 113)
        Me.CBYen.Name = "CBYen"
        Me.CBYen.Size = New System.Drawing.Size(147, 16)
        Me.CBYen.TabIndex = 2
        Me.CBYen.Text = "￥円記号、バックスラッシュ"
        Me.CBYen.UseVisualStyleBackColor = True
        '
        'CBSquareBracketR
        '
        Me.CBSquareBracketR.AutoSize = True
        Me.CBSquareBracketR.Location = New System.Drawing.Point(525, 25)
        Me.CBSquareBracketR.Name = "CBSquareBracketR"
        Me.CBSquareBracketR.Size = New System.Drawing.Size(99, 16)
        Me.CBSquareBracketR.TabIndex = 2
        Me.CBSquareBracketR.Text = "］四角カッコ閉じ"
        Me.CBSquareBracketR.UseVisualStyleBackColor = True
        '
        'CBParenthesisL
        '
        Me.CBParenthesisL.AutoSize = True
        Me.CBParenthesisL.Location = New System.Drawing.Point(3, 25)
        Me.CBParenthesisL.Name = "CBParenthesisL"
        Me.CBParenthesisL.Size = New System.Drawing.Size(87, 16)
        Me.CBParenthesisL.TabIndex = 2
        Me.CBParenthesisL.Text = "（丸カッコ開き"
        Me.CBParenthesisL.UseVisualStyleBackColor = True
        '
        'CBSquareBracketL
        '
        Me.CBSquareBracketL.AutoSize = True
        Me.CBSquareBracketL.Location = New System.Drawing.Point(351, 25)
        Me.CBSquareBracketL.Name = "CBSquareBracketL"
        Me.CBSquareBracketL.Size = New System.Drawing.Size(99, 16)
        Me.CBSquareBracketL.TabIndex = 2
        Me.CBSquareBracketL.Text = "［四角カッコ開き"
        Me.CBSquareBracketL.UseVisualStyleBackColor = True
        '
        'CBPlus
        '
        Me.CBPlus.AutoSize = True
        Me.CBPlus.Location = New System.Drawing.Point(3, 69)
        Me.CBPlus.Name = "CBPlus"
        Me.CBPlus.Size = New System.Drawing.Size(62, 16)
        Me.CBPlus.TabIndex = 2
        Me.CBPlus.Text = "＋プラス"
        Me.CBPlus.UseVisualStyleBackColor = True
        '
        'CBDollar
        '
        Me.CBDollar.AutoSize = True
        Me.CBDollar.Location = New System.Drawing.Point(3, 113)
        Me.CBDollar.Name = "CBDollar"
        Me.CBDollar.Size = New System.Drawing.Size(79, 16)
        Me.CBDollar.TabIndex = 2
        Me.CBDollar.Text = "＄ドル記号"
        Me.CBDollar.UseVisualStyleBackColor = True
        '
        'CBColon
        '
        Me.CBColon.AutoSize = True
        Me.CBColon.Location = New System.Drawing.Point(351, 135)
        Me.CBColon.Name = "CBColon"
        Me.CBColon.Size = New System.Drawing.Size(56, 16)
        Me.CBColon.TabIndex = 2
        Me.CBColon.Text = "：コロン"
        Me.CBColon.UseVisualStyleBackColor = True
        '
        'CBSharp
        '
        Me.CBSharp.AutoSize = True
        Me.CBSharp.Location = New System.Drawing.Point(351, 3)
        Me.CBSharp.Name = "CBSharp"
        Me.CBSharp.Size = New System.Drawing.Size(73, 16)
        Me.CBSharp.TabIndex = 2
        Me.CBSharp.Text = "＃シャープ"
        Me.CBSharp.UseVisualStyleBackColor = True
        '
        'BAllCheckTrue
        '
        Me.BAllCheckTrue.Location = New System.Drawing.Point(290, 18)
        Me.BAllCheckTrue.Name = "BAllCheckTrue"
        Me.BAllCheckTrue.Size = New System.Drawing.Size(50, 23)
        Me.BAllCheckTrue.TabIndex = 3
        Me.BAllCheckTrue.Text = "全選択"
        Me.BAllCheckTrue.UseVisualStyleBackColor = True
        '
        'CBBig
        '
        Me.CBBig.AutoSize = True
        Me.CBBig.Location = New System.Drawing.Point(189, 22)
        Me.CBBig.Name = "CBBig"
        Me.CBBig.Size = New System.Drawing.Size(95, 16)
        Me.CBBig.TabIndex = 1
        Me.CBBig.Text = "英字大(A～Z)"
        Me.CBBig.UseVisualStyleBackColor = True
        '
        'CBSmall
        '
        Me.CBSmall.AutoSize = True
        Me.CBSmall.Location = New System.Drawing.Point(92, 22)
        Me.CBSmall.Name = "CBSmall"
        Me.CBSmall.Size = New System.Drawing.Size(91, 16)
        Me.CBSmall.TabIndex = 1
        Me.CBSmall.Text = "英字小(a～z)"
        Me.CBSmall.UseVisualStyleBackColor = True
        '
        'CBNum
        '
        Me.CBNum.AutoSize = True
        Me.CBNum.Location = New System.Drawing.Point(6, 22)
        Me.CBNum.Name = "CBNum"
        Me.CBNum.Size = New System.Drawing.Size(80, 16)
        Me.CBNum.TabIndex = 0
        Me.CBNum.Text = "数字(0～9)"
        Me.CBNum.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TBOutput)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 276)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(710, 123)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "パスワード出力欄"
        '
        'TBOutput
        '
        Me.TBOutput.Location = New System.Drawing.Point(6, 18)
        Me.TBOutput.Multiline = True
        Me.TBOutput.Name = "TBOutput"
        Me.TBOutput.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TBOutput.Size = New System.Drawing.Size(698, 99)
        Me.TBOutput.TabIndex = 0
        '
        'BMakePassword
        '
        Me.BMakePassword.Location = New System.Drawing.Point(278, 247)
        Me.BMakePassword.Name = "BMakePassword"
        Me.BMakePassword.Size = New System.Drawing.Size(127, 23)
        Me.BMakePassword.TabIndex = 7
        Me.BMakePassword.Text = "パスワードを生成する"
        Me.BMakePassword.UseVisualStyleBackColor = True
        '
        'BClipCopy
        '
        Me.BClipCopy.Location = New System.Drawing.Point(411, 247)
        Me.BClipCopy.Name = "BClipCopy"
        Me.BClipCopy.Size = New System.Drawing.Size(127, 23)
        Me.BClipCopy.TabIndex = 8
        Me.BClipCopy.Text = "クリップボードにコピー"
        Me.BClipCopy.UseVisualStyleBackColor = True
        '
        'TBNumLength
        '
        Me.TBNumLength.Location = New System.Drawing.Point(125, 249)
        Me.TBNumLength.Name = "TBNumLength"
        Me.TBNumLength.Size = New System.Drawing.Size(147, 19)
        Me.TBNumLength.TabIndex = 6
        Me.TBNumLength.Text = "0"
        Me.TBNumLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 252)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(107, 12)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "文字数(桁数)の指定"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(734, 411)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.BMakePassword)
        Me.Controls.Add(Me.BClipCopy)
        Me.Controls.Add(Me.TBNumLength)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "PasswordMaker"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents BPartCheck As Button
    Friend WithEvents BAllCheckFalse As Button
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents CBEqual As CheckBox
    Friend WithEvents CBHat As CheckBox
    Friend WithEvents CBDoubleQuotation As CheckBox
    Friend WithEvents CBTilde As CheckBox
    Friend WithEvents CBComma As CheckBox
    Friend WithEvents CBBackApostrophe As CheckBox
    Friend WithEvents CBExclamation As CheckBox
    Friend WithEvents CBSemiColon As CheckBox
    Friend WithEvents CBAmpersand As CheckBox
    Friend WithEvents CBApostrophe As CheckBox
    Friend WithEvents CBPeriod As CheckBox
    Friend WithEvents CBInequalR As CheckBox
    Friend WithEvents CBPercent As CheckBox
    Friend WithEvents CBSlash As CheckBox
    Friend WithEvents CBAt As CheckBox
    Friend WithEvents CBVerticalBar As CheckBox
    Friend WithEvents CBInequalL As CheckBox
    Friend WithEvents CBUnderline As CheckBox
    Friend WithEvents CBAsterisk As CheckBox
    Friend WithEvents CBParenthesisR As CheckBox
    Friend WithEvents CBBraceR As CheckBox
    Friend WithEvents CBMinus As CheckBox
    Friend WithEvents CBQuestion As CheckBox
    Friend WithEvents CBBraceL As CheckBox
    Friend WithEvents CBYen As CheckBox
    Friend WithEvents CBSquareBracketR As CheckBox
    Friend WithEvents CBParenthesisL As CheckBox
    Friend WithEvents CBSquareBracketL As CheckBox
    Friend WithEvents CBPlus As CheckBox
    Friend WithEvents CBDollar As CheckBox
    Friend WithEvents CBColon As CheckBox
    Friend WithEvents CBSharp As CheckBox
    Friend WithEvents BAllCheckTrue As Button
    Friend WithEvents CBBig As CheckBox
    Friend WithEvents CBSmall As CheckBox
    Friend WithEvents CBNum As CheckBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents TBOutput As TextBox
    Friend WithEvents BMakePassword As Button
    Friend WithEvents BClipCopy As Button
    Friend WithEvents TBNumLength As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents ToolTip1 As ToolTip
End Class
