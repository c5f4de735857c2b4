Namespace My
    ' My.Computer.Keyboard.SendKeys hands the keys to Mono's SendKeys, which sends them to the window
    ' that the window manager names active, or else to the one holding X's input focus; on a display
    ' without a window manager (xvfb-run) it finds none and drops them. The keys the program sends
    ' (the control sheet's move from its grey column to the next line, the Enters after an invoice
    ' chosen for a cash line, a posting's cell copied from the line above) went nowhere. Here they go
    ' to the focused control after the handler that sent them, as typed: each key through the
    ' window loop, its characters before the next key (Mono's loop takes them last).
    Partial Friend Class MyComputer
        Public Shadows ReadOnly Property Keyboard As Klawiatura
            Get
                Return New Klawiatura
            End Get
        End Property
    End Class

    Friend Class Klawiatura
        Inherits Microsoft.VisualBasic.Devices.Keyboard
        Private Shared ReadOnly bMono As Boolean = Type.GetType("Mono.Runtime") IsNot Nothing

        Public Overloads Sub SendKeys(ByVal keys As String)
            If Not bMono Then
                MyBase.SendKeys(keys)
                Return
            End If
            ' Mono's parser knows none of .NET's signs in braces ({+} came as Shift, {(} threw): each goes
            ' through it as a private-use character and reaches the focused control as the sign itself.
            Const sZnaki As String = "+^%~(){}[]"
            For i As Integer = 0 To sZnaki.Length - 1
                keys = keys.Replace("{" & sZnaki(i) & "}", ChrW(&HE000 + i))
            Next
            Dim flagi = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static
            Dim typ = GetType(System.Windows.Forms.SendKeys)
            typ.GetMethod("Parse", flagi).Invoke(Nothing, New Object() {keys})
            Dim kolejka = CType(typ.GetField("keys", flagi).GetValue(Nothing), Queue)
            Dim oKlawisze As New Queue(kolejka)
            kolejka.Clear()
            Dim xplat = GetType(Control).Assembly.GetType("System.Windows.Forms.XplatUI")
            Dim wyslij = xplat.GetMethod("SendInput", flagi)
            Dim typMsg = xplat.Assembly.GetType("System.Windows.Forms.Msg")
            Dim postuj = xplat.GetMethod("PostMessage", flagi, Nothing, New Type() {GetType(IntPtr), typMsg, GetType(IntPtr), GetType(IntPtr)}, Nothing)
            Dim fokus = xplat.GetMethod("GetFocus", flagi)
            Dim pola = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            Dim typKlawisza = xplat.Assembly.GetType("System.Windows.Forms.MSG")
            Dim poleWParam = typKlawisza.GetField("wParam", pola)
            Dim poleLParam = typKlawisza.GetField("lParam", pola)
            Dim poleMessage = typKlawisza.GetField("message", pola)
            Dim bShift As Boolean = False
            Dim bKlawiszF As Boolean = False
            Dim bZnak As Boolean = False
            ' Any open window's loop takes them (a window closed in its own Load stays listed without one).
            Dim okno As Form = Application.OpenForms.Cast(Of Form)().First(Function(o) o.IsHandleCreated)
            Dim nastepny As MethodInvoker = Nothing
            nastepny = Sub()
                           If oKlawisze.Count = 0 Then Return
                           Dim klawisz As Object = oKlawisze.Dequeue()
                           Dim kod As Integer = CType(poleWParam.GetValue(klawisz), IntPtr).ToInt32
                           Dim wiadomosc As Object = poleMessage.GetValue(klawisz)
                           Dim bWcisniety As Boolean = (CInt(wiadomosc) = &H100)
                           If kod = System.Windows.Forms.Keys.ShiftKey Then bShift = bWcisniety
                           ' Mono's X keyboard has no key for F1-F16 ({F2} came out as "q") and types a character
                           ' as the key of its code ('"' as Page Down, ':' as ';', ł as none): the focused
                           ' control gets the F key's messages, or on a character's press the character itself
                           ' (a letter upper case on Shift). Only a key name's press has lParam 1 (a "|" has
                           ' the code of F13); a character's release and its Shift's keep apart by code.
                           Dim lParam As Integer = CType(poleLParam.GetValue(klawisz), IntPtr).ToInt32
                           If bWcisniety Then bKlawiszF = (kod >= &H70 AndAlso kod <= &H7F AndAlso lParam = 1)
                           If bWcisniety Then bZnak = (kod >= &H20 AndAlso lParam = 0)
                           If bKlawiszF OrElse (bZnak AndAlso bWcisniety) Then
                               If Not bKlawiszF Then
                                   wiadomosc = [Enum].ToObject(typMsg, &H102)
                                   kod = AscW(If(bShift, ChrW(kod), Char.ToLower(ChrW(kod))))
                                   If kod >= &HE000 AndAlso kod < &HE000 + sZnaki.Length Then kod = AscW(sZnaki(kod - &HE000))
                               End If
                               postuj.Invoke(Nothing, New Object() {fokus.Invoke(Nothing, Nothing), wiadomosc, New IntPtr(kod), IntPtr.Zero})
                           ElseIf Not bZnak OrElse kod < &H20 Then
                               wyslij.Invoke(Nothing, New Object() {okno.Handle, New Queue(New Object() {klawisz})})
                           End If
                           ' Taken, the key queues its characters; the next key comes behind them.
                           okno.BeginInvoke(New MethodInvoker(Sub() okno.BeginInvoke(nastepny)))
                       End Sub
            okno.BeginInvoke(nastepny)
        End Sub
    End Class
End Namespace
