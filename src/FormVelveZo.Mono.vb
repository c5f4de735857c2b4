Partial Class FormVelveZo
    ' Mono: a window joining the main window takes the main window's binding context without
    ' telling its controls, as .NET tells them, so its combo boxes bound to its lists stayed empty
    ' (e.g. the account symbol of the settlements, the bank account of the exported transfers).
    ' A window that has no context of its own gets one as it joins, which tells its controls.
    Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
        MyBase.OnControlAdded(e)
        If TypeOf e.Control Is MdiClient Then
            ' The main window's context, made now, before a window joins.
            Dim oKontekst As BindingContext = BindingContext
            AddHandler e.Control.ControlAdded,
                Sub(o, a) If a.Control.BindingContext Is oKontekst Then a.Control.BindingContext = New BindingContext()
        End If
    End Sub
End Class
