''' <summary>
''' Loads the deleted-records table and prints it as a paged report that is previewed on the srapor
''' form. devet_Click clears the binding filter and gives the print document to srapor's preview.
''' BeginPrint then resets the paging state, and each PrintPage call draws a header and a block of
''' rows. The fields a, b, sno and x carry the row range, page number and vertical position from one
''' PrintPage call to the next, so BeginPrint must run before the first page.
''' </summary>
Public Class sskayit

    Dim yzcfont As New Font("Tahoma", 7, _
          FontStyle.Regular, GraphicsUnit.Point)
    Dim yzcfontbas As New Font("Tahoma", 7, _
          FontStyle.Bold, GraphicsUnit.Point)
    Dim yzcfontbaslik As New Font("Tahoma", 11, FontStyle.Bold, GraphicsUnit.Point)
    ''' <summary>
    ''' a and b are the first and last row indexes of the current page, sno is the page number, and
    ''' x is the y coordinate of the next row.
    ''' </summary>
    Dim a, sno, b, satir, x As Integer
    Private Sub sskayit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Silinen_KayitlarTableAdapter.Fill(Me.DataDataSet.Silinen_Kayitlar)

    End Sub

    Private Sub dhayir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dhayir.Click
        Me.Dispose()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Resets paging at the start of every print or preview run. With b = 70, the first page covers
    ''' rows 0 to 70.
    ''' </summary>
    Private Sub byzcskayit_BeginPrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles byzcskayit.BeginPrint
        a = 0
        b = 70
        sno = 1
        x = 75
    End Sub

    Private Sub byzcskayit_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles byzcskayit.PrintPage

        e.Graphics.DrawString("Sayfa: ", yzcfont, Brushes.Black, 700, 10)
        e.Graphics.DrawString(sno, yzcfont, Brushes.Black, 730, 10)
        e.Graphics.DrawString("SİLİNEN KAYITLAR", yzcfontbaslik, Brushes.Black, 350, 25)
        e.Graphics.DrawString("S.NO", yzcfontbas, Brushes.Black, 5, 55)
        e.Graphics.DrawString("SİLİNDİĞİ YER", yzcfontbas, Brushes.Black, 40, 55)
        e.Graphics.DrawString("KİTABIN ADI", yzcfontbas, Brushes.Black, 120, 55)
        e.Graphics.DrawString("KİTABIN YAZARI", yzcfontbas, Brushes.Black, 395, 55)
        e.Graphics.DrawString("SİLEN KULLANICI ve ZAMANI", yzcfontbas, Brushes.Black, 615, 55)

        e.Graphics.DrawLine(System.Drawing.Pens.Black, 0, 70, 825, 70)

        ' Rows start just below the header rule drawn at y = 70.
        x = 75

        Me.Silinen_KayitlarBindingSource.Position = a
        ' Any error later in this method jumps to L0, which shows a message instead of finishing
        ' the page.
        On Error GoTo L0
        ' Runs b - a + 1 times. For a = 0 and b = 70, that is 71 iterations.
        For satir = a To b
            ' Reached when Current is the last record: that row is drawn along with the
            ' total-count line.
            If Me.Silinen_KayitlarBindingSource.Position = Me.Silinen_KayitlarBindingSource.Count - 1 Then


                e.Graphics.DrawString(Me.Silinen_KayitlarBindingSource.Current(0), yzcfont, Brushes.Black, 5, x)
                e.Graphics.DrawString(Me.Silinen_KayitlarBindingSource.Current(1), yzcfont, Brushes.Black, 40, x)
                e.Graphics.DrawString(Me.Silinen_KayitlarBindingSource.Current(2), yzcfont, Brushes.Black, 120, x)
                e.Graphics.DrawString(Me.Silinen_KayitlarBindingSource.Current(3), yzcfont, Brushes.Black, 395, x)
                ' Fields 4 and 5 are joined with a dash in one column.
                e.Graphics.DrawString(Me.Silinen_KayitlarBindingSource.Current(4) + " - " + Me.Silinen_KayitlarBindingSource.Current(5), yzcfont, Brushes.Black, 615, x)

                ' Placed 15 points below the last row, using the total record count.
                e.Graphics.DrawString("|===== " & Me.Silinen_KayitlarBindingSource.Count & " K A Y I T  L İ S T E L E N D İ. =====|", yzcfontbas, Brushes.Black, 250, x + 15)
                e.Cancel = True
            Else

                e.Graphics.DrawString(Me.Silinen_KayitlarBindingSource.Current(0), yzcfont, Brushes.Black, 5, x)
                e.Graphics.DrawString(Me.Silinen_KayitlarBindingSource.Current(1), yzcfont, Brushes.Black, 40, x)
                e.Graphics.DrawString(Me.Silinen_KayitlarBindingSource.Current(2), yzcfont, Brushes.Black, 120, x)
                e.Graphics.DrawString(Me.Silinen_KayitlarBindingSource.Current(3), yzcfont, Brushes.Black, 395, x)
                e.Graphics.DrawString(Me.Silinen_KayitlarBindingSource.Current(4) + " - " + Me.Silinen_KayitlarBindingSource.Current(5), yzcfont, Brushes.Black, 615, x)
                x = x + 15

                ' Moving Position makes Current the next row for the following iteration.
                Me.Silinen_KayitlarBindingSource.Position = Me.Silinen_KayitlarBindingSource.Position + 1

            End If
        Next satir
        e.Cancel = False
        ' Requests another page while this page's last index is below the last record index. With
        ' 100 records, 70 < 99, so page 2 covers rows 71 to 140 and sno becomes 2.
        If b < Me.Silinen_KayitlarBindingSource.Count - 1 Then
            e.HasMorePages = True
            sno = sno + 1
            a = b + 1
            b = b + 70
        Else
            e.HasMorePages = False
        End If

        srapor.esayfa.Text = sno
        Exit Sub
L0:
        MsgBox("Listelenecek bir kayıt bulunamadı.", MsgBoxStyle.Exclamation)
    End Sub

    Private Sub devet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles devet.Click
        Try
            ' Without a filter, the report includes every row in the binding source.
            Me.Silinen_KayitlarBindingSource.RemoveFilter()
            srapor.raporsayfasi.Document = byzcskayit
            srapor.MdiParent = skutuphanem
            srapor.WindowState = FormWindowState.Maximized
            srapor.Show()
        Catch ex As Exception
            MsgBox("Gösterilecek bir rapor bulunamadı.", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub byzcskayit_QueryPageSettings(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.QueryPageSettingsEventArgs) Handles byzcskayit.QueryPageSettings
        ' Every page prints in portrait.
        e.PageSettings.Landscape = False
    End Sub

End Class
