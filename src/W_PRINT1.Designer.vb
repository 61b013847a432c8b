'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("W_PRINT1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class W_PRINT1
    Inherits Global.System.Data.DataSet
    
    Private tableeleW_PRINT1 As eleW_PRINT1DataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            If (Not (ds.Tables("eleW_PRINT1")) Is Nothing) Then
                MyBase.Tables.Add(New eleW_PRINT1DataTable(ds.Tables("eleW_PRINT1")))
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
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property eleW_PRINT1() As eleW_PRINT1DataTable
        Get
            Return Me.tableeleW_PRINT1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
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
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As W_PRINT1 = CType(MyBase.Clone,W_PRINT1)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("eleW_PRINT1")) Is Nothing) Then
                MyBase.Tables.Add(New eleW_PRINT1DataTable(ds.Tables("eleW_PRINT1")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableeleW_PRINT1 = CType(MyBase.Tables("eleW_PRINT1"),eleW_PRINT1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableeleW_PRINT1) Is Nothing) Then
                Me.tableeleW_PRINT1.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "W_PRINT1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/W_PRINT1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableeleW_PRINT1 = New eleW_PRINT1DataTable()
        MyBase.Tables.Add(Me.tableeleW_PRINT1)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeeleW_PRINT1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As W_PRINT1 = New W_PRINT1()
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
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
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
    
    Public Delegate Sub eleW_PRINT1RowChangeEventHandler(ByVal sender As Object, ByVal e As eleW_PRINT1RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class eleW_PRINT1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnProject_Name As Global.System.Data.DataColumn
        
        Private columnA_Station_NameA As Global.System.Data.DataColumn
        
        Private columnA_Station_NameB As Global.System.Data.DataColumn
        
        Private columnA_Series As Global.System.Data.DataColumn
        
        Private columnA_RF_Frequency As Global.System.Data.DataColumn
        
        Private columnA_Capacity As Global.System.Data.DataColumn
        
        Private columnA_Modulation As Global.System.Data.DataColumn
        
        Private columnA_Operation_Mode As Global.System.Data.DataColumn
        
        Private columnA_Longitude_A As Global.System.Data.DataColumn
        
        Private columnA_Latitude_A As Global.System.Data.DataColumn
        
        Private columnA_Elevation_A As Global.System.Data.DataColumn
        
        Private columnA_Main_Height_A As Global.System.Data.DataColumn
        
        Private columnA_SD_Height_A As Global.System.Data.DataColumn
        
        Private columnA_Main_Diameter_A As Global.System.Data.DataColumn
        
        Private columnA_SD_Diameter_A As Global.System.Data.DataColumn
        
        Private columnA_Main_Gain_A As Global.System.Data.DataColumn
        
        Private columnA_SD_Gain_A As Global.System.Data.DataColumn
        
        Private columnA_Longitude_B As Global.System.Data.DataColumn
        
        Private columnA_Latitude_B As Global.System.Data.DataColumn
        
        Private columnA_Elevation_B As Global.System.Data.DataColumn
        
        Private columnA_Main_Height_B As Global.System.Data.DataColumn
        
        Private columnA_SD_Height_B As Global.System.Data.DataColumn
        
        Private columnA_Main_Diameter_B As Global.System.Data.DataColumn
        
        Private columnA_SD_Diameter_B As Global.System.Data.DataColumn
        
        Private columnA_Main_Gain_B As Global.System.Data.DataColumn
        
        Private columnA_SD_Gain_B As Global.System.Data.DataColumn
        
        Private columnA_Path_Length As Global.System.Data.DataColumn
        
        Private columnA_Latitude_Aria As Global.System.Data.DataColumn
        
        Private columnA_Water_Size As Global.System.Data.DataColumn
        
        Private columnA_Terrain_Type As Global.System.Data.DataColumn
        
        Private columnA_Longitude_Aria As Global.System.Data.DataColumn
        
        Private columnA_Climatic_variables As Global.System.Data.DataColumn
        
        Private columnA_file_Fraction As Global.System.Data.DataColumn
        
        Private columnA_Rain_Zone As Global.System.Data.DataColumn
        
        Private columnA_Rain_Intensity As Global.System.Data.DataColumn
        
        Private columnA_Polarization As Global.System.Data.DataColumn
        
        Private columnA_TX_Power As Global.System.Data.DataColumn
        
        Private columnA_UnitSign_RX As Global.System.Data.DataColumn
        
        Private columnA_RX_Threshold As Global.System.Data.DataColumn
        
        Private columnA_Sytem_Gain As Global.System.Data.DataColumn
        
        Private columnA_Addtional_Loss As Global.System.Data.DataColumn
        
        Private columnA_Free_Space_Loss As Global.System.Data.DataColumn
        
        Private columnA_Receive_Signal_Loss As Global.System.Data.DataColumn
        
        Private columnA_Flat_Fade_Margin As Global.System.Data.DataColumn
        
        Private columnA_Mult_ITU_Worst_1 As Global.System.Data.DataColumn
        
        Private columnA_Mult_ITU_Worst_2 As Global.System.Data.DataColumn
        
        Private columnA_Mult_ITU_Annual_1 As Global.System.Data.DataColumn
        
        Private columnA_Mult_ITU_Annual_2 As Global.System.Data.DataColumn
        
        Private columnA_Rain_ITU_Worst_1 As Global.System.Data.DataColumn
        
        Private columnA_Rain_ITU_Worst_2 As Global.System.Data.DataColumn
        
        Private columnA_Rain_ITU_Annual_1 As Global.System.Data.DataColumn
        
        Private columnA_Rain_ITU_Annual_2 As Global.System.Data.DataColumn
        
        Private columnA_TOTAL_Annual_1 As Global.System.Data.DataColumn
        
        Private columnA_TOTAL_Annual_2 As Global.System.Data.DataColumn
        
        Private columnA_TOTAL_Annual_3 As Global.System.Data.DataColumn
        
        Private columnA_CROSS_POL As Global.System.Data.DataColumn
        
        Private columnA_CROSS_POL_OPT As Global.System.Data.DataColumn
        
        Private columnA_IMF As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "eleW_PRINT1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Project_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProject_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_Station_NameAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Station_NameA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_Station_NameBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Station_NameB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_SeriesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Series
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_RF_FrequencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_RF_Frequency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_CapacityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Capacity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_ModulationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Modulation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_Operation_ModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Operation_Mode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_Longitude_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Longitude_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_Latitude_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Latitude_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_Elevation_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Elevation_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_Main_Height_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Main_Height_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_SD_Height_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_SD_Height_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_Main_Diameter_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Main_Diameter_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_SD_Diameter_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_SD_Diameter_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_Main_Gain_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Main_Gain_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_SD_Gain_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_SD_Gain_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_Longitude_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Longitude_B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_Latitude_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Latitude_B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_Elevation_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Elevation_B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_Main_Height_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Main_Height_B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_SD_Height_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_SD_Height_B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_Main_Diameter_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Main_Diameter_B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_SD_Diameter_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_SD_Diameter_B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_Main_Gain_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Main_Gain_B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_SD_Gain_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_SD_Gain_B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_Path_LengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Path_Length
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_Latitude_AriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Latitude_Aria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_Water_SizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Water_Size
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_Terrain_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Terrain_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_Longitude_AriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Longitude_Aria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_Climatic_variablesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Climatic_variables
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_file_FractionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_file_Fraction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_Rain_ZoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Rain_Zone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_Rain_IntensityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Rain_Intensity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_PolarizationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Polarization
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_TX_PowerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_TX_Power
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_UnitSign_RXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_UnitSign_RX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_RX_ThresholdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_RX_Threshold
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_Sytem_GainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Sytem_Gain
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_Addtional_LossColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Addtional_Loss
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_Free_Space_LossColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Free_Space_Loss
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_Receive_Signal_LossColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Receive_Signal_Loss
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_Flat_Fade_MarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Flat_Fade_Margin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_Mult_ITU_Worst_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Mult_ITU_Worst_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_Mult_ITU_Worst_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Mult_ITU_Worst_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_Mult_ITU_Annual_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Mult_ITU_Annual_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_Mult_ITU_Annual_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Mult_ITU_Annual_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_Rain_ITU_Worst_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Rain_ITU_Worst_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_Rain_ITU_Worst_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Rain_ITU_Worst_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_Rain_ITU_Annual_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Rain_ITU_Annual_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_Rain_ITU_Annual_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Rain_ITU_Annual_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_TOTAL_Annual_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_TOTAL_Annual_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_TOTAL_Annual_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_TOTAL_Annual_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_TOTAL_Annual_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_TOTAL_Annual_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_CROSS_POLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_CROSS_POL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_CROSS_POL_OPTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_CROSS_POL_OPT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_IMFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_IMF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As eleW_PRINT1Row
            Get
                Return CType(Me.Rows(index),eleW_PRINT1Row)
            End Get
        End Property
        
        Public Event eleW_PRINT1RowChanging As eleW_PRINT1RowChangeEventHandler
        
        Public Event eleW_PRINT1RowChanged As eleW_PRINT1RowChangeEventHandler
        
        Public Event eleW_PRINT1RowDeleting As eleW_PRINT1RowChangeEventHandler
        
        Public Event eleW_PRINT1RowDeleted As eleW_PRINT1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddeleW_PRINT1Row(ByVal row As eleW_PRINT1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddeleW_PRINT1Row( _
                    ByVal ID As Long,  _
                    ByVal Project_Name As String,  _
                    ByVal A_Station_NameA As String,  _
                    ByVal A_Station_NameB As String,  _
                    ByVal A_Series As String,  _
                    ByVal A_RF_Frequency As String,  _
                    ByVal A_Capacity As String,  _
                    ByVal A_Modulation As String,  _
                    ByVal A_Operation_Mode As String,  _
                    ByVal A_Longitude_A As String,  _
                    ByVal A_Latitude_A As String,  _
                    ByVal A_Elevation_A As String,  _
                    ByVal A_Main_Height_A As String,  _
                    ByVal A_SD_Height_A As String,  _
                    ByVal A_Main_Diameter_A As String,  _
                    ByVal A_SD_Diameter_A As String,  _
                    ByVal A_Main_Gain_A As String,  _
                    ByVal A_SD_Gain_A As String,  _
                    ByVal A_Longitude_B As String,  _
                    ByVal A_Latitude_B As String,  _
                    ByVal A_Elevation_B As String,  _
                    ByVal A_Main_Height_B As String,  _
                    ByVal A_SD_Height_B As String,  _
                    ByVal A_Main_Diameter_B As String,  _
                    ByVal A_SD_Diameter_B As String,  _
                    ByVal A_Main_Gain_B As String,  _
                    ByVal A_SD_Gain_B As String,  _
                    ByVal A_Path_Length As String,  _
                    ByVal A_Latitude_Aria As String,  _
                    ByVal A_Water_Size As String,  _
                    ByVal A_Terrain_Type As String,  _
                    ByVal A_Longitude_Aria As String,  _
                    ByVal A_Climatic_variables As String,  _
                    ByVal A_file_Fraction As String,  _
                    ByVal A_Rain_Zone As String,  _
                    ByVal A_Rain_Intensity As String,  _
                    ByVal A_Polarization As String,  _
                    ByVal A_TX_Power As String,  _
                    ByVal A_UnitSign_RX As String,  _
                    ByVal A_RX_Threshold As String,  _
                    ByVal A_Sytem_Gain As String,  _
                    ByVal A_Addtional_Loss As String,  _
                    ByVal A_Free_Space_Loss As String,  _
                    ByVal A_Receive_Signal_Loss As String,  _
                    ByVal A_Flat_Fade_Margin As String,  _
                    ByVal A_Mult_ITU_Worst_1 As String,  _
                    ByVal A_Mult_ITU_Worst_2 As String,  _
                    ByVal A_Mult_ITU_Annual_1 As String,  _
                    ByVal A_Mult_ITU_Annual_2 As String,  _
                    ByVal A_Rain_ITU_Worst_1 As String,  _
                    ByVal A_Rain_ITU_Worst_2 As String,  _
                    ByVal A_Rain_ITU_Annual_1 As String,  _
                    ByVal A_Rain_ITU_Annual_2 As String,  _
                    ByVal A_TOTAL_Annual_1 As String,  _
                    ByVal A_TOTAL_Annual_2 As String,  _
                    ByVal A_TOTAL_Annual_3 As String,  _
                    ByVal A_CROSS_POL As String,  _
                    ByVal A_CROSS_POL_OPT As String,  _
                    ByVal A_IMF As String) As eleW_PRINT1Row
            Dim roweleW_PRINT1Row As eleW_PRINT1Row = CType(Me.NewRow,eleW_PRINT1Row)
            Dim columnValuesArray() As Object = New Object() {ID, Project_Name, A_Station_NameA, A_Station_NameB, A_Series, A_RF_Frequency, A_Capacity, A_Modulation, A_Operation_Mode, A_Longitude_A, A_Latitude_A, A_Elevation_A, A_Main_Height_A, A_SD_Height_A, A_Main_Diameter_A, A_SD_Diameter_A, A_Main_Gain_A, A_SD_Gain_A, A_Longitude_B, A_Latitude_B, A_Elevation_B, A_Main_Height_B, A_SD_Height_B, A_Main_Diameter_B, A_SD_Diameter_B, A_Main_Gain_B, A_SD_Gain_B, A_Path_Length, A_Latitude_Aria, A_Water_Size, A_Terrain_Type, A_Longitude_Aria, A_Climatic_variables, A_file_Fraction, A_Rain_Zone, A_Rain_Intensity, A_Polarization, A_TX_Power, A_UnitSign_RX, A_RX_Threshold, A_Sytem_Gain, A_Addtional_Loss, A_Free_Space_Loss, A_Receive_Signal_Loss, A_Flat_Fade_Margin, A_Mult_ITU_Worst_1, A_Mult_ITU_Worst_2, A_Mult_ITU_Annual_1, A_Mult_ITU_Annual_2, A_Rain_ITU_Worst_1, A_Rain_ITU_Worst_2, A_Rain_ITU_Annual_1, A_Rain_ITU_Annual_2, A_TOTAL_Annual_1, A_TOTAL_Annual_2, A_TOTAL_Annual_3, A_CROSS_POL, A_CROSS_POL_OPT, A_IMF}
            roweleW_PRINT1Row.ItemArray = columnValuesArray
            Me.Rows.Add(roweleW_PRINT1Row)
            Return roweleW_PRINT1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Long) As eleW_PRINT1Row
            Return CType(Me.Rows.Find(New Object() {ID}),eleW_PRINT1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As eleW_PRINT1DataTable = CType(MyBase.Clone,eleW_PRINT1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New eleW_PRINT1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnProject_Name = MyBase.Columns("Project_Name")
            Me.columnA_Station_NameA = MyBase.Columns("A_Station_NameA")
            Me.columnA_Station_NameB = MyBase.Columns("A_Station_NameB")
            Me.columnA_Series = MyBase.Columns("A_Series")
            Me.columnA_RF_Frequency = MyBase.Columns("A_RF_Frequency")
            Me.columnA_Capacity = MyBase.Columns("A_Capacity")
            Me.columnA_Modulation = MyBase.Columns("A_Modulation")
            Me.columnA_Operation_Mode = MyBase.Columns("A_Operation_Mode")
            Me.columnA_Longitude_A = MyBase.Columns("A_Longitude_A")
            Me.columnA_Latitude_A = MyBase.Columns("A_Latitude_A")
            Me.columnA_Elevation_A = MyBase.Columns("A_Elevation_A")
            Me.columnA_Main_Height_A = MyBase.Columns("A_Main_Height_A")
            Me.columnA_SD_Height_A = MyBase.Columns("A_SD_Height_A")
            Me.columnA_Main_Diameter_A = MyBase.Columns("A_Main_Diameter_A")
            Me.columnA_SD_Diameter_A = MyBase.Columns("A_SD_Diameter_A")
            Me.columnA_Main_Gain_A = MyBase.Columns("A_Main_Gain_A")
            Me.columnA_SD_Gain_A = MyBase.Columns("A_SD_Gain_A")
            Me.columnA_Longitude_B = MyBase.Columns("A_Longitude_B")
            Me.columnA_Latitude_B = MyBase.Columns("A_Latitude_B")
            Me.columnA_Elevation_B = MyBase.Columns("A_Elevation_B")
            Me.columnA_Main_Height_B = MyBase.Columns("A_Main_Height_B")
            Me.columnA_SD_Height_B = MyBase.Columns("A_SD_Height_B")
            Me.columnA_Main_Diameter_B = MyBase.Columns("A_Main_Diameter_B")
            Me.columnA_SD_Diameter_B = MyBase.Columns("A_SD_Diameter_B")
            Me.columnA_Main_Gain_B = MyBase.Columns("A_Main_Gain_B")
            Me.columnA_SD_Gain_B = MyBase.Columns("A_SD_Gain_B")
            Me.columnA_Path_Length = MyBase.Columns("A_Path_Length")
            Me.columnA_Latitude_Aria = MyBase.Columns("A_Latitude_Aria")
            Me.columnA_Water_Size = MyBase.Columns("A_Water_Size")
            Me.columnA_Terrain_Type = MyBase.Columns("A_Terrain_Type")
            Me.columnA_Longitude_Aria = MyBase.Columns("A_Longitude_Aria")
            Me.columnA_Climatic_variables = MyBase.Columns("A_Climatic_variables")
            Me.columnA_file_Fraction = MyBase.Columns("A_file_Fraction")
            Me.columnA_Rain_Zone = MyBase.Columns("A_Rain_Zone")
            Me.columnA_Rain_Intensity = MyBase.Columns("A_Rain_Intensity")
            Me.columnA_Polarization = MyBase.Columns("A_Polarization")
            Me.columnA_TX_Power = MyBase.Columns("A_TX_Power")
            Me.columnA_UnitSign_RX = MyBase.Columns("A_UnitSign_RX")
            Me.columnA_RX_Threshold = MyBase.Columns("A_RX_Threshold")
            Me.columnA_Sytem_Gain = MyBase.Columns("A_Sytem_Gain")
            Me.columnA_Addtional_Loss = MyBase.Columns("A_Addtional_Loss")
            Me.columnA_Free_Space_Loss = MyBase.Columns("A_Free_Space_Loss")
            Me.columnA_Receive_Signal_Loss = MyBase.Columns("A_Receive_Signal_Loss")
            Me.columnA_Flat_Fade_Margin = MyBase.Columns("A_Flat_Fade_Margin")
            Me.columnA_Mult_ITU_Worst_1 = MyBase.Columns("A_Mult_ITU_Worst_1")
            Me.columnA_Mult_ITU_Worst_2 = MyBase.Columns("A_Mult_ITU_Worst_2")
            Me.columnA_Mult_ITU_Annual_1 = MyBase.Columns("A_Mult_ITU_Annual_1")
            Me.columnA_Mult_ITU_Annual_2 = MyBase.Columns("A_Mult_ITU_Annual_2")
            Me.columnA_Rain_ITU_Worst_1 = MyBase.Columns("A_Rain_ITU_Worst_1")
            Me.columnA_Rain_ITU_Worst_2 = MyBase.Columns("A_Rain_ITU_Worst_2")
            Me.columnA_Rain_ITU_Annual_1 = MyBase.Columns("A_Rain_ITU_Annual_1")
            Me.columnA_Rain_ITU_Annual_2 = MyBase.Columns("A_Rain_ITU_Annual_2")
            Me.columnA_TOTAL_Annual_1 = MyBase.Columns("A_TOTAL_Annual_1")
            Me.columnA_TOTAL_Annual_2 = MyBase.Columns("A_TOTAL_Annual_2")
            Me.columnA_TOTAL_Annual_3 = MyBase.Columns("A_TOTAL_Annual_3")
            Me.columnA_CROSS_POL = MyBase.Columns("A_CROSS_POL")
            Me.columnA_CROSS_POL_OPT = MyBase.Columns("A_CROSS_POL_OPT")
            Me.columnA_IMF = MyBase.Columns("A_IMF")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnProject_Name = New Global.System.Data.DataColumn("Project_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProject_Name)
            Me.columnA_Station_NameA = New Global.System.Data.DataColumn("A_Station_NameA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Station_NameA)
            Me.columnA_Station_NameB = New Global.System.Data.DataColumn("A_Station_NameB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Station_NameB)
            Me.columnA_Series = New Global.System.Data.DataColumn("A_Series", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Series)
            Me.columnA_RF_Frequency = New Global.System.Data.DataColumn("A_RF_Frequency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_RF_Frequency)
            Me.columnA_Capacity = New Global.System.Data.DataColumn("A_Capacity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Capacity)
            Me.columnA_Modulation = New Global.System.Data.DataColumn("A_Modulation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Modulation)
            Me.columnA_Operation_Mode = New Global.System.Data.DataColumn("A_Operation_Mode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Operation_Mode)
            Me.columnA_Longitude_A = New Global.System.Data.DataColumn("A_Longitude_A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Longitude_A)
            Me.columnA_Latitude_A = New Global.System.Data.DataColumn("A_Latitude_A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Latitude_A)
            Me.columnA_Elevation_A = New Global.System.Data.DataColumn("A_Elevation_A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Elevation_A)
            Me.columnA_Main_Height_A = New Global.System.Data.DataColumn("A_Main_Height_A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Main_Height_A)
            Me.columnA_SD_Height_A = New Global.System.Data.DataColumn("A_SD_Height_A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_SD_Height_A)
            Me.columnA_Main_Diameter_A = New Global.System.Data.DataColumn("A_Main_Diameter_A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Main_Diameter_A)
            Me.columnA_SD_Diameter_A = New Global.System.Data.DataColumn("A_SD_Diameter_A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_SD_Diameter_A)
            Me.columnA_Main_Gain_A = New Global.System.Data.DataColumn("A_Main_Gain_A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Main_Gain_A)
            Me.columnA_SD_Gain_A = New Global.System.Data.DataColumn("A_SD_Gain_A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_SD_Gain_A)
            Me.columnA_Longitude_B = New Global.System.Data.DataColumn("A_Longitude_B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Longitude_B)
            Me.columnA_Latitude_B = New Global.System.Data.DataColumn("A_Latitude_B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Latitude_B)
            Me.columnA_Elevation_B = New Global.System.Data.DataColumn("A_Elevation_B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Elevation_B)
            Me.columnA_Main_Height_B = New Global.System.Data.DataColumn("A_Main_Height_B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Main_Height_B)
            Me.columnA_SD_Height_B = New Global.System.Data.DataColumn("A_SD_Height_B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_SD_Height_B)
            Me.columnA_Main_Diameter_B = New Global.System.Data.DataColumn("A_Main_Diameter_B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Main_Diameter_B)
            Me.columnA_SD_Diameter_B = New Global.System.Data.DataColumn("A_SD_Diameter_B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_SD_Diameter_B)
            Me.columnA_Main_Gain_B = New Global.System.Data.DataColumn("A_Main_Gain_B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Main_Gain_B)
            Me.columnA_SD_Gain_B = New Global.System.Data.DataColumn("A_SD_Gain_B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_SD_Gain_B)
            Me.columnA_Path_Length = New Global.System.Data.DataColumn("A_Path_Length", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Path_Length)
            Me.columnA_Latitude_Aria = New Global.System.Data.DataColumn("A_Latitude_Aria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Latitude_Aria)
            Me.columnA_Water_Size = New Global.System.Data.DataColumn("A_Water_Size", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Water_Size)
            Me.columnA_Terrain_Type = New Global.System.Data.DataColumn("A_Terrain_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Terrain_Type)
            Me.columnA_Longitude_Aria = New Global.System.Data.DataColumn("A_Longitude_Aria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Longitude_Aria)
            Me.columnA_Climatic_variables = New Global.System.Data.DataColumn("A_Climatic_variables", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Climatic_variables)
            Me.columnA_file_Fraction = New Global.System.Data.DataColumn("A_file_Fraction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_file_Fraction)
            Me.columnA_Rain_Zone = New Global.System.Data.DataColumn("A_Rain_Zone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Rain_Zone)
            Me.columnA_Rain_Intensity = New Global.System.Data.DataColumn("A_Rain_Intensity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Rain_Intensity)
            Me.columnA_Polarization = New Global.System.Data.DataColumn("A_Polarization", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Polarization)
            Me.columnA_TX_Power = New Global.System.Data.DataColumn("A_TX_Power", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_TX_Power)
            Me.columnA_UnitSign_RX = New Global.System.Data.DataColumn("A_UnitSign_RX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_UnitSign_RX)
            Me.columnA_RX_Threshold = New Global.System.Data.DataColumn("A_RX_Threshold", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_RX_Threshold)
            Me.columnA_Sytem_Gain = New Global.System.Data.DataColumn("A_Sytem_Gain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Sytem_Gain)
            Me.columnA_Addtional_Loss = New Global.System.Data.DataColumn("A_Addtional_Loss", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Addtional_Loss)
            Me.columnA_Free_Space_Loss = New Global.System.Data.DataColumn("A_Free_Space_Loss", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Free_Space_Loss)
            Me.columnA_Receive_Signal_Loss = New Global.System.Data.DataColumn("A_Receive_Signal_Loss", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Receive_Signal_Loss)
            Me.columnA_Flat_Fade_Margin = New Global.System.Data.DataColumn("A_Flat_Fade_Margin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Flat_Fade_Margin)
            Me.columnA_Mult_ITU_Worst_1 = New Global.System.Data.DataColumn("A_Mult_ITU_Worst_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Mult_ITU_Worst_1)
            Me.columnA_Mult_ITU_Worst_2 = New Global.System.Data.DataColumn("A_Mult_ITU_Worst_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Mult_ITU_Worst_2)
            Me.columnA_Mult_ITU_Annual_1 = New Global.System.Data.DataColumn("A_Mult_ITU_Annual_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Mult_ITU_Annual_1)
            Me.columnA_Mult_ITU_Annual_2 = New Global.System.Data.DataColumn("A_Mult_ITU_Annual_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Mult_ITU_Annual_2)
            Me.columnA_Rain_ITU_Worst_1 = New Global.System.Data.DataColumn("A_Rain_ITU_Worst_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Rain_ITU_Worst_1)
            Me.columnA_Rain_ITU_Worst_2 = New Global.System.Data.DataColumn("A_Rain_ITU_Worst_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Rain_ITU_Worst_2)
            Me.columnA_Rain_ITU_Annual_1 = New Global.System.Data.DataColumn("A_Rain_ITU_Annual_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Rain_ITU_Annual_1)
            Me.columnA_Rain_ITU_Annual_2 = New Global.System.Data.DataColumn("A_Rain_ITU_Annual_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_Rain_ITU_Annual_2)
            Me.columnA_TOTAL_Annual_1 = New Global.System.Data.DataColumn("A_TOTAL_Annual_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_TOTAL_Annual_1)
            Me.columnA_TOTAL_Annual_2 = New Global.System.Data.DataColumn("A_TOTAL_Annual_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_TOTAL_Annual_2)
            Me.columnA_TOTAL_Annual_3 = New Global.System.Data.DataColumn("A_TOTAL_Annual_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_TOTAL_Annual_3)
            Me.columnA_CROSS_POL = New Global.System.Data.DataColumn("A_CROSS_POL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_CROSS_POL)
            Me.columnA_CROSS_POL_OPT = New Global.System.Data.DataColumn("A_CROSS_POL_OPT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_CROSS_POL_OPT)
            Me.columnA_IMF = New Global.System.Data.DataColumn("A_IMF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_IMF)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("W_PRINT1Key1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NeweleW_PRINT1Row() As eleW_PRINT1Row
            Return CType(Me.NewRow,eleW_PRINT1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New eleW_PRINT1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(eleW_PRINT1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.eleW_PRINT1RowChangedEvent) Is Nothing) Then
                RaiseEvent eleW_PRINT1RowChanged(Me, New eleW_PRINT1RowChangeEvent(CType(e.Row,eleW_PRINT1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.eleW_PRINT1RowChangingEvent) Is Nothing) Then
                RaiseEvent eleW_PRINT1RowChanging(Me, New eleW_PRINT1RowChangeEvent(CType(e.Row,eleW_PRINT1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.eleW_PRINT1RowDeletedEvent) Is Nothing) Then
                RaiseEvent eleW_PRINT1RowDeleted(Me, New eleW_PRINT1RowChangeEvent(CType(e.Row,eleW_PRINT1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.eleW_PRINT1RowDeletingEvent) Is Nothing) Then
                RaiseEvent eleW_PRINT1RowDeleting(Me, New eleW_PRINT1RowChangeEvent(CType(e.Row,eleW_PRINT1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveeleW_PRINT1Row(ByVal row As eleW_PRINT1Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As W_PRINT1 = New W_PRINT1()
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
            attribute2.FixedValue = "eleW_PRINT1DataTable"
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
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class eleW_PRINT1Row
        Inherits Global.System.Data.DataRow
        
        Private tableeleW_PRINT1 As eleW_PRINT1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableeleW_PRINT1 = CType(Me.Table,eleW_PRINT1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Long
            Get
                Return CType(Me(Me.tableeleW_PRINT1.IDColumn),Long)
            End Get
            Set
                Me(Me.tableeleW_PRINT1.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Project_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.Project_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'Project_Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.Project_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Station_NameA() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_Station_NameAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Station_NameA' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_Station_NameAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Station_NameB() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_Station_NameBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Station_NameB' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_Station_NameBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Series() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_SeriesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Series' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_SeriesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_RF_Frequency() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_RF_FrequencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_RF_Frequency' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_RF_FrequencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Capacity() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_CapacityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Capacity' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_CapacityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Modulation() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_ModulationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Modulation' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_ModulationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Operation_Mode() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_Operation_ModeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Operation_Mode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_Operation_ModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Longitude_A() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_Longitude_AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Longitude_A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_Longitude_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Latitude_A() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_Latitude_AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Latitude_A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_Latitude_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Elevation_A() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_Elevation_AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Elevation_A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_Elevation_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Main_Height_A() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_Main_Height_AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Main_Height_A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_Main_Height_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_SD_Height_A() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_SD_Height_AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_SD_Height_A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_SD_Height_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Main_Diameter_A() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_Main_Diameter_AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Main_Diameter_A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_Main_Diameter_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_SD_Diameter_A() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_SD_Diameter_AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_SD_Diameter_A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_SD_Diameter_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Main_Gain_A() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_Main_Gain_AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Main_Gain_A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_Main_Gain_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_SD_Gain_A() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_SD_Gain_AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_SD_Gain_A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_SD_Gain_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Longitude_B() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_Longitude_BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Longitude_B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_Longitude_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Latitude_B() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_Latitude_BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Latitude_B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_Latitude_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Elevation_B() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_Elevation_BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Elevation_B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_Elevation_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Main_Height_B() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_Main_Height_BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Main_Height_B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_Main_Height_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_SD_Height_B() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_SD_Height_BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_SD_Height_B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_SD_Height_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Main_Diameter_B() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_Main_Diameter_BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Main_Diameter_B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_Main_Diameter_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_SD_Diameter_B() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_SD_Diameter_BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_SD_Diameter_B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_SD_Diameter_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Main_Gain_B() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_Main_Gain_BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Main_Gain_B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_Main_Gain_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_SD_Gain_B() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_SD_Gain_BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_SD_Gain_B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_SD_Gain_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Path_Length() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_Path_LengthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Path_Length' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_Path_LengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Latitude_Aria() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_Latitude_AriaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Latitude_Aria' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_Latitude_AriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Water_Size() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_Water_SizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Water_Size' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_Water_SizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Terrain_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_Terrain_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Terrain_Type' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_Terrain_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Longitude_Aria() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_Longitude_AriaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Longitude_Aria' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_Longitude_AriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Climatic_variables() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_Climatic_variablesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Climatic_variables' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_Climatic_variablesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_file_Fraction() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_file_FractionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_file_Fraction' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_file_FractionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Rain_Zone() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_Rain_ZoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Rain_Zone' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_Rain_ZoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Rain_Intensity() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_Rain_IntensityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Rain_Intensity' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_Rain_IntensityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Polarization() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_PolarizationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Polarization' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_PolarizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_TX_Power() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_TX_PowerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_TX_Power' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_TX_PowerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_UnitSign_RX() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_UnitSign_RXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_UnitSign_RX' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_UnitSign_RXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_RX_Threshold() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_RX_ThresholdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_RX_Threshold' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_RX_ThresholdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Sytem_Gain() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_Sytem_GainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Sytem_Gain' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_Sytem_GainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Addtional_Loss() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_Addtional_LossColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Addtional_Loss' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_Addtional_LossColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Free_Space_Loss() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_Free_Space_LossColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Free_Space_Loss' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_Free_Space_LossColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Receive_Signal_Loss() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_Receive_Signal_LossColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Receive_Signal_Loss' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_Receive_Signal_LossColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Flat_Fade_Margin() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_Flat_Fade_MarginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Flat_Fade_Margin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_Flat_Fade_MarginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Mult_ITU_Worst_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_Mult_ITU_Worst_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Mult_ITU_Worst_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_Mult_ITU_Worst_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Mult_ITU_Worst_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_Mult_ITU_Worst_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Mult_ITU_Worst_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_Mult_ITU_Worst_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Mult_ITU_Annual_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_Mult_ITU_Annual_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Mult_ITU_Annual_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_Mult_ITU_Annual_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Mult_ITU_Annual_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_Mult_ITU_Annual_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Mult_ITU_Annual_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_Mult_ITU_Annual_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Rain_ITU_Worst_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_Rain_ITU_Worst_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Rain_ITU_Worst_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_Rain_ITU_Worst_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Rain_ITU_Worst_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_Rain_ITU_Worst_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Rain_ITU_Worst_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_Rain_ITU_Worst_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Rain_ITU_Annual_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_Rain_ITU_Annual_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Rain_ITU_Annual_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_Rain_ITU_Annual_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_Rain_ITU_Annual_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_Rain_ITU_Annual_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_Rain_ITU_Annual_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_Rain_ITU_Annual_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_TOTAL_Annual_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_TOTAL_Annual_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_TOTAL_Annual_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_TOTAL_Annual_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_TOTAL_Annual_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_TOTAL_Annual_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_TOTAL_Annual_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_TOTAL_Annual_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_TOTAL_Annual_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_TOTAL_Annual_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_TOTAL_Annual_3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_TOTAL_Annual_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_CROSS_POL() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_CROSS_POLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_CROSS_POL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_CROSS_POLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_CROSS_POL_OPT() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_CROSS_POL_OPTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_CROSS_POL_OPT' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_CROSS_POL_OPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_IMF() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT1.A_IMFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT1' にある列 'A_IMF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT1.A_IMFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProject_NameNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.Project_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProject_NameNull()
            Me(Me.tableeleW_PRINT1.Project_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_Station_NameANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_Station_NameAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_Station_NameANull()
            Me(Me.tableeleW_PRINT1.A_Station_NameAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_Station_NameBNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_Station_NameBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_Station_NameBNull()
            Me(Me.tableeleW_PRINT1.A_Station_NameBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_SeriesNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_SeriesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_SeriesNull()
            Me(Me.tableeleW_PRINT1.A_SeriesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_RF_FrequencyNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_RF_FrequencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_RF_FrequencyNull()
            Me(Me.tableeleW_PRINT1.A_RF_FrequencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_CapacityNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_CapacityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_CapacityNull()
            Me(Me.tableeleW_PRINT1.A_CapacityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_ModulationNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_ModulationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_ModulationNull()
            Me(Me.tableeleW_PRINT1.A_ModulationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_Operation_ModeNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_Operation_ModeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_Operation_ModeNull()
            Me(Me.tableeleW_PRINT1.A_Operation_ModeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_Longitude_ANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_Longitude_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_Longitude_ANull()
            Me(Me.tableeleW_PRINT1.A_Longitude_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_Latitude_ANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_Latitude_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_Latitude_ANull()
            Me(Me.tableeleW_PRINT1.A_Latitude_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_Elevation_ANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_Elevation_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_Elevation_ANull()
            Me(Me.tableeleW_PRINT1.A_Elevation_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_Main_Height_ANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_Main_Height_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_Main_Height_ANull()
            Me(Me.tableeleW_PRINT1.A_Main_Height_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_SD_Height_ANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_SD_Height_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_SD_Height_ANull()
            Me(Me.tableeleW_PRINT1.A_SD_Height_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_Main_Diameter_ANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_Main_Diameter_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_Main_Diameter_ANull()
            Me(Me.tableeleW_PRINT1.A_Main_Diameter_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_SD_Diameter_ANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_SD_Diameter_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_SD_Diameter_ANull()
            Me(Me.tableeleW_PRINT1.A_SD_Diameter_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_Main_Gain_ANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_Main_Gain_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_Main_Gain_ANull()
            Me(Me.tableeleW_PRINT1.A_Main_Gain_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_SD_Gain_ANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_SD_Gain_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_SD_Gain_ANull()
            Me(Me.tableeleW_PRINT1.A_SD_Gain_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_Longitude_BNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_Longitude_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_Longitude_BNull()
            Me(Me.tableeleW_PRINT1.A_Longitude_BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_Latitude_BNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_Latitude_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_Latitude_BNull()
            Me(Me.tableeleW_PRINT1.A_Latitude_BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_Elevation_BNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_Elevation_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_Elevation_BNull()
            Me(Me.tableeleW_PRINT1.A_Elevation_BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_Main_Height_BNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_Main_Height_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_Main_Height_BNull()
            Me(Me.tableeleW_PRINT1.A_Main_Height_BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_SD_Height_BNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_SD_Height_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_SD_Height_BNull()
            Me(Me.tableeleW_PRINT1.A_SD_Height_BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_Main_Diameter_BNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_Main_Diameter_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_Main_Diameter_BNull()
            Me(Me.tableeleW_PRINT1.A_Main_Diameter_BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_SD_Diameter_BNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_SD_Diameter_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_SD_Diameter_BNull()
            Me(Me.tableeleW_PRINT1.A_SD_Diameter_BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_Main_Gain_BNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_Main_Gain_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_Main_Gain_BNull()
            Me(Me.tableeleW_PRINT1.A_Main_Gain_BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_SD_Gain_BNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_SD_Gain_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_SD_Gain_BNull()
            Me(Me.tableeleW_PRINT1.A_SD_Gain_BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_Path_LengthNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_Path_LengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_Path_LengthNull()
            Me(Me.tableeleW_PRINT1.A_Path_LengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_Latitude_AriaNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_Latitude_AriaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_Latitude_AriaNull()
            Me(Me.tableeleW_PRINT1.A_Latitude_AriaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_Water_SizeNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_Water_SizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_Water_SizeNull()
            Me(Me.tableeleW_PRINT1.A_Water_SizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_Terrain_TypeNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_Terrain_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_Terrain_TypeNull()
            Me(Me.tableeleW_PRINT1.A_Terrain_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_Longitude_AriaNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_Longitude_AriaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_Longitude_AriaNull()
            Me(Me.tableeleW_PRINT1.A_Longitude_AriaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_Climatic_variablesNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_Climatic_variablesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_Climatic_variablesNull()
            Me(Me.tableeleW_PRINT1.A_Climatic_variablesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_file_FractionNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_file_FractionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_file_FractionNull()
            Me(Me.tableeleW_PRINT1.A_file_FractionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_Rain_ZoneNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_Rain_ZoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_Rain_ZoneNull()
            Me(Me.tableeleW_PRINT1.A_Rain_ZoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_Rain_IntensityNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_Rain_IntensityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_Rain_IntensityNull()
            Me(Me.tableeleW_PRINT1.A_Rain_IntensityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_PolarizationNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_PolarizationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_PolarizationNull()
            Me(Me.tableeleW_PRINT1.A_PolarizationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_TX_PowerNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_TX_PowerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_TX_PowerNull()
            Me(Me.tableeleW_PRINT1.A_TX_PowerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_UnitSign_RXNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_UnitSign_RXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_UnitSign_RXNull()
            Me(Me.tableeleW_PRINT1.A_UnitSign_RXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_RX_ThresholdNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_RX_ThresholdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_RX_ThresholdNull()
            Me(Me.tableeleW_PRINT1.A_RX_ThresholdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_Sytem_GainNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_Sytem_GainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_Sytem_GainNull()
            Me(Me.tableeleW_PRINT1.A_Sytem_GainColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_Addtional_LossNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_Addtional_LossColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_Addtional_LossNull()
            Me(Me.tableeleW_PRINT1.A_Addtional_LossColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_Free_Space_LossNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_Free_Space_LossColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_Free_Space_LossNull()
            Me(Me.tableeleW_PRINT1.A_Free_Space_LossColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_Receive_Signal_LossNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_Receive_Signal_LossColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_Receive_Signal_LossNull()
            Me(Me.tableeleW_PRINT1.A_Receive_Signal_LossColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_Flat_Fade_MarginNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_Flat_Fade_MarginColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_Flat_Fade_MarginNull()
            Me(Me.tableeleW_PRINT1.A_Flat_Fade_MarginColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_Mult_ITU_Worst_1Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_Mult_ITU_Worst_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_Mult_ITU_Worst_1Null()
            Me(Me.tableeleW_PRINT1.A_Mult_ITU_Worst_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_Mult_ITU_Worst_2Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_Mult_ITU_Worst_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_Mult_ITU_Worst_2Null()
            Me(Me.tableeleW_PRINT1.A_Mult_ITU_Worst_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_Mult_ITU_Annual_1Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_Mult_ITU_Annual_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_Mult_ITU_Annual_1Null()
            Me(Me.tableeleW_PRINT1.A_Mult_ITU_Annual_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_Mult_ITU_Annual_2Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_Mult_ITU_Annual_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_Mult_ITU_Annual_2Null()
            Me(Me.tableeleW_PRINT1.A_Mult_ITU_Annual_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_Rain_ITU_Worst_1Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_Rain_ITU_Worst_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_Rain_ITU_Worst_1Null()
            Me(Me.tableeleW_PRINT1.A_Rain_ITU_Worst_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_Rain_ITU_Worst_2Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_Rain_ITU_Worst_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_Rain_ITU_Worst_2Null()
            Me(Me.tableeleW_PRINT1.A_Rain_ITU_Worst_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_Rain_ITU_Annual_1Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_Rain_ITU_Annual_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_Rain_ITU_Annual_1Null()
            Me(Me.tableeleW_PRINT1.A_Rain_ITU_Annual_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_Rain_ITU_Annual_2Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_Rain_ITU_Annual_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_Rain_ITU_Annual_2Null()
            Me(Me.tableeleW_PRINT1.A_Rain_ITU_Annual_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_TOTAL_Annual_1Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_TOTAL_Annual_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_TOTAL_Annual_1Null()
            Me(Me.tableeleW_PRINT1.A_TOTAL_Annual_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_TOTAL_Annual_2Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_TOTAL_Annual_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_TOTAL_Annual_2Null()
            Me(Me.tableeleW_PRINT1.A_TOTAL_Annual_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_TOTAL_Annual_3Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_TOTAL_Annual_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_TOTAL_Annual_3Null()
            Me(Me.tableeleW_PRINT1.A_TOTAL_Annual_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_CROSS_POLNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_CROSS_POLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_CROSS_POLNull()
            Me(Me.tableeleW_PRINT1.A_CROSS_POLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_CROSS_POL_OPTNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_CROSS_POL_OPTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_CROSS_POL_OPTNull()
            Me(Me.tableeleW_PRINT1.A_CROSS_POL_OPTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_IMFNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT1.A_IMFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_IMFNull()
            Me(Me.tableeleW_PRINT1.A_IMFColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class eleW_PRINT1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As eleW_PRINT1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As eleW_PRINT1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As eleW_PRINT1Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
