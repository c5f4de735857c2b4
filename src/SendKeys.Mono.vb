' Mono's SendKeys sends the keys to the window that the window manager names active, or else to the
' one holding X's input focus; on a display without a window manager (Xvfb, xvfb-run) it finds none
' and drops them. The keys the program sends (the control sheet's move to the next line from its
' grey column, the Enters after an invoice chosen for a cash line, a posting's cell copied from the
' line above) went nowhere. Here they go to the focused control, as .NET's do, after the handler
' that sent them, each as typed: a key's characters reach the control before the next key.
Friend NotInheritable Class SendKeys
    Private Shared ReadOnly bMono As Boolean = Type.GetType("Mono.Runtime") IsNot Nothing

    Public Shared Sub Send(ByVal keys As String)
        If Not bMono Then
            System.Windows.Forms.SendKeys.Send(keys)
            Return
        End If
        Dim flagi = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static
        Dim typ = GetType(System.Windows.Forms.SendKeys)
        typ.GetMethod("Parse", flagi).Invoke(Nothing, New Object() {keys})
        Dim kolejka = CType(typ.GetField("keys", flagi).GetValue(Nothing), Queue)
        Dim oKlawisze As New Queue(kolejka)
        kolejka.Clear()
        Dim wyslij = GetType(Control).Assembly.GetType("System.Windows.Forms.XplatUI").GetMethod("SendInput", flagi)
        Dim okno As Form = Application.OpenForms(0)
        okno.BeginInvoke(New MethodInvoker(
            Sub()
                While oKlawisze.Count > 0
                    Dim jeden As New Queue
                    jeden.Enqueue(oKlawisze.Dequeue())
                    wyslij.Invoke(Nothing, New Object() {okno.Handle, jeden})
                    Application.DoEvents()
                End While
            End Sub))
    End Sub

    Public Shared Sub Flush()
        System.Windows.Forms.SendKeys.Flush()
    End Sub
End Class

Namespace My
    ' My.Computer.Keyboard.SendKeys calls Mono's SendKeys itself: it sends through the class above.
    Partial Friend Class MyComputer
        Public Shadows ReadOnly Property Keyboard As Klawiatura
            Get
                Return New Klawiatura
            End Get
        End Property
    End Class

    Friend Class Klawiatura
        Inherits Microsoft.VisualBasic.Devices.Keyboard

        Public Overloads Sub SendKeys(ByVal keys As String)
            Global.VelveZo.SendKeys.Send(keys)
        End Sub
    End Class
End Namespace
