' Lets the user pick a book that is not on loan and copy its record into the open semkayit form.
' Load fills the book table and limits the list to rows with EMANET='HAYIR'. Typing in kkadi
' narrows that list by title. dtamam copies the current row's columns into semkayit's fields and
' enables its save button. A timer and the typing handler keep a tooltip on dtamam showing the
' current row's column 10, and moving the mouse over dtamam clears it.
Option Strict Off
Option Explicit On
Public Class sarama1

    Private Sub sarama1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The table must be filled before the binding source filter below has rows to act on.
        Kitap_KayitTableAdapter.Fill(Me.DataDataSet.Kitap_Kayit)
        ' Lines the form up horizontally with semkayit.akasoyadi, 150 pixels from the top of the
        ' screen.
        Me.Location = New Size(semkayit.akasoyadi.Location.X, 150)

        semkayit.Emanet_KayitBindingSource.RemoveFilter()

        ' Only books whose EMANET value is 'HAYIR' are listed, even before anything is typed.
        KitapKayitBindingSource.Filter = "EMANET='HAYIR'"

        '*****************************************************************************

        YardimTimer.Interval = 100
        ' Every 100 ms the tick handler shows the tooltip for whichever row is current.
        YardimTimer.Start()

        '*****************************************************************************
    End Sub

    Private Sub dkapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dkapat.Click
        Me.Dispose()
        Me.Close()
    End Sub

    Private Sub akkadi_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles akkadi.GotFocus
        akkadi.BackColor = Color.Azure
    End Sub

    Private Sub dtamam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtamam.Click
        ' The fields are blanked before the check, so a failed check still leaves semkayit empty.
        semkayit.kbno.Text = ""
        semkayit.kkadi.Text = ""
        semkayit.kkyazari.Text = ""
        semkayit.kcsadelestirme.Text = ""
        semkayit.akturu.Text = ""
        semkayit.akedinim.Text = ""
        semkayit.kyayinevi.Text = ""
        semkayit.kbyili.Text = ""
        semkayit.kbsayisi.Text = ""
        semkayit.kcsayisi.Text = ""
        semkayit.kssayisi.Text = ""
        semkayit.kbyeri.Text = ""
        semkayit.kaciklama.Text = ""

        ' Nothing is copied if akkadi is empty; the message shows and focus goes to kkadi.
        If akkadi.Text = "" Then
            MsgBox("İstenilen bilgileri eksik girdiniz.", MsgBoxStyle.Information)
            kkadi.Focus()
            Exit Sub
        End If

        '******************************************************************************

        semkayit.kbno.Text = KitapKayitBindingSource.Current(1)
        semkayit.kkadi.Text = KitapKayitBindingSource.Current(2)
        semkayit.kkyazari.Text = KitapKayitBindingSource.Current(3)
        semkayit.kcsadelestirme.Text = KitapKayitBindingSource.Current(4)
        semkayit.akturu.Text = KitapKayitBindingSource.Current(5)
        semkayit.akedinim.Text = KitapKayitBindingSource.Current(6)
        semkayit.kyayinevi.Text = KitapKayitBindingSource.Current(7)
        semkayit.kbyili.Text = KitapKayitBindingSource.Current(8)
        semkayit.kbsayisi.Text = KitapKayitBindingSource.Current(9)

        ' Column 10 is split by position. For "12/34", kcsayisi gets "12" and kcsayisi2 gets "34".
        ' Substring needs at least five characters here.
        semkayit.kcsayisi.Text = KitapKayitBindingSource.Current(10).ToString.Substring(0, 2)
        semkayit.kcsayisi2.Text = KitapKayitBindingSource.Current(10).ToString.Substring(3, 2)

        semkayit.kssayisi.Text = KitapKayitBindingSource.Current(11)
        semkayit.kbyeri.Text = KitapKayitBindingSource.Current(12)
        semkayit.kaciklama.Text = KitapKayitBindingSource.Current(13)

        '******************************************************************************

        semkayit.akknokitap = KitapKayitBindingSource.Current(0)
        semkayit.akkadiarama = KitapKayitBindingSource.Current(2) + KitapKayitBindingSource.Current(10)

        '******************************************************************************

        semkayit.dkaydet.Enabled = True
    End Sub

    Private Sub kkadi_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kkadi.GotFocus
        kkadi.BackColor = Color.Azure
    End Sub

    Private Sub kkadi_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kkadi.LostFocus
        kkadi.BackColor = Color.White
    End Sub

    Private Sub kkadi_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles kkadi.TextChanged

        ' Assigning the upper-case text fires this handler again, and that pass puts the caret
        ' back at the end.
        kkadi.SelectionStart = kkadi.TextLength
        kkadi.Text = kkadi.Text.ToUpper()

        ' The EMANET clause must stay on every keystroke, or books on loan would appear in the
        ' list. LikeKacis keeps a typed quote or bracket from breaking the filter.
        KitapKayitBindingSource.Filter = "EMANET='HAYIR' and KITABIN_ADI like'%" & LikeKacis(kkadi.Text) & "%'"

        ' When no row matches, reading Current fails and control jumps to L0, which clears the
        ' tooltip.
        On Error GoTo L0
        yardim.Show("Cilt No : " + KitapKayitBindingSource.Current(10), dtamam)
        Exit Sub
L0:
        yardim.RemoveAll()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YardimTimer.Tick
        ' Errors are ignored so that ticks with no current row do nothing.
        On Error Resume Next
        yardim.Show("Cilt No : " + KitapKayitBindingSource.Current(10), dtamam)
    End Sub

    Private Sub dtamam_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtamam.MouseLeave
        ' Calls Start on YardimTimer when the pointer leaves dtamam.
        YardimTimer.Start()
    End Sub

    Private Sub dtamam_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dtamam.MouseMove
        ' Each mouse move over dtamam clears the tooltip.
        yardim.RemoveAll()
    End Sub
End Class
