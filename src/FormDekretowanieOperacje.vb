Imports SigmaReports.MyReportViewer
''' <summary>
''' Window for the booking operations of one typ_miejsca. Rows are filtered by it and new rows are
''' stamped with it, so one instance never shows or creates rows of another type.
''' </summary>
Public Class FormDekretowanieOperacje
    Enum KlawiszeBlokada
        Odblokowane = 1
        Zablokowane = 2
    End Enum
    Private sygnatura As String = "SZABLONY"

    Private uprawnienia As Funkcje.Uprawnienia
    ''' <summary>
    ''' Set when loading or setup fails. The grid then stays read-only, adding and deleting are off,
    ''' and the unsaved-rows prompt on closing is skipped.
    ''' </summary>
    Private problemy As Boolean = False

    Private typ_miejsca As Integer = Stale.TypMiejsca.Faktury

    ''' <summary>
    ''' Only 1 and 5 get their own title; any other value keeps the default caption but is still
    ''' used as the filter.
    ''' </summary>
    Sub New(ByVal par_typ_miejsca As Integer)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.SetStyle(ControlStyles.StandardDoubleClick, True)
        Me.SetStyle(ControlStyles.StandardClick, True)

        Me.typ_miejsca = par_typ_miejsca
    End Sub
    ''' <summary>
    ''' Two separate Try blocks, so the form is still set up read-only even when the connection step
    ''' fails.
    ''' </summary>
    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Funkcje.Message_Connecting()
            Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
            Me.OperacjeTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
            Laduj_dane()
            Funkcje.Message_Clear()
        Catch ex As Exception
            problemy = True
            Funkcje.Message_NotConnected()
        End Try

        Try
            Ustaw_formularz()
            Ustaw_klawisze(KlawiszeBlokada.Odblokowane)
            GridMyDataGridView.Select()
        Catch ex As Exception
            problemy = True
            Funkcje.MessageBox_Error(ex)
        End Try
    End Sub
    Private Sub Laduj_dane()
        Try
            ' sygnatura selects which rights record applies to this form.
            uprawnienia = Funkcje.DekodujUprawnienia(CStr(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura)))
            If uprawnienia.przegladanie Then
                ' ClearBeforeFill is on, so a repeated Fill replaces the rows instead of appending
                ' them.
                Me.OperacjeTableAdapter.Fill(Me.DataSetDekretowanie.operacje, typ_miejsca)
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania tabeli.")
            End If
        Catch ex As Exception
            problemy = True
            Funkcje.Message_NotConnected()
        End Try
    End Sub

    Private Sub Ustaw_formularz()

        If typ_miejsca = Stale.TypMiejsca.Faktury Then
            Me.Text = "Operacje (Dokumenty zakupu i sprzedaży)"
        ElseIf typ_miejsca = Stale.TypMiejsca.Kasowe Then
            Me.Text = "Operacje (Dokumenty kasowe KP,KW)"
        End If

        ' typ_miejsca is a hidden column, so new rows get their value only from this default.
        Me.DataSetDekretowanie.operacje.typ_miejscaColumn.DefaultValue = typ_miejsca

        ' Editing needs both no load problems and the edycja right; without it the grid only
        ' browses.
        Me.GridMyDataGridView.ReadOnly = problemy Or Not uprawnienia.edycja
        Me.GridMyDataGridView.AllowUserToAddRows = Not problemy And uprawnienia.edycja
        Me.GridMyDataGridView.AllowUserToDeleteRows = Not problemy And uprawnienia.edycja
    End Sub
    ''' <summary>
    ''' Zablokowane disables DEL, INS and ESC; the buttons stay visible in either state.
    ''' </summary>
    Private Sub Ustaw_klawisze(ByVal nStan As KlawiszeBlokada)
        'Stan klawiszy
        If nStan = KlawiszeBlokada.Odblokowane Then
            DziennikiBindingNavigator.OdblokowaneDEL = Not problemy And uprawnienia.edycja
            DziennikiBindingNavigator.OdblokowaneINS = Not problemy And uprawnienia.edycja
            DziennikiBindingNavigator.OdblokowaneESC = True
        Else
            DziennikiBindingNavigator.OdblokowaneDEL = False
            DziennikiBindingNavigator.OdblokowaneINS = False
            DziennikiBindingNavigator.OdblokowaneESC = False
        End If
        'Wyświetlanie klawiszy
        DziennikiBindingNavigator.WidoczneDEL = True
        DziennikiBindingNavigator.WidoczneINS = True
        DziennikiBindingNavigator.WidoczneESC = True
    End Sub

    Private Sub GridView_KeyDownHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GridMyDataGridView.KeyDown
        ' Keys the grid has already consumed must not also close the form.
        If e.Handled Then Exit Sub
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub
    Private Sub GridView_AcceptDeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles GridMyDataGridView.myAcceptDeleteRow
        ' Any answer other than Yes keeps the row.
        If Funkcje.MessageBox_Pytanie("Skasować bieżącą pozycje?") <> System.Windows.Forms.DialogResult.Yes Then e.Cancel = True
    End Sub

    Private Sub GridView_DeleteRowHandler(ByVal sender As Object, ByVal e As DeleteRowEventArgs) Handles GridMyDataGridView.myDeleteRow
        Dim oDataRow As DataRow = e.oDataRow
        Dim oDataBackup As DataRow = e.oDataRowCopy

        Try
            'usunięcie danych z bazy danych
            Me.OperacjeTableAdapter.Update(oDataRow)
        Catch ex As Exception
            e.Cancel = True
            oDataRow.RowError = "Nie można skasować pozycji z bazy danych! " & vbNewLine & _
                                "Prawdopodobne przyczyny:" & vbNewLine & _
                                "- pozycja wykorzystana została do definicji poleceń księgowań," & vbNewLine & _
                                "- pozycję poprawiono lub usunięto na innym terminalu," & vbNewLine & _
                                "- wystąpił problem z dostępem do bazy danych."
        End Try
    End Sub

    Private Sub GridView_SaveRowHandler(ByVal sender As Object, ByVal e As SaveRowEventArgs) Handles GridMyDataGridView.mySaveRow
        Dim oDataRow As DataRow = e.oDataRow
        Try
            'zapisanie danych (insert, update) z bazy danych
            Me.OperacjeTableAdapter.Update(oDataRow)
        Catch ex As Exception
            e.Cancel = True
            oDataRow.RowError = "Nie można zapisać pozycji do bazy danych! " & vbNewLine & _
                                "Prawdopodobne przyczyny:" & vbNewLine & _
                                "- powtórzony jest symbol operacji," & vbNewLine & _
                                "- pozycję poprawiono lub usunięto na innym terminalu." & vbNewLine & _
                                "- wystąpił problem z dostępem do bazy danych."
        End Try
    End Sub
    Private Sub Form_Closing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' myHasError is read as rows left unsaved; the question is asked only then.
        If problemy = False AndAlso Me.GridMyDataGridView.myHasError Then
            If Funkcje.MessageBox_Pytanie("Tabela zawiera niezapisane pozycje !" & vbNewLine & "Zamknąc formularz bez zapisu danych?") <> System.Windows.Forms.DialogResult.Yes Then
                e.Cancel = True
            End If
        End If
    End Sub

    'Uwaga !!!
    '1. Jeżeli pola załadowane są w trybie Readonly, to trzeba do tego pola i do paska formularza,
    '   wstawić właściwość: myColorEnter=Color.LemonChiffon, myColorLeave=Color.Empty.
    '   W przeciwnym razie istnieje problem z widocznością zaznaczenia tych pól jeżeli mają one widoczny 
    '   kolor (wynikający z zaznaczenia) po przejściu na inny inny element.
    '2. Dła pól w tabeli, które podpinane są do baz danych należy ustawić własciwość: 
    '   DataPropertyName=<nazwa pola>
    '   W przeciwnym razie nie działa analiza ani zapamiętywanie stanu wiersza (wartości poszczególnych kolumn)
    '3. Kolumny w GridView, które należałoby ukryć nie należy wyłączać z GridView 
    '   (właściwość Visible=False) lecz zdefiniować jako readonly. Ich zawartością można manipulować w programie,
    '   mogą posłuźyć do przechowania jakiejś wartości, natomiast chowanie ich, dodatkowo po wyłączeniu ich z GridView 
    '   powoduje problemy przy przetwarzaniu danych na innych formach.
    '4. Właściwości AllowUserToAddRows i AllowUserToDeleteRows należy ustawiać w programie a nie na stałe.
    '   Ponieważ jeżeli ustawimy na stałe, a nie mamy uprawnień do dopisania lub skasowania rekordu,
    '   to wyświetlany jest błąd, mimo że próbujemy wykonac tą operację. W celu uniknięcia tego nieporozumienia, 
    '   należy właściwości te ustawić na False a w programie ustawiać zgodnie z uprawnieniami.
    '5. Dodatkowo, uprawnienia należy sprawdzic w programie przed próbą skasowania lub dodania nowego 
    '   rekordu - i nie dopuszczac do wykonania operacji, jeżeli mamy akurat uprawnienia do przeglądania
    '   a nie mamy uprawnien do modyfikacji bazy danych.

    Private Sub RowValidatingHandler(ByVal sender As Object, ByVal e As DataGridViewCellCancelEventArgs) Handles GridMyDataGridView.RowValidating

        Dim AktualnyGrid As DataGridView = CType(sender, DataGridView)
        Dim SprawdzanyWiersz As DataGridViewRow

        ' Only a row with unsaved edits is validated; leaving an unchanged row always passes.
        If AktualnyGrid.IsCurrentRowDirty Then
            SprawdzanyWiersz = AktualnyGrid.CurrentRow
            Dim SprawdzanaKolumna As DataGridViewCell
            Dim NazwaKolumny As String
            For Each SprawdzanaKolumna In SprawdzanyWiersz.Cells
                'nowa zawartość kolumny
                SprawdzanaKolumna.ErrorText = ""
                ' Cells whose value is Nothing are skipped. DBNull is handled per column below.
                If Not SprawdzanaKolumna.Value Is Nothing Then
                    ' Matching is by DataPropertyName, lowercased. A column without one falls into
                    ' Case Else.
                    NazwaKolumny = LCase(AktualnyGrid.Columns(SprawdzanaKolumna.ColumnIndex).DataPropertyName) 'musi być wyrażenie Databasename - Default Value, inaczej nie działa
                    Select Case NazwaKolumny
                        Case "id_operacja", "typ_miejsca"
                            'nie sprawdzane, dodawane automatycznie
                        Case "symbol_operacji"
                            'wyrównanie do dużych liter
                            If SprawdzanaKolumna.Value Is DBNull.Value Then SprawdzanaKolumna.Value = ""
                            ' Stored uppercase, e.g. "kp01" becomes "KP01".
                            If SprawdzanaKolumna.Value <> UCase(SprawdzanaKolumna.Value) Then SprawdzanaKolumna.Value = UCase(SprawdzanaKolumna.Value)
                            If SprawdzanaKolumna.Value.Trim = "" Then
                                e.Cancel = True
                                SprawdzanaKolumna.ErrorText = "Brak symbolu operacji !"
                            End If
                            ' For cash documents the trimmed symbol must start with KP or KW, e.g.
                            ' " KP1" passes and "PK1" fails. For an empty symbol this message
                            ' overwrites "Brak symbolu operacji !".
                            If typ_miejsca = Stale.TypMiejsca.Kasowe Then
                                If UCase(Mid(SprawdzanaKolumna.Value.Trim, 1, 2)) = "KP" Or _
                                UCase(Mid(SprawdzanaKolumna.Value.Trim, 1, 2)) = "KW" Then
                                Else
                                    e.Cancel = True
                                    SprawdzanaKolumna.ErrorText = "Symbol operacji musi rozpoczynać się od 'KP' lub 'KW' !"
                                End If
                            End If

                        Case "nazwa_operacji"
                            If SprawdzanaKolumna.Value Is DBNull.Value Then SprawdzanaKolumna.Value = ""
                        Case Else
                            ' An unknown column only shows a message; it does not block the row.
                            Stan.oMdiForm.WyswietlKomunikat("Nie obsłużone: " & AktualnyGrid.Columns(SprawdzanaKolumna.ColumnIndex).DataPropertyName)
                    End Select
                End If
            Next

            If e.Cancel Then
                ' The row-level marker follows e.Cancel, so a valid row clears an earlier error.
                AktualnyGrid.CurrentRow.ErrorText = "Wiersz zawiera nieprawidłowe dane"
            Else
                AktualnyGrid.CurrentRow.ErrorText = ""
            End If
        End If

    End Sub

    ''' <summary>
    ''' Conversion errors keep the cell in edit. For hidden columns the error is left unhandled
    ''' here.
    ''' </summary>
    Private Sub DziennikiDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles GridMyDataGridView.DataError
        Dim aktualnyGrid As DataGridView = CType(sender, DataGridView)
        Dim aktualnaKolumna As DataGridViewCell = aktualnyGrid.Rows(e.RowIndex).Cells(e.ColumnIndex)
        Dim NazwaKolumny As String = LCase(aktualnyGrid.Columns(e.ColumnIndex).DataPropertyName)
        Select Case NazwaKolumny
            Case "id_operacja", "typ_miejsca"
                'nie sprawdzane, dodawane automatycznie
            Case "symbol_operacji"
                Funkcje.MessageBox_Error("Wprowadzono nieprawidłowy symbol operacji !")
                e.Cancel = True
            Case "nazwa_operacji"
                Funkcje.MessageBox_Error("Wprowadzono nieprawidłowa nazwa operacji !")
                e.Cancel = True
            Case Else
                Funkcje.MessageBox_Error(e)
                ' Prevents the grid from rethrowing after the message is shown.
                e.ThrowException = False
                e.Cancel = True
        End Select
    End Sub
End Class
