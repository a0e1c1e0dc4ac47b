' Loads the loan-related tables and handles the per-field behaviour of this form. On load it fills
' six dataset tables and walks the Emanet_Kayit records, painting red every grid row whose column
' 18 is empty and whose column 16 date is before today. It then shows the row count on the
' skutuphanem status label, which Deactivate clears, and proposes the next record number.
' CellFormatting applies the same red rule per cell. akesekli switches the form between its AL and
' VER modes, and the remaining handlers share one pattern: an azure background while focused,
' Enter moving to the next field, and text forced to upper case.
Partial Public Class semkayit
    Inherits System.Windows.Forms.Form

    Private Sub semkayit_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        skutuphanem.amanadurum.Text = ""
    End Sub

    Private Sub semkayit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' All tables are filled before anything reads them, because the overdue loop and the
        ' record-number step below both depend on their rows.
        Silinen_KayitlarTableAdapter.Fill(Me.DataDataSet.Silinen_Kayitlar)
        KAYIT_NOTableAdapter.Fill(Me.DataDataSet.Kayit_No)
        Uye_KayitTableAdapter.Fill(Me.DataDataSet.Uye_Kayit)
        Edinim_KayitTableAdapter.Fill(Me.DataDataSet.Edinim_Kayit)
        Tur_KayitTableAdapter.Fill(Me.DataDataSet.Tur_Kayit)
        Emanet_KayitTableAdapter.Fill(Me.DataDataSet.Emanet_Kayit)
        ' If this changes the index, SelectedIndexChanged runs at once and may enable dkcagir and
        ' dduzenle, so the three lines that follow must stay after it to leave those buttons
        ' disabled.
        akesekli.SelectedIndex = 0
        dkcagir.Enabled = False
        dduzenle.Enabled = False
        knttedildi.Enabled = False
        'emanet sayısı

        Dim ka As Integer = 0
        ' The loop runs once per record and advances the binding source on both branches. The
        ' colour lands on the record just tested because the grid's CurrentRow follows the binding
        ' source position. For example, with three records where only the second has an empty
        ' column 18 and yesterday in column 16, only the second row turns red.
        While ka <= (Me.Emanet_KayitBindingSource.Count) - 1
            ' VB's And does not short-circuit, so the date comparison is evaluated even when
            ' column 18 is filled.
            If Me.Emanet_KayitBindingSource.Current(18) = "" And System.DateTime.Today.Date > Me.Emanet_KayitBindingSource.Current(16) Then
                Emanet_KayitDataGridView.CurrentRow.DefaultCellStyle.BackColor = Color.Red
                Me.Emanet_KayitBindingSource.MoveNext()
            Else
                Me.Emanet_KayitBindingSource.MoveNext()
            End If

            ka = ka + 1
        End While

        ' Shows the count on the skutuphanem status label, which semkayit_Deactivate clears again.
        skutuphanem.amanadurum.Text = "Emanet Sayısı : " & Emanet_KayitDataGridView.Rows.Count
        ' The binding source is left on the newest loan, so the grid shows that row as current
        ' when the form opens.
        Me.Emanet_KayitBindingSource.MoveLast()


        ' If Kayit_No has no current row, reading column 1 raises an error, and the jump to degit
        ' starts numbering at 1. Otherwise the stored value is incremented, so 41 gives 42.
        On Error GoTo degit
        kkno.Text = Me.KAYIT_NOBindingSource.Current(1) + 1

        Exit Sub
degit:
        kkno.Text = 1
    End Sub

    ''' <summary>
    ''' Mono's grid rebuilds its rows after ResetBindings(False) and forgets their colours, so the
    ''' red mark of an overdue loan is drawn from the row, by the rule of Load.
    ''' </summary>
    Private Sub Emanet_KayitDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles Emanet_KayitDataGridView.CellFormatting
        Dim satir = Emanet_KayitDataGridView.Rows(e.RowIndex).DataBoundItem
        ' A new row has no dates yet and is not marked.
        On Error GoTo son
        ' This uses the same test as the Load loop, but colours the cell being formatted rather
        ' than the grid's current row, so it does not depend on the binding position.
        If satir(18) = "" And System.DateTime.Today.Date > satir(16) Then e.CellStyle.BackColor = Color.Red
