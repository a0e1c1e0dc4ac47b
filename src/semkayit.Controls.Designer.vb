Partial Class semkayit
    Inherits System.Windows.Forms.Form

    Friend WithEvents ebno As System.Windows.Forms.Label
    Friend WithEvents eedinim As System.Windows.Forms.Label
    Friend WithEvents eyayinevi As System.Windows.Forms.Label
    Friend WithEvents eturu As System.Windows.Forms.Label
    Friend WithEvents ecsadelestirme As System.Windows.Forms.Label
    Friend WithEvents ekyazari As System.Windows.Forms.Label
    Friend WithEvents ekadi As System.Windows.Forms.Label
    Friend WithEvents ebyeri As System.Windows.Forms.Label
    Friend WithEvents eaciklamalar As System.Windows.Forms.Label
    Friend WithEvents essayisi As System.Windows.Forms.Label
    Friend WithEvents ecsayisi As System.Windows.Forms.Label
    Friend WithEvents ebsayisi As System.Windows.Forms.Label
    Friend WithEvents ebyili As System.Windows.Forms.Label
    Friend WithEvents kbno As System.Windows.Forms.TextBox
    Friend WithEvents akedinim As System.Windows.Forms.ComboBox
    Friend WithEvents akturu As System.Windows.Forms.ComboBox
    Friend WithEvents kyayinevi As System.Windows.Forms.TextBox
    Friend WithEvents kcsadelestirme As System.Windows.Forms.TextBox
    Friend WithEvents kkyazari As System.Windows.Forms.TextBox
    Friend WithEvents kkadi As System.Windows.Forms.TextBox
    Friend WithEvents ebol As System.Windows.Forms.Label
    Friend WithEvents kcsayisi2 As System.Windows.Forms.TextBox
    Friend WithEvents kssayisi As System.Windows.Forms.TextBox
    Friend WithEvents kbsayisi As System.Windows.Forms.TextBox
    Friend WithEvents kbyili As System.Windows.Forms.TextBox
    Friend WithEvents kbyeri As System.Windows.Forms.TextBox
    Friend WithEvents kcsayisi As System.Windows.Forms.TextBox
    Friend WithEvents kaciklama As System.Windows.Forms.TextBox
    Friend WithEvents eesekli As System.Windows.Forms.Label
    Friend WithEvents akesekli As System.Windows.Forms.ComboBox
    Friend WithEvents easoyadi As System.Windows.Forms.Label
    Friend WithEvents eatarihi As System.Windows.Forms.Label
    Friend WithEvents ettarihi As System.Windows.Forms.Label
    Friend WithEvents gkbilgileri As System.Windows.Forms.GroupBox
    Friend WithEvents tatarihi As System.Windows.Forms.DateTimePicker
    Friend WithEvents tttarihi As System.Windows.Forms.DateTimePicker
    Friend WithEvents dkaydet As System.Windows.Forms.Button
    Friend WithEvents dsil As System.Windows.Forms.Button
    Friend WithEvents dduzenle As System.Windows.Forms.Button
    Friend WithEvents dkapat As System.Windows.Forms.Button
    Friend WithEvents dkcagir As System.Windows.Forms.Button
    Friend WithEvents dtsuzgeci As System.Windows.Forms.Button
    Friend WithEvents DataDataSet As Logon.DataDataSet
    Friend WithEvents Emanet_KayitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TurKayitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tur_KayitTableAdapter As Logon.DataDataSetTableAdapters.Tur_KayitTableAdapter
    Friend WithEvents EdinimKayitBindingSource As System.Windows.Forms.BindingSource

End Class
