''' <summary>
''' Builds a shown Teclado through Host in layout 1 or 2 and checks both what the control shows and
''' what it does. The layout tests read panel and key geometry after Cargar. The remaining tests
''' drive the control as a user would: on-screen presses move focus to the key before clicking, and
''' typed characters and ENTER go to TxtDato as window messages. Each test then reads TextoTeclado,
''' the caret or the raised events.
''' </summary>
Public Class TecladoTests

    <Fact>
    Public Sub FullLayoutPutsThePanelsSideBySideUnderTheTextBox()
        Using h As New Host(1)
            Dim letters = h.Find("PnTecLet"), numbers = h.Find("PnTecNum"), options = h.Find("PnTecOpc1"), space = h.Find("btnBarra")
            For Each panel In {letters, numbers, options}
                Assert.True(panel.Visible)
                Assert.Equal(h.TxtDato.Bottom, panel.Top)
            Next
            ' Each panel sits four pixels right of the one before it, so layout 1 is letters,
            ' numbers, options from left to right.
            Assert.Equal(letters.Right + 4, numbers.Left)
            Assert.Equal(numbers.Right + 4, options.Left)
            Assert.True(space.Visible)
            Assert.Equal(letters.Bottom, space.Top)
            ' TxtDato stops five pixels short of the options panel's right edge. The control
            ' itself stops two pixels short.
            Assert.Equal(options.Right - 5, h.TxtDato.Width)
            Assert.Equal(options.Right - 2, h.Teclado.Width)
        End Using
    End Sub

    <Fact>
    Public Sub NumericPadHidesTheLettersAndBlocksTheDecimalKey()
        Using h As New Host(2, Sub(t) t.bBloDecimales = True)
            Dim numbers = h.Find("PnTecNum"), options = h.Find("PnTecOpc1")
            Assert.False(h.Find("PnTecLet").Visible)
            Assert.False(h.Find("btnBarra").Visible)
            ' With the letters hidden, the number panel moves to the left edge at x = 3, and the
            ' options panel keeps the four-pixel gap after it.
            Assert.Equal(3, numbers.Left)
            Assert.Equal(numbers.Right + 4, options.Left)
            Assert.Equal(270, h.Teclado.Height)
            ' Per the test name, Button43 is the decimal key; bBloDecimales disables it.
            Assert.False(h.Find("Button43").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub PressedKeyTypesAndTurnsBlueUntilTheTimerClearsIt()
        Using h As New Host(1)
            h.PlaceCaret(0)
            ' Button11 types "7" and Button42 types "A", so the text grows from the caret at 0 to
            ' "7A".
            h.Press("Button11", "Button42")
            Dim key = h.Find("Button42")
            Assert.Equal("7A", h.Teclado.TextoTeclado)
            Assert.Equal(Color.Blue, key.BackColor)
            ' Only the most recent key stays blue; pressing Button42 cleared Button11's colour.
            Assert.NotEqual(Color.Blue, h.Find("Button11").BackColor)
            Dim deadline = Date.Now.AddSeconds(5)
            ' Pumps messages so the timer can fire on this thread, and gives up after five seconds
            ' so a stuck highlight fails the assertion instead of hanging.
            While key.BackColor = Color.Blue AndAlso Date.Now < deadline
                Application.DoEvents()
                Threading.Thread.Sleep(20)
            End While
            Assert.Equal(SystemColors.Control, key.BackColor)
        End Using
    End Sub

    ' Button42 is "A", Button6 "&", btnBarra SPACE.
    <Theory>
    <InlineData("Button42", 0, 0, "Ahola", 1)>
    <InlineData("Button42", 2, 0, "hoAla", 3)>
    <InlineData("Button42", 4, 0, "holaA", 5)>
    <InlineData("Button42", 0, 4, "A", 1)>
    <InlineData("Button6", 4, 0, "hola&", 5)>
    <InlineData("btnBarra", 2, 0, "ho la", 3)>
    <InlineData("btnBackspace", 2, 0, "hla", 1)>
    <InlineData("btnBackspace", 4, 0, "hol", 3)>
    <InlineData("btnBackspace", 0, 0, "hola", 0)>
    Public Sub KeyEditsTheTextAtTheRecordedCaret(ByVal key As String, ByVal start As Integer, ByVal length As Integer, ByVal expected As String, ByVal caret As Integer)
        Using h As New Host(1)
            h.Teclado.TextoTeclado = "hola"
            h.PlaceCaret(start, length)
            ' Press gives the key focus before clicking, so the edit has to use the caret recorded
            ' while TxtDato had focus. For example, backspace at 2 in "hola" removes "o" and
            ' leaves "hla" with the caret at 1.
            h.Press(key)
            Assert.Equal(expected, h.Teclado.TextoTeclado)
            Assert.Equal(caret, h.TxtDato.SelectionStart)
        End Using
    End Sub

    <Fact>
    Public Sub EnterOnScreenOrTypedRaisesTheEnterEvent()
        Using h As New Host(1)
            Dim count = 0
            AddHandler h.Teclado.ClickControlEnterHandler, Sub() count += 1
            h.Press("btnEnter")
            h.PlaceCaret(0)
            ' Typed ENTER reaches TxtDato as WM_KEYDOWN, so this second count comes from the
            ' physical-key path.
            h.KeyDown(Keys.Enter)
            Assert.Equal(2, count)
        End Using
    End Sub

    <Fact>
    Public Sub EscapeRaisesTheEscapeEvent()
        Using h As New Host(1)
            Dim raised = False
            AddHandler h.Teclado.ClickControlEscapeHandler, Sub() raised = True
            h.Press("btnEscape")
            Assert.True(raised)
        End Using
    End Sub

    ' Keys pressed right after TextoTeclado is set, also when ENTER took the focus before: they go
    ' to its end, or replace the whole text.
    <Theory>
    <InlineData(False, False, "holaA", "Button42")>
    <InlineData(True, False, "&A7", "Button6", "Button42", "Button11")>
    <InlineData(True, False, "", "btnBackspace")>
    <InlineData(True, True, "A", "Button42")>
    Public Sub SettingTheTextPlacesTheCaretOrSelectsAll(ByVal selectAll As Boolean, ByVal enterFirst As Boolean, ByVal expected As String, ByVal ParamArray keys As String())
        Using h As New Host(1, Sub(t) t.bSelectAll = selectAll)
            If enterFirst Then
                h.PlaceCaret(0)
                h.Press("btnEnter")
            End If
            h.Teclado.TextoTeclado = "hola"
            ' Without bSelectAll the key lands at the end, giving "holaA". With it, the first key
            ' replaces all of "hola", and backspace empties the text.
            h.Press(keys)
            Assert.Equal(expected, h.Teclado.TextoTeclado)
        End Using
    End Sub

    <Fact>
    Public Sub PasswordEntryMasksOnlyTheTextBox()
        Using h As New Host(1, Sub(t) t.bInputPassword = True)
            h.PlaceCaret(0)
            h.Press("Button42")
            Assert.Equal("*"c, h.TxtDato.PasswordChar)
            Assert.Equal("A", h.Teclado.TextoTeclado)
        End Using
    End Sub

    <Theory>
    <InlineData(2, False, "", False, "1a2", "12")>
    <InlineData(2, False, "12", False, vbBack, "1")>
    <InlineData(2, False, "12", False, ".", "12.")>
    <InlineData(2, False, "1.2", False, ".", "1.2")>
    <InlineData(2, False, "1.2", True, ".", ".")>
    <InlineData(2, True, "12", False, vbBack & ".a3", "13")>
    <InlineData(1, False, "", False, "a.", "a.")>
    Public Sub TypedKeysPassTheNumericFilter(ByVal layout As Short, ByVal noDecimals As Boolean, ByVal text As String, ByVal selectAll As Boolean, ByVal typed As String, ByVal expected As String)
        Using h As New Host(layout, Sub(t) t.bBloDecimales = noDecimals)
            h.Teclado.TextoTeclado = text
            ' Puts the caret at the text's end, or selects the whole text when selectAll is set.
            h.PlaceCaret(If(selectAll, 0, text.Length), If(selectAll, text.Length, 0))
            ' In layout 2, letters are dropped, and a second "." is dropped when one is already
            ' present. With bBloDecimales, "." is dropped too, so "12" plus backspace, ".", "a"
            ' and "3" gives "13".
            h.Type(typed)
            Assert.Equal(expected, h.Teclado.TextoTeclado)
        End Using
    End Sub

End Class
