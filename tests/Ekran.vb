Imports System.Reflection
Imports System.Threading
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test's steps as the program runs its screens: on an STA thread of their own (so the
''' default form instances of My.Forms are new for each test), on a fresh copy of data.mdb.
''' Message boxes and input boxes are answered from a queue, and their texts are kept in Mesajlar.
''' A form named in Acilinca runs its step when it opens as a dialog.
''' </summary>
Public Class Ekran
    Public ReadOnly Mesajlar As New List(Of String)
    Private ReadOnly cevaplar As New Queue(Of Object)
    Private ReadOnly formAdimlari As New Dictionary(Of String, Action(Of Form))
    Private adimHatasi As Exception

    Private Shared ReadOnly Klasor As String = IO.Path.GetDirectoryName(GetType(Logon.skutuphanem).Assembly.Location)

    ''' <summary>Answers for the next boxes, in order: a MsgBoxResult, or a string for an input box. Without one a box gets OK, Yes or its first button.</summary>
    Public Sub Cevap(ParamArray c() As Object)
        For Each x In c
            cevaplar.Enqueue(x)
        Next
    End Sub

    Public Sub Acilinca(ByVal formAdi As String, ByVal adim As Action(Of Form))
        formAdimlari(formAdi) = adim
    End Sub

    ''' <summary>The program's default form instances (My.Forms) of this thread.</summary>
    Friend Shared ReadOnly Property Formlar As Logon.My.MyProject.MyForms
        Get
            Return Logon.My.MyProject.Forms
        End Get
    End Property

    Public ReadOnly Property SonMesaj As String
        Get
            Return If(Mesajlar.Count = 0, Nothing, Mesajlar(Mesajlar.Count - 1))
        End Get
    End Property

    ''' <summary>
    ''' The connection string that the program's own Logon.exe.config gives, with |DataDirectory|
    ''' at the program's folder, as when Logon.exe runs.
    ''' </summary>
    Shared Sub New()
        AppDomain.CurrentDomain.SetData("DataDirectory", Klasor)
        Dim ayarlar = Configuration.ConfigurationManager.OpenExeConfiguration(GetType(Logon.skutuphanem).Assembly.Location)
        Dim bolum = CType(ayarlar.GetSection("applicationSettings/Logon.My.MySettings"), Configuration.ClientSettingsSection)
        Logon.My.MySettings.Default("DataConnectionString") = bolum.Settings.Get("DataConnectionString").Value.ValueXml.InnerText
    End Sub

    Public Shared Sub Calistir(ByVal adimlar As Action(Of Ekran))
        IO.File.Copy(IO.Path.Combine(Klasor, "bos.mdb"), IO.Path.Combine(Klasor, "data.mdb"), True)
        If IO.Directory.Exists(IO.Path.Combine(Klasor, "Resimler")) Then IO.Directory.Delete(IO.Path.Combine(Klasor, "Resimler"), True)
        Dim hata As Exception = Nothing
        Dim t As New Thread(Sub()
                                Dim ekran As New Ekran
                                Dim kutular As New System.Windows.Forms.Timer With {.Interval = 30}
                                Dim formlar As New System.Windows.Forms.Timer With {.Interval = 30}
                                AddHandler kutular.Tick, AddressOf ekran.KutulariCevapla
                                AddHandler formlar.Tick, AddressOf ekran.FormlariSur
                                kutular.Start()
                                formlar.Start()
                                Try
                                    adimlar(ekran)
                                Catch ex As Exception
                                    hata = ex
                                End Try
                                If ekran.adimHatasi IsNot Nothing Then hata = ekran.adimHatasi
                                kutular.Stop()
                                formlar.Stop()
                                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                    f.Dispose()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        If Not t.Join(60000) Then Throw New TimeoutException("The screens did not finish.")
        If hata IsNot Nothing Then Throw New Exception(hata.Message, hata)
    End Sub

    Private Sub KutulariCevapla(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Mesajlar.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)))
                Dim dugmeler = CType(f.GetType().GetField("buttons", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f), Button())
                ' Mono's buttons carry their answer in their text ("Yes", "No", "OK"), not in DialogResult.
                Dim dugme = dugmeler.First(Function(b) b IsNot Nothing)
                If cevaplar.Count > 0 AndAlso TypeOf cevaplar.Peek() Is MsgBoxResult Then
                    Dim cevap = CType(cevaplar.Dequeue(), MsgBoxResult).ToString()
                    dugme = dugmeler.First(Function(b) b IsNot Nothing AndAlso String.Equals(b.Text.Replace("&", ""), cevap, StringComparison.OrdinalIgnoreCase))
                End If
                dugme.PerformClick()
            ElseIf f.Modal AndAlso f.Visible AndAlso f.GetType().Assembly IsNot GetType(Logon.skutuphanem).Assembly AndAlso cevaplar.Count > 0 Then
                ' Another dialog: a queued MsgBoxResult clicks the button of that name (the print
                ' dialog's OK); a queued string goes into an input box, or is the file dialog's
                ' file name, and OK closes it. Other dialogs are left alone.
                Dim dugme = TumKontroller(f).OfType(Of Button).FirstOrDefault(Function(b) String.Equals(b.Text.Replace("&", ""), cevaplar.Peek().ToString(), StringComparison.OrdinalIgnoreCase))
                Dim kutu As Control = TumKontroller(f).OfType(Of TextBox).FirstOrDefault()
                If kutu Is Nothing Then kutu = TumKontroller(f).OfType(Of ComboBox).FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                If TypeOf cevaplar.Peek() Is MsgBoxResult AndAlso dugme IsNot Nothing Then
                    cevaplar.Dequeue()
                    dugme.PerformClick()
                ElseIf TypeOf cevaplar.Peek() Is String AndAlso kutu IsNot Nothing Then
                    Mesajlar.Add(String.Join(" ", TumKontroller(f).OfType(Of Label).Select(Function(l) l.Text)))
                    ' Mono's file dialog can deadlock on its Open button with its thumbnail thread,
                    ' so its file name is given to the dialog itself.
                    Dim dosyaSecici = TryCast(f.GetType().GetField("owner", BindingFlags.Instance Or BindingFlags.NonPublic)?.GetValue(f), FileDialog)
                    If dosyaSecici Is Nothing Then
                        kutu.Text = CStr(cevaplar.Dequeue())
                    Else
                        GetType(FileDialog).GetField("fileNames", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(dosyaSecici, {CStr(cevaplar.Dequeue())})
                        GetType(FileDialog).GetField("disable_form_closed_event", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(dosyaSecici, True)
                    End If
                    f.DialogResult = DialogResult.OK
                End If
            End If
        Next
    End Sub

    Private Sub FormlariSur(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            Dim adim As Action(Of Form) = Nothing
            If f.Visible AndAlso formAdimlari.TryGetValue(f.Name, adim) Then
                formAdimlari.Remove(f.Name)
                Try
                    adim(f)
                Catch ex As Exception
                    adimHatasi = ex
                    f.Close()
                End Try
            End If
        Next
    End Sub

    Private Shared Function TumKontroller(ByVal c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(TumKontroller(x)))
    End Function

    ''' <summary>Clicks a control as the user does, whatever its kind.</summary>
    Public Shared Sub Tikla(ByVal c As Object)
        If TypeOf c Is ToolStripItem Then
            CType(c, ToolStripItem).PerformClick()
        Else
            Olay(c, "OnClick", EventArgs.Empty)
        End If
    End Sub

    ''' <summary>Raises one of a control's events through its protected On... method.</summary>
    Public Shared Sub Olay(ByVal c As Object, ByVal metot As String, ByVal e As EventArgs)
        c.GetType().GetMethod(metot, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
    End Sub

    ''' <summary>Types text into a box as the keyboard does (WM_CHAR), so that its MaxLength holds.</summary>
    Public Shared Sub Yaz(ByVal kutu As Control, ByVal metin As String)
        Dim wndProc = kutu.GetType().GetMethod("WndProc", BindingFlags.Instance Or BindingFlags.NonPublic)
        For Each harf In metin
            wndProc.Invoke(kutu, {Message.Create(kutu.Handle, &H102, New IntPtr(AscW(harf)), IntPtr.Zero)})
        Next
    End Sub

    ''' <summary>The style a grid cell is drawn with, after the grid's CellFormatting.</summary>
    Public Shared Function Gorunum(ByVal hucre As DataGridViewCell) As DataGridViewCellStyle
        Dim degerler() As Object = {hucre.Value, hucre.RowIndex, hucre.InheritedStyle, Nothing, Nothing, DataGridViewDataErrorContexts.Display}
        GetType(DataGridViewCell).GetMethod("GetFormattedValue", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(hucre, degerler)
        Return CType(degerler(2), DataGridViewCellStyle)
    End Function

    ''' <summary>Makes a grid row current, then double-clicks it (DoubleClick, then CellDoubleClick).</summary>
    Public Shared Sub CiftTikla(ByVal tablo As DataGridView, ByVal satir As Integer)
        tablo.CurrentCell = tablo.Rows(satir).Cells(0)
        Olay(tablo, "OnDoubleClick", EventArgs.Empty)
        Olay(tablo, "OnCellDoubleClick", New DataGridViewCellEventArgs(0, satir))
    End Sub

    ''' <summary>The path of a file under the program's folder.</summary>
    Public Shared Function ProgramDosyasi(ByVal ParamArray parcalar() As String) As String
        Return IO.Path.Combine({Klasor}.Concat(parcalar).ToArray())
    End Function

    ''' <summary>Makes data.mdb refuse, with the text "reddedildi", each INSERT or UPDATE (olay) of tablo that sets sutun to "RED".</summary>
    Public Shared Sub Reddet(ByVal olay As String, ByVal tablo As String, ByVal sutun As String)
        Veri(String.Format("CREATE TRIGGER red_{0} BEFORE {0} ON {1} WHEN NEW.{2} = 'RED' BEGIN SELECT RAISE(ABORT, 'reddedildi'); END", olay, tablo, sutun))
    End Sub

    ''' <summary>Reads data.mdb as it stands, apart from the forms.</summary>
    Public Shared Function Veri(ByVal sql As String) As DataTable
        Dim tablo As New DataTable
        Using baglanti As New SqliteConnection("Data Source=" & IO.Path.Combine(Klasor, "data.mdb"))
            Call New SqliteDataAdapter(sql, baglanti).Fill(tablo)
        End Using
        Return tablo
    End Function
End Class
