''' <summary>
''' Lets the user pick a delivery date from day, month and year lists before opening the import
''' dialog. The day list holds 01 to 31, the months are the twelve Italian names in calendar order,
''' and the years run five either side of the current one, which is preselected. Confirm builds
''' dd/mm/yyyy from the month's index plus one, e.g. day 05 and Marzo give "05/03/" followed by the
''' year, stores it in ordini.dataConsegna and checks it with checkDate. Only a passing date hides
''' this form, shows importa modally over ordini, and then disposes it.
''' </summary>
Public Class ordini_data

    Private Sub ordini_data_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cont_anno As Integer
        For i = 1 To 31
            data_gg.Items.Add(i.ToString.PadLeft(2, "0"))
        Next
        data_mm.Items.Add("Gennaio")
        data_mm.Items.Add("Febbraio")
        data_mm.Items.Add("Marzo")
        data_mm.Items.Add("Aprile")
        data_mm.Items.Add("Maggio")
        data_mm.Items.Add("Giugno")
        data_mm.Items.Add("Luglio")
        data_mm.Items.Add("Agosto")
        data_mm.Items.Add("Settembre")
        data_mm.Items.Add("Ottobre")
        data_mm.Items.Add("Novembre")
        data_mm.Items.Add("Dicembre")
        cont_anno = System.DateTime.Today.Year
        For i = cont_anno - 5 To cont_anno + 5
            data_aaaa.Items.Add(i)
        Next
        data_gg.SelectedIndex = 0
        data_mm.SelectedIndex = 0
        data_aaaa.SelectedItem = cont_anno
    End Sub

    '--------------------------- CONFERMA 
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim mese As Integer
        mese = data_mm.SelectedIndex + 1
        ordini.dataConsegna = data_gg.SelectedItem & "/" & mese.ToString.PadLeft(2, "0") & "/" & data_aaaa.SelectedItem
        ' A day that the month lacks, such as 31/04, is refused and the dialog stays open.
        If Not checkDate(ordini.dataConsegna) Then
            MsgBox("Data di consegna errata", MsgBoxStyle.Exclamation, "Attenzione!")
            Exit Sub
        End If
        Me.Hide()
        importa.ShowDialog(ordini)
        Me.Dispose()
    End Sub

    '--------------------------- ANNULLA
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Dispose()
    End Sub

End Class
