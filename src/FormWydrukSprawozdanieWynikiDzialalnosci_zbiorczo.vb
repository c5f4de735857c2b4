''' <summary>
''' A window for a summary report of business results for one group (DETAL, DZIERZ, PROD or HURT) in
''' one of three variants: turnover, results or stock. The constructor stores the period, group and
''' variant, picks the permission signature and points every table adapter at the shared database
''' connection. Load fills the lookup tables and the permissions, then preselects the month and type
''' and sets the title. Pressing the prepare button runs Oblicz, which fills the summary table with
''' those values and passes them on as report parameters to the ReportViewer.
''' </summary>
Public Class FormWydrukSprawozdanieWynikiDzialalnosci_zbiorczo
  #Region "FormWydruk - inicjalizacja"
  ''' <summary>
  ''' Members have no explicit values, so Obroty = 0, Wyniki = 1 and Zapasy = 2; these integers are
  ''' what reach the database function and the report.
  ''' </summary>
  Public Enum Warianty
    Obroty
    Wyniki
    Zapasy
  End Enum


  Private sygnatura As String
  Private uprawnienia As Funkcje.Uprawnienia

  Private id_okres_bilansowy As Integer = 0
  Private id_okres As Integer = 0
  Private symbol = "SPR_WYNIKI_DZIALNOSC"
  Private grupa As String
  ''' <summary>
  ''' The constructor always overwrites this with the enum's integer, so Zapasy is stored as 2.
  ''' </summary>
  Private wariant As Integer = 1

  Public Sub New(par_id_okres_bilansowy As Integer _
                 , par_id_okres As Integer _
                 , par_grupa As String _
                 , par_wariant As Warianty
                )

    ' This call is required by the designer.
    InitializeComponent()
    ' Add any initialization after the InitializeComponent() call.
    Me.SetStyle(ControlStyles.StandardDoubleClick, True)
    Me.SetStyle(ControlStyles.StandardClick, True)

    id_okres_bilansowy = par_id_okres_bilansowy
    id_okres = par_id_okres
    grupa = par_grupa
    wariant = par_wariant

    ' Only these four groups get a signature; any other group leaves sygnatura as Nothing when
    ' permissions are looked up in Laduj_dane.
    If grupa = "DETAL" Then
      sygnatura = "SPRAWOZDANIA_WYNIKI_DZIALANOSCI_DETAL"
    ElseIf grupa = "DZIERZ" Then
      sygnatura = "SPRAWOZDANIA_WYNIKI_DZIALANOSCI_DZIERZAWY"
    ElseIf grupa = "PROD" Then
      sygnatura = "SPRAWOZDANIA_WYNIKI_DZIALANOSCI_PRODUKCJA"
    ElseIf grupa = "HURT" Then
      sygnatura = "SPRAWOZDANIA_WYNIKI_DZIALANOSCI_HURT"
    End If

    ' Connections must be assigned here, before Load, because Laduj_dane fills these adapters
    ' straight away.
    Funkcje.SQL.Connection = Stan.oBazaDanych.ConnectionObject
    Fk_wspolne_okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
    Fk_wspolne_okresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
    Fk_wspolne_naglowek_wydrukowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
    Fk_sprawozdania_funkcja_wyniki_dzialalnosci_grupyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
    Fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
    Fk_wspolne_typy_obrotowTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject

    ' The summary query is given twice the usual command timeout.
    Fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoTableAdapter.mySetCommandTimeout(Stan.nCommandTimeout * 2)

  End Sub

  Private Sub FormWydruk_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    ' The combo boxes get their rows here, so the month and type values set below must already
    ' exist in the loaded tables for a selection to take effect.
    Laduj_dane()

    myComboBoxMiesiac.SelectedValue = id_okres
    ' Turnover type 2 is preselected each time the window opens.
    MyComboBoxTyp.SelectedValue = 2

    If wariant = Warianty.Obroty Then

      If grupa = "DETAL" Then
        Me.Text = "Obroty zbiorczo - detal"
      ElseIf grupa = "DZIERZ" Then
        Me.Text = "Obroty zbiorczo - dzierżawy"
      ElseIf grupa = "PROD" Then
        Me.Text = "Obroty zbiorczo - produkcja"
      ElseIf grupa = "HURT" Then
        Me.Text = "Obroty zbiorcze hurtu"
      End If

    End If

    If wariant = Warianty.Wyniki Then

      If grupa = "DETAL" Then
        Me.Text = "Wyniki zbiorczo - detal"
      ElseIf grupa = "DZIERZ" Then
        Me.Text = "Wyniki zbiorczo - dzierżawy"
      ElseIf grupa = "PROD" Then
        Me.Text = "Wyniki zbiorczo - produkcja"
      ElseIf grupa = "HURT" Then
        Me.Text = "Wyniki zbiorcze hurtu"
      End If

    End If

    If wariant = Warianty.Zapasy Then

      If grupa = "DETAL" Then
        Me.Text = "Zapasy zbiorczo - detal"
      ElseIf grupa = "DZIERZ" Then
        Me.Text = "Zapasy zbiorczo - dzierżawy"
      ElseIf grupa = "PROD" Then
        Me.Text = "Zapasy zbiorczo - produkcja"
      ElseIf grupa = "HURT" Then
        Me.Text = "Zapasy zbiorcze hurtu"
      End If

    End If

  End Sub

  #End Region

  Private Sub Laduj_dane()

    Try
      Funkcje.Message_Connecting()


      ' The decoded rights are kept in a field and checked in Oblicz before any report is built.
      uprawnienia = Funkcje.DekodujUprawnienia(Funkcje.SQL.fk_uprawnienia_do_formularza(Stan.oBazaDanych.UserID, sygnatura))

      Me.Fk_wspolne_okresy_bilansoweTableAdapter.FillBy__with_numer_okresu_bilansowego_desc(Me.DataSetWspolne.fk_wspolne_okresy_bilansowe)
      Me.Fk_wspolne_okresyTableAdapter.FillBy__id_okres_bilansowy__with_numer_okresu_desc(Me.DataSetWspolne.fk_wspolne_okresy, id_okres_bilansowy)
      Me.Fk_wspolne_naglowek_wydrukowTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow)
      Me.Fk_sprawozdania_funkcja_wyniki_dzialalnosci_grupyTableAdapter.Fill(Me.DataSetSprawozdania.fk_sprawozdania_funkcja_wyniki_dzialalnosci_grupy)
      Me.Fk_wspolne_typy_obrotowTableAdapter.Fill(Me.DataSetWspolne.fk_wspolne_typy_obrotow)

      Funkcje.Message_Clear()
    Catch ex As System.Exception
      ' Any failure while loading disables report preparation, so Oblicz cannot run on half-loaded
      ' tables.
      myButtonPrzygotuj.Enabled = False
      Funkcje.Message_NotConnected()
    End Try

  End Sub

  Private Sub ButtonPrzygotuj_Click(sender As System.Object, e As System.EventArgs) Handles myButtonPrzygotuj.Click
    Oblicz()
  End Sub

  Private Sub Oblicz()

    Try

      ' Without browse rights the user only sees a message and the viewer is left as it was.
      If uprawnienia.przegladanie = True Then

        ReportViewer1.Clear()

        Stan.oMdiForm.WyswietlKomunikat("Przygotowanie raportu. Proszę czekać ...", 0)

        ' A failed fill is reported here but not rethrown, so the report below is still rendered
        ' with whatever rows the table holds.
        Try

          Fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczoTableAdapter.Fill(Me.DataSetSprawozdania.fk_sprawozdania_funkcja_wyniki_dzialalnosci_zbiorczo,
                                                                                id_okres_bilansowy,
                                                                                myComboBoxMiesiac.SelectedValue,
                                                                                grupa,
                                                                                MyComboBoxTyp.SelectedValue,
                                                                                wariant)

        Catch ex As System.Exception
          Funkcje.MessageBox_Error("Wystapił problem z wykonaniem obliczeń !", ex)
        End Try


        ' In VB the bound 7 is the top index, giving eight parameters, indices 0 to 7.
        Dim parameters(7) As Microsoft.Reporting.WinForms.ReportParameter

        parameters(0) = New Microsoft.Reporting.WinForms.ReportParameter("id_okres_bilansowy", Trim(id_okres_bilansowy.ToString), False)
        parameters(1) = New Microsoft.Reporting.WinForms.ReportParameter("id_okres", myComboBoxMiesiac.SelectedValue.ToString, False)

        parameters(2) = New Microsoft.Reporting.WinForms.ReportParameter("grupa", grupa, False)
        ' Reads the first header row; if that table is empty the exception falls to the outer
        ' handler below.
        parameters(3) = New Microsoft.Reporting.WinForms.ReportParameter("naglowek1", Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek1").ToString, False)
        parameters(4) = New Microsoft.Reporting.WinForms.ReportParameter("naglowek2", Me.DataSetWspolne.fk_wspolne_naglowek_wydrukow.Rows(0).Item("naglowek2").ToString, False)
        parameters(5) = New Microsoft.Reporting.WinForms.ReportParameter("dozwolona_konfiguracja", "1", False)
        parameters(6) = New Microsoft.Reporting.WinForms.ReportParameter("typ", MyComboBoxTyp.SelectedValue.ToString, False)
        ' The numeric variant is sent as text, e.g. Zapasy gives "2".
        parameters(7) = New Microsoft.Reporting.WinForms.ReportParameter("wariant", wariant.ToString, False)

        Me.ReportViewer1.LocalReport.SetParameters(parameters)
        Me.ReportViewer1.RefreshReport()

        Stan.oMdiForm.WyswietlKomunikat("", 0)

      Else
        Funkcje.MessageBox_Komunikat("Brak uprawnień do przeglądania raportu.")
      End If


    Catch ex As Exception
      ' Clears the "please wait" status so it does not stay on screen after an error.
      Stan.oMdiForm.WyswietlKomunikat("", 0)
      Funkcje.MessageBox_Error("Wystapił problem z przygotowaniem raportu !", ex)
    End Try

  End Sub

  ''' <summary>
  ''' Its sender/EventArgs signature lets Oblicz be attached to any standard event with AddHandler.
  ''' </summary>
  Private Sub ObliczHandler(sender As System.Object, e As System.EventArgs)
    Oblicz()
  End Sub


End Class
