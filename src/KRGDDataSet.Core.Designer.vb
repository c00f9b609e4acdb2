Option Strict Off
Option Explicit On

'''<summary>
'''Typisiertes DataSet der SQL-Server-Datenbank KRGD (My.Settings.KRGDConnectionString): Tabellen KR, V und W.
'''</summary>
Partial Public Class KRGDDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableKR As KRDataTable
    
    Private tableV As VDataTable
    
    Private tableW As WDataTable
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Public ReadOnly Property KR() As KRDataTable
        Get
            Return Me.tableKR
        End Get
    End Property
    
    Public ReadOnly Property V() As VDataTable
        Get
            Return Me.tableV
        End Get
    End Property
    
    Public ReadOnly Property W() As WDataTable
        Get
            Return Me.tableW
        End Get
    End Property
    
    Private Sub InitClass()
        Me.DataSetName = "KRGDDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/KRGDDataSet.xsd"
        Me.EnforceConstraints = true
        Me.tableKR = New KRDataTable()
        MyBase.Tables.Add(Me.tableKR)
        Me.tableV = New VDataTable()
        MyBase.Tables.Add(Me.tableV)
        Me.tableW = New WDataTable()
        MyBase.Tables.Add(Me.tableW)
    End Sub
    
    Public Delegate Sub WRowChangeEventHandler(ByVal sender As Object, ByVal e As WRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class KRDataTable
        Inherits Global.System.Data.TypedTableBase(Of KRRow)
        
        Private columnKRID As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnVorname As Global.System.Data.DataColumn
        
        Private columnGruppe As Global.System.Data.DataColumn
        
        Private columnLand As Global.System.Data.DataColumn
        
        Private columnBezirk As Global.System.Data.DataColumn
        
        Private columnLizenz As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "KR"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property KRIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKRID
            End Get
        End Property
        
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        Public ReadOnly Property VornameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVorname
            End Get
        End Property
        
        Public ReadOnly Property GruppeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGruppe
            End Get
        End Property
        
        Public ReadOnly Property LandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLand
            End Get
        End Property
        
        Public ReadOnly Property BezirkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBezirk
            End Get
        End Property
        
        Public ReadOnly Property LizenzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLizenz
            End Get
        End Property
        
        Private Sub InitClass()
            Me.columnKRID = New Global.System.Data.DataColumn("KRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKRID)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnVorname = New Global.System.Data.DataColumn("Vorname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVorname)
            Me.columnGruppe = New Global.System.Data.DataColumn("Gruppe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGruppe)
            Me.columnLand = New Global.System.Data.DataColumn("Land", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLand)
            Me.columnBezirk = New Global.System.Data.DataColumn("Bezirk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBezirk)
            Me.columnLizenz = New Global.System.Data.DataColumn("Lizenz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLizenz)
            Me.columnKRID.AllowDBNull = false
            Me.columnName.AllowDBNull = false
            Me.columnVorname.AllowDBNull = false
            Me.columnGruppe.AllowDBNull = false
            Me.columnLand.AllowDBNull = false
            Me.columnBezirk.AllowDBNull = false
            Me.columnLizenz.AllowDBNull = false
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KRRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KRRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class VDataTable
        Inherits Global.System.Data.TypedTableBase(Of VRow)
        
        Private columnVID As Global.System.Data.DataColumn
        
        Private columnDatum As Global.System.Data.DataColumn
        
        Private columnVeranstaltung As Global.System.Data.DataColumn
        
        Private columnKlasse As Global.System.Data.DataColumn
        
        Private columnNiveau As Global.System.Data.DataColumn
        
        Private columnOrt As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "V"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property VIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVID
            End Get
        End Property
        
        Public ReadOnly Property DatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatum
            End Get
        End Property
        
        Public ReadOnly Property VeranstaltungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVeranstaltung
            End Get
        End Property
        
        Public ReadOnly Property KlasseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKlasse
            End Get
        End Property
        
        Public ReadOnly Property NiveauColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNiveau
            End Get
        End Property
        
        Public ReadOnly Property OrtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrt
            End Get
        End Property
        
        Private Sub InitClass()
            Me.columnVID = New Global.System.Data.DataColumn("VID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVID)
            Me.columnDatum = New Global.System.Data.DataColumn("Datum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum)
            Me.columnVeranstaltung = New Global.System.Data.DataColumn("Veranstaltung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVeranstaltung)
            Me.columnKlasse = New Global.System.Data.DataColumn("Klasse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKlasse)
            Me.columnNiveau = New Global.System.Data.DataColumn("Niveau", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNiveau)
            Me.columnOrt = New Global.System.Data.DataColumn("Ort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrt)
            Me.columnVID.AllowDBNull = false
            Me.columnDatum.AllowDBNull = false
            Me.columnVeranstaltung.AllowDBNull = false
            Me.columnKlasse.AllowDBNull = false
            Me.columnNiveau.AllowDBNull = false
            Me.columnOrt.AllowDBNull = false
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VRow)
        End Function
    End Class
    
    Partial Public Class WDataTable
        Inherits Global.System.Data.TypedTableBase(Of WRow)
        
        Public Event WRowChanging As WRowChangeEventHandler
        
        Public Sub New()
            MyBase.New
            Me.TableName = "W"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property VIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVID
            End Get
        End Property
        
        Public ReadOnly Property KRIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKRID
            End Get
        End Property
        
        Public ReadOnly Property BeobachterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeobachter
            End Get
        End Property
        
        Public ReadOnly Property HKR_FPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_FP
            End Get
        End Property
        
        Public ReadOnly Property HKR_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F
            End Get
        End Property
        
        Public ReadOnly Property HKR_LFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_LF
            End Get
        End Property
        
        Public ReadOnly Property HKR_MFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_MF
            End Get
        End Property
        
        Public ReadOnly Property HKR_SFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_SF
            End Get
        End Property
        
        Public ReadOnly Property HKR_Z_MColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_Z_M
            End Get
        End Property
        
        Public ReadOnly Property HKR_Z_SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_Z_S
            End Get
        End Property
        
        Public ReadOnly Property HKR_FP_ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_FP_Z
            End Get
        End Property
        
        Public ReadOnly Property HKR_KColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_K
            End Get
        End Property
        
        Public ReadOnly Property HKR_LKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_LK
            End Get
        End Property
        
        Public ReadOnly Property HKR_NKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_NK
            End Get
        End Property
        
        Public ReadOnly Property HKR_SKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_SK
            End Get
        End Property
        
        Public ReadOnly Property HKR_K_ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_K_Z
            End Get
        End Property
        
        Public ReadOnly Property HKR_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_A
            End Get
        End Property
        
        Public ReadOnly Property HKR_A_ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_A_Z
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_NKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_NK
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_KNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_KN
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_KYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_KY
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_YKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_YK
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_YWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_YW
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_WYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_WY
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_WIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_WI
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_IWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_IW
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_NYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_NY
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_YNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_YN
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_KWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_KW
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_WKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_WK
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_YIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_YI
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_IYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_IY
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_NWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_NW
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_WNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_WN
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_KIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_KI
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_IKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_IK
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_NIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_NI
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_INColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_IN
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_KAESHIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_KAESHI
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_NSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_NS
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_SNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_SN
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_NS_RolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_NS_Rol
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_NS_FAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_NS_FA
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_NS_DefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_NS_Def
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_NS_GriffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_NS_Griff
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_NS_MRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_NS_MR
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_NS_SonstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_NS_Sonst
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_SN_RolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_SN_Rol
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_SN_FAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_SN_FA
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_SN_DefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_SN_Def
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_SN_GriffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_SN_Griff
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_SN_MRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_SN_MR
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_SN_SonstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_SN_Sonst
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_NHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_NH
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_HNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_HN
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_NH_DivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_NH_Div
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_NH_KawaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_NH_Kawa
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_NH_UnsportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_NH_Unsport
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_NH_SonstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_NH_Sonst
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_HN_DivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_HN_Div
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_HN_KawaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_HN_Kawa
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_HN_UnsportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_HN_Unsport
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_HN_SonstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_HN_Sonst
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_MColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_M
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_M_ZFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_M_ZF
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_M_ZSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_M_ZS
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_M_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_M_F
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_OColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_O
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_O_ZFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_O_ZF
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_O_ZSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_O_ZS
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_O_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_O_F
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_TColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_T
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_T_ZFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_T_ZF
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_T_ZSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_T_ZS
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_T_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_T_F
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_INOUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_INOUT
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_OUTINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_OUTIN
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_FORMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_FORM
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_FORM_HZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_FORM_HZ
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_FORM_KLORDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_FORM_KLORD
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_FORM_AUFMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_FORM_AUFM
            End Get
        End Property
        
        Public ReadOnly Property HKR_F_FORM_SonstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHKR_F_FORM_Sonst
            End Get
        End Property
        
        Public ReadOnly Property AR_FPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_FP
            End Get
        End Property
        
        Public ReadOnly Property AR_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F
            End Get
        End Property
        
        Public ReadOnly Property AR_LFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_LF
            End Get
        End Property
        
        Public ReadOnly Property AR_MFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_MF
            End Get
        End Property
        
        Public ReadOnly Property AR_SFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_SF
            End Get
        End Property
        
        Public ReadOnly Property AR_Z_MColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_Z_M
            End Get
        End Property
        
        Public ReadOnly Property AR_Z_SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_Z_S
            End Get
        End Property
        
        Public ReadOnly Property AR_FP_ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_FP_Z
            End Get
        End Property
        
        Public ReadOnly Property AR_KColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_K
            End Get
        End Property
        
        Public ReadOnly Property AR_LKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_LK
            End Get
        End Property
        
        Public ReadOnly Property AR_NKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_NK
            End Get
        End Property
        
        Public ReadOnly Property AR_SKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_SK
            End Get
        End Property
        
        Public ReadOnly Property AR_K_ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_K_Z
            End Get
        End Property
        
        Public ReadOnly Property AR_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_A
            End Get
        End Property
        
        Public ReadOnly Property AR_A_ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_A_Z
            End Get
        End Property
        
        Public ReadOnly Property AR_F_NKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_NK
            End Get
        End Property
        
        Public ReadOnly Property AR_F_KNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_KN
            End Get
        End Property
        
        Public ReadOnly Property AR_F_KYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_KY
            End Get
        End Property
        
        Public ReadOnly Property AR_F_YKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_YK
            End Get
        End Property
        
        Public ReadOnly Property AR_F_YWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_YW
            End Get
        End Property
        
        Public ReadOnly Property AR_F_WYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_WY
            End Get
        End Property
        
        Public ReadOnly Property AR_F_WIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_WI
            End Get
        End Property
        
        Public ReadOnly Property AR_F_IWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_IW
            End Get
        End Property
        
        Public ReadOnly Property AR_F_NYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_NY
            End Get
        End Property
        
        Public ReadOnly Property AR_F_YNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_YN
            End Get
        End Property
        
        Public ReadOnly Property AR_F_KWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_KW
            End Get
        End Property
        
        Public ReadOnly Property AR_F_WKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_WK
            End Get
        End Property
        
        Public ReadOnly Property AR_F_YIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_YI
            End Get
        End Property
        
        Public ReadOnly Property AR_F_IYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_IY
            End Get
        End Property
        
        Public ReadOnly Property AR_F_NWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_NW
            End Get
        End Property
        
        Public ReadOnly Property AR_F_WNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_WN
            End Get
        End Property
        
        Public ReadOnly Property AR_F_KIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_KI
            End Get
        End Property
        
        Public ReadOnly Property AR_F_IKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_IK
            End Get
        End Property
        
        Public ReadOnly Property AR_F_NIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_NI
            End Get
        End Property
        
        Public ReadOnly Property AR_F_INColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_IN
            End Get
        End Property
        
        Public ReadOnly Property AR_F_KAESHIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_KAESHI
            End Get
        End Property
        
        Public ReadOnly Property AR_F_NSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_NS
            End Get
        End Property
        
        Public ReadOnly Property AR_F_SNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_SN
            End Get
        End Property
        
        Public ReadOnly Property AR_F_NS_RolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_NS_Rol
            End Get
        End Property
        
        Public ReadOnly Property AR_F_NS_FAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_NS_FA
            End Get
        End Property
        
        Public ReadOnly Property AR_F_NS_DefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_NS_Def
            End Get
        End Property
        
        Public ReadOnly Property AR_F_NS_GriffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_NS_Griff
            End Get
        End Property
        
        Public ReadOnly Property AR_F_NS_MRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_NS_MR
            End Get
        End Property
        
        Public ReadOnly Property AR_F_NS_SonstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_NS_Sonst
            End Get
        End Property
        
        Public ReadOnly Property AR_F_SN_RolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_SN_Rol
            End Get
        End Property
        
        Public ReadOnly Property AR_F_SN_FAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_SN_FA
            End Get
        End Property
        
        Public ReadOnly Property AR_F_SN_DefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_SN_Def
            End Get
        End Property
        
        Public ReadOnly Property AR_F_SN_GriffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_SN_Griff
            End Get
        End Property
        
        Public ReadOnly Property AR_F_SN_MRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_SN_MR
            End Get
        End Property
        
        Public ReadOnly Property AR_F_SN_SonstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_SN_Sonst
            End Get
        End Property
        
        Public ReadOnly Property AR_F_NHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_NH
            End Get
        End Property
        
        Public ReadOnly Property AR_F_HNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_HN
            End Get
        End Property
        
        Public ReadOnly Property AR_F_NH_DivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_NH_Div
            End Get
        End Property
        
        Public ReadOnly Property AR_F_NH_KawaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_NH_Kawa
            End Get
        End Property
        
        Public ReadOnly Property AR_F_NH_UnsportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_NH_Unsport
            End Get
        End Property
        
        Public ReadOnly Property AR_F_NH_SonstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_NH_Sonst
            End Get
        End Property
        
        Public ReadOnly Property AR_F_HN_DivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_HN_Div
            End Get
        End Property
        
        Public ReadOnly Property AR_F_HN_KawaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_HN_Kawa
            End Get
        End Property
        
        Public ReadOnly Property AR_F_HN_UnsportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_HN_Unsport
            End Get
        End Property
        
        Public ReadOnly Property AR_F_HN_SonstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_HN_Sonst
            End Get
        End Property
        
        Public ReadOnly Property AR_F_MColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_M
            End Get
        End Property
        
        Public ReadOnly Property AR_F_M_ZFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_M_ZF
            End Get
        End Property
        
        Public ReadOnly Property AR_F_M_ZSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_M_ZS
            End Get
        End Property
        
        Public ReadOnly Property AR_F_M_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_M_F
            End Get
        End Property
        
        Public ReadOnly Property AR_F_OColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_O
            End Get
        End Property
        
        Public ReadOnly Property AR_F_O_ZFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_O_ZF
            End Get
        End Property
        
        Public ReadOnly Property AR_F_O_ZSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_O_ZS
            End Get
        End Property
        
        Public ReadOnly Property AR_F_O_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_O_F
            End Get
        End Property
        
        Public ReadOnly Property AR_F_TColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_T
            End Get
        End Property
        
        Public ReadOnly Property AR_F_T_ZFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_T_ZF
            End Get
        End Property
        
        Public ReadOnly Property AR_F_T_ZSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_T_ZS
            End Get
        End Property
        
        Public ReadOnly Property AR_F_T_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_T_F
            End Get
        End Property
        
        Public ReadOnly Property AR_F_INOUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_INOUT
            End Get
        End Property
        
        Public ReadOnly Property AR_F_OUTINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_OUTIN
            End Get
        End Property
        
        Public ReadOnly Property AR_F_FORMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_FORM
            End Get
        End Property
        
        Public ReadOnly Property AR_F_FORM_HZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_FORM_HZ
            End Get
        End Property
        
        Public ReadOnly Property AR_F_FORM_KLORDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_FORM_KLORD
            End Get
        End Property
        
        Public ReadOnly Property AR_F_FORM_AUFMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_FORM_AUFM
            End Get
        End Property
        
        Public ReadOnly Property AR_F_FORM_SonstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_F_FORM_Sonst
            End Get
        End Property
        
        Public ReadOnly Property GES_FPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_FP
            End Get
        End Property
        
        Public ReadOnly Property GES_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F
            End Get
        End Property
        
        Public ReadOnly Property GES_LFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_LF
            End Get
        End Property
        
        Public ReadOnly Property GES_MFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_MF
            End Get
        End Property
        
        Public ReadOnly Property GES_SFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_SF
            End Get
        End Property
        
        Public ReadOnly Property GES_Z_MColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_Z_M
            End Get
        End Property
        
        Public ReadOnly Property GES_Z_SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_Z_S
            End Get
        End Property
        
        Public ReadOnly Property GES_FP_ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_FP_Z
            End Get
        End Property
        
        Public ReadOnly Property GES_KColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_K
            End Get
        End Property
        
        Public ReadOnly Property GES_LKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_LK
            End Get
        End Property
        
        Public ReadOnly Property GES_NKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_NK
            End Get
        End Property
        
        Public ReadOnly Property GES_SKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_SK
            End Get
        End Property
        
        Public ReadOnly Property GES_FP_KColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_FP_K
            End Get
        End Property
        
        Public ReadOnly Property GES_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_A
            End Get
        End Property
        
        Public ReadOnly Property GES_A_ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_A_Z
            End Get
        End Property
        
        Public ReadOnly Property GES_F_NKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_NK
            End Get
        End Property
        
        Public ReadOnly Property GES_F_KNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_KN
            End Get
        End Property
        
        Public ReadOnly Property GES_F_KYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_KY
            End Get
        End Property
        
        Public ReadOnly Property GES_F_YKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_YK
            End Get
        End Property
        
        Public ReadOnly Property GES_F_YWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_YW
            End Get
        End Property
        
        Public ReadOnly Property GES_F_WYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_WY
            End Get
        End Property
        
        Public ReadOnly Property GES_F_WIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_WI
            End Get
        End Property
        
        Public ReadOnly Property GES_F_IWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_IW
            End Get
        End Property
        
        Public ReadOnly Property GES_F_NYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_NY
            End Get
        End Property
        
        Public ReadOnly Property GES_F_YNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_YN
            End Get
        End Property
        
        Public ReadOnly Property GES_F_KWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_KW
            End Get
        End Property
        
        Public ReadOnly Property GES_F_WKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_WK
            End Get
        End Property
        
        Public ReadOnly Property GES_F_YIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_YI
            End Get
        End Property
        
        Public ReadOnly Property GES_F_IYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_IY
            End Get
        End Property
        
        Public ReadOnly Property GES_F_NWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_NW
            End Get
        End Property
        
        Public ReadOnly Property GES_F_WNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_WN
            End Get
        End Property
        
        Public ReadOnly Property GES_F_KIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_KI
            End Get
        End Property
        
        Public ReadOnly Property GES_F_IKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_IK
            End Get
        End Property
        
        Public ReadOnly Property GES_F_NIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_NI
            End Get
        End Property
        
        Public ReadOnly Property GES_F_INColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_IN
            End Get
        End Property
        
        Public ReadOnly Property GES_F_KAESHIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_KAESHI
            End Get
        End Property
        
        Public ReadOnly Property GES_F_NSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_NS
            End Get
        End Property
        
        Public ReadOnly Property GES_F_SNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_SN
            End Get
        End Property
        
        Public ReadOnly Property GES_F_NS_RolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_NS_Rol
            End Get
        End Property
        
        Public ReadOnly Property GES_F_NS_FAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_NS_FA
            End Get
        End Property
        
        Public ReadOnly Property GES_F_NS_DefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_NS_Def
            End Get
        End Property
        
        Public ReadOnly Property GES_F_NS_GriffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_NS_Griff
            End Get
        End Property
        
        Public ReadOnly Property GES_F_NS_MRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_NS_MR
            End Get
        End Property
        
        Public ReadOnly Property GES_F_NS_SonstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_NS_Sonst
            End Get
        End Property
        
        Public ReadOnly Property GES_F_SN_RolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_SN_Rol
            End Get
        End Property
        
        Public ReadOnly Property GES_F_SN_FAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_SN_FA
            End Get
        End Property
        
        Public ReadOnly Property GES_F_SN_DefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_SN_Def
            End Get
        End Property
        
        Public ReadOnly Property GES_F_SN_GriffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_SN_Griff
            End Get
        End Property
        
        Public ReadOnly Property GES_F_SN_MRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_SN_MR
            End Get
        End Property
        
        Public ReadOnly Property GES_F_SN_SonstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_SN_Sonst
            End Get
        End Property
        
        Public ReadOnly Property GES_F_NHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_NH
            End Get
        End Property
        
        Public ReadOnly Property GES_F_HNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_HN
            End Get
        End Property
        
        Public ReadOnly Property GES_F_NH_DivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_NH_Div
            End Get
        End Property
        
        Public ReadOnly Property GES_F_NH_KawaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_NH_Kawa
            End Get
        End Property
        
        Public ReadOnly Property GES_F_NH_UnsportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_NH_Unsport
            End Get
        End Property
        
        Public ReadOnly Property GES_F_NH_SonstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_NH_Sonst
            End Get
        End Property
        
        Public ReadOnly Property GES_F_HN_DivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_HN_Div
            End Get
        End Property
        
        Public ReadOnly Property GES_F_HN_KawaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_HN_Kawa
            End Get
        End Property
        
        Public ReadOnly Property GES_F_HN_UnsportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_HN_Unsport
            End Get
        End Property
        
        Public ReadOnly Property GES_F_HN_SonstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_HN_Sonst
            End Get
        End Property
        
        Public ReadOnly Property GES_F_MColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_M
            End Get
        End Property
        
        Public ReadOnly Property GES_F_M_ZFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_M_ZF
            End Get
        End Property
        
        Public ReadOnly Property GES_F_M_ZSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_M_ZS
            End Get
        End Property
        
        Public ReadOnly Property GES_F_M_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_M_F
            End Get
        End Property
        
        Public ReadOnly Property GES_F_OColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_O
            End Get
        End Property
        
        Public ReadOnly Property GES_F_O_ZFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_O_ZF
            End Get
        End Property
        
        Public ReadOnly Property GES_F_O_ZSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_O_ZS
            End Get
        End Property
        
        Public ReadOnly Property GES_F_O_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_O_F
            End Get
        End Property
        
        Public ReadOnly Property GES_F_TColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_T
            End Get
        End Property
        
        Public ReadOnly Property GES_F_T_ZFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_T_ZF
            End Get
        End Property
        
        Public ReadOnly Property GES_F_T_ZSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_T_ZS
            End Get
        End Property
        
        Public ReadOnly Property GES_F_T_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_T_F
            End Get
        End Property
        
        Public ReadOnly Property GES_F_INOUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_INOUT
            End Get
        End Property
        
        Public ReadOnly Property GES_F_OUTINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_OUTIN
            End Get
        End Property
        
        Public ReadOnly Property GES_F_FORMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_FORM
            End Get
        End Property
        
        Public ReadOnly Property GES_F_FORM_HZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_FORM_HZ
            End Get
        End Property
        
        Public ReadOnly Property GES_S_FORM_KLORDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_S_FORM_KLORD
            End Get
        End Property
        
        Public ReadOnly Property GES_F_FORM_AUFMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_FORM_AUFM
            End Get
        End Property
        
        Public ReadOnly Property GES_F_FORM_SonstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGES_F_FORM_Sonst
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class WRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As WRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As WRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As WRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
