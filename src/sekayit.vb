''' <summary>
''' Manages the Edinim_Kayit table through a data-bound grid, and shows its row count in the shared
''' status text of skutuphanem. On load, the table adapter fills the table. Saving and deleting each
''' follow the same steps: change the binding source, commit with Validate and EndEdit, then write
''' back with the adapter's Update. When a step fails, the table's uncommitted changes are rejected
''' so the grid matches the stored data again. The menu delete item reuses the delete button's
''' handler.
''' </summary>
Public Class sekayit

    Private Sub sekayit_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        ' Clears the shared count when this form loses activation, so it does not linger for
        ' another window.
        skutuphanem.amanadurum.Text = ""
    End Sub

    Private Sub sekayit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Edinim_KayitTableAdapter.Fill(Me.DataDataSet.Edinim_Kayit)
        ' With user-added rows off, RowCount is the record count, e.g. 5 rows shows 5.
        skutuphanem.amanadurum.Text = "Edinim Türü Sayısı : " & Me.Edinim_KayitDataGridView.RowCount

    End Sub

    Private Sub keturu_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles keturu.GotFocus
        keturu.BackColor = Color.Azure
    End Sub

    Private Sub keturu_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles keturu.KeyPress
        ' Code 13 is Enter; marking it handled stops its default processing, and focus moves to
        ' the save button.
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            Me.dkaydet.Focus()
        End If
    End Sub

    Private Sub keturu_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles keturu.LostFocus
        keturu.BackColor = Color.White
    End Sub

    Private Sub keturu_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles keturu.TextChanged
        ' The caret goes to the end and the text is upper-cased, so values are saved in upper
        ' case.
        keturu.SelectionStart = keturu.TextLength
        keturu.Text = keturu.Text.ToUpper
    End Sub

    Private Sub dkapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dkapat.Click
        Me.Dispose()
        Me.Close()

    End Sub

    Private Sub dkaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dkaydet.Click
        ' Any failure below jumps to L0, including the adapter's database write.
        On Error GoTo L0
        If Me.keturu.Text = "" Then
            MsgBox("İstenilen bilgileri eksik girdiniz.", MsgBoxStyle.Information)
            Me.keturu.Focus()
        Else
            Me.Edinim_KayitBindingSource.AddNew()
            Me.Edinim_KayitBindingSource.MoveLast() : Me.Edinim_KayitBindingSource.ResetBindings(False) ' Mono's AddNew moves neither the current row nor the grid's.
            ' Puts the typed text into the first cell of the newly added current row.
            Me.Edinim_KayitDataGridView.CurrentRow.Cells(0).Value = Me.keturu.Text
            ' Validate and EndEdit commit the pending row to the table; Update sends only
            ' committed changes.
            Me.Validate()
            Me.Edinim_KayitBindingSource.EndEdit() : Me.Edinim_KayitBindingSource.ResetBindings(False) ' Mono's grid shows the committed row twice otherwise.
            Me.Edinim_KayitTableAdapter.Update(Me.DataDataSet.Edinim_Kayit)
            MsgBox("Edinim türü kaydedildi.")
            skutuphanem.amanadurum.Text = "Edinim Türü Sayısı : " & Me.Edinim_KayitDataGridView.RowCount
            Me.keturu.Text = ""
            Me.keturu.Focus()
        End If

        Exit Sub
L0:

        ' A ConstraintException means the table rejected the row, which is reported as an already
        ' entered record.
        If TypeOf Err.GetException() Is ConstraintException Then
            MsgBox("Daha önceden bu kayıt girilmiş.", MsgBoxStyle.Exclamation)
        Else
            MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        End If
        ' CancelEdit drops the pending row and RejectChanges undoes uncommitted table changes,
        ' restoring the last saved state.
        Me.Edinim_KayitBindingSource.CancelEdit()
        Me.DataDataSet.Edinim_Kayit.RejectChanges()
        Me.keturu.Focus()
    End Sub


    Private Sub dsil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dsil.Click
        On Error GoTo L0
        Dim Onay As Integer
        ' With an empty grid CurrentRow is Nothing, so this line fails while Onay is still 0, and
        ' L0 reports that nothing was found to delete.
        Onay = MsgBox(Me.Edinim_KayitDataGridView.CurrentRow.Cells(0).Value + " edinim türü silinecektir." + vbCr + "Onaylıyor musunuz?", MsgBoxStyle.YesNoCancel Or MsgBoxStyle.DefaultButton2)
        If Onay = vbYes Then
            Me.Edinim_KayitBindingSource.RemoveAt(Me.Edinim_KayitDataGridView.CurrentRow.Index) ' Mono's grid would remove only its own row.
            Me.Validate()
            Me.Edinim_KayitBindingSource.EndEdit()
            Me.Edinim_KayitTableAdapter.Update(Me.DataDataSet.Edinim_Kayit)
            skutuphanem.amanadurum.Text = "Edinim Türü Sayısı : " & Me.Edinim_KayitDataGridView.RowCount
        End If

        Exit Sub
L0:
        ' Onay is vbYes only when the failure came after confirmation, so the removal is rolled
        ' back and the real error is shown.
        If Onay = vbYes Then
            Me.DataDataSet.Edinim_Kayit.RejectChanges()
            MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        Else
            MsgBox("Silinecek bir kayıt bulunamadı.", MsgBoxStyle.Information)
        End If
    End Sub


    Private Sub mstsil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mstsil.Click
        Me.dsil.PerformClick()
    End Sub


End Class
