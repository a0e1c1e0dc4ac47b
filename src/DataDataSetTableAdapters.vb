Imports Mono.Data.Sqlite

Namespace DataDataSetTableAdapters

    ''' <summary>
    ''' What the twelve table adapters share: each reads and writes its own table of data.mdb
    ''' (SQLite, through Mono.Data.Sqlite) with My.Settings.DataConnectionString.
    ''' </summary>
    Public MustInherit Class TableAdapterBase
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' Table name fixed by the subclass constructor. Every SQL text built in Adapter is derived
        ''' from it, so Fill and Update always work on this one table.
        ''' </summary>
        Private ReadOnly tablo As String

        ''' <summary>When True, Fill empties the table before it reads the rows.</summary>
        Public Property ClearBeforeFill As Boolean = True

        ''' <summary>
        ''' Protected, so only a subclass picks the table. Each subclass below passes its own
        ''' literal name.
        ''' </summary>
        Protected Sub New(ByVal tablo As String)
            Me.tablo = tablo
        End Sub

        ''' <summary>
        ''' A new adapter is built on each call. The command builder derives the INSERT, UPDATE and
        ''' DELETE statements from "SELECT * FROM [name]", which needs a primary key in the table
        ''' for updates and deletes. With OverwriteChanges, rows are matched by key alone, not by
        ''' their original values, so a row changed in the database since Fill is overwritten
        ''' instead of raising a concurrency error.
        ''' </summary>
        Private Function Adapter(ByVal baglanti As SqliteConnection) As SqliteDataAdapter
            Dim da As New SqliteDataAdapter("SELECT * FROM [" & tablo & "]", baglanti)
            Dim cb As New SqliteCommandBuilder(da)
            cb.ConflictOption = ConflictOption.OverwriteChanges
            da.InsertCommand = cb.GetInsertCommand()
            da.UpdateCommand = cb.GetUpdateCommand()
            da.DeleteCommand = cb.GetDeleteCommand()
            Return da
        End Function

        ''' <summary>
        ''' Opens a fresh connection from the settings and disposes it when Fill returns. The result
        ''' is the number of rows loaded. semkayit calls Fill on the book table just before Find, so
        ''' the search runs on current database rows.
        ''' </summary>
        Public Function Fill(ByVal dataTable As DataTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            Using baglanti As New SqliteConnection(My.Settings.DataConnectionString)
                Return Adapter(baglanti).Fill(dataTable)
            End Using
        End Function

        ''' <summary>
        ''' Sends each added, modified or deleted row through the built commands and returns the
        ''' count of rows affected. Edits still open in a binding source are not sent, so callers
        ''' run EndEdit first, as semkayit does.
        ''' </summary>
        Public Function Update(ByVal dataTable As DataTable) As Integer
            Using baglanti As New SqliteConnection(My.Settings.DataConnectionString)
                Return Adapter(baglanti).Update(dataTable)
            End Using
        End Function
    End Class

    ''' <summary>
    ''' Each subclass only names its table. Fill and Update come unchanged from the base.
    ''' </summary>
    Public Class Edinim_KayitTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("Edinim_Kayit")
        End Sub
    End Class

    Public Class Emanet_KayitTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("Emanet_Kayit")
        End Sub
    End Class

    Public Class Kayit_NoTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("Kayit_No")
        End Sub
    End Class

    Public Class Kitap_KayitTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("Kitap_Kayit")
        End Sub
    End Class

    Public Class Kullanici_KayitTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("Kullanici_Kayit")
        End Sub
    End Class

    Public Class Okunan_KayitTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("Okunan_Kayit")
        End Sub
    End Class

    Public Class Oto_Bar_NoTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("Oto_Bar_No")
        End Sub
    End Class

    Public Class Ozlu_SozlerTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("Ozlu_Sozler")
        End Sub
    End Class

    Public Class Silinen_KayitlarTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("Silinen_Kayitlar")
        End Sub
    End Class

    Public Class Talep_KayitTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("Talep_Kayit")
        End Sub
    End Class

    Public Class Tur_KayitTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("Tur_Kayit")
        End Sub
    End Class

    Public Class Uye_KayitTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("Uye_Kayit")
        End Sub
    End Class

End Namespace
