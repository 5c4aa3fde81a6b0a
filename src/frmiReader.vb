''' <summary>
''' Turns the amount typed in txtNum into Arabic currency wording in dinars and dirhams, shows it in
''' lblNum and, when chk_Voice is checked, plays one sound resource per word. Both the Read button
''' and the Enter key go through iRead, which calls NumToTxt. NumToTxt words the integer part in
''' groups of three digits and hands the three fraction digits to FracToTxt, which repeats the same
''' group logic to word them as a whole number. The text in txtNum is shared state: NumToTxt may
''' reset it to zero and re-enter iRead, and iRead blanks it after reading zero, which tells the
''' outer call to stop. Other handlers pin the window size, filter keystrokes, copy the wording to
''' the clipboard and end the program.
''' </summary>
Public Class frmiReader
    Private Sub btnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead.Click
        ' Empty or non-numeric input, such as a lone dot, is read as zero because CDbl throws on it.
        If Not IsNumeric(txtNum.Text) Then txtNum.Text = "0"
        ' The ceiling here matches the one in NumToTxt: twelve integer digits and three decimals,
        ' which is the width of its format mask.
        If CDbl(txtNum.Text) > 999999999999.999 Then
            MsgBox("لا يمكنني قراءة هذا العدد", vbMsgBoxRight + vbInformation, "!خطأ")
            txtNum.Text = "0" : Exit Sub
        End If
        iRead()
    End Sub
    ''' <summary>
    ''' Words are taken from lblNum split on single spaces, so doubled spaces give empty entries,
    ''' which the loop skips. Phrases joined without a space, such as the eleven, twelve and
    ''' zero-dinar words, stay one entry and are looked up as one sound resource of that name.
    ''' </summary>
    Private Sub iRead()
        Dim Words() As String
        Dim i As Integer
        If Not IsNumeric(txtNum.Text) Then txtNum.Text = 0
        lblNum.Text = NumToTxt(CDbl(txtNum.Text))
        ' An empty box here means that NumToTxt met a number above the limit and its own iRead
        ' has already read zero aloud.
        If chk_Voice.Checked = False Or txtNum.Text = "" Then Exit Sub
        ' Clearing a zero leaves an empty box for the next entry and is also the signal the check
        ' above reads after a re-entrant call.
        If CDbl(txtNum.Text) = 0 Then txtNum.Text = ""
        ' Lets the form repaint lblNum before playback blocks the UI thread.
        Application.DoEvents()
        Words = lblNum.Text.Split(" ")
        Application.DoEvents()
        ' Stays disabled for the whole reading, so neither the button nor Enter, which tests
        ' btnRead.Enabled, can start a second reading while DoEvents pumps messages.
        btnRead.Enabled = False
        For i = 0 To UBound(Words)
            If Words(i) = "" Or Words(i) = "0" Then Continue For
            ' WaitToComplete blocks until each clip ends, so the words play in order; DoEvents
            ' after each clip keeps the window responsive between them.
            My.Computer.Audio.Play(My.Resources.ResourceManager.GetObject(Words(i)), AudioPlayMode.WaitToComplete)
            Application.DoEvents()
        Next
        btnRead.Enabled = True
    End Sub
    ''' <summary>
    ''' Builds the leading phrase, the integer part by groups with scale words, the dinar word, a
    ''' conjunction, the fraction worded by FracToTxt, the dirham word and the closing word.
    ''' Negative input is read by its absolute value under a different leading phrase. Above the
    ''' limit it warns, resets txtNum, reads zero aloud through iRead and returns the wording of
    ''' zero.
    ''' </summary>
    Function NumToTxt(ByVal TheNo As Double) As String
        Dim U(9) As String, T(9) As String, D(9) As String
        ' Thout, Million, Milliar and Ones start as Nothing, which VB's string = and & treat as an
        ' empty string, so a zero group adds nothing below. i is a String that is converted
        ' implicitly when used as an array index.
        Dim Thout, Million, Milliar As String, Ones As String, a, i As String, Fr As String
        Dim Z As Integer
        Dim ClosingWord As String = ""
        Dim Dinar As String = ""
        Dim HundredsWord As String = ""
        Dim OnesWord As String = ""
        Dim TensWord As String = ""
        Dim ElevenWord As String = ""
        Dim And_ As String = ""
        Dim Dirham As String = ""
        Dim GroupDigits As String = ""
        Dim LeadingPhrase As String = ""
        Dim Hundret As String = ""
        Dim TwelveWord As String = ""
        Dim RetunedValue As String = ""

        If TheNo > 999999999999.999 Then
            MsgBox("الحد الأقصى 12 خانة", vbMsgBoxRight + vbInformation, "!خطأ")
            txtNum.Text = "0"
            RetunedValue = NumToTxt(0)
            TheNo = 0
            iRead()
        Else
            If TheNo < 0 Then
                TheNo = TheNo * -1
                LeadingPhrase = "يتبقى لكم "
            Else
                LeadingPhrase = "فقط "
            End If
            ClosingWord = " لاغير"
            Dinar = "دينار"
            Dirham = " درهم"
            ' Zero returns early as one unspaced word, with no leading or closing phrase, so iRead
            ' plays it as a single resource.
            If TheNo = 0 Then
                RetunedValue = "صفردينار" : GoTo Retuer
            End If
            And_ = " و "
            U(0) = "" : U(1) = "مائة" : U(2) = "مائتان" : U(3) = "ثلاثمائة"
            U(4) = "أربعمائة" : U(5) = "خمسمائة" : U(6) = "ستمائة" : U(7) = "سبعمائة"
            U(8) = "ثمانمائة" : U(9) = "تسعمائة"

            ' T(1) keeps a leading space so that a ones word followed by it reads as two words; 13
            ' gives the three word, a space, then the ten word.
            T(0) = "" : T(1) = " عشر" : T(2) = "عشرون" : T(3) = "ثلاثون"
            T(4) = "أربعون" : T(5) = "خمسون" : T(6) = "ستون" : T(7) = "سبعون"
            T(8) = "ثمانون" : T(9) = "تسعون"

            D(0) = "" : D(1) = "واحد" : D(2) = "اثنان" : D(3) = "ثلاثة"
            D(4) = "أربعة" : D(5) = "خمسة" : D(6) = "ستة" : D(7) = "سبعة"
            D(8) = "ثمانية" : D(9) = "تسعة"

            ' The mask always gives 16 characters: 12 zero-padded integer digits, a dot and 3
            ' decimals rounded by Format. For example, 1234.5 becomes 000000001234.500 and Fr is
            ' 500, so the fraction is worded as a count from 0 to 999, and .5 reads as five
            ' hundred dirhams.
            a = Format(TheNo, "000000000000.000")
            Fr = Strings.Right(a, 3)
            ' Z values of 0, 3, 6 and 9 take the billions, millions, thousands and units groups
            ' from string positions 1, 4, 7 and 10; only those four passes are stored by the
            ' branches below.
            For Z = 0 To 15 Step 3
                If Z < 12 Then
                    GroupDigits = Mid(a, Z + 1, 3)
                Else
                    GroupDigits = "0" & Mid(a, Z + 2, 3)
                End If

                ' An all-zero group is skipped, which leaves its part empty and drops its scale
                ' word.
                If CDbl(Mid(GroupDigits, 1, 3)) > 0 Then
                    ' The digit strings index the tables directly: the hundreds digit into U, the
                    ' ones digit into D and the tens digit into T. These three words are
                    ' reassigned on every pass. ElevenWord and TwelveWord keep their values
                    ' between passes, but they are read only when the group ends in 11 or 12,
                    ' which sets them first.
                    i = Mid(GroupDigits, 1, 1) : HundredsWord = U(i)
                    i = Mid(GroupDigits, 3, 1) : OnesWord = D(i)
                    i = Mid(GroupDigits, 2, 1) : TensWord = T(i)
                    If CDbl(Mid(GroupDigits, 2, 2)) = 11 Then ElevenWord = "أحدعشر"
                    If CDbl(Mid(GroupDigits, 2, 2)) = 12 Then TwelveWord = "اثناعشر"
                    If CDbl(Mid(GroupDigits, 2, 2)) = 10 Then TensWord = "عشرة"
                    ' Arabic puts ones before tens, so the conjunction follows the hundreds word
                    ' whenever anything comes after it, and follows the ones word only when the
                    ' tens digit is 2 or more. For 125 this gives hundred, and, five, and, twenty.
                    If CDbl(Mid(GroupDigits, 1, 1)) > 0 And CDbl(Mid(GroupDigits, 2, 2)) > 0 Then HundredsWord = HundredsWord & And_
                    If CDbl(Mid(GroupDigits, 3, 1)) > 0 And CDbl(Mid(GroupDigits, 2, 1)) > 1 Then OnesWord = OnesWord & And_
                    Hundret = HundredsWord & OnesWord & TensWord

                    ' Eleven and twelve replace the ones-plus-tens form, and the hundreds word,
                    ' already carrying its conjunction, is kept in front; 112 gives hundred, and,
                    ' twelve.
                    If CDbl(Mid(GroupDigits, 3, 1)) = 1 And CDbl(Mid(GroupDigits, 2, 1)) = 1 Then
                        Hundret = HundredsWord & ElevenWord
                        If CDbl(Mid(GroupDigits, 1, 1)) = 0 Then Hundret = ElevenWord
                    End If

                    If CDbl(Mid(GroupDigits, 3, 1)) = 2 And CDbl(Mid(GroupDigits, 2, 1)) = 1 Then
                        Hundret = HundredsWord & TwelveWord
                        If CDbl(Mid(GroupDigits, 1, 1)) = 0 Then Hundret = TwelveWord
                    End If

                    ' A group above 10 takes the singular scale word after its number, and 3 to 10
                    ' take the plural. For 1 and 2 the number words are dropped, leaving only the
                    ' bare singular or the dual.
                    If Z = 0 And Hundret <> "" Then
                        If CDbl(Mid(GroupDigits, 1, 3)) > 10 Then
                            Milliar = Hundret & " مليار"
                        Else
                            Milliar = Hundret & " مليارات"
                            If CDbl(Mid(GroupDigits, 1, 3)) = 1 Then Milliar = " مليار"
                            If CDbl(Mid(GroupDigits, 1, 3)) = 2 Then Milliar = " ملياران"
                        End If
                    End If

                    If Z = 3 And Hundret <> "" Then
                        If CDbl(Mid(GroupDigits, 1, 3)) > 10 Then
                            Million = Hundret & " مليون"
                        Else
                            Million = Hundret & " ملايين"
                            If CDbl(Mid(GroupDigits, 1, 3)) = 1 Then Million = " مليون"
                            If CDbl(Mid(GroupDigits, 1, 3)) = 2 Then Million = " مليونان"
                        End If
                    End If

                    If Z = 6 And Hundret <> "" Then
                        If CDbl(Mid(GroupDigits, 1, 3)) > 10 Then
                            Thout = Hundret & " ألف"
                        Else
                            Thout = Hundret & " آلاف"
                            ' In this branch the group is at most 10, so testing the ones digit
                            ' picks the same 1 and 2 cases as testing the whole group would; for
                            ' 10 the ones digit is 0 and the plural stays.
                            If CDbl(Mid(GroupDigits, 3, 1)) = 1 Then Thout = " ألف"
                            If CDbl(Mid(GroupDigits, 3, 1)) = 2 Then Thout = " ألفان"
                        End If
                    End If

                    If Z = 9 And Hundret <> "" Then Ones = Hundret
                End If
            Next
            ' A conjunction is added to a part only when a later part is present; 2,005,000 gives
            ' the million dual, and, five thousands, with nothing trailing.
            If Milliar <> "" AndAlso (Million <> "" Or Thout <> "" Or Ones <> "") Then Milliar = Milliar & And_
            If Million <> "" AndAlso (Thout <> "" Or Ones <> "") Then Million = Million & And_
            If Thout <> "" AndAlso Ones <> "" Then Thout = Thout & And_
            If Fr <> "" Then
                If Milliar <> "" Or Million <> "" Or Thout <> "" Or Ones <> "" Then
                    ' With any integer part, the fraction always follows, including zero dirhams,
                    ' because FracToTxt(0) returns the zero word. With no integer part only the
                    ' fraction is read; 0.25 gives the leading phrase, two hundred and fifty,
                    ' dirham and the closing word.
                    RetunedValue = LeadingPhrase & Milliar & Million & Thout & Ones & " " & Dinar & And_ & FracToTxt(CDbl(Fr)) & Dirham & ClosingWord
                Else
                    RetunedValue = LeadingPhrase & FracToTxt(CDbl(Fr)) & Dirham & ClosingWord
                End If
            Else
                RetunedValue = LeadingPhrase & Milliar & Million & Thout & Ones & Dinar & ClosingWord
            End If
        End If
