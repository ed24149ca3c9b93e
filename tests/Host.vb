' A shown form holding one Teclado, driven the way a user drives it.
Friend NotInheritable Class Host
    Implements IDisposable

    Public ReadOnly Form As New Form()
    Public ReadOnly Teclado As New Global.Teclado.Teclado()

    Public Sub New(ByVal layout As Short, Optional ByVal configure As Action(Of Global.Teclado.Teclado) = Nothing)
        If configure IsNot Nothing Then configure(Teclado)
        Form.Controls.Add(Teclado)
        Teclado.Cargar(layout)
        Form.ClientSize = Teclado.Size
        Form.Show()
        Application.DoEvents()
    End Sub

    Public Function Find(ByVal name As String) As Control
        Return Teclado.Controls.Find(name, True)(0)
    End Function

    Public ReadOnly Property TxtDato As TextBox
        Get
            Return DirectCast(Find("TxtDato"), TextBox)
        End Get
    End Property

    ''' <summary>Focuses TxtDato and places the caret, as a user's touch on the text box does.</summary>
    Public Sub PlaceCaret(ByVal start As Integer, Optional ByVal length As Integer = 0)
        TxtDato.Focus()
        Application.DoEvents()
        TxtDato.Select(start, length)
        Application.DoEvents()
    End Sub

    ''' <summary>Presses an on-screen key: focus leaves TxtDato for the key, then the key clicks.</summary>
    Public Sub Press(ByVal ParamArray names As String())
        For Each name As String In names
            Dim key = DirectCast(Find(name), Button)
            key.Focus()
            Application.DoEvents()
            key.PerformClick()
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>Types characters into TxtDato, as the keyboard's WM_CHAR messages do.</summary>
    Public Sub Type(ByVal text As String)
        For Each c As Char In text
            Send(&H102, AscW(c))
        Next
    End Sub

    ''' <summary>Presses a physical key in TxtDato, as the keyboard's WM_KEYDOWN message does.</summary>
    Public Sub KeyDown(ByVal key As Keys)
        Send(&H100, key)
    End Sub

    Private Sub Send(ByVal msg As Integer, ByVal wParam As Integer)
        Dim m = Message.Create(TxtDato.Handle, msg, New IntPtr(wParam), IntPtr.Zero)
        Dim wndProc = GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        wndProc.Invoke(TxtDato, New Object() {m})
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub

End Class
