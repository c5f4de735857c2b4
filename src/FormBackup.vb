''' <summary>
''' Runs a server-side database backup through a table adapter call and shows the server's messages
''' in a text box. The constructor points Funkcje.SQL and both table adapters at the shared
''' connection. Load reads the user's permissions and the archive folder setting, and disables the
''' run button when the folder is empty or loading fails. The first successful run turns the same
''' button into a close button.
''' </summary>
Public Class FormBackup
    Private sygnatura As String = "NARZEDZIA_BACKUP"
    Private uprawnienia As Funkcje.Uprawnienia
    Private problemy As Boolean = False
    Private wykonano As Boolean = False

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()


        ' Add any initialization after the InitializeComponent() call.
        Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject()
        Fk_backupTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        KonfiguracjaTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject()
        ' Applies the configured command timeout to the adapter that runs the backup, instead of
        ' leaving the adapter's default.
        Fk_backupTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout)

    End Sub

    Private Sub FormBackup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            Funkcje.Message_Connecting()

            ' Permissions are decoded from the value returned for the current user and this form's
            ' signature. The run click checks their uruchamianie flag.
            uprawnienia = Funkcje.DekodujUprawnienia(CStr(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura)))


            KonfiguracjaTableAdapter.FillBy__katalog_archiwizacji(DataSetOkresy.konfiguracja)

            TextBoxTekst.Select(0, 0)

            Dim sKatalogArchiwizacji As String = ""

            'sprawdz czy okreslono katalog archiwizacji
            Try
                ' An empty configuration table throws here. The empty catch then leaves the folder
                ' as "", which disables the run button below.
                sKatalogArchiwizacji = CType(DataSetOkresy.konfiguracja.Rows(0), DataSetOkresy.konfiguracjaRow).wartosc
            Catch ex As Exception

            End Try

            If sKatalogArchiwizacji = "" Then
                Komunikat("Nie okreslono w konfiguracji folderu archiwizacji. ")
                MyButtonWykonaj.Enabled = False
            Else
                Komunikat("Procedura wykonuje zrzut bazy danych do pliku archiwum zlokalizowanego na serwerze w folderze " & sKatalogArchiwizacji)
            End If

            TextBoxTekst.Select(0, 0)

            Funkcje.Message_Clear()

        Catch ex As Exception
            problemy = True
            ' Disabling the button means no backup can start when permissions or configuration
            ' could not be read.
            MyButtonWykonaj.Enabled = False
            Funkcje.Message_NotConnected()
        End Try

    End Sub


    Private Sub MyButtonWykonaj_Click(sender As Object, e As EventArgs) Handles MyButtonWykonaj.Click
        Try
            If (uprawnienia.uruchamianie) Then

                ' wykonano switches the button's role: while it is False the button runs the
                ' backup, once it is True the button closes the form.
                If (Not wykonano) Then
                    Komunikat("--------------------------------------------------------------")
                    Komunikat("Proszę czekać ...")
                    ' Repaints the form so the wait message is visible before the blocking call
                    ' starts.
                    Refresh()

                    ' For the duration of the call, informational messages from the server on the
                    ' shared connection are appended to the text box.
                    AddHandler Stan.oBazaDanych.ConnectionObject().InfoMessage, New SqlClient.SqlInfoMessageEventHandler(AddressOf Me.OnInfoMessage)

                    Try
                        ' Only a return value of 1 counts as success. Any other value leaves
                        ' wykonano False, so the button can run the backup again.
                        If Fk_backupTableAdapter.fk_backup_wykonaj() = 1 Then
                            wykonano = True
                            MyButtonWykonaj.Text = "Zamknij"
                            MyButtonAnuluj.Visible = False
                        End If


                    Catch ex As Exception
                        Komunikat("")
                        Komunikat(ex.Message)
                        Komunikat("")
                        Komunikat("Wystąpił problem z utworzeniem archiwum !")
                    End Try

                    RemoveHandler Stan.oBazaDanych.ConnectionObject().InfoMessage, AddressOf Me.OnInfoMessage
                Else
                    Me.Close()
                End If
            Else
                Funkcje.MessageBox_Komunikat("Brak uprawnień (uruchamianie) do wykonania operacji.")
            End If


        Catch ex As Exception
            problemy = True
            Funkcje.Message_NotConnected()
        End Try

        ' Repeated outside the outer Try so the handler is also detached when an exception skips
        ' the inner removal. Removing a handler that is not attached does nothing.
        RemoveHandler Stan.oBazaDanych.ConnectionObject().InfoMessage, AddressOf Me.OnInfoMessage

    End Sub


    Private Sub MyButtonAnuluj_Click(sender As Object, e As EventArgs) Handles MyButtonAnuluj.Click
        Me.Close()
    End Sub

    Private Sub OnInfoMessage(sender As Object, args As SqlClient.SqlInfoMessageEventArgs)

        Dim err As SqlClient.SqlError

        For Each err In args.Errors
            Komunikat(err.Message)
        Next

    End Sub

    Private Sub Komunikat(tekst As String)
        TextBoxTekst.Text = TextBoxTekst.Text & tekst & vbNewLine
        ' Moves the caret to the end and scrolls, so the newest line stays in view.
        TextBoxTekst.Select(Len(TextBoxTekst.Text), 0)
        TextBoxTekst.ScrollToCaret()
    End Sub

End Class
