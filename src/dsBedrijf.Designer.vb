Option Strict Off
Option Explicit On

<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("dsBedrijf"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class dsBedrijf
    Inherits System.Data.DataSet
    
    Private tableCustomer As CustomerDataTable
    
    Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Customer")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerDataTable(ds.Tables("Customer")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Customer() As CustomerDataTable
        Get
            Return Me.tableCustomer
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.BrowsableAttribute(true),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As dsBedrijf = CType(MyBase.Clone,dsBedrijf)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("Customer")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerDataTable(ds.Tables("Customer")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCustomer = CType(MyBase.Tables("Customer"),CustomerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomer) Is Nothing) Then
                Me.tableCustomer.InitVars
            End If
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsBedrijf"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsBedrijf.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCustomer = New CustomerDataTable
        MyBase.Tables.Add(Me.tableCustomer)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCustomer() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsBedrijf = New dsBedrijf
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
            Try 
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    Public Delegate Sub CustomerRowChangeEventHandler(ByVal sender As Object, ByVal e As CustomerRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class CustomerDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        Private columnInstallatienummer As System.Data.DataColumn
        
        Private columnBedrijf As System.Data.DataColumn
        
        Private columnContactpersoon As System.Data.DataColumn
        
        Private columnStraat As System.Data.DataColumn
        
        Private columnPostcode As System.Data.DataColumn
        
        Private columnTechnieker As System.Data.DataColumn
        
        Private columnReferentie As System.Data.DataColumn
        
        Private columnNummer As System.Data.DataColumn
        
        Private columnGemeente As System.Data.DataColumn
        
        Private columnDatumOnderhoud As System.Data.DataColumn
        
        Private columnReferentienummer As System.Data.DataColumn
        
        Private columnEvenementen As System.Data.DataColumn
        
        Private columnBatterijMeetWaarde As System.Data.DataColumn
        
        Private columnProgrammatie As System.Data.DataColumn
        
        Private columnSirenetijd As System.Data.DataColumn
        
        Private columnSirenetoon As System.Data.DataColumn
        
        Private columnPolariteit As System.Data.DataColumn
        
        Private columnBatterijtest As System.Data.DataColumn
        
        Private columnBatterijfoutdetectie As System.Data.DataColumn
        
        Private columnRemotestactiveren As System.Data.DataColumn
        
        Private columnBatterijtestfrequentie As System.Data.DataColumn
        
        Private columnSiemensmeting As System.Data.DataColumn
        
        Private columnHoldoffmeting As System.Data.DataColumn
        
        Private columnGeluidstest As System.Data.DataColumn
        
        Private columnTampertest As System.Data.DataColumn
        
        Private columnGeluidtesttijd As System.Data.DataColumn
        
        Private columnTampertesttijd As System.Data.DataColumn
        
        Private columnFirmware As System.Data.DataColumn
        
        Private columnGebalanceerd As System.Data.DataColumn
        
        Private columnShowPolariteit As System.Data.DataColumn
        
        Private columnShowTriggerPolariteit As System.Data.DataColumn
        
        Private columnBatterijMaandTeller As System.Data.DataColumn
        
        Private columnEvenmententeller As System.Data.DataColumn
        
        Private columnEvenementUur As System.Data.DataColumn
        
        Private columnEvenementDag As System.Data.DataColumn
        
        Private columnEvenementWeek As System.Data.DataColumn
        
        Private columnEvenementMin As System.Data.DataColumn
        
        Private columnEvenementNr As System.Data.DataColumn
        
        Private columnEvenementSiemens As System.Data.DataColumn
        
        Private columnActieEvenement As System.Data.DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Customer"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InstallatienummerColumn() As System.Data.DataColumn
            Get
                Return Me.columnInstallatienummer
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BedrijfColumn() As System.Data.DataColumn
            Get
                Return Me.columnBedrijf
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactpersoonColumn() As System.Data.DataColumn
            Get
                Return Me.columnContactpersoon
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StraatColumn() As System.Data.DataColumn
            Get
                Return Me.columnStraat
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostcodeColumn() As System.Data.DataColumn
            Get
                Return Me.columnPostcode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TechniekerColumn() As System.Data.DataColumn
            Get
                Return Me.columnTechnieker
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReferentieColumn() As System.Data.DataColumn
            Get
                Return Me.columnReferentie
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NummerColumn() As System.Data.DataColumn
            Get
                Return Me.columnNummer
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GemeenteColumn() As System.Data.DataColumn
            Get
                Return Me.columnGemeente
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatumOnderhoudColumn() As System.Data.DataColumn
            Get
                Return Me.columnDatumOnderhoud
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReferentienummerColumn() As System.Data.DataColumn
            Get
                Return Me.columnReferentienummer
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EvenementenColumn() As System.Data.DataColumn
            Get
                Return Me.columnEvenementen
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BatterijMeetWaardeColumn() As System.Data.DataColumn
            Get
                Return Me.columnBatterijMeetWaarde
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProgrammatieColumn() As System.Data.DataColumn
            Get
                Return Me.columnProgrammatie
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SirenetijdColumn() As System.Data.DataColumn
            Get
                Return Me.columnSirenetijd
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SirenetoonColumn() As System.Data.DataColumn
            Get
                Return Me.columnSirenetoon
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PolariteitColumn() As System.Data.DataColumn
            Get
                Return Me.columnPolariteit
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BatterijtestColumn() As System.Data.DataColumn
            Get
                Return Me.columnBatterijtest
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BatterijfoutdetectieColumn() As System.Data.DataColumn
            Get
                Return Me.columnBatterijfoutdetectie
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RemotestactiverenColumn() As System.Data.DataColumn
            Get
                Return Me.columnRemotestactiveren
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BatterijtestfrequentieColumn() As System.Data.DataColumn
            Get
                Return Me.columnBatterijtestfrequentie
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SiemensmetingColumn() As System.Data.DataColumn
            Get
                Return Me.columnSiemensmeting
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HoldoffmetingColumn() As System.Data.DataColumn
            Get
                Return Me.columnHoldoffmeting
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GeluidstestColumn() As System.Data.DataColumn
            Get
                Return Me.columnGeluidstest
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TampertestColumn() As System.Data.DataColumn
            Get
                Return Me.columnTampertest
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GeluidtesttijdColumn() As System.Data.DataColumn
            Get
                Return Me.columnGeluidtesttijd
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TampertesttijdColumn() As System.Data.DataColumn
            Get
                Return Me.columnTampertesttijd
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirmwareColumn() As System.Data.DataColumn
            Get
                Return Me.columnFirmware
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GebalanceerdColumn() As System.Data.DataColumn
            Get
                Return Me.columnGebalanceerd
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShowPolariteitColumn() As System.Data.DataColumn
            Get
                Return Me.columnShowPolariteit
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShowTriggerPolariteitColumn() As System.Data.DataColumn
            Get
                Return Me.columnShowTriggerPolariteit
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BatterijMaandTellerColumn() As System.Data.DataColumn
            Get
                Return Me.columnBatterijMaandTeller
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EvenmententellerColumn() As System.Data.DataColumn
            Get
                Return Me.columnEvenmententeller
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EvenementUurColumn() As System.Data.DataColumn
            Get
                Return Me.columnEvenementUur
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EvenementDagColumn() As System.Data.DataColumn
            Get
                Return Me.columnEvenementDag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EvenementWeekColumn() As System.Data.DataColumn
            Get
                Return Me.columnEvenementWeek
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EvenementMinColumn() As System.Data.DataColumn
            Get
                Return Me.columnEvenementMin
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EvenementNrColumn() As System.Data.DataColumn
            Get
                Return Me.columnEvenementNr
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EvenementSiemensColumn() As System.Data.DataColumn
            Get
                Return Me.columnEvenementSiemens
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActieEvenementColumn() As System.Data.DataColumn
            Get
                Return Me.columnActieEvenement
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CustomerRow
            Get
                Return CType(Me.Rows(index),CustomerRow)
            End Get
        End Property
        
        Public Event CustomerRowChanging As CustomerRowChangeEventHandler
        
        Public Event CustomerRowChanged As CustomerRowChangeEventHandler
        
        Public Event CustomerRowDeleting As CustomerRowChangeEventHandler
        
        Public Event CustomerRowDeleted As CustomerRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCustomerRow(ByVal row As CustomerRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCustomerRow( _
                    ByVal Installatienummer As Integer,  _
                    ByVal Bedrijf As String,  _
                    ByVal Contactpersoon As String,  _
                    ByVal Straat As String,  _
                    ByVal Postcode As String,  _
                    ByVal Technieker As String,  _
                    ByVal Referentie As String,  _
                    ByVal Nummer As String,  _
                    ByVal Gemeente As String,  _
                    ByVal DatumOnderhoud As String,  _
                    ByVal Referentienummer As String,  _
                    ByVal Evenementen As String,  _
                    ByVal BatterijMeetWaarde As String,  _
                    ByVal Programmatie As String,  _
                    ByVal Sirenetijd As String,  _
                    ByVal Sirenetoon As String,  _
                    ByVal Polariteit As String,  _
                    ByVal Batterijtest As String,  _
                    ByVal Batterijfoutdetectie As String,  _
                    ByVal Remotestactiveren As String,  _
                    ByVal Batterijtestfrequentie As String,  _
                    ByVal Siemensmeting As String,  _
                    ByVal Holdoffmeting As String,  _
                    ByVal Geluidstest As String,  _
                    ByVal Tampertest As String,  _
                    ByVal Geluidtesttijd As String,  _
                    ByVal Tampertesttijd As String,  _
                    ByVal Firmware As String,  _
                    ByVal Gebalanceerd As String,  _
                    ByVal ShowPolariteit As String,  _
                    ByVal ShowTriggerPolariteit As String,  _
                    ByVal BatterijMaandTeller As String,  _
                    ByVal Evenmententeller As String,  _
                    ByVal EvenementUur As String,  _
                    ByVal EvenementDag As String,  _
                    ByVal EvenementWeek As String,  _
                    ByVal EvenementMin As String,  _
                    ByVal EvenementNr As String,  _
                    ByVal EvenementSiemens As String,  _
                    ByVal ActieEvenement As String) As CustomerRow
            Dim rowCustomerRow As CustomerRow = CType(Me.NewRow,CustomerRow)
            Dim columnValuesArray() As Object = New Object() {Installatienummer, Bedrijf, Contactpersoon, Straat, Postcode, Technieker, Referentie, Nummer, Gemeente, DatumOnderhoud, Referentienummer, Evenementen, BatterijMeetWaarde, Programmatie, Sirenetijd, Sirenetoon, Polariteit, Batterijtest, Batterijfoutdetectie, Remotestactiveren, Batterijtestfrequentie, Siemensmeting, Holdoffmeting, Geluidstest, Tampertest, Geluidtesttijd, Tampertesttijd, Firmware, Gebalanceerd, ShowPolariteit, ShowTriggerPolariteit, BatterijMaandTeller, Evenmententeller, EvenementUur, EvenementDag, EvenementWeek, EvenementMin, EvenementNr, EvenementSiemens, ActieEvenement}
            rowCustomerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCustomerRow)
            Return rowCustomerRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As CustomerDataTable = CType(MyBase.Clone,CustomerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            Return New CustomerDataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnInstallatienummer = MyBase.Columns("Installatienummer")
            Me.columnBedrijf = MyBase.Columns("Bedrijf")
            Me.columnContactpersoon = MyBase.Columns("Contactpersoon")
            Me.columnStraat = MyBase.Columns("Straat")
            Me.columnPostcode = MyBase.Columns("Postcode")
            Me.columnTechnieker = MyBase.Columns("Technieker")
            Me.columnReferentie = MyBase.Columns("Referentie")
            Me.columnNummer = MyBase.Columns("Nummer")
            Me.columnGemeente = MyBase.Columns("Gemeente")
            Me.columnDatumOnderhoud = MyBase.Columns("DatumOnderhoud")
            Me.columnReferentienummer = MyBase.Columns("Referentienummer")
            Me.columnEvenementen = MyBase.Columns("Evenementen")
            Me.columnBatterijMeetWaarde = MyBase.Columns("BatterijMeetWaarde")
            Me.columnProgrammatie = MyBase.Columns("Programmatie")
            Me.columnSirenetijd = MyBase.Columns("Sirenetijd")
            Me.columnSirenetoon = MyBase.Columns("Sirenetoon")
            Me.columnPolariteit = MyBase.Columns("Polariteit")
            Me.columnBatterijtest = MyBase.Columns("Batterijtest")
            Me.columnBatterijfoutdetectie = MyBase.Columns("Batterijfoutdetectie")
            Me.columnRemotestactiveren = MyBase.Columns("Remotestactiveren")
            Me.columnBatterijtestfrequentie = MyBase.Columns("Batterijtestfrequentie")
            Me.columnSiemensmeting = MyBase.Columns("Siemensmeting")
            Me.columnHoldoffmeting = MyBase.Columns("Holdoffmeting")
            Me.columnGeluidstest = MyBase.Columns("Geluidstest")
            Me.columnTampertest = MyBase.Columns("Tampertest")
            Me.columnGeluidtesttijd = MyBase.Columns("Geluidtesttijd")
            Me.columnTampertesttijd = MyBase.Columns("Tampertesttijd")
            Me.columnFirmware = MyBase.Columns("Firmware")
            Me.columnGebalanceerd = MyBase.Columns("Gebalanceerd")
            Me.columnShowPolariteit = MyBase.Columns("ShowPolariteit")
            Me.columnShowTriggerPolariteit = MyBase.Columns("ShowTriggerPolariteit")
            Me.columnBatterijMaandTeller = MyBase.Columns("BatterijMaandTeller")
            Me.columnEvenmententeller = MyBase.Columns("Evenmententeller")
            Me.columnEvenementUur = MyBase.Columns("EvenementUur")
            Me.columnEvenementDag = MyBase.Columns("EvenementDag")
            Me.columnEvenementWeek = MyBase.Columns("EvenementWeek")
            Me.columnEvenementMin = MyBase.Columns("EvenementMin")
            Me.columnEvenementNr = MyBase.Columns("EvenementNr")
            Me.columnEvenementSiemens = MyBase.Columns("EvenementSiemens")
            Me.columnActieEvenement = MyBase.Columns("ActieEvenement")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnInstallatienummer = New System.Data.DataColumn("Installatienummer", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstallatienummer)
            Me.columnBedrijf = New System.Data.DataColumn("Bedrijf", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBedrijf)
            Me.columnContactpersoon = New System.Data.DataColumn("Contactpersoon", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactpersoon)
            Me.columnStraat = New System.Data.DataColumn("Straat", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStraat)
            Me.columnPostcode = New System.Data.DataColumn("Postcode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostcode)
            Me.columnTechnieker = New System.Data.DataColumn("Technieker", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTechnieker)
            Me.columnReferentie = New System.Data.DataColumn("Referentie", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferentie)
            Me.columnNummer = New System.Data.DataColumn("Nummer", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNummer)
            Me.columnGemeente = New System.Data.DataColumn("Gemeente", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGemeente)
            Me.columnDatumOnderhoud = New System.Data.DataColumn("DatumOnderhoud", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumOnderhoud)
            Me.columnReferentienummer = New System.Data.DataColumn("Referentienummer", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferentienummer)
            Me.columnEvenementen = New System.Data.DataColumn("Evenementen", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvenementen)
            Me.columnBatterijMeetWaarde = New System.Data.DataColumn("BatterijMeetWaarde", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatterijMeetWaarde)
            Me.columnProgrammatie = New System.Data.DataColumn("Programmatie", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProgrammatie)
            Me.columnSirenetijd = New System.Data.DataColumn("Sirenetijd", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSirenetijd)
            Me.columnSirenetoon = New System.Data.DataColumn("Sirenetoon", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSirenetoon)
            Me.columnPolariteit = New System.Data.DataColumn("Polariteit", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPolariteit)
            Me.columnBatterijtest = New System.Data.DataColumn("Batterijtest", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatterijtest)
            Me.columnBatterijfoutdetectie = New System.Data.DataColumn("Batterijfoutdetectie", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatterijfoutdetectie)
            Me.columnRemotestactiveren = New System.Data.DataColumn("Remotestactiveren", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemotestactiveren)
            Me.columnBatterijtestfrequentie = New System.Data.DataColumn("Batterijtestfrequentie", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatterijtestfrequentie)
            Me.columnSiemensmeting = New System.Data.DataColumn("Siemensmeting", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiemensmeting)
            Me.columnHoldoffmeting = New System.Data.DataColumn("Holdoffmeting", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoldoffmeting)
            Me.columnGeluidstest = New System.Data.DataColumn("Geluidstest", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeluidstest)
            Me.columnTampertest = New System.Data.DataColumn("Tampertest", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTampertest)
            Me.columnGeluidtesttijd = New System.Data.DataColumn("Geluidtesttijd", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeluidtesttijd)
            Me.columnTampertesttijd = New System.Data.DataColumn("Tampertesttijd", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTampertesttijd)
            Me.columnFirmware = New System.Data.DataColumn("Firmware", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmware)
            Me.columnGebalanceerd = New System.Data.DataColumn("Gebalanceerd", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGebalanceerd)
            Me.columnShowPolariteit = New System.Data.DataColumn("ShowPolariteit", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowPolariteit)
            Me.columnShowTriggerPolariteit = New System.Data.DataColumn("ShowTriggerPolariteit", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowTriggerPolariteit)
            Me.columnBatterijMaandTeller = New System.Data.DataColumn("BatterijMaandTeller", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatterijMaandTeller)
            Me.columnEvenmententeller = New System.Data.DataColumn("Evenmententeller", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvenmententeller)
            Me.columnEvenementUur = New System.Data.DataColumn("EvenementUur", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvenementUur)
            Me.columnEvenementDag = New System.Data.DataColumn("EvenementDag", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvenementDag)
            Me.columnEvenementWeek = New System.Data.DataColumn("EvenementWeek", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvenementWeek)
            Me.columnEvenementMin = New System.Data.DataColumn("EvenementMin", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvenementMin)
            Me.columnEvenementNr = New System.Data.DataColumn("EvenementNr", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvenementNr)
            Me.columnEvenementSiemens = New System.Data.DataColumn("EvenementSiemens", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvenementSiemens)
            Me.columnActieEvenement = New System.Data.DataColumn("ActieEvenement", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActieEvenement)
            Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnInstallatienummer}, false))
            Me.columnInstallatienummer.AllowDBNull = false
            Me.columnInstallatienummer.Unique = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCustomerRow() As CustomerRow
            Return CType(Me.NewRow,CustomerRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New CustomerRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(CustomerRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CustomerRowChanged(Me, New CustomerRowChangeEvent(CType(e.Row,CustomerRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CustomerRowChanging(Me, New CustomerRowChangeEvent(CType(e.Row,CustomerRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CustomerRowDeleted(Me, New CustomerRowChangeEvent(CType(e.Row,CustomerRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CustomerRowDeleting(Me, New CustomerRowChangeEvent(CType(e.Row,CustomerRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCustomerRow(ByVal row As CustomerRow)
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsBedrijf = New dsBedrijf
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CustomerDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CustomerRow
        Inherits System.Data.DataRow
        
        Private tableCustomer As CustomerDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCustomer = CType(Me.Table,CustomerDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Installatienummer() As Integer
            Get
                Return CType(Me(Me.tableCustomer.InstallatienummerColumn),Integer)
            End Get
            Set
                Me(Me.tableCustomer.InstallatienummerColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bedrijf() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.BedrijfColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Bedrijf' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.BedrijfColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contactpersoon() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.ContactpersoonColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Contactpersoon' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.ContactpersoonColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Straat() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.StraatColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Straat' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.StraatColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Postcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.PostcodeColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Postcode' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.PostcodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Technieker() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.TechniekerColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Technieker' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.TechniekerColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Referentie() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.ReferentieColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Referentie' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.ReferentieColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.NummerColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Nummer' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.NummerColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gemeente() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.GemeenteColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Gemeente' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.GemeenteColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatumOnderhoud() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.DatumOnderhoudColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'DatumOnderhoud' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.DatumOnderhoudColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Referentienummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.ReferentienummerColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Referentienummer' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.ReferentienummerColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Evenementen() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.EvenementenColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Evenementen' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.EvenementenColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BatterijMeetWaarde() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.BatterijMeetWaardeColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'BatterijMeetWaarde' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.BatterijMeetWaardeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Programmatie() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.ProgrammatieColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Programmatie' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.ProgrammatieColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sirenetijd() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.SirenetijdColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Sirenetijd' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.SirenetijdColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sirenetoon() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.SirenetoonColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Sirenetoon' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.SirenetoonColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Polariteit() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.PolariteitColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Polariteit' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.PolariteitColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Batterijtest() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.BatterijtestColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Batterijtest' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.BatterijtestColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Batterijfoutdetectie() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.BatterijfoutdetectieColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Batterijfoutdetectie' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.BatterijfoutdetectieColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Remotestactiveren() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.RemotestactiverenColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Remotestactiveren' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.RemotestactiverenColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Batterijtestfrequentie() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.BatterijtestfrequentieColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Batterijtestfrequentie' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.BatterijtestfrequentieColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Siemensmeting() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.SiemensmetingColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Siemensmeting' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.SiemensmetingColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Holdoffmeting() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.HoldoffmetingColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Holdoffmeting' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.HoldoffmetingColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Geluidstest() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.GeluidstestColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Geluidstest' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.GeluidstestColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tampertest() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.TampertestColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Tampertest' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.TampertestColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Geluidtesttijd() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.GeluidtesttijdColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Geluidtesttijd' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.GeluidtesttijdColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tampertesttijd() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.TampertesttijdColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Tampertesttijd' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.TampertesttijdColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Firmware() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.FirmwareColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Firmware' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.FirmwareColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gebalanceerd() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.GebalanceerdColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Gebalanceerd' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.GebalanceerdColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShowPolariteit() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.ShowPolariteitColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'ShowPolariteit' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.ShowPolariteitColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShowTriggerPolariteit() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.ShowTriggerPolariteitColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'ShowTriggerPolariteit' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.ShowTriggerPolariteitColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BatterijMaandTeller() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.BatterijMaandTellerColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'BatterijMaandTeller' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.BatterijMaandTellerColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Evenmententeller() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.EvenmententellerColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'Evenmententeller' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.EvenmententellerColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EvenementUur() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.EvenementUurColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'EvenementUur' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.EvenementUurColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EvenementDag() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.EvenementDagColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'EvenementDag' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.EvenementDagColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EvenementWeek() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.EvenementWeekColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'EvenementWeek' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.EvenementWeekColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EvenementMin() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.EvenementMinColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'EvenementMin' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.EvenementMinColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EvenementNr() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.EvenementNrColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'EvenementNr' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.EvenementNrColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EvenementSiemens() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.EvenementSiemensColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'EvenementSiemens' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.EvenementSiemensColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActieEvenement() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomer.ActieEvenementColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'ActieEvenement' in table 'Customer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomer.ActieEvenementColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBedrijfNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.BedrijfColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBedrijfNull()
            Me(Me.tableCustomer.BedrijfColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactpersoonNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.ContactpersoonColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactpersoonNull()
            Me(Me.tableCustomer.ContactpersoonColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStraatNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.StraatColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStraatNull()
            Me(Me.tableCustomer.StraatColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostcodeNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.PostcodeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostcodeNull()
            Me(Me.tableCustomer.PostcodeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTechniekerNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.TechniekerColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTechniekerNull()
            Me(Me.tableCustomer.TechniekerColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReferentieNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.ReferentieColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReferentieNull()
            Me(Me.tableCustomer.ReferentieColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNummerNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.NummerColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNummerNull()
            Me(Me.tableCustomer.NummerColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGemeenteNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.GemeenteColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGemeenteNull()
            Me(Me.tableCustomer.GemeenteColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatumOnderhoudNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.DatumOnderhoudColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatumOnderhoudNull()
            Me(Me.tableCustomer.DatumOnderhoudColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReferentienummerNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.ReferentienummerColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReferentienummerNull()
            Me(Me.tableCustomer.ReferentienummerColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEvenementenNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.EvenementenColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEvenementenNull()
            Me(Me.tableCustomer.EvenementenColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBatterijMeetWaardeNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.BatterijMeetWaardeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBatterijMeetWaardeNull()
            Me(Me.tableCustomer.BatterijMeetWaardeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProgrammatieNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.ProgrammatieColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProgrammatieNull()
            Me(Me.tableCustomer.ProgrammatieColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSirenetijdNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.SirenetijdColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSirenetijdNull()
            Me(Me.tableCustomer.SirenetijdColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSirenetoonNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.SirenetoonColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSirenetoonNull()
            Me(Me.tableCustomer.SirenetoonColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPolariteitNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.PolariteitColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPolariteitNull()
            Me(Me.tableCustomer.PolariteitColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBatterijtestNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.BatterijtestColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBatterijtestNull()
            Me(Me.tableCustomer.BatterijtestColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBatterijfoutdetectieNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.BatterijfoutdetectieColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBatterijfoutdetectieNull()
            Me(Me.tableCustomer.BatterijfoutdetectieColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRemotestactiverenNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.RemotestactiverenColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRemotestactiverenNull()
            Me(Me.tableCustomer.RemotestactiverenColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBatterijtestfrequentieNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.BatterijtestfrequentieColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBatterijtestfrequentieNull()
            Me(Me.tableCustomer.BatterijtestfrequentieColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiemensmetingNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.SiemensmetingColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiemensmetingNull()
            Me(Me.tableCustomer.SiemensmetingColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHoldoffmetingNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.HoldoffmetingColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHoldoffmetingNull()
            Me(Me.tableCustomer.HoldoffmetingColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGeluidstestNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.GeluidstestColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGeluidstestNull()
            Me(Me.tableCustomer.GeluidstestColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTampertestNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.TampertestColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTampertestNull()
            Me(Me.tableCustomer.TampertestColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGeluidtesttijdNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.GeluidtesttijdColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGeluidtesttijdNull()
            Me(Me.tableCustomer.GeluidtesttijdColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTampertesttijdNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.TampertesttijdColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTampertesttijdNull()
            Me(Me.tableCustomer.TampertesttijdColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirmwareNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.FirmwareColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirmwareNull()
            Me(Me.tableCustomer.FirmwareColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGebalanceerdNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.GebalanceerdColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGebalanceerdNull()
            Me(Me.tableCustomer.GebalanceerdColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShowPolariteitNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.ShowPolariteitColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShowPolariteitNull()
            Me(Me.tableCustomer.ShowPolariteitColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShowTriggerPolariteitNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.ShowTriggerPolariteitColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShowTriggerPolariteitNull()
            Me(Me.tableCustomer.ShowTriggerPolariteitColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBatterijMaandTellerNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.BatterijMaandTellerColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBatterijMaandTellerNull()
            Me(Me.tableCustomer.BatterijMaandTellerColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEvenmententellerNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.EvenmententellerColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEvenmententellerNull()
            Me(Me.tableCustomer.EvenmententellerColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEvenementUurNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.EvenementUurColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEvenementUurNull()
            Me(Me.tableCustomer.EvenementUurColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEvenementDagNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.EvenementDagColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEvenementDagNull()
            Me(Me.tableCustomer.EvenementDagColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEvenementWeekNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.EvenementWeekColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEvenementWeekNull()
            Me(Me.tableCustomer.EvenementWeekColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEvenementMinNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.EvenementMinColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEvenementMinNull()
            Me(Me.tableCustomer.EvenementMinColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEvenementNrNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.EvenementNrColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEvenementNrNull()
            Me(Me.tableCustomer.EvenementNrColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEvenementSiemensNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.EvenementSiemensColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEvenementSiemensNull()
            Me(Me.tableCustomer.EvenementSiemensColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActieEvenementNull() As Boolean
            Return Me.IsNull(Me.tableCustomer.ActieEvenementColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActieEvenementNull()
            Me(Me.tableCustomer.ActieEvenementColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CustomerRowChangeEvent
        Inherits System.EventArgs
        
        Private eventRow As CustomerRow
        
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CustomerRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CustomerRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
