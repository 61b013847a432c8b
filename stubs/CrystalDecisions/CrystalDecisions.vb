' Stand-in for the CrystalDecisions report engine and viewer (a commercial report engine and
' renderer that can't be had here). It renders no report layout: a report holds the tables bound
' to it, and the viewer shows each bound table's rows, field names and values as read-only text.
Imports System.Windows.Forms

Namespace CrystalDecisions.Shared
    Public Class ExportOptions
    End Class
End Namespace

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class Section
    End Class

    Public Class ReportDefinition
        Public ReadOnly Sections As New List(Of Section)
    End Class

    Public Class Table
        Public DataSource As Object

        Public Sub SetDataSource(ByVal dataSet As Object)
            DataSource = dataSet
        End Sub
    End Class

    Public Class Database
        ' A report class has five data tables, W_PRINT1 to W_PRINT5, in that order.
        Public ReadOnly Tables As Table() = {New Table, New Table, New Table, New Table, New Table}
    End Class

    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Public ReadOnly Database As New Database
        Public ReadOnly ReportDefinition As New ReportDefinition

        ''' <summary>The bound tables as text: a heading per table, then a block per row.</summary>
        Public Function GetText() As String
            Dim sb As New System.Text.StringBuilder
            For Each objTable As Table In Database.Tables
                Dim tables As New List(Of DataTable)
                If TypeOf objTable.DataSource Is DataSet Then
                    tables.AddRange(CType(objTable.DataSource, DataSet).Tables.Cast(Of DataTable))
                ElseIf TypeOf objTable.DataSource Is DataTable Then
                    tables.Add(CType(objTable.DataSource, DataTable))
                End If
                For Each dt As DataTable In tables
                    sb.AppendLine("[" & dt.TableName & "]")
                    For Each row As DataRow In dt.Rows
                        For Each col As DataColumn In dt.Columns
                            sb.AppendLine(col.ColumnName & ": " & row(col).ToString())
                        Next
                        sb.AppendLine()
                    Next
                Next
            Next
            Return sb.ToString()
        End Function
    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName As String
        Public Overridable Property NewGenerator As Boolean
        Public Overridable Property FullResourceName As String
    End Class
End Namespace

Namespace CrystalDecisions.ReportSource
    Public Class RequestContext
    End Class

    Public Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromHours(6)
    End Class

    Public Interface ICachedReport
        Property IsCacheable As Boolean
        Property ShareDBLogonInfo As Boolean
        Property CacheTimeOut As TimeSpan
        Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Function GetCustomizedCacheKey(ByVal request As RequestContext) As String
    End Interface
End Namespace

Namespace CrystalDecisions.Windows.Forms
    Public Class CrystalReportViewer
        Inherits TextBox

        Private fobjReportSource As Object

        Public Sub New()
            Multiline = True
            [ReadOnly] = True
            ScrollBars = ScrollBars.Both
            WordWrap = False
        End Sub

        Public Property ActiveViewIndex As Integer
        Public Property DisplayGroupTree As Boolean
        Public Property ShowGroupTreeButton As Boolean

        Public Property ReportSource As Object
            Get
                Return fobjReportSource
            End Get
            Set(ByVal value As Object)
                fobjReportSource = value
                Text = If(TypeOf value Is CrystalDecisions.CrystalReports.Engine.ReportDocument, CType(value, CrystalDecisions.CrystalReports.Engine.ReportDocument).GetText(), "")
            End Set
        End Property

        ''' <summary>Zoom(1) fits the page width, Zoom(2) the whole page; text has no zoom.</summary>
        Public Sub Zoom(ByVal zoomLevel As Integer)
        End Sub
    End Class
End Namespace
