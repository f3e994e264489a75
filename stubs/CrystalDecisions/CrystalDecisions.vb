' STAND-IN for the Crystal Reports runtime: a renderer that no registry serves and that does not
' run on Mono. It holds only the members the program calls. The .rpt files are not available, so a
' section or text object asked for by a name it does not hold yet is made then, and the viewer
' shows the report as plain text: the text of its objects that are not suppressed, then the rows
' of its data source.

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Public ReadOnly Property ReportDefinition As New ReportDefinition
        Friend DataSource As DataTable

        Public Sub SetDataSource(ByVal dataTable As DataTable)
            DataSource = dataTable
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName As String
        Public Overridable Property NewGenerator As Boolean
        Public Overridable Property FullResourceName As String
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections As New Sections
    End Class

    ''' <summary>
    ''' Sections asked for by position are padded up to that position; sections asked for by a
    ''' name they do not hold are kept after them, so the two never take each other's place.
    ''' </summary>
    Public Class Sections
        Implements IEnumerable(Of Section)

        Private ReadOnly byPosition As New List(Of Section)
        Private ReadOnly byName As New List(Of Section)

        Default Public ReadOnly Property Item(ByVal index As Integer) As Section
            Get
                While byPosition.Count <= index
                    byPosition.Add(New Section("Section" & (byPosition.Count + 1)))
                End While
                Return byPosition(index)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal name As String) As Section
            Get
                Dim found As Section = Me.FirstOrDefault(Function(s) String.Equals(s.Name, name, StringComparison.OrdinalIgnoreCase))
                If found Is Nothing Then
                    found = New Section(name)
                    byName.Add(found)
                End If
                Return found
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator(Of Section) Implements IEnumerable(Of Section).GetEnumerator
            Return byPosition.Concat(byName).GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Public Class Section
        Public ReadOnly Property Name As String
        Public ReadOnly Property ReportObjects As New ReportObjects
        Public ReadOnly Property SectionFormat As New SectionFormat
        Public Property Height As Integer

        Friend Sub New(ByVal name As String)
            Me.Name = name
        End Sub
    End Class

    Public Class SectionFormat
        Public Property EnableSuppress As Boolean
    End Class

    Public Class ReportObjects
        Implements IEnumerable(Of ReportObject)

        Private ReadOnly objects As New List(Of ReportObject)

        Default Public ReadOnly Property Item(ByVal name As String) As ReportObject
            Get
                Dim found As ReportObject = objects.FirstOrDefault(Function(o) String.Equals(o.Name, name, StringComparison.OrdinalIgnoreCase))
                If found Is Nothing Then
                    found = New TextObject(name)
                    objects.Add(found)
                End If
                Return found
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator(Of ReportObject) Implements IEnumerable(Of ReportObject).GetEnumerator
            Return objects.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Public Class ReportObject
        Public ReadOnly Property Name As String
        Public ReadOnly Property ObjectFormat As New ObjectFormat
        Public Property Top As Integer

        Friend Sub New(ByVal name As String)
            Me.Name = name
        End Sub
    End Class

    Public Class ObjectFormat
        Public Property EnableSuppress As Boolean
    End Class

    Public Class TextObject
        Inherits ReportObject

        Public Property Text As String = ""

        Friend Sub New(ByVal name As String)
            MyBase.New(name)
        End Sub
    End Class

End Namespace

Namespace CrystalDecisions.ReportSource

    Public Interface ICachedReport
        Function GetCustomizedCacheKey(ByVal request As RequestContext) As String
        Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Property IsCacheable As Boolean
        Property ShareDBLogonInfo As Boolean
        Property CacheTimeOut As TimeSpan
    End Interface

    Public Class RequestContext
    End Class

    Public NotInheritable Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromMinutes(10)
    End Class

End Namespace

Namespace CrystalDecisions.Shared

    ''' <summary>
    ''' This class has no members in this stub, unlike Crystal Reports, whose export options carry
    ''' the format and destination of an export.
    ''' </summary>
    Public Class ExportOptions
    End Class

End Namespace

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        ''' <summary>
        ''' The stub shows reports as read-only monospaced text, not as the laid-out pages that
        ''' Crystal Reports renders.
        ''' </summary>
        Private ReadOnly page As New TextBox With {.Multiline = True, .ReadOnly = True, .WordWrap = False, .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill, .Font = New Drawing.Font(Drawing.FontFamily.GenericMonospace, 9)}
        Private source As Object

        Public Property ActiveViewIndex As Integer
        ''' <summary>
        ''' This formula is stored but never applied in this stub, so the page lists every row of
        ''' the data source, whereas Crystal Reports filters records by it.
        ''' </summary>
        Public Property SelectionFormula As String
        Public Property ViewTimeSelectionFormula As String
        Public Property DisplayBackgroundEdge As Boolean
        ''' <summary>
        ''' These display flags change nothing in this stub, whereas Crystal Reports shows or hides
        ''' the group tree, status bar and toolbar by them.
        ''' </summary>
        Public Property DisplayGroupTree As Boolean
        Public Property DisplayStatusBar As Boolean
        Public Property DisplayToolbar As Boolean

        Public Sub New()
            Controls.Add(page)
        End Sub

        ''' <summary>
        ''' Setting the report lays it out on the page; the page's text is also the viewer's Text.
        ''' </summary>
        Public Property ReportSource As Object
            Get
                Return source
            End Get
            Set(ByVal value As Object)
                ' Any source that is not a ReportDocument leaves the page empty in this stub,
                ' including the .rpt file path that Crystal Reports also accepts.
                source = value
                Dim lines As New List(Of String)
                Dim report As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(value, CrystalDecisions.CrystalReports.Engine.ReportDocument)
                If report IsNot Nothing Then
                    For Each section In report.ReportDefinition.Sections.Where(Function(s) Not s.SectionFormat.EnableSuppress)
                        For Each textObject In section.ReportObjects.OfType(Of CrystalDecisions.CrystalReports.Engine.TextObject)()
                            If Not textObject.ObjectFormat.EnableSuppress AndAlso textObject.Text <> "" Then lines.Add(textObject.Text)
                        Next
                    Next
                    If report.DataSource IsNot Nothing Then
                        ' The column names, then each row, in columns as wide as their widest cell.
                        Dim table = {report.DataSource.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName).ToArray()}.Concat(
                            report.DataSource.Rows.Cast(Of DataRow).Select(Function(row) row.ItemArray.Select(Function(cell) cell.ToString()).ToArray())).ToList()
                        Dim widths = Enumerable.Range(0, report.DataSource.Columns.Count).Select(Function(i) table.Max(Function(row) row(i).Length)).ToArray()
                        lines.AddRange(table.Select(Function(row) String.Join("  ", row.Select(Function(cell, i) cell.PadRight(widths(i))))))
                    End If
                End If
                page.Text = String.Join(vbCrLf, lines)
                Text = page.Text
            End Set
        End Property
    End Class

End Namespace
