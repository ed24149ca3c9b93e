Public Class Teclado
    ''' <summary>
    ''' Raised from btnEscape's click, passing btnEscape's sender and arguments on to the handler.
    ''' </summary>
    Public Event ClickControlEscapeHandler As EventHandler
    ''' <summary>
    ''' Raised from btnEnter's click. Pressing Enter in TxtDato also reaches it, through
    ''' btnEnter.PerformClick.
    ''' </summary>
    Public Event ClickControlEnterHandler As EventHandler

    ''' <summary>
    ''' The last on-screen key shown in blue. The next key click or a tmrCol tick restores its
    ''' colour.
    ''' </summary>
    Private oSelTec As Button
    ''' <summary>
    ''' Layout type kept by Cargar. TxtDato_KeyPress filters typed characters only when it is 2.
    ''' </summary>
    Private iTipTecla As Integer
    ''' <summary>
    ''' -1 means no caret position has been recorded since the text was set, so InsertText takes
    ''' TxtDato's own. LostFocus stores the caret here, because pressing an on-screen key takes focus
    ''' from TxtDato.
    ''' </summary>
    Private cursorIndex As Integer = -1
    ''' <summary>
    ''' Selection length saved with cursorIndex. When it equals the text length, InsertText replaces
    ''' the whole text.
    ''' </summary>
    Private cursorLength As Integer = 0

    Private Declare Function GetCaretPos Lib "user32" (ByRef lpPoint As Point) As Integer
    Private Declare Function SetCaretPos Lib "user32" (ByVal x As Integer, ByVal y As Integer) As Integer

    Public Sub New()

        ' Llamada necesaria para el Diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    ''' <summary>
    ''' Read only inside Cargar_TipTecla, so it must be set before Cargar to mask the text.
    ''' </summary>
    Public Property bInputPassword As Boolean
    ''' <summary>
    ''' Read only by the TextoTeclado setter, so it must be set before the text is assigned.
    ''' </summary>
    Public Property bSelectAll As Boolean

#Region "INICIALIZA EL TECLADO"

    ''' <summary>
    ''' Stores the type before laying out, so that the KeyPress filter matches the layout. Calling
    ''' Cargar_TipTecla directly leaves iTipTecla unchanged.
    ''' </summary>
    Public Sub Cargar(ByVal TipTecla As Short)
        iTipTecla = TipTecla
        Cargar_TipTecla(TipTecla)
    End Sub

    ''' <summary>
    ''' Places panels left to right below TxtDato, 4 pixels apart. Type 1 shows the letters, numbers
    ''' and option panels, with the space bar under them. Type 2 drops the letters and the space bar
    ''' and fixes the height at 270. Any other value moves no panel and only resizes TxtDato and the
    ''' control.
    ''' </summary>
    Public Sub Cargar_TipTecla(ByVal TipTecla As Short)
        TxtDato.Left = 3
        TxtDato.Top = 3
        Select Case TipTecla
            Case 1
                PnTecLet.Visible = True
                PnTecLet.Left = 3
                PnTecLet.Top = TxtDato.Top + TxtDato.Height
                PnTecNum.Visible = True
                PnTecNum.Left = PnTecLet.Left + PnTecLet.Width + 4
                PnTecNum.Top = TxtDato.Top + TxtDato.Height
                PnTecOpc1.Visible = True
                PnTecOpc1.Left = PnTecNum.Left + PnTecNum.Width + 4
                PnTecOpc1.Top = TxtDato.Top + TxtDato.Height
                btnBarra.Left = PnTecLet.Left + 3
                btnBarra.Top = PnTecLet.Top + PnTecLet.Height
                ' Makes the bar end 3 pixels before the option panel's right edge. If that edge is
                ' at 500, Width is 491 and Left is 6, so the bar ends at 497.
                btnBarra.Width = PnTecOpc1.Left + PnTecOpc1.Width - 9
            Case 2 ' solo numeros
                PnTecLet.Visible = False
                PnTecNum.Visible = True
                PnTecNum.Left = 3
                PnTecNum.Top = TxtDato.Top + TxtDato.Height
                PnTecOpc1.Visible = True
                PnTecOpc1.Left = PnTecNum.Left + PnTecNum.Width + 4
                PnTecOpc1.Top = TxtDato.Top + TxtDato.Height
                btnBarra.Left = PnTecLet.Left + 3
                btnBarra.Top = PnTecLet.Top + PnTecLet.Height
                btnBarra.Width = PnTecOpc1.Left + PnTecOpc1.Width - 9
                btnBarra.Visible = False
                ' bBloDecimales must be set before Cargar for Button43 to be disabled.
                If bBloDecimales = True Then
                    Button43.Enabled = False
                End If
                Me.Height = 270
        End Select

        ' TxtDato and the control are sized from the option panel's right edge, which is the
        ' rightmost panel in both layouts.
        TxtDato.Width = PnTecOpc1.Left + PnTecOpc1.Width - 5

        Me.Width = (PnTecOpc1.Left + PnTecOpc1.Width) - 2
        If bInputPassword = True Then
            TxtDato.PasswordChar = "*"c
        End If
    End Sub

    Public Property TextoTeclado() As String
        Get
            Return TxtDato.Text
        End Get
        Set(ByVal value As String)
            TxtDato.Text = value
            ' With the whole text selected, the next on-screen key replaces it.
            If bSelectAll Then
                TxtDato.SelectionStart = 0
                TxtDato.SelectionLength = TxtDato.Text.Length
            Else
                TxtDato.SelectionStart = TxtDato.Text.Length
                TxtDato.SelectionLength = 0
            End If
            ' Forces the next InsertText to read the selection set just above instead of a stale
            ' saved caret.
            cursorIndex = -1
        End Set
    End Property

#End Region

#Region "FUNCIONALIDAD DEL TECLADO"

    ''' <summary>
    ''' One handler for every character key. It highlights the key, starts tmrCol to undo the
    ''' highlight, and inserts the key's caption. Captions write a literal ampersand as
    ''' "&amp;&amp;", which is reduced to "&amp;" here.
    ''' </summary>
    Private Sub Tecla_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button10.Click, Button9.Click, Button8.Click, Button7.Click, Button6.Click, Button5.Click, Button4.Click, Button3.Click, Button2.Click, Button45.Click, Button46.Click, Button47.Click, Button48.Click, Button49.Click, Button50.Click, Button51.Click, Button52.Click, Button53.Click, Button54.Click, Button42.Click, Button41.Click, Button40.Click, Button39.Click, Button38.Click, Button37.Click, Button36.Click, Button35.Click, Button34.Click, Button33.Click, _
  Button28.Click, Button27.Click, Button26.Click, Button25.Click, Button24.Click, Button23.Click, Button22.Click, Button21.Click, Button20.Click, Button19.Click, Button44.Click, Button43.Click, Button32.Click, Button31.Click, Button30.Click, Button18.Click, Button17.Click, Button16.Click, Button13.Click, Button12.Click, Button11.Click, Button1.Click
        Dim oSelecBoton As Button
        oSelecBoton = DirectCast(sender, Button)

        If oSelecBoton IsNot Nothing Then
            If oSelTec IsNot Nothing Then
                ' Returns the previous key to its default visual-style background.
                oSelTec.BackColor = Nothing
                oSelTec.UseVisualStyleBackColor = True
            End If

            oSelTec = oSelecBoton

            oSelecBoton.BackColor = Color.Blue
            InsertText(oSelecBoton.Text.Replace("&&", "&"))
            tmrCol.Enabled = True
        Else
            oSelTec = Nothing
        End If
    End Sub

    Private Sub btnEscape_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEscape.Click

        RaiseEvent ClickControlEscapeHandler(sender, e)

    End Sub

    Private Sub btnEnter_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEnter.Click

        RaiseEvent ClickControlEnterHandler(sender, e)

    End Sub

    ''' <summary>
    ''' An empty sKey means backspace. Only the caret position is used, so a partial selection is
    ''' neither replaced nor deleted. A whole-text selection is replaced by sKey, or cleared by a
    ''' backspace. At the end of the text the key is appended, or the last character is removed.
    ''' Inside the text the key goes in at the caret, or the character before it is removed. At
    ''' position 0 the key is prefixed, and a backspace does nothing.
    ''' </summary>
    Private Sub InsertText(ByVal sKey As String)

        Dim Texto As String = TxtDato.Text
        If cursorIndex = -1 Then
            cursorIndex = TxtDato.SelectionStart
            cursorLength = TxtDato.SelectionLength
        End If
        If Not String.IsNullOrEmpty(Texto) Then
            ' Example: the text "123" fully selected with the key "4" becomes "4", and the caret
            ' then moves from 0 to 1.
            If cursorLength = Texto.Length Then
                Texto = sKey
                cursorLength = 0
            Else
                If cursorIndex = TxtDato.Text.Length Then
                    If String.IsNullOrEmpty(sKey) Then
                        Texto = TxtDato.Text.Substring(0, TxtDato.Text.Length - 1)
                    Else
                        Texto = TxtDato.Text & sKey
                    End If
                Else
                    If cursorIndex > 0 Then
                        If String.IsNullOrEmpty(sKey) Then
                            ' Example: "abc" with the caret at 2 and a backspace gives "a" + "c" =
                            ' "ac", with the caret at 1.
                            Texto = TxtDato.Text.Substring(0, cursorIndex - 1) + TxtDato.Text.Substring(cursorIndex)
                        Else
                            ' Example: "abc" with the caret at 1 and the key "x" gives "axbc",
                            ' with the caret at 2.
                            Texto = TxtDato.Text.Substring(0, cursorIndex) + sKey + TxtDato.Text.Substring(cursorIndex)
                        End If
                    ElseIf cursorIndex = 0 Then
                        If Not String.IsNullOrEmpty(sKey) Then
                            Texto = sKey + TxtDato.Text
                        End If
                    End If
                End If
            End If
        Else
            Texto = sKey
        End If

        ' The caret moves back one for a backspace and forward one for a key. At 0 a backspace
        ' leaves it at 0.
        If cursorIndex > 0 Then
            If String.IsNullOrEmpty(sKey) Then
                cursorIndex = cursorIndex - 1
            Else
                cursorIndex = cursorIndex + 1
            End If
        ElseIf Not String.IsNullOrEmpty(sKey) Then
            cursorIndex = cursorIndex + 1
        End If

        TxtDato.SelectionStart = cursorIndex

        ' An empty or whitespace-only result drops the saved caret, so the next key reads
        ' TxtDato's selection again and the caret is put at 0.
        If String.IsNullOrWhiteSpace(Texto) Then
            cursorIndex = -1
        End If

        TxtDato.Text = Texto
        ' Focus goes back to TxtDato so the caret is visible. Its LostFocus will save the caret
        ' again when the next on-screen key is pressed.
        TxtDato.Focus()

        If cursorIndex >= 0 Then
            TxtDato.Select(cursorIndex, 0)
        Else
            TxtDato.Select(0, 0)
        End If

    End Sub

    ''' <summary>
    ''' An empty string makes InsertText delete one character, or clear a whole-text selection.
    ''' </summary>
    Private Sub btnBackspace_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBackspace.Click

        InsertText(String.Empty)

    End Sub

    Private Sub btnBarra_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBarra.Click

        InsertText(" ")

    End Sub

    ''' <summary>
    ''' Ends the blue flash after one timer interval and stops the timer until the next key click.
    ''' </summary>
    Private Sub tmrCol_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrCol.Tick

        If oSelTec IsNot Nothing Then
            oSelTec.BackColor = SystemColors.Control
        End If
        tmrCol.Enabled = False

    End Sub

#End Region

#Region "CASOS PARTICULARES"

    Private Sub TxtDato_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtDato.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnEnter.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Read by Cargar_TipTecla to disable Button43, and by TxtDato_KeyPress to block non-digits.
    ''' </summary>
    Public Property bBloDecimales As Boolean

    Private Sub TxtDato_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtDato.KeyPress
        If iTipTecla = 2 Then 'Solo Numeros
            ' Marks every key but digits and backspace as handled when decimals are blocked.
            If bBloDecimales = True Then
                ' Setting Handled also suppresses a dot that the next check would let through.
                If Not Char.IsDigit(e.KeyChar) And e.KeyChar <> ControlChars.Back Then
                    e.Handled = True
                End If
            End If
            ' Backspace and digits pass. A dot passes only if there is none yet, or if the whole
            ' text is selected and will be replaced. Setting KeyChar to ControlChars.NullChar drops any
            ' other key.
            If Not (e.KeyChar = ControlChars.Back) And (e.KeyChar < "0"c Or e.KeyChar > "9"c) Then
                If e.KeyChar = "."c Then
                    ' Example: "1.5" with the caret anywhere rejects a second dot, but with "1.5"
                    ' fully selected the dot passes and replaces it.
                    If ((TxtDato.Text.IndexOf(".") >= 0) And TxtDato.SelectionLength <> TxtDato.Text.Length) Then
                        e.KeyChar = ControlChars.NullChar
                    End If
                Else
                    e.KeyChar = ControlChars.NullChar
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The selection length is saved too, so a full selection made by hand still lets the next
    ''' on-screen key replace everything.
    ''' </summary>
    Private Sub TxtDato_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles TxtDato.LostFocus
        cursorIndex = TxtDato.SelectionStart
        cursorLength = TxtDato.SelectionLength
    End Sub

#End Region

End Class
