Imports System.Data.OleDb
Public Class skturu
    Private Sub skturu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'DataDataSet.Tur_Kayit' tablosundaki verileri yükler. Bu kod verileri gerektiği gibi yükler.
        Me.Tur_KayitTableAdapter.Fill(Me.DataDataSet.Tur_Kayit)
        ' The grid has no blank new-row line, so 4 genres show as "Kitap Türü Sayısı : 4".
        skutuphanem.amanadurum.Text = "Kitap Türü Sayısı : " & Tur_KayitDataGridView.RowCount
    End Sub

    Private Sub dkapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dkapat.Click
        skutuphanem.amanadurum.Text = ""
        Me.Dispose()
        Me.Close()
    End Sub

    Private Sub kkturu_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kkturu.GotFocus
        kkturu.BackColor = Color.Azure
    End Sub

    Private Sub kkturu_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kkturu.KeyPress
        ' Enter (13) is swallowed and moves focus to the save button, so a second Enter saves.
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            dkaydet.Focus()
        End If
    End Sub

    Private Sub kkturu_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kkturu.LostFocus
        kkturu.BackColor = Color.White
    End Sub

    Private Sub kkturu_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kkturu.TextChanged
        kkturu.SelectionStart = kkturu.TextLength
        kkturu.Text = kkturu.Text.ToUpper
    End Sub

    Private Sub dsil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dsil.Click
        ' With no row selected CurrentRow is Nothing, so the error jumps to the "select a record"
        ' message.
        On Error GoTo uyar
        Dim cvp As Integer
        cvp = MsgBox(Tur_KayitDataGridView.CurrentRow.Cells(0).Value & " kitap türü silinecektir." & vbCr _
                     & "Onaylıyor musunuz?", MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.YesNo)
        If cvp = vbYes Then
            Tur_KayitBindingSource.RemoveAt(Tur_KayitDataGridView.CurrentRow.Index) ' Mono's grid would remove only its own row.
            ' Pending edits are committed to the table before Update sends the delete to the
            ' database.
            Me.Validate()
            Me.Tur_KayitBindingSource.EndEdit()
            Me.Tur_KayitTableAdapter.Update(Me.DataDataSet.Tur_Kayit)
            skutuphanem.amanadurum.Text = "Kitap Türü Sayısı : " & Tur_KayitDataGridView.RowCount
        End If
        Exit Sub
uyar:
        If cvp = vbYes Then
            Me.DataDataSet.Tur_Kayit.RejectChanges()
            MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        Else
            MsgBox("Silinecek bir kayıt seçiniz.", MsgBoxStyle.Information)
        End If
        kkturu.Focus()
    End Sub

    Private Sub dkaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dkaydet.Click
        On Error GoTo uyar
        If kkturu.Text = "" Then
            MsgBox("İstenilen bilgileri eksik girdiniz.", MsgBoxStyle.Information)
            kkturu.Focus()
            Exit Sub
        Else
            Tur_KayitBindingSource.AddNew()
            Tur_KayitBindingSource.MoveLast() : Tur_KayitBindingSource.ResetBindings(False) ' Mono's AddNew moves neither the current row nor the grid's.
            ' AddNew makes the new row current; cell 0 is bound to TURU.
            Tur_KayitDataGridView.CurrentRow.Cells(0).Value = kkturu.Text
            Me.Validate()
            Me.Tur_KayitBindingSource.EndEdit() : Me.Tur_KayitBindingSource.ResetBindings(False) ' Mono's grid shows the committed row twice otherwise.
            Me.Tur_KayitTableAdapter.Update(Me.DataDataSet.Tur_Kayit)
            skutuphanem.amanadurum.Text = "Kitap Türü Sayısı : " & Tur_KayitDataGridView.RowCount
            MsgBox("Kitap türü kaydedildi.")
            kkturu.Text = ""
            kkturu.Focus()
            Exit Sub
        End If
uyar:
        If TypeOf Err.GetException() Is ConstraintException Then
            MsgBox("Daha önceden bu kayıt girilmiş.", MsgBoxStyle.Exclamation)
        Else
            MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        End If
        ' Any failure in the save steps, such as a refused duplicate, lands here; removing the row
        ' AddNew created, also once it is committed, keeps it from being written by a later Update.
        Tur_KayitBindingSource.CancelEdit()
        Me.DataDataSet.Tur_Kayit.RejectChanges()
        kkturu.Text = ""
        kkturu.Focus()
    End Sub

    Private Sub mstsil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mstsil.Click
        dsil.PerformClick()
    End Sub
End Class
