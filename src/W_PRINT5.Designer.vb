Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.ComponentModel.ToolboxItem(True), _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 System.Xml.Serialization.XmlRootAttribute("W_PRINT5"), _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
Public Class W_PRINT5
    Inherits DataSet

    Private tableeleW_PRINT5 As eleW_PRINT5DataTable

    Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("eleW_PRINT5")) Is Nothing) Then
                Me.Tables.Add(New eleW_PRINT5DataTable(ds.Tables("eleW_PRINT5")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property eleW_PRINT5() As eleW_PRINT5DataTable
        Get
            Return Me.tableeleW_PRINT5
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible), _
     System.ComponentModel.BrowsableAttribute(True)> _
    Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As W_PRINT5 = CType(MyBase.Clone, W_PRINT5)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As DataSet = New DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("eleW_PRINT5")) Is Nothing) Then
                Me.Tables.Add(New eleW_PRINT5DataTable(ds.Tables("eleW_PRINT5")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableeleW_PRINT5 = CType(MyBase.Tables("eleW_PRINT5"), eleW_PRINT5DataTable)
        If (initTable = True) Then
            If (Not (Me.tableeleW_PRINT5) Is Nothing) Then
                Me.tableeleW_PRINT5.InitVars()
            End If
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "W_PRINT5"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/W_PRINT5.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableeleW_PRINT5 = New eleW_PRINT5DataTable()
        MyBase.Tables.Add(Me.tableeleW_PRINT5)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeeleW_PRINT5() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        Dim ds As W_PRINT5 = New W_PRINT5()
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Try
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current, System.Xml.Schema.XmlSchema)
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

    Public Delegate Sub eleW_PRINT5RowChangeEventHandler(ByVal sender As Object, ByVal e As eleW_PRINT5RowChangeEvent)

    <Serializable(), _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class eleW_PRINT5DataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        Private columnID As DataColumn

        Private columnE_Station_NameA As DataColumn

        Private columnE_Station_NameB As DataColumn

        Private columnE_Series As DataColumn

        Private columnE_RF_Frequency As DataColumn

        Private columnE_Capacity As DataColumn

        Private columnE_Modulation As DataColumn

        Private columnE_Operation_Mode As DataColumn

        Private columnE_Longitude_A As DataColumn

        Private columnE_Latitude_A As DataColumn

        Private columnE_Elevation_A As DataColumn

        Private columnE_Main_Height_A As DataColumn

        Private columnE_SD_Height_A As DataColumn

        Private columnE_Main_Diameter_A As DataColumn

        Private columnE_SD_Diameter_A As DataColumn

        Private columnE_Main_Gain_A As DataColumn

        Private columnE_SD_Gain_A As DataColumn

        Private columnE_Longitude_B As DataColumn

        Private columnE_Latitude_B As DataColumn

        Private columnE_Elevation_B As DataColumn

        Private columnE_Main_Height_B As DataColumn

        Private columnE_SD_Height_B As DataColumn

        Private columnE_Main_Diameter_B As DataColumn

        Private columnE_SD_Diameter_B As DataColumn

        Private columnE_Main_Gain_B As DataColumn

        Private columnE_SD_Gain_B As DataColumn

        Private columnE_Path_Length As DataColumn

        Private columnE_Latitude_Aria As DataColumn

        Private columnE_Water_Size As DataColumn

        Private columnE_Terrain_Type As DataColumn

        Private columnE_Longitude_Aria As DataColumn

        Private columnE_Climatic_variables As DataColumn

        Private columnE_file_Fraction As DataColumn

        Private columnE_Rain_Zone As DataColumn

        Private columnE_Rain_Intensity As DataColumn

        Private columnE_Polarization As DataColumn

        Private columnE_TX_Power As DataColumn

        Private columnE_UnitSign_RX As DataColumn

        Private columnE_RX_Threshold As DataColumn

        Private columnE_Sytem_Gain As DataColumn

        Private columnE_Addtional_Loss As DataColumn

        Private columnE_Free_Space_Loss As DataColumn

        Private columnE_Receive_Signal_Loss As DataColumn

        Private columnE_Flat_Fade_Margin As DataColumn

        Private columnE_Mult_ITU_Worst_1 As DataColumn

        Private columnE_Mult_ITU_Worst_2 As DataColumn

        Private columnE_Mult_ITU_Annual_1 As DataColumn

        Private columnE_Mult_ITU_Annual_2 As DataColumn

        Private columnE_Rain_ITU_Worst_1 As DataColumn

        Private columnE_Rain_ITU_Worst_2 As DataColumn

        Private columnE_Rain_ITU_Annual_1 As DataColumn

        Private columnE_Rain_ITU_Annual_2 As DataColumn

        Private columnE_TOTAL_Annual_1 As DataColumn

        Private columnE_TOTAL_Annual_2 As DataColumn

        Private columnE_TOTAL_Annual_3 As DataColumn

        Private columnE_CROSS_POL As DataColumn

        Private columnE_CROSS_POL_OPT As DataColumn

        Private columnE_IMF As DataColumn

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "eleW_PRINT5"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As DataTable)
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

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDColumn() As DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_Station_NameAColumn() As DataColumn
            Get
                Return Me.columnE_Station_NameA
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_Station_NameBColumn() As DataColumn
            Get
                Return Me.columnE_Station_NameB
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_SeriesColumn() As DataColumn
            Get
                Return Me.columnE_Series
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_RF_FrequencyColumn() As DataColumn
            Get
                Return Me.columnE_RF_Frequency
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_CapacityColumn() As DataColumn
            Get
                Return Me.columnE_Capacity
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_ModulationColumn() As DataColumn
            Get
                Return Me.columnE_Modulation
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_Operation_ModeColumn() As DataColumn
            Get
                Return Me.columnE_Operation_Mode
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_Longitude_AColumn() As DataColumn
            Get
                Return Me.columnE_Longitude_A
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_Latitude_AColumn() As DataColumn
            Get
                Return Me.columnE_Latitude_A
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_Elevation_AColumn() As DataColumn
            Get
                Return Me.columnE_Elevation_A
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_Main_Height_AColumn() As DataColumn
            Get
                Return Me.columnE_Main_Height_A
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_SD_Height_AColumn() As DataColumn
            Get
                Return Me.columnE_SD_Height_A
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_Main_Diameter_AColumn() As DataColumn
            Get
                Return Me.columnE_Main_Diameter_A
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_SD_Diameter_AColumn() As DataColumn
            Get
                Return Me.columnE_SD_Diameter_A
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_Main_Gain_AColumn() As DataColumn
            Get
                Return Me.columnE_Main_Gain_A
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_SD_Gain_AColumn() As DataColumn
            Get
                Return Me.columnE_SD_Gain_A
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_Longitude_BColumn() As DataColumn
            Get
                Return Me.columnE_Longitude_B
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_Latitude_BColumn() As DataColumn
            Get
                Return Me.columnE_Latitude_B
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_Elevation_BColumn() As DataColumn
            Get
                Return Me.columnE_Elevation_B
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_Main_Height_BColumn() As DataColumn
            Get
                Return Me.columnE_Main_Height_B
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_SD_Height_BColumn() As DataColumn
            Get
                Return Me.columnE_SD_Height_B
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_Main_Diameter_BColumn() As DataColumn
            Get
                Return Me.columnE_Main_Diameter_B
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_SD_Diameter_BColumn() As DataColumn
            Get
                Return Me.columnE_SD_Diameter_B
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_Main_Gain_BColumn() As DataColumn
            Get
                Return Me.columnE_Main_Gain_B
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_SD_Gain_BColumn() As DataColumn
            Get
                Return Me.columnE_SD_Gain_B
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_Path_LengthColumn() As DataColumn
            Get
                Return Me.columnE_Path_Length
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_Latitude_AriaColumn() As DataColumn
            Get
                Return Me.columnE_Latitude_Aria
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_Water_SizeColumn() As DataColumn
            Get
                Return Me.columnE_Water_Size
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_Terrain_TypeColumn() As DataColumn
            Get
                Return Me.columnE_Terrain_Type
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_Longitude_AriaColumn() As DataColumn
            Get
                Return Me.columnE_Longitude_Aria
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_Climatic_variablesColumn() As DataColumn
            Get
                Return Me.columnE_Climatic_variables
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_file_FractionColumn() As DataColumn
            Get
                Return Me.columnE_file_Fraction
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_Rain_ZoneColumn() As DataColumn
            Get
                Return Me.columnE_Rain_Zone
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_Rain_IntensityColumn() As DataColumn
            Get
                Return Me.columnE_Rain_Intensity
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_PolarizationColumn() As DataColumn
            Get
                Return Me.columnE_Polarization
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_TX_PowerColumn() As DataColumn
            Get
                Return Me.columnE_TX_Power
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_UnitSign_RXColumn() As DataColumn
            Get
                Return Me.columnE_UnitSign_RX
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_RX_ThresholdColumn() As DataColumn
            Get
                Return Me.columnE_RX_Threshold
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_Sytem_GainColumn() As DataColumn
            Get
                Return Me.columnE_Sytem_Gain
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_Addtional_LossColumn() As DataColumn
            Get
                Return Me.columnE_Addtional_Loss
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_Free_Space_LossColumn() As DataColumn
            Get
                Return Me.columnE_Free_Space_Loss
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_Receive_Signal_LossColumn() As DataColumn
            Get
                Return Me.columnE_Receive_Signal_Loss
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_Flat_Fade_MarginColumn() As DataColumn
            Get
                Return Me.columnE_Flat_Fade_Margin
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_Mult_ITU_Worst_1Column() As DataColumn
            Get
                Return Me.columnE_Mult_ITU_Worst_1
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_Mult_ITU_Worst_2Column() As DataColumn
            Get
                Return Me.columnE_Mult_ITU_Worst_2
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_Mult_ITU_Annual_1Column() As DataColumn
            Get
                Return Me.columnE_Mult_ITU_Annual_1
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_Mult_ITU_Annual_2Column() As DataColumn
            Get
                Return Me.columnE_Mult_ITU_Annual_2
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_Rain_ITU_Worst_1Column() As DataColumn
            Get
                Return Me.columnE_Rain_ITU_Worst_1
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_Rain_ITU_Worst_2Column() As DataColumn
            Get
                Return Me.columnE_Rain_ITU_Worst_2
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_Rain_ITU_Annual_1Column() As DataColumn
            Get
                Return Me.columnE_Rain_ITU_Annual_1
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_Rain_ITU_Annual_2Column() As DataColumn
            Get
                Return Me.columnE_Rain_ITU_Annual_2
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_TOTAL_Annual_1Column() As DataColumn
            Get
                Return Me.columnE_TOTAL_Annual_1
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_TOTAL_Annual_2Column() As DataColumn
            Get
                Return Me.columnE_TOTAL_Annual_2
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_TOTAL_Annual_3Column() As DataColumn
            Get
                Return Me.columnE_TOTAL_Annual_3
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_CROSS_POLColumn() As DataColumn
            Get
                Return Me.columnE_CROSS_POL
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_CROSS_POL_OPTColumn() As DataColumn
            Get
                Return Me.columnE_CROSS_POL_OPT
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property E_IMFColumn() As DataColumn
            Get
                Return Me.columnE_IMF
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As eleW_PRINT5Row
            Get
                Return CType(Me.Rows(index), eleW_PRINT5Row)
            End Get
        End Property

        Public Event eleW_PRINT5RowChanging As eleW_PRINT5RowChangeEventHandler

        Public Event eleW_PRINT5RowChanged As eleW_PRINT5RowChangeEventHandler

        Public Event eleW_PRINT5RowDeleting As eleW_PRINT5RowChangeEventHandler

        Public Event eleW_PRINT5RowDeleted As eleW_PRINT5RowChangeEventHandler

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddeleW_PRINT5Row(ByVal row As eleW_PRINT5Row)
            Me.Rows.Add(row)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddeleW_PRINT5Row(ByVal ID As Long, ByVal E_Station_NameA As String, ByVal E_Station_NameB As String, ByVal E_Series As String, ByVal E_RF_Frequency As String, ByVal E_Capacity As String, ByVal E_Modulation As String, ByVal E_Operation_Mode As String, ByVal E_Longitude_A As String, ByVal E_Latitude_A As String, ByVal E_Elevation_A As String, ByVal E_Main_Height_A As String, ByVal E_SD_Height_A As String, ByVal E_Main_Diameter_A As String, ByVal E_SD_Diameter_A As String, ByVal E_Main_Gain_A As String, ByVal E_SD_Gain_A As String, ByVal E_Longitude_B As String, ByVal E_Latitude_B As String, ByVal E_Elevation_B As String, ByVal E_Main_Height_B As String, ByVal E_SD_Height_B As String, ByVal E_Main_Diameter_B As String, ByVal E_SD_Diameter_B As String, ByVal E_Main_Gain_B As String, ByVal E_SD_Gain_B As String, ByVal E_Path_Length As String, ByVal E_Latitude_Aria As String, ByVal E_Water_Size As String, ByVal E_Terrain_Type As String, ByVal E_Longitude_Aria As String, ByVal E_Climatic_variables As String, ByVal E_file_Fraction As String, ByVal E_Rain_Zone As String, ByVal E_Rain_Intensity As String, ByVal E_Polarization As String, ByVal E_TX_Power As String, ByVal E_UnitSign_RX As String, ByVal E_RX_Threshold As String, ByVal E_Sytem_Gain As String, ByVal E_Addtional_Loss As String, ByVal E_Free_Space_Loss As String, ByVal E_Receive_Signal_Loss As String, ByVal E_Flat_Fade_Margin As String, ByVal E_Mult_ITU_Worst_1 As String, ByVal E_Mult_ITU_Worst_2 As String, ByVal E_Mult_ITU_Annual_1 As String, ByVal E_Mult_ITU_Annual_2 As String, ByVal E_Rain_ITU_Worst_1 As String, ByVal E_Rain_ITU_Worst_2 As String, ByVal E_Rain_ITU_Annual_1 As String, ByVal E_Rain_ITU_Annual_2 As String, ByVal E_TOTAL_Annual_1 As String, ByVal E_TOTAL_Annual_2 As String, ByVal E_TOTAL_Annual_3 As String, ByVal E_CROSS_POL As String, ByVal E_CROSS_POL_OPT As String, ByVal E_IMF As String) As eleW_PRINT5Row
            Dim rowWPRINT5Row As eleW_PRINT5Row = CType(Me.NewRow, eleW_PRINT5Row)
            Dim columnValuesArray() As Object = New Object() {ID, E_Station_NameA, E_Station_NameB, E_Series, E_RF_Frequency, E_Capacity, E_Modulation, E_Operation_Mode, E_Longitude_A, E_Latitude_A, E_Elevation_A, E_Main_Height_A, E_SD_Height_A, E_Main_Diameter_A, E_SD_Diameter_A, E_Main_Gain_A, E_SD_Gain_A, E_Longitude_B, E_Latitude_B, E_Elevation_B, E_Main_Height_B, E_SD_Height_B, E_Main_Diameter_B, E_SD_Diameter_B, E_Main_Gain_B, E_SD_Gain_B, E_Path_Length, E_Latitude_Aria, E_Water_Size, E_Terrain_Type, E_Longitude_Aria, E_Climatic_variables, E_file_Fraction, E_Rain_Zone, E_Rain_Intensity, E_Polarization, E_TX_Power, E_UnitSign_RX, E_RX_Threshold, E_Sytem_Gain, E_Addtional_Loss, E_Free_Space_Loss, E_Receive_Signal_Loss, E_Flat_Fade_Margin, E_Mult_ITU_Worst_1, E_Mult_ITU_Worst_2, E_Mult_ITU_Annual_1, E_Mult_ITU_Annual_2, E_Rain_ITU_Worst_1, E_Rain_ITU_Worst_2, E_Rain_ITU_Annual_1, E_Rain_ITU_Annual_2, E_TOTAL_Annual_1, E_TOTAL_Annual_2, E_TOTAL_Annual_3, E_CROSS_POL, E_CROSS_POL_OPT, E_IMF}
            rowWPRINT5Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowWPRINT5Row)
            Return rowWPRINT5Row
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByID(ByVal ID As Long) As eleW_PRINT5Row
            Return CType(Me.Rows.Find(New Object() {ID}), eleW_PRINT5Row)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As DataTable
            Dim cln As eleW_PRINT5DataTable = CType(MyBase.Clone, eleW_PRINT5DataTable)
            cln.InitVars()
            Return cln
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As DataTable
            Return New eleW_PRINT5DataTable()
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnE_Station_NameA = MyBase.Columns("E_Station_NameA")
            Me.columnE_Station_NameB = MyBase.Columns("E_Station_NameB")
            Me.columnE_Series = MyBase.Columns("E_Series")
            Me.columnE_RF_Frequency = MyBase.Columns("E_RF_Frequency")
            Me.columnE_Capacity = MyBase.Columns("E_Capacity")
            Me.columnE_Modulation = MyBase.Columns("E_Modulation")
            Me.columnE_Operation_Mode = MyBase.Columns("E_Operation_Mode")
            Me.columnE_Longitude_A = MyBase.Columns("E_Longitude_A")
            Me.columnE_Latitude_A = MyBase.Columns("E_Latitude_A")
            Me.columnE_Elevation_A = MyBase.Columns("E_Elevation_A")
            Me.columnE_Main_Height_A = MyBase.Columns("E_Main_Height_A")
            Me.columnE_SD_Height_A = MyBase.Columns("E_SD_Height_A")
            Me.columnE_Main_Diameter_A = MyBase.Columns("E_Main_Diameter_A")
            Me.columnE_SD_Diameter_A = MyBase.Columns("E_SD_Diameter_A")
            Me.columnE_Main_Gain_A = MyBase.Columns("E_Main_Gain_A")
            Me.columnE_SD_Gain_A = MyBase.Columns("E_SD_Gain_A")
            Me.columnE_Longitude_B = MyBase.Columns("E_Longitude_B")
            Me.columnE_Latitude_B = MyBase.Columns("E_Latitude_B")
            Me.columnE_Elevation_B = MyBase.Columns("E_Elevation_B")
            Me.columnE_Main_Height_B = MyBase.Columns("E_Main_Height_B")
            Me.columnE_SD_Height_B = MyBase.Columns("E_SD_Height_B")
            Me.columnE_Main_Diameter_B = MyBase.Columns("E_Main_Diameter_B")
            Me.columnE_SD_Diameter_B = MyBase.Columns("E_SD_Diameter_B")
            Me.columnE_Main_Gain_B = MyBase.Columns("E_Main_Gain_B")
            Me.columnE_SD_Gain_B = MyBase.Columns("E_SD_Gain_B")
            Me.columnE_Path_Length = MyBase.Columns("E_Path_Length")
            Me.columnE_Latitude_Aria = MyBase.Columns("E_Latitude_Aria")
            Me.columnE_Water_Size = MyBase.Columns("E_Water_Size")
            Me.columnE_Terrain_Type = MyBase.Columns("E_Terrain_Type")
            Me.columnE_Longitude_Aria = MyBase.Columns("E_Longitude_Aria")
            Me.columnE_Climatic_variables = MyBase.Columns("E_Climatic_variables")
            Me.columnE_file_Fraction = MyBase.Columns("E_file_Fraction")
            Me.columnE_Rain_Zone = MyBase.Columns("E_Rain_Zone")
            Me.columnE_Rain_Intensity = MyBase.Columns("E_Rain_Intensity")
            Me.columnE_Polarization = MyBase.Columns("E_Polarization")
            Me.columnE_TX_Power = MyBase.Columns("E_TX_Power")
            Me.columnE_UnitSign_RX = MyBase.Columns("E_UnitSign_RX")
            Me.columnE_RX_Threshold = MyBase.Columns("E_RX_Threshold")
            Me.columnE_Sytem_Gain = MyBase.Columns("E_Sytem_Gain")
            Me.columnE_Addtional_Loss = MyBase.Columns("E_Addtional_Loss")
            Me.columnE_Free_Space_Loss = MyBase.Columns("E_Free_Space_Loss")
            Me.columnE_Receive_Signal_Loss = MyBase.Columns("E_Receive_Signal_Loss")
            Me.columnE_Flat_Fade_Margin = MyBase.Columns("E_Flat_Fade_Margin")
            Me.columnE_Mult_ITU_Worst_1 = MyBase.Columns("E_Mult_ITU_Worst_1")
            Me.columnE_Mult_ITU_Worst_2 = MyBase.Columns("E_Mult_ITU_Worst_2")
            Me.columnE_Mult_ITU_Annual_1 = MyBase.Columns("E_Mult_ITU_Annual_1")
            Me.columnE_Mult_ITU_Annual_2 = MyBase.Columns("E_Mult_ITU_Annual_2")
            Me.columnE_Rain_ITU_Worst_1 = MyBase.Columns("E_Rain_ITU_Worst_1")
            Me.columnE_Rain_ITU_Worst_2 = MyBase.Columns("E_Rain_ITU_Worst_2")
            Me.columnE_Rain_ITU_Annual_1 = MyBase.Columns("E_Rain_ITU_Annual_1")
            Me.columnE_Rain_ITU_Annual_2 = MyBase.Columns("E_Rain_ITU_Annual_2")
            Me.columnE_TOTAL_Annual_1 = MyBase.Columns("E_TOTAL_Annual_1")
            Me.columnE_TOTAL_Annual_2 = MyBase.Columns("E_TOTAL_Annual_2")
            Me.columnE_TOTAL_Annual_3 = MyBase.Columns("E_TOTAL_Annual_3")
            Me.columnE_CROSS_POL = MyBase.Columns("E_CROSS_POL")
            Me.columnE_CROSS_POL_OPT = MyBase.Columns("E_CROSS_POL_OPT")
            Me.columnE_IMF = MyBase.Columns("E_IMF")
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnID = New DataColumn("ID", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnE_Station_NameA = New DataColumn("E_Station_NameA", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Station_NameA)
            Me.columnE_Station_NameB = New DataColumn("E_Station_NameB", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Station_NameB)
            Me.columnE_Series = New DataColumn("E_Series", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Series)
            Me.columnE_RF_Frequency = New DataColumn("E_RF_Frequency", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_RF_Frequency)
            Me.columnE_Capacity = New DataColumn("E_Capacity", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Capacity)
            Me.columnE_Modulation = New DataColumn("E_Modulation", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Modulation)
            Me.columnE_Operation_Mode = New DataColumn("E_Operation_Mode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Operation_Mode)
            Me.columnE_Longitude_A = New DataColumn("E_Longitude_A", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Longitude_A)
            Me.columnE_Latitude_A = New DataColumn("E_Latitude_A", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Latitude_A)
            Me.columnE_Elevation_A = New DataColumn("E_Elevation_A", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Elevation_A)
            Me.columnE_Main_Height_A = New DataColumn("E_Main_Height_A", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Main_Height_A)
            Me.columnE_SD_Height_A = New DataColumn("E_SD_Height_A", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_SD_Height_A)
            Me.columnE_Main_Diameter_A = New DataColumn("E_Main_Diameter_A", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Main_Diameter_A)
            Me.columnE_SD_Diameter_A = New DataColumn("E_SD_Diameter_A", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_SD_Diameter_A)
            Me.columnE_Main_Gain_A = New DataColumn("E_Main_Gain_A", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Main_Gain_A)
            Me.columnE_SD_Gain_A = New DataColumn("E_SD_Gain_A", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_SD_Gain_A)
            Me.columnE_Longitude_B = New DataColumn("E_Longitude_B", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Longitude_B)
            Me.columnE_Latitude_B = New DataColumn("E_Latitude_B", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Latitude_B)
            Me.columnE_Elevation_B = New DataColumn("E_Elevation_B", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Elevation_B)
            Me.columnE_Main_Height_B = New DataColumn("E_Main_Height_B", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Main_Height_B)
            Me.columnE_SD_Height_B = New DataColumn("E_SD_Height_B", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_SD_Height_B)
            Me.columnE_Main_Diameter_B = New DataColumn("E_Main_Diameter_B", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Main_Diameter_B)
            Me.columnE_SD_Diameter_B = New DataColumn("E_SD_Diameter_B", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_SD_Diameter_B)
            Me.columnE_Main_Gain_B = New DataColumn("E_Main_Gain_B", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Main_Gain_B)
            Me.columnE_SD_Gain_B = New DataColumn("E_SD_Gain_B", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_SD_Gain_B)
            Me.columnE_Path_Length = New DataColumn("E_Path_Length", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Path_Length)
            Me.columnE_Latitude_Aria = New DataColumn("E_Latitude_Aria", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Latitude_Aria)
            Me.columnE_Water_Size = New DataColumn("E_Water_Size", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Water_Size)
            Me.columnE_Terrain_Type = New DataColumn("E_Terrain_Type", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Terrain_Type)
            Me.columnE_Longitude_Aria = New DataColumn("E_Longitude_Aria", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Longitude_Aria)
            Me.columnE_Climatic_variables = New DataColumn("E_Climatic_variables", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Climatic_variables)
            Me.columnE_file_Fraction = New DataColumn("E_file_Fraction", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_file_Fraction)
            Me.columnE_Rain_Zone = New DataColumn("E_Rain_Zone", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Rain_Zone)
            Me.columnE_Rain_Intensity = New DataColumn("E_Rain_Intensity", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Rain_Intensity)
            Me.columnE_Polarization = New DataColumn("E_Polarization", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Polarization)
            Me.columnE_TX_Power = New DataColumn("E_TX_Power", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_TX_Power)
            Me.columnE_UnitSign_RX = New DataColumn("E_UnitSign_RX", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_UnitSign_RX)
            Me.columnE_RX_Threshold = New DataColumn("E_RX_Threshold", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_RX_Threshold)
            Me.columnE_Sytem_Gain = New DataColumn("E_Sytem_Gain", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Sytem_Gain)
            Me.columnE_Addtional_Loss = New DataColumn("E_Addtional_Loss", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Addtional_Loss)
            Me.columnE_Free_Space_Loss = New DataColumn("E_Free_Space_Loss", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Free_Space_Loss)
            Me.columnE_Receive_Signal_Loss = New DataColumn("E_Receive_Signal_Loss", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Receive_Signal_Loss)
            Me.columnE_Flat_Fade_Margin = New DataColumn("E_Flat_Fade_Margin", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Flat_Fade_Margin)
            Me.columnE_Mult_ITU_Worst_1 = New DataColumn("E_Mult_ITU_Worst_1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Mult_ITU_Worst_1)
            Me.columnE_Mult_ITU_Worst_2 = New DataColumn("E_Mult_ITU_Worst_2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Mult_ITU_Worst_2)
            Me.columnE_Mult_ITU_Annual_1 = New DataColumn("E_Mult_ITU_Annual_1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Mult_ITU_Annual_1)
            Me.columnE_Mult_ITU_Annual_2 = New DataColumn("E_Mult_ITU_Annual_2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Mult_ITU_Annual_2)
            Me.columnE_Rain_ITU_Worst_1 = New DataColumn("E_Rain_ITU_Worst_1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Rain_ITU_Worst_1)
            Me.columnE_Rain_ITU_Worst_2 = New DataColumn("E_Rain_ITU_Worst_2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Rain_ITU_Worst_2)
            Me.columnE_Rain_ITU_Annual_1 = New DataColumn("E_Rain_ITU_Annual_1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Rain_ITU_Annual_1)
            Me.columnE_Rain_ITU_Annual_2 = New DataColumn("E_Rain_ITU_Annual_2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Rain_ITU_Annual_2)
            Me.columnE_TOTAL_Annual_1 = New DataColumn("E_TOTAL_Annual_1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_TOTAL_Annual_1)
            Me.columnE_TOTAL_Annual_2 = New DataColumn("E_TOTAL_Annual_2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_TOTAL_Annual_2)
            Me.columnE_TOTAL_Annual_3 = New DataColumn("E_TOTAL_Annual_3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_TOTAL_Annual_3)
            Me.columnE_CROSS_POL = New DataColumn("E_CROSS_POL", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_CROSS_POL)
            Me.columnE_CROSS_POL_OPT = New DataColumn("E_CROSS_POL_OPT", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_CROSS_POL_OPT)
            Me.columnE_IMF = New DataColumn("E_IMF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_IMF)
            Me.Constraints.Add(New UniqueConstraint("W_PRINT5Key1", New DataColumn() {Me.columnID}, True))
            Me.columnID.AllowDBNull = False
            Me.columnID.Unique = True
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NeweleW_PRINT5Row() As eleW_PRINT5Row
            Return CType(Me.NewRow, eleW_PRINT5Row)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New eleW_PRINT5Row(builder)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(eleW_PRINT5Row)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.eleW_PRINT5RowChangedEvent) Is Nothing) Then
                RaiseEvent eleW_PRINT5RowChanged(Me, New eleW_PRINT5RowChangeEvent(CType(e.Row, eleW_PRINT5Row), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.eleW_PRINT5RowChangingEvent) Is Nothing) Then
                RaiseEvent eleW_PRINT5RowChanging(Me, New eleW_PRINT5RowChangeEvent(CType(e.Row, eleW_PRINT5Row), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.eleW_PRINT5RowDeletedEvent) Is Nothing) Then
                RaiseEvent eleW_PRINT5RowDeleted(Me, New eleW_PRINT5RowChangeEvent(CType(e.Row, eleW_PRINT5Row), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.eleW_PRINT5RowDeletingEvent) Is Nothing) Then
                RaiseEvent eleW_PRINT5RowDeleting(Me, New eleW_PRINT5RowChangeEvent(CType(e.Row, eleW_PRINT5Row), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveeleW_PRINT5Row(ByVal row As eleW_PRINT5Row)
            Me.Rows.Remove(row)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As W_PRINT5 = New W_PRINT5()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "eleW_PRINT5DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, System.Xml.Schema.XmlSchema)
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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class eleW_PRINT5Row
        Inherits DataRow

        Private tableeleW_PRINT5 As eleW_PRINT5DataTable

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableeleW_PRINT5 = CType(Me.Table, eleW_PRINT5DataTable)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ID() As Long
            Get
                Return CType(Me(Me.tableeleW_PRINT5.IDColumn), Long)
            End Get
            Set(ByVal value As Long)
                Me(Me.tableeleW_PRINT5.IDColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Station_NameA() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_Station_NameAColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Station_NameA' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_Station_NameAColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Station_NameB() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_Station_NameBColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Station_NameB' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_Station_NameBColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Series() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_SeriesColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Series' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_SeriesColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_RF_Frequency() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_RF_FrequencyColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_RF_Frequency' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_RF_FrequencyColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Capacity() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_CapacityColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Capacity' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_CapacityColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Modulation() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_ModulationColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Modulation' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_ModulationColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Operation_Mode() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_Operation_ModeColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Operation_Mode' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_Operation_ModeColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Longitude_A() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_Longitude_AColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Longitude_A' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_Longitude_AColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Latitude_A() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_Latitude_AColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Latitude_A' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_Latitude_AColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Elevation_A() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_Elevation_AColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Elevation_A' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_Elevation_AColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Main_Height_A() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_Main_Height_AColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Main_Height_A' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_Main_Height_AColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_SD_Height_A() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_SD_Height_AColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_SD_Height_A' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_SD_Height_AColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Main_Diameter_A() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_Main_Diameter_AColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Main_Diameter_A' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_Main_Diameter_AColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_SD_Diameter_A() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_SD_Diameter_AColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_SD_Diameter_A' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_SD_Diameter_AColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Main_Gain_A() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_Main_Gain_AColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Main_Gain_A' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_Main_Gain_AColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_SD_Gain_A() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_SD_Gain_AColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_SD_Gain_A' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_SD_Gain_AColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Longitude_B() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_Longitude_BColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Longitude_B' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_Longitude_BColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Latitude_B() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_Latitude_BColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Latitude_B' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_Latitude_BColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Elevation_B() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_Elevation_BColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Elevation_B' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_Elevation_BColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Main_Height_B() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_Main_Height_BColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Main_Height_B' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_Main_Height_BColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_SD_Height_B() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_SD_Height_BColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_SD_Height_B' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_SD_Height_BColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Main_Diameter_B() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_Main_Diameter_BColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Main_Diameter_B' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_Main_Diameter_BColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_SD_Diameter_B() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_SD_Diameter_BColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_SD_Diameter_B' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_SD_Diameter_BColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Main_Gain_B() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_Main_Gain_BColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Main_Gain_B' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_Main_Gain_BColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_SD_Gain_B() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_SD_Gain_BColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_SD_Gain_B' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_SD_Gain_BColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Path_Length() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_Path_LengthColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Path_Length' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_Path_LengthColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Latitude_Aria() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_Latitude_AriaColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Latitude_Aria' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_Latitude_AriaColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Water_Size() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_Water_SizeColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Water_Size' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_Water_SizeColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Terrain_Type() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_Terrain_TypeColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Terrain_Type' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_Terrain_TypeColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Longitude_Aria() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_Longitude_AriaColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Longitude_Aria' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_Longitude_AriaColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Climatic_variables() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_Climatic_variablesColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Climatic_variables' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_Climatic_variablesColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_file_Fraction() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_file_FractionColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_file_Fraction' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_file_FractionColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Rain_Zone() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_Rain_ZoneColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Rain_Zone' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_Rain_ZoneColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Rain_Intensity() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_Rain_IntensityColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Rain_Intensity' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_Rain_IntensityColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Polarization() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_PolarizationColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Polarization' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_PolarizationColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_TX_Power() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_TX_PowerColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_TX_Power' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_TX_PowerColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_UnitSign_RX() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_UnitSign_RXColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_UnitSign_RX' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_UnitSign_RXColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_RX_Threshold() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_RX_ThresholdColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_RX_Threshold' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_RX_ThresholdColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Sytem_Gain() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_Sytem_GainColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Sytem_Gain' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_Sytem_GainColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Addtional_Loss() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_Addtional_LossColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Addtional_Loss' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_Addtional_LossColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Free_Space_Loss() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_Free_Space_LossColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Free_Space_Loss' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_Free_Space_LossColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Receive_Signal_Loss() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_Receive_Signal_LossColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Receive_Signal_Loss' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_Receive_Signal_LossColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Flat_Fade_Margin() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_Flat_Fade_MarginColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Flat_Fade_Margin' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_Flat_Fade_MarginColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Mult_ITU_Worst_1() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_Mult_ITU_Worst_1Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Mult_ITU_Worst_1' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_Mult_ITU_Worst_1Column) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Mult_ITU_Worst_2() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_Mult_ITU_Worst_2Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Mult_ITU_Worst_2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_Mult_ITU_Worst_2Column) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Mult_ITU_Annual_1() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_Mult_ITU_Annual_1Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Mult_ITU_Annual_1' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_Mult_ITU_Annual_1Column) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Mult_ITU_Annual_2() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_Mult_ITU_Annual_2Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Mult_ITU_Annual_2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_Mult_ITU_Annual_2Column) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Rain_ITU_Worst_1() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_Rain_ITU_Worst_1Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Rain_ITU_Worst_1' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_Rain_ITU_Worst_1Column) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Rain_ITU_Worst_2() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_Rain_ITU_Worst_2Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Rain_ITU_Worst_2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_Rain_ITU_Worst_2Column) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Rain_ITU_Annual_1() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_Rain_ITU_Annual_1Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Rain_ITU_Annual_1' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_Rain_ITU_Annual_1Column) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_Rain_ITU_Annual_2() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_Rain_ITU_Annual_2Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_Rain_ITU_Annual_2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_Rain_ITU_Annual_2Column) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_TOTAL_Annual_1() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_TOTAL_Annual_1Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_TOTAL_Annual_1' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_TOTAL_Annual_1Column) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_TOTAL_Annual_2() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_TOTAL_Annual_2Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_TOTAL_Annual_2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_TOTAL_Annual_2Column) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_TOTAL_Annual_3() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_TOTAL_Annual_3Column), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_TOTAL_Annual_3' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_TOTAL_Annual_3Column) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_CROSS_POL() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_CROSS_POLColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_CROSS_POL' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_CROSS_POLColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_CROSS_POL_OPT() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_CROSS_POL_OPTColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_CROSS_POL_OPT' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_CROSS_POL_OPTColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property E_IMF() As String
            Get
                Try
                    Return CType(Me(Me.tableeleW_PRINT5.E_IMFColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'eleW_PRINT5' にある列 'E_IMF' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableeleW_PRINT5.E_IMFColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_Station_NameANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_Station_NameAColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_Station_NameANull()
            Me(Me.tableeleW_PRINT5.E_Station_NameAColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_Station_NameBNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_Station_NameBColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_Station_NameBNull()
            Me(Me.tableeleW_PRINT5.E_Station_NameBColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_SeriesNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_SeriesColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_SeriesNull()
            Me(Me.tableeleW_PRINT5.E_SeriesColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_RF_FrequencyNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_RF_FrequencyColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_RF_FrequencyNull()
            Me(Me.tableeleW_PRINT5.E_RF_FrequencyColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_CapacityNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_CapacityColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_CapacityNull()
            Me(Me.tableeleW_PRINT5.E_CapacityColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_ModulationNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_ModulationColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_ModulationNull()
            Me(Me.tableeleW_PRINT5.E_ModulationColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_Operation_ModeNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_Operation_ModeColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_Operation_ModeNull()
            Me(Me.tableeleW_PRINT5.E_Operation_ModeColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_Longitude_ANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_Longitude_AColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_Longitude_ANull()
            Me(Me.tableeleW_PRINT5.E_Longitude_AColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_Latitude_ANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_Latitude_AColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_Latitude_ANull()
            Me(Me.tableeleW_PRINT5.E_Latitude_AColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_Elevation_ANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_Elevation_AColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_Elevation_ANull()
            Me(Me.tableeleW_PRINT5.E_Elevation_AColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_Main_Height_ANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_Main_Height_AColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_Main_Height_ANull()
            Me(Me.tableeleW_PRINT5.E_Main_Height_AColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_SD_Height_ANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_SD_Height_AColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_SD_Height_ANull()
            Me(Me.tableeleW_PRINT5.E_SD_Height_AColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_Main_Diameter_ANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_Main_Diameter_AColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_Main_Diameter_ANull()
            Me(Me.tableeleW_PRINT5.E_Main_Diameter_AColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_SD_Diameter_ANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_SD_Diameter_AColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_SD_Diameter_ANull()
            Me(Me.tableeleW_PRINT5.E_SD_Diameter_AColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_Main_Gain_ANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_Main_Gain_AColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_Main_Gain_ANull()
            Me(Me.tableeleW_PRINT5.E_Main_Gain_AColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_SD_Gain_ANull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_SD_Gain_AColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_SD_Gain_ANull()
            Me(Me.tableeleW_PRINT5.E_SD_Gain_AColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_Longitude_BNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_Longitude_BColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_Longitude_BNull()
            Me(Me.tableeleW_PRINT5.E_Longitude_BColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_Latitude_BNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_Latitude_BColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_Latitude_BNull()
            Me(Me.tableeleW_PRINT5.E_Latitude_BColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_Elevation_BNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_Elevation_BColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_Elevation_BNull()
            Me(Me.tableeleW_PRINT5.E_Elevation_BColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_Main_Height_BNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_Main_Height_BColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_Main_Height_BNull()
            Me(Me.tableeleW_PRINT5.E_Main_Height_BColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_SD_Height_BNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_SD_Height_BColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_SD_Height_BNull()
            Me(Me.tableeleW_PRINT5.E_SD_Height_BColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_Main_Diameter_BNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_Main_Diameter_BColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_Main_Diameter_BNull()
            Me(Me.tableeleW_PRINT5.E_Main_Diameter_BColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_SD_Diameter_BNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_SD_Diameter_BColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_SD_Diameter_BNull()
            Me(Me.tableeleW_PRINT5.E_SD_Diameter_BColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_Main_Gain_BNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_Main_Gain_BColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_Main_Gain_BNull()
            Me(Me.tableeleW_PRINT5.E_Main_Gain_BColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_SD_Gain_BNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_SD_Gain_BColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_SD_Gain_BNull()
            Me(Me.tableeleW_PRINT5.E_SD_Gain_BColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_Path_LengthNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_Path_LengthColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_Path_LengthNull()
            Me(Me.tableeleW_PRINT5.E_Path_LengthColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_Latitude_AriaNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_Latitude_AriaColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_Latitude_AriaNull()
            Me(Me.tableeleW_PRINT5.E_Latitude_AriaColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_Water_SizeNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_Water_SizeColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_Water_SizeNull()
            Me(Me.tableeleW_PRINT5.E_Water_SizeColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_Terrain_TypeNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_Terrain_TypeColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_Terrain_TypeNull()
            Me(Me.tableeleW_PRINT5.E_Terrain_TypeColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_Longitude_AriaNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_Longitude_AriaColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_Longitude_AriaNull()
            Me(Me.tableeleW_PRINT5.E_Longitude_AriaColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_Climatic_variablesNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_Climatic_variablesColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_Climatic_variablesNull()
            Me(Me.tableeleW_PRINT5.E_Climatic_variablesColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_file_FractionNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_file_FractionColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_file_FractionNull()
            Me(Me.tableeleW_PRINT5.E_file_FractionColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_Rain_ZoneNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_Rain_ZoneColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_Rain_ZoneNull()
            Me(Me.tableeleW_PRINT5.E_Rain_ZoneColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_Rain_IntensityNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_Rain_IntensityColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_Rain_IntensityNull()
            Me(Me.tableeleW_PRINT5.E_Rain_IntensityColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_PolarizationNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_PolarizationColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_PolarizationNull()
            Me(Me.tableeleW_PRINT5.E_PolarizationColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_TX_PowerNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_TX_PowerColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_TX_PowerNull()
            Me(Me.tableeleW_PRINT5.E_TX_PowerColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_UnitSign_RXNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_UnitSign_RXColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_UnitSign_RXNull()
            Me(Me.tableeleW_PRINT5.E_UnitSign_RXColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_RX_ThresholdNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_RX_ThresholdColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_RX_ThresholdNull()
            Me(Me.tableeleW_PRINT5.E_RX_ThresholdColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_Sytem_GainNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_Sytem_GainColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_Sytem_GainNull()
            Me(Me.tableeleW_PRINT5.E_Sytem_GainColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_Addtional_LossNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_Addtional_LossColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_Addtional_LossNull()
            Me(Me.tableeleW_PRINT5.E_Addtional_LossColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_Free_Space_LossNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_Free_Space_LossColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_Free_Space_LossNull()
            Me(Me.tableeleW_PRINT5.E_Free_Space_LossColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_Receive_Signal_LossNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_Receive_Signal_LossColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_Receive_Signal_LossNull()
            Me(Me.tableeleW_PRINT5.E_Receive_Signal_LossColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_Flat_Fade_MarginNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_Flat_Fade_MarginColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_Flat_Fade_MarginNull()
            Me(Me.tableeleW_PRINT5.E_Flat_Fade_MarginColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_Mult_ITU_Worst_1Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_Mult_ITU_Worst_1Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_Mult_ITU_Worst_1Null()
            Me(Me.tableeleW_PRINT5.E_Mult_ITU_Worst_1Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_Mult_ITU_Worst_2Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_Mult_ITU_Worst_2Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_Mult_ITU_Worst_2Null()
            Me(Me.tableeleW_PRINT5.E_Mult_ITU_Worst_2Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_Mult_ITU_Annual_1Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_Mult_ITU_Annual_1Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_Mult_ITU_Annual_1Null()
            Me(Me.tableeleW_PRINT5.E_Mult_ITU_Annual_1Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_Mult_ITU_Annual_2Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_Mult_ITU_Annual_2Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_Mult_ITU_Annual_2Null()
            Me(Me.tableeleW_PRINT5.E_Mult_ITU_Annual_2Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_Rain_ITU_Worst_1Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_Rain_ITU_Worst_1Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_Rain_ITU_Worst_1Null()
            Me(Me.tableeleW_PRINT5.E_Rain_ITU_Worst_1Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_Rain_ITU_Worst_2Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_Rain_ITU_Worst_2Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_Rain_ITU_Worst_2Null()
            Me(Me.tableeleW_PRINT5.E_Rain_ITU_Worst_2Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_Rain_ITU_Annual_1Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_Rain_ITU_Annual_1Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_Rain_ITU_Annual_1Null()
            Me(Me.tableeleW_PRINT5.E_Rain_ITU_Annual_1Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_Rain_ITU_Annual_2Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_Rain_ITU_Annual_2Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_Rain_ITU_Annual_2Null()
            Me(Me.tableeleW_PRINT5.E_Rain_ITU_Annual_2Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_TOTAL_Annual_1Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_TOTAL_Annual_1Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_TOTAL_Annual_1Null()
            Me(Me.tableeleW_PRINT5.E_TOTAL_Annual_1Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_TOTAL_Annual_2Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_TOTAL_Annual_2Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_TOTAL_Annual_2Null()
            Me(Me.tableeleW_PRINT5.E_TOTAL_Annual_2Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_TOTAL_Annual_3Null() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_TOTAL_Annual_3Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_TOTAL_Annual_3Null()
            Me(Me.tableeleW_PRINT5.E_TOTAL_Annual_3Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_CROSS_POLNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_CROSS_POLColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_CROSS_POLNull()
            Me(Me.tableeleW_PRINT5.E_CROSS_POLColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_CROSS_POL_OPTNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_CROSS_POL_OPTColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_CROSS_POL_OPTNull()
            Me(Me.tableeleW_PRINT5.E_CROSS_POL_OPTColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsE_IMFNull() As Boolean
            Return Me.IsNull(Me.tableeleW_PRINT5.E_IMFColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetE_IMFNull()
            Me(Me.tableeleW_PRINT5.E_IMFColumn) = System.Convert.DBNull
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class eleW_PRINT5RowChangeEvent
        Inherits EventArgs

        Private eventRow As eleW_PRINT5Row

        Private eventAction As DataRowAction

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As eleW_PRINT5Row, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As eleW_PRINT5Row
            Get
                Return Me.eventRow
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
