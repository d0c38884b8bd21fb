''' <summary>
''' Builds a canteen order from one food radio button, one drink radio button and two optional extra
''' checkboxes, sums their fixed Rupiah prices and shows the order and its total in message boxes.
''' The Pesan handler reads the controls afresh on each click and keeps no state between clicks.
''' Totals above 15000 get a 5% discount and every total gets 10% added. The Clear handler unchecks
''' every option, and the Close handler ends the message loop.
''' </summary>
Public Class frmMenuKantin

    Private Sub btnPesan_Click(sender As Object, e As EventArgs) Handles btnPesan.Click
        Dim Makanan As String = String.Empty
        Dim Minuman As String = String.Empty
        Dim Tambahan1 As String = String.Empty
        Dim Tambahan2 As String = String.Empty
        Dim Tambahan As String = String.Empty
        Dim Harga As Integer
        Dim HargaMakanan, HargaMinuman, HargaMataSapi, HargaGula As Integer
        'Rekap Makanan
        If rbNasiGoreng.Checked = True Then
            HargaMakanan = 12000
            Makanan = "Nasi Goreng,"
        ElseIf rbMieGoreng.Checked = True Then
            HargaMakanan = 15000
            Makanan = "Mie Goreng,"
        ElseIf rbNasiGoreng.Checked = True Or rbMieGoreng.Checked = False Then
            HargaMakanan = 0
            MessageBox.Show("You haven't Pick a Food")
        ElseIf rbMieGoreng.Checked = True Or rbNasiGoreng.Checked = False Then
            HargaMakanan = 0
            MessageBox.Show("You haven't Pick a Food")
        End If
        'Rekap Minuman
        If rbTeh.Checked = True Then
            HargaMinuman = 5000
            Minuman = "Teh,"
        ElseIf rbEsTeh.Checked = True Then
            HargaMinuman = 6000
            Minuman = "Es Teh,"
        ElseIf rbJus.Checked = True Then
            HargaMinuman = 12000
            Minuman = "Jus Jeruk,"
        ElseIf rbTeh.Checked = True Or rbEsTeh.Checked = False Then
            HargaMinuman = 0
            MessageBox.Show("You haven't Pick a drink")
        ElseIf rbEsTeh.Checked = True Or rbTeh.Checked = False Then
            HargaMinuman = 0
            MessageBox.Show("You haven't pick a drink")

        End If
        'Rekap Tambahan
        'Kondisi Ceklist
        If cbkMataSapi.Checked = True Then
            HargaMataSapi = 5000
            Tambahan1 = "Telur Mata Sapi,"
        End If
        If cbkGula.Checked = True Then
            HargaGula = 3000
            Tambahan2 = "Gula Cair,"
        End If
        If cbkMataSapi.Checked = False Then
            HargaMataSapi = 0
            Tambahan1 = ""
        End If
        If cbkGula.Checked = False Then
            HargaGula = 0
            Tambahan2 = ""
        End If
        ' Each extra's label ends with a comma, which is trimmed off when the order is shown.
        Tambahan = Tambahan1 + Tambahan2
        'Rekap Total Harga(tanpa pegeecualian dan diskon)
        Harga = HargaMakanan + HargaMinuman + HargaGula + HargaMataSapi
        'Menampil Error Message
        If HargaMakanan = 0 Then
            MessageBox.Show("Start By Picking a Food from the Menu")
        ElseIf HargaMinuman = 0 Then
            MessageBox.Show("Pick a Drink from the Menu")
        ElseIf Harga > 15000 Then
            'Rekap Total Harga(Perhitungan Exceeding/Diskon/Pajak)
            Dim Total As Integer
            ' The 5% discount and the 10% addition both use the undiscounted Harga, so the net
            ' result is Harga plus 5%. For example, Nasi Goreng 12000 + Teh 5000 = 17000 gives
            ' 17000 - 850 + 1700 = 17850, and the Double result is rounded into the Integer.
            Total = Harga - (Harga * 5 / 100) + Harga * 10 / 100
            ' With no extras checked, the text ends with "With Extra " and nothing after it.
            MessageBox.Show("Your Order Is: " + Makanan + Minuman + "With Extra " + Tambahan.TrimEnd(","c))
            MessageBox.Show("Your Total Price Is Rp." & Total)
        ElseIf Harga < 15000 Then
            'Rekap Total Harga(Perhitungan Tanpa Exceeding Diskon/Pajak)
            Dim Total As Integer
            ' Only the 10% addition applies here, computed as a Double and rounded into Total.
            Total = Harga + Harga * 10 / 100
            MessageBox.Show("Your Order Is: " + Makanan + Minuman + Tambahan.TrimEnd(","c))
            MessageBox.Show("Your Total Price Is Rp." & Total)
        End If

    End Sub

    ''' <summary>
    ''' Unchecking every option resets the form, so the next Pesan click reports the missing food
    ''' first.
    ''' </summary>
    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        'Menghilangkan Ceklis
        rbNasiGoreng.Checked = False
        rbMieGoreng.Checked = False
        rbEsTeh.Checked = False
        rbTeh.Checked = False
        rbJus.Checked = False
        cbkGula.Checked = False
        cbkMataSapi.Checked = False
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' ExitThread stops the message loop of the current thread, which closes the forms running
        ' on it.
        Application.ExitThread()
    End Sub
End Class
