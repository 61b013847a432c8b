' Stand-in for DAO (Microsoft's Jet/Access data engine over COM, which does not exist here): the
' members BrineDor calls, doing the real work over SQLite files through Mono.Data.Sqlite. The Jet
' SQL that the program writes is turned into SQLite's by JetSql.Translate.
Imports System.Collections.Generic
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace DAO

    Public Enum RecordsetTypeEnum
        dbOpenForwardOnly = 8
    End Enum

    Public Enum RecordsetOptionEnum
        dbFailOnError = 128
    End Enum

    Public Class DBEngine
        Public ReadOnly Workspaces As New Workspaces
    End Class

    Public Class DBEngineClass
        Inherits DBEngine
    End Class

    Public Class Workspaces
        Private ReadOnly fobjDefault As New Workspace

        Default Public ReadOnly Property Item(ByVal Index As Object) As Workspace
            Get
                ' Index is ignored, so every index or name gives this same workspace. DAO's
                ' Workspaces collection raises an error for an index past its end.
                Return fobjDefault
            End Get
        End Property
    End Class

    Public Class Workspace
        ''' <summary>Opens an existing database file; a missing or unreadable file raises an error, as in Jet.</summary>
        Public Function OpenDatabase(ByVal Name As String, Optional ByVal Options As Object = Nothing, Optional ByVal [ReadOnly] As Object = Nothing, Optional ByVal Connect As Object = Nothing) As Database
            ' Options, ReadOnly and Connect are ignored, so the file always opens writable and
            ' shared. DAO honours exclusive and read-only opening and a connect string.
            Return New Database(Name)
        End Function

        ''' <summary>
        ''' Empty body: nothing is closed. DAO's Workspace.Close also closes the databases open in
        ''' that workspace.
        ''' </summary>
        Public Sub Close()
        End Sub
    End Class

    Public Class Database
        Friend ReadOnly Connection As SqliteConnection
        Public ReadOnly TableDefs As TableDefs

        Friend Sub New(ByVal Name As String)
            Dim strPath As String = Name.Replace("\"c, "/"c)
            If Not System.IO.File.Exists(strPath) Then Throw New System.IO.FileNotFoundException("Could not find file '" & Name & "'.", Name)
            JetSql.RegisterFunctions()
            Connection = New SqliteConnection("Data Source=" & strPath & ";Version=3;Pooling=False")
            Connection.Open()
            Try
                ' Reading the schema makes a file that is not a database fail here, as Jet does on open.
                Using cmd As New SqliteCommand("SELECT COUNT(*) FROM sqlite_master", Connection)
                    cmd.ExecuteScalar()
                End Using
            Catch
                Connection.Dispose()
                Throw
            End Try
            TableDefs = New TableDefs(Me)
        End Sub

        Public Function CreateQueryDef(Optional ByVal Name As String = "", Optional ByVal SQLText As String = "") As QueryDef
            ' Name is ignored and the query is never saved. DAO stores a QueryDef created with a
            ' name in the database's QueryDefs collection.
            Dim objQD As New QueryDef(Me)
            objQD.SQL = SQLText
            Return objQD
        End Function

        Public Function OpenRecordset(ByVal Name As String, Optional ByVal Type As Object = Nothing, Optional ByVal Options As Object = Nothing) As Recordset
            ' Type and Options are ignored, so every type gives the same buffered recordset,
            ' updatable only for SELECT * FROM one table. In DAO the type chosen decides whether
            ' the recordset can be edited.
            Return CreateQueryDef("", Name).OpenRecordset()
        End Function

        Public Sub Execute(ByVal Query As String, Optional ByVal Options As Object = Nothing)
            CreateQueryDef("", Query).Execute()
        End Sub

        Public Sub Close()
            Connection.Close()
            Connection.Dispose()
        End Sub
    End Class

    Public Class TableDefs
        Private ReadOnly fobjDB As Database

        Friend Sub New(ByVal objDB As Database)
            fobjDB = objDB
        End Sub

        Default Public ReadOnly Property Item(ByVal Name As String) As TableDef
            Get
                ' Any name gives a TableDef, even for a table that does not exist. DAO raises
                ' "Item not found in this collection" at this lookup, while this stub raises it
                ' only when Fields.Refresh finds no columns.
                Return New TableDef(fobjDB, Name)
            End Get
        End Property
    End Class

    Public Class TableDef
        Public ReadOnly Fields As Fields

        Friend Sub New(ByVal objDB As Database, ByVal Name As String)
            ' The fields start empty and the columns show only after Fields.Refresh. A DAO
            ' TableDef lists its fields without a refresh.
            Fields = New Fields(Nothing, objDB, Name)
        End Sub
    End Class

    Public Class Parameter
        Public Value As Object
    End Class

    Public Class Parameters
        Friend ReadOnly Items As New Dictionary(Of String, Parameter)(StringComparer.OrdinalIgnoreCase)

        Default Public ReadOnly Property Item(ByVal Name As String) As Parameter
            Get
                ' An unknown name adds a new parameter. DAO raises "Item not found in this
                ' collection" for a name the query does not declare.
                If Not Items.ContainsKey(Name) Then Items(Name) = New Parameter
                Return Items(Name)
            End Get
        End Property
    End Class

    Public Class QueryDef
        Private ReadOnly fobjDB As Database
        Public SQL As String = ""
        Public ReturnsRecords As Boolean = True
        Public ReadOnly Parameters As New Parameters

        Friend Sub New(ByVal objDB As Database)
            fobjDB = objDB
        End Sub

        Friend Function CreateCommand() As SqliteCommand
            Dim cmd As New SqliteCommand(JetSql.Translate(SQL, Parameters.Items.Keys), fobjDB.Connection)
            For Each p As KeyValuePair(Of String, Parameter) In Parameters.Items
                cmd.Parameters.AddWithValue("@" & p.Key, If(p.Value.Value, DBNull.Value))
            Next
            Return cmd
        End Function

        Public Function OpenRecordset(Optional ByVal Type As Object = Nothing, Optional ByVal Options As Object = Nothing) As Recordset
            Return New Recordset(fobjDB, Me)
        End Function

        ''' <summary>Runs an action query; with or without dbFailOnError a failure raises an error.</summary>
        Public Sub Execute(Optional ByVal Options As Object = Nothing)
            Using cmd As SqliteCommand = CreateCommand()
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        Public Sub Close()
        End Sub
    End Class

    Public Class Field
        Private ReadOnly fobjFields As Fields
        Private ReadOnly fintIndex As Integer

        Friend Sub New(ByVal objFields As Fields, ByVal intIndex As Integer)
            fobjFields = objFields
            fintIndex = intIndex
        End Sub

        Public Property Value As Object
            Get
                Return fobjFields.Recordset.GetValue(fintIndex)
            End Get
            Set(ByVal v As Object)
                fobjFields.Recordset.SetValue(fintIndex, v)
            End Set
        End Property
    End Class

    Public Class Fields
        Friend ReadOnly Recordset As Recordset
        Private ReadOnly fobjDB As Database
        Private ReadOnly fstrTable As String
        Friend ReadOnly Names As New List(Of String)

        Friend Sub New(ByVal objRecordset As Recordset, ByVal objDB As Database, ByVal strTable As String)
            Recordset = objRecordset
            fobjDB = objDB
            fstrTable = strTable
        End Sub

        ''' <summary>A field by position or by name; names are found without regard to case, as in Jet.</summary>
        Default Public ReadOnly Property Item(ByVal Index As Object) As Field
            Get
                Dim intIndex As Integer
                If TypeOf Index Is String Then
                    intIndex = Names.FindIndex(Function(n) String.Equals(n, CStr(Index), StringComparison.OrdinalIgnoreCase))
                    If intIndex < 0 Then Throw New IndexOutOfRangeException("Item not found in this collection: " & CStr(Index))
                Else
                    intIndex = CInt(Index)
                    If intIndex < 0 OrElse intIndex >= Names.Count Then Throw New IndexOutOfRangeException("Item not found in this collection.")
                End If
                Return New Field(Me, intIndex)
            End Get
        End Property

        ''' <summary>Reads a table's columns again, so that a column just added shows.</summary>
        Public Sub Refresh()
            If fstrTable Is Nothing Then Return
            Names.Clear()
            Using cmd As New SqliteCommand("PRAGMA table_info(""" & fstrTable.Replace("""", """""") & """)", fobjDB.Connection)
                Using reader As SqliteDataReader = cmd.ExecuteReader()
                    While reader.Read()
                        Names.Add(CStr(reader("name")))
                    End While
                End Using
            End Using
            If Names.Count = 0 Then Throw New InvalidOperationException("Item not found in this collection: " & fstrTable)
        End Sub
    End Class

    ''' <summary>
    ''' The rows a query returned, read at once. A "SELECT * FROM table" recordset can also add,
    ''' edit and delete rows of that table.
    ''' </summary>
    Public Class Recordset
        Private Const ROWID As String = "__rowid__"
        Private ReadOnly fobjDB As Database
        Private ReadOnly fstrTable As String
        Private ReadOnly fobjRows As New List(Of Object())
        Private ReadOnly fobjRowIds As New List(Of Long)
        Private fintPosition As Integer
        Private fobjBuffer As Object()
        Private fblnAdding As Boolean
        Private fblnSet As Boolean()
        Public ReadOnly Fields As Fields

        Friend Sub New(ByVal objDB As Database, ByVal objQD As QueryDef)
            fobjDB = objDB
            Dim objTable As Match = Regex.Match(If(objQD.SQL, ""), "^\s*(?:PARAMETERS[^;]*;)?\s*SELECT\s+\*\s+FROM\s+\[?(\w+)\]?\s*(?:WHERE\b|ORDER\b|$)", RegexOptions.IgnoreCase)
            If objTable.Success Then fstrTable = objTable.Groups(1).Value
            Fields = New Fields(Me, objDB, Nothing)
            Using cmd As SqliteCommand = objQD.CreateCommand()
                If fstrTable IsNot Nothing Then cmd.CommandText = Regex.Replace(cmd.CommandText, "^\s*SELECT\s+\*", "SELECT rowid AS " & ROWID & ", *", RegexOptions.IgnoreCase)
                Using reader As SqliteDataReader = cmd.ExecuteReader()
                    Dim intFirst As Integer = If(fstrTable Is Nothing, 0, 1)
                    For i As Integer = intFirst To reader.FieldCount - 1
                        Fields.Names.Add(reader.GetName(i))
                    Next
                    While reader.Read()
                        Dim values(reader.FieldCount - 1) As Object
                        reader.GetValues(values)
                        If fstrTable IsNot Nothing Then fobjRowIds.Add(CLng(values(0)))
                        Dim row(Fields.Names.Count - 1) As Object
                        Array.Copy(values, intFirst, row, 0, row.Length)
                        fobjRows.Add(row)
                    End While
                End Using
            End Using
        End Sub

        Public ReadOnly Property EOF As Boolean
            Get
                Return fintPosition >= fobjRows.Count
            End Get
        End Property

        Public Sub MoveNext()
            If EOF Then Throw New InvalidOperationException("No current record.")
            fintPosition += 1
        End Sub

        Friend Function GetValue(ByVal intIndex As Integer) As Object
            If fobjBuffer IsNot Nothing Then Return fobjBuffer(intIndex)
            If EOF Then Throw New InvalidOperationException("No current record.")
            Return fobjRows(fintPosition)(intIndex)
        End Function

        Friend Sub SetValue(ByVal intIndex As Integer, ByVal value As Object)
            If fobjBuffer Is Nothing Then Throw New InvalidOperationException("Update or CancelUpdate without AddNew or Edit.")
            fobjBuffer(intIndex) = If(value, DBNull.Value)
            fblnSet(intIndex) = True
        End Sub

        Private Sub CheckUpdatable()
            If fstrTable Is Nothing Then Throw New InvalidOperationException("Operation is not supported for this type of object.")
        End Sub

        Public Sub AddNew()
            CheckUpdatable()
            fobjBuffer = New Object(Fields.Names.Count - 1) {}
            For i As Integer = 0 To fobjBuffer.Length - 1
                fobjBuffer(i) = DBNull.Value
            Next
            fblnSet = New Boolean(Fields.Names.Count - 1) {}
            fblnAdding = True
        End Sub

        Public Sub Edit()
            CheckUpdatable()
            If EOF Then Throw New InvalidOperationException("No current record.")
            fobjBuffer = CType(fobjRows(fintPosition).Clone(), Object())
            fblnSet = New Boolean(Fields.Names.Count - 1) {}
            fblnAdding = False
        End Sub

        ''' <summary>Writes the row begun by AddNew or Edit: the fields that were set.</summary>
        Public Sub Update(Optional ByVal UpdateType As Integer = 1, Optional ByVal Force As Boolean = False)
            If fobjBuffer Is Nothing Then Throw New InvalidOperationException("Update or CancelUpdate without AddNew or Edit.")
            Using cmd As New SqliteCommand("", fobjDB.Connection)
                Dim names As New List(Of String)
                For i As Integer = 0 To fobjBuffer.Length - 1
                    If fblnSet(i) Then
                        names.Add("""" & Fields.Names(i) & """")
                        cmd.Parameters.AddWithValue("@p" & i, fobjBuffer(i))
                    End If
                Next
                Dim strTable As String = """" & fstrTable & """"
                If fblnAdding Then
                    Dim values As New List(Of String)
                    For i As Integer = 0 To fobjBuffer.Length - 1
                        If fblnSet(i) Then values.Add("@p" & i)
                    Next
                    cmd.CommandText = If(names.Count = 0, "INSERT INTO " & strTable & " DEFAULT VALUES",
                        "INSERT INTO " & strTable & " (" & String.Join(",", names) & ") VALUES (" & String.Join(",", values) & ")")
                    cmd.ExecuteNonQuery()
                ElseIf names.Count > 0 Then
                    Dim sets As New List(Of String)
                    For i As Integer = 0 To fobjBuffer.Length - 1
                        If fblnSet(i) Then sets.Add("""" & Fields.Names(i) & """ = @p" & i)
                    Next
                    cmd.CommandText = "UPDATE " & strTable & " SET " & String.Join(",", sets) & " WHERE rowid = @rowid"
                    cmd.Parameters.AddWithValue("@rowid", fobjRowIds(fintPosition))
                    cmd.ExecuteNonQuery()
                    fobjRows(fintPosition) = fobjBuffer
                End If
            End Using
            fobjBuffer = Nothing
        End Sub

        Public Sub Delete()
            CheckUpdatable()
            If EOF Then Throw New InvalidOperationException("No current record.")
            ' The deleted row stays in the buffered rows, so its values still read back while it
            ' is current. DAO raises an error when a deleted record that is still current is read.
            Using cmd As New SqliteCommand("DELETE FROM """ & fstrTable & """ WHERE rowid = @rowid", fobjDB.Connection)
                cmd.Parameters.AddWithValue("@rowid", fobjRowIds(fintPosition))
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        Public Sub Close()
            fobjRows.Clear()
            fobjBuffer = Nothing
        End Sub
    End Class

    ''' <summary>Turns the Jet SQL that the program writes into SQLite's.</summary>
    Public Module JetSql
        Private fblnRegistered As Boolean

        ''' <summary>Jet's ISNULL(x), which SQLite reads as an operator: True (-1) when x is Null.</summary>
        <SqliteFunction(Name:="JET_ISNULL", Arguments:=1, FuncType:=FunctionType.Scalar)>
        Public Class IsNullFunction
            Inherits SqliteFunction
            Public Overrides Function Invoke(ByVal args() As Object) As Object
                Return If(args(0) Is Nothing OrElse IsDBNull(args(0)), -1, 0)
            End Function
        End Class

        ''' <summary>Jet's Format(value, pattern), formatted as Visual Basic formats it; text that reads as a number is formatted as that number, as Jet does.</summary>
        <SqliteFunction(Name:="FORMAT", Arguments:=2, FuncType:=FunctionType.Scalar)>
        Public Class FormatFunction
            Inherits SqliteFunction
            Public Overrides Function Invoke(ByVal args() As Object) As Object
                If args(0) Is Nothing OrElse IsDBNull(args(0)) Then Return DBNull.Value
                If TypeOf args(0) Is String AndAlso IsNumeric(args(0)) Then args(0) = CDbl(args(0))
                Return Strings.Format(args(0), CStr(args(1)))
            End Function
        End Class

        Friend Sub RegisterFunctions()
            If fblnRegistered Then Return
            SqliteFunction.RegisterFunction(GetType(IsNullFunction))
            SqliteFunction.RegisterFunction(GetType(FormatFunction))
            fblnRegistered = True
        End Sub

        ''' <summary>
        ''' Drops a PARAMETERS clause and makes its names, and those the code fills through
        ''' Parameters(name), SQLite parameters; [names] and names that begin with a digit are
        ''' quoted; &amp; joins strings; ISNULL(x) calls JET_ISNULL; DELETE * FROM loses its *. Text in
        ''' quotes is left alone.
        ''' </summary>
        Public Function Translate(ByVal strSql As String, ByVal paramNames As IEnumerable(Of String)) As String
            Dim names As New HashSet(Of String)(paramNames, StringComparer.OrdinalIgnoreCase)
            Dim objParams As Match = Regex.Match(strSql, "^\s*PARAMETERS\s+([^;]*);", RegexOptions.IgnoreCase)
            If objParams.Success Then
                For Each strDecl As String In objParams.Groups(1).Value.Split(","c)
                    names.Add(strDecl.Trim().Split(" "c)(0))
                Next
                strSql = strSql.Substring(objParams.Length)
            End If
            Dim sb As New StringBuilder
            ' Even pieces are outside quotes, odd pieces are string literals.
            Dim pieces As String() = strSql.Split("'"c)
            For i As Integer = 0 To pieces.Length - 1
                If i > 0 Then sb.Append("'")
                If i Mod 2 = 1 Then
                    sb.Append(pieces(i))
                    Continue For
                End If
                Dim s As String = pieces(i)
                s = Regex.Replace(s, "\[([^\]]+)\]|(\b\d+_\w+)|\b(\w+)\b", Function(m As Match)
                                                                               Dim strName As String = If(m.Groups(1).Success, m.Groups(1).Value, If(m.Groups(2).Success, m.Groups(2).Value, m.Groups(3).Value))
                                                                               If names.Contains(strName) Then Return "@" & strName
                                                                               If m.Groups(3).Success Then Return m.Value
                                                                               Return """" & strName & """"
                                                                           End Function)
                s = s.Replace("&", "||")
                s = Regex.Replace(s, "\bISNULL\s*\(", "JET_ISNULL(", RegexOptions.IgnoreCase)
                s = Regex.Replace(s, "\bDELETE\s+\*\s+FROM\b", "DELETE FROM", RegexOptions.IgnoreCase)
                sb.Append(s)
            Next
            Return sb.ToString()
        End Function
    End Module
End Namespace
