''' <summary>
''' Extends DataGridView so that a grid bound to a BindingSource of DataRowViews handles row-level
''' revert, insert and delete from keys and from the buttons of an attached myBindingNavigator, and
''' hands every save, delete and cell check to the host through events. Navigator button clicks
''' become synthetic KeyEventArgs fed into KeyDownHandler. KeyDownHandler runs the built-in action
''' first, then re-raises KeyDown only when the navigator's matching Odblokowane flag allows it.
''' Each change of the binding source's current item offers every added or modified error-free row
''' to mySaveRow, and a cancelled save leaves a RowError on that row. mySaveRowsFlag and
''' myDeleteRowsFlag keep these paths from re-entering each other, and while a delete runs, saving
''' and row validation are skipped. DataSource is cast to BindingSource throughout, so it must be
''' one.
''' </summary>
Public Class myDataGridView
    Inherits DataGridView

    ''' <summary>
    ''' Raised once per pending row from CurrentChangedHandler; setting Cancel keeps the row marked
    ''' with a RowError, and that row is not offered again while it has errors.
    ''' </summary>
    Public Event mySaveRow(ByVal sender As Object, ByVal e As SaveRowEventArgs)
    ''' <summary>
    ''' Raised after the row has already left the binding source; Cancel makes myDelete put the row
    ''' back.
    ''' </summary>
    Public Event myDeleteRow(ByVal sender As Object, ByVal e As DeleteRowEventArgs)
    ''' <summary>
    ''' Raised before anything is removed; Cancel ends the delete with no change to data or
    ''' position.
    ''' </summary>
    Public Event myAcceptDeleteRow(ByVal sender As Object, ByVal e As DeleteRowEventArgs)
    ''' <summary>
    ''' Raised for each cell with a non-Nothing Value of a dirty row during validation; Cancel on
    ''' any cell fails the whole row.
    ''' </summary>
    Public Event myValidatingRowsCell(ByVal sender As Object, ByVal e As ValidatingRowsCellEventArgs)
    ''' <summary>
    ''' These redeclare names of base events, and the private handlers below re-raise them after
    ''' their own work, so subscribers see the filtered and guarded versions.
    ''' </summary>
    Public Event KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
    Public Event DataSourceChanged(ByVal sender As Object, ByVal e As EventArgs)
    Public Event RowValidating(ByVal sender As Object, ByVal e As DataGridViewCellCancelEventArgs)
    Public Event RowValidated(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
    Public Event Enter(ByVal sender As Object, ByVal e As EventArgs)
    Public Event Leave(ByVal sender As Object, ByVal e As EventArgs)
    Public Event DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
    Public Event UserDeletingRow(sender As Object, e As DataGridViewRowCancelEventArgs)
    Public Event UserDeletedRow(sender As Object, e As DataGridViewRowEventArgs)

    ''' <summary>
    ''' Binding source position saved just before RemoveCurrent, so a cancelled delete can put the
    ''' cursor back on the restored row.
    ''' </summary>
    Private myDeletePosition As Integer = 0
    ''' <summary>
    ''' Set by myEscape only when it actually reverted something; KeyDownHandler then marks Escape
    ''' handled, otherwise the grid's own Escape processing proceeds.
    ''' </summary>
    Private myEscapeHandled As Boolean = False
    ''' <summary>
    ''' True for the duration of the save loop, so a CurrentChanged raised from inside a mySaveRow
    ''' handler does not start a nested loop.
    ''' </summary>
    Private mySaveRowsFlag As Boolean = False
    ''' <summary>
    ''' True for the whole of myDelete; suppresses the save loop, RowValidating and RowValidated
    ''' while rows are being removed and restored.
    ''' </summary>
    Private myDeleteRowsFlag As Boolean = False

    Private myVarBindingNavigator As myBindingNavigator
    Private ColorEnter As Color
    Private ColorLeave As Color
    ''' <summary>
    ''' When True on an editable grid, Enter moves like Tab (see ProcessCmdKey and
    ''' ProcessDialogKey).
    ''' </summary>
    Private HorizontalEnter As Boolean = True

#Region "Properties"

    Public Property myHorizontalEnter As Boolean
        Get
            Return HorizontalEnter
        End Get
        Set(value As Boolean)
            HorizontalEnter = value
        End Set
    End Property

    ''' <summary>
    ''' Applied to RowsDefaultCellStyle.BackColor when the grid gains focus; stays Color.Empty until
    ''' set.
    ''' </summary>
    Public Property myColorEnter() As Color
        Get
            myColorEnter = ColorEnter
        End Get
        Set(ByVal oColor As Color)
            ColorEnter = oColor
        End Set
    End Property

    ''' <summary>
    ''' Applied to RowsDefaultCellStyle.BackColor when the grid loses focus, or on demand through
    ''' mySetLeave.
    ''' </summary>
    Public Property myColorLeave() As Color
        Get
            myColorLeave = ColorLeave
        End Get
        Set(ByVal oColor As Color)
            ColorLeave = oColor
        End Set
    End Property

    ''' <summary>
    ''' The setter dereferences the value at once, so Nothing cannot be assigned.
    ''' </summary>
    Public Property myBindingNavigator As myBindingNavigator
        Get
            Return myVarBindingNavigator
        End Get
        Set(value As myBindingNavigator)

            myVarBindingNavigator = value
            ' Binds the navigator to whatever DataSource holds now; if DataSource is assigned
            ' later, myDataSourceChangedHandler rebinds it.
            myVarBindingNavigator.BindingNavigator.BindingSource = DataSource

            ' Removing before adding keeps exactly one subscription per button when the same
            ' navigator is assigned again; RemoveHandler for a handler not attached does nothing.
            RemoveHandler myVarBindingNavigator.BindingNavigatorIns.Click, AddressOf myNavigatorAction
            RemoveHandler myVarBindingNavigator.BindingNavigatorDel.Click, AddressOf myNavigatorAction
            RemoveHandler myVarBindingNavigator.BindingNavigatorEsc.Click, AddressOf myNavigatorAction
            RemoveHandler myVarBindingNavigator.BindingNavigatorEnt.Click, AddressOf myNavigatorAction
            RemoveHandler myVarBindingNavigator.BindingNavigatorF1.Click, AddressOf myNavigatorAction
            RemoveHandler myVarBindingNavigator.BindingNavigatorF2.Click, AddressOf myNavigatorAction
            RemoveHandler myVarBindingNavigator.BindingNavigatorF3.Click, AddressOf myNavigatorAction
            RemoveHandler myVarBindingNavigator.BindingNavigatorF4.Click, AddressOf myNavigatorAction
            RemoveHandler myVarBindingNavigator.BindingNavigatorF5.Click, AddressOf myNavigatorAction
            RemoveHandler myVarBindingNavigator.BindingNavigatorF6.Click, AddressOf myNavigatorAction
            RemoveHandler myVarBindingNavigator.BindingNavigatorF7.Click, AddressOf myNavigatorAction
            RemoveHandler myVarBindingNavigator.BindingNavigatorF8.Click, AddressOf myNavigatorAction
            RemoveHandler myVarBindingNavigator.BindingNavigatorF9.Click, AddressOf myNavigatorAction
            RemoveHandler myVarBindingNavigator.BindingNavigatorF10.Click, AddressOf myNavigatorAction
            RemoveHandler myVarBindingNavigator.BindingNavigatorF11.Click, AddressOf myNavigatorAction
            RemoveHandler myVarBindingNavigator.BindingNavigatorF12.Click, AddressOf myNavigatorAction
            RemoveHandler myVarBindingNavigator.BindingNavigatorSpace.Click, AddressOf myNavigatorAction
            RemoveHandler myVarBindingNavigator.KeyDown, AddressOf myNavigatorKeyDownHandler

            AddHandler myVarBindingNavigator.BindingNavigatorIns.Click, AddressOf myNavigatorAction
            AddHandler myVarBindingNavigator.BindingNavigatorDel.Click, AddressOf myNavigatorAction
            AddHandler myVarBindingNavigator.BindingNavigatorEsc.Click, AddressOf myNavigatorAction
            AddHandler myVarBindingNavigator.BindingNavigatorEnt.Click, AddressOf myNavigatorAction
            AddHandler myVarBindingNavigator.BindingNavigatorF1.Click, AddressOf myNavigatorAction
            AddHandler myVarBindingNavigator.BindingNavigatorF2.Click, AddressOf myNavigatorAction
            AddHandler myVarBindingNavigator.BindingNavigatorF3.Click, AddressOf myNavigatorAction
            AddHandler myVarBindingNavigator.BindingNavigatorF4.Click, AddressOf myNavigatorAction
            AddHandler myVarBindingNavigator.BindingNavigatorF5.Click, AddressOf myNavigatorAction
            AddHandler myVarBindingNavigator.BindingNavigatorF6.Click, AddressOf myNavigatorAction
            AddHandler myVarBindingNavigator.BindingNavigatorF7.Click, AddressOf myNavigatorAction
            AddHandler myVarBindingNavigator.BindingNavigatorF8.Click, AddressOf myNavigatorAction
            AddHandler myVarBindingNavigator.BindingNavigatorF9.Click, AddressOf myNavigatorAction
            AddHandler myVarBindingNavigator.BindingNavigatorF10.Click, AddressOf myNavigatorAction
            AddHandler myVarBindingNavigator.BindingNavigatorF11.Click, AddressOf myNavigatorAction
            AddHandler myVarBindingNavigator.BindingNavigatorF12.Click, AddressOf myNavigatorAction
            AddHandler myVarBindingNavigator.BindingNavigatorSpace.Click, AddressOf myNavigatorAction
            AddHandler myVarBindingNavigator.KeyDown, AddressOf myNavigatorKeyDownHandler

        End Set
    End Property

#End Region

    ''' <summary>
    ''' Designer-style constructor: registering with the container ties this grid's disposal to it.
    ''' </summary>
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyClass.New()
        If (container IsNot Nothing) Then
            container.Add(Me)
        End If
    End Sub
    ''' <summary>
    ''' Base events are routed to private handlers, which do their work and then raise this class's
    ''' same-named events.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        AddHandler MyBase.DataSourceChanged, AddressOf myDataSourceChangedHandler
        AddHandler MyBase.RowValidating, AddressOf RowValidatingHandler
        AddHandler MyBase.RowValidated, AddressOf RowValidatedHandler
        AddHandler MyBase.KeyDown, AddressOf Me.KeyDownHandler
        AddHandler MyBase.DoubleClick, AddressOf myDoubleClickHandler

        AddHandler MyBase.Enter, AddressOf EnterHandler
        AddHandler MyBase.Leave, AddressOf LeaveHandler
        ShowCellToolTips = False

        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Applies the leave colour without a focus change, e.g. right after the colours are set.
    ''' </summary>
    Public Sub mySetLeave()
        RowsDefaultCellStyle.BackColor = ColorLeave
    End Sub

    ''' <summary>
    ''' DataSource must be a BindingSource or Nothing, since it is converted to one before the
    ''' Nothing check.
    ''' </summary>
    Private Sub myDataSourceChangedHandler(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim oBindingSource As BindingSource
        oBindingSource = Me.DataSource
        If Me.DataSource IsNot Nothing Then
            ' Remove then add so that re-raising this event for the same source does not subscribe
            ' twice.
            RemoveHandler oBindingSource.CurrentChanged, AddressOf CurrentChangedHandler
            AddHandler oBindingSource.CurrentChanged, AddressOf CurrentChangedHandler
        End If
        If myVarBindingNavigator IsNot Nothing Then
            myVarBindingNavigator.BindingNavigator.BindingSource = Me.DataSource
        End If
        RaiseEvent DataSourceChanged(sender, e)
    End Sub


    ''' <summary>
    ''' The built-in action runs first; the key is then forwarded through KeyDown even if it was
    ''' marked handled, subject only to the navigator gating below.
    ''' </summary>
    Private Sub KeyDownHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Escape is marked handled only when myEscape reverted the row; a plain cell edit with
        ' nothing to revert keeps the grid's default Escape.
        If e.KeyCode = Keys.Escape Then
            myEscape(Me, New EventArgs)
            If myEscapeHandled Then
                e.Handled = True
            End If
        ElseIf e.KeyCode = Keys.Insert And AllowUserToAddRows Then
            myInsert(Me, New EventArgs)
            e.Handled = True
        ElseIf e.KeyCode = Keys.Delete And AllowUserToDeleteRows Then
            myDelete(Me, New EventArgs)
            e.Handled = True
        ElseIf e.KeyCode = Keys.PageUp And e.Control Then
            Try
                ' Ctrl+PageUp jumps to the first row in the same column; the Try absorbs the case
                ' of no current cell or no rows.
                Me.CurrentCell = Me.Rows(0).Cells(Me.CurrentCell.ColumnIndex)
            Catch ex As Exception
            End Try
            e.Handled = True
        ElseIf e.KeyCode = Keys.PageDown And e.Control Then
            Try
                ' The last row is the new-row placeholder when AllowUserToAddRows is True.
                Me.CurrentCell = Me.Rows(Me.Rows.Count - 1).Cells(Me.CurrentCell.ColumnIndex)
            Catch ex As Exception
            End Try
            e.Handled = True
        End If

        ' With no navigator every key is forwarded. With one, Escape, Insert, Delete, Ctrl+Enter,
        ' F1 to F12 and Space are forwarded only if their Odblokowane flag is True, and any other
        ' key, plain Enter included, always is.
        If myVarBindingNavigator IsNot Nothing Then
            If e.KeyCode = Keys.Escape Then
                If myVarBindingNavigator.OdblokowaneESC = True Then
                    RaiseEvent KeyDown(sender, e)
                End If
            ElseIf e.KeyCode = Keys.Insert Then
                If myVarBindingNavigator.OdblokowaneINS = True Then
                    RaiseEvent KeyDown(sender, e)
                End If
            ElseIf e.KeyCode = Keys.Delete Then
                If myVarBindingNavigator.OdblokowaneDEL = True Then
                    RaiseEvent KeyDown(sender, e)
                End If
            ElseIf e.KeyCode = Keys.Enter And e.Control Then
                If myVarBindingNavigator.OdblokowaneENT = True Then
                    RaiseEvent KeyDown(sender, e)
                End If
            ElseIf e.KeyCode = Keys.F1 Then
                If myVarBindingNavigator.OdblokowaneF1 = True Then
                    RaiseEvent KeyDown(sender, e)
                End If
            ElseIf e.KeyCode = Keys.F2 Then
                If myVarBindingNavigator.OdblokowaneF2 = True Then
                    RaiseEvent KeyDown(sender, e)
                End If
            ElseIf e.KeyCode = Keys.F3 Then
                If myVarBindingNavigator.OdblokowaneF3 = True Then
                    RaiseEvent KeyDown(sender, e)
                End If
            ElseIf e.KeyCode = Keys.F4 Then
                If myVarBindingNavigator.OdblokowaneF4 = True Then
                    RaiseEvent KeyDown(sender, e)
                End If
            ElseIf e.KeyCode = Keys.F5 Then
                If myVarBindingNavigator.OdblokowaneF5 = True Then
                    RaiseEvent KeyDown(sender, e)
                End If
            ElseIf e.KeyCode = Keys.F6 Then
                If myVarBindingNavigator.OdblokowaneF6 = True Then
                    RaiseEvent KeyDown(sender, e)
                End If
            ElseIf e.KeyCode = Keys.F7 Then
                If myVarBindingNavigator.OdblokowaneF7 = True Then
                    RaiseEvent KeyDown(sender, e)
                End If
            ElseIf e.KeyCode = Keys.F8 Then
                If myVarBindingNavigator.OdblokowaneF8 = True Then
                    RaiseEvent KeyDown(sender, e)
                End If
            ElseIf e.KeyCode = Keys.F9 Then
                If myVarBindingNavigator.OdblokowaneF9 = True Then
                    RaiseEvent KeyDown(sender, e)
                End If
            ElseIf e.KeyCode = Keys.F10 Then
                If myVarBindingNavigator.OdblokowaneF10 = True Then
                    RaiseEvent KeyDown(sender, e)
                End If
            ElseIf e.KeyCode = Keys.F11 Then
                If myVarBindingNavigator.OdblokowaneF11 = True Then
                    RaiseEvent KeyDown(sender, e)
                End If
            ElseIf e.KeyCode = Keys.F12 Then
                If myVarBindingNavigator.OdblokowaneF12 = True Then
                    RaiseEvent KeyDown(sender, e)
                End If
            ElseIf e.KeyCode = Keys.Space Then
                If myVarBindingNavigator.OdblokowaneSpace = True Then
                    RaiseEvent KeyDown(sender, e)
                End If
            Else
                RaiseEvent KeyDown(sender, e)
            End If

        Else
            RaiseEvent KeyDown(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Double-click is turned into Ctrl+Enter, so the host sees it through KeyDown, gated by
    ''' OdblokowaneENT.
    ''' </summary>
    Private Sub myDoubleClickHandler(ByVal sender As Object, ByVal e As EventArgs)
        Dim newe As New KeyEventArgs(Keys.Enter Or Keys.Control)
        KeyDownHandler(Me, newe)
    End Sub

    ''' <summary>
    ''' Reverts the current row by its RowState. Modified: RejectChanges restores the original
    ''' values. Added: RejectChanges takes the row out of the table. Detached: RemoveCurrent drops
    ''' the pending new item. Unchanged with dirty grid cells: CancelEdit discards the uncommitted
    ''' edits.
    ''' </summary>
    Private Sub myEscape(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim nCell As Integer
        Dim oDataRow As DataRow
        Dim oBindingSource As BindingSource
        myEscapeHandled = False

        ' A ReadOnly grid leaves Escape to default handling and does not refocus.
        If Me.ReadOnly Then Exit Sub
        Try
            ' The column is remembered before the row may vanish, for the fallback below.
            nCell = Me.CurrentCell.ColumnIndex
        Catch rEx As Exception
            nCell = 0
        End Try
        ' With no current row there is nothing to revert; only focus is restored.
        If Me.CurrentRow Is Nothing Then GoTo PropertyC
        ' Skips the untouched new-row placeholder, i.e. the grid row is the new row and the
        ' binding source's current item is still new.
        If Not (Me.CurrentRow.IsNewRow And CType(DataSource, BindingSource).Current.IsNew = True) Then
            oBindingSource = CType(DataSource, BindingSource)
            oDataRow = CType(oBindingSource.Current, DataRowView).Row
            If oDataRow IsNot Nothing Then
                If (oDataRow.RowState = DataRowState.Added) Or _
                    (oDataRow.RowState = DataRowState.Modified) Then
                    ' For an Added row this removes it from the table, which can leave the current
                    ' cell invalid.
                    oDataRow.RejectChanges()
                    myEscapeHandled = True
                    myClearColumnErrors(Me.CurrentRow)
                    oDataRow.RowError = ""
                    Me.Refresh()

                ElseIf oDataRow.RowState = DataRowState.Detached Then
                    oBindingSource.RemoveCurrent()
                    myEscapeHandled = True
                    myClearColumnErrors(Me.CurrentRow)
                    oDataRow.RowError = ""
                    Me.Refresh()

                ElseIf (oDataRow.RowState = DataRowState.Unchanged) _
                    AndAlso (Me.IsCurrentRowDirty) Then
                    Me.CancelEdit()
                    myEscapeHandled = True
                    myClearColumnErrors(Me.CurrentRow)
                    Me.CurrentRow.ErrorText = ""
                    Me.Refresh()
                End If
            End If
        End If
        ' If the current cell disappeared with a removed row, the cursor falls back to the first
        ' row in the same column (none when no row is left, e.g. the reverted row's filter hides it).
        Try
            Me.CurrentCell.Selected = True
        Catch rEx As Exception
            If Me.Rows.Count > 0 Then Me.CurrentCell = Me.Rows(0).Cells(nCell)
        End Try
PropertyC:
        Me.Select()
    End Sub

    ''' <summary>
    ''' Moves to the new-row placeholder for a fresh entry. The current row must pass validation
    ''' first, and nothing happens if the cursor is already on the pending new row.
    ''' </summary>
    Private Sub myInsert(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim cellEvent As DataGridViewCellCancelEventArgs
        If Not Me.AllowUserToAddRows Then Exit Sub
        If Me.CurrentRow IsNot Nothing Then
            If Not (Me.CurrentRow.IsNewRow And CType(DataSource, BindingSource).Current.IsNew = True) Then
                cellEvent = New DataGridViewCellCancelEventArgs( _
                    Me.CurrentCell.ColumnIndex, Me.CurrentRow.Index)

                ' Calling the handler directly runs the host's RowValidating and the per-cell
                ' checks before leaving the row, so an invalid row blocks the insert; passing Me
                ' satisfies the handler's cast of sender.
                Me.RowValidatingHandler(Me, cellEvent)
                If cellEvent.Cancel = True Then Exit Sub
                ' Column 0 of the last row, which is the new-row placeholder here because
                ' AllowUserToAddRows was checked above.
                Me.CurrentCell = Me.Rows(Me.Rows.Count - 1).Cells(0)
            End If
            Exit Sub
        End If
        ' No current row means no row to validate, so the cursor goes straight to the last row.
        Me.CurrentCell = Me.Rows(Me.Rows.Count - 1).Cells(0)
    End Sub

    ''' <summary>
    ''' Deletes the current row in two steps: the host accepts before removal, then confirms after
    ''' it, and a rejection at the second step restores the row.
    ''' </summary>
    Private Sub myDelete(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim nCell As Integer
        Dim nRow As Integer
        If Me.AllowUserToDeleteRows Then
            ' Set before any removal, so CurrentChanged and the row validation events that
            ' RemoveCurrent triggers do nothing.
            myDeleteRowsFlag = True
            If Me.CurrentRow IsNot Nothing Then
                If Not (Me.CurrentRow.IsNewRow And CType(DataSource, BindingSource).Current.IsNew = True) Then
                    Dim oDataTable As DataTable = CType(CType(DataSource, BindingSource).Current, DataRowView).Row.Table
                    Dim rDataRow As DataRow = CType(CType(DataSource, BindingSource).Current, DataRowView).Row
                    Dim rDataTable As DataTable
                    Dim rDataRowCopy As DataRow = Nothing

                    ' Clone copies only the schema; ImportRow copies the row's values into it,
                    ' giving a snapshot that survives the row's removal. If nothing was imported,
                    ' Rows(0) throws and the copy stays Nothing.
                    rDataTable = oDataTable.Clone
                    rDataTable.ImportRow(rDataRow)
                    Try
                        rDataRowCopy = rDataTable.Rows(0)
                    Catch rEx As Exception
                    End Try

                    Dim FBDELROWEventArgs As New DeleteRowEventArgs()
                    FBDELROWEventArgs.oDataRow = rDataRow
                    FBDELROWEventArgs.oDataRowCopy = rDataRowCopy
                    RaiseEvent myAcceptDeleteRow(Me, FBDELROWEventArgs)
                    ' A rejection here skips all changes and only clears the flag.
                    If FBDELROWEventArgs.Cancel = True Then GoTo PropertyC

                    Try
                        nCell = Me.CurrentCell.ColumnIndex
                    Catch rEx As Exception
                        nCell = 0
                    End Try
                    ' A Detached row is a pending new item: it is just dropped, without asking the
                    ' host through myDeleteRow.
                    If rDataRow.RowState = DataRowState.Detached Then
                        CType(Me.DataSource, BindingSource).RemoveCurrent()
                        myClearColumnErrors(Me.CurrentRow)

                    Else
                        ' Both the list position and the table index are taken before removal; the
                        ' index is needed because an added row leaves the table entirely.
                        myDeletePosition = CType(Me.DataSource, BindingSource).Position
                        nRow = oDataTable.Rows.IndexOf(rDataRow)
                        CType(Me.DataSource, BindingSource).RemoveCurrent()
                        ' The host is asked to delete only after the row is already removed from
                        ' the binding source. Cancelling here calls RejectChanges to bring the row
                        ' back; an added row left the table outright and lost its values, so it
                        ' gets the snapshot's values and its old place in the table again. The
                        ' saved position puts the cursor on it again.
                        RaiseEvent myDeleteRow(Me, FBDELROWEventArgs)
                        If FBDELROWEventArgs.Cancel = True Then
                            If rDataRow.RowState = DataRowState.Detached Then
                                rDataRow.ItemArray = rDataRowCopy.ItemArray
                                oDataTable.Rows.InsertAt(rDataRow, nRow)
                            Else
                                rDataRow.RejectChanges()
                            End If
                            CType(Me.DataSource, BindingSource).Position = myDeletePosition
                            ' A host-supplied RowError is kept; the fixed message is used only
                            ' when the host left none.
                            If rDataRow.RowError = "" Then
                                rDataRow.RowError = "Nie można skasować pozycji!"
                            End If
                        End If

                    End If

                    ' After a removal the current cell may be gone; the fallback is the first row
                    ' in the same column, and the inner Try covers an empty grid.
                    Try
                        Me.CurrentCell.Selected = True
                    Catch rEx As Exception
                        Try
                            Me.CurrentCell = Me.Rows(0).Cells(nCell)
                        Catch rEx1 As Exception
                        End Try
                    End Try
                End If
            End If

PropertyC:
            ' Reached on both the completed and the rejected path, re-enabling saving and
            ' validation.
            myDeleteRowsFlag = False
        End If
    End Sub

    ''' <summary>
    ''' Each navigator button becomes its key, so clicks take the same path as the keyboard,
    ''' including built-in actions and the Odblokowane gating.
    ''' </summary>
    Private Sub myNavigatorAction(ByVal sender As Object, ByVal e As System.EventArgs)
        If sender Is myVarBindingNavigator.BindingNavigatorEnt Then
            Dim newe As New KeyEventArgs(Keys.Enter Or Keys.Control)
            KeyDownHandler(Me, newe)
        ElseIf sender Is myVarBindingNavigator.BindingNavigatorEsc Then
            Dim newe As New KeyEventArgs(Keys.Escape)
            KeyDownHandler(Me, newe)
        ElseIf sender Is myVarBindingNavigator.BindingNavigatorIns Then
            Dim newe As New KeyEventArgs(Keys.Insert)
            KeyDownHandler(Me, newe)
        ElseIf sender Is myVarBindingNavigator.BindingNavigatorDel Then
            Dim newe As New KeyEventArgs(Keys.Delete)
            KeyDownHandler(Me, newe)
        ElseIf sender Is myVarBindingNavigator.BindingNavigatorF1 Then
            Dim newe As New KeyEventArgs(Keys.F1)
            KeyDownHandler(Me, newe)
        ElseIf sender Is myVarBindingNavigator.BindingNavigatorF2 Then
            Dim newe As New KeyEventArgs(Keys.F2)
            KeyDownHandler(Me, newe)
        ElseIf sender Is myVarBindingNavigator.BindingNavigatorF3 Then
            Dim newe As New KeyEventArgs(Keys.F3)
            KeyDownHandler(Me, newe)
        ElseIf sender Is myVarBindingNavigator.BindingNavigatorF4 Then
            Dim newe As New KeyEventArgs(Keys.F4)
            KeyDownHandler(Me, newe)
        ElseIf sender Is myVarBindingNavigator.BindingNavigatorF5 Then
            Dim newe As New KeyEventArgs(Keys.F5)
            KeyDownHandler(Me, newe)
        ElseIf sender Is myVarBindingNavigator.BindingNavigatorF6 Then
            Dim newe As New KeyEventArgs(Keys.F6)
            KeyDownHandler(Me, newe)
        ElseIf sender Is myVarBindingNavigator.BindingNavigatorF7 Then
            Dim newe As New KeyEventArgs(Keys.F7)
            KeyDownHandler(Me, newe)
        ElseIf sender Is myVarBindingNavigator.BindingNavigatorF8 Then
            Dim newe As New KeyEventArgs(Keys.F8)
            KeyDownHandler(Me, newe)
        ElseIf sender Is myVarBindingNavigator.BindingNavigatorF9 Then
            Dim newe As New KeyEventArgs(Keys.F9)
            KeyDownHandler(Me, newe)
        ElseIf sender Is myVarBindingNavigator.BindingNavigatorF10 Then
            Dim newe As New KeyEventArgs(Keys.F10)
            KeyDownHandler(Me, newe)
        ElseIf sender Is myVarBindingNavigator.BindingNavigatorF11 Then
            Dim newe As New KeyEventArgs(Keys.F11)
            KeyDownHandler(Me, newe)
        ElseIf sender Is myVarBindingNavigator.BindingNavigatorF12 Then
            Dim newe As New KeyEventArgs(Keys.F12)
            KeyDownHandler(Me, newe)
        ElseIf sender Is myVarBindingNavigator.BindingNavigatorSpace Then
            Dim newe As New KeyEventArgs(Keys.Space)
            KeyDownHandler(Me, newe)
        End If

    End Sub

    ''' <summary>
    ''' Runs on every change of the current item and saves all pending rows of the whole table, not
    ''' only the row just left.
    ''' </summary>
    Private Sub CurrentChangedHandler(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim oDataRow As DataRow
        Dim mySaveRowEventArgs As SaveRowEventArgs
        Dim myBindingSource As BindingSource

        myBindingSource = CType(DataSource, BindingSource)
        ' Skipped while a save loop or a delete is running, and when the source has no current
        ' item.
        If Not (mySaveRowsFlag = True) _
        And Not (myDeleteRowsFlag = True) _
        AndAlso myBindingSource.Current IsNot Nothing Then
            mySaveRowsFlag = True
            ' Select with no filter or sort and the Added plus ModifiedCurrent states returns the
            ' new and edited rows in their current version; the two flags are distinct bits, so
            ' adding them equals Or.
            For Each oDataRow In CType(myBindingSource.Current, DataRowView).Row.Table.Select(Nothing, Nothing, DataViewRowState.Added + DataViewRowState.ModifiedCurrent)
                ' Rows that have errors are skipped until their errors are cleared, so a cancelled
                ' save is not retried on every cursor move.
                If oDataRow.HasErrors = False Then
                    mySaveRowEventArgs = New SaveRowEventArgs
                    mySaveRowEventArgs.oDataRow = oDataRow
                    RaiseEvent mySaveRow(Me, mySaveRowEventArgs)
                    If mySaveRowEventArgs.Cancel = False Then
                        ' A successful save also clears an error left by an earlier failed
                        ' attempt.
                        oDataRow.RowError = ""
                    Else
                        If oDataRow.RowError = "" Then
                            oDataRow.RowError = "Nie można zapisać pozycji !"
                        End If
                    End If
                End If
            Next
            mySaveRowsFlag = False
        End If
    End Sub

    ''' <summary>
    ''' Host RowValidating runs first and can cancel alone; only a dirty row then gets the per-cell
    ''' checks. Everything is skipped during a delete.
    ''' </summary>
    Private Sub RowValidatingHandler( _
        ByVal sender As Object, _
        ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs)
        Dim rFBDataGridView As DataGridView
        Dim rFBDataGridViewRow As DataGridViewRow
        Dim rFBDataGridViewCell As DataGridViewCell
        Dim oValidatingRowsCellEventArgs As ValidatingRowsCellEventArgs
        If myDeleteRowsFlag = True Then Exit Sub
        RaiseEvent RowValidating(sender, e)
        If e.Cancel Then Exit Sub
        '---Validacja----

        rFBDataGridView = CType(sender, DataGridView)
        ' A clean row passes without cell checks and keeps its current ErrorText.
        If Not rFBDataGridView.IsCurrentRowDirty Then Exit Sub
        rFBDataGridViewRow = rFBDataGridView.CurrentRow
        For Each rFBDataGridViewCell In rFBDataGridViewRow.Cells
            ' Stale cell errors from an earlier pass are cleared before the host checks the cell
            ' again.
            rFBDataGridViewCell.ErrorText = ""
            If rFBDataGridViewCell.Value IsNot Nothing Then
                oValidatingRowsCellEventArgs = New ValidatingRowsCellEventArgs
                oValidatingRowsCellEventArgs.oDataGridViewCell = rFBDataGridViewCell
                RaiseEvent myValidatingRowsCell(sender, oValidatingRowsCellEventArgs)
                ' The loop keeps going after the first failure, so every cell is offered and any
                ' single Cancel fails the row.
                If oValidatingRowsCellEventArgs.Cancel = True Then e.Cancel = True
            End If
        Next

        If e.Cancel = True Then
            rFBDataGridView.CurrentRow.ErrorText = "Wiersz zawiera nieprawidłowe dane !"
            Exit Sub
        End If
        rFBDataGridView.CurrentRow.ErrorText = ""

    End Sub


    ''' <summary>
    ''' After successful validation, all errors of the binding source's current DataRow are cleared,
    ''' which makes it eligible for the save loop again.
    ''' </summary>
    Private Sub RowValidatedHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        If myDeleteRowsFlag = True Then Exit Sub
        RaiseEvent RowValidated(sender, e)
        If CType(Me.DataSource, BindingSource).Current IsNot Nothing Then
            CType(CType(Me.DataSource, BindingSource).Current, DataRowView).Row.ClearErrors()
        End If
    End Sub

    ''' <summary>
    ''' Sending Down then Up moves off the row and back, forcing row validation and a current-item
    ''' change that commits and saves; Flush processes the queued keys before the result is checked.
    ''' SendKeys targets the active window, so the grid must have focus.
    ''' </summary>
    Public Function myZapisz()
        SendKeys.Send("{DOWN}{UP}")
        SendKeys.Flush()

        Return myHasError()
    End Function
    ''' <summary>
    ''' Returns False when nothing is current. Otherwise it commits pending edits of a real row
    ''' (EndEdit failures are ignored), runs the save loop directly, and returns True if the item is
    ''' still new. Finally it reports whether any row in the table has errors; e.g. a cancelled save
    ''' that set a RowError makes it return True.
    ''' </summary>
    Public Function myHasError()
        If CType(DataSource, BindingSource).Current Is Nothing Then Return False
        If Me.CurrentRow.IsNewRow = False Then
            Try
                CType(Me.DataSource, BindingSource).EndEdit()
            Catch rEx As Exception

            End Try

            ' Called directly, with sender and e ignored by the handler; the guard flags still
            ' apply.
            CurrentChangedHandler(New Object, New EventArgs)
            If CType(Me.DataSource, BindingSource).Current.IsNew Then
                Return True
            End If
        End If
        Return CType(CType(Me.DataSource, BindingSource).Current, DataRowView).Row.Table.HasErrors
    End Function

    ''' <summary>
    ''' The Try absorbs a Nothing row, such as when no current row is left after a removal.
    ''' </summary>
    Private Sub myClearColumnErrors(ByVal oDataGridViewRow As DataGridViewRow)
        Dim oDataGridViewCell As DataGridViewCell
        Try
            For Each oDataGridViewCell In oDataGridViewRow.Cells
                oDataGridViewCell.ErrorText = ""
            Next
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Enter or Escape pressed on the navigator returns focus to the grid.
    ''' </summary>
    Private Sub myNavigatorKeyDownHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Escape Then
            Me.Select()
        End If
    End Sub

    ''' <summary>
    ''' Host handlers run before the enter colour is applied.
    ''' </summary>
    Private Sub EnterHandler(ByVal sender As Object, ByVal e As EventArgs)
        RaiseEvent Enter(sender, e)
        RowsDefaultCellStyle.BackColor = ColorEnter
    End Sub

    Private Sub LeaveHandler(ByVal sender As Object, ByVal e As EventArgs)
        RaiseEvent Leave(sender, e)
        RowsDefaultCellStyle.BackColor = ColorLeave
    End Sub

    ''' <summary>
    ''' On an editable grid with HorizontalEnter, Enter becomes Tab, so the cursor moves to the next
    ''' cell instead of down. On a ReadOnly grid, Enter becomes Ctrl+Enter, the same key that
    ''' double-click and the Ent button send. msg.WParam is rewritten too, so the base sees the same
    ''' key as keyData.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean

        If Not Me.ReadOnly Then
            If keyData = Keys.Enter Then
                If HorizontalEnter = True Then
                    keyData = Keys.Tab
                    msg.WParam = New IntPtr(Keys.Tab)
                End If
            End If
        Else
            If keyData = Keys.Enter Then
                keyData = Keys.Enter Or Keys.Control

                msg.WParam = New IntPtr(Keys.Enter Or Keys.Control)
            End If

        End If

        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    ''' <summary>
    ''' Applies the same Enter-to-Tab mapping for Enter arriving as a dialog key; a ReadOnly grid is
    ''' left unchanged here.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        If Not Me.ReadOnly Then
            If HorizontalEnter = True Then
                If keyData = Keys.Enter Then
                    keyData = Keys.Tab
                End If
            End If
        End If

        Return MyBase.ProcessDialogKey(keyData)
    End Function

End Class
