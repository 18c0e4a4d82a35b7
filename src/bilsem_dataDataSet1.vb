' The typed DataSet of bilsem_data.MDB and its TableAdapters (the project's own data layer, in place
' of the generated code; see Veri.vb). Only the members that the forms call are here.
Public Class bilsem_dataDataSet1
    Inherits DataSet

    ''' <summary>
    ''' Each initializer runs when the DataSet is built, in declaration order, and adds its table to
    ''' this DataSet's Tables. The columns come from the matching CREATE TABLE in the bilsem_data
    ''' script, so ogrenciler's columns follow that script.
    ''' </summary>
    Public ReadOnly Property ogrenciler As DataTable = TabloEkle(Me, "bilsem_data", "ogrenciler")
    Public ReadOnly Property verilen_dersler As DataTable = TabloEkle(Me, "bilsem_data", "verilen_dersler")
    Public ReadOnly Property kurum_bilgi1 As DataTable = TabloEkle(Me, "bilsem_data", "kurum_bilgi1")
    Public ReadOnly Property seviyeler As DataTable = TabloEkle(Me, "bilsem_data", "seviyeler")
    Public ReadOnly Property Mebbis As DataTable = TabloEkle(Me, "bilsem_data", "Mebbis")
    Public ReadOnly Property ogretmenler As DataTable = TabloEkle(Me, "bilsem_data", "ogretmenler")
    Public ReadOnly Property ogretmen_ders As DataTable = TabloEkle(Me, "bilsem_data", "ogretmen_ders")
    Public ReadOnly Property gruplar As DataTable = TabloEkle(Me, "bilsem_data", "gruplar")
    Public ReadOnly Property atamalar As DataTable = TabloEkle(Me, "bilsem_data", "atamalar")
    Public ReadOnly Property atama_ogrenci_sinif As DataTable = TabloEkle(Me, "bilsem_data", "atama_ogrenci_sinif")
    Public ReadOnly Property atama_sinif_ders As DataTable = TabloEkle(Me, "bilsem_data", "atama_sinif_ders")
    Public ReadOnly Property atama_ogretmen_ders As DataTable = TabloEkle(Me, "bilsem_data", "atama_ogretmen_ders")
    ''' <summary>
    ''' Thirteen tables, all taken from one script; the Tables collection lists them in this order,
    ''' and each one rescans the whole script.
    ''' </summary>
    Public ReadOnly Property atama_ders_adlari As DataTable = TabloEkle(Me, "bilsem_data", "atama_ders_adlari")
End Class

Namespace bilsem_dataDataSet1TableAdapters

    ' bilsem_data.MDB in the current directory, the file Form5 opens too.
    Public MustInherit Class BilsemTableAdapter
        Inherits SqliteTableAdapter
        ''' <summary>
        ''' The name is relative, and Baglan joins it to the current directory on every call, so the
        ''' file used changes if the working directory does. A missing file is created from the
        ''' bilsem_data script.
        ''' </summary>
        Protected Sub New()
            MyBase.New("bilsem_data.MDB", "bilsem_data")
        End Sub
    End Class

    ''' <summary>
    ''' Its table name is the class name minus "TableAdapter", here ogrenciler, which Fill and
    ''' Insert use; renaming the class changes the table.
    ''' </summary>
    Public Class ogrencilerTableAdapter
        Inherits BilsemTableAdapter

        ' Updates the pupil with this number.
        Public Function guncelle(ByVal ders_gunu As String, ByVal secimleri As String, ByVal miktar As Integer, ByVal adi_soyadi As String,
                                 ByVal sinifi As String, ByVal numarasi As String) As Integer
            ' Placeholders are bound by position, so the arguments follow the order of the "?"
            ' marks, with numarasi last for the WHERE. Every row with that number is changed, and
            ' the count of changed rows is returned, 0 when no row has it.
            Return Calistir("UPDATE ogrenciler SET ders_gunu = ?, secimleri = ?, miktar = ?, adi_soyadi = ?, sinifi = ? WHERE numarasi = ?",
                            ders_gunu, secimleri, miktar, adi_soyadi, sinifi, numarasi)
        End Function

        ' Deletes the pupil whose name, class, number, day and choices are these.
        Public Function sil(ByVal adi_soyadi As String, ByVal sinifi As String, ByVal numarasi As String, ByVal ders_gunu As String, ByVal secimleri As String) As Integer
            ' A row is removed only when all five columns equal these values exactly; the result
            ' is the number of rows removed, 0 when nothing matched.
            Return Calistir("DELETE FROM ogrenciler WHERE adi_soyadi = ? AND sinifi = ? AND numarasi = ? AND ders_gunu = ? AND secimleri = ?",
                            adi_soyadi, sinifi, numarasi, ders_gunu, secimleri)
        End Function

        ' The largest number of choices a pupil has.
        Public Function enbuyukbul() As Object
            ' On an empty table MAX gives NULL, which Deger turns into Nothing, so callers must
            ' handle Nothing.
            Return Deger("SELECT MAX(miktar) FROM ogrenciler")
        End Function
    End Class

    Public Class verilen_derslerTableAdapter
        Inherits BilsemTableAdapter

        ''' <summary>
        ''' Removes every row with this course name and returns how many were removed.
        ''' </summary>
        Public Function dersegoresil(ByVal ders_adi As String) As Integer
            Return Calistir("DELETE FROM verilen_dersler WHERE ders_adi = ?", ders_adi)
        End Function
    End Class

    ''' <summary>
    ''' Adapters without a body have only the inherited Fill, Insert and tumunusil, on the table
    ''' their class names, here kurum_bilgi1.
    ''' </summary>
    Public Class kurum_bilgi1TableAdapter
        Inherits BilsemTableAdapter
    End Class

    Public Class seviyelerTableAdapter
        Inherits BilsemTableAdapter
    End Class

    Public Class MebbisTableAdapter
        Inherits BilsemTableAdapter
    End Class

    Public Class ogretmenlerTableAdapter
        Inherits BilsemTableAdapter
    End Class

    Public Class ogretmen_dersTableAdapter
        Inherits BilsemTableAdapter
    End Class

    Public Class gruplarTableAdapter
        Inherits BilsemTableAdapter
    End Class

    Public Class atamalarTableAdapter
        Inherits BilsemTableAdapter
    End Class

    Public Class atama_ogrenci_sinifTableAdapter
        Inherits BilsemTableAdapter
    End Class

    Public Class atama_sinif_dersTableAdapter
        Inherits BilsemTableAdapter
    End Class

    Public Class atama_ogretmen_dersTableAdapter
        Inherits BilsemTableAdapter
    End Class

    Public Class atama_ders_adlariTableAdapter
        Inherits BilsemTableAdapter
    End Class

    ' Holds what the designers set; nothing here calls UpdateAll.
    Public Class TableAdapterManager
        Inherits SqliteTableAdapterManager

        ''' <summary>
        ''' These are plain stored properties; setting them opens no file and runs no query.
        ''' </summary>
        Public Property ogrencilerTableAdapter As ogrencilerTableAdapter
        Public Property verilen_derslerTableAdapter As verilen_derslerTableAdapter
        Public Property kurum_bilgi1TableAdapter As kurum_bilgi1TableAdapter
        ''' <summary>
        ''' Typed Object, so any value the designer assigns is kept as is.
        ''' </summary>
        Public Property kurum_bilgiTableAdapter As Object
        Public Property seviyelerTableAdapter As seviyelerTableAdapter
        Public Property MebbisTableAdapter As MebbisTableAdapter
        Public Property ogretmenlerTableAdapter As ogretmenlerTableAdapter
        Public Property ogretmen_dersTableAdapter As ogretmen_dersTableAdapter
        Public Property gruplarTableAdapter As gruplarTableAdapter
        Public Property atamalarTableAdapter As atamalarTableAdapter
        Public Property atama_ogrenci_sinifTableAdapter As atama_ogrenci_sinifTableAdapter
        Public Property atama_sinif_dersTableAdapter As atama_sinif_dersTableAdapter
        Public Property atama_ogretmen_dersTableAdapter As atama_ogretmen_dersTableAdapter
        Public Property atama_ders_adlariTableAdapter As atama_ders_adlariTableAdapter
    End Class

End Namespace
