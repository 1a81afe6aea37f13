Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("puskesmasDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class puskesmasDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablekartuPengunjung As kartuPengunjungDataTable
    
    Private tableregistrasi As registrasiDataTable
    
    Private tableresep As resepDataTable
    
    Private tablekwitansi As kwitansiDataTable
    
    Private tableSuratRujukan As SuratRujukanDataTable
    
    Private tableSuratSakit As SuratSakitDataTable
    
    Private tableSuratSehat As SuratSehatDataTable
    
    Private tableKunjunganPasien As KunjunganPasienDataTable
    
    Private tablePendapatan As PendapatanDataTable
    
    Private tablePasienBaru As PasienBaruDataTable
    
    Private tableKunjunganHarian As KunjunganHarianDataTable
    
    Private tableObatExpired As ObatExpiredDataTable
    
    Private tableSetoran As SetoranDataTable
    
    Private tableLapResep As LapResepDataTable
    
    Private tablestokObat As stokObatDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("kartuPengunjung")) Is Nothing) Then
                MyBase.Tables.Add(New kartuPengunjungDataTable(ds.Tables("kartuPengunjung")))
            End If
            If (Not (ds.Tables("registrasi")) Is Nothing) Then
                MyBase.Tables.Add(New registrasiDataTable(ds.Tables("registrasi")))
            End If
            If (Not (ds.Tables("resep")) Is Nothing) Then
                MyBase.Tables.Add(New resepDataTable(ds.Tables("resep")))
            End If
            If (Not (ds.Tables("kwitansi")) Is Nothing) Then
                MyBase.Tables.Add(New kwitansiDataTable(ds.Tables("kwitansi")))
            End If
            If (Not (ds.Tables("SuratRujukan")) Is Nothing) Then
                MyBase.Tables.Add(New SuratRujukanDataTable(ds.Tables("SuratRujukan")))
            End If
            If (Not (ds.Tables("SuratSakit")) Is Nothing) Then
                MyBase.Tables.Add(New SuratSakitDataTable(ds.Tables("SuratSakit")))
            End If
            If (Not (ds.Tables("SuratSehat")) Is Nothing) Then
                MyBase.Tables.Add(New SuratSehatDataTable(ds.Tables("SuratSehat")))
            End If
            If (Not (ds.Tables("KunjunganPasien")) Is Nothing) Then
                MyBase.Tables.Add(New KunjunganPasienDataTable(ds.Tables("KunjunganPasien")))
            End If
            If (Not (ds.Tables("Pendapatan")) Is Nothing) Then
                MyBase.Tables.Add(New PendapatanDataTable(ds.Tables("Pendapatan")))
            End If
            If (Not (ds.Tables("PasienBaru")) Is Nothing) Then
                MyBase.Tables.Add(New PasienBaruDataTable(ds.Tables("PasienBaru")))
            End If
            If (Not (ds.Tables("KunjunganHarian")) Is Nothing) Then
                MyBase.Tables.Add(New KunjunganHarianDataTable(ds.Tables("KunjunganHarian")))
            End If
            If (Not (ds.Tables("ObatExpired")) Is Nothing) Then
                MyBase.Tables.Add(New ObatExpiredDataTable(ds.Tables("ObatExpired")))
            End If
            If (Not (ds.Tables("Setoran")) Is Nothing) Then
                MyBase.Tables.Add(New SetoranDataTable(ds.Tables("Setoran")))
            End If
            If (Not (ds.Tables("LapResep")) Is Nothing) Then
                MyBase.Tables.Add(New LapResepDataTable(ds.Tables("LapResep")))
            End If
            If (Not (ds.Tables("stokObat")) Is Nothing) Then
                MyBase.Tables.Add(New stokObatDataTable(ds.Tables("stokObat")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property kartuPengunjung() As kartuPengunjungDataTable
        Get
            Return Me.tablekartuPengunjung
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property registrasi() As registrasiDataTable
        Get
            Return Me.tableregistrasi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property resep() As resepDataTable
        Get
            Return Me.tableresep
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property kwitansi() As kwitansiDataTable
        Get
            Return Me.tablekwitansi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SuratRujukan() As SuratRujukanDataTable
        Get
            Return Me.tableSuratRujukan
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SuratSakit() As SuratSakitDataTable
        Get
            Return Me.tableSuratSakit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SuratSehat() As SuratSehatDataTable
        Get
            Return Me.tableSuratSehat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KunjunganPasien() As KunjunganPasienDataTable
        Get
            Return Me.tableKunjunganPasien
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Pendapatan() As PendapatanDataTable
        Get
            Return Me.tablePendapatan
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PasienBaru() As PasienBaruDataTable
        Get
            Return Me.tablePasienBaru
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KunjunganHarian() As KunjunganHarianDataTable
        Get
            Return Me.tableKunjunganHarian
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ObatExpired() As ObatExpiredDataTable
        Get
            Return Me.tableObatExpired
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Setoran() As SetoranDataTable
        Get
            Return Me.tableSetoran
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LapResep() As LapResepDataTable
        Get
            Return Me.tableLapResep
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property stokObat() As stokObatDataTable
        Get
            Return Me.tablestokObat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As puskesmasDataSet = CType(MyBase.Clone,puskesmasDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("kartuPengunjung")) Is Nothing) Then
                MyBase.Tables.Add(New kartuPengunjungDataTable(ds.Tables("kartuPengunjung")))
            End If
            If (Not (ds.Tables("registrasi")) Is Nothing) Then
                MyBase.Tables.Add(New registrasiDataTable(ds.Tables("registrasi")))
            End If
            If (Not (ds.Tables("resep")) Is Nothing) Then
                MyBase.Tables.Add(New resepDataTable(ds.Tables("resep")))
            End If
            If (Not (ds.Tables("kwitansi")) Is Nothing) Then
                MyBase.Tables.Add(New kwitansiDataTable(ds.Tables("kwitansi")))
            End If
            If (Not (ds.Tables("SuratRujukan")) Is Nothing) Then
                MyBase.Tables.Add(New SuratRujukanDataTable(ds.Tables("SuratRujukan")))
            End If
            If (Not (ds.Tables("SuratSakit")) Is Nothing) Then
                MyBase.Tables.Add(New SuratSakitDataTable(ds.Tables("SuratSakit")))
            End If
            If (Not (ds.Tables("SuratSehat")) Is Nothing) Then
                MyBase.Tables.Add(New SuratSehatDataTable(ds.Tables("SuratSehat")))
            End If
            If (Not (ds.Tables("KunjunganPasien")) Is Nothing) Then
                MyBase.Tables.Add(New KunjunganPasienDataTable(ds.Tables("KunjunganPasien")))
            End If
            If (Not (ds.Tables("Pendapatan")) Is Nothing) Then
                MyBase.Tables.Add(New PendapatanDataTable(ds.Tables("Pendapatan")))
            End If
            If (Not (ds.Tables("PasienBaru")) Is Nothing) Then
                MyBase.Tables.Add(New PasienBaruDataTable(ds.Tables("PasienBaru")))
            End If
            If (Not (ds.Tables("KunjunganHarian")) Is Nothing) Then
                MyBase.Tables.Add(New KunjunganHarianDataTable(ds.Tables("KunjunganHarian")))
            End If
            If (Not (ds.Tables("ObatExpired")) Is Nothing) Then
                MyBase.Tables.Add(New ObatExpiredDataTable(ds.Tables("ObatExpired")))
            End If
            If (Not (ds.Tables("Setoran")) Is Nothing) Then
                MyBase.Tables.Add(New SetoranDataTable(ds.Tables("Setoran")))
            End If
            If (Not (ds.Tables("LapResep")) Is Nothing) Then
                MyBase.Tables.Add(New LapResepDataTable(ds.Tables("LapResep")))
            End If
            If (Not (ds.Tables("stokObat")) Is Nothing) Then
                MyBase.Tables.Add(New stokObatDataTable(ds.Tables("stokObat")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablekartuPengunjung = CType(MyBase.Tables("kartuPengunjung"),kartuPengunjungDataTable)
        If (initTable = true) Then
            If (Not (Me.tablekartuPengunjung) Is Nothing) Then
                Me.tablekartuPengunjung.InitVars
            End If
        End If
        Me.tableregistrasi = CType(MyBase.Tables("registrasi"),registrasiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableregistrasi) Is Nothing) Then
                Me.tableregistrasi.InitVars
            End If
        End If
        Me.tableresep = CType(MyBase.Tables("resep"),resepDataTable)
        If (initTable = true) Then
            If (Not (Me.tableresep) Is Nothing) Then
                Me.tableresep.InitVars
            End If
        End If
        Me.tablekwitansi = CType(MyBase.Tables("kwitansi"),kwitansiDataTable)
        If (initTable = true) Then
            If (Not (Me.tablekwitansi) Is Nothing) Then
                Me.tablekwitansi.InitVars
            End If
        End If
        Me.tableSuratRujukan = CType(MyBase.Tables("SuratRujukan"),SuratRujukanDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSuratRujukan) Is Nothing) Then
                Me.tableSuratRujukan.InitVars
            End If
        End If
        Me.tableSuratSakit = CType(MyBase.Tables("SuratSakit"),SuratSakitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSuratSakit) Is Nothing) Then
                Me.tableSuratSakit.InitVars
            End If
        End If
        Me.tableSuratSehat = CType(MyBase.Tables("SuratSehat"),SuratSehatDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSuratSehat) Is Nothing) Then
                Me.tableSuratSehat.InitVars
            End If
        End If
        Me.tableKunjunganPasien = CType(MyBase.Tables("KunjunganPasien"),KunjunganPasienDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKunjunganPasien) Is Nothing) Then
                Me.tableKunjunganPasien.InitVars
            End If
        End If
        Me.tablePendapatan = CType(MyBase.Tables("Pendapatan"),PendapatanDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePendapatan) Is Nothing) Then
                Me.tablePendapatan.InitVars
            End If
        End If
        Me.tablePasienBaru = CType(MyBase.Tables("PasienBaru"),PasienBaruDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePasienBaru) Is Nothing) Then
                Me.tablePasienBaru.InitVars
            End If
        End If
        Me.tableKunjunganHarian = CType(MyBase.Tables("KunjunganHarian"),KunjunganHarianDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKunjunganHarian) Is Nothing) Then
                Me.tableKunjunganHarian.InitVars
            End If
        End If
        Me.tableObatExpired = CType(MyBase.Tables("ObatExpired"),ObatExpiredDataTable)
        If (initTable = true) Then
            If (Not (Me.tableObatExpired) Is Nothing) Then
                Me.tableObatExpired.InitVars
            End If
        End If
        Me.tableSetoran = CType(MyBase.Tables("Setoran"),SetoranDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSetoran) Is Nothing) Then
                Me.tableSetoran.InitVars
            End If
        End If
        Me.tableLapResep = CType(MyBase.Tables("LapResep"),LapResepDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLapResep) Is Nothing) Then
                Me.tableLapResep.InitVars
            End If
        End If
        Me.tablestokObat = CType(MyBase.Tables("stokObat"),stokObatDataTable)
        If (initTable = true) Then
            If (Not (Me.tablestokObat) Is Nothing) Then
                Me.tablestokObat.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "puskesmasDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/puskesmasDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablekartuPengunjung = New kartuPengunjungDataTable()
        MyBase.Tables.Add(Me.tablekartuPengunjung)
        Me.tableregistrasi = New registrasiDataTable()
        MyBase.Tables.Add(Me.tableregistrasi)
        Me.tableresep = New resepDataTable()
        MyBase.Tables.Add(Me.tableresep)
        Me.tablekwitansi = New kwitansiDataTable()
        MyBase.Tables.Add(Me.tablekwitansi)
        Me.tableSuratRujukan = New SuratRujukanDataTable()
        MyBase.Tables.Add(Me.tableSuratRujukan)
        Me.tableSuratSakit = New SuratSakitDataTable()
        MyBase.Tables.Add(Me.tableSuratSakit)
        Me.tableSuratSehat = New SuratSehatDataTable()
        MyBase.Tables.Add(Me.tableSuratSehat)
        Me.tableKunjunganPasien = New KunjunganPasienDataTable()
        MyBase.Tables.Add(Me.tableKunjunganPasien)
        Me.tablePendapatan = New PendapatanDataTable()
        MyBase.Tables.Add(Me.tablePendapatan)
        Me.tablePasienBaru = New PasienBaruDataTable()
        MyBase.Tables.Add(Me.tablePasienBaru)
        Me.tableKunjunganHarian = New KunjunganHarianDataTable()
        MyBase.Tables.Add(Me.tableKunjunganHarian)
        Me.tableObatExpired = New ObatExpiredDataTable()
        MyBase.Tables.Add(Me.tableObatExpired)
        Me.tableSetoran = New SetoranDataTable()
        MyBase.Tables.Add(Me.tableSetoran)
        Me.tableLapResep = New LapResepDataTable()
        MyBase.Tables.Add(Me.tableLapResep)
        Me.tablestokObat = New stokObatDataTable()
        MyBase.Tables.Add(Me.tablestokObat)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializekartuPengunjung() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeregistrasi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeresep() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializekwitansi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSuratRujukan() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSuratSakit() As Boolean
        Return false
    End Function
    
End Class
