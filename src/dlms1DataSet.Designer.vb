Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dlms1DataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class dlms1DataSet
    Inherits Global.System.Data.DataSet

    Private tabledlms As dlmsDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("dlms")) Is Nothing) Then
                MyBase.Tables.Add(New dlmsDataTable(ds.Tables("dlms")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property dlms() As dlmsDataTable
        Get
            Return Me.tabledlms
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = Value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dlms1DataSet = CType(MyBase.Clone, dlms1DataSet)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("dlms")) Is Nothing) Then
                MyBase.Tables.Add(New dlmsDataTable(ds.Tables("dlms")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabledlms = CType(MyBase.Tables("dlms"), dlmsDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledlms) Is Nothing) Then
                Me.tabledlms.InitVars()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "dlms1DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dlms1DataSet.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabledlms = New dlmsDataTable()
        MyBase.Tables.Add(Me.tabledlms)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializedlms() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dlms1DataSet = New dlms1DataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function

    Public Delegate Sub dlmsRowChangeEventHandler(ByVal sender As Object, ByVal e As dlmsRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class dlmsDataTable
        Inherits Global.System.Data.TypedTableBase(Of dlmsRow)

        Private columnID As Global.System.Data.DataColumn

        Private columnLicense_No As Global.System.Data.DataColumn

        Private columnHollogram_No As Global.System.Data.DataColumn

        Private columnOwners_Name As Global.System.Data.DataColumn

        Private columnIssue_Date As Global.System.Data.DataColumn

        Private columnExpire_Date As Global.System.Data.DataColumn

        Private columnCard_No As Global.System.Data.DataColumn

        Private columnAge As Global.System.Data.DataColumn

        Private columnBlood_Group As Global.System.Data.DataColumn

        Private _columnFather_Husband_Name As Global.System.Data.DataColumn

        Private columnZone As Global.System.Data.DataColumn

        Private columnDistrict As Global.System.Data.DataColumn

        Private _columnMunciplality_Vdc As Global.System.Data.DataColumn

        Private columnWard_No As Global.System.Data.DataColumn

        Private columnTole As Global.System.Data.DataColumn

        Private _columnContact_Address_Office As Global.System.Data.DataColumn

        Private columnPhone_No As Global.System.Data.DataColumn

        Private columnOccupation As Global.System.Data.DataColumn

        Private columnQualification As Global.System.Data.DataColumn

        Private columnCitizenship_No As Global.System.Data.DataColumn

        Private columnCitizenship_Provider_District As Global.System.Data.DataColumn

        Private columnPassport_No As Global.System.Data.DataColumn

        Private columnLicense_Category As Global.System.Data.DataColumn

        Private columnData_Recorder As Global.System.Data.DataColumn

        Private columnLicense_Provider As Global.System.Data.DataColumn

        Private columnTemporary_Address As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "dlms"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property License_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicense_No
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Hollogram_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHollogram_No
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Owners_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwners_Name
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Issue_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssue_Date
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Expire_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpire_Date
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Card_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCard_No
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property AgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Blood_GroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlood_Group
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _Father_Husband_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnFather_Husband_Name
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ZoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZone
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DistrictColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistrict
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _Munciplality_VdcColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnMunciplality_Vdc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Ward_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWard_No
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ToleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTole
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _Contact_Address_OfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnContact_Address_Office
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Phone_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone_No
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property OccupationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOccupation
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property QualificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQualification
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Citizenship_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCitizenship_No
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Citizenship_Provider_DistrictColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCitizenship_Provider_District
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Passport_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassport_No
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property License_CategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicense_Category
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Data_RecorderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnData_Recorder
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property License_ProviderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicense_Provider
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Temporary_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemporary_Address
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dlmsRow
            Get
                Return CType(Me.Rows(index), dlmsRow)
            End Get
        End Property

        Public Event dlmsRowChanging As dlmsRowChangeEventHandler

        Public Event dlmsRowChanged As dlmsRowChangeEventHandler

        Public Event dlmsRowDeleting As dlmsRowChangeEventHandler

        Public Event dlmsRowDeleted As dlmsRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AdddlmsRow(ByVal row As dlmsRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AdddlmsRow( _
                    ByVal License_No As Integer, _
                    ByVal Hollogram_No As Integer, _
                    ByVal Owners_Name As String, _
                    ByVal Issue_Date As Date, _
                    ByVal Expire_Date As Date, _
                    ByVal Card_No As Integer, _
                    ByVal Age As Integer, _
                    ByVal Blood_Group As String, _
                    ByVal _Father_Husband_Name As String, _
                    ByVal Zone As String, _
                    ByVal District As String, _
                    ByVal _Munciplality_Vdc As String, _
                    ByVal Ward_No As Integer, _
                    ByVal Tole As String, _
                    ByVal _Contact_Address_Office As String, _
                    ByVal Phone_No As String, _
                    ByVal Occupation As String, _
                    ByVal Qualification As String, _
                    ByVal Citizenship_No As Integer, _
                    ByVal Citizenship_Provider_District As String, _
                    ByVal Passport_No As Integer, _
                    ByVal License_Category As String, _
                    ByVal Data_Recorder As String, _
                    ByVal License_Provider As String, _
                    ByVal Temporary_Address As String) As dlmsRow
            Dim rowdlmsRow As dlmsRow = CType(Me.NewRow, dlmsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, License_No, Hollogram_No, Owners_Name, Issue_Date, Expire_Date, Card_No, Age, Blood_Group, _Father_Husband_Name, Zone, District, _Munciplality_Vdc, Ward_No, Tole, _Contact_Address_Office, Phone_No, Occupation, Qualification, Citizenship_No, Citizenship_Provider_District, Passport_No, License_Category, Data_Recorder, License_Provider, Temporary_Address}
            rowdlmsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdlmsRow)
            Return rowdlmsRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByID(ByVal ID As Integer) As dlmsRow
            Return CType(Me.Rows.Find(New Object() {ID}), dlmsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dlmsDataTable = CType(MyBase.Clone, dlmsDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dlmsDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnLicense_No = MyBase.Columns("License No")
            Me.columnHollogram_No = MyBase.Columns("Hollogram No")
            Me.columnOwners_Name = MyBase.Columns("Owners Name")
            Me.columnIssue_Date = MyBase.Columns("Issue Date")
            Me.columnExpire_Date = MyBase.Columns("Expire Date")
            Me.columnCard_No = MyBase.Columns("Card No")
            Me.columnAge = MyBase.Columns("Age")
            Me.columnBlood_Group = MyBase.Columns("Blood Group")
            Me._columnFather_Husband_Name = MyBase.Columns("Father/Husband Name")
            Me.columnZone = MyBase.Columns("Zone")
            Me.columnDistrict = MyBase.Columns("District")
            Me._columnMunciplality_Vdc = MyBase.Columns("Munciplality/Vdc")
            Me.columnWard_No = MyBase.Columns("Ward No")
            Me.columnTole = MyBase.Columns("Tole")
            Me._columnContact_Address_Office = MyBase.Columns("Contact Address/Office")
            Me.columnPhone_No = MyBase.Columns("Phone No")
            Me.columnOccupation = MyBase.Columns("Occupation")
            Me.columnQualification = MyBase.Columns("Qualification")
            Me.columnCitizenship_No = MyBase.Columns("Citizenship No")
            Me.columnCitizenship_Provider_District = MyBase.Columns("Citizenship Provider District")
            Me.columnPassport_No = MyBase.Columns("Passport No")
            Me.columnLicense_Category = MyBase.Columns("License Category")
            Me.columnData_Recorder = MyBase.Columns("Data Recorder")
            Me.columnLicense_Provider = MyBase.Columns("License Provider")
            Me.columnTemporary_Address = MyBase.Columns("Temporary Address")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnLicense_No = New Global.System.Data.DataColumn("License No", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicense_No)
            Me.columnHollogram_No = New Global.System.Data.DataColumn("Hollogram No", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHollogram_No)
            Me.columnOwners_Name = New Global.System.Data.DataColumn("Owners Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwners_Name)
            Me.columnIssue_Date = New Global.System.Data.DataColumn("Issue Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssue_Date)
            Me.columnExpire_Date = New Global.System.Data.DataColumn("Expire Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpire_Date)
            Me.columnCard_No = New Global.System.Data.DataColumn("Card No", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard_No)
            Me.columnAge = New Global.System.Data.DataColumn("Age", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAge)
            Me.columnBlood_Group = New Global.System.Data.DataColumn("Blood Group", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlood_Group)
            Me._columnFather_Husband_Name = New Global.System.Data.DataColumn("Father/Husband Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnFather_Husband_Name.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnFather_Husband_Name")
            Me._columnFather_Husband_Name.ExtendedProperties.Add("Generator_UserColumnName", "Father/Husband Name")
            MyBase.Columns.Add(Me._columnFather_Husband_Name)
            Me.columnZone = New Global.System.Data.DataColumn("Zone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZone)
            Me.columnDistrict = New Global.System.Data.DataColumn("District", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistrict)
            Me._columnMunciplality_Vdc = New Global.System.Data.DataColumn("Munciplality/Vdc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnMunciplality_Vdc.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnMunciplality_Vdc")
            Me._columnMunciplality_Vdc.ExtendedProperties.Add("Generator_UserColumnName", "Munciplality/Vdc")
            MyBase.Columns.Add(Me._columnMunciplality_Vdc)
            Me.columnWard_No = New Global.System.Data.DataColumn("Ward No", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWard_No)
            Me.columnTole = New Global.System.Data.DataColumn("Tole", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTole)
            Me._columnContact_Address_Office = New Global.System.Data.DataColumn("Contact Address/Office", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnContact_Address_Office.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnContact_Address_Office")
            Me._columnContact_Address_Office.ExtendedProperties.Add("Generator_UserColumnName", "Contact Address/Office")
            MyBase.Columns.Add(Me._columnContact_Address_Office)
            Me.columnPhone_No = New Global.System.Data.DataColumn("Phone No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone_No)
            Me.columnOccupation = New Global.System.Data.DataColumn("Occupation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOccupation)
            Me.columnQualification = New Global.System.Data.DataColumn("Qualification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQualification)
            Me.columnCitizenship_No = New Global.System.Data.DataColumn("Citizenship No", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCitizenship_No)
            Me.columnCitizenship_Provider_District = New Global.System.Data.DataColumn("Citizenship Provider District", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCitizenship_Provider_District)
            Me.columnPassport_No = New Global.System.Data.DataColumn("Passport No", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassport_No)
            Me.columnLicense_Category = New Global.System.Data.DataColumn("License Category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicense_Category)
            Me.columnData_Recorder = New Global.System.Data.DataColumn("Data Recorder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData_Recorder)
            Me.columnLicense_Provider = New Global.System.Data.DataColumn("License Provider", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicense_Provider)
            Me.columnTemporary_Address = New Global.System.Data.DataColumn("Temporary Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemporary_Address)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, True))
            Me.columnID.AutoIncrement = True
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = False
            Me.columnID.Unique = True
            Me.columnOwners_Name.MaxLength = 50
            Me.columnBlood_Group.MaxLength = 50
            Me._columnFather_Husband_Name.MaxLength = 50
            Me.columnZone.MaxLength = 50
            Me.columnDistrict.MaxLength = 50
            Me._columnMunciplality_Vdc.MaxLength = 50
            Me.columnTole.MaxLength = 50
            Me._columnContact_Address_Office.MaxLength = 50
            Me.columnPhone_No.MaxLength = 50
            Me.columnOccupation.MaxLength = 50
            Me.columnQualification.MaxLength = 50
            Me.columnCitizenship_Provider_District.MaxLength = 50
            Me.columnLicense_Category.MaxLength = 50
            Me.columnData_Recorder.MaxLength = 50
            Me.columnLicense_Provider.MaxLength = 50
            Me.columnTemporary_Address.MaxLength = 60
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewdlmsRow() As dlmsRow
            Return CType(Me.NewRow, dlmsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dlmsRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dlmsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dlmsRowChangedEvent) Is Nothing) Then
                RaiseEvent dlmsRowChanged(Me, New dlmsRowChangeEvent(CType(e.Row, dlmsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dlmsRowChangingEvent) Is Nothing) Then
                RaiseEvent dlmsRowChanging(Me, New dlmsRowChangeEvent(CType(e.Row, dlmsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dlmsRowDeletedEvent) Is Nothing) Then
                RaiseEvent dlmsRowDeleted(Me, New dlmsRowChangeEvent(CType(e.Row, dlmsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dlmsRowDeletingEvent) Is Nothing) Then
                RaiseEvent dlmsRowDeleting(Me, New dlmsRowChangeEvent(CType(e.Row, dlmsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemovedlmsRow(ByVal row As dlmsRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dlms1DataSet = New dlms1DataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "dlmsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class dlmsRow
        Inherits Global.System.Data.DataRow

        Private tabledlms As dlmsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledlms = CType(Me.Table, dlmsDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabledlms.IDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledlms.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property License_No() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledlms.License_NoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'License No' in table 'dlms' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledlms.License_NoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Hollogram_No() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledlms.Hollogram_NoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hollogram No' in table 'dlms' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledlms.Hollogram_NoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Owners_Name() As String
            Get
                Try
                    Return CType(Me(Me.tabledlms.Owners_NameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Owners Name' in table 'dlms' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledlms.Owners_NameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Issue_Date() As Date
            Get
                Try
                    Return CType(Me(Me.tabledlms.Issue_DateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Issue Date' in table 'dlms' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tabledlms.Issue_DateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Expire_Date() As Date
            Get
                Try
                    Return CType(Me(Me.tabledlms.Expire_DateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expire Date' in table 'dlms' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tabledlms.Expire_DateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Card_No() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledlms.Card_NoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Card No' in table 'dlms' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledlms.Card_NoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Age() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledlms.AgeColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Age' in table 'dlms' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledlms.AgeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Blood_Group() As String
            Get
                Try
                    Return CType(Me(Me.tabledlms.Blood_GroupColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Blood Group' in table 'dlms' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledlms.Blood_GroupColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _Father_Husband_Name() As String
            Get
                Try
                    Return CType(Me(Me.tabledlms._Father_Husband_NameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Father/Husband Name' in table 'dlms' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledlms._Father_Husband_NameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Zone() As String
            Get
                Try
                    Return CType(Me(Me.tabledlms.ZoneColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zone' in table 'dlms' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledlms.ZoneColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property District() As String
            Get
                Try
                    Return CType(Me(Me.tabledlms.DistrictColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'District' in table 'dlms' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledlms.DistrictColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _Munciplality_Vdc() As String
            Get
                Try
                    Return CType(Me(Me.tabledlms._Munciplality_VdcColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Munciplality/Vdc' in table 'dlms' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledlms._Munciplality_VdcColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Ward_No() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledlms.Ward_NoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ward No' in table 'dlms' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledlms.Ward_NoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Tole() As String
            Get
                Try
                    Return CType(Me(Me.tabledlms.ToleColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tole' in table 'dlms' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledlms.ToleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _Contact_Address_Office() As String
            Get
                Try
                    Return CType(Me(Me.tabledlms._Contact_Address_OfficeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact Address/Office' in table 'dlms' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledlms._Contact_Address_OfficeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Phone_No() As String
            Get
                Try
                    Return CType(Me(Me.tabledlms.Phone_NoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone No' in table 'dlms' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledlms.Phone_NoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Occupation() As String
            Get
                Try
                    Return CType(Me(Me.tabledlms.OccupationColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Occupation' in table 'dlms' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledlms.OccupationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Qualification() As String
            Get
                Try
                    Return CType(Me(Me.tabledlms.QualificationColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Qualification' in table 'dlms' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledlms.QualificationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Citizenship_No() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledlms.Citizenship_NoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Citizenship No' in table 'dlms' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledlms.Citizenship_NoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Citizenship_Provider_District() As String
            Get
                Try
                    Return CType(Me(Me.tabledlms.Citizenship_Provider_DistrictColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Citizenship Provider District' in table 'dlms' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledlms.Citizenship_Provider_DistrictColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Passport_No() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledlms.Passport_NoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Passport No' in table 'dlms' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledlms.Passport_NoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property License_Category() As String
            Get
                Try
                    Return CType(Me(Me.tabledlms.License_CategoryColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'License Category' in table 'dlms' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledlms.License_CategoryColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Data_Recorder() As String
            Get
                Try
                    Return CType(Me(Me.tabledlms.Data_RecorderColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Data Recorder' in table 'dlms' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledlms.Data_RecorderColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property License_Provider() As String
            Get
                Try
                    Return CType(Me(Me.tabledlms.License_ProviderColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'License Provider' in table 'dlms' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledlms.License_ProviderColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Temporary_Address() As String
            Get
                Try
                    Return CType(Me(Me.tabledlms.Temporary_AddressColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temporary Address' in table 'dlms' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledlms.Temporary_AddressColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLicense_NoNull() As Boolean
            Return Me.IsNull(Me.tabledlms.License_NoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLicense_NoNull()
            Me(Me.tabledlms.License_NoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHollogram_NoNull() As Boolean
            Return Me.IsNull(Me.tabledlms.Hollogram_NoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHollogram_NoNull()
            Me(Me.tabledlms.Hollogram_NoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsOwners_NameNull() As Boolean
            Return Me.IsNull(Me.tabledlms.Owners_NameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetOwners_NameNull()
            Me(Me.tabledlms.Owners_NameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIssue_DateNull() As Boolean
            Return Me.IsNull(Me.tabledlms.Issue_DateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIssue_DateNull()
            Me(Me.tabledlms.Issue_DateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsExpire_DateNull() As Boolean
            Return Me.IsNull(Me.tabledlms.Expire_DateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetExpire_DateNull()
            Me(Me.tabledlms.Expire_DateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCard_NoNull() As Boolean
            Return Me.IsNull(Me.tabledlms.Card_NoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCard_NoNull()
            Me(Me.tabledlms.Card_NoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAgeNull() As Boolean
            Return Me.IsNull(Me.tabledlms.AgeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAgeNull()
            Me(Me.tabledlms.AgeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBlood_GroupNull() As Boolean
            Return Me.IsNull(Me.tabledlms.Blood_GroupColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBlood_GroupNull()
            Me(Me.tabledlms.Blood_GroupColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is_Father_Husband_NameNull() As Boolean
            Return Me.IsNull(Me.tabledlms._Father_Husband_NameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set_Father_Husband_NameNull()
            Me(Me.tabledlms._Father_Husband_NameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsZoneNull() As Boolean
            Return Me.IsNull(Me.tabledlms.ZoneColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetZoneNull()
            Me(Me.tabledlms.ZoneColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDistrictNull() As Boolean
            Return Me.IsNull(Me.tabledlms.DistrictColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDistrictNull()
            Me(Me.tabledlms.DistrictColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is_Munciplality_VdcNull() As Boolean
            Return Me.IsNull(Me.tabledlms._Munciplality_VdcColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set_Munciplality_VdcNull()
            Me(Me.tabledlms._Munciplality_VdcColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsWard_NoNull() As Boolean
            Return Me.IsNull(Me.tabledlms.Ward_NoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetWard_NoNull()
            Me(Me.tabledlms.Ward_NoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsToleNull() As Boolean
            Return Me.IsNull(Me.tabledlms.ToleColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetToleNull()
            Me(Me.tabledlms.ToleColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is_Contact_Address_OfficeNull() As Boolean
            Return Me.IsNull(Me.tabledlms._Contact_Address_OfficeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set_Contact_Address_OfficeNull()
            Me(Me.tabledlms._Contact_Address_OfficeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPhone_NoNull() As Boolean
            Return Me.IsNull(Me.tabledlms.Phone_NoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPhone_NoNull()
            Me(Me.tabledlms.Phone_NoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsOccupationNull() As Boolean
            Return Me.IsNull(Me.tabledlms.OccupationColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetOccupationNull()
            Me(Me.tabledlms.OccupationColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsQualificationNull() As Boolean
            Return Me.IsNull(Me.tabledlms.QualificationColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetQualificationNull()
            Me(Me.tabledlms.QualificationColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCitizenship_NoNull() As Boolean
            Return Me.IsNull(Me.tabledlms.Citizenship_NoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCitizenship_NoNull()
            Me(Me.tabledlms.Citizenship_NoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCitizenship_Provider_DistrictNull() As Boolean
            Return Me.IsNull(Me.tabledlms.Citizenship_Provider_DistrictColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCitizenship_Provider_DistrictNull()
            Me(Me.tabledlms.Citizenship_Provider_DistrictColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPassport_NoNull() As Boolean
            Return Me.IsNull(Me.tabledlms.Passport_NoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPassport_NoNull()
            Me(Me.tabledlms.Passport_NoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLicense_CategoryNull() As Boolean
            Return Me.IsNull(Me.tabledlms.License_CategoryColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLicense_CategoryNull()
            Me(Me.tabledlms.License_CategoryColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsData_RecorderNull() As Boolean
            Return Me.IsNull(Me.tabledlms.Data_RecorderColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetData_RecorderNull()
            Me(Me.tabledlms.Data_RecorderColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLicense_ProviderNull() As Boolean
            Return Me.IsNull(Me.tabledlms.License_ProviderColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLicense_ProviderNull()
            Me(Me.tabledlms.License_ProviderColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTemporary_AddressNull() As Boolean
            Return Me.IsNull(Me.tabledlms.Temporary_AddressColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTemporary_AddressNull()
            Me(Me.tabledlms.Temporary_AddressColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class dlmsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As dlmsRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As dlmsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As dlmsRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
