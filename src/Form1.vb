' Builds a random password from a pool of characters chosen by check boxes on the form. Clicking
' the make button validates the length text, rebuilds the pool in LBChar from the current check
' states, and then draws each character with a cryptographic random number generator. The pool is
' rebuilt on every click, so check-box changes made between clicks take effect. The output text
' can be copied to the clipboard with a button or by clicking the text box itself.
Imports System.Security.Cryptography

Public Class Form1
    ''' <summary>
    ''' Hidden list used only as the character pool and never added to the form's controls. Items
    ''' are indexed by position, so each entry is one character and every entry has equal odds.
    ''' </summary>
    Private LBChar As New ListBox
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        InitializeToolTipList()
    End Sub
    Sub InitializeToolTipList()
        ToolTip1.SetToolTip(CBExclamation, "感嘆符,エクスクラメーションマーク")
        ToolTip1.SetToolTip(CBQuestion, "疑問符,クエスチョンマーク")
        ToolTip1.SetToolTip(CBSharp, "シャープ")
        ToolTip1.SetToolTip(CBAmpersand, "アンパサンド")
        ToolTip1.SetToolTip(CBParenthesisL, "丸括弧開き,左小括弧")
        ToolTip1.SetToolTip(CBParenthesisR, "丸括弧閉じ,右小括弧")
        ToolTip1.SetToolTip(CBSquareBracketL, "左大括弧,四角括弧開き")
        ToolTip1.SetToolTip(CBSquareBracketR, "右大括弧,四角括弧閉じ")
        ToolTip1.SetToolTip(CBBraceL, "左中括弧,波括弧開き")
        ToolTip1.SetToolTip(CBBraceR, "右中括弧,波括弧閉じ")
        ToolTip1.SetToolTip(CBInequalL, "不等号(より小),小なり,less than")
        ToolTip1.SetToolTip(CBInequalR, "不等号(より大),大なり,greater than")
        ToolTip1.SetToolTip(CBPlus, "プラス,正符号")
        ToolTip1.SetToolTip(CBMinus, "マイナス,ハイフン,負符号")
        ToolTip1.SetToolTip(CBAsterisk, "アスタリスク")
        ToolTip1.SetToolTip(CBSlash, "スラッシュ,斜線")
        ToolTip1.SetToolTip(CBEqual, "等号,イコール")
        ToolTip1.SetToolTip(CBUnderline, "アンダーライン")
        ToolTip1.SetToolTip(CBVerticalBar, "縦線,パイプライン")
        ToolTip1.SetToolTip(CBHat, "ハットアクサンシルコンフレックス,カレット")
        ToolTip1.SetToolTip(CBDollar, "ドル記号")
        ToolTip1.SetToolTip(CBYen, "円記号")
        ToolTip1.SetToolTip(CBAt, "アットマーク,単価記号")
        ToolTip1.SetToolTip(CBPercent, "パーセント")
        ToolTip1.SetToolTip(CBPeriod, "ピリオド,ドット")
        ToolTip1.SetToolTip(CBComma, "コンマ")
        ToolTip1.SetToolTip(CBColon, "コロン")
        ToolTip1.SetToolTip(CBSemiColon, "セミコロン")
        ToolTip1.SetToolTip(CBApostrophe, "アポストロフィー,アクサンテギュ")
        ToolTip1.SetToolTip(CBDoubleQuotation, "引用符,ダブルクォーテーション,ダブルクォート")
        ToolTip1.SetToolTip(CBBackApostrophe, "バッククォート,アクサングラーブ")
        ToolTip1.SetToolTip(CBTilde, "チルダ")
        ToolTip1.SetToolTip(TBOutput, "クリックすると生成されたパスワードはクリップボードにコピーされます。")
    End Sub
    ''' <summary>
    ''' Sets all 35 options, which are digits, lowercase, uppercase and the 32 symbols, to the same
    ''' state. Symbols added to the pool must also be added here.
    ''' </summary>
    Sub CBAllCheck(ByVal Flag As Boolean)
        CBNum.Checked = Flag
        CBSmall.Checked = Flag
        CBBig.Checked = Flag
        CBExclamation.Checked = Flag
        CBQuestion.Checked = Flag
        CBSharp.Checked = Flag
        CBAmpersand.Checked = Flag
        CBParenthesisL.Checked = Flag
        CBParenthesisR.Checked = Flag
        CBSquareBracketL.Checked = Flag
        CBSquareBracketR.Checked = Flag
        CBBraceL.Checked = Flag
        CBBraceR.Checked = Flag
        CBInequalL.Checked = Flag
        CBInequalR.Checked = Flag
        CBPlus.Checked = Flag
        CBMinus.Checked = Flag
        CBAsterisk.Checked = Flag
        CBSlash.Checked = Flag
        CBEqual.Checked = Flag
        CBUnderline.Checked = Flag
        CBVerticalBar.Checked = Flag
        CBHat.Checked = Flag
        CBDollar.Checked = Flag
        CBYen.Checked = Flag
        CBAt.Checked = Flag
        CBPercent.Checked = Flag
        CBPeriod.Checked = Flag
        CBComma.Checked = Flag
        CBColon.Checked = Flag
        CBSemiColon.Checked = Flag
        CBApostrophe.Checked = Flag
        CBDoubleQuotation.Checked = Flag
        CBBackApostrophe.Checked = Flag
        CBTilde.Checked = Flag
    End Sub
    Private Sub BAllCheckTrue_Click(sender As Object, e As EventArgs) Handles BAllCheckTrue.Click
        CBAllCheck(True)
    End Sub

    Private Sub BAllCheckFalse_Click(sender As Object, e As EventArgs) Handles BAllCheckFalse.Click
        CBAllCheck(False)
    End Sub
    ''' <summary>
    ''' Preset that turns every option on except the ampersand, the left brace and the less-than
    ''' sign.
    ''' </summary>
    Private Sub BPartCheck_Click(sender As Object, e As EventArgs) Handles BPartCheck.Click
        CBNum.Checked = True
        CBSmall.Checked = True
        CBBig.Checked = True
        CBExclamation.Checked = True
        CBQuestion.Checked = True
        CBSharp.Checked = True
        CBAmpersand.Checked = False
        CBParenthesisL.Checked = True
        CBParenthesisR.Checked = True
        CBSquareBracketL.Checked = True
        CBSquareBracketR.Checked = True
        CBBraceL.Checked = False
        CBBraceR.Checked = True
        CBInequalL.Checked = False
        CBInequalR.Checked = True
        CBPlus.Checked = True
        CBMinus.Checked = True
        CBAsterisk.Checked = True
        CBSlash.Checked = True
        CBEqual.Checked = True
        CBUnderline.Checked = True
        CBVerticalBar.Checked = True
        CBHat.Checked = True
        CBDollar.Checked = True
        CBYen.Checked = True
        CBAt.Checked = True
        CBPercent.Checked = True
        CBPeriod.Checked = True
        CBComma.Checked = True
        CBColon.Checked = True
        CBSemiColon.Checked = True
        CBApostrophe.Checked = True
        CBDoubleQuotation.Checked = True
        CBBackApostrophe.Checked = True
        CBTilde.Checked = True
    End Sub

    ''' <summary>
    ''' The pool is cleared first, so repeated clicks never pile up duplicates. Entry order does not
    ''' affect fairness, because indices are drawn uniformly.
    ''' </summary>
    Sub InitializeCharListBox()
        LBChar.Items.Clear()
        AddLBCharNum()
        AddLBCharAlphaSmall()
        AddLBCharAlphaBig()
        AddLBCharKigo(CBExclamation, "!")
        AddLBCharKigo(CBQuestion, "?")
        AddLBCharKigo(CBSharp, "#")
        AddLBCharKigo(CBAmpersand, "&")
        AddLBCharKigo(CBParenthesisL, "(")
        AddLBCharKigo(CBParenthesisR, ")")
        AddLBCharKigo(CBSquareBracketL, "[")
        AddLBCharKigo(CBSquareBracketR, "]")
        AddLBCharKigo(CBBraceL, "{")
        AddLBCharKigo(CBBraceR, "}")
        AddLBCharKigo(CBInequalL, "<")
        AddLBCharKigo(CBInequalR, ">")
        AddLBCharKigo(CBPlus, "+")
        AddLBCharKigo(CBMinus, "-")
        AddLBCharKigo(CBAsterisk, "*")
        AddLBCharKigo(CBSlash, "/")
        AddLBCharKigo(CBEqual, "=")
        AddLBCharKigo(CBUnderline, "_")
        AddLBCharKigo(CBVerticalBar, "|")
        AddLBCharKigo(CBHat, "^")
        AddLBCharKigo(CBDollar, "$")
        ' In VB string literals the backslash is an ordinary character, so this adds a single
        ' backslash, and the doubled quote below adds one double quote.
        AddLBCharKigo(CBYen, "\")
        AddLBCharKigo(CBAt, "@")
        AddLBCharKigo(CBPercent, "%")
        AddLBCharKigo(CBPeriod, ".")
        AddLBCharKigo(CBComma, ",")
        AddLBCharKigo(CBColon, ":")
        AddLBCharKigo(CBSemiColon, ";")
        AddLBCharKigo(CBApostrophe, "'")
        AddLBCharKigo(CBDoubleQuotation, """")
        AddLBCharKigo(CBBackApostrophe, "`")
        AddLBCharKigo(CBTilde, "~")
    End Sub
    Sub AddLBCharNum()
        If CBNum.Checked Then
            ' Counting from 1 and subtracting 1 yields offsets 0 to 9 from "0". For example, i =
            ' 10 gives Asc("0") + 9, which is "9". The letter loops below use the same pattern
            ' over 26 codes.
            For i = 1 To 10
                LBChar.Items.Add(Chr(Asc("0") + i - 1))
            Next
        End If
    End Sub
    Sub AddLBCharAlphaSmall()
        If CBSmall.Checked Then
            For i = 1 To 26
                LBChar.Items.Add(Chr(Asc("a") + i - 1))
            Next
        End If
    End Sub
    Sub AddLBCharAlphaBig()
        If CBBig.Checked Then
            For i = 1 To 26
                LBChar.Items.Add(Chr(Asc("A") + i - 1))
            Next
        End If
    End Sub
    ''' <summary>
    ''' CB is only read, so passing it ByRef has no effect on the caller's control.
    ''' </summary>
    Sub AddLBCharKigo(ByRef CB As CheckBox, ByVal Kigo As String)
        If CB.Checked Then
            LBChar.Items.Add(Kigo)
        End If
    End Sub

    Sub GeneratePassword()
        Dim CharLength As Integer
        ' The output is cleared before parsing, so an overflowing length also wipes the previous
        ' password.
        TBOutput.Text = ""
        Using Rng As RandomNumberGenerator = RandomNumberGenerator.Create()
            ' IsNumeric also accepts forms such as "2.5", which CInt rounds. A length of zero or
            ' below leaves the output empty. A number beyond the Integer range is reported.
            Try
                CharLength = CInt(TBNumLength.Text)
            Catch ex As OverflowException
                MsgBox("[文字数(桁数)の指定]において,桁数が扱える範囲を超えています。", vbCritical, "エラー")
                Exit Sub
            End Try
            ' Each pass appends one pool character. The caller has already ensured the pool is not
            ' empty.
            For Num = 1 To CharLength
                TBOutput.Text &= LBChar.Items(SecureRandomIndex(Rng, LBChar.Items.Count))
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Rejection sampling keeps the index uniform. Limit is the largest multiple of Count not above
    ''' UInteger.MaxValue, and draws at or above it are retried. For Count = 94, which is every
    ''' option checked, MaxValue Mod 94 = 41 and Limit = 4294967254, so each residue has exactly
    ''' 45691141 accepted values. Count must be positive, or the Mod divides by zero.
    ''' </summary>
    Private Function SecureRandomIndex(ByVal Rng As RandomNumberGenerator, ByVal Count As Integer) As Integer
        Dim Buffer(3) As Byte
        Dim Limit As UInteger = UInteger.MaxValue - (UInteger.MaxValue Mod CUInt(Count))
        Dim Value As UInteger
        Do
            Rng.GetBytes(Buffer)
            ' Byte order does not matter here, since any order of four random bytes is equally
            ' random.
            Value = BitConverter.ToUInt32(Buffer, 0)
        Loop While Value >= Limit
        Return CInt(Value Mod CUInt(Count))
    End Function

    Private Sub BMakePassword_Click(sender As Object, e As EventArgs) Handles BMakePassword.Click
        ' The checks run in a fixed order: empty text, then non-numeric text, then an empty pool.
        ' Only input that passes all three reaches GeneratePassword.
        If Len(TBNumLength.Text) = 0 Then
            MsgBox("[文字数(桁数)の指定]において,生成するパスワードの桁数の指定がされていません。", vbCritical, "エラー")
            Exit Sub
        End If
        If Not IsNumeric(TBNumLength.Text) Then
            MsgBox("[文字数(桁数)の指定]において,数字以外の文字が入力されています。数字を入力してください。", vbCritical, "エラー")
            Exit Sub
        End If
        ' The pool must be rebuilt before its count is tested, because the count reflects the
        ' check boxes at this moment.
        InitializeCharListBox()
        If LBChar.Items.Count = 0 Then
            MsgBox("文字種が選択されていません。", vbCritical, "エラー")
        Else
            GeneratePassword()
        End If
    End Sub

    Sub ClipCopyCore()
        ' The empty case is skipped because Clipboard.SetText rejects an empty string with an
        ' exception.
        If Len(TBOutput.Text) = 0 Then
            Exit Sub
        Else
            Clipboard.SetText(TBOutput.Text)
        End If
    End Sub
    Private Sub BClipCopy_Click(sender As Object, e As EventArgs) Handles BClipCopy.Click
        ClipCopyCore()
    End Sub
    Private Sub TBOutput_Click(sender As Object, e As EventArgs) Handles TBOutput.Click
        ClipCopyCore()
    End Sub

    Private Sub TBNumLength_Click(sender As Object, e As EventArgs) Handles TBNumLength.Click
        TBNumLength.Focus()
        ' InputBox returns an empty string on Cancel, so cancelling clears the length. The next
        ' make click then reports the missing length.
        TBNumLength.Text = InputBox("桁数を数字で入力してください。", "生成するパスワードの桁数の指定", "")
    End Sub
End Class
