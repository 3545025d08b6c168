''' <summary>
''' Drives a live Form1 through its buttons, check boxes and text boxes, then checks the resulting
''' output text, clipboard contents and message boxes. xUnit makes a new instance for each test, so
''' each test gets its own form, shown in the constructor and disposed afterwards. Dialogs that
''' block the UI thread are answered from inside their own modal loop by WithDialog. Make uses it to
''' read a message box's text, and one test uses it to fill an input box. Password builds on Make
''' for the success case, requiring no message and an output of exactly the requested length.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly Form As New PasswordMaker.Form1

    Public Sub New()
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub

    Private ReadOnly Property CheckBoxes As IEnumerable(Of CheckBox)
        Get
            ' The check boxes sit in two containers, so both control collections are joined, and
            ' the count of 35 asserted later covers both.
            Return Form.GroupBox1.Controls.OfType(Of CheckBox).Concat(Form.TableLayoutPanel1.Controls.OfType(Of CheckBox))
        End Get
    End Property

    Private Shared Sub RaiseClick(Target As Control)
        ' OnClick is protected, so reflection is used to raise Click on controls with no
        ' PerformClick, such as text boxes.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, {EventArgs.Empty})
    End Sub

    ' Runs Click; a timer that ticks inside the modal loop hands the open dialog to Answer.
    Private Shared Sub WithDialog(Click As Action, Answer As Action(Of Form))
        Using Ticker As New Timer With {.Interval = 50}
            AddHandler Ticker.Tick, Sub()
                                        ' Until a modal form is open, the tick returns early and
                                        ' the timer keeps running.
                                        Dim Dialog = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(F) F.Modal)
                                        If Dialog Is Nothing Then Return
                                        ' Stopping first keeps a later tick from handing the same
                                        ' dialog to Answer while it is being closed.
                                        Ticker.Stop()
                                        Answer(Dialog)
                                    End Sub
            Ticker.Start()
            ' Click returns only after the dialog closes, and the modal loop keeps pumping
            ' messages so the timer can tick meanwhile.
            Click()
        End Using
    End Sub

    ' Clicks BMakePassword with the given length and returns the message box's text, or Nothing.
    Private Function Make(Length As String) As String
        Dim Message As String = Nothing
        Form.TBNumLength.Text = Length
        WithDialog(AddressOf Form.BMakePassword.PerformClick,
                   Sub(Dialog)
                       ' The text is read by reflection from a non-public instance field of the
                       ' dialog's own type.
                       Message = CStr(Dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Dialog))
                       Dialog.Close()
                   End Sub)
        ' Message stays Nothing when no modal dialog appears during Click, which Password treats
        ' as success.
        Return Message
    End Function

    Private Function Password(Length As Integer) As String
        Assert.Null(Make(CStr(Length)))
        Assert.Equal(Length, Form.TBOutput.TextLength)
        Return Form.TBOutput.Text
    End Function

    <Fact>
    Public Sub StartSetsIconAndToolTips()
        Assert.Equal("PasswordMaker", Form.Text)
        Assert.Equal(16, Form.Icon.Width)
        Assert.Equal("円記号", Form.ToolTip1.GetToolTip(Form.CBYen))
        Assert.Contains("コピー", Form.ToolTip1.GetToolTip(Form.TBOutput))
    End Sub

    <Fact>
    Public Sub AllCheckTrueUsesTheNinetyFourCharacters()
        Form.BAllCheckTrue.PerformClick()
        Assert.Equal(35, CheckBoxes.Count(Function(CB) CB.Checked))
        ' Codes 33 through 126 are printable ASCII without space, which is 94 characters.
        Assert.All(Password(200), Sub(C) Assert.InRange(AscW(C), 33, 126))
    End Sub

    <Fact>
    Public Sub AllCheckFalseLeavesNothingToGenerate()
        Form.BAllCheckTrue.PerformClick()
        Form.BAllCheckFalse.PerformClick()
        Assert.DoesNotContain(CheckBoxes, Function(CB) CB.Checked)
        Assert.Equal("文字種が選択されていません。", Make("10"))
        Assert.Equal("", Form.TBOutput.Text)
    End Sub

    <Fact>
    Public Sub PartCheckLeavesOutAmpersandBraceAndLessThan()
        Form.BPartCheck.PerformClick()
        Assert.Equal(-1, Password(500).IndexOfAny("&{<".ToCharArray()))
    End Sub

    <Fact>
    Public Sub LengthBoxTakesTheInputBoxAnswer()
        WithDialog(Sub() RaiseClick(Form.TBNumLength),
                   Sub(Dialog)
                       Dialog.Controls.OfType(Of TextBox).Single().Text = "12"
                       Dialog.Controls.OfType(Of Button).First(Function(B) B.Text = "OK").PerformClick()
                   End Sub)
        Assert.Equal("12", Form.TBNumLength.Text)
        WithDialog(Sub() RaiseClick(Form.TBNumLength),
                   Sub(Dialog) Dialog.Controls.OfType(Of Button).First(Function(B) B.Text = "Cancel").PerformClick())
        ' Cancel writes an empty string back instead of keeping the earlier 12.
        Assert.Equal("", Form.TBNumLength.Text)
    End Sub

    <Fact>
    Public Sub DigitsOnlyGivesEveryDigitAndNothingElse()
        Form.BAllCheckTrue.PerformClick()
        Password(1)
        Form.BAllCheckFalse.PerformClick()
        Form.CBNum.Checked = True
        ' With 200 draws from ten digits, the chance that any digit is missing is about 10 ×
        ' 0.9^200, under one in a hundred million.
        Dim Digits = Password(200).Distinct().OrderBy(Function(C) C)
        Assert.Equal("0123456789", String.Concat(Digits))
    End Sub

    <Fact>
    Public Sub CopyPutsThePasswordOnTheClipboard()
        Form.BAllCheckTrue.PerformClick()
        Dim Made = Password(8)
        Form.BClipCopy.PerformClick()
        Assert.Equal(Made, Clipboard.GetText())
        Clipboard.SetText("other")
        ' Clicking the output box copies as well, replacing the text just placed on the clipboard.
        RaiseClick(Form.TBOutput)
        Assert.Equal(Made, Clipboard.GetText())
        ' Length zero gives an empty output and no message, and copying afterwards leaves the
        ' earlier password on the clipboard.
        Password(0)
        Form.BClipCopy.PerformClick()
        Assert.Equal(Made, Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub MissingOrNonNumericLengthIsRefused()
        Form.BAllCheckTrue.PerformClick()
        Assert.Contains("指定がされていません", Make(""))
        Assert.Contains("数字以外", Make("abc"))
        ' A refused length leaves the output box empty.
        Assert.Equal("", Form.TBOutput.Text)
    End Sub
End Class