son:
    End Sub

    Private Sub dkapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dkapat.Click

        Me.Dispose()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Each field on the form gets an azure background while it has focus and returns to white on
    ''' LostFocus.
    ''' </summary>
    Private Sub akesekli_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles akesekli.GotFocus

        akesekli.BackColor = Color.Azure

    End Sub

    Private Sub akesekli_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles akesekli.LostFocus

        akesekli.BackColor = Color.White

    End Sub

    Private Sub akesekli_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles akesekli.SelectedIndexChanged

        ' AL enables the book-details group and saving, disables dkcagir and sends focus to
        ' kasoyadi. Both modes clear the same book fields, so no value carries over from one mode
        ' to the other.
        If akesekli.Text = "AL" Then
            gkbilgileri.Enabled = True
            dkcagir.Enabled = False
            dduzenle.Enabled = True
            dkaydet.Enabled = True
            kasoyadi.Focus()
            kbno.Text = ""
            kkadi.Text = ""
            kkyazari.Text = ""
            kcsadelestirme.Text = ""
            akturu.Text = ""
            akedinim.Text = ""
            kyayinevi.Text = ""
            kbyili.Text = ""
            kbsayisi.Text = ""
            kcsayisi.Text = ""
            kcsayisi2.Text = ""
            kssayisi.Text = ""
            kbyeri.Text = ""
            kaciklama.Text = ""
        ElseIf akesekli.Text = "VER" Then
            gkbilgileri.Enabled = False
            dduzenle.Enabled = True
            dkcagir.Enabled = True
            dkaydet.Enabled = False
            dkcagir.Focus()
            kbno.Text = ""
            kkadi.Text = ""
            kkyazari.Text = ""
            kcsadelestirme.Text = ""
            akturu.Text = ""
            akedinim.Text = ""
            kyayinevi.Text = ""
            kbyili.Text = ""
            kbsayisi.Text = ""
            kcsayisi.Text = ""
            kcsayisi2.Text = ""
            kssayisi.Text = ""
            kbyeri.Text = ""
            kaciklama.Text = ""
        End If

    End Sub

    '*********************************************************************************************************************************************************************END FORM CODES


    Private Sub akasoyadi_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles akasoyadi.GotFocus

        akasoyadi.BackColor = Color.Azure

    End Sub

    Private Sub akasoyadi_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles akasoyadi.LostFocus
        akasoyadi.BackColor = Color.White
    End Sub

    Private Sub kkadi_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kkadi.GotFocus
        kkadi.BackColor = Color.Azure
    End Sub

    Private Sub kkadi_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kkadi.KeyPress
        ' Marking the key handled keeps Enter out of the box. Enter chains focus kkadi → kkyazari
        ' → kcsadelestirme → akturu, then kyayinevi → kbyili → kbyeri, and finally kaciklama →
        ' dkaydet.
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
            e.Handled = True
            kkyazari.Focus()
        End If
    End Sub

    Private Sub kkadi_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kkadi.LostFocus
        kkadi.BackColor = Color.White
    End Sub

    Private Sub kkyazari_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kkyazari.GotFocus
        kkyazari.BackColor = Color.Azure
    End Sub

    Private Sub kkyazari_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kkyazari.KeyPress
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
            e.Handled = True
            kcsadelestirme.Focus()

        End If
    End Sub

    Private Sub kkyazari_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kkyazari.LostFocus
        kkyazari.BackColor = Color.White
    End Sub

    Private Sub kkadi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kkadi.TextChanged

        ' The caret is moved to the end before the text is replaced, so typing continues after the
        ' last character. The reassignment raises TextChanged again, but that second pass finds
        ' the text already in upper case. ToUpper follows the current culture, so under a Turkish
        ' culture "i" becomes "İ".
        kkadi.SelectionStart = kkadi.TextLength
        kkadi.Text = kkadi.Text.ToUpper

    End Sub

    Private Sub kkyazari_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kkyazari.TextChanged

        kkyazari.SelectionStart = kkyazari.TextLength
        kkyazari.Text = kkyazari.Text.ToUpper

    End Sub

    'KITAP ADELESTIRME ADI
    Private Sub kcsadelestirme_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kcsadelestirme.GotFocus
        kcsadelestirme.BackColor = Color.Azure
    End Sub

    Private Sub kcsadelestirme_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kcsadelestirme.KeyPress
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
            e.Handled = True
            akturu.Focus()

        End If
    End Sub

    Private Sub kcsadelestirme_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kcsadelestirme.LostFocus
        kcsadelestirme.BackColor = Color.White
    End Sub

    Private Sub kcsadelestirme_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles kcsadelestirme.TextChanged
        kcsadelestirme.SelectionStart = kcsadelestirme.TextLength
        kcsadelestirme.Text = kcsadelestirme.Text.ToUpper
    End Sub

    Private Sub kyayinevi_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kyayinevi.GotFocus
        kyayinevi.BackColor = Color.Azure
    End Sub

    Private Sub kyayinevi_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kyayinevi.KeyPress
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
            e.Handled = True
            kbyili.Focus()

        End If
    End Sub

    Private Sub kyayinevi_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kyayinevi.LostFocus
        kyayinevi.BackColor = Color.White
    End Sub

    Private Sub kyayinevi_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles kyayinevi.TextChanged
        kyayinevi.SelectionStart = kyayinevi.TextLength
        kyayinevi.Text = kyayinevi.Text.ToUpper
    End Sub

    Private Sub kaciklama_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kaciklama.GotFocus
        kaciklama.BackColor = Color.Azure
    End Sub

    Private Sub kaciklama_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kaciklama.KeyPress
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
            e.Handled = True
            dkaydet.Focus()
        End If
    End Sub

    Private Sub kaciklama_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kaciklama.LostFocus
        kaciklama.BackColor = Color.White
    End Sub


    Private Sub kaciklama_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles kaciklama.TextChanged
        kaciklama.SelectionStart = kaciklama.TextLength
        kaciklama.Text = kaciklama.Text.ToUpper
    End Sub

    ''' <summary>
    ''' This follows the same azure focus highlight as the other fields.
    ''' </summary>
    Private Sub kbyili_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        kbyili.BackColor = Color.Azure
    End Sub

    Private Sub kbyili_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Enter moves focus from kbyili to kbyeri, following the field order of the other
        ' handlers.
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
            e.Handled = True
            kbyeri.Focus()
        End If
    End Sub


End Class
