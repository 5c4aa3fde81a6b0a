Public Class FormTests
    Private Shared Function ShownForm(ByVal voice As Boolean) As iReader.frmiReader
        Dim f As New iReader.frmiReader()
        f.Show()
        f.chk_Voice.Checked = voice
        Return f
    End Function

    <Fact>
    Public Sub ReadButtonWritesTheAmountInWords()
        Dim f = ShownForm(False)
        f.txtNum.Text = "1234.5"
        f.btnRead.PerformClick()
        Assert.Equal("فقط  ألف و مائتان و أربعة و ثلاثون دينار و خمسمائة  درهم لاغير", f.lblNum.Text)
    End Sub

    <Fact>
    Public Sub EnterInTheFieldReadsLikeTheButton()
        Dim f = ShownForm(False)
        f.txtNum.Text = "2000011"
        Dim onKeyPress = GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim args As New KeyPressEventArgs(ChrW(13))
        onKeyPress.Invoke(f.txtNum, {args})
        Assert.True(args.Handled)
        Assert.Equal("فقط  مليونان و أحدعشر دينار و صفر درهم لاغير", f.lblNum.Text)
    End Sub

    <Fact>
    Public Sub EmptyFieldReadsAsZero()
        Dim f = ShownForm(False)
        f.txtNum.Text = ""
        f.btnRead.PerformClick()
        Assert.Equal("صفردينار", f.lblNum.Text)
    End Sub

    <Fact>
    Public Sub KeyPressLetsThroughOnlyDigitsOneDotAndBackspace()
        Dim f = ShownForm(False)
        f.txtNum.Text = "12.5"
        Dim onKeyPress = GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For Each c In {"7"c, ChrW(8), "."c, "a"c}
            Dim args As New KeyPressEventArgs(c)
            onKeyPress.Invoke(f.txtNum, {args})
            Assert.Equal(c = "."c Or c = "a"c, args.Handled)
        Next
    End Sub

    <Fact>
    Public Sub CopyWithNoWordsDoesNothing()
        Dim f = ShownForm(False)
        f.lblNum.Text = ""
        f.Button3.PerformClick()
        Assert.Equal("", f.lblNum.Text)
    End Sub

    <Fact>
    Public Sub AboutButtonOpensTheAboutWindow()
        Dim f = ShownForm(False)
        f.Button1.PerformClick()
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
        Assert.True(f.btnRead.Enabled)
    End Sub
End Class
