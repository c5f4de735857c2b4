Imports System.ComponentModel

Public Class myComboBox

    'Funzionalità di ComboBox per gestire i tasti e controllarli al posto di spostarsi.
#Region "Gestione tasti per spostarsi come con TAB"
    ''' <summary>
    ''' These shadowed events are raised before this class acts, so subscribers can set Handled
    ''' or change colours first.
    ''' </summary>
    Public Shadows Event KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
    Public Shadows Event KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
    Public Shadows Event Enter(ByVal sender As Object, ByVal e As EventArgs)
    Public Shadows Event Leave(ByVal sender As Object, ByVal e As EventArgs)

    'Questi eventi bloccano completamente il funzionamento dei tasti che vanno gestiti nell'evento Form.KeyPreview.
    Private Sub KeyDownHandler(ByVal sender As Object, ByVal e As KeyEventArgs)
        'Forzo il comportamento di default fingendo che l'evento non fosse mia competenza, in questo modo gestisco il change.
        RaiseEvent KeyDown(sender, e)

        ' While the list is open, arrows move through its items and Enter confirms the choice.
        ' Navigation applies only when the list is closed.
        If Not e.Handled AndAlso Not Me.DroppedDown Then
            If e.KeyCode = Keys.Up Then
                e.Handled = True
                Me.Parent.SelectNextControl(Me, False, True, True, False)
            ElseIf e.KeyCode = Keys.Down Then
                e.Handled = True
                Me.Parent.SelectNextControl(Me, True, True, True, False)
            ElseIf e.KeyCode = Keys.Enter Then
                e.Handled = True
                Me.Parent.SelectNextControl(Me, True, True, True, False)
            End If
        End If
    End Sub

    Private Sub KeyPressHandler(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        'Forzo il comportamento di default fingendo che l'evento non fosse mia competenza, in questo modo gestisco il change.
        RaiseEvent KeyPress(sender, e)

        ' Enter and Esc characters pass through while dropped down, so the list can close
        ' normally.
        If Not e.Handled AndAlso Not Me.DroppedDown Then
            If e.KeyChar = ChrW(13) Then        'Invia
                e.Handled = True
            ElseIf e.KeyChar = ChrW(27) Then    'Esc
                e.Handled = True               'Verrà gestita nel Form a livello di KeyPreview
            End If
        End If
    End Sub

    Public Sub New(ByVal container As IContainer)
        Me.New()

        If (container IsNot Nothing) Then
            container.Add(Me)
        End If
    End Sub

    Public Sub New()
        'Imposto il FONT della comboBox
        Me.Font = New Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
        Me.FormattingEnabled = True

        'Imposto per leggere il valore della lista selezionato in automatico..EVITA PROBLEMI DI AMBIENTI LOCALIZZATI
        Me.AutoCompleteMode = AutoCompleteMode.Append
        ' With DropDownList, typing selects the first matching item instead of entering free
        ' text.
        Me.AutoCompleteSource = AutoCompleteSource.ListItems

        'Imposto la visualizzazione a COMBO
        Me.DropDownStyle = ComboBoxStyle.DropDownList

        'Griglia colorata quando FOCUS
        Me.ColorEnter = Me.BackColor
        ' Both colours start as the initial BackColor, so focus gives no visible change until
        ' myColorEnter or myColorLeave is set.
        Me.ColorLeave = Me.BackColor

        'Aggiungo gli eventi del Key per forzare la gestione a TAB
        AddHandler MyBase.KeyDown, AddressOf KeyDownHandler
        AddHandler MyBase.KeyPress, AddressOf KeyPressHandler

        AddHandler MyBase.Enter, AddressOf EnterHandler
        AddHandler MyBase.Leave, AddressOf LeaveHandler

        InitializeComponent()
    End Sub

    Private ColorEnter As Color
    Public Overloads Property myColorEnter() As Color
        Get
            Return Me.ColorEnter
        End Get
        Set(ByVal value As Color)
            ' Takes effect on the next Enter. It does not repaint a control that already has
            ' focus.
            Me.ColorEnter = value
        End Set
    End Property

    Private ColorLeave As Color
    Public Overloads Property myColorLeave() As Color
        Get
            Return Me.ColorLeave
        End Get
        Set(ByVal value As Color)
            Me.ColorLeave = value
        End Set
    End Property

    Private Sub EnterHandler(ByVal sender As Object, ByVal e As EventArgs)
        RaiseEvent Enter(sender, e)

        ' Set after subscribers run, so a BackColor they assign in Enter is overwritten.
        Me.BackColor = ColorEnter
    End Sub

    Private Sub LeaveHandler(ByVal sender As Object, ByVal e As EventArgs)
        RaiseEvent Leave(sender, e)

        ' Leave always restores ColorLeave, so a BackColor assigned directly is lost on the
        ' first Leave.
        Me.BackColor = ColorLeave
    End Sub
#End Region

End Class
