' The typed DataSet of the timetable database data\peryod.mdb and its TableAdapters (the project's
' own data layer, in place of the generated code; see Veri.vb). Only the members that Form10 calls
' or its designer sets are here.
Public Class peryodDataSet
    Inherits DataSet

    ''' <summary>
    ''' Built at construction in declaration order from the peryod script's CREATE TABLE statements,
    ''' so each table's columns and their order follow that script.
    ''' </summary>
    Public ReadOnly Property GUN_OGRETMEN As DataTable = TabloEkle(Me, "peryod", "GUN_OGRETMEN")
    Public ReadOnly Property GUN_SINIF As DataTable = TabloEkle(Me, "peryod", "GUN_SINIF")
    Public ReadOnly Property OGRETMEN_CARSAF As DataTable = TabloEkle(Me, "peryod", "OGRETMEN_CARSAF")
    Public ReadOnly Property OGRETMEN_HAFTALIK_DERS_PROGRAMI As DataTable = TabloEkle(Me, "peryod", "OGRETMEN_HAFTALIK_DERS_PROGRAMI")
    Public ReadOnly Property RSOD As DataTable = TabloEkle(Me, "peryod", "RSOD")
    Public ReadOnly Property SINIF_CARSAF As DataTable = TabloEkle(Me, "peryod", "SINIF_CARSAF")
    Public ReadOnly Property SINIF_HAFTALIK_DERS_PROGRAMI As DataTable = TabloEkle(Me, "peryod", "SINIF_HAFTALIK_DERS_PROGRAMI")
    Public ReadOnly Property TABLO_ATAMA As DataTable = TabloEkle(Me, "peryod", "TABLO_ATAMA")
    Public ReadOnly Property TABLO_DERS As DataTable = TabloEkle(Me, "peryod", "TABLO_DERS")
    Public ReadOnly Property TABLO_DERS_SAATI_KISITLAMA As DataTable = TabloEkle(Me, "peryod", "TABLO_DERS_SAATI_KISITLAMA")
    Public ReadOnly Property TABLO_DERS_VS_DERS_KISITLAMA As DataTable = TabloEkle(Me, "peryod", "TABLO_DERS_VS_DERS_KISITLAMA")
    Public ReadOnly Property TABLO_GUN As DataTable = TabloEkle(Me, "peryod", "TABLO_GUN")
    Public ReadOnly Property TABLO_OGRETMEN As DataTable = TabloEkle(Me, "peryod", "TABLO_OGRETMEN")
    Public ReadOnly Property TABLO_OGRETMEN_UNVAN As DataTable = TabloEkle(Me, "peryod", "TABLO_OGRETMEN_UNVAN")
    Public ReadOnly Property TABLO_SAAT As DataTable = TabloEkle(Me, "peryod", "TABLO_SAAT")
    Public ReadOnly Property TABLO_SINIF As DataTable = TabloEkle(Me, "peryod", "TABLO_SINIF")
    Public ReadOnly Property TABLO_SINIF_GIRIS_CIKIS As DataTable = TabloEkle(Me, "peryod", "TABLO_SINIF_GIRIS_CIKIS")
    Public ReadOnly Property TABLO_SINIF_KADRO As DataTable = TabloEkle(Me, "peryod", "TABLO_SINIF_KADRO")
    ''' <summary>
    ''' There are nineteen tables in all, and each initializer reads and scans the whole embedded
    ''' script again.
    ''' </summary>
    Public ReadOnly Property TABLO_SOD As DataTable = TabloEkle(Me, "peryod", "TABLO_SOD")
End Class