' This is the shared exit for the zero shortcut, and every path sets RetunedValue before reaching
' it.
Retuer:
        NumToTxt = RetunedValue
    End Function
    ''' <summary>
    ''' Words a number the same way as NumToTxt but without a leading phrase, currency word or
    ''' closing word, and returns the zero word alone for zero. NumToTxt passes it only the three
    ''' fraction digits, so only the units group, 0 to 999, is ever nonzero here.
    ''' </summary>
    Function FracToTxt(ByVal TheNo As Double) As String
        Dim U(9) As String, T(9) As String, D(9) As String
        Dim Thout, Million, Milliar As String, Ones As String, a, i As String, Fr As String
        Dim Z As Integer
        Dim ClosingWord As String = ""
        Dim Dinar As String = ""
        Dim HundredsWord As String = ""
        Dim OnesWord As String = ""
        Dim TensWord As String = ""
        Dim ElevenWord As String = ""
        Dim And_ As String = ""
        Dim Dirham As String = ""
        Dim GroupDigits As String = ""
        Dim LeadingPhrase As String = ""
        Dim Hundret As String = ""
        Dim TwelveWord As String = ""
        Dim RetunedValue As String = ""
        If TheNo > 999999999999.999 Then
            MsgBox("الحد الأقصى 12 خانة", vbMsgBoxRight + vbInformation, "!خطأ")
            RetunedValue = 0 : txtNum.Text = "0" : TheNo = 0
            iRead()
        Else
            If TheNo < 0 Then TheNo = TheNo * -1
            If TheNo = 0 Then
                RetunedValue = "صفر" : GoTo Retuer
            End If
            And_ = " و "
            U(0) = "" : U(1) = "مائة" : U(2) = "مائتان" : U(3) = "ثلاثمائة"
            U(4) = "أربعمائة" : U(5) = "خمسمائة" : U(6) = "ستمائة" : U(7) = "سبعمائة"
            U(8) = "ثمانمائة" : U(9) = "تسعمائة"

            T(0) = "" : T(1) = " عشر" : T(2) = "عشرون" : T(3) = "ثلاثون"
            T(4) = "أربعون" : T(5) = "خمسون" : T(6) = "ستون" : T(7) = "سبعون"
            T(8) = "ثمانون" : T(9) = "تسعون"

            D(0) = "" : D(1) = "واحد" : D(2) = "اثنان" : D(3) = "ثلاثة"
            D(4) = "أربعة" : D(5) = "خمسة" : D(6) = "ستة" : D(7) = "سبعة"
            D(8) = "ثمانية" : D(9) = "تسعة"

            a = Format(TheNo, "000000000000.000")
            Fr = Strings.Right(a, 3)
            For Z = 0 To 15 Step 3
                If Z < 12 Then
                    GroupDigits = Mid(a, Z + 1, 3)
                Else
                    GroupDigits = "0" & Mid(a, Z + 2, 3)
                End If

                If CDbl(Mid(GroupDigits, 1, 3)) > 0 Then
                    i = Mid(GroupDigits, 1, 1) : HundredsWord = U(i)
                    i = Mid(GroupDigits, 3, 1) : OnesWord = D(i)
                    i = Mid(GroupDigits, 2, 1) : TensWord = T(i)
                    If CDbl(Mid(GroupDigits, 2, 2)) = 11 Then ElevenWord = "أحدعشر"
                    If CDbl(Mid(GroupDigits, 2, 2)) = 12 Then TwelveWord = "اثناعشر"
                    If CDbl(Mid(GroupDigits, 2, 2)) = 10 Then TensWord = "عشرة"
                    If CDbl(Mid(GroupDigits, 1, 1)) > 0 And CDbl(Mid(GroupDigits, 2, 2)) > 0 Then HundredsWord = HundredsWord & And_
                    If CDbl(Mid(GroupDigits, 3, 1)) > 0 And CDbl(Mid(GroupDigits, 2, 1)) > 1 Then OnesWord = OnesWord & And_
                    Hundret = HundredsWord & OnesWord & TensWord

                    If CDbl(Mid(GroupDigits, 3, 1)) = 1 And CDbl(Mid(GroupDigits, 2, 1)) = 1 Then
                        Hundret = HundredsWord & ElevenWord
                        If CDbl(Mid(GroupDigits, 1, 1)) = 0 Then Hundret = ElevenWord
                    End If

                    If CDbl(Mid(GroupDigits, 3, 1)) = 2 And CDbl(Mid(GroupDigits, 2, 1)) = 1 Then
                        Hundret = HundredsWord & TwelveWord
                        If CDbl(Mid(GroupDigits, 1, 1)) = 0 Then Hundret = TwelveWord
                    End If

                    If Z = 0 And Hundret <> "" Then
                        If CDbl(Mid(GroupDigits, 1, 3)) > 10 Then
                            Milliar = Hundret & " مليار"
                        Else
                            Milliar = Hundret & " مليارات"
                            If CDbl(Mid(GroupDigits, 1, 3)) = 2 Then Milliar = " مليار"
                            If CDbl(Mid(GroupDigits, 1, 3)) = 2 Then Milliar = " ملياران"
                        End If
                    End If

                    If Z = 3 And Hundret <> "" Then
                        If CDbl(Mid(GroupDigits, 1, 3)) > 10 Then
                            Million = Hundret & " مليون"
                        Else
                            Million = Hundret & " ملايين"
                            If CDbl(Mid(GroupDigits, 1, 3)) = 1 Then Million = " مليون"
                            If CDbl(Mid(GroupDigits, 1, 3)) = 2 Then Million = " مليونان"
                        End If
                    End If

                    If Z = 6 And Hundret <> "" Then
                        If CDbl(Mid(GroupDigits, 1, 3)) > 10 Then
                            Thout = Hundret & " ألف"
                        Else
                            Thout = Hundret & " آلاف"
                            If CDbl(Mid(GroupDigits, 3, 1)) = 1 Then Thout = " ألف"
                            If CDbl(Mid(GroupDigits, 3, 1)) = 2 Then Thout = " ألفان"
                        End If
                    End If

                    If Z = 9 And Hundret <> "" Then Ones = Hundret
                End If
            Next
            If Milliar <> "" AndAlso (Million <> "" Or Thout <> "" Or Ones <> "") Then Milliar = Milliar & And_
            If Million <> "" AndAlso (Thout <> "" Or Ones <> "") Then Million = Million & And_
            If Thout <> "" AndAlso Ones <> "" Then Thout = Thout & And_
            If Fr <> "" Then
                If Milliar <> "" Or Million <> "" Or Thout <> "" Or Ones <> "" Then
                    ' Dinar and LeadingPhrase stay empty, so the result is the group words plus
                    ' one trailing space; after NumToTxt adds the dirham word, iRead's split turns
                    ' this into an empty entry, which it skips.
                    RetunedValue = LeadingPhrase & Milliar & Million & Thout & Ones & " " & Dinar
                Else
                    RetunedValue = LeadingPhrase
                End If
            Else
                RetunedValue = LeadingPhrase & Milliar & Million & Thout & Ones & Dinar & ClosingWord
            End If
        End If
Retuer:
        FracToTxt = RetunedValue
    End Function
    ''' <summary>
    ''' End stops the whole program, so closing this form also closes frmAbout if it is open.
    ''' </summary>
    Private Sub frmiReader_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        End
    End Sub
    ''' <summary>
    ''' Show comes first so that the form is visible when txtNum takes focus, and selecting all the
    ''' text lets the first keystroke replace it.
    ''' </summary>
    Private Sub frmiReader_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Show()
        Me.Text = "iReader v" & My.Application.Info.Version.ToString
        ToolTip1.SetToolTip(chk_Voice, "أشر هنا لسماع الصوت")
        txtNum.Focus()
        txtNum.SelectionStart = 0
        txtNum.SelectionLength = txtNum.Text.Length
    End Sub
    Private Sub txtNum_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNum.KeyDown
    End Sub
    ''' <summary>
    ''' Pins the window at 400 by 475; any resize is set straight back here.
    ''' </summary>
    Private Sub frmiReader_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        Me.Width = 400 : Me.Height = 475
    End Sub
    Private Sub txtNum_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNum.KeyPress
        ' And binds tighter than Or, so a key is swallowed when it is neither Backspace nor a
        ' digit or dot, or when it is a dot and the box already holds one. Enter is swallowed too,
        ' which stops it being inserted, but the next line still acts on it.
        If Not e.KeyChar = ControlChars.Back And "0123456789.".IndexOf(e.KeyChar) = -1 Or e.KeyChar = "."c And txtNum.Text.Count(Function(c) c = "."c) > 0 Then e.Handled = True
        ' Enter calls iRead directly, so only the range check inside NumToTxt applies on this
        ' path. While a reading plays, btnRead is disabled and Enter is ignored as well.
        If e.KeyChar = ControlChars.Cr And btnRead.Enabled Then iRead()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        frmAbout.Show()
    End Sub
    ''' <summary>
    ''' Ends the program at once, as the form's close handler does.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        End
    End Sub
    ''' <summary>
    ''' Clipboard.SetText throws on an empty string, so an empty label is skipped.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If lblNum.Text = "" Then Exit Sub
        Clipboard.SetText(lblNum.Text)
        MessageBox.Show("تم نسخ النص إلى الحافظة", "iReader")
    End Sub
End Class
