Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("W_PRINT4"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class W_PRINT4
    Inherits Global.System.Data.DataSet
    
    Private tableeleW_PRINT4 As eleW_PRINT4DataTable
    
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
            If (Not (ds.Tables("eleW_PRINT4")) Is Nothing) Then
                MyBase.Tables.Add(New eleW_PRINT4DataTable(ds.Tables("eleW_PRINT4")))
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
    Public ReadOnly Property eleW_PRINT4() As eleW_PRINT4DataTable
        Get
            Return Me.tableeleW_PRINT4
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
        Dim cln As W_PRINT4 = CType(MyBase.Clone,W_PRINT4)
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
            If (Not (ds.Tables("eleW_PRINT4")) Is Nothing) Then
                MyBase.Tables.Add(New eleW_PRINT4DataTable(ds.Tables("eleW_PRINT4")))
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
        Me.tableeleW_PRINT4 = CType(MyBase.Tables("eleW_PRINT4"),eleW_PRINT4DataTable)
        If (initTable = true) Then
            If (Not (Me.tableeleW_PRINT4) Is Nothing) Then
                Me.tableeleW_PRINT4.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "W_PRINT4"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/W_PRINT4.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableeleW_PRINT4 = New eleW_PRINT4DataTable()
        MyBase.Tables.Add(Me.tableeleW_PRINT4)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeeleW_PRINT4() As Boolean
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
        Dim ds As W_PRINT4 = New W_PRINT4()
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
    
    Public Delegate Sub eleW_PRINT4RowChangeEventHandler(ByVal sender As Object, ByVal e As eleW_PRINT4RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class eleW_PRINT4DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnD_Station_NameA As Global.System.Data.DataColumn
        
        Private columnD_Station_NameB As Global.System.Data.DataColumn
        
        Private columnD_Series As Global.System.Data.DataColumn
        
        Private columnD_RF_Frequency As Global.System.Data.DataColumn
        
        Private columnD_Capacity As Global.System.Data.DataColumn
        
        Private columnD_Modulation As Global.System.Data.DataColumn
        
        Private columnD_Operation_Mode As Global.System.Data.DataColumn
        
        Private columnD_Longitude_A As Global.System.Data.DataColumn
        
        Private columnD_Latitude_A As Global.System.Data.DataColumn
        
        Private columnD_Elevation_A As Global.System.Data.DataColumn
        
        Private columnD_Main_Height_A As Global.System.Data.DataColumn
        
        Private columnD_SD_Height_A As Global.System.Data.DataColumn
        
        Private columnD_Main_Diameter_A As Global.System.Data.DataColumn
        
        Private columnD_SD_Diameter_A As Global.System.Data.DataColumn
        
        Private columnD_Main_Gain_A As Global.System.Data.DataColumn
        
        Private columnD_SD_Gain_A As Global.System.Data.DataColumn
        
        Private columnD_Longitude_B As Global.System.Data.DataColumn
        
        Private columnD_Latitude_B As Global.System.Data.DataColumn
        
        Private columnD_Elevation_B As Global.System.Data.DataColumn
        
        Private columnD_Main_Height_B As Global.System.Data.DataColumn
        
        Private columnD_SD_Height_B As Global.System.Data.DataColumn
        
        Private columnD_Main_Diameter_B As Global.System.Data.DataColumn
        
        Private columnD_SD_Diameter_B As Global.System.Data.DataColumn
        
        Private columnD_Main_Gain_B As Global.System.Data.DataColumn
        
        Private columnD_SD_Gain_B As Global.System.Data.DataColumn
        
        Private columnD_Path_Length As Global.System.Data.DataColumn
        
        Private columnD_Latitude_Aria As Global.System.Data.DataColumn
        
        Private columnD_Water_Size As Global.System.Data.DataColumn
        
        Private columnD_Terrain_Type As Global.System.Data.DataColumn
        
        Private columnD_Longitude_Aria As Global.System.Data.DataColumn
        
        Private columnD_Climatic_variables As Global.System.Data.DataColumn
        
        Private columnD_file_Fraction As Global.System.Data.DataColumn
        
        Private columnD_Rain_Zone As Global.System.Data.DataColumn
        
        Private columnD_Rain_Intensity As Global.System.Data.DataColumn
        
        Private columnD_Polarization As Global.System.Data.DataColumn
        
        Private columnD_TX_Power As Global.System.Data.DataColumn
        
        Private columnD_UnitSign_RX As Global.System.Data.DataColumn
        
        Private columnD_RX_Threshold As Global.System.Data.DataColumn
        
        Private columnD_Sytem_Gain As Global.System.Data.DataColumn
        
        Private columnD_Addtional_Loss As Global.System.Data.DataColumn
        
        Private columnD_Free_Space_Loss As Global.System.Data.DataColumn
        
        Private columnD_Receive_Signal_Loss As Global.System.Data.DataColumn
        
        Private columnD_Flat_Fade_Margin As Global.System.Data.DataColumn
        
        Private columnD_Mult_ITU_Worst_1 As Global.System.Data.DataColumn
        
        Private columnD_Mult_ITU_Worst_2 As Global.System.Data.DataColumn
        
        Private columnD_Mult_ITU_Annual_1 As Global.System.Data.DataColumn
        
        Private columnD_Mult_ITU_Annual_2 As Global.System.Data.DataColumn
        
        Private columnD_Rain_ITU_Worst_1 As Global.System.Data.DataColumn
        
        Private columnD_Rain_ITU_Worst_2 As Global.System.Data.DataColumn
        
        Private columnD_Rain_ITU_Annual_1 As Global.System.Data.DataColumn
        
        Private columnD_Rain_ITU_Annual_2 As Global.System.Data.DataColumn
        
        Private columnD_TOTAL_Annual_1 As Global.System.Data.DataColumn
        
        Private columnD_TOTAL_Annual_2 As Global.System.Data.DataColumn
        
        Private columnD_TOTAL_Annual_3 As Global.System.Data.DataColumn
        
        Private columnD_CROSS_POL As Global.System.Data.DataColumn
        
        Private columnD_CROSS_POL_OPT As Global.System.Data.DataColumn
        
        Private columnD_IMF As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "eleW_PRINT4"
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
        Public ReadOnly Property D_Station_NameAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Station_NameA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_Station_NameBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Station_NameB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_SeriesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Series
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_RF_FrequencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_RF_Frequency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_CapacityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Capacity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_ModulationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Modulation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_Operation_ModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Operation_Mode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_Longitude_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Longitude_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_Latitude_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Latitude_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_Elevation_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Elevation_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_Main_Height_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Main_Height_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_SD_Height_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_SD_Height_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_Main_Diameter_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Main_Diameter_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_SD_Diameter_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_SD_Diameter_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_Main_Gain_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Main_Gain_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_SD_Gain_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_SD_Gain_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_Longitude_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Longitude_B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_Latitude_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Latitude_B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_Elevation_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Elevation_B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_Main_Height_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Main_Height_B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_SD_Height_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_SD_Height_B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_Main_Diameter_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Main_Diameter_B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_SD_Diameter_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_SD_Diameter_B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_Main_Gain_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Main_Gain_B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_SD_Gain_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_SD_Gain_B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_Path_LengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Path_Length
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_Latitude_AriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Latitude_Aria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_Water_SizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Water_Size
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_Terrain_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Terrain_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_Longitude_AriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Longitude_Aria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_Climatic_variablesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Climatic_variables
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_file_FractionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_file_Fraction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_Rain_ZoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Rain_Zone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_Rain_IntensityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Rain_Intensity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_PolarizationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Polarization
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_TX_PowerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_TX_Power
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_UnitSign_RXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_UnitSign_RX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_RX_ThresholdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_RX_Threshold
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_Sytem_GainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Sytem_Gain
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_Addtional_LossColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Addtional_Loss
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_Free_Space_LossColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Free_Space_Loss
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_Receive_Signal_LossColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Receive_Signal_Loss
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_Flat_Fade_MarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Flat_Fade_Margin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_Mult_ITU_Worst_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Mult_ITU_Worst_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_Mult_ITU_Worst_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Mult_ITU_Worst_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_Mult_ITU_Annual_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Mult_ITU_Annual_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_Mult_ITU_Annual_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Mult_ITU_Annual_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_Rain_ITU_Worst_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Rain_ITU_Worst_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_Rain_ITU_Worst_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Rain_ITU_Worst_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_Rain_ITU_Annual_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Rain_ITU_Annual_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_Rain_ITU_Annual_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_Rain_ITU_Annual_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_TOTAL_Annual_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_TOTAL_Annual_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_TOTAL_Annual_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_TOTAL_Annual_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_TOTAL_Annual_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_TOTAL_Annual_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_CROSS_POLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_CROSS_POL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_CROSS_POL_OPTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_CROSS_POL_OPT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_IMFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_IMF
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As eleW_PRINT4Row
            Get
                Return CType(Me.Rows(index),eleW_PRINT4Row)
            End Get
        End Property
        
        Public Event eleW_PRINT4RowChanging As eleW_PRINT4RowChangeEventHandler
        
        Public Event eleW_PRINT4RowChanged As eleW_PRINT4RowChangeEventHandler
        
        Public Event eleW_PRINT4RowDeleting As eleW_PRINT4RowChangeEventHandler
        
        Public Event eleW_PRINT4RowDeleted As eleW_PRINT4RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddeleW_PRINT4Row(ByVal row As eleW_PRINT4Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddeleW_PRINT4Row( _
                    ByVal ID As Long,  _
                    ByVal D_Station_NameA As String,  _
                    ByVal D_Station_NameB As String,  _
                    ByVal D_Series As String,  _
                    ByVal D_RF_Frequency As String,  _
                    ByVal D_Capacity As String,  _
                    ByVal D_Modulation As String,  _
                    ByVal D_Operation_Mode As String,  _
                    ByVal D_Longitude_A As String,  _
                    ByVal D_Latitude_A As String,  _
                    ByVal D_Elevation_A As String,  _
                    ByVal D_Main_Height_A As String,  _
                    ByVal D_SD_Height_A As String,  _
                    ByVal D_Main_Diameter_A As String,  _
                    ByVal D_SD_Diameter_A As String,  _
                    ByVal D_Main_Gain_A As String,  _
                    ByVal D_SD_Gain_A As String,  _
                    ByVal D_Longitude_B As String,  _
                    ByVal D_Latitude_B As String,  _
                    ByVal D_Elevation_B As String,  _
                    ByVal D_Main_Height_B As String,  _
                    ByVal D_SD_Height_B As String,  _
                    ByVal D_Main_Diameter_B As String,  _
                    ByVal D_SD_Diameter_B As String,  _
                    ByVal D_Main_Gain_B As String,  _
                    ByVal D_SD_Gain_B As String,  _
                    ByVal D_Path_Length As String,  _
                    ByVal D_Latitude_Aria As String,  _
                    ByVal D_Water_Size As String,  _
                    ByVal D_Terrain_Type As String,  _
                    ByVal D_Longitude_Aria As String,  _
                    ByVal D_Climatic_variables As String,  _
                    ByVal D_file_Fraction As String,  _
                    ByVal D_Rain_Zone As String,  _
                    ByVal D_Rain_Intensity As String,  _
                    ByVal D_Polarization As String,  _
                    ByVal D_TX_Power As String,  _
                    ByVal D_UnitSign_RX As String,  _
                    ByVal D_RX_Threshold As String,  _
                    ByVal D_Sytem_Gain As String,  _
                    ByVal D_Addtional_Loss As String,  _
                    ByVal D_Free_Space_Loss As String,  _
                    ByVal D_Receive_Signal_Loss As String,  _
                    ByVal D_Flat_Fade_Margin As String,  _
                    ByVal D_Mult_ITU_Worst_1 As String,  _
                    ByVal D_Mult_ITU_Worst_2 As String,  _
                    ByVal D_Mult_ITU_Annual_1 As String,  _
                    ByVal D_Mult_ITU_Annual_2 As String,  _
                    ByVal D_Rain_ITU_Worst_1 As String,  _
                    ByVal D_Rain_ITU_Worst_2 As String,  _
                    ByVal D_Rain_ITU_Annual_1 As String,  _
                    ByVal D_Rain_ITU_Annual_2 As String,  _
                    ByVal D_TOTAL_Annual_1 As String,  _
                    ByVal D_TOTAL_Annual_2 As String,  _
                    ByVal D_TOTAL_Annual_3 As String,  _
                    ByVal D_CROSS_POL As String,  _
                    ByVal D_CROSS_POL_OPT As String,  _
                    ByVal D_IMF As String) As eleW_PRINT4Row
            Dim roweleW_PRINT4Row As eleW_PRINT4Row = CType(Me.NewRow,eleW_PRINT4Row)
            Dim columnValuesArray() As Object = New Object() {ID, D_Station_NameA, D_Station_NameB, D_Series, D_RF_Frequency, D_Capacity, D_Modulation, D_Operation_Mode, D_Longitude_A, D_Latitude_A, D_Elevation_A, D_Main_Height_A, D_SD_Height_A, D_Main_Diameter_A, D_SD_Diameter_A, D_Main_Gain_A, D_SD_Gain_A, D_Longitude_B, D_Latitude_B, D_Elevation_B, D_Main_Height_B, D_SD_Height_B, D_Main_Diameter_B, D_SD_Diameter_B, D_Main_Gain_B, D_SD_Gain_B, D_Path_Length, D_Latitude_Aria, D_Water_Size, D_Terrain_Type, D_Longitude_Aria, D_Climatic_variables, D_file_Fraction, D_Rain_Zone, D_Rain_Intensity, D_Polarization, D_TX_Power, D_UnitSign_RX, D_RX_Threshold, D_Sytem_Gain, D_Addtional_Loss, D_Free_Space_Loss, D_Receive_Signal_Loss, D_Flat_Fade_Margin, D_Mult_ITU_Worst_1, D_Mult_ITU_Worst_2, D_Mult_ITU_Annual_1, D_Mult_ITU_Annual_2, D_Rain_ITU_Worst_1, D_Rain_ITU_Worst_2, D_Rain_ITU_Annual_1, D_Rain_ITU_Annual_2, D_TOTAL_Annual_1, D_TOTAL_Annual_2, D_TOTAL_Annual_3, D_CROSS_POL, D_CROSS_POL_OPT, D_IMF}
            roweleW_PRINT4Row.ItemArray = columnValuesArray
            Me.Rows.Add(roweleW_PRINT4Row)
            Return roweleW_PRINT4Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Long) As eleW_PRINT4Row
            Return CType(Me.Rows.Find(New Object() {ID}),eleW_PRINT4Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As eleW_PRINT4DataTable = CType(MyBase.Clone,eleW_PRINT4DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New eleW_PRINT4DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnD_Station_NameA = MyBase.Columns("D_Station_NameA")
            Me.columnD_Station_NameB = MyBase.Columns("D_Station_NameB")
            Me.columnD_Series = MyBase.Columns("D_Series")
            Me.columnD_RF_Frequency = MyBase.Columns("D_RF_Frequency")
            Me.columnD_Capacity = MyBase.Columns("D_Capacity")
            Me.columnD_Modulation = MyBase.Columns("D_Modulation")
            Me.columnD_Operation_Mode = MyBase.Columns("D_Operation_Mode")
            Me.columnD_Longitude_A = MyBase.Columns("D_Longitude_A")
            Me.columnD_Latitude_A = MyBase.Columns("D_Latitude_A")
            Me.columnD_Elevation_A = MyBase.Columns("D_Elevation_A")
            Me.columnD_Main_Height_A = MyBase.Columns("D_Main_Height_A")
            Me.columnD_SD_Height_A = MyBase.Columns("D_SD_Height_A")
            Me.columnD_Main_Diameter_A = MyBase.Columns("D_Main_Diameter_A")
            Me.columnD_SD_Diameter_A = MyBase.Columns("D_SD_Diameter_A")
            Me.columnD_Main_Gain_A = MyBase.Columns("D_Main_Gain_A")
            Me.columnD_SD_Gain_A = MyBase.Columns("D_SD_Gain_A")
            Me.columnD_Longitude_B = MyBase.Columns("D_Longitude_B")
            Me.columnD_Latitude_B = MyBase.Columns("D_Latitude_B")
            Me.columnD_Elevation_B = MyBase.Columns("D_Elevation_B")
            Me.columnD_Main_Height_B = MyBase.Columns("D_Main_Height_B")
            Me.columnD_SD_Height_B = MyBase.Columns("D_SD_Height_B")
            Me.columnD_Main_Diameter_B = MyBase.Columns("D_Main_Diameter_B")
            Me.columnD_SD_Diameter_B = MyBase.Columns("D_SD_Diameter_B")
            Me.columnD_Main_Gain_B = MyBase.Columns("D_Main_Gain_B")
            Me.columnD_SD_Gain_B = MyBase.Columns("D_SD_Gain_B")
            Me.columnD_Path_Length = MyBase.Columns("D_Path_Length")
            Me.columnD_Latitude_Aria = MyBase.Columns("D_Latitude_Aria")
            Me.columnD_Water_Size = MyBase.Columns("D_Water_Size")
            Me.columnD_Terrain_Type = MyBase.Columns("D_Terrain_Type")
            Me.columnD_Longitude_Aria = MyBase.Columns("D_Longitude_Aria")
            Me.columnD_Climatic_variables = MyBase.Columns("D_Climatic_variables")
            Me.columnD_file_Fraction = MyBase.Columns("D_file_Fraction")
            Me.columnD_Rain_Zone = MyBase.Columns("D_Rain_Zone")
            Me.columnD_Rain_Intensity = MyBase.Columns("D_Rain_Intensity")
            Me.columnD_Polarization = MyBase.Columns("D_Polarization")
            Me.columnD_TX_Power = MyBase.Columns("D_TX_Power")
            Me.columnD_UnitSign_RX = MyBase.Columns("D_UnitSign_RX")
            Me.columnD_RX_Threshold = MyBase.Columns("D_RX_Threshold")
            Me.columnD_Sytem_Gain = MyBase.Columns("D_Sytem_Gain")
            Me.columnD_Addtional_Loss = MyBase.Columns("D_Addtional_Loss")
            Me.columnD_Free_Space_Loss = MyBase.Columns("D_Free_Space_Loss")
            Me.columnD_Receive_Signal_Loss = MyBase.Columns("D_Receive_Signal_Loss")
            Me.columnD_Flat_Fade_Margin = MyBase.Columns("D_Flat_Fade_Margin")
            Me.columnD_Mult_ITU_Worst_1 = MyBase.Columns("D_Mult_ITU_Worst_1")
            Me.columnD_Mult_ITU_Worst_2 = MyBase.Columns("D_Mult_ITU_Worst_2")
            Me.columnD_Mult_ITU_Annual_1 = MyBase.Columns("D_Mult_ITU_Annual_1")
            Me.columnD_Mult_ITU_Annual_2 = MyBase.Columns("D_Mult_ITU_Annual_2")
            Me.columnD_Rain_ITU_Worst_1 = MyBase.Columns("D_Rain_ITU_Worst_1")
            Me.columnD_Rain_ITU_Worst_2 = MyBase.Columns("D_Rain_ITU_Worst_2")
            Me.columnD_Rain_ITU_Annual_1 = MyBase.Columns("D_Rain_ITU_Annual_1")
            Me.columnD_Rain_ITU_Annual_2 = MyBase.Columns("D_Rain_ITU_Annual_2")
            Me.columnD_TOTAL_Annual_1 = MyBase.Columns("D_TOTAL_Annual_1")
            Me.columnD_TOTAL_Annual_2 = MyBase.Columns("D_TOTAL_Annual_2")
            Me.columnD_TOTAL_Annual_3 = MyBase.Columns("D_TOTAL_Annual_3")
            Me.columnD_CROSS_POL = MyBase.Columns("D_CROSS_POL")
            Me.columnD_CROSS_POL_OPT = MyBase.Columns("D_CROSS_POL_OPT")
            Me.columnD_IMF = MyBase.Columns("D_IMF")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnD_Station_NameA = New Global.System.Data.DataColumn("D_Station_NameA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Station_NameA)
            Me.columnD_Station_NameB = New Global.System.Data.DataColumn("D_Station_NameB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Station_NameB)
            Me.columnD_Series = New Global.System.Data.DataColumn("D_Series", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Series)
            Me.columnD_RF_Frequency = New Global.System.Data.DataColumn("D_RF_Frequency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_RF_Frequency)
            Me.columnD_Capacity = New Global.System.Data.DataColumn("D_Capacity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Capacity)
            Me.columnD_Modulation = New Global.System.Data.DataColumn("D_Modulation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Modulation)
            Me.columnD_Operation_Mode = New Global.System.Data.DataColumn("D_Operation_Mode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Operation_Mode)
            Me.columnD_Longitude_A = New Global.System.Data.DataColumn("D_Longitude_A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Longitude_A)
            Me.columnD_Latitude_A = New Global.System.Data.DataColumn("D_Latitude_A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Latitude_A)
            Me.columnD_Elevation_A = New Global.System.Data.DataColumn("D_Elevation_A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Elevation_A)
            Me.columnD_Main_Height_A = New Global.System.Data.DataColumn("D_Main_Height_A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Main_Height_A)
            Me.columnD_SD_Height_A = New Global.System.Data.DataColumn("D_SD_Height_A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_SD_Height_A)
            Me.columnD_Main_Diameter_A = New Global.System.Data.DataColumn("D_Main_Diameter_A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Main_Diameter_A)
            Me.columnD_SD_Diameter_A = New Global.System.Data.DataColumn("D_SD_Diameter_A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_SD_Diameter_A)
            Me.columnD_Main_Gain_A = New Global.System.Data.DataColumn("D_Main_Gain_A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Main_Gain_A)
            Me.columnD_SD_Gain_A = New Global.System.Data.DataColumn("D_SD_Gain_A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_SD_Gain_A)
            Me.columnD_Longitude_B = New Global.System.Data.DataColumn("D_Longitude_B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Longitude_B)
            Me.columnD_Latitude_B = New Global.System.Data.DataColumn("D_Latitude_B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Latitude_B)
            Me.columnD_Elevation_B = New Global.System.Data.DataColumn("D_Elevation_B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Elevation_B)
            Me.columnD_Main_Height_B = New Global.System.Data.DataColumn("D_Main_Height_B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Main_Height_B)
            Me.columnD_SD_Height_B = New Global.System.Data.DataColumn("D_SD_Height_B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_SD_Height_B)
            Me.columnD_Main_Diameter_B = New Global.System.Data.DataColumn("D_Main_Diameter_B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Main_Diameter_B)
            Me.columnD_SD_Diameter_B = New Global.System.Data.DataColumn("D_SD_Diameter_B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_SD_Diameter_B)
            Me.columnD_Main_Gain_B = New Global.System.Data.DataColumn("D_Main_Gain_B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Main_Gain_B)
            Me.columnD_SD_Gain_B = New Global.System.Data.DataColumn("D_SD_Gain_B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_SD_Gain_B)
            Me.columnD_Path_Length = New Global.System.Data.DataColumn("D_Path_Length", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Path_Length)
            Me.columnD_Latitude_Aria = New Global.System.Data.DataColumn("D_Latitude_Aria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Latitude_Aria)
            Me.columnD_Water_Size = New Global.System.Data.DataColumn("D_Water_Size", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Water_Size)
            Me.columnD_Terrain_Type = New Global.System.Data.DataColumn("D_Terrain_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Terrain_Type)
            Me.columnD_Longitude_Aria = New Global.System.Data.DataColumn("D_Longitude_Aria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Longitude_Aria)
            Me.columnD_Climatic_variables = New Global.System.Data.DataColumn("D_Climatic_variables", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Climatic_variables)
            Me.columnD_file_Fraction = New Global.System.Data.DataColumn("D_file_Fraction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_file_Fraction)
            Me.columnD_Rain_Zone = New Global.System.Data.DataColumn("D_Rain_Zone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Rain_Zone)
            Me.columnD_Rain_Intensity = New Global.System.Data.DataColumn("D_Rain_Intensity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Rain_Intensity)
            Me.columnD_Polarization = New Global.System.Data.DataColumn("D_Polarization", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Polarization)
            Me.columnD_TX_Power = New Global.System.Data.DataColumn("D_TX_Power", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_TX_Power)
            Me.columnD_UnitSign_RX = New Global.System.Data.DataColumn("D_UnitSign_RX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_UnitSign_RX)
            Me.columnD_RX_Threshold = New Global.System.Data.DataColumn("D_RX_Threshold", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_RX_Threshold)
            Me.columnD_Sytem_Gain = New Global.System.Data.DataColumn("D_Sytem_Gain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Sytem_Gain)
            Me.columnD_Addtional_Loss = New Global.System.Data.DataColumn("D_Addtional_Loss", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Addtional_Loss)
            Me.columnD_Free_Space_Loss = New Global.System.Data.DataColumn("D_Free_Space_Loss", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Free_Space_Loss)
            Me.columnD_Receive_Signal_Loss = New Global.System.Data.DataColumn("D_Receive_Signal_Loss", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Receive_Signal_Loss)
            Me.columnD_Flat_Fade_Margin = New Global.System.Data.DataColumn("D_Flat_Fade_Margin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Flat_Fade_Margin)
            Me.columnD_Mult_ITU_Worst_1 = New Global.System.Data.DataColumn("D_Mult_ITU_Worst_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Mult_ITU_Worst_1)
            Me.columnD_Mult_ITU_Worst_2 = New Global.System.Data.DataColumn("D_Mult_ITU_Worst_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Mult_ITU_Worst_2)
            Me.columnD_Mult_ITU_Annual_1 = New Global.System.Data.DataColumn("D_Mult_ITU_Annual_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Mult_ITU_Annual_1)
            Me.columnD_Mult_ITU_Annual_2 = New Global.System.Data.DataColumn("D_Mult_ITU_Annual_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Mult_ITU_Annual_2)
            Me.columnD_Rain_ITU_Worst_1 = New Global.System.Data.DataColumn("D_Rain_ITU_Worst_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Rain_ITU_Worst_1)
            Me.columnD_Rain_ITU_Worst_2 = New Global.System.Data.DataColumn("D_Rain_ITU_Worst_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Rain_ITU_Worst_2)
            Me.columnD_Rain_ITU_Annual_1 = New Global.System.Data.DataColumn("D_Rain_ITU_Annual_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Rain_ITU_Annual_1)
            Me.columnD_Rain_ITU_Annual_2 = New Global.System.Data.DataColumn("D_Rain_ITU_Annual_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_Rain_ITU_Annual_2)
            Me.columnD_TOTAL_Annual_1 = New Global.System.Data.DataColumn("D_TOTAL_Annual_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_TOTAL_Annual_1)
            Me.columnD_TOTAL_Annual_2 = New Global.System.Data.DataColumn("D_TOTAL_Annual_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_TOTAL_Annual_2)
            Me.columnD_TOTAL_Annual_3 = New Global.System.Data.DataColumn("D_TOTAL_Annual_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_TOTAL_Annual_3)
            Me.columnD_CROSS_POL = New Global.System.Data.DataColumn("D_CROSS_POL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_CROSS_POL)
            Me.columnD_CROSS_POL_OPT = New Global.System.Data.DataColumn("D_CROSS_POL_OPT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_CROSS_POL_OPT)
            Me.columnD_IMF = New Global.System.Data.DataColumn("D_IMF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_IMF)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("W_PRINT4Key1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NeweleW_PRINT4Row() As eleW_PRINT4Row
            Return CType(Me.NewRow,eleW_PRINT4Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New eleW_PRINT4Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(eleW_PRINT4Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.eleW_PRINT4RowChangedEvent) Is Nothing) Then
                RaiseEvent eleW_PRINT4RowChanged(Me, New eleW_PRINT4RowChangeEvent(CType(e.Row,eleW_PRINT4Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.eleW_PRINT4RowChangingEvent) Is Nothing) Then
                RaiseEvent eleW_PRINT4RowChanging(Me, New eleW_PRINT4RowChangeEvent(CType(e.Row,eleW_PRINT4Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.eleW_PRINT4RowDeletedEvent) Is Nothing) Then
                RaiseEvent eleW_PRINT4RowDeleted(Me, New eleW_PRINT4RowChangeEvent(CType(e.Row,eleW_PRINT4Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.eleW_PRINT4RowDeletingEvent) Is Nothing) Then
                RaiseEvent eleW_PRINT4RowDeleting(Me, New eleW_PRINT4RowChangeEvent(CType(e.Row,eleW_PRINT4Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveeleW_PRINT4Row(ByVal row As eleW_PRINT4Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As W_PRINT4 = New W_PRINT4()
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
            attribute2.FixedValue = "eleW_PRINT4DataTable"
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
    Partial Public Class eleW_PRINT4Row
        Inherits Global.System.Data.DataRow
        
        Private tableeleW_PRINT4 As eleW_PRINT4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableeleW_PRINT4 = CType(Me.Table,eleW_PRINT4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Long
            Get
                Return CType(Me(Me.tableeleW_PRINT4.IDColumn),Long)
            End Get
            Set
                Me(Me.tableeleW_PRINT4.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Station_NameA() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_Station_NameAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Station_NameA' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_Station_NameAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Station_NameB() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_Station_NameBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Station_NameB' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_Station_NameBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Series() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_SeriesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Series' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_SeriesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_RF_Frequency() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_RF_FrequencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_RF_Frequency' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_RF_FrequencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Capacity() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_CapacityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Capacity' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_CapacityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Modulation() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_ModulationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Modulation' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_ModulationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Operation_Mode() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_Operation_ModeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Operation_Mode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_Operation_ModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Longitude_A() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_Longitude_AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Longitude_A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_Longitude_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Latitude_A() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_Latitude_AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Latitude_A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_Latitude_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Elevation_A() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_Elevation_AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Elevation_A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_Elevation_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Main_Height_A() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_Main_Height_AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Main_Height_A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_Main_Height_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_SD_Height_A() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_SD_Height_AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_SD_Height_A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_SD_Height_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Main_Diameter_A() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_Main_Diameter_AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Main_Diameter_A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_Main_Diameter_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_SD_Diameter_A() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_SD_Diameter_AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_SD_Diameter_A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_SD_Diameter_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Main_Gain_A() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_Main_Gain_AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Main_Gain_A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_Main_Gain_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_SD_Gain_A() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_SD_Gain_AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_SD_Gain_A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_SD_Gain_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Longitude_B() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_Longitude_BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Longitude_B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_Longitude_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Latitude_B() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_Latitude_BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Latitude_B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_Latitude_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Elevation_B() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_Elevation_BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Elevation_B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_Elevation_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Main_Height_B() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_Main_Height_BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Main_Height_B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_Main_Height_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_SD_Height_B() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_SD_Height_BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_SD_Height_B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_SD_Height_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Main_Diameter_B() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_Main_Diameter_BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Main_Diameter_B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_Main_Diameter_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_SD_Diameter_B() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_SD_Diameter_BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_SD_Diameter_B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_SD_Diameter_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Main_Gain_B() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_Main_Gain_BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Main_Gain_B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_Main_Gain_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_SD_Gain_B() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_SD_Gain_BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_SD_Gain_B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_SD_Gain_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Path_Length() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_Path_LengthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Path_Length' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_Path_LengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Latitude_Aria() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_Latitude_AriaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Latitude_Aria' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_Latitude_AriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Water_Size() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_Water_SizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Water_Size' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_Water_SizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Terrain_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_Terrain_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Terrain_Type' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_Terrain_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Longitude_Aria() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_Longitude_AriaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Longitude_Aria' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_Longitude_AriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Climatic_variables() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_Climatic_variablesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Climatic_variables' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_Climatic_variablesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_file_Fraction() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_file_FractionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_file_Fraction' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_file_FractionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Rain_Zone() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_Rain_ZoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Rain_Zone' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_Rain_ZoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Rain_Intensity() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_Rain_IntensityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Rain_Intensity' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_Rain_IntensityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Polarization() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_PolarizationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Polarization' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_PolarizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_TX_Power() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_TX_PowerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_TX_Power' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_TX_PowerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_UnitSign_RX() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_UnitSign_RXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_UnitSign_RX' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_UnitSign_RXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_RX_Threshold() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_RX_ThresholdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_RX_Threshold' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_RX_ThresholdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Sytem_Gain() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_Sytem_GainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Sytem_Gain' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_Sytem_GainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Addtional_Loss() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_Addtional_LossColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Addtional_Loss' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_Addtional_LossColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Free_Space_Loss() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_Free_Space_LossColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Free_Space_Loss' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_Free_Space_LossColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Receive_Signal_Loss() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_Receive_Signal_LossColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Receive_Signal_Loss' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_Receive_Signal_LossColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Flat_Fade_Margin() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_Flat_Fade_MarginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Flat_Fade_Margin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_Flat_Fade_MarginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Mult_ITU_Worst_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_Mult_ITU_Worst_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Mult_ITU_Worst_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_Mult_ITU_Worst_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Mult_ITU_Worst_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_Mult_ITU_Worst_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Mult_ITU_Worst_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_Mult_ITU_Worst_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Mult_ITU_Annual_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_Mult_ITU_Annual_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Mult_ITU_Annual_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_Mult_ITU_Annual_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Mult_ITU_Annual_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_Mult_ITU_Annual_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Mult_ITU_Annual_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_Mult_ITU_Annual_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Rain_ITU_Worst_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_Rain_ITU_Worst_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Rain_ITU_Worst_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_Rain_ITU_Worst_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Rain_ITU_Worst_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_Rain_ITU_Worst_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Rain_ITU_Worst_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_Rain_ITU_Worst_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Rain_ITU_Annual_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_Rain_ITU_Annual_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Rain_ITU_Annual_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_Rain_ITU_Annual_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_Rain_ITU_Annual_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_Rain_ITU_Annual_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_Rain_ITU_Annual_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_Rain_ITU_Annual_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_TOTAL_Annual_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_TOTAL_Annual_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_TOTAL_Annual_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_TOTAL_Annual_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_TOTAL_Annual_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_TOTAL_Annual_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_TOTAL_Annual_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_TOTAL_Annual_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_TOTAL_Annual_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_TOTAL_Annual_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_TOTAL_Annual_3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_TOTAL_Annual_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_CROSS_POL() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_CROSS_POLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_CROSS_POL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_CROSS_POLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_CROSS_POL_OPT() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_CROSS_POL_OPTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_CROSS_POL_OPT' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_CROSS_POL_OPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_IMF() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT4.D_IMFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT4' にある列 'D_IMF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT4.D_IMFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_Station_NameANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_Station_NameAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_Station_NameANull()
            Me(Me.tableeleW_PRINT4.D_Station_NameAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_Station_NameBNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_Station_NameBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_Station_NameBNull()
            Me(Me.tableeleW_PRINT4.D_Station_NameBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_SeriesNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_SeriesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_SeriesNull()
            Me(Me.tableeleW_PRINT4.D_SeriesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_RF_FrequencyNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_RF_FrequencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_RF_FrequencyNull()
            Me(Me.tableeleW_PRINT4.D_RF_FrequencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_CapacityNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_CapacityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_CapacityNull()
            Me(Me.tableeleW_PRINT4.D_CapacityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_ModulationNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_ModulationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_ModulationNull()
            Me(Me.tableeleW_PRINT4.D_ModulationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_Operation_ModeNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_Operation_ModeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_Operation_ModeNull()
            Me(Me.tableeleW_PRINT4.D_Operation_ModeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_Longitude_ANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_Longitude_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_Longitude_ANull()
            Me(Me.tableeleW_PRINT4.D_Longitude_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_Latitude_ANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_Latitude_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_Latitude_ANull()
            Me(Me.tableeleW_PRINT4.D_Latitude_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_Elevation_ANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_Elevation_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_Elevation_ANull()
            Me(Me.tableeleW_PRINT4.D_Elevation_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_Main_Height_ANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_Main_Height_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_Main_Height_ANull()
            Me(Me.tableeleW_PRINT4.D_Main_Height_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_SD_Height_ANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_SD_Height_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_SD_Height_ANull()
            Me(Me.tableeleW_PRINT4.D_SD_Height_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_Main_Diameter_ANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_Main_Diameter_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_Main_Diameter_ANull()
            Me(Me.tableeleW_PRINT4.D_Main_Diameter_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_SD_Diameter_ANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_SD_Diameter_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_SD_Diameter_ANull()
            Me(Me.tableeleW_PRINT4.D_SD_Diameter_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_Main_Gain_ANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_Main_Gain_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_Main_Gain_ANull()
            Me(Me.tableeleW_PRINT4.D_Main_Gain_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_SD_Gain_ANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_SD_Gain_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_SD_Gain_ANull()
            Me(Me.tableeleW_PRINT4.D_SD_Gain_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_Longitude_BNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_Longitude_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_Longitude_BNull()
            Me(Me.tableeleW_PRINT4.D_Longitude_BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_Latitude_BNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_Latitude_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_Latitude_BNull()
            Me(Me.tableeleW_PRINT4.D_Latitude_BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_Elevation_BNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_Elevation_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_Elevation_BNull()
            Me(Me.tableeleW_PRINT4.D_Elevation_BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_Main_Height_BNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_Main_Height_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_Main_Height_BNull()
            Me(Me.tableeleW_PRINT4.D_Main_Height_BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_SD_Height_BNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_SD_Height_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_SD_Height_BNull()
            Me(Me.tableeleW_PRINT4.D_SD_Height_BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_Main_Diameter_BNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_Main_Diameter_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_Main_Diameter_BNull()
            Me(Me.tableeleW_PRINT4.D_Main_Diameter_BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_SD_Diameter_BNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_SD_Diameter_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_SD_Diameter_BNull()
            Me(Me.tableeleW_PRINT4.D_SD_Diameter_BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_Main_Gain_BNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_Main_Gain_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_Main_Gain_BNull()
            Me(Me.tableeleW_PRINT4.D_Main_Gain_BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_SD_Gain_BNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_SD_Gain_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_SD_Gain_BNull()
            Me(Me.tableeleW_PRINT4.D_SD_Gain_BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_Path_LengthNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_Path_LengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_Path_LengthNull()
            Me(Me.tableeleW_PRINT4.D_Path_LengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_Latitude_AriaNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_Latitude_AriaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_Latitude_AriaNull()
            Me(Me.tableeleW_PRINT4.D_Latitude_AriaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_Water_SizeNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_Water_SizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_Water_SizeNull()
            Me(Me.tableeleW_PRINT4.D_Water_SizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_Terrain_TypeNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_Terrain_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_Terrain_TypeNull()
            Me(Me.tableeleW_PRINT4.D_Terrain_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_Longitude_AriaNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_Longitude_AriaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_Longitude_AriaNull()
            Me(Me.tableeleW_PRINT4.D_Longitude_AriaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_Climatic_variablesNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_Climatic_variablesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_Climatic_variablesNull()
            Me(Me.tableeleW_PRINT4.D_Climatic_variablesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_file_FractionNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_file_FractionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_file_FractionNull()
            Me(Me.tableeleW_PRINT4.D_file_FractionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_Rain_ZoneNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_Rain_ZoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_Rain_ZoneNull()
            Me(Me.tableeleW_PRINT4.D_Rain_ZoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_Rain_IntensityNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_Rain_IntensityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_Rain_IntensityNull()
            Me(Me.tableeleW_PRINT4.D_Rain_IntensityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_PolarizationNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_PolarizationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_PolarizationNull()
            Me(Me.tableeleW_PRINT4.D_PolarizationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_TX_PowerNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_TX_PowerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_TX_PowerNull()
            Me(Me.tableeleW_PRINT4.D_TX_PowerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_UnitSign_RXNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_UnitSign_RXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_UnitSign_RXNull()
            Me(Me.tableeleW_PRINT4.D_UnitSign_RXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_RX_ThresholdNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_RX_ThresholdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_RX_ThresholdNull()
            Me(Me.tableeleW_PRINT4.D_RX_ThresholdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_Sytem_GainNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_Sytem_GainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_Sytem_GainNull()
            Me(Me.tableeleW_PRINT4.D_Sytem_GainColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_Addtional_LossNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_Addtional_LossColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_Addtional_LossNull()
            Me(Me.tableeleW_PRINT4.D_Addtional_LossColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_Free_Space_LossNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_Free_Space_LossColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_Free_Space_LossNull()
            Me(Me.tableeleW_PRINT4.D_Free_Space_LossColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_Receive_Signal_LossNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_Receive_Signal_LossColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_Receive_Signal_LossNull()
            Me(Me.tableeleW_PRINT4.D_Receive_Signal_LossColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_Flat_Fade_MarginNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_Flat_Fade_MarginColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_Flat_Fade_MarginNull()
            Me(Me.tableeleW_PRINT4.D_Flat_Fade_MarginColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_Mult_ITU_Worst_1Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_Mult_ITU_Worst_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_Mult_ITU_Worst_1Null()
            Me(Me.tableeleW_PRINT4.D_Mult_ITU_Worst_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_Mult_ITU_Worst_2Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_Mult_ITU_Worst_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_Mult_ITU_Worst_2Null()
            Me(Me.tableeleW_PRINT4.D_Mult_ITU_Worst_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_Mult_ITU_Annual_1Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_Mult_ITU_Annual_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_Mult_ITU_Annual_1Null()
            Me(Me.tableeleW_PRINT4.D_Mult_ITU_Annual_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_Mult_ITU_Annual_2Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_Mult_ITU_Annual_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_Mult_ITU_Annual_2Null()
            Me(Me.tableeleW_PRINT4.D_Mult_ITU_Annual_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_Rain_ITU_Worst_1Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_Rain_ITU_Worst_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_Rain_ITU_Worst_1Null()
            Me(Me.tableeleW_PRINT4.D_Rain_ITU_Worst_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_Rain_ITU_Worst_2Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_Rain_ITU_Worst_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_Rain_ITU_Worst_2Null()
            Me(Me.tableeleW_PRINT4.D_Rain_ITU_Worst_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_Rain_ITU_Annual_1Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_Rain_ITU_Annual_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_Rain_ITU_Annual_1Null()
            Me(Me.tableeleW_PRINT4.D_Rain_ITU_Annual_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_Rain_ITU_Annual_2Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_Rain_ITU_Annual_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_Rain_ITU_Annual_2Null()
            Me(Me.tableeleW_PRINT4.D_Rain_ITU_Annual_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_TOTAL_Annual_1Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_TOTAL_Annual_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_TOTAL_Annual_1Null()
            Me(Me.tableeleW_PRINT4.D_TOTAL_Annual_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_TOTAL_Annual_2Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_TOTAL_Annual_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_TOTAL_Annual_2Null()
            Me(Me.tableeleW_PRINT4.D_TOTAL_Annual_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_TOTAL_Annual_3Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_TOTAL_Annual_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_TOTAL_Annual_3Null()
            Me(Me.tableeleW_PRINT4.D_TOTAL_Annual_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_CROSS_POLNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_CROSS_POLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_CROSS_POLNull()
            Me(Me.tableeleW_PRINT4.D_CROSS_POLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_CROSS_POL_OPTNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_CROSS_POL_OPTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_CROSS_POL_OPTNull()
            Me(Me.tableeleW_PRINT4.D_CROSS_POL_OPTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_IMFNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT4.D_IMFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_IMFNull()
            Me(Me.tableeleW_PRINT4.D_IMFColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class eleW_PRINT4RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As eleW_PRINT4Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As eleW_PRINT4Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As eleW_PRINT4Row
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
