''' <summary>
''' Lets the user choose a balance period and a period within it, then stores both ids and display
''' names in the shared Stan state. On load, the current ids are copied from Stan and resolved
''' balance period first, because the period query is filtered by the balance period id. An id of
''' zero or less means nothing is chosen yet, so the first row from the database is used instead.
''' </summary>
Public Class FormOkresWybor

    ''' <summary>
    ''' These are working copies; Stan changes only when OK is pressed with both combo boxes set.
    ''' </summary>
    Dim id_okres As Integer = 0
    Dim id_okres_bilansowy As Integer = 0

    Private Sub ButtonOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonOK.Click

        ' If either selection is missing, a warning is shown and DialogResult stays unset, so the
        ' dialog remains open.
        If MyComboBoxWyborOkresuBilansowego.SelectedItem IsNot Nothing AndAlso MyComboBoxWyborOkresu.SelectedItem IsNot Nothing Then
            Stan.id_okres_bilansowy = MyComboBoxWyborOkresuBilansowego.SelectedValue
            Stan.nazwa_okresu_bilansowego = MyComboBoxWyborOkresuBilansowego.Text
            Stan.id_okres = MyComboBoxWyborOkresu.SelectedValue
            Stan.nazwa_okresu = MyComboBoxWyborOkresu.Text
            Stan.oMdiForm.WyswietlOkresBilansowy()

            Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            Stan.oMdiForm.WyswietlOstrzezenie("Wprowadzono niepoprawny okres !")
        End If


    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub FormOkresWybor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        id_okres = Stan.id_okres
        id_okres_bilansowy = Stan.id_okres_bilansowy

        ' This must run before UstalOkresBilansowy and UstalOkres, which fill the tables through
        ' these adapters.
        Okresy_bilansoweTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject
        OkresyTableAdapter.Connection = Stan.oBazaDanych.ConnectionObject

        UstalOkresBilansowy()
        UstalOkres()

        ButtonOK.Select()

    End Sub

    Private Sub UstalOkresBilansowy()

        ' A stored id is kept as it is. Only a missing one triggers the query. If that query fails
        ' or returns no rows, the id stays at zero or below.
        If id_okres_bilansowy <= 0 Then
            Try
                Stan.oMdiForm.WyswietlKomunikat("Nawiązywanie połączenia z bazą danych. Proszę czekać ...", 0)
                Okresy_bilansoweTableAdapter.FillBy_desc(Me.DataSetOkresy.okresy_bilansowe)
                Stan.oMdiForm.WyswietlKomunikat("", 0)
                If Me.DataSetOkresy.okresy_bilansowe.Rows.Count > 0 Then
                    id_okres_bilansowy = Me.DataSetOkresy.okresy_bilansowe.Rows(0)("id_okres_bilansowy")
                End If

            Catch ex As Exception
                Stan.oMdiForm.WyswietlKomunikat("", 0)
                Funkcje.MessageBox_Error("Wystąpił problem z dostępem do bazy danych !")

            End Try
        End If

        MyComboBoxWyborOkresuBilansowego.SelectedValue = id_okres_bilansowy

    End Sub
    Private Sub UstalOkres()

        ' This queries by id_okres_bilansowy, so UstalOkresBilansowy must have resolved it first.
        If id_okres <= 0 Then
            Try
                Stan.oMdiForm.WyswietlKomunikat("Nawiązywanie połączenia z bazą danych. Proszę czekać ...", 0)
                OkresyTableAdapter.FillBy_id_okres_bilansowy_desc(Me.DataSetOkresy.okresy, id_okres_bilansowy)
                Stan.oMdiForm.WyswietlKomunikat("", 0)
                If Me.DataSetOkresy.okresy.Rows.Count > 0 Then
                    id_okres = Me.DataSetOkresy.okresy.Rows(0)("id_okres")
                End If

            Catch ex As Exception
                Stan.oMdiForm.WyswietlKomunikat("", 0)
                Funkcje.MessageBox_Error("Wystąpił problem z dostępem do bazy danych !")

            End Try
        End If

        MyComboBoxWyborOkresu.SelectedValue = id_okres

    End Sub

    Private Sub MyComboBoxWyborOkresuBilansowego_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyComboBoxWyborOkresuBilansowego.SelectedIndexChanged

        id_okres_bilansowy = MyComboBoxWyborOkresuBilansowego.SelectedValue
        ' Resetting the id to 0 makes UstalOkres reload the periods of the new balance period and
        ' select the first one.
        id_okres = 0
        UstalOkres()
        MyComboBoxWyborOkresu.Refresh()

    End Sub

End Class
