''' <summary>
''' Toolbar whose non-navigation buttons are driven by the host screen. The Odblokowane* and
''' Widoczne* properties set each button's enabled and visible state, and the Opis* and Image*
''' properties set its caption and image. OdblokowaneMOVE = False also disables the four move
''' buttons.
''' </summary>
Public Class myBindingNavigator
    ''' <summary>
    ''' Requested enabled state of each host-controlled button. Ustaw copies these fields onto the
    ''' buttons, and each Odblokowane and Widoczne setter calls it right after storing its value, so
    ''' a field and its button agree once any setter has run.
    ''' </summary>
    Private bOdblokowaneINS As Boolean = False
    Private bOdblokowaneESC As Boolean = False
    Private bOdblokowaneENT As Boolean = False
    Private bOdblokowaneDEL As Boolean = False
    ''' <summary>
    ''' MOVE is the only flag that starts True. By default the four move buttons therefore stay
    ''' attached to the inner navigator and follow the record position.
    ''' </summary>
    Private bOdblokowaneMOVE As Boolean = True
    Private bOdblokowaneF1 As Boolean = False
    Private bOdblokowaneF2 As Boolean = False
    Private bOdblokowaneF3 As Boolean = False
    Private bOdblokowaneF4 As Boolean = False
    Private bOdblokowaneF5 As Boolean = False
    Private bOdblokowaneF6 As Boolean = False
    Private bOdblokowaneF7 As Boolean = False
    Private bOdblokowaneF8 As Boolean = False
    Private bOdblokowaneF9 As Boolean = False
    Private bOdblokowaneF10 As Boolean = False
    Private bOdblokowaneF11 As Boolean = False
    Private bOdblokowaneF12 As Boolean = False
    Private bOdblokowaneSpace As Boolean = False

    ''' <summary>
    ''' Requested visibility, all False by default. Ustaw applies every field at once, so the first
    ''' setter call of any kind hides each of the seventeen buttons whose Widoczne property has not
    ''' yet been set True.
    ''' </summary>
    Private bWidoczneINS As Boolean = False
    Private bWidoczneESC As Boolean = False
    Private bWidoczneENT As Boolean = False
    Private bWidoczneDEL As Boolean = False
    Private bWidoczneF1 As Boolean = False
    Private bWidoczneF2 As Boolean = False
    Private bWidoczneF3 As Boolean = False
    Private bWidoczneF4 As Boolean = False
    Private bWidoczneF5 As Boolean = False
    Private bWidoczneF6 As Boolean = False
    Private bWidoczneF7 As Boolean = False
    Private bWidoczneF8 As Boolean = False
    Private bWidoczneF9 As Boolean = False
    Private bWidoczneF10 As Boolean = False
    Private bWidoczneF11 As Boolean = False
    Private bWidoczneF12 As Boolean = False
    Private bWidoczneSpace As Boolean = False

    ''' <summary>
    ''' Raised by the position box's KeyDown handler at the end of the class. The sender is that
    ''' item and e is the same KeyEventArgs object the box received, so a listener sees the original
    ''' key data.
    ''' </summary>
    Public Event KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)


    ''' <summary>
    ''' Colours for the position box while it has focus and after it loses focus. Both hold the
    ''' default Color value, Color.Empty, until the host assigns them. The Enter and Leave handlers
    ''' read whichever value is current when they run.
    ''' </summary>
    Private ColorEnter As Color
    Private ColorLeave As Color
    ''' <summary>
    ''' Only stores the colour and repaints nothing. A new value appears at the next Enter of the
    ''' position box, not while the box already has focus.
    ''' </summary>
    Public Property myColorEnter() As Color
        Get
            Return ColorEnter
        End Get
        Set(ByVal value As Color)
            ColorEnter = value
        End Set
    End Property
    ''' <summary>
    ''' Also only stored. It reaches the box at its next Leave, so the box keeps its current colour
    ''' until focus moves away.
    ''' </summary>
    Public Property myColorLeave() As Color
        Get
            Return ColorLeave
        End Get
        Set(ByVal value As Color)
            ColorLeave = value
        End Set
    End Property
    ''' <summary>
    ''' Runs when the position box gains focus. It reads ColorEnter at that moment, so the latest
    ''' value assigned through myColorEnter is the one used.
    ''' </summary>
    Private Sub EnterHandler(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorPositionItem.Enter
        BindingNavigatorPositionItem.BackColor = ColorEnter
    End Sub

    ''' <summary>
    ''' Runs when the position box loses focus. If myColorLeave was never set, this assigns
    ''' Color.Empty.
    ''' </summary>
    Private Sub LeaveHandler(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorPositionItem.Leave
        BindingNavigatorPositionItem.BackColor = ColorLeave
    End Sub
    ''' <summary>
    ''' Each Odblokowane setter stores its flag and then calls Ustaw, which rewrites every button,
    ''' not just INS. There is no check for an unchanged value, so assigning the current value still
    ''' runs the full update. Example: a screen sets OdblokowaneINS = True and then WidoczneINS =
    ''' True. After the first assignment INS is enabled but still hidden, because bWidoczneINS is
    ''' False. Only the second assignment makes it visible.
    ''' </summary>
    Public Property OdblokowaneINS() As Boolean
        Get
            Return bOdblokowaneINS
        End Get
        Set(ByVal value As Boolean)
            bOdblokowaneINS = value
            Ustaw()
        End Set
    End Property

    Public Property OdblokowaneESC() As Boolean
        Get
            Return bOdblokowaneESC
        End Get
        Set(ByVal value As Boolean)
            bOdblokowaneESC = value
            Ustaw()
        End Set
    End Property

    Public Property OdblokowaneENT() As Boolean
        Get
            Return bOdblokowaneENT
        End Get
        Set(ByVal value As Boolean)
            bOdblokowaneENT = value
            Ustaw()
        End Set
    End Property

    Public Property OdblokowaneDEL() As Boolean
        Get
            Return bOdblokowaneDEL
        End Get
        Set(ByVal value As Boolean)
            bOdblokowaneDEL = value
            Ustaw()
        End Set
    End Property

    ''' <summary>
    ''' Unlike the other Odblokowane flags, this one does not map to a single Enabled value. In
    ''' Ustaw it decides whether the four move buttons are handed to the inner navigator at all.
    ''' Setting it False detaches them and greys them out; setting it True attaches them again.
    ''' </summary>
    Public Property OdblokowaneMOVE() As Boolean
        Get
            Return bOdblokowaneMOVE
        End Get
        Set(ByVal value As Boolean)
            bOdblokowaneMOVE = value
            Ustaw()
        End Set
    End Property

    ''' <summary>
    ''' The twelve function-key setters differ only in the field they write. Each one still
    ''' reapplies the visibility of every button, so enabling F1 alone leaves it hidden while
    ''' WidoczneF1 is False.
    ''' </summary>
    Public Property OdblokowaneF1() As Boolean
        Get
            Return bOdblokowaneF1
        End Get
        Set(ByVal value As Boolean)
            bOdblokowaneF1 = value
            Ustaw()
        End Set
    End Property

    Public Property OdblokowaneF2() As Boolean
        Get
            Return bOdblokowaneF2
        End Get
        Set(ByVal value As Boolean)
            bOdblokowaneF2 = value
            Ustaw()
        End Set
    End Property

    Public Property OdblokowaneF3() As Boolean
        Get
            Return bOdblokowaneF3
        End Get
        Set(ByVal value As Boolean)
            bOdblokowaneF3 = value
            Ustaw()
        End Set
    End Property

    Public Property OdblokowaneF4() As Boolean
        Get
            Return bOdblokowaneF4
        End Get
        Set(ByVal value As Boolean)
            bOdblokowaneF4 = value
            Ustaw()
        End Set
    End Property

    Public Property OdblokowaneF5() As Boolean
        Get
            Return bOdblokowaneF5
        End Get
        Set(ByVal value As Boolean)
            bOdblokowaneF5 = value
            Ustaw()
        End Set
    End Property

    Public Property OdblokowaneF6() As Boolean
        Get
            Return bOdblokowaneF6
        End Get
        Set(ByVal value As Boolean)
            bOdblokowaneF6 = value
            Ustaw()
        End Set
    End Property

    Public Property OdblokowaneF7() As Boolean
        Get
            Return bOdblokowaneF7
        End Get
        Set(ByVal value As Boolean)
            bOdblokowaneF7 = value
            Ustaw()
        End Set
    End Property

    Public Property OdblokowaneF8() As Boolean
        Get
            Return bOdblokowaneF8
        End Get
        Set(ByVal value As Boolean)
            bOdblokowaneF8 = value
            Ustaw()
        End Set
    End Property

    Public Property OdblokowaneF9() As Boolean
        Get
            Return bOdblokowaneF9
        End Get
        Set(ByVal value As Boolean)
            bOdblokowaneF9 = value
            Ustaw()
        End Set
    End Property

    Public Property OdblokowaneF10() As Boolean
        Get
            Return bOdblokowaneF10
        End Get
        Set(ByVal value As Boolean)
            bOdblokowaneF10 = value
            Ustaw()
        End Set
    End Property

    Public Property OdblokowaneF11() As Boolean
        Get
            Return bOdblokowaneF11
        End Get
        Set(ByVal value As Boolean)
            bOdblokowaneF11 = value
            Ustaw()
        End Set
    End Property

    Public Property OdblokowaneF12() As Boolean
        Get
            Return bOdblokowaneF12
        End Get
        Set(ByVal value As Boolean)
            bOdblokowaneF12 = value
            Ustaw()
        End Set
    End Property

    ''' <summary>
    ''' Space works like the function keys. Its enabled and visible flags are separate fields, and
    ''' either setter reapplies both through Ustaw.
    ''' </summary>
    Public Property OdblokowaneSpace() As Boolean
        Get
            Return bOdblokowaneSpace
        End Get
        Set(ByVal value As Boolean)
            bOdblokowaneSpace = value
            Ustaw()
        End Set
    End Property


    ''' <summary>
    ''' Widoczne setters store their flag and call the same Ustaw. Changing visibility therefore
    ''' also rewrites every Enabled state from the Odblokowane fields. Visible and Enabled are
    ''' independent, so a button can be shown yet greyed out, or enabled while hidden.
    ''' </summary>
    Public Property WidoczneINS() As Boolean
        Get
            Return bWidoczneINS
        End Get
        Set(ByVal value As Boolean)
            bWidoczneINS = value
            Ustaw()
        End Set
    End Property
    Public Property WidoczneESC() As Boolean
        Get
            Return bWidoczneESC
        End Get
        Set(ByVal value As Boolean)
            bWidoczneESC = value
            Ustaw()
        End Set
    End Property
    Public Property WidoczneENT() As Boolean
        Get
            Return bWidoczneENT
        End Get
        Set(ByVal value As Boolean)
            bWidoczneENT = value
            Ustaw()
        End Set
    End Property
    Public Property WidoczneDEL() As Boolean
        Get
            Return bWidoczneDEL
        End Get
        Set(ByVal value As Boolean)
            bWidoczneDEL = value
            Ustaw()
        End Set
    End Property
    Public Property WidoczneF1() As Boolean
        Get
            Return bWidoczneF1
        End Get
        Set(ByVal value As Boolean)
            bWidoczneF1 = value
            Ustaw()
        End Set
    End Property
    Public Property WidoczneF2() As Boolean
        Get
            Return bWidoczneF2
        End Get
        Set(ByVal value As Boolean)
            bWidoczneF2 = value
            Ustaw()
        End Set
    End Property
    Public Property WidoczneF3() As Boolean
        Get
            Return bWidoczneF3
        End Get
        Set(ByVal value As Boolean)
            bWidoczneF3 = value
            Ustaw()
        End Set
    End Property
    Public Property WidoczneF4() As Boolean
        Get
            Return bWidoczneF4
        End Get
        Set(ByVal value As Boolean)
            bWidoczneF4 = value
            Ustaw()
        End Set
    End Property
    Public Property WidoczneF5() As Boolean
        Get
            Return bWidoczneF5
        End Get
        Set(ByVal value As Boolean)
            bWidoczneF5 = value
            Ustaw()
        End Set
    End Property
    Public Property WidoczneF6() As Boolean
        Get
            Return bWidoczneF6
        End Get
        Set(ByVal value As Boolean)
            bWidoczneF6 = value
            Ustaw()
        End Set
    End Property
    Public Property WidoczneF7() As Boolean
        Get
            Return bWidoczneF7
        End Get
        Set(ByVal value As Boolean)
            bWidoczneF7 = value
            Ustaw()
        End Set
    End Property
    Public Property WidoczneF8() As Boolean
        Get
            Return bWidoczneF8
        End Get
        Set(ByVal value As Boolean)
            bWidoczneF8 = value
            Ustaw()
        End Set
    End Property
    Public Property WidoczneF9() As Boolean
        Get
            Return bWidoczneF9
        End Get
        Set(ByVal value As Boolean)
            bWidoczneF9 = value
            Ustaw()
        End Set
    End Property
    Public Property WidoczneF10() As Boolean
        Get
            Return bWidoczneF10
        End Get
        Set(ByVal value As Boolean)
            bWidoczneF10 = value
            Ustaw()
        End Set
    End Property
    Public Property WidoczneF11() As Boolean
        Get
            Return bWidoczneF11
        End Get
        Set(ByVal value As Boolean)
            bWidoczneF11 = value
            Ustaw()
        End Set
    End Property
    Public Property WidoczneF12() As Boolean
        Get
            Return bWidoczneF12
        End Get
        Set(ByVal value As Boolean)
            bWidoczneF12 = value
            Ustaw()
        End Set
    End Property
    ''' <summary>
    ''' Last of the visibility setters. As with the others, an assignment here also reapplies all
    ''' enabled states and the MOVE attachment.
    ''' </summary>
    Public Property WidoczneSpace() As Boolean
        Get
            Return bWidoczneSpace
        End Get
        Set(ByVal value As Boolean)
            bWidoczneSpace = value
            Ustaw()
        End Set
    End Property
    '*******************************************************************ograniczenia****************************************
    Private Sub Ustaw()
        ' This rewrites all seventeen host-controlled buttons and the four move buttons from the
        ' fields on every call. The order in which a screen assigns the properties therefore does
        ' not change the result.
        BindingNavigatorIns.Enabled = bOdblokowaneINS
        BindingNavigatorDel.Enabled = bOdblokowaneDEL
        BindingNavigatorEnt.Enabled = bOdblokowaneENT
        BindingNavigatorEsc.Enabled = bOdblokowaneESC
        ' Each function key maps one-to-one to its own button. No button's Enabled value depends
        ' on another button's field.
        BindingNavigatorF1.Enabled = bOdblokowaneF1
        BindingNavigatorF2.Enabled = bOdblokowaneF2
        BindingNavigatorF3.Enabled = bOdblokowaneF3
        BindingNavigatorF4.Enabled = bOdblokowaneF4
        BindingNavigatorF5.Enabled = bOdblokowaneF5
        BindingNavigatorF6.Enabled = bOdblokowaneF6
        BindingNavigatorF7.Enabled = bOdblokowaneF7
        BindingNavigatorF8.Enabled = bOdblokowaneF8
        BindingNavigatorF9.Enabled = bOdblokowaneF9
        BindingNavigatorF10.Enabled = bOdblokowaneF10
        BindingNavigatorF11.Enabled = bOdblokowaneF11
        BindingNavigatorF12.Enabled = bOdblokowaneF12
        BindingNavigatorSpace.Enabled = bOdblokowaneSpace
        ' The inner navigator enables the move buttons by position on every move, so with MOVE off
        ' they are taken from it; given back, it enables them by position again at once.
        BindingNavigator.MoveFirstItem = If(bOdblokowaneMOVE, BindingNavigatorMoveFirstItem, Nothing)
        ' VB's If(condition, a, Nothing) yields the button when MOVE is on and Nothing when it is
        ' off. The inner navigator's MoveFirstItem, MovePreviousItem, MoveNextItem and
        ' MoveLastItem properties connect the navigator to those buttons' clicks, so a slot set to
        ' Nothing leaves its button with no move action.
        BindingNavigator.MovePreviousItem = If(bOdblokowaneMOVE, BindingNavigatorMovePreviousItem, Nothing)
        BindingNavigator.MoveNextItem = If(bOdblokowaneMOVE, BindingNavigatorMoveNextItem, Nothing)
        BindingNavigator.MoveLastItem = If(bOdblokowaneMOVE, BindingNavigatorMoveLastItem, Nothing)
        ' Detaching alone leaves each button with whatever Enabled value the navigator last gave
        ' it, so the buttons are greyed out explicitly here. Example: on record 3 of 5 all four
        ' are enabled. Without this block, setting MOVE False would leave them enabled but no
        ' longer connected to the navigator.
        If Not bOdblokowaneMOVE Then
            BindingNavigatorMoveFirstItem.Enabled = False
            BindingNavigatorMovePreviousItem.Enabled = False
            BindingNavigatorMoveNextItem.Enabled = False
            BindingNavigatorMoveLastItem.Enabled = False
        End If

        ' Visibility is applied after the enabled states on each call. Nothing here hides or shows
        ' the move buttons, which keep their own Visible setting.
        BindingNavigatorIns.Visible = bWidoczneINS
        BindingNavigatorDel.Visible = bWidoczneDEL
        BindingNavigatorEnt.Visible = bWidoczneENT
        BindingNavigatorEsc.Visible = bWidoczneESC
        BindingNavigatorF1.Visible = bWidoczneF1
        BindingNavigatorF2.Visible = bWidoczneF2
        BindingNavigatorF3.Visible = bWidoczneF3
        BindingNavigatorF4.Visible = bWidoczneF4
        BindingNavigatorF5.Visible = bWidoczneF5
        BindingNavigatorF6.Visible = bWidoczneF6
        BindingNavigatorF7.Visible = bWidoczneF7
        BindingNavigatorF8.Visible = bWidoczneF8
        BindingNavigatorF9.Visible = bWidoczneF9
        BindingNavigatorF10.Visible = bWidoczneF10
        BindingNavigatorF11.Visible = bWidoczneF11
        BindingNavigatorF12.Visible = bWidoczneF12
        BindingNavigatorSpace.Visible = bWidoczneSpace
    End Sub

    ''' <summary>
    ''' The Opis properties keep no field. They read and write the button's Text directly, so the
    ''' getter returns the current caption even if it was changed elsewhere. Setting a caption does
    ''' not call Ustaw and does not touch enabled or visible state.
    ''' </summary>
    Public Property OpisINS() As String
        Get
            Return BindingNavigatorIns.Text
        End Get
        Set(ByVal value As String)
            BindingNavigatorIns.Text = value
        End Set
    End Property
    Public Property OpisESC() As String
        Get
            Return BindingNavigatorEsc.Text
        End Get
        Set(ByVal value As String)
            BindingNavigatorEsc.Text = value
        End Set
    End Property
    Public Property OpisENT() As String
        Get
            Return BindingNavigatorEnt.Text
        End Get
        Set(ByVal value As String)
            BindingNavigatorEnt.Text = value
        End Set
    End Property
    Public Property OpisDEL() As String
        Get
            Return BindingNavigatorDel.Text
        End Get
        Set(ByVal value As String)
            BindingNavigatorDel.Text = value
        End Set
    End Property
    ''' <summary>
    ''' Function-key captions follow the same pass-through pattern. A caption can be set on a hidden
    ''' or disabled button and will show once the button is made visible.
    ''' </summary>
    Public Property OpisF1() As String
        Get
            Return BindingNavigatorF1.Text
        End Get
        Set(ByVal value As String)
            BindingNavigatorF1.Text = value
        End Set
    End Property
    Public Property OpisF2() As String
        Get
            Return BindingNavigatorF2.Text
        End Get
        Set(ByVal value As String)
            BindingNavigatorF2.Text = value
        End Set
    End Property
    Public Property OpisF3() As String
        Get
            Return BindingNavigatorF3.Text
        End Get
        Set(ByVal value As String)
            BindingNavigatorF3.Text = value
        End Set
    End Property
    Public Property OpisF4() As String
        Get
            Return BindingNavigatorF4.Text
        End Get
        Set(ByVal value As String)
            BindingNavigatorF4.Text = value
        End Set
    End Property
    Public Property OpisF5() As String
        Get
            Return BindingNavigatorF5.Text
        End Get
        Set(ByVal value As String)
            BindingNavigatorF5.Text = value
        End Set
    End Property
    Public Property OpisF6() As String
        Get
            Return BindingNavigatorF6.Text
        End Get
        Set(ByVal value As String)
            BindingNavigatorF6.Text = value
        End Set
    End Property
    Public Property OpisF7() As String
        Get
            Return BindingNavigatorF7.Text
        End Get
        Set(ByVal value As String)
            BindingNavigatorF7.Text = value
        End Set
    End Property
    Public Property OpisF8() As String
        Get
            Return BindingNavigatorF8.Text
        End Get
        Set(ByVal value As String)
            BindingNavigatorF8.Text = value
        End Set
    End Property
    Public Property OpisF9() As String
        Get
            Return BindingNavigatorF9.Text
        End Get
        Set(ByVal value As String)
            BindingNavigatorF9.Text = value
        End Set
    End Property
    Public Property OpisF10() As String
        Get
            Return BindingNavigatorF10.Text
        End Get
        Set(ByVal value As String)
            BindingNavigatorF10.Text = value
        End Set
    End Property
    Public Property OpisF11() As String
        Get
            Return BindingNavigatorF11.Text
        End Get
        Set(ByVal value As String)
            BindingNavigatorF11.Text = value
        End Set
    End Property
    Public Property OpisF12() As String
        Get
            Return BindingNavigatorF12.Text
        End Get
        Set(ByVal value As String)
            BindingNavigatorF12.Text = value
        End Set
    End Property
    Public Property OpisSpace() As String
        Get
            Return BindingNavigatorSpace.Text
        End Get
        Set(ByVal value As String)
            BindingNavigatorSpace.Text = value
        End Set
    End Property
    ''' <summary>
    ''' The Image properties also pass straight through to the button and do not call Ustaw.
    ''' Assigning Nothing removes the button's image.
    ''' </summary>
    Public Property ImageINS() As Image
        Get
            Return BindingNavigatorIns.Image
        End Get
        Set(ByVal value As Image)
            BindingNavigatorIns.Image = value
        End Set
    End Property
    ''' <summary>
    ''' These setters are listed in the order INS, ENT, ESC, DEL, which differs from the Opis order.
    ''' Each one still targets the button whose name it carries.
    ''' </summary>
    Public Property ImageENT() As Image
        Get
            Return BindingNavigatorEnt.Image
        End Get
        Set(ByVal value As Image)
            BindingNavigatorEnt.Image = value
        End Set
    End Property
    Public Property ImageESC() As Image
        Get
            Return BindingNavigatorEsc.Image
        End Get
        Set(ByVal value As Image)
            BindingNavigatorEsc.Image = value
        End Set
    End Property
    Public Property ImageDEL() As Image
        Get
            Return BindingNavigatorDel.Image
        End Get
        Set(ByVal value As Image)
            BindingNavigatorDel.Image = value
        End Set
    End Property
    ''' <summary>
    ''' Function-key images behave like the captions. They are independent of the Odblokowane and
    ''' Widoczne flags and survive any later Ustaw call.
    ''' </summary>
    Public Property ImageF1() As Image
        Get
            Return BindingNavigatorF1.Image
        End Get
        Set(ByVal value As Image)
            BindingNavigatorF1.Image = value
        End Set
    End Property
    Public Property ImageF2() As Image
        Get
            Return BindingNavigatorF2.Image
        End Get
        Set(ByVal value As Image)
            BindingNavigatorF2.Image = value
        End Set
    End Property
    Public Property ImageF3() As Image
        Get
            Return BindingNavigatorF3.Image
        End Get
        Set(ByVal value As Image)
            BindingNavigatorF3.Image = value
        End Set
    End Property
    Public Property ImageF4() As Image
        Get
            Return BindingNavigatorF4.Image
        End Get
        Set(ByVal value As Image)
            BindingNavigatorF4.Image = value
        End Set
    End Property
    Public Property ImageF5() As Image
        Get
            Return BindingNavigatorF5.Image
        End Get
        Set(ByVal value As Image)
            BindingNavigatorF5.Image = value
        End Set
    End Property
    Public Property ImageF6() As Image
        Get
            Return BindingNavigatorF6.Image
        End Get
        Set(ByVal value As Image)
            BindingNavigatorF6.Image = value
        End Set
    End Property
    Public Property ImageF7() As Image
        Get
            Return BindingNavigatorF7.Image
        End Get
        Set(ByVal value As Image)
            BindingNavigatorF7.Image = value
        End Set
    End Property
    Public Property ImageF8() As Image
        Get
            Return BindingNavigatorF8.Image
        End Get
        Set(ByVal value As Image)
            BindingNavigatorF8.Image = value
        End Set
    End Property
    Public Property ImageF9() As Image
        Get
            Return BindingNavigatorF9.Image
        End Get
        Set(ByVal value As Image)
            BindingNavigatorF9.Image = value
        End Set
    End Property
    Public Property ImageF10() As Image
        Get
            Return BindingNavigatorF10.Image
        End Get
        Set(ByVal value As Image)
            BindingNavigatorF10.Image = value
        End Set
    End Property
    Public Property ImageF11() As Image
        Get
            Return BindingNavigatorF11.Image
        End Get
        Set(ByVal value As Image)
            BindingNavigatorF11.Image = value
        End Set
    End Property
    Public Property ImageF12() As Image
        Get
            Return BindingNavigatorF12.Image
        End Get
        Set(ByVal value As Image)
            BindingNavigatorF12.Image = value
        End Set
    End Property
    ''' <summary>
    ''' Space is the last host-controlled button. Its caption and image never go through Ustaw, so
    ''' changing them cannot alter its enabled or visible state.
    ''' </summary>
    Public Property ImageSpace() As Image
        Get
            Return BindingNavigatorSpace.Image
        End Get
        Set(ByVal value As Image)
            BindingNavigatorSpace.Image = value
        End Set
    End Property
    ''' <summary>
    ''' Forwards each key press in the position box to the host through this control's KeyDown
    ''' event. Because e is passed on unmodified, the box's own handling of the key is unchanged
    ''' here.
    ''' </summary>
    Private Sub BindingNavigatorPositionItem_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BindingNavigatorPositionItem.KeyDown
        RaiseEvent KeyDown(sender, e)
    End Sub

End Class