Namespace peryodDataSetTableAdapters

    ' data\peryod.mdb under the current directory, the file Form10.AtamaEski.vb opens too.
    Public MustInherit Class PeryodTableAdapter
        Inherits SqliteTableAdapter
        ''' <summary>
        ''' Baglan maps the "\" in "data\peryod.mdb" to this system's separator, so on a "/" system
        ''' the file is data/peryod.mdb under the current directory. When the file is missing, the
        ''' data folder is created and the peryod script is run. Whatever the extension, the file is
        ''' opened as a SQLite database.
        ''' </summary>
        Protected Sub New()
            MyBase.New("data\peryod.mdb", "peryod")
        End Sub
    End Class

    ''' <summary>
    ''' Its table is GUN_OGRETMEN, taken from the class name; with no body of its own, this adapter
    ''' offers only Fill, Insert and tumunusil.
    ''' </summary>
    Public Class GUN_OGRETMENTableAdapter
        Inherits PeryodTableAdapter
    End Class

    Public Class GUN_SINIFTableAdapter
        Inherits PeryodTableAdapter
    End Class

    Public Class OGRETMEN_CARSAFTableAdapter
        Inherits PeryodTableAdapter
    End Class

    ''' <summary>
    ''' The class name must stay the table name plus "TableAdapter", since
    ''' OGRETMEN_HAFTALIK_DERS_PROGRAMI is the table all its queries use.
    ''' </summary>
    Public Class OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter
        Inherits PeryodTableAdapter
    End Class

    Public Class RSODTableAdapter
        Inherits PeryodTableAdapter
    End Class

    Public Class SINIF_CARSAFTableAdapter
        Inherits PeryodTableAdapter
    End Class

    Public Class SINIF_HAFTALIK_DERS_PROGRAMITableAdapter
        Inherits PeryodTableAdapter
    End Class

    ''' <summary>
    ''' Insert binds one "?" per value given and names no columns, so a call must pass every column
    ''' of TABLO_ATAMA in table order.
    ''' </summary>
    Public Class TABLO_ATAMATableAdapter
        Inherits PeryodTableAdapter
    End Class

    Public Class TABLO_DERSTableAdapter
        Inherits PeryodTableAdapter
    End Class

    Public Class TABLO_DERS_SAATI_KISITLAMATableAdapter
        Inherits PeryodTableAdapter
    End Class

    Public Class TABLO_DERS_VS_DERS_KISITLAMATableAdapter
        Inherits PeryodTableAdapter
    End Class

    ''' <summary>
    ''' tumunusil empties TABLO_GUN outright and returns the number of rows deleted.
    ''' </summary>
    Public Class TABLO_GUNTableAdapter
        Inherits PeryodTableAdapter
    End Class

    Public Class TABLO_OGRETMENTableAdapter
        Inherits PeryodTableAdapter
    End Class

    Public Class TABLO_OGRETMEN_UNVANTableAdapter
        Inherits PeryodTableAdapter
    End Class

    Public Class TABLO_SAATTableAdapter
        Inherits PeryodTableAdapter
    End Class

    ''' <summary>
    ''' Fill clears the given DataTable first unless ClearBeforeFill is set to False, then adds
    ''' every TABLO_SINIF row and returns the count that the data adapter reports.
    ''' </summary>
    Public Class TABLO_SINIFTableAdapter
        Inherits PeryodTableAdapter
    End Class

    Public Class TABLO_SINIF_GIRIS_CIKISTableAdapter
        Inherits PeryodTableAdapter
    End Class

    Public Class TABLO_SINIF_KADROTableAdapter
        Inherits PeryodTableAdapter
    End Class

    ''' <summary>
    ''' Every call opens and closes its own connection, so an adapter holds no open connection
    ''' between calls.
    ''' </summary>
    Public Class TABLO_SODTableAdapter
        Inherits PeryodTableAdapter
    End Class

    ' Holds what the designer sets; nothing here calls UpdateAll.
    Public Class TableAdapterManager
        Inherits SqliteTableAdapterManager

        ''' <summary>
        ''' Typed Object, so any value can be stored here; the remaining properties each take only
        ''' their own adapter type.
        ''' </summary>
        Public Property CARSAF_SAATTableAdapter As Object
        Public Property GUN_OGRETMENTableAdapter As GUN_OGRETMENTableAdapter
        Public Property GUN_SINIFTableAdapter As GUN_SINIFTableAdapter
        Public Property OGRETMEN_CARSAFTableAdapter As OGRETMEN_CARSAFTableAdapter
        Public Property OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter As OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter
        Public Property RSODTableAdapter As RSODTableAdapter
        Public Property SINIF_CARSAFTableAdapter As SINIF_CARSAFTableAdapter
        Public Property SINIF_HAFTALIK_DERS_PROGRAMITableAdapter As SINIF_HAFTALIK_DERS_PROGRAMITableAdapter
        Public Property TABLO_ATAMATableAdapter As TABLO_ATAMATableAdapter
        Public Property TABLO_DERSTableAdapter As TABLO_DERSTableAdapter
        Public Property TABLO_DERS_SAATI_KISITLAMATableAdapter As TABLO_DERS_SAATI_KISITLAMATableAdapter
        Public Property TABLO_DERS_VS_DERS_KISITLAMATableAdapter As TABLO_DERS_VS_DERS_KISITLAMATableAdapter
        Public Property TABLO_GUNTableAdapter As TABLO_GUNTableAdapter
        Public Property TABLO_OGRETMENTableAdapter As TABLO_OGRETMENTableAdapter
        Public Property TABLO_OGRETMEN_UNVANTableAdapter As TABLO_OGRETMEN_UNVANTableAdapter
        Public Property TABLO_SAATTableAdapter As TABLO_SAATTableAdapter
        Public Property TABLO_SINIFTableAdapter As TABLO_SINIFTableAdapter
        Public Property TABLO_SINIF_GIRIS_CIKISTableAdapter As TABLO_SINIF_GIRIS_CIKISTableAdapter
        Public Property TABLO_SINIF_KADROTableAdapter As TABLO_SINIF_KADROTableAdapter
        ''' <summary>
        ''' UpdateOrder, BackupDataSetBeforeUpdate and Connection come from the base class and, like
        ''' these, are only stored.
        ''' </summary>
        Public Property TABLO_SODTableAdapter As TABLO_SODTableAdapter
    End Class

End Namespace
