Imports System.ComponentModel

Public Class myCheckBox

    'Funzionalità di CheckBox per gestire i tasti e controllarli al posto di spostarsi.
#Region "Gestione tasti per spostarsi come con TAB"
    ''' <summary>
    ''' Shadows hides the base event, so handlers attached through a myCheckBox reference run
    ''' before the arrow and Enter handling. Handlers attached through a Control reference bind
    ''' to the base event and miss that ordering.
    ''' </summary>
    Public Shadows Event KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    Public Shadows Event KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

    'Questi eventi bloccano completamente il funzionamento dei tasti che vanno gestiti nell'evento Form.KeyPreview.
    Private Sub KeyDownHandler(ByVal sender As Object, ByVal e As KeyEventArgs)
        'Forzo il comportamento di default fingendo che l'evento non fosse mia competenza, in questo modo gestisco il change.
        RaiseEvent KeyDown(sender, e)

        ' A subscriber that sets Handled keeps the key from moving focus.
        If Not e.Handled Then
            If e.KeyCode = Keys.Up Then
                e.Handled = True
                ' Moves backward through tab stops, including nested containers, without
                ' wrapping. On the first control, focus stays put.
                Me.Parent.SelectNextControl(Me, False, True, True, False)
            ElseIf e.KeyCode = Keys.Down Then
                e.Handled = True
                Me.Parent.SelectNextControl(Me, True, True, True, False)
            ElseIf e.KeyCode = Keys.Enter Then
                ' Enter acts like Down and moves to the next tab stop.
                e.Handled = True
                Me.Parent.SelectNextControl(Me, True, True, True, False)
            End If
        End If
    End Sub


    Private Sub KeyPressHandler(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        'Forzo il comportamento di default fingendo che l'evento non fosse mia competenza, in questo modo gestisco il change.
        RaiseEvent KeyPress(sender, e)

        If Not e.Handled Then
            ' Consuming the Enter character keeps the control from processing it after focus
            ' has already moved on KeyDown.
            If e.KeyChar = ChrW(13) Then        'Invia
                e.Handled = True
            ElseIf e.KeyChar = ChrW(27) Then    'Esc
                e.Handled = True               'Verrà gestita nel Form a livello di KeyPreview
            End If
        End If
    End Sub

    ''' <summary>
    ''' Adding to the container disposes this control together with the form's components.
    ''' </summary>
    Public Sub New(ByVal container As IContainer)
        Me.New()

        If (container IsNot Nothing) Then
            container.Add(Me)
        End If
    End Sub

    Public Sub New()
        'Imposto il FONT della checkbox
        Me.Font = New Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
        'Aggiungo gli eventi del Key per forzare la gestione a TAB
        AddHandler MyBase.KeyDown, AddressOf KeyDownHandler
        ' Attached once here, so every instance has the handlers before any key arrives.
        AddHandler MyBase.KeyPress, AddressOf KeyPressHandler
        InitializeComponent()
    End Sub
#End Region

End Class
