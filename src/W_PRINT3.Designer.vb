Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("W_PRINT3"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class W_PRINT3
    Inherits Global.System.Data.DataSet
    
    Private tableeleW_PRINT3 As eleW_PRINT3DataTable
    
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
            If (Not (ds.Tables("eleW_PRINT3")) Is Nothing) Then
                MyBase.Tables.Add(New eleW_PRINT3DataTable(ds.Tables("eleW_PRINT3")))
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
    Public ReadOnly Property eleW_PRINT3() As eleW_PRINT3DataTable
        Get
            Return Me.tableeleW_PRINT3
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
        Dim cln As W_PRINT3 = CType(MyBase.Clone,W_PRINT3)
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
            If (Not (ds.Tables("eleW_PRINT3")) Is Nothing) Then
                MyBase.Tables.Add(New eleW_PRINT3DataTable(ds.Tables("eleW_PRINT3")))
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
        Me.tableeleW_PRINT3 = CType(MyBase.Tables("eleW_PRINT3"),eleW_PRINT3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableeleW_PRINT3) Is Nothing) Then
                Me.tableeleW_PRINT3.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "W_PRINT3"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/W_PRINT3.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableeleW_PRINT3 = New eleW_PRINT3DataTable()
        MyBase.Tables.Add(Me.tableeleW_PRINT3)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeeleW_PRINT3() As Boolean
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
        Dim ds As W_PRINT3 = New W_PRINT3()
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
    
    Public Delegate Sub eleW_PRINT3RowChangeEventHandler(ByVal sender As Object, ByVal e As eleW_PRINT3RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class eleW_PRINT3DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnC_Station_NameA As Global.System.Data.DataColumn
        
        Private columnC_Station_NameB As Global.System.Data.DataColumn
        
        Private columnC_Series As Global.System.Data.DataColumn
        
        Private columnC_RF_Frequency As Global.System.Data.DataColumn
        
        Private columnC_Capacity As Global.System.Data.DataColumn
        
        Private columnC_Modulation As Global.System.Data.DataColumn
        
        Private columnC_Operation_Mode As Global.System.Data.DataColumn
        
        Private columnC_Longitude_A As Global.System.Data.DataColumn
        
        Private columnC_Latitude_A As Global.System.Data.DataColumn
        
        Private columnC_Elevation_A As Global.System.Data.DataColumn
        
        Private columnC_Main_Height_A As Global.System.Data.DataColumn
        
        Private columnC_SD_Height_A As Global.System.Data.DataColumn
        
        Private columnC_Main_Diameter_A As Global.System.Data.DataColumn
        
        Private columnC_SD_Diameter_A As Global.System.Data.DataColumn
        
        Private columnC_Main_Gain_A As Global.System.Data.DataColumn
        
        Private columnC_SD_Gain_A As Global.System.Data.DataColumn
        
        Private columnC_Longitude_B As Global.System.Data.DataColumn
        
        Private columnC_Latitude_B As Global.System.Data.DataColumn
        
        Private columnC_Elevation_B As Global.System.Data.DataColumn
        
        Private columnC_Main_Height_B As Global.System.Data.DataColumn
        
        Private columnC_SD_Height_B As Global.System.Data.DataColumn
        
        Private columnC_Main_Diameter_B As Global.System.Data.DataColumn
        
        Private columnC_SD_Diameter_B As Global.System.Data.DataColumn
        
        Private columnC_Main_Gain_B As Global.System.Data.DataColumn
        
        Private columnC_SD_Gain_B As Global.System.Data.DataColumn
        
        Private columnC_Path_Length As Global.System.Data.DataColumn
        
        Private columnC_Latitude_Aria As Global.System.Data.DataColumn
        
        Private columnC_Water_Size As Global.System.Data.DataColumn
        
        Private columnC_Terrain_Type As Global.System.Data.DataColumn
        
        Private columnC_Longitude_Aria As Global.System.Data.DataColumn
        
        Private columnC_Climatic_variables As Global.System.Data.DataColumn
        
        Private columnC_file_Fraction As Global.System.Data.DataColumn
        
        Private columnC_Rain_Zone As Global.System.Data.DataColumn
        
        Private columnC_Rain_Intensity As Global.System.Data.DataColumn
        
        Private columnC_Polarization As Global.System.Data.DataColumn
        
        Private columnC_TX_Power As Global.System.Data.DataColumn
        
        Private columnC_UnitSign_RX As Global.System.Data.DataColumn
        
        Private columnC_RX_Threshold As Global.System.Data.DataColumn
        
        Private columnC_Sytem_Gain As Global.System.Data.DataColumn
        
        Private columnC_Addtional_Loss As Global.System.Data.DataColumn
        
        Private columnC_Free_Space_Loss As Global.System.Data.DataColumn
        
        Private columnC_Receive_Signal_Loss As Global.System.Data.DataColumn
        
        Private columnC_Flat_Fade_Margin As Global.System.Data.DataColumn
        
        Private columnC_Mult_ITU_Worst_1 As Global.System.Data.DataColumn
        
        Private columnC_Mult_ITU_Worst_2 As Global.System.Data.DataColumn
        
        Private columnC_Mult_ITU_Annual_1 As Global.System.Data.DataColumn
        
        Private columnC_Mult_ITU_Annual_2 As Global.System.Data.DataColumn
        
        Private columnC_Rain_ITU_Worst_1 As Global.System.Data.DataColumn
        
        Private columnC_Rain_ITU_Worst_2 As Global.System.Data.DataColumn
        
        Private columnC_Rain_ITU_Annual_1 As Global.System.Data.DataColumn
        
        Private columnC_Rain_ITU_Annual_2 As Global.System.Data.DataColumn
        
        Private columnC_TOTAL_Annual_1 As Global.System.Data.DataColumn
        
        Private columnC_TOTAL_Annual_2 As Global.System.Data.DataColumn
        
        Private columnC_TOTAL_Annual_3 As Global.System.Data.DataColumn
        
        Private columnC_CROSS_POL As Global.System.Data.DataColumn
        
        Private columnC_CROSS_POL_OPT As Global.System.Data.DataColumn
        
        Private columnC_IMF As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "eleW_PRINT3"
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
        Public ReadOnly Property C_Station_NameAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Station_NameA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_Station_NameBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Station_NameB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_SeriesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Series
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_RF_FrequencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_RF_Frequency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_CapacityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Capacity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_ModulationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Modulation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_Operation_ModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Operation_Mode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_Longitude_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Longitude_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_Latitude_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Latitude_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_Elevation_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Elevation_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_Main_Height_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Main_Height_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_SD_Height_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_SD_Height_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_Main_Diameter_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Main_Diameter_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_SD_Diameter_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_SD_Diameter_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_Main_Gain_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Main_Gain_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_SD_Gain_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_SD_Gain_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_Longitude_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Longitude_B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_Latitude_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Latitude_B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_Elevation_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Elevation_B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_Main_Height_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Main_Height_B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_SD_Height_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_SD_Height_B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_Main_Diameter_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Main_Diameter_B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_SD_Diameter_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_SD_Diameter_B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_Main_Gain_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Main_Gain_B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_SD_Gain_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_SD_Gain_B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_Path_LengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Path_Length
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_Latitude_AriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Latitude_Aria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_Water_SizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Water_Size
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_Terrain_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Terrain_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_Longitude_AriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Longitude_Aria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_Climatic_variablesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Climatic_variables
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_file_FractionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_file_Fraction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_Rain_ZoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Rain_Zone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_Rain_IntensityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Rain_Intensity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_PolarizationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Polarization
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_TX_PowerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_TX_Power
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_UnitSign_RXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_UnitSign_RX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_RX_ThresholdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_RX_Threshold
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_Sytem_GainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Sytem_Gain
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_Addtional_LossColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Addtional_Loss
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_Free_Space_LossColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Free_Space_Loss
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_Receive_Signal_LossColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Receive_Signal_Loss
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_Flat_Fade_MarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Flat_Fade_Margin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_Mult_ITU_Worst_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Mult_ITU_Worst_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_Mult_ITU_Worst_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Mult_ITU_Worst_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_Mult_ITU_Annual_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Mult_ITU_Annual_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_Mult_ITU_Annual_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Mult_ITU_Annual_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_Rain_ITU_Worst_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Rain_ITU_Worst_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_Rain_ITU_Worst_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Rain_ITU_Worst_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_Rain_ITU_Annual_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Rain_ITU_Annual_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_Rain_ITU_Annual_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Rain_ITU_Annual_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_TOTAL_Annual_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_TOTAL_Annual_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_TOTAL_Annual_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_TOTAL_Annual_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_TOTAL_Annual_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_TOTAL_Annual_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_CROSS_POLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_CROSS_POL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_CROSS_POL_OPTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_CROSS_POL_OPT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_IMFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_IMF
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As eleW_PRINT3Row
            Get
                Return CType(Me.Rows(index),eleW_PRINT3Row)
            End Get
        End Property
        
        Public Event eleW_PRINT3RowChanging As eleW_PRINT3RowChangeEventHandler
        
        Public Event eleW_PRINT3RowChanged As eleW_PRINT3RowChangeEventHandler
        
        Public Event eleW_PRINT3RowDeleting As eleW_PRINT3RowChangeEventHandler
        
        Public Event eleW_PRINT3RowDeleted As eleW_PRINT3RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddeleW_PRINT3Row(ByVal row As eleW_PRINT3Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddeleW_PRINT3Row( _
                    ByVal ID As Long,  _
                    ByVal C_Station_NameA As String,  _
                    ByVal C_Station_NameB As String,  _
                    ByVal C_Series As String,  _
                    ByVal C_RF_Frequency As String,  _
                    ByVal C_Capacity As String,  _
                    ByVal C_Modulation As String,  _
                    ByVal C_Operation_Mode As String,  _
                    ByVal C_Longitude_A As String,  _
                    ByVal C_Latitude_A As String,  _
                    ByVal C_Elevation_A As String,  _
                    ByVal C_Main_Height_A As String,  _
                    ByVal C_SD_Height_A As String,  _
                    ByVal C_Main_Diameter_A As String,  _
                    ByVal C_SD_Diameter_A As String,  _
                    ByVal C_Main_Gain_A As String,  _
                    ByVal C_SD_Gain_A As String,  _
                    ByVal C_Longitude_B As String,  _
                    ByVal C_Latitude_B As String,  _
                    ByVal C_Elevation_B As String,  _
                    ByVal C_Main_Height_B As String,  _
                    ByVal C_SD_Height_B As String,  _
                    ByVal C_Main_Diameter_B As String,  _
                    ByVal C_SD_Diameter_B As String,  _
                    ByVal C_Main_Gain_B As String,  _
                    ByVal C_SD_Gain_B As String,  _
                    ByVal C_Path_Length As String,  _
                    ByVal C_Latitude_Aria As String,  _
                    ByVal C_Water_Size As String,  _
                    ByVal C_Terrain_Type As String,  _
                    ByVal C_Longitude_Aria As String,  _
                    ByVal C_Climatic_variables As String,  _
                    ByVal C_file_Fraction As String,  _
                    ByVal C_Rain_Zone As String,  _
                    ByVal C_Rain_Intensity As String,  _
                    ByVal C_Polarization As String,  _
                    ByVal C_TX_Power As String,  _
                    ByVal C_UnitSign_RX As String,  _
                    ByVal C_RX_Threshold As String,  _
                    ByVal C_Sytem_Gain As String,  _
                    ByVal C_Addtional_Loss As String,  _
                    ByVal C_Free_Space_Loss As String,  _
                    ByVal C_Receive_Signal_Loss As String,  _
                    ByVal C_Flat_Fade_Margin As String,  _
                    ByVal C_Mult_ITU_Worst_1 As String,  _
                    ByVal C_Mult_ITU_Worst_2 As String,  _
                    ByVal C_Mult_ITU_Annual_1 As String,  _
                    ByVal C_Mult_ITU_Annual_2 As String,  _
                    ByVal C_Rain_ITU_Worst_1 As String,  _
                    ByVal C_Rain_ITU_Worst_2 As String,  _
                    ByVal C_Rain_ITU_Annual_1 As String,  _
                    ByVal C_Rain_ITU_Annual_2 As String,  _
                    ByVal C_TOTAL_Annual_1 As String,  _
                    ByVal C_TOTAL_Annual_2 As String,  _
                    ByVal C_TOTAL_Annual_3 As String,  _
                    ByVal C_CROSS_POL As String,  _
                    ByVal C_CROSS_POL_OPT As String,  _
                    ByVal C_IMF As String) As eleW_PRINT3Row
            Dim rowWRow As eleW_PRINT3Row = CType(Me.NewRow,eleW_PRINT3Row)
            Dim columnValuesArray() As Object = New Object() {ID, C_Station_NameA, C_Station_NameB, C_Series, C_RF_Frequency, C_Capacity, C_Modulation, C_Operation_Mode, C_Longitude_A, C_Latitude_A, C_Elevation_A, C_Main_Height_A, C_SD_Height_A, C_Main_Diameter_A, C_SD_Diameter_A, C_Main_Gain_A, C_SD_Gain_A, C_Longitude_B, C_Latitude_B, C_Elevation_B, C_Main_Height_B, C_SD_Height_B, C_Main_Diameter_B, C_SD_Diameter_B, C_Main_Gain_B, C_SD_Gain_B, C_Path_Length, C_Latitude_Aria, C_Water_Size, C_Terrain_Type, C_Longitude_Aria, C_Climatic_variables, C_file_Fraction, C_Rain_Zone, C_Rain_Intensity, C_Polarization, C_TX_Power, C_UnitSign_RX, C_RX_Threshold, C_Sytem_Gain, C_Addtional_Loss, C_Free_Space_Loss, C_Receive_Signal_Loss, C_Flat_Fade_Margin, C_Mult_ITU_Worst_1, C_Mult_ITU_Worst_2, C_Mult_ITU_Annual_1, C_Mult_ITU_Annual_2, C_Rain_ITU_Worst_1, C_Rain_ITU_Worst_2, C_Rain_ITU_Annual_1, C_Rain_ITU_Annual_2, C_TOTAL_Annual_1, C_TOTAL_Annual_2, C_TOTAL_Annual_3, C_CROSS_POL, C_CROSS_POL_OPT, C_IMF}
            rowWRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowWRow)
            Return rowWRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Long) As eleW_PRINT3Row
            Return CType(Me.Rows.Find(New Object() {ID}),eleW_PRINT3Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As eleW_PRINT3DataTable = CType(MyBase.Clone,eleW_PRINT3DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New eleW_PRINT3DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnC_Station_NameA = MyBase.Columns("C_Station_NameA")
            Me.columnC_Station_NameB = MyBase.Columns("C_Station_NameB")
            Me.columnC_Series = MyBase.Columns("C_Series")
            Me.columnC_RF_Frequency = MyBase.Columns("C_RF_Frequency")
            Me.columnC_Capacity = MyBase.Columns("C_Capacity")
            Me.columnC_Modulation = MyBase.Columns("C_Modulation")
            Me.columnC_Operation_Mode = MyBase.Columns("C_Operation_Mode")
            Me.columnC_Longitude_A = MyBase.Columns("C_Longitude_A")
            Me.columnC_Latitude_A = MyBase.Columns("C_Latitude_A")
            Me.columnC_Elevation_A = MyBase.Columns("C_Elevation_A")
            Me.columnC_Main_Height_A = MyBase.Columns("C_Main_Height_A")
            Me.columnC_SD_Height_A = MyBase.Columns("C_SD_Height_A")
            Me.columnC_Main_Diameter_A = MyBase.Columns("C_Main_Diameter_A")
            Me.columnC_SD_Diameter_A = MyBase.Columns("C_SD_Diameter_A")
            Me.columnC_Main_Gain_A = MyBase.Columns("C_Main_Gain_A")
            Me.columnC_SD_Gain_A = MyBase.Columns("C_SD_Gain_A")
            Me.columnC_Longitude_B = MyBase.Columns("C_Longitude_B")
            Me.columnC_Latitude_B = MyBase.Columns("C_Latitude_B")
            Me.columnC_Elevation_B = MyBase.Columns("C_Elevation_B")
            Me.columnC_Main_Height_B = MyBase.Columns("C_Main_Height_B")
            Me.columnC_SD_Height_B = MyBase.Columns("C_SD_Height_B")
            Me.columnC_Main_Diameter_B = MyBase.Columns("C_Main_Diameter_B")
            Me.columnC_SD_Diameter_B = MyBase.Columns("C_SD_Diameter_B")
            Me.columnC_Main_Gain_B = MyBase.Columns("C_Main_Gain_B")
            Me.columnC_SD_Gain_B = MyBase.Columns("C_SD_Gain_B")
            Me.columnC_Path_Length = MyBase.Columns("C_Path_Length")
            Me.columnC_Latitude_Aria = MyBase.Columns("C_Latitude_Aria")
            Me.columnC_Water_Size = MyBase.Columns("C_Water_Size")
            Me.columnC_Terrain_Type = MyBase.Columns("C_Terrain_Type")
            Me.columnC_Longitude_Aria = MyBase.Columns("C_Longitude_Aria")
            Me.columnC_Climatic_variables = MyBase.Columns("C_Climatic_variables")
            Me.columnC_file_Fraction = MyBase.Columns("C_file_Fraction")
            Me.columnC_Rain_Zone = MyBase.Columns("C_Rain_Zone")
            Me.columnC_Rain_Intensity = MyBase.Columns("C_Rain_Intensity")
            Me.columnC_Polarization = MyBase.Columns("C_Polarization")
            Me.columnC_TX_Power = MyBase.Columns("C_TX_Power")
            Me.columnC_UnitSign_RX = MyBase.Columns("C_UnitSign_RX")
            Me.columnC_RX_Threshold = MyBase.Columns("C_RX_Threshold")
            Me.columnC_Sytem_Gain = MyBase.Columns("C_Sytem_Gain")
            Me.columnC_Addtional_Loss = MyBase.Columns("C_Addtional_Loss")
            Me.columnC_Free_Space_Loss = MyBase.Columns("C_Free_Space_Loss")
            Me.columnC_Receive_Signal_Loss = MyBase.Columns("C_Receive_Signal_Loss")
            Me.columnC_Flat_Fade_Margin = MyBase.Columns("C_Flat_Fade_Margin")
            Me.columnC_Mult_ITU_Worst_1 = MyBase.Columns("C_Mult_ITU_Worst_1")
            Me.columnC_Mult_ITU_Worst_2 = MyBase.Columns("C_Mult_ITU_Worst_2")
            Me.columnC_Mult_ITU_Annual_1 = MyBase.Columns("C_Mult_ITU_Annual_1")
            Me.columnC_Mult_ITU_Annual_2 = MyBase.Columns("C_Mult_ITU_Annual_2")
            Me.columnC_Rain_ITU_Worst_1 = MyBase.Columns("C_Rain_ITU_Worst_1")
            Me.columnC_Rain_ITU_Worst_2 = MyBase.Columns("C_Rain_ITU_Worst_2")
            Me.columnC_Rain_ITU_Annual_1 = MyBase.Columns("C_Rain_ITU_Annual_1")
            Me.columnC_Rain_ITU_Annual_2 = MyBase.Columns("C_Rain_ITU_Annual_2")
            Me.columnC_TOTAL_Annual_1 = MyBase.Columns("C_TOTAL_Annual_1")
            Me.columnC_TOTAL_Annual_2 = MyBase.Columns("C_TOTAL_Annual_2")
            Me.columnC_TOTAL_Annual_3 = MyBase.Columns("C_TOTAL_Annual_3")
            Me.columnC_CROSS_POL = MyBase.Columns("C_CROSS_POL")
            Me.columnC_CROSS_POL_OPT = MyBase.Columns("C_CROSS_POL_OPT")
            Me.columnC_IMF = MyBase.Columns("C_IMF")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnC_Station_NameA = New Global.System.Data.DataColumn("C_Station_NameA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Station_NameA)
            Me.columnC_Station_NameB = New Global.System.Data.DataColumn("C_Station_NameB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Station_NameB)
            Me.columnC_Series = New Global.System.Data.DataColumn("C_Series", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Series)
            Me.columnC_RF_Frequency = New Global.System.Data.DataColumn("C_RF_Frequency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_RF_Frequency)
            Me.columnC_Capacity = New Global.System.Data.DataColumn("C_Capacity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Capacity)
            Me.columnC_Modulation = New Global.System.Data.DataColumn("C_Modulation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Modulation)
            Me.columnC_Operation_Mode = New Global.System.Data.DataColumn("C_Operation_Mode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Operation_Mode)
            Me.columnC_Longitude_A = New Global.System.Data.DataColumn("C_Longitude_A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Longitude_A)
            Me.columnC_Latitude_A = New Global.System.Data.DataColumn("C_Latitude_A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Latitude_A)
            Me.columnC_Elevation_A = New Global.System.Data.DataColumn("C_Elevation_A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Elevation_A)
            Me.columnC_Main_Height_A = New Global.System.Data.DataColumn("C_Main_Height_A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Main_Height_A)
            Me.columnC_SD_Height_A = New Global.System.Data.DataColumn("C_SD_Height_A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_SD_Height_A)
            Me.columnC_Main_Diameter_A = New Global.System.Data.DataColumn("C_Main_Diameter_A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Main_Diameter_A)
            Me.columnC_SD_Diameter_A = New Global.System.Data.DataColumn("C_SD_Diameter_A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_SD_Diameter_A)
            Me.columnC_Main_Gain_A = New Global.System.Data.DataColumn("C_Main_Gain_A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Main_Gain_A)
            Me.columnC_SD_Gain_A = New Global.System.Data.DataColumn("C_SD_Gain_A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_SD_Gain_A)
            Me.columnC_Longitude_B = New Global.System.Data.DataColumn("C_Longitude_B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Longitude_B)
            Me.columnC_Latitude_B = New Global.System.Data.DataColumn("C_Latitude_B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Latitude_B)
            Me.columnC_Elevation_B = New Global.System.Data.DataColumn("C_Elevation_B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Elevation_B)
            Me.columnC_Main_Height_B = New Global.System.Data.DataColumn("C_Main_Height_B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Main_Height_B)
            Me.columnC_SD_Height_B = New Global.System.Data.DataColumn("C_SD_Height_B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_SD_Height_B)
            Me.columnC_Main_Diameter_B = New Global.System.Data.DataColumn("C_Main_Diameter_B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Main_Diameter_B)
            Me.columnC_SD_Diameter_B = New Global.System.Data.DataColumn("C_SD_Diameter_B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_SD_Diameter_B)
            Me.columnC_Main_Gain_B = New Global.System.Data.DataColumn("C_Main_Gain_B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Main_Gain_B)
            Me.columnC_SD_Gain_B = New Global.System.Data.DataColumn("C_SD_Gain_B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_SD_Gain_B)
            Me.columnC_Path_Length = New Global.System.Data.DataColumn("C_Path_Length", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Path_Length)
            Me.columnC_Latitude_Aria = New Global.System.Data.DataColumn("C_Latitude_Aria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Latitude_Aria)
            Me.columnC_Water_Size = New Global.System.Data.DataColumn("C_Water_Size", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Water_Size)
            Me.columnC_Terrain_Type = New Global.System.Data.DataColumn("C_Terrain_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Terrain_Type)
            Me.columnC_Longitude_Aria = New Global.System.Data.DataColumn("C_Longitude_Aria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Longitude_Aria)
            Me.columnC_Climatic_variables = New Global.System.Data.DataColumn("C_Climatic_variables", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Climatic_variables)
            Me.columnC_file_Fraction = New Global.System.Data.DataColumn("C_file_Fraction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_file_Fraction)
            Me.columnC_Rain_Zone = New Global.System.Data.DataColumn("C_Rain_Zone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Rain_Zone)
            Me.columnC_Rain_Intensity = New Global.System.Data.DataColumn("C_Rain_Intensity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Rain_Intensity)
            Me.columnC_Polarization = New Global.System.Data.DataColumn("C_Polarization", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Polarization)
            Me.columnC_TX_Power = New Global.System.Data.DataColumn("C_TX_Power", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_TX_Power)
            Me.columnC_UnitSign_RX = New Global.System.Data.DataColumn("C_UnitSign_RX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_UnitSign_RX)
            Me.columnC_RX_Threshold = New Global.System.Data.DataColumn("C_RX_Threshold", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_RX_Threshold)
            Me.columnC_Sytem_Gain = New Global.System.Data.DataColumn("C_Sytem_Gain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Sytem_Gain)
            Me.columnC_Addtional_Loss = New Global.System.Data.DataColumn("C_Addtional_Loss", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Addtional_Loss)
            Me.columnC_Free_Space_Loss = New Global.System.Data.DataColumn("C_Free_Space_Loss", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Free_Space_Loss)
            Me.columnC_Receive_Signal_Loss = New Global.System.Data.DataColumn("C_Receive_Signal_Loss", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Receive_Signal_Loss)
            Me.columnC_Flat_Fade_Margin = New Global.System.Data.DataColumn("C_Flat_Fade_Margin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Flat_Fade_Margin)
            Me.columnC_Mult_ITU_Worst_1 = New Global.System.Data.DataColumn("C_Mult_ITU_Worst_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Mult_ITU_Worst_1)
            Me.columnC_Mult_ITU_Worst_2 = New Global.System.Data.DataColumn("C_Mult_ITU_Worst_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Mult_ITU_Worst_2)
            Me.columnC_Mult_ITU_Annual_1 = New Global.System.Data.DataColumn("C_Mult_ITU_Annual_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Mult_ITU_Annual_1)
            Me.columnC_Mult_ITU_Annual_2 = New Global.System.Data.DataColumn("C_Mult_ITU_Annual_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Mult_ITU_Annual_2)
            Me.columnC_Rain_ITU_Worst_1 = New Global.System.Data.DataColumn("C_Rain_ITU_Worst_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Rain_ITU_Worst_1)
            Me.columnC_Rain_ITU_Worst_2 = New Global.System.Data.DataColumn("C_Rain_ITU_Worst_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Rain_ITU_Worst_2)
            Me.columnC_Rain_ITU_Annual_1 = New Global.System.Data.DataColumn("C_Rain_ITU_Annual_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Rain_ITU_Annual_1)
            Me.columnC_Rain_ITU_Annual_2 = New Global.System.Data.DataColumn("C_Rain_ITU_Annual_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Rain_ITU_Annual_2)
            Me.columnC_TOTAL_Annual_1 = New Global.System.Data.DataColumn("C_TOTAL_Annual_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_TOTAL_Annual_1)
            Me.columnC_TOTAL_Annual_2 = New Global.System.Data.DataColumn("C_TOTAL_Annual_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_TOTAL_Annual_2)
            Me.columnC_TOTAL_Annual_3 = New Global.System.Data.DataColumn("C_TOTAL_Annual_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_TOTAL_Annual_3)
            Me.columnC_CROSS_POL = New Global.System.Data.DataColumn("C_CROSS_POL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_CROSS_POL)
            Me.columnC_CROSS_POL_OPT = New Global.System.Data.DataColumn("C_CROSS_POL_OPT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_CROSS_POL_OPT)
            Me.columnC_IMF = New Global.System.Data.DataColumn("C_IMF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_IMF)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("W_PRINT3Key1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NeweleW_PRINT3Row() As eleW_PRINT3Row
            Return CType(Me.NewRow,eleW_PRINT3Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New eleW_PRINT3Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(eleW_PRINT3Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.eleW_PRINT3RowChangedEvent) Is Nothing) Then
                RaiseEvent eleW_PRINT3RowChanged(Me, New eleW_PRINT3RowChangeEvent(CType(e.Row,eleW_PRINT3Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.eleW_PRINT3RowChangingEvent) Is Nothing) Then
                RaiseEvent eleW_PRINT3RowChanging(Me, New eleW_PRINT3RowChangeEvent(CType(e.Row,eleW_PRINT3Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.eleW_PRINT3RowDeletedEvent) Is Nothing) Then
                RaiseEvent eleW_PRINT3RowDeleted(Me, New eleW_PRINT3RowChangeEvent(CType(e.Row,eleW_PRINT3Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.eleW_PRINT3RowDeletingEvent) Is Nothing) Then
                RaiseEvent eleW_PRINT3RowDeleting(Me, New eleW_PRINT3RowChangeEvent(CType(e.Row,eleW_PRINT3Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveeleW_PRINT3Row(ByVal row As eleW_PRINT3Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As W_PRINT3 = New W_PRINT3()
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
            attribute2.FixedValue = "eleW_PRINT3DataTable"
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
    Public Class eleW_PRINT3Row
        Inherits Global.System.Data.DataRow
        
        Private tableeleW_PRINT3 As eleW_PRINT3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableeleW_PRINT3 = CType(Me.Table,eleW_PRINT3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Long
            Get
                Return CType(Me(Me.tableeleW_PRINT3.IDColumn),Long)
            End Get
            Set
                Me(Me.tableeleW_PRINT3.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Station_NameA() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_Station_NameAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Station_NameA' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_Station_NameAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Station_NameB() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_Station_NameBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Station_NameB' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_Station_NameBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Series() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_SeriesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Series' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_SeriesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_RF_Frequency() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_RF_FrequencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_RF_Frequency' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_RF_FrequencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Capacity() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_CapacityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Capacity' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_CapacityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Modulation() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_ModulationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Modulation' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_ModulationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Operation_Mode() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_Operation_ModeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Operation_Mode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_Operation_ModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Longitude_A() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_Longitude_AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Longitude_A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_Longitude_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Latitude_A() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_Latitude_AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Latitude_A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_Latitude_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Elevation_A() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_Elevation_AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Elevation_A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_Elevation_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Main_Height_A() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_Main_Height_AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Main_Height_A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_Main_Height_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_SD_Height_A() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_SD_Height_AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_SD_Height_A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_SD_Height_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Main_Diameter_A() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_Main_Diameter_AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Main_Diameter_A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_Main_Diameter_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_SD_Diameter_A() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_SD_Diameter_AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_SD_Diameter_A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_SD_Diameter_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Main_Gain_A() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_Main_Gain_AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Main_Gain_A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_Main_Gain_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_SD_Gain_A() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_SD_Gain_AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_SD_Gain_A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_SD_Gain_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Longitude_B() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_Longitude_BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Longitude_B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_Longitude_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Latitude_B() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_Latitude_BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Latitude_B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_Latitude_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Elevation_B() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_Elevation_BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Elevation_B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_Elevation_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Main_Height_B() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_Main_Height_BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Main_Height_B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_Main_Height_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_SD_Height_B() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_SD_Height_BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_SD_Height_B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_SD_Height_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Main_Diameter_B() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_Main_Diameter_BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Main_Diameter_B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_Main_Diameter_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_SD_Diameter_B() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_SD_Diameter_BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_SD_Diameter_B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_SD_Diameter_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Main_Gain_B() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_Main_Gain_BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Main_Gain_B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_Main_Gain_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_SD_Gain_B() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_SD_Gain_BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_SD_Gain_B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_SD_Gain_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Path_Length() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_Path_LengthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Path_Length' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_Path_LengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Latitude_Aria() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_Latitude_AriaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Latitude_Aria' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_Latitude_AriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Water_Size() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_Water_SizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Water_Size' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_Water_SizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Terrain_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_Terrain_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Terrain_Type' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_Terrain_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Longitude_Aria() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_Longitude_AriaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Longitude_Aria' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_Longitude_AriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Climatic_variables() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_Climatic_variablesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Climatic_variables' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_Climatic_variablesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_file_Fraction() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_file_FractionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_file_Fraction' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_file_FractionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Rain_Zone() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_Rain_ZoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Rain_Zone' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_Rain_ZoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Rain_Intensity() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_Rain_IntensityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Rain_Intensity' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_Rain_IntensityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Polarization() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_PolarizationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Polarization' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_PolarizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_TX_Power() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_TX_PowerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_TX_Power' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_TX_PowerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_UnitSign_RX() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_UnitSign_RXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_UnitSign_RX' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_UnitSign_RXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_RX_Threshold() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_RX_ThresholdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_RX_Threshold' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_RX_ThresholdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Sytem_Gain() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_Sytem_GainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Sytem_Gain' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_Sytem_GainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Addtional_Loss() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_Addtional_LossColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Addtional_Loss' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_Addtional_LossColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Free_Space_Loss() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_Free_Space_LossColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Free_Space_Loss' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_Free_Space_LossColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Receive_Signal_Loss() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_Receive_Signal_LossColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Receive_Signal_Loss' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_Receive_Signal_LossColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Flat_Fade_Margin() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_Flat_Fade_MarginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Flat_Fade_Margin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_Flat_Fade_MarginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Mult_ITU_Worst_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_Mult_ITU_Worst_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Mult_ITU_Worst_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_Mult_ITU_Worst_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Mult_ITU_Worst_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_Mult_ITU_Worst_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Mult_ITU_Worst_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_Mult_ITU_Worst_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Mult_ITU_Annual_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_Mult_ITU_Annual_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Mult_ITU_Annual_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_Mult_ITU_Annual_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Mult_ITU_Annual_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_Mult_ITU_Annual_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Mult_ITU_Annual_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_Mult_ITU_Annual_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Rain_ITU_Worst_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_Rain_ITU_Worst_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Rain_ITU_Worst_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_Rain_ITU_Worst_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Rain_ITU_Worst_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_Rain_ITU_Worst_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Rain_ITU_Worst_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_Rain_ITU_Worst_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Rain_ITU_Annual_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_Rain_ITU_Annual_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Rain_ITU_Annual_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_Rain_ITU_Annual_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_Rain_ITU_Annual_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_Rain_ITU_Annual_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_Rain_ITU_Annual_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_Rain_ITU_Annual_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_TOTAL_Annual_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_TOTAL_Annual_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_TOTAL_Annual_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_TOTAL_Annual_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_TOTAL_Annual_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_TOTAL_Annual_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_TOTAL_Annual_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_TOTAL_Annual_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_TOTAL_Annual_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_TOTAL_Annual_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_TOTAL_Annual_3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_TOTAL_Annual_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_CROSS_POL() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_CROSS_POLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_CROSS_POL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_CROSS_POLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_CROSS_POL_OPT() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_CROSS_POL_OPTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_CROSS_POL_OPT' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_CROSS_POL_OPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_IMF() As String
            Get
                Try 
                    Return CType(Me(Me.tableeleW_PRINT3.C_IMFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eleW_PRINT3' にある列 'C_IMF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeleW_PRINT3.C_IMFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_Station_NameANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_Station_NameAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_Station_NameANull()
            Me(Me.tableeleW_PRINT3.C_Station_NameAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_Station_NameBNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_Station_NameBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_Station_NameBNull()
            Me(Me.tableeleW_PRINT3.C_Station_NameBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_SeriesNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_SeriesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_SeriesNull()
            Me(Me.tableeleW_PRINT3.C_SeriesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_RF_FrequencyNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_RF_FrequencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_RF_FrequencyNull()
            Me(Me.tableeleW_PRINT3.C_RF_FrequencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_CapacityNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_CapacityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_CapacityNull()
            Me(Me.tableeleW_PRINT3.C_CapacityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_ModulationNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_ModulationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_ModulationNull()
            Me(Me.tableeleW_PRINT3.C_ModulationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_Operation_ModeNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_Operation_ModeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_Operation_ModeNull()
            Me(Me.tableeleW_PRINT3.C_Operation_ModeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_Longitude_ANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_Longitude_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_Longitude_ANull()
            Me(Me.tableeleW_PRINT3.C_Longitude_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_Latitude_ANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_Latitude_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_Latitude_ANull()
            Me(Me.tableeleW_PRINT3.C_Latitude_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_Elevation_ANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_Elevation_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_Elevation_ANull()
            Me(Me.tableeleW_PRINT3.C_Elevation_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_Main_Height_ANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_Main_Height_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_Main_Height_ANull()
            Me(Me.tableeleW_PRINT3.C_Main_Height_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_SD_Height_ANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_SD_Height_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_SD_Height_ANull()
            Me(Me.tableeleW_PRINT3.C_SD_Height_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_Main_Diameter_ANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_Main_Diameter_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_Main_Diameter_ANull()
            Me(Me.tableeleW_PRINT3.C_Main_Diameter_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_SD_Diameter_ANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_SD_Diameter_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_SD_Diameter_ANull()
            Me(Me.tableeleW_PRINT3.C_SD_Diameter_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_Main_Gain_ANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_Main_Gain_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_Main_Gain_ANull()
            Me(Me.tableeleW_PRINT3.C_Main_Gain_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_SD_Gain_ANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_SD_Gain_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_SD_Gain_ANull()
            Me(Me.tableeleW_PRINT3.C_SD_Gain_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_Longitude_BNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_Longitude_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_Longitude_BNull()
            Me(Me.tableeleW_PRINT3.C_Longitude_BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_Latitude_BNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_Latitude_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_Latitude_BNull()
            Me(Me.tableeleW_PRINT3.C_Latitude_BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_Elevation_BNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_Elevation_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_Elevation_BNull()
            Me(Me.tableeleW_PRINT3.C_Elevation_BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_Main_Height_BNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_Main_Height_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_Main_Height_BNull()
            Me(Me.tableeleW_PRINT3.C_Main_Height_BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_SD_Height_BNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_SD_Height_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_SD_Height_BNull()
            Me(Me.tableeleW_PRINT3.C_SD_Height_BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_Main_Diameter_BNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_Main_Diameter_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_Main_Diameter_BNull()
            Me(Me.tableeleW_PRINT3.C_Main_Diameter_BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_SD_Diameter_BNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_SD_Diameter_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_SD_Diameter_BNull()
            Me(Me.tableeleW_PRINT3.C_SD_Diameter_BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_Main_Gain_BNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_Main_Gain_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_Main_Gain_BNull()
            Me(Me.tableeleW_PRINT3.C_Main_Gain_BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_SD_Gain_BNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_SD_Gain_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_SD_Gain_BNull()
            Me(Me.tableeleW_PRINT3.C_SD_Gain_BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_Path_LengthNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_Path_LengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_Path_LengthNull()
            Me(Me.tableeleW_PRINT3.C_Path_LengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_Latitude_AriaNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_Latitude_AriaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_Latitude_AriaNull()
            Me(Me.tableeleW_PRINT3.C_Latitude_AriaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_Water_SizeNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_Water_SizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_Water_SizeNull()
            Me(Me.tableeleW_PRINT3.C_Water_SizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_Terrain_TypeNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_Terrain_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_Terrain_TypeNull()
            Me(Me.tableeleW_PRINT3.C_Terrain_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_Longitude_AriaNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_Longitude_AriaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_Longitude_AriaNull()
            Me(Me.tableeleW_PRINT3.C_Longitude_AriaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_Climatic_variablesNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_Climatic_variablesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_Climatic_variablesNull()
            Me(Me.tableeleW_PRINT3.C_Climatic_variablesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_file_FractionNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_file_FractionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_file_FractionNull()
            Me(Me.tableeleW_PRINT3.C_file_FractionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_Rain_ZoneNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_Rain_ZoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_Rain_ZoneNull()
            Me(Me.tableeleW_PRINT3.C_Rain_ZoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_Rain_IntensityNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_Rain_IntensityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_Rain_IntensityNull()
            Me(Me.tableeleW_PRINT3.C_Rain_IntensityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_PolarizationNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_PolarizationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_PolarizationNull()
            Me(Me.tableeleW_PRINT3.C_PolarizationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_TX_PowerNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_TX_PowerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_TX_PowerNull()
            Me(Me.tableeleW_PRINT3.C_TX_PowerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_UnitSign_RXNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_UnitSign_RXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_UnitSign_RXNull()
            Me(Me.tableeleW_PRINT3.C_UnitSign_RXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_RX_ThresholdNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_RX_ThresholdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_RX_ThresholdNull()
            Me(Me.tableeleW_PRINT3.C_RX_ThresholdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_Sytem_GainNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_Sytem_GainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_Sytem_GainNull()
            Me(Me.tableeleW_PRINT3.C_Sytem_GainColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_Addtional_LossNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_Addtional_LossColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_Addtional_LossNull()
            Me(Me.tableeleW_PRINT3.C_Addtional_LossColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_Free_Space_LossNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_Free_Space_LossColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_Free_Space_LossNull()
            Me(Me.tableeleW_PRINT3.C_Free_Space_LossColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_Receive_Signal_LossNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_Receive_Signal_LossColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_Receive_Signal_LossNull()
            Me(Me.tableeleW_PRINT3.C_Receive_Signal_LossColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_Flat_Fade_MarginNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_Flat_Fade_MarginColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_Flat_Fade_MarginNull()
            Me(Me.tableeleW_PRINT3.C_Flat_Fade_MarginColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_Mult_ITU_Worst_1Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_Mult_ITU_Worst_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_Mult_ITU_Worst_1Null()
            Me(Me.tableeleW_PRINT3.C_Mult_ITU_Worst_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_Mult_ITU_Worst_2Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_Mult_ITU_Worst_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_Mult_ITU_Worst_2Null()
            Me(Me.tableeleW_PRINT3.C_Mult_ITU_Worst_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_Mult_ITU_Annual_1Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_Mult_ITU_Annual_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_Mult_ITU_Annual_1Null()
            Me(Me.tableeleW_PRINT3.C_Mult_ITU_Annual_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_Mult_ITU_Annual_2Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_Mult_ITU_Annual_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_Mult_ITU_Annual_2Null()
            Me(Me.tableeleW_PRINT3.C_Mult_ITU_Annual_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_Rain_ITU_Worst_1Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_Rain_ITU_Worst_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_Rain_ITU_Worst_1Null()
            Me(Me.tableeleW_PRINT3.C_Rain_ITU_Worst_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_Rain_ITU_Worst_2Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_Rain_ITU_Worst_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_Rain_ITU_Worst_2Null()
            Me(Me.tableeleW_PRINT3.C_Rain_ITU_Worst_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_Rain_ITU_Annual_1Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_Rain_ITU_Annual_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_Rain_ITU_Annual_1Null()
            Me(Me.tableeleW_PRINT3.C_Rain_ITU_Annual_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_Rain_ITU_Annual_2Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_Rain_ITU_Annual_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_Rain_ITU_Annual_2Null()
            Me(Me.tableeleW_PRINT3.C_Rain_ITU_Annual_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_TOTAL_Annual_1Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_TOTAL_Annual_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_TOTAL_Annual_1Null()
            Me(Me.tableeleW_PRINT3.C_TOTAL_Annual_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_TOTAL_Annual_2Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_TOTAL_Annual_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_TOTAL_Annual_2Null()
            Me(Me.tableeleW_PRINT3.C_TOTAL_Annual_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_TOTAL_Annual_3Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_TOTAL_Annual_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_TOTAL_Annual_3Null()
            Me(Me.tableeleW_PRINT3.C_TOTAL_Annual_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_CROSS_POLNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_CROSS_POLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_CROSS_POLNull()
            Me(Me.tableeleW_PRINT3.C_CROSS_POLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_CROSS_POL_OPTNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_CROSS_POL_OPTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_CROSS_POL_OPTNull()
            Me(Me.tableeleW_PRINT3.C_CROSS_POL_OPTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_IMFNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT3.C_IMFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_IMFNull()
            Me(Me.tableeleW_PRINT3.C_IMFColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class eleW_PRINT3RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As eleW_PRINT3Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As eleW_PRINT3Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As eleW_PRINT3Row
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
