' Maintains the Talep_Kayit table through one form. The text boxes and the two combo boxes either
' add a new row (dkaydet) or overwrite the row picked by double-clicking the grid (dduzenle). dsil
' copies the current row's first two fields into Silinen_Kayitlar under a number taken from
' Kayit_No, then removes the row. Each change is written back at once with the matching
' TableAdapter.Update. The form then steps the binding source's Position across every row to
' rebuild two totals of column 3, one over all rows and one over rows whose column 10 holds "TK",
' which are also tinted Azure.
Imports System.Resources
Public Class stkayit
    ''' <summary>
    ''' Loop counter shared by every totalling loop in the form; it only counts iterations, while
    ''' the row being read is chosen by the binding source's Position.
    ''' </summary>
    Dim toplam As Integer
    ''' <summary>
    ''' Form-level totals of column 3: sonuc covers all rows, sonuc1 only rows marked "TK". Each
    ''' handler that recounts resets them to 0 first; Load relies on their starting value of 0.
    ''' </summary>
    Dim sonuc, sonuc1 As Double

    ''' <summary>
    ''' Clears the shared status text on skutuphanem.amanadurum, which Load, save and delete set to
    ''' the row count while this form is active.
    ''' </summary>
    Private Sub stkayit_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        skutuphanem.amanadurum.Text = ""
    End Sub
    ''' <summary>
    ''' The three tables must be filled before the totals loop below reads Talep_KayitBindingSource.
    ''' Edit mode and the "TK" check box stay disabled until a grid row is double-clicked.
    ''' </summary>
    Private Sub stkayit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Kayit_NoTableAdapter.Fill(Me.DataDataSet.Kayit_No)
        Silinen_KayitlarTableAdapter.Fill(Me.DataDataSet.Silinen_Kayitlar)
        Talep_KayitTableAdapter.Fill(Me.DataDataSet.Talep_Kayit)
        dduzenle.Enabled = False
        oktkarsilandi.Enabled = False
        ' The grid has no new-row placeholder because AllowUserToAddRows is False.
        skutuphanem.amanadurum.Text = "Talep Sayısı : " & Me.Talep_KayitDataGridView.RowCount
        ' Months are added as two-digit text so the value stored in column 4 and shown in grid
        ' column 6 keeps a leading zero, e.g. "03".
        With akaylar.Items
            .Add("01")
            .Add("02")
            .Add("03")
            .Add("04")
            .Add("05")
            .Add("06")
            .Add("07")
            .Add("08")
            .Add("09")
            .Add("10")
            .Add("11")
            .Add("12")
        End With
        ' Offers the current year and the five years after it; index 0 is always the current year.
        With akyillar.Items
            .Add(Date.Today.Year)
            .Add(Date.Today.Year + 1)
            .Add(Date.Today.Year + 2)
            .Add(Date.Today.Year + 3)
            .Add(Date.Today.Year + 4)
            .Add(Date.Today.Year + 5)
        End With
        ' Selects the current month: in March Month is 3, so index 2 picks "03".
        akaylar.SelectedIndex = Date.Today.Month - 1
        akyillar.SelectedIndex = 0

        ' With no rows, Count - 1 is -1, the loop body never runs and both totals show zero.
        ' Example: three rows priced 10, 20 and 5, with only the third marked "TK", give sonuc 35
        ' and sonuc1 5.
        For toplam = 0 To Me.Talep_KayitBindingSource.Count - 1
            sonuc = sonuc + Me.Talep_KayitBindingSource.Current.Item(3)
            Me.Talep_KayitDataGridView.CurrentRow.Cells(6).Value = Me.Talep_KayitBindingSource.Current.Item(4) + "/" + Me.Talep_KayitBindingSource.Current.Item(5)
            ' Once reached, this stays in force for the rest of Load, so a row whose column 10
            ' cannot be compared with "TK" is skipped silently instead of stopping the loop.
            On Error Resume Next
            If Me.Talep_KayitBindingSource.Current.Item(10) = "TK" Then
                sonuc1 = sonuc1 + Me.Talep_KayitBindingSource.Current.Item(3)
                Me.Talep_KayitDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Azure
            End If
            Me.Talep_KayitBindingSource.Position += 1
        Next
        ' "c" formats with the current culture's currency symbol and decimal separator.
        Me.etmsonuc.Text = String.Format("{0:c}", sonuc)
        Me.ektmsonuc.Text = String.Format("{0:c}", sonuc1)
    End Sub

    ''' <summary>
    ''' Dispose runs first; Close is then called on the already disposed form.
    ''' </summary>
    Private Sub dkapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dkapat.Click

        Me.Dispose()
        Me.Close()
    End Sub

    Private Sub kkadi_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kkadi.GotFocus
        kkadi.BackColor = Color.Azure
    End Sub

    ''' <summary>
    ''' Each Enter handler marks the key as handled so the Enter character is not processed further,
    ''' then moves focus down the chain kkadi, kkyazari, kyayinevi, kfiyati, akaylar, akyillar and
    ''' finally dkaydet.
    ''' </summary>
    Private Sub kkadi_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kkadi.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            e.Handled = True
            kkyazari.Focus()
        End If
    End Sub

    Private Sub kkadi_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kkadi.LostFocus
        kkadi.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' ToUpper uses the current culture, so under a Turkish culture a lowercase "i" becomes "İ".
    ''' The same pattern repeats for kkyazari and kyayinevi.
    ''' </summary>
    Private Sub kkadi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kkadi.TextChanged
        Me.kkadi.SelectionStart = Me.kkadi.TextLength
        Me.kkadi.Text = kkadi.Text.ToUpper()
    End Sub

    Private Sub kkyazari_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kkyazari.GotFocus
        kkyazari.BackColor = Color.Azure
    End Sub

    Private Sub kkyazari_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kkyazari.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            e.Handled = True
            kyayinevi.Focus()
        End If
    End Sub

    Private Sub kkyazari_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kkyazari.LostFocus
        kkyazari.BackColor = Color.White
    End Sub

    Private Sub kkyazari_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kkyazari.TextChanged
        Me.kkyazari.SelectionStart = Me.kkyazari.TextLength
        Me.kkyazari.Text = kkyazari.Text.ToUpper()
    End Sub


    Private Sub kyayinevi_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kyayinevi.GotFocus
        kyayinevi.BackColor = Color.Azure
    End Sub

    Private Sub kyayinevi_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kyayinevi.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            e.Handled = True
            kfiyati.Focus()
        End If
    End Sub

    Private Sub kyayinevi_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kyayinevi.LostFocus
        kyayinevi.BackColor = Color.White
    End Sub

    Private Sub kyayinevi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kyayinevi.TextChanged
        Me.kyayinevi.SelectionStart = Me.kyayinevi.TextLength
        Me.kyayinevi.Text = kyayinevi.Text.ToUpper()
    End Sub


    ''' <summary>
    ''' The formatted currency text is dropped on entry so only digits and a comma are typed.
    ''' LostFocus rebuilds the display.
    ''' </summary>
    Private Sub kfiyati_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kfiyati.GotFocus
        kfiyati.Text = ""
        kfiyati.BackColor = Color.Azure

    End Sub

    ''' <summary>
    ''' Only Enter, Backspace, character code 44 (the ASCII comma) and the digits 48–57 get through.
    ''' Any other key shows a message, is swallowed, and empties the field.
    ''' </summary>
    Private Sub kfiyati_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kfiyati.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            e.Handled = True
            akaylar.Focus()
        ElseIf Asc(e.KeyChar) = Keys.Back Or Asc(e.KeyChar) = 44 Then
            e.Handled = False
        ElseIf Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            MsgBox("Fiyatı rakam değerinde girilebilir.", MsgBoxStyle.Information)
            e.Handled = True
            kfiyati.Text = ""
            kfiyati.Focus()
        End If
    End Sub

    ''' <summary>
    ''' An empty field becomes "0,00 TL". Otherwise the text is converted to Double using the
    ''' current culture, so "12,5" becomes 12.5 where the comma is the decimal separator, and is
    ''' shown back as currency.
    ''' </summary>
    Private Sub kfiyati_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kfiyati.LostFocus

        If kfiyati.Text = "" Then
            kfiyati.BackColor = Color.White
            kfiyati.Text = "0,00 TL"
        Else
            ' A failed conversion jumps to label 1, which reports the value, empties the field and
            ' takes focus back, so the user cannot leave with unparseable text.
            On Error GoTo 1
            Dim donusum As Double
            donusum = kfiyati.Text

            kfiyati.Text = String.Format("{0:c}", donusum)
            kfiyati.BackColor = Color.White
        End If
        Exit Sub
1:
        MsgBox("Girilen değer hatalıdır.", MsgBoxStyle.Exclamation)
        kfiyati.Text = ""
        kfiyati.Focus()
    End Sub

    ''' <summary>
    ''' Any runtime error in this handler, including a rejected Update, lands at label 1. That path
    ''' shows the "already taken" message and cancels the pending new row.
    ''' </summary>
    Private Sub dkaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dkaydet.Click
        On Error GoTo 1
        ' The publisher is optional here. The price is rarely empty at this point because leaving
        ' kfiyati turns an empty field into "0,00 TL".
        If kkadi.Text = "" Or kkyazari.Text = "" Or kfiyati.Text = "" Then
            MsgBox("İstenilen bilgileri eksik girdiniz.", MsgBoxStyle.Information)
            kkadi.Focus()
        Else
            ' The first six values go through the grid's current row, so that row must be the new
            ' one. MoveLast and ResetBindings make sure of that.
            Talep_KayitBindingSource.AddNew()
            Talep_KayitBindingSource.MoveLast() : Talep_KayitBindingSource.ResetBindings(False) ' Mono's AddNew moves neither the current row nor the grid's.
            Talep_KayitDataGridView.CurrentRow.Cells(0).Value = kkadi.Text
            Talep_KayitDataGridView.CurrentRow.Cells(1).Value = kkyazari.Text
            Talep_KayitDataGridView.CurrentRow.Cells(2).Value = kyayinevi.Text
            Talep_KayitDataGridView.CurrentRow.Cells(3).Value = kfiyati.Text
            Talep_KayitDataGridView.CurrentRow.Cells(4).Value = akaylar.Text
            Talep_KayitDataGridView.CurrentRow.Cells(5).Value = akyillar.Text
            ' Columns 6–7 record skutuphanem.kul and the creation time. Columns 8–10 (the values
            ' dduzenle later fills, and the "TK" mark) start empty, so a new row never adds to
            ' sonuc1.
            Talep_KayitBindingSource.Current.Item(6) = skutuphanem.kul
            Talep_KayitBindingSource.Current.Item(7) = Date.Now
            Talep_KayitBindingSource.Current.Item(8) = ""
            Talep_KayitBindingSource.Current.Item(9) = ""
            Talep_KayitBindingSource.Current.Item(10) = ""
            Me.Validate()
            Talep_KayitBindingSource.EndEdit() : Talep_KayitBindingSource.ResetBindings(False) ' Mono's grid shows the committed row twice otherwise.
            ' Writes the new row to the database immediately. A failure here jumps to label 1
            ' before the inputs are cleared, so the user can correct and retry.
            Talep_KayitTableAdapter.Update(Me.DataDataSet.Talep_Kayit)
            Me.Talep_KayitDataGridView.CurrentRow.Cells(6).Value = Me.Talep_KayitBindingSource.Current.Item(4) + "/" + Me.Talep_KayitBindingSource.Current.Item(5)
            kkadi.Text = ""
            kkyazari.Text = ""
            kyayinevi.Text = ""
            ' Resets the price to the same text kfiyati_LostFocus uses for an empty field.
            kfiyati.Text = "0,00 TL"
            kkadi.Focus()
            MsgBox("Talebiniz kaydedilmiştir.")
            skutuphanem.amanadurum.Text = "Talep Sayısı : " & Me.Talep_KayitDataGridView.RowCount
            ' Only sonuc is rebuilt, because the new row has an empty column 10 and cannot change
            ' the "TK" total.
            sonuc = 0
            Talep_KayitBindingSource.Position = 0
            For toplam = 0 To Me.Talep_KayitBindingSource.Count - 1
                sonuc = sonuc + Me.Talep_KayitBindingSource.Current.Item(3)
                Talep_KayitBindingSource.Position += 1
            Next
            etmsonuc.Text = String.Format("{0:c}", sonuc)
            Me.Talep_KayitBindingSource.MoveLast()
        End If
        Exit Sub
1:
        MsgBox("Daha önceden bu talep alınmış.", MsgBoxStyle.Exclamation)
        Me.Talep_KayitBindingSource.CancelEdit()
        kkadi.Focus()
    End Sub

    ''' <summary>
    ''' Rewrites the row loaded by the grid double-click. That handler disabled the grid, so
    ''' CurrentRow is still the same row here.
    ''' </summary>
    Private Sub dduzenle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dduzenle.Click

        On Error GoTo 1
        ' Editing requires only a name and an author; the price may be left as shown.
        If kkadi.Text = "" Or kkyazari.Text = "" Then
            MsgBox("İstenilen bilgileri eksik girdiniz.", MsgBoxStyle.Information)
            kkadi.Focus()
        Else
            Me.Talep_KayitDataGridView.CurrentRow.Cells(0).Value = kkadi.Text
            Me.Talep_KayitDataGridView.CurrentRow.Cells(1).Value = kkyazari.Text
            Me.Talep_KayitDataGridView.CurrentRow.Cells(2).Value = kyayinevi.Text
            Me.Talep_KayitDataGridView.CurrentRow.Cells(3).Value = kfiyati.Text
            Me.Talep_KayitDataGridView.CurrentRow.Cells(4).Value = akaylar.Text
            Me.Talep_KayitDataGridView.CurrentRow.Cells(5).Value = akyillar.Text
            ' Columns 8–9 record who last changed the row and when; columns 6–7 from creation are
            ' left intact.
            Me.Talep_KayitBindingSource.Current.Item(8) = skutuphanem.kul
            Me.Talep_KayitBindingSource.Current.Item(9) = Date.Now
            ' Column 10 holds "TK" when the check box is ticked and an empty string otherwise. The
            ' totals below depend on exactly that text.
            If oktkarsilandi.Checked = False Then
                Me.Talep_KayitBindingSource.Current.Item(10) = ""
            Else
                Me.Talep_KayitBindingSource.Current.Item(10) = "TK"
            End If
            Me.Validate()
            Me.Talep_KayitBindingSource.EndEdit()
            Me.Talep_KayitTableAdapter.Update(Me.DataDataSet.Talep_Kayit)
            Me.Talep_KayitDataGridView.CurrentRow.Cells(6).Value = Me.Talep_KayitBindingSource.Current.Item(4) + "/" + Me.Talep_KayitBindingSource.Current.Item(5)
            kkadi.Text = ""
            kkyazari.Text = ""
            kyayinevi.Text = ""
            ' The edit path leaves the price empty rather than "0,00 TL". The fields, the check
            ' box, the save button and the grid are returned to their state for a new entry.
            kfiyati.Text = ""
            oktkarsilandi.Checked = False
            oktkarsilandi.Enabled = False
            kkadi.Focus()
            dkaydet.Enabled = True
            Talep_KayitDataGridView.Enabled = True
            MsgBox("Talebiniz düzeltilmiştir.")
            ' Both totals and every row colour are rebuilt, because this edit may have set or
            ' cleared "TK". Rows without it are painted White again.
            sonuc = 0
            sonuc1 = 0
            Talep_KayitBindingSource.Position = 0
            For toplam = 0 To Me.Talep_KayitBindingSource.Count - 1
                sonuc = sonuc + Me.Talep_KayitBindingSource.Current.Item(3)
                If Me.Talep_KayitBindingSource.Current.Item(10) = "TK" Then
                    sonuc1 = sonuc1 + Me.Talep_KayitBindingSource.Current.Item(3)
                    Me.Talep_KayitDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Azure
                Else
                    Me.Talep_KayitDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.White
                End If
                Talep_KayitBindingSource.Position += 1
            Next
            etmsonuc.Text = String.Format("{0:c}", sonuc)
            ektmsonuc.Text = String.Format("{0:c}", sonuc1)
            Me.Talep_KayitBindingSource.MoveLast()
        End If
        Exit Sub
1:
        MsgBox("Daha önceden bu talep alınmış.", MsgBoxStyle.Exclamation)
        kkadi.Focus()
    End Sub

    ''' <summary>
    ''' Silinen_Kayitlar is refilled first so the archive row is appended to the table's current
    ''' database contents.
    ''' </summary>
    Private Sub dsil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dsil.Click
        Me.Silinen_KayitlarTableAdapter.Fill(Me.DataDataSet.Silinen_Kayitlar)
        Dim kayito As Integer
        On Error GoTo 1
        ' DefaultButton2 makes No the default answer. With no current row, reading its cell raises
        ' an error and the handler jumps to the "nothing to delete" message.
        Select Case MsgBox(Me.Talep_KayitDataGridView.CurrentRow.Cells(0).Value + " talep kaydınız silinecektir." + vbCr + "Onaylıyor musunuz?", MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2)
            Case MsgBoxResult.Yes
                ' Column 4 of the current Kayit_No row acts as a running number. It becomes the
                ' archive row's key and is then raised by one.
                kayito = Kayit_NoBindingSource.Current.Item(4)
                Silinen_KayitlarBindingSource.AddNew()
                Silinen_KayitlarBindingSource.MoveLast() ' Mono's AddNew leaves the current row where it was.
                Silinen_KayitlarBindingSource.Current.Item(0) = kayito
                Silinen_KayitlarBindingSource.Current.Item(1) = "TALEP KAYIT"
                Silinen_KayitlarBindingSource.Current.Item(2) = Me.Talep_KayitDataGridView.CurrentRow.Cells(0).Value
                Silinen_KayitlarBindingSource.Current.Item(3) = Me.Talep_KayitDataGridView.CurrentRow.Cells(1).Value
                Silinen_KayitlarBindingSource.Current.Item(4) = skutuphanem.kul
                Silinen_KayitlarBindingSource.Current.Item(5) = Date.Now
                ' Example: a counter of 17 gives the archive row number 17 and leaves 18 for the
                ' next deletion.
                Kayit_NoBindingSource.Current.Item(4) = kayito + 1
                ' Removes through the binding source by the grid's row index so the DataTable row
                ' itself is marked deleted.
                Me.Talep_KayitBindingSource.RemoveAt(Me.Talep_KayitDataGridView.CurrentRow.Index) ' Mono's grid would remove only its own row.
                Me.ValidateChildren()
                ' The three tables are saved in this order: requests, counter, archive. If a later
                ' Update fails, the earlier ones are already written, and the handler jumps to
                ' label 1.
                Talep_KayitBindingSource.EndEdit()
                Talep_KayitTableAdapter.Update(Me.DataDataSet.Talep_Kayit)
                Me.ValidateChildren()
                Kayit_NoBindingSource.EndEdit()
                Kayit_NoTableAdapter.Update(Me.DataDataSet.Kayit_No)
                Me.ValidateChildren()
                Silinen_KayitlarBindingSource.EndEdit()
                Silinen_KayitlarTableAdapter.Update(Me.DataDataSet.Silinen_Kayitlar)

                sonuc = 0
                sonuc1 = 0
                Talep_KayitBindingSource.Position = 0
                For toplam = 0 To Me.Talep_KayitBindingSource.Count - 1
                    sonuc = sonuc + Me.Talep_KayitBindingSource.Current.Item(3)
                    If Me.Talep_KayitBindingSource.Current.Item(10) = "TK" Then
                        sonuc1 = sonuc1 + Me.Talep_KayitBindingSource.Current.Item(3)
                        Me.Talep_KayitDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Azure
                    Else
                        Me.Talep_KayitDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.White
                    End If
                    Talep_KayitBindingSource.Position += 1
                Next
                etmsonuc.Text = String.Format("{0:c}", sonuc)
                ektmsonuc.Text = String.Format("{0:c}", sonuc1)
                skutuphanem.amanadurum.Text = "Talep Sayısı : " & Me.Talep_KayitDataGridView.RowCount
        End Select
        Exit Sub
1:
        MsgBox("Silinecek bir kayıt bulunamdı.", MsgBoxStyle.Information)
        kkadi.Focus()
    End Sub

    ''' <summary>
    ''' Mono's grid rebuilds its rows after ResetBindings(False) and forgets what was written on
    ''' them, so the period in unbound cell 6 and the mark of a met request are drawn from the row.
    ''' </summary>
    Private Sub Talep_KayitDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles Talep_KayitDataGridView.CellFormatting
        ' DataBoundItem is a late-bound row view indexed by column number.
        Dim satir = Talep_KayitDataGridView.Rows(e.RowIndex).DataBoundItem
        ' Grid column 6 is unbound and shows month and year as, e.g., "03/" followed by the year.
        If e.ColumnIndex = 6 Then e.Value = satir(4) & "/" & satir(5)
        ' Runs for every cell, so a whole row with "TK" in column 10 is tinted. Other rows keep
        ' their default style.
        If satir(10).ToString = "TK" Then e.CellStyle.BackColor = Color.Azure
    End Sub

    ''' <summary>
    ''' Copies the current row into the inputs. It then locks the grid and the save button so the
    ''' edited row cannot change until dduzenle finishes.
    ''' </summary>
    Private Sub Talep_KayitDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Talep_KayitDataGridView.CellDoubleClick
        On Error GoTo 1

        oktkarsilandi.Enabled = True
        kkadi.Text = Me.Talep_KayitDataGridView.CurrentRow.Cells(0).Value
        kkyazari.Text = Me.Talep_KayitDataGridView.CurrentRow.Cells(1).Value
        kyayinevi.Text = Me.Talep_KayitDataGridView.CurrentRow.Cells(2).Value
        kfiyati.Text = Me.Talep_KayitDataGridView.CurrentRow.Cells(3).Value
        akaylar.Text = Me.Talep_KayitDataGridView.CurrentRow.Cells(4).Value
        akyillar.Text = Me.Talep_KayitDataGridView.CurrentRow.Cells(5).Value
        ' The check box mirrors whether column 10 is exactly "TK".
        oktkarsilandi.Checked = (Me.Talep_KayitBindingSource.Current.Item(10) = "TK")
        dkaydet.Enabled = False
        dduzenle.Enabled = True
        Talep_KayitDataGridView.Enabled = False
        Exit Sub
1:
        MsgBox("Düzenlecek bir kayıt seçiniz.", MsgBoxStyle.Information)
        dkaydet.Enabled = True
        dduzenle.Enabled = False
        Talep_KayitDataGridView.Enabled = True
        kkadi.Focus()
    End Sub


    ''' <summary>
    ''' Routes the context-menu delete through dsil so the same confirmation and archiving apply.
    ''' </summary>
    Private Sub mstsil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mstsil.Click
        Me.dsil.PerformClick()
    End Sub

    ''' <summary>
    ''' Shows columns 6–7 (creator and time) and 8–9 (last editor and time) of the current row on
    ''' sdetay.
    ''' </summary>
    Private Sub mstdetay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mstdetay.Click
        sdetay.ekkadi.Text = Me.Talep_KayitBindingSource.Current.Item(6) & " " & Me.Talep_KayitBindingSource.Current.Item(7)
        sdetay.eddkayit.Text = Me.Talep_KayitBindingSource.Current.Item(8) & " " & Me.Talep_KayitBindingSource.Current.Item(9)
        sdetay.Show()
    End Sub

    ''' <summary>
    ''' The detail item reads Current, so it is disabled when the list has no rows.
    ''' </summary>
    Private Sub mstliste_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles mstliste.Opening
        If Talep_KayitBindingSource.Count < 1 Then
            mstdetay.Enabled = False
            Exit Sub
        End If
        mstdetay.Enabled = True

    End Sub

    ''' <summary>
    ''' The combo boxes use the same Azure-on-focus, White-on-leave highlighting as the text boxes.
    ''' </summary>
    Private Sub akaylar_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles akaylar.GotFocus
        akaylar.BackColor = Color.Azure
    End Sub

    Private Sub akaylar_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles akaylar.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            e.Handled = True
            akyillar.Focus()
        End If
    End Sub

    Private Sub akyillar_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles akyillar.GotFocus
        akyillar.BackColor = Color.Azure
    End Sub

    ''' <summary>
    ''' The last step of the Enter chain moves focus to the save button.
    ''' </summary>
    Private Sub akyillar_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles akyillar.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            e.Handled = True
            dkaydet.Focus()
        End If
    End Sub

    Private Sub akaylar_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles akaylar.LostFocus
        akaylar.BackColor = Color.White
    End Sub

    Private Sub akyillar_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles akyillar.LostFocus
        akyillar.BackColor = Color.White
    End Sub
End Class
