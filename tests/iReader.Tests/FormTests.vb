<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class FormTests
    ''' <summary>
    ''' Each test gets a fresh main form, shown so that its handles exist and its events fire, with
    ''' the voice checkbox set before any reading happens.
    ''' </summary>
    Private Shared Function ShownForm(ByVal voice As Boolean) As iReader.frmiReader
        Dim f As New iReader.frmiReader()
        f.Show()
        f.chk_Voice.Checked = voice
        Return f
    End Function

    ''' <summary>
    ''' Raises KeyPress on the number field through the protected OnKeyPress, as typing would; the
    ''' result is true when a handler marked the key as handled, so it never reaches the text.
    ''' </summary>
    Private Shared Function KeyIsRefused(ByVal f As iReader.frmiReader, ByVal key As Char) As Boolean
        Dim args As New KeyPressEventArgs(key)
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.txtNum, {args})
        Return args.Handled
    End Function

    ' Closes the message boxes that the form shows while the returned timer runs. Closing a main
    ' form would end the whole process.
    Private Shared Function MessageCloser() As Timer
        Dim closer As New Timer With {.Interval = 500}
        ' The form list is copied before any form is closed, because closing changes OpenForms
        ' while it is being enumerated; every instance of the main form is left open.
        AddHandler closer.Tick, Sub() Application.OpenForms.Cast(Of Form)().Where(Function(m) TypeOf m IsNot iReader.frmiReader).ToList().ForEach(Sub(m) m.Close())
        closer.Start()
        Return closer
    End Function

    <Fact>
    Public Sub ReadButtonWritesTheAmountInWords()
        Dim f = ShownForm(False)
        f.txtNum.Text = "1234.5"
        f.btnRead.PerformClick()
        ' Worked example: 1234.5 splits into 1234 dinars and a fraction read in thousandths, so .5
        ' becomes 500 dirhams.
        Assert.Equal("فقط  ألف و مائتان و أربعة و ثلاثون دينار و خمسمائة  درهم لاغير", f.lblNum.Text)
    End Sub

    <Fact>
    Public Sub EnterInTheFieldReadsLikeTheButton()
        Dim f = ShownForm(False)
        f.txtNum.Text = "2000011"
        ' Enter must be consumed and must read the field just as the button does; 2000011 splits
        ' into two millions and eleven.
        Assert.True(KeyIsRefused(f, ControlChars.Cr))
        Assert.Equal("فقط  مليونان و أحدعشر دينار و صفر درهم لاغير", f.lblNum.Text)
    End Sub

    <Fact>
    Public Sub EmptyFieldReadsAsZero()
        Dim f = ShownForm(False)
        f.txtNum.Text = "."
        f.btnRead.PerformClick()
        ' A lone dot and an empty field both give the short zero form, without the closing words
        ' of a non-zero amount.
        Assert.Equal("صفردينار", f.lblNum.Text)
        f.txtNum.Text = ""
        f.btnRead.PerformClick()
        Assert.Equal("صفردينار", f.lblNum.Text)
    End Sub

    <Fact>
    Public Sub KeyPressLetsThroughOnlyDigitsOneDotAndBackspace()
        Dim f = ShownForm(False)
        f.txtNum.Text = "12.5"
        For Each c In {"7"c, ControlChars.Back, "."c, "a"c}
            ' The field already holds a dot, so a second dot is refused, as is a letter, while a
            ' digit and backspace pass.
            Assert.Equal(c = "."c Or c = "a"c, KeyIsRefused(f, c))
        Next
    End Sub

    <Fact>
    Public Sub CopyPutsTheWordsOnTheClipboard()
        Dim f = ShownForm(False)
        f.lblNum.Text = "فقط أحدعشر دينار"
        ' The timer runs on the UI thread, so its ticks still arrive while a modal message box
        ' from the click is waiting.
        Dim closer = MessageCloser()
        f.Button3.PerformClick()
        closer.Stop()
        Assert.Equal("فقط أحدعشر دينار", Clipboard.GetText())
        f.lblNum.Text = ""
        ' This click runs without the closer, so it is expected to return without waiting on any
        ' message box.
        f.Button3.PerformClick()
        Assert.Equal("فقط أحدعشر دينار", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub AboutButtonOpensTheAboutWindow()
        Dim f = ShownForm(False)
        f.Button1.PerformClick()
        ' Single fails if the click opened no About window or more than one.
        Dim about = Application.OpenForms.OfType(Of iReader.frmAbout)().Single()
        Assert.True(about.Visible)
        Assert.Equal("iReader v" & GetType(iReader.frmAbout).Assembly.GetName().Version.ToString, about.lblTitle.Text)
        about.btnClose.PerformClick()
        Assert.Empty(Application.OpenForms.OfType(Of iReader.frmAbout)())
    End Sub

    <Fact>
    Public Sub VoiceReadsToTheEndAndFreesTheButton()
        Dim f = ShownForm(True)
        f.txtNum.Text = "25"
        f.btnRead.PerformClick()
        Assert.Equal("فقط خمسة و عشرون دينار و صفر درهم لاغير", f.lblNum.Text)
        ' With voice on, the click returns only after playback, and the button must be enabled
        ' again by then.
        Assert.True(f.btnRead.Enabled)
        ' Above the limit, Enter shows a message and reads zero aloud.
        Dim closer = MessageCloser()
        f.txtNum.Text = "1234567890123"
        KeyIsRefused(f, ControlChars.Cr)
        closer.Stop()
        ' Once the message is closed and zero has been spoken, the field is expected to be
        ' emptied.
        Assert.Equal("", f.txtNum.Text)
        Assert.True(f.btnRead.Enabled)
    End Sub
End Class
